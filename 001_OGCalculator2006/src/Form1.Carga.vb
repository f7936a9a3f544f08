' Reads the current user name from actual.ogc and then keeps four web addresses in per-user text
' files named after that user: _internet (dir1), _alianza (dir2), _foro (dir3) and _ogameURL
' (dir4). Form1_Load, the section buttons, actualizar_Click and Timer2_Tick all read these files.
' When a file is missing they fall back to the matching def value, and the per-file readers also
' write that default back as a new file. cargar_config reads all four in one go and throws on the
' first missing file, so every caller wraps it and resets the addresses to defaults on failure.
' ventana records which view is in front so the reload button refreshes only that one, and the ok
' flags mark browsers that have already been navigated.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs once when the form loads. The user name must be read before any per-user path can be
    ''' built, so that step comes first and ends the program on failure.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WindowState = FormWindowState.Maximized
        Me.TopMost = True
        ' CheckBox2 stays checked for the whole load sequence and is cleared again at the end.
        Me.CheckBox2.Checked = True
        Dim lector As StreamReader
        Dim lector4 As StreamReader
        Dim informacion_aviso As StreamReader

        Try
            ' actual.ogc is opened relative to the working directory. Its whole content, including
            ' any trailing newline, becomes the user name and the prefix of every other file name.
            lector = New StreamReader("actual.ogc")
            user = lector.ReadToEnd
            lector.Close()
        Catch ex As Exception
            MsgBox("Error al cargar la información" & vbLf & vbLf & "Es posible que la copia que estas utilizando este incompleta" & vbLf & vbLf & "Si has descargado el programa en un archivo zip, asegurate de haber descomprimido todos los datos" & vbLf & vbLf & "Visita la página oficial (http://calculadora.example) para descargar una versión correcta", MsgBoxStyle.Critical, "Atención")
            End
        End Try
        ' An existing but empty actual.ogc passes the read above, so this separate check is what
        ' catches it. End stops the whole application at once.
        If user = "" Then
            MsgBox("Error al cargar la información" & vbLf & vbLf & "Ha sido imposible cargar los datos de Usuario", MsgBoxStyle.Critical, "Atención")
            End
        End If

        Try
            ' Only the existence of this marker file matters: it is opened and closed unread, and
            ' failing to open it means this is the first run.
            informacion_aviso = New StreamReader(user & "_avisoinicial.ogc")

            informacion_aviso.Close()

        Catch ex As Exception
            MsgBox("Bienvenid@ a OGAME CALCULATOR 2006, este aviso solo se mostrara una vez por ser tu primera visita." & vbLf & "Todos los banners publicitarios que se cargan en esta aplicación, no dependen del programa sino de la página web de OGAME" & vbLf & vbLf & "Gracias por utilizar este programa", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Aviso del autor")
            ' Print adds no line terminator, so this creates an empty marker file that lets the
            ' open above succeed on the next load.
            FileOpen(1, user & "_avisoinicial.ogc", OpenMode.Output)
            Print(1, "")
            FileClose()
        End Try

        Try
            ' The game address is handled on its own here so that a missing file is reported and
            ' recreated before cargar_config, which needs it, runs below.
            lector4 = New StreamReader(user & "_ogameURL.ogc")
            dir4 = lector4.ReadToEnd
            lector4.Close()
        Catch ex As Exception
            dir4 = def4
            MsgBox("Dirección por defecto de OGAME: " & dir4, MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Establecido valor por defecto")
            FileOpen(1, user & "_ogameURL.ogc", OpenMode.Output)
            ' Print writes no newline, so the file holds exactly dir4 and a later ReadToEnd
            ' returns the same string.
            Print(1, dir4)
            FileClose()
        End Try

        Call ogcalc()
        ' Clearing each radio button before setting it makes CheckedChanged fire with Checked True
        ' even if it was already checked.
        Me.RadioButton2.Checked = False
        Me.RadioButton4.Checked = False
        Me.RadioButton2.Checked = True
        Me.RadioButton4.Checked = True
        ' Button7, Button9, Button10 and Button21 start hidden here, although their Click handlers
        ' below stay wired.
        Me.Button1.Hide()
        Me.Button2.Hide()
        Me.Button3.Hide()
        Me.Button7.Hide()
        Me.Button4.Hide()
        Me.Button21.Hide()
        Me.Button9.Hide()
        Me.Button10.Hide()
        Me.Button12.Hide()
        Me.Button16.Hide()
        Me.bbloquear.Hide()
        ' estado_inicial starts at 1, and the section buttons below reset it to 0.
        aviso_inicial.Enabled = True
        estado_inicial = 1
        web_ogame1.Dock = DockStyle.Fill
        web_ogame2.Dock = DockStyle.Fill
        web_ogame3.Dock = DockStyle.Fill
        web_ogame4.Dock = DockStyle.Fill
        web_ogame5.Dock = DockStyle.Fill


        Try
            ' If any of the four files is missing, cargar_config throws part way through with the
            ' earlier addresses already overwritten. The catch then replaces all four with
            ' defaults so every browser still gets a target.
            Call cargar_config()
            Me.AxWebBrowser2.Dock = DockStyle.Fill
            Me.AxWebBrowser3.Dock = DockStyle.Fill
            Me.AxWebBrowser4.Dock = DockStyle.Fill
            Me.TabControl1.Dock = DockStyle.Fill
            Me.AxWebBrowser3.Navigate(dir2)
            Me.AxWebBrowser4.Navigate(dir3)
            Me.web_ogame1.Navigate(dir4)
            Me.web_ogame2.Navigate(dir4)
            Me.web_ogame3.Navigate(dir4)
            Me.web_ogame4.Navigate(dir4)
            Me.web_ogame5.Navigate(dir4)
            Me.AxWebBrowser2.Navigate(dir1)
            ' Every browser has now been given an address, so all ok flags are set and Button9 and
            ' Button21 take their Else branch.
            ok1 = True
            ok2 = True
            ok3 = True
            ok4 = True
        Catch ex As Exception
            dir1 = def1
            dir2 = def2
            dir3 = def3
            dir4 = def4
            ' error_config = 1 records that defaults are in use. This path also docks OGAMETAB to
            ' fill, which the Try path leaves as it is.
            error_config = 1
            Me.OGAMETAB.Dock = DockStyle.Fill
            Me.AxWebBrowser2.Dock = DockStyle.Fill
            Me.AxWebBrowser3.Dock = DockStyle.Fill
            Me.AxWebBrowser4.Dock = DockStyle.Fill
            Me.TabControl1.Dock = DockStyle.Fill
            Me.AxWebBrowser3.Navigate(dir2)
            Me.AxWebBrowser4.Navigate(dir3)
            Me.web_ogame1.Navigate(dir4)
            Me.web_ogame2.Navigate(dir4)
            Me.web_ogame3.Navigate(dir4)
            Me.web_ogame4.Navigate(dir4)
            Me.web_ogame5.Navigate(dir4)
            Me.AxWebBrowser2.Navigate(dir1)
            ok1 = True
            ok2 = True
            ok3 = True
            ok4 = True
        End Try

        ' Released once all browsers are started, pairing with the check set at the top.
        CheckBox2.Checked = False

        WindowState = FormWindowState.Maximized

    End Sub



    ''' <summary>
    ''' Reads alianza, foro, internet and ogameURL in that order with no error handling, so a
    ''' missing file throws out of the method with only the earlier addresses updated.
    ''' </summary>
    Sub cargar_config()
        Dim lector_config1 As StreamReader
        Dim lector_config2 As StreamReader
        Dim lector_config3 As StreamReader
        Dim lector_config4 As StreamReader

        lector_config1 = New StreamReader(user & "_alianza.ogc")
        dir2 = lector_config1.ReadToEnd
        lector_config1.Close()

        lector_config2 = New StreamReader(user & "_foro.ogc")
        dir3 = lector_config2.ReadToEnd
        lector_config2.Close()

        lector_config3 = New StreamReader(user & "_internet.ogc")
        dir1 = lector_config3.ReadToEnd
        lector_config3.Close()

        lector_config4 = New StreamReader(user & "_ogameURL.ogc")
        dir4 = lector_config4.ReadToEnd
        lector_config4.Close()
    End Sub

    ''' <summary>
    ''' Opens the config dialog modally and reloads nothing afterwards. Changed files are picked up
    ''' by Timer2_Tick or actualizar_Click.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        CheckBox2.Checked = False
        Dim ventana_config As New config
        ventana_config.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sends the general browser back to dir1 and mirrors it in the url box, which actualizar_Click
    ''' navigates to when ventana is 4.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        AxWebBrowser2.Navigate(dir1)
        Me.url.Text = dir1
    End Sub


    ''' <summary>
    ''' Shows the alliance page. dir2 is reread first, or defaulted and saved, so the url box and
    ''' any navigation use the current file content.
    ''' </summary>
    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim informacion_dir2 As StreamReader

        Try
            informacion_dir2 = New StreamReader(user & "_alianza.ogc")
            dir2 = informacion_dir2.ReadToEnd
            informacion_dir2.Close()
        Catch ex As Exception
            dir2 = def2
            FileOpen(1, user & "_alianza.ogc", OpenMode.Output)
            Print(1, dir2)
            FileClose()
        End Try


        CheckBox2.Checked = False
        Me.CheckBox2.Enabled = False
        colorboton = 4
        color_boton()
        estado_inicial = 0
        navegacion.Hide()
        CheckBox1.Checked = False
        CheckBox1.Hide()
        ' ventana = 1 tells actualizar_Click to reload AxWebBrowser3.
        ventana = 1
        actualizar.Show()
        navegacion.Hide()
        Me.url.Text = dir2
        ' Only the first visit navigates; after that the browser is just brought to the front and
        ' keeps whatever it last loaded. Both branches fill the area with AxWebBrowser3 and undock
        ' and hide the other three views.
        If ok1 = False Then

            ok1 = True
            Me.AxWebBrowser3.Show()
            Me.AxWebBrowser3.BringToFront()
            Me.AxWebBrowser3.Dock = DockStyle.Fill

            AxWebBrowser3.Navigate(dir2)
            OGAMETAB.Dock = DockStyle.None
            OGAMETAB.Hide()

            AxWebBrowser2.Dock = DockStyle.None
            AxWebBrowser2.Hide()

            AxWebBrowser4.Dock = DockStyle.None
            AxWebBrowser4.Hide()

        Else

            Me.AxWebBrowser3.Show()
            Me.AxWebBrowser3.BringToFront()

            Me.AxWebBrowser3.Dock = DockStyle.Fill

            OGAMETAB.Dock = DockStyle.None
            OGAMETAB.Hide()

            AxWebBrowser2.Dock = DockStyle.None
            AxWebBrowser2.Hide()

            AxWebBrowser4.Dock = DockStyle.None
            AxWebBrowser4.Hide()

        End If

    End Sub

    ''' <summary>
    ''' On each tick the four addresses are reread. Unlike the click handlers, this writes no
    ''' default files, and any missing file sets all four back to defaults with error_config = 1.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        error_config = 0
        Try
            Call cargar_config()
        Catch ex As Exception
            dir1 = def1
            dir2 = def2
            dir3 = def3
            dir4 = def4
            error_config = 1
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as Button9_Click_1, but for the forum page: dir3, AxWebBrowser4, ventana = 2 and
    ''' ok2.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim informacion_dir3 As StreamReader

        Try
            informacion_dir3 = New StreamReader(user & "_foro.ogc")
            dir3 = informacion_dir3.ReadToEnd
            informacion_dir3.Close()
        Catch ex As Exception
            dir3 = def3
            FileOpen(1, user & "_foro.ogc", OpenMode.Output)
            Print(1, dir3)
            FileClose()
        End Try

        CheckBox2.Checked = False
        Me.CheckBox2.Enabled = False
        colorboton = 5
        color_boton()
        estado_inicial = 0
        navegacion.Hide()
        CheckBox1.Checked = False
        CheckBox1.Hide()
        ventana = 2
        actualizar.Show()
        navegacion.Hide()
        Me.url.Text = dir3
        If ok2 = False Then

            ok2 = True
            Me.AxWebBrowser4.Show()
            Me.AxWebBrowser4.BringToFront()
            Me.AxWebBrowser4.Dock = DockStyle.Fill

            AxWebBrowser4.Navigate(dir3)
            OGAMETAB.Dock = DockStyle.None
            OGAMETAB.Hide()

            AxWebBrowser2.Dock = DockStyle.None
            AxWebBrowser2.Hide()

            AxWebBrowser3.Dock = DockStyle.None
            AxWebBrowser3.Hide()

        Else

            Me.AxWebBrowser4.Show()
            Me.AxWebBrowser4.BringToFront()

            Me.AxWebBrowser4.Dock = DockStyle.Fill

            OGAMETAB.Dock = DockStyle.None
            OGAMETAB.Hide()

            AxWebBrowser2.Dock = DockStyle.None
            AxWebBrowser2.Hide()

            AxWebBrowser3.Dock = DockStyle.None
            AxWebBrowser3.Hide()

        End If
    End Sub

    ''' <summary>
    ''' Refreshes the addresses from disk, then reloads only the view named by ventana.
    ''' </summary>
    Private Sub actualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actualizar.Click
        Dim informacion_dir2 As StreamReader
        Dim informacion_dir3 As StreamReader
        Dim informacion_dir4 As StreamReader
        Dim informacion_dir1 As StreamReader

        ' The four address files are recreated with defaults first, so cargar_config below finds
        ' them all.
        Try
            informacion_dir4 = New StreamReader(user & "_ogameURL.ogc")
            dir4 = informacion_dir4.ReadToEnd
            informacion_dir4.Close()
        Catch ex As Exception
            dir4 = def4
            FileOpen(1, user & "_ogameURL.ogc", OpenMode.Output)
            Print(1, dir4)
            FileClose()
        End Try

        Try
            informacion_dir2 = New StreamReader(user & "_alianza.ogc")
            dir2 = informacion_dir2.ReadToEnd
            informacion_dir2.Close()
        Catch ex As Exception
            dir2 = def2
            FileOpen(1, user & "_alianza.ogc", OpenMode.Output)
            Print(1, dir2)
            FileClose()
        End Try

        Try
            informacion_dir3 = New StreamReader(user & "_foro.ogc")
            dir3 = informacion_dir3.ReadToEnd
            informacion_dir3.Close()
        Catch ex As Exception

            dir3 = def3
            FileOpen(1, user & "_foro.ogc", OpenMode.Output)
            Print(1, dir3)
            FileClose()
        End Try

        Try
            informacion_dir1 = New StreamReader(user & "_internet.ogc")
            dir1 = informacion_dir1.ReadToEnd
            informacion_dir1.Close()
        Catch ex As Exception
            dir1 = def1
            FileOpen(1, user & "_internet.ogc", OpenMode.Output)
            Print(1, dir1)
            FileClose()
        End Try

        Try
            ' All four files exist at this point, so a failure here means they could not be read
            ' even after being written; the program reports an incomplete copy and exits.
            Call cargar_config()
        Catch ex As Exception
            MsgBox("Error al cargar la información" & vbLf & vbLf & "Es posible que la copia que estas utilizando este incompleta" & vbLf & vbLf & "Si has descargado el programa en un archivo zip, asegurate de haber descomprimido todos los datos" & vbLf & vbLf & "Visita la página oficial (http://calculadora.example) para descargar una versión correcta", MsgBoxStyle.Critical, "Atención")
            End
        End Try


        ' For example, after Button21 ventana is 2, so only AxWebBrowser4 reloads dir3. A value
        ' outside 1 to 4 reloads nothing.
        Select Case ventana

            Case 1
                AxWebBrowser3.Navigate(dir2)

            Case 2
                AxWebBrowser4.Navigate(dir3)

            Case 3
                ' Control.Focus tries to move focus to the page and returns whether it did, so
                ' each test both focuses a tab page and decides whether its browser reloads dir4.
                If Me.tabpage1.Focus Then
                    web_ogame1.Navigate(dir4)
                End If
                If Me.TabPage2.Focus Then
                    web_ogame2.Navigate(dir4)
                End If
                If Me.TabPage3.Focus Then
                    web_ogame3.Navigate(dir4)
                End If
                If Me.TabPage4.Focus Then
                    web_ogame4.Navigate(dir4)
                End If
                If Me.TabPage5.Focus Then
                    web_ogame5.Navigate(dir4)
                End If

            Case 4
                ' Uses the typed url text rather than dir1, so the general browser reloads
                ' whatever address is in the box.
                AxWebBrowser2.Navigate(url.Text)

        End Select

    End Sub


    ''' <summary>
    ''' Toggles the navegacion panel. The section buttons uncheck and hide this checkbox, which
    ''' hides the panel too.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            navegacion.Show()
        Else
            navegacion.Hide()
        End If
    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        CheckBox2.Checked = False
        Dim ventana_acercade As New acercade
        ventana_acercade.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the notes dialog modally, after the same colorboton and estado_inicial updates as the
    ''' other section buttons.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        colorboton = 3
        color_boton()
        estado_inicial = 0
        CheckBox2.Checked = False
        Dim ventana_notas As New notas
        ventana_notas.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs the metal production calculation and then the energy one; calc_energia is skipped if
    ''' prod_metal throws. Any exception is reported as invalid input, in Spanish when Idioma is 1
    ''' and in English otherwise.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click

        Try
            prod_metal()
            calc_energia()

        Catch ex As Exception
            If Idioma = 1 Then
                MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as Button32_Click, but for crystal production.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click

        Try
            prod_cristal()
            calc_energia()

        Catch ex As Exception
            If Idioma = 1 Then
                MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
            End If
        End Try
    End Sub



End Class
