''' <summary>
''' Checks how Form1's Button1 turns the text in busqueda into a Google address and where it sends
''' it. With CheckBox2 checked, the address goes to gs_dir.cfg and a nav window opens on it. With
''' CheckBox2 cleared, the address goes to iexplore.exe instead, and the test reads it back from
''' iexplore.log. Other tests check the address built for each ComboBox2 action and the site opened
''' by clicking PictureBox1.
''' </summary>
Public Class BusquedaTests
    Inherits Prueba

    ''' <summary>
    ''' This is the prefix of a default search; the query is appended percent-encoded, so "hola
    ''' mundo" becomes "hola%20mundo".
    ''' </summary>
    Const estandar As String = "http://www.google.es/search?sourceid=navclient&hl=es&ie=UTF-8&rls=GGLI,GGLI:2005-43,GGLI:es&q="

    <Fact>
    Public Sub BusquedaEnNavegadorPropio()
        Dim f As Form1 = Abrir()
        f.busqueda.Text = "hola mundo"
        f.Button1.PerformClick()

        ' nav reads gs_dir.cfg on load and uses it as its title, so the file and the window must
        ' carry the same address.
        Assert.Equal(estandar & "hola%20mundo", File.ReadAllText("gs_dir.cfg"))
        Assert.Equal(estandar & "hola%20mundo", Abierto(Of nav)().Text)
    End Sub

    <Fact>
    Public Sub BusquedaEnInternetExplorer()
        Dim f As Form1 = Abrir()
        f.CheckBox2.Checked = False
        f.busqueda.Text = "hola mundo"
        f.Button1.PerformClick()

        Assert.Equal(estandar & "hola%20mundo", LeerIexplore())
        ' Since CheckBox2 is cleared, no nav window may open.
        Assert.Empty(Application.OpenForms.OfType(Of nav)())
    End Sub

    <Fact>
    Public Sub WebDelAutor()
        Dim f As Form1 = Abrir()
        Lanzar(f.PictureBox1, "OnClick")

        Assert.Equal("http://www.thesyvivio.example", Abierto(Of nav)().Text)
    End Sub

    <Fact>
    Public Sub DireccionSegunAccion()
        Dim f As Form1 = Abrir()
        ' Each case holds the ComboBox2 index, exacta, busqueda, aux and the expected address; for
        ' example, index 0 with exacta wraps "hola" as %22hola%22.
        Dim casos = {
            (0, True, "hola", "", estandar & "%22hola%22"),
            (1, False, "5", "", "http://www.google.es/search?hl=es&q=5 meters in yards&btnG=B%C3%BAsqueda&meta="),
            (5, False, "casa", "", "http://www.google.es/search?hl=es&rls=GGLI%2CGGLI%3A2005-43%2CGGLI%3Aes&q=define%3Acasa&meta="),
            (10, False, "casa", "http://a.es", "http://www.google.es/search?hl=es&rls=GGLI%2CGGLI%3A2005-43%2CGGLI%3Aes&q=site%3Ahttp%3A%2F%2Fa.es casa&meta="),
            (15, False, "a", "b", "http://www.google.es/search?hl=es&q=a+*+b&meta="),
            (16, False, "10", "20", "http://www.google.es/search?hl=es&q=10+..+20&meta=")}

        For Each c In casos
            f.ComboBox2.SelectedIndex = c.Item1
            f.exacta.Checked = c.Item2
            f.busqueda.Text = c.Item3
            ' An empty fourth field leaves aux with whatever text it already had.
            If c.Item4 <> "" Then f.aux.Text = c.Item4
            f.Button1.PerformClick()
            ' CheckBox2 keeps its default of checked here, so each click rewrites gs_dir.cfg and
            ' the file holds only the latest address.
            Assert.Equal(c.Item5, File.ReadAllText("gs_dir.cfg"))
        Next
    End Sub
End Class
