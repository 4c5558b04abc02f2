Public Class servicios

    ''' <summary>
    ''' Each button holds its service's address in Tag.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click
        Process.Start("iexplore.exe", CType(sender, Button).Tag)
    End Sub
End Class
