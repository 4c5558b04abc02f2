''' <summary>
''' Fills the dialog's two labels on load with the application title and "Versión " plus the
''' version.
''' </summary>
Public Class acercade

    Private Sub acercade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Label1.Text = My.Application.Info.Title
        Me.Label2.Text = "Versión " & My.Application.Info.Version.ToString
    End Sub
End Class
