' Main search window of the program: it builds search addresses from the chosen mode and the text
' boxes, then opens them either in the nav form or in iexplore.exe. Options and window position
' persist as small text files in the working directory: the *.cfg files are read in Form1_Load
' (cargar_pos, then cargar_config) and written back in Form1_Closed (guardar_pos, then
' guardar_config). Restoring a checkbox fires its CheckedChanged handler, which sets the shared
' fields navprop and trans or the form's TopMost and Height. Every search click first calls
' comprobar_busqueda to fill direccion_buscada, then opens that address.
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Fixed address that cargar_web opens when the picture or either label is clicked.
    ''' </summary>
    Dim syvivio As String = "http://www.thesyvivio.example"

    ''' <summary>
    ''' Set to 1 or 0 by the CheckBox2 handler; 1 makes cargar_web and Button1 try the nav form
    ''' before falling back to iexplore.exe.
    ''' </summary>
    Dim navprop As Integer
    ''' <summary>
    ''' Set to 1 or 0 by the CheckBox4 handler; only Form1_Deactivate reads it.
    ''' </summary>
    Dim trans As Integer

    ''' <summary>
    ''' Written by comprobar_busqueda and read by Button1_Click and usar_ie; a mode index outside 0
    ''' to 16 leaves the previous search's address here.
    ''' </summary>
    Dim direccion_buscada As String = ""

    Dim horizontal As Integer
    Dim vertical As Integer

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Opacity is restored on every activation, whatever trans holds, so the fade lasts only
        ' while another window has focus.
        Me.Opacity = 1.0
    End Sub

    Private Sub Form1_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        If trans = 1 Then
            Me.Opacity = 0.1
        End If
    End Sub

    Sub guardar_pos()
        ' A minimized form stands off-screen, so its normal position is saved instead.
        Dim posicion As System.Drawing.Point = Me.Location
        If Me.WindowState = FormWindowState.Minimized Then posicion = Me.RestoreBounds.Location

        ' FileOpen and Print use VB file number 1, and FileClose with no arguments closes every
        ' file opened that way, so each file is fully written before the next one is opened.
        FileOpen(1, "hor.cfg", OpenMode.Output)
        Print(1, posicion.X)
        FileClose()

        FileOpen(1, "ver.cfg", OpenMode.Output)
        Print(1, posicion.Y)
        FileClose()
    End Sub

    ''' <summary>
    ''' Writes each of the five checkbox states as "1" or "0" into its own file; cargar_config reads
    ''' the same five names back.
    ''' </summary>
    Sub guardar_config()
        'Guardar configuración (opciones seleccionadas)

        If (Me.CheckBox1.Checked = True) Then
            FileOpen(1, "ava.cfg", OpenMode.Output)
            Print(1, "1")
            FileClose()
        Else
            FileOpen(1, "ava.cfg", OpenMode.Output)
            Print(1, "0")
            FileClose()
        End If

        If (Me.CheckBox2.Checked = True) Then
            FileOpen(1, "nav.cfg", OpenMode.Output)
            Print(1, "1")
            FileClose()

        Else
            FileOpen(1, "nav.cfg", OpenMode.Output)
            Print(1, "0")
            FileClose()

        End If

        If (Me.CheckBox3.Checked = True) Then
            FileOpen(1, "top.cfg", OpenMode.Output)
            Print(1, "1")
            FileClose()
        Else
            FileOpen(1, "top.cfg", OpenMode.Output)
            Print(1, "0")
            FileClose()
        End If

        If (Me.CheckBox4.Checked = True) Then
            FileOpen(1, "tra.cfg", OpenMode.Output)
            Print(1, "1")
            FileClose()
        Else
            FileOpen(1, "tra.cfg", OpenMode.Output)
            Print(1, "0")
            FileClose()
        End If

        If (Me.exacta.Checked = True) Then
            FileOpen(1, "exa.cfg", OpenMode.Output)
            Print(1, "1")
            FileClose()
        Else
            FileOpen(1, "exa.cfg", OpenMode.Output)
            Print(1, "0")
            FileClose()
        End If


    End Sub
    ''' <summary>
    ''' All five files are read before any checkbox is touched, so a missing file or content that
    ''' cannot convert to Integer throws before any option is applied; Form1_Load swallows the
    ''' exception and the designer defaults stay.
    ''' </summary>
    Sub cargar_config()

        Dim avanzadasc As Integer
        Dim top As Integer
        Dim ex As Integer
        Dim nav As Integer

        'Leer el archivo
        Dim Lector As New StreamReader("ava.cfg")
        ' ReadToEnd returns a string that is implicitly converted to Integer here, and the later
        ' comparisons with "1" convert the text again.
        avanzadasc = Lector.ReadToEnd()
        Lector.Close()

        Dim Lector2 As New StreamReader("nav.cfg")
        nav = Lector2.ReadToEnd()
        Lector2.Close()

        Dim Lector3 As New StreamReader("top.cfg")
        top = Lector3.ReadToEnd()
        Lector3.Close()

        Dim Lector4 As New StreamReader("tra.cfg")
        Dim tr As Integer = Lector4.ReadToEnd()
        Lector4.Close()

        Dim Lector5 As New StreamReader("exa.cfg")
        ex = Lector5.ReadToEnd()
        Lector5.Close()


        ' Each assignment to Checked raises that box's CheckedChanged handler whenever the value
        ' actually changes; that is how navprop, trans, TopMost and the expanded height follow the
        ' saved options.
        If (avanzadasc = "1") Then
            Me.CheckBox1.Checked = True
        Else
            Me.CheckBox1.Checked = False
        End If

        If (nav = "1") Then
            Me.CheckBox2.Checked = True
        Else
            Me.CheckBox2.Checked = False
        End If

        If (top = "1") Then
            Me.CheckBox3.Checked = True
        Else
            Me.CheckBox3.Checked = False
        End If

        If (tr = "1") Then
            Me.CheckBox4.Checked = True
        Else
            Me.CheckBox4.Checked = False
        End If

        If (ex = "1") Then
            Me.exacta.Checked = True
        Else
            Me.exacta.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Reads back the coordinates that guardar_pos saved, e.g. hor.cfg holding 120 and ver.cfg
    ''' holding 80 put the form's top-left corner at (120, 80).
    ''' </summary>
    Sub cargar_pos()

        'Leer el archivo
        Dim Lector As New StreamReader("hor.cfg")
        horizontal = Lector.ReadToEnd()
        Lector.Close()

        Dim Lector2 As New StreamReader("ver.cfg")
        vertical = Lector2.ReadToEnd()
        Lector2.Close()

        ' Manual start position keeps Windows from overriding the Location set on the next line.
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = New System.Drawing.Point(horizontal, vertical)


    End Sub


    ''' <summary>
    ''' Each save runs in its own Try, so a failure writing the position files does not stop the
    ''' options from being saved; errors are discarded silently.
    ''' </summary>
    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Try
            guardar_pos()
        Catch ex As Exception

        End Try

        Try
            guardar_config()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Clears the auxiliary field and search box and collapses the form to 143 pixels before
        ' the saved options are applied; a restored CheckBox1 can then expand it to 264.
        ocultar_adons()
        Me.Height = 143

        ' Position and options load in separate Try blocks, so a missing position file does not
        ' prevent the options from loading.
        Try
            cargar_pos()
        Catch ex As Exception

        End Try

        Try
            cargar_config()
        Catch ex As Exception

        End Try

        ' Same title text that Form1_Move sets; it is set here too because the position may have
        ' changed in cargar_pos.
        Me.Text = " Situación X:" & Me.Location.X & " Y:" & Me.Location.Y & "  ||  Microsoft .NET Framework 2.0"
        ' When this changes the selection, ComboBox2_SelectedIndexChanged runs its case 0 branch,
        ' which resets the fields and enables exacta.
        ComboBox2.SelectedIndex = 0

    End Sub

    Private Sub Form1_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move

        Me.Text = " Situación X:" & Me.Location.X & " Y:" & Me.Location.Y & "  ||  Microsoft .NET Framework 2.0"

    End Sub

    ''' <summary>
    ''' Height 264 shows the advanced area and 143 hides it; Form1_Load uses the same collapsed
    ''' value.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Me.Height = 264
        Else
            Me.Height = 143
        End If
    End Sub

    ''' <summary>
    ''' Same open-or-fallback pattern as Button1_Click, but for the fixed syvivio address instead of
    ''' the built search address.
    ''' </summary>
    Sub cargar_web()

        If navprop = 1 Then
            Try

                ' Overwrites gs_dir.cfg with the address just before a new nav form is shown; any
                ' exception from the file or the form falls back to launching iexplore.exe.
                FileOpen(1, "gs_dir.cfg", OpenMode.Output) 'Escribir la dirección en el TXT
                Print(1, syvivio)
                FileClose()

                Dim nav As New nav
                nav.Show()
            Catch ex As Exception
                Process.Start("iexplore.exe", syvivio)
            End Try


        Else
            Process.Start("iexplore.exe", syvivio)
        End If
    End Sub


    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        cargar_web()
    End Sub

    ''' <summary>
    ''' Label4 and Label5 share this handler.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click, Label5.Click
        cargar_web()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim frm_acercade As New acercade
        frm_acercade.ShowDialog()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

        If (Me.CheckBox2.Checked = True) Then
            navprop = 1
        Else
            navprop = 0
        End If
    End Sub

    ''' <summary>
    ''' Maps the ComboBox2 index to a search address. Each user-typed field goes through
    ''' Uri.EscapeDataString; the fixed parts do not. Example: index 0 with exacta checked and
    ''' busqueda "a b" ends the query with q=%22a%20b%22, a quoted phrase. Cases 10, 15 and 16 also
    ''' use aux, the second field that mostrar_adons enables.
    ''' </summary>
    Sub comprobar_busqueda()

        Select Case ComboBox2.SelectedIndex
            Case 0
                If exacta.Checked = True Then
                    direccion_buscada = "http://www.google.es/search?sourceid=navclient&hl=es&ie=UTF-8&rls=GGLI,GGLI:2005-43,GGLI:es&q=%22" & Uri.EscapeDataString(Me.busqueda.Text) & "%22"
                Else
                    direccion_buscada = "http://www.google.es/search?sourceid=navclient&hl=es&ie=UTF-8&rls=GGLI,GGLI:2005-43,GGLI:es&q=" & Uri.EscapeDataString(Me.busqueda.Text)
                End If
            Case 1
                ' Cases 1 to 4 append an unescaped unit or currency phrase (with spaces) after the
                ' user's value, so the text is searched as a conversion.
                direccion_buscada = "http://www.google.es/search?hl=es&q=" & Uri.EscapeDataString(Me.busqueda.Text) & " meters in yards&btnG=B%C3%BAsqueda&meta="

            Case 2
                direccion_buscada = "http://www.google.es/search?hl=es&q=" & Uri.EscapeDataString(Me.busqueda.Text) & " yards in meters&btnG=B%C3%BAsqueda&meta="

            Case 3
                direccion_buscada = "http://www.google.es/search?hl=es&q=" & Uri.EscapeDataString(Me.busqueda.Text) & " EUR in USD&btnG=B%C3%BAsqueda&meta="

            Case 4
                direccion_buscada = "http://www.google.es/search?hl=es&q=" & Uri.EscapeDataString(Me.busqueda.Text) & " USD in EUR&btnG=B%C3%BAsqueda&meta="

            Case 5
                direccion_buscada = "http://www.google.es/search?hl=es&rls=GGLI%2CGGLI%3A2005-43%2CGGLI%3Aes&q=define%3A" & Uri.EscapeDataString(Me.busqueda.Text) & "&meta="

            Case 6
                direccion_buscada = "http://www.google.es/search?hl=es&rls=GGLI%2CGGLI%3A2005-43%2CGGLI%3Aes&q=cache%3A" & Uri.EscapeDataString(Me.busqueda.Text) & "&meta="

            Case 7
                direccion_buscada = "http://www.google.es/search?hl=es&rls=GGLI%2CGGLI%3A2005-43%2CGGLI%3Aes&q=link%3A" & Uri.EscapeDataString(Me.busqueda.Text) & "&meta="

            Case 8
                direccion_buscada = "http://www.google.es/search?hl=es&rls=GGLI%2CGGLI%3A2005-43%2CGGLI%3Aes&q=related%3A" & Uri.EscapeDataString(Me.busqueda.Text) & "&meta="

            Case 9
                direccion_buscada = "http://www.google.es/search?hl=es&rls=GGLI%2CGGLI%3A2005-43%2CGGLI%3Aes&q=info%3A" & Uri.EscapeDataString(Me.busqueda.Text) & "&meta="
            Case 10
                ' Case 10 puts the site from aux first and the keyword from busqueda after it,
                ' separated by a space.
                direccion_buscada = "http://www.google.es/search?hl=es&rls=GGLI%2CGGLI%3A2005-43%2CGGLI%3Aes&q=site%3A" & Uri.EscapeDataString(Me.aux.Text) & " " & Uri.EscapeDataString(Me.busqueda.Text) & "&meta="
            Case 11
                direccion_buscada = "http://www.google.es/search?hl=es&rls=GGLI%2CGGLI%3A2005-43%2CGGLI%3Aes&q=intitle%3A" & Uri.EscapeDataString(Me.busqueda.Text) & "&meta="
            Case 12
                direccion_buscada = "http://www.google.es/search?hl=es&rls=GGLI%2CGGLI%3A2005-43%2CGGLI%3Aes&q=allintitle%3A" & Uri.EscapeDataString(Me.busqueda.Text) & "&meta="
            Case 13
                direccion_buscada = "http://www.google.es/search?hl=es&rls=GGLI%2CGGLI%3A2005-43%2CGGLI%3Aes&q=inURL%3A" & Uri.EscapeDataString(Me.busqueda.Text) & "&meta="
            Case 14
                direccion_buscada = "http://www.google.es/search?hl=es&rls=GGLI%2CGGLI%3A2005-43%2CGGLI%3Aes&q=allinURL%3A" & Uri.EscapeDataString(Me.busqueda.Text) & "&meta="
            Case 15
                ' Cases 15 and 16 join the two terms with "+*+" or "+..+", with busqueda on the
                ' left and aux on the right.
                direccion_buscada = "http://www.google.es/search?hl=es&q=" & Uri.EscapeDataString(Me.busqueda.Text) & "+*+" & Uri.EscapeDataString(Me.aux.Text) & "&meta="
            Case 16
                direccion_buscada = "http://www.google.es/search?hl=es&q=" & Uri.EscapeDataString(Me.busqueda.Text) & "+..+" & Uri.EscapeDataString(Me.aux.Text) & "&meta="
        End Select

    End Sub

    ''' <summary>
    ''' comprobar_busqueda must run first so direccion_buscada matches the current mode and text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        comprobar_busqueda()
        If navprop = 1 Then
            Try

                FileOpen(1, "gs_dir.cfg", OpenMode.Output) 'Escribir la dirección en el TXT
                Print(1, direccion_buscada)
                FileClose()

                Dim nav As New nav
                nav.Show()
            Catch ex As Exception
                usar_ie()
            End Try
        Else
            usar_ie()
        End If
    End Sub

    Sub usar_ie()
        Process.Start("iexplore.exe", direccion_buscada)
    End Sub

    Private Sub aux_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles aux.LostFocus

        If aux.Text = "" And ComboBox2.SelectedIndex = 10 Then
            aux.Text = "http://"
        End If

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        Select Case ComboBox2.SelectedIndex
            Case 0
                ocultar_adons()
                Me.exacta.Enabled = True
            Case 1
                ocultar_adons()
                Me.exacta.Enabled = False
                Me.Label3.Text = "Introduce los Metros:"
            Case 2
                ocultar_adons()
                Me.exacta.Enabled = False
                Me.Label3.Text = "Introduce las Yardas:"
            Case 3
                ocultar_adons()
                Me.exacta.Enabled = False
                Me.Label3.Text = "Introduce los Euros:"
            Case 4
                ocultar_adons()
                Me.exacta.Enabled = False
                Me.Label3.Text = "Introduce los Dolares:"
            Case 5
                ocultar_adons()
                Me.exacta.Enabled = False
            Case 6
                ocultar_adons()
                Me.exacta.Enabled = False
                Me.busqueda.Text = "http://"
                Me.Label3.Text = "URL en la que buscar:"
            Case 7
                ocultar_adons()
                Me.exacta.Enabled = False
                Me.busqueda.Text = "http://"
                Me.Label3.Text = "URL en la que buscar:"
            Case 8
                ocultar_adons()
                Me.exacta.Enabled = False
                Me.busqueda.Text = "http://"
                Me.Label3.Text = "URL en la que buscar:"
            Case 9
                ocultar_adons()
                Me.exacta.Enabled = False
                Me.busqueda.Text = "http://"
                Me.Label3.Text = "URL en la que buscar:"
            Case 10
                mostrar_adons()
                Me.exacta.Enabled = False
                Me.Label3.Text = "Palabra clave:"
                Me.Label1.Text = "URL en la que buscar:"
                Me.busqueda.Text = ""
                Me.aux.Text = "http://"
            Case 11
                ocultar_adons()
                Me.exacta.Enabled = False
            Case 12
                ocultar_adons()
                Me.exacta.Enabled = False
            Case 13
                ocultar_adons()
                Me.exacta.Enabled = False
            Case 14
                ocultar_adons()
                Me.exacta.Enabled = False
            Case 15
                mostrar_adons()
                Me.exacta.Enabled = False
                Me.Label3.Text = "Escribe el 1º término:"
                Me.Label1.Text = "Escribe el 2º término:"
                Me.aux.Text = ""
            Case 16
                mostrar_adons()
                Me.exacta.Enabled = False
                Me.Label3.Text = "1º valor del intervalo:"
                Me.Label1.Text = "2º valor del intervalo:"
                Me.aux.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Only enables the auxiliary label and field; callers set their texts afterwards.
    ''' </summary>
    Sub mostrar_adons()
        Me.Label1.Enabled = True
        Me.aux.Enabled = True
    End Sub

    ''' <summary>
    ''' Resets both labels and both text boxes to their defaults as well as disabling the auxiliary
    ''' field, so changing the mode clears whatever was typed in busqueda.
    ''' </summary>
    Sub ocultar_adons()
        Me.Label3.Text = "Palabra clave:"
        Me.Label1.Text = "#####"
        Me.busqueda.Text = ""
        Me.aux.Text = "http://"
        Me.Label1.Enabled = False
        Me.aux.Enabled = False
    End Sub

    ''' <summary>
    ''' Keeps the window above other windows while CheckBox3 is checked; Button5_Click relies on
    ''' this when it unchecks the box.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

        If Me.CheckBox3.Checked = True Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If

    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If Me.CheckBox4.Checked = True Then
            trans = 1
        Else
            trans = 0
        End If
    End Sub

    ''' <summary>
    ''' Unchecking CheckBox3 first runs its handler and turns TopMost off, so this form no longer
    ''' stays above the servicios window opened next.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.CheckBox3.Checked = False

        Dim servicios As New servicios
        servicios.Show()

    End Sub
End Class
