''' <summary>
''' Checks the windows Form1 opens from its buttons. Button6 shows acercade modally, and a timer
''' reads the dialog's state and answers it while ShowDialog blocks. Button5 opens servicios and
''' clears CheckBox3, which turns off Form1's TopMost. A servicios button then starts iexplore.exe,
''' and the address it logged is compared.
''' </summary>
Public Class VentanasTests
    Inherits Prueba

    <Fact>
    Public Sub AcercaDe()
        Dim f As Form1 = Abrir()
        Dim dialogo As acercade = Nothing
        Dim modal As Boolean
        Dim pulsaciones As Integer
        ' ShowDialog blocks, so the dialog is read and answered from a timer; a second tick closes it
        ' should Aceptar not have done so.
        Dim temporizador As New Timer With {.Interval = 200}
        AddHandler temporizador.Tick,
            Sub()
                dialogo = Application.OpenForms.OfType(Of acercade)().FirstOrDefault()
                If dialogo Is Nothing Then Return
                modal = dialogo.Modal
                pulsaciones += 1
                If pulsaciones = 1 Then dialogo.Button1.PerformClick() Else dialogo.Close()
            End Sub
        temporizador.Start()
        ' This click does not return until the dialog closes; the timer ticks run inside its modal
        ' loop.
        f.Button6.PerformClick()
        temporizador.Stop()

        ' A single tick that found the dialog means Button1 alone closed it, without the fallback
        ' Close.
        Assert.Equal(1, pulsaciones)
        Assert.True(modal)
        Assert.Equal("Acerca de", dialogo.Text)
        Dim programa As Reflection.AssemblyName = GetType(Form1).Assembly.GetName()
        ' The labels are compared with the name and version of the assembly that holds Form1.
        Assert.Equal(programa.Name, dialogo.Label1.Text)
        Assert.Equal("Versión " & programa.Version.ToString, dialogo.Label2.Text)
        ' Once closed, the dialog is no longer among the open forms.
        Assert.Empty(Application.OpenForms.OfType(Of acercade)())
    End Sub

    <Fact>
    Public Sub Servicios()
        Dim f As Form1 = Abrir()
        f.Button5.PerformClick()

        Assert.False(f.CheckBox3.Checked)
        Assert.False(f.TopMost)
        Abierto(Of servicios)().Button2.PerformClick()
        ' Button2's Tag holds the news address, and the click hands it to iexplore.exe.
        Assert.Equal("http://news.google.es", LeerIexplore())
    End Sub
End Class
