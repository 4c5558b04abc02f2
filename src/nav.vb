Imports System.IO

Public Class nav

    Private Sub nav_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'Leer la dirección que Form1 escribió en el archivo
        Dim Lector As New StreamReader("gs_dir.cfg")
        Dim direccion As String = Lector.ReadToEnd()
        Lector.Close()

        Me.Text = direccion
        Me.WebBrowser1.Navigate(direccion)

    End Sub
End Class
