' Forms, the current directory and the stand-in's log are shared by the whole process, so the
' tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test works in a fresh temporary directory, since Form1 reads and writes its *.cfg files in
''' the current one. The forms that a test leaves open are closed there too.
''' </summary>
Public MustInherit Class Prueba
    Implements IDisposable

    Private ReadOnly anterior As String = Directory.GetCurrentDirectory()
    Private ReadOnly carpeta As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(carpeta)
        Directory.SetCurrentDirectory(carpeta)
    End Sub

    Protected Function Abrir() As Form1
        Dim f As New Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Protected Function Abierto(Of T As Form)() As T
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Raises a control's event through its protected On... method, as Windows Forms does: a
    ''' PictureBox has no PerformClick, and under Xvfb with no window manager nothing activates a form.
    ''' </summary>
    Protected Sub Lanzar(c As Control, metodo As String)
        c.GetType().GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Waits for the stand-in stubs/iexplore.exe, which runs on its own, to log the address.
    ''' </summary>
    Protected Function LeerIexplore() As String
        Dim limite As Date = Now.AddSeconds(10)
        While Not File.Exists("iexplore.log") AndAlso Now < limite
            Threading.Thread.Sleep(100)
        End While
        Threading.Thread.Sleep(200)
        Return File.ReadAllText("iexplore.log").TrimEnd()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Application.DoEvents()
        Directory.SetCurrentDirectory(anterior)
        Directory.Delete(carpeta, True)
    End Sub
End Class
