''' <summary>
''' Covers Form1's window behaviour on its own. Closing the form saves the options and position to
''' *.cfg files in the current directory, and a new Form1 restores them. CheckBox1 switches between
''' a collapsed height of at most 145 and an expanded one of at least 239. CheckBox3 drives TopMost,
''' and CheckBox4 drives the fade on deactivation. The title follows the window's position.
''' </summary>
Public Class Form1Tests
    Inherits Prueba

    <Fact>
    Public Sub Arranque()
        Dim f As Form1 = Abrir()

        ' The title is built from the current X and Y, so it is compared against the form's actual
        ' location.
        Assert.Equal(" Situación X:" & f.Location.X & " Y:" & f.Location.Y & "  ||  Microsoft .NET Framework 2.0", f.Text)
        Assert.Equal(0, f.ComboBox2.SelectedIndex)
        Assert.True(f.Height <= 145)
    End Sub

    <Fact>
    Public Sub OpcionesYPosicionGuardadas()
        Dim f As Form1 = Abrir()
        ' With no *.cfg files the designer's defaults stand.
        Assert.False(f.CheckBox1.Checked)
        Assert.True(f.CheckBox2.Checked)
        Assert.True(f.CheckBox3.Checked)
        Assert.True(f.CheckBox4.Checked)
        Assert.False(f.exacta.Checked)

        f.CheckBox1.Checked = True
        f.CheckBox2.Checked = False
        f.CheckBox3.Checked = False
        f.CheckBox4.Checked = False
        f.exacta.Checked = True
        f.Location = New Drawing.Point(123, 45)
        ' Closing writes the changed options and the location into this test's directory, and the
        ' next Abrir reads them back.
        f.Close()

        f = Abrir()
        Assert.True(f.CheckBox1.Checked)
        Assert.False(f.CheckBox2.Checked)
        Assert.False(f.CheckBox3.Checked)
        Assert.False(f.CheckBox4.Checked)
        Assert.True(f.exacta.Checked)
        ' CheckBox1 was saved checked, so the reopened form starts expanded.
        Assert.True(f.Height >= 239)
        Assert.False(f.TopMost)
        Assert.Equal(New Drawing.Point(123, 45), f.Location)
    End Sub

    <Fact>
    Public Sub PanelAvanzado()
        Dim f As Form1 = Abrir()

        f.CheckBox1.Checked = True
        Assert.True(f.Height >= 239)
        f.CheckBox1.Checked = False
        Assert.True(f.Height <= 145)
    End Sub

    <Fact>
    Public Sub MantenerEnAlto()
        Dim f As Form1 = Abrir()
        Assert.True(f.TopMost)

        f.CheckBox3.Checked = False
        Assert.False(f.TopMost)
    End Sub

    <Fact>
    Public Sub Transparencia()
        Dim f As Form1 = Abrir()

        ' While CheckBox4 is checked, losing activation fades the form to 0.1 and regaining it
        ' restores 1.0.
        Lanzar(f, "OnDeactivate")
        Assert.Equal(0.1, f.Opacity, 2)
        Lanzar(f, "OnActivated")
        Assert.Equal(1.0, f.Opacity, 2)

        f.CheckBox4.Checked = False
        Lanzar(f, "OnDeactivate")
        ' With CheckBox4 cleared, deactivation leaves the opacity at 1.0.
        Assert.Equal(1.0, f.Opacity, 2)
    End Sub

    <Fact>
    Public Sub SegundoCampo()
        Dim f As Form1 = Abrir()
        f.ComboBox2.SelectedIndex = 10
        f.aux.Text = ""
        f.aux.Focus()
        ' DoEvents lets the focus events run before the focus moves again.
        Application.DoEvents()

        f.busqueda.Focus()
        Application.DoEvents()
        Assert.Equal("http://", f.aux.Text)
    End Sub

    <Fact>
    Public Sub TituloSigueAlMovimiento()
        Dim f As Form1 = Abrir()

        f.Location = New Drawing.Point(200, 100)
        ' Moving the window updates the title straight away, with no reopening.
        Assert.Equal(" Situación X:200 Y:100  ||  Microsoft .NET Framework 2.0", f.Text)
    End Sub
End Class
