' Holds the event handlers and helpers behind the form's calculators, the tutorial reader, the
' startup timer, the launchers for companion programs and a small tag editor. All state lives in
' the form's controls and shared fields: the running totals are stored as text in ac1–ac6, each
' purchase row is spread over five parallel list boxes that must stay index-aligned, cat links the
' ListBox5 choice to the ListBox6 handler, tven links the focused editor box to later insertions,
' and cont_inicial drives the startup timer. Most numeric handlers parse text with CInt inside Try
' blocks and report failures in Spanish when Idioma is 1 and in English otherwise. A category must
' be picked in ListBox5 before ListBox6 loads anything, and an editor box must receive focus
' before tag insertions reach it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calculates first and accumulates only when CheckBox4 is ticked. If calcular4 throws, the
    ''' invalid-input message is shown and acumular2 is skipped. acumular2 catches its own errors,
    ''' so they show its generic message instead of this one.
    ''' </summary>
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        Try
            calcular4()
            If CheckBox4.Checked Then acumular2()
        Catch ex As Exception
            If Idioma = 1 Then
                MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Resets the four input fields; the Integer 0 is turned into the text "0" by implicit
    ''' conversion.
    ''' </summary>
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        niv3.Text = 0
        meta4.Text = 0
        crista4.Text = 0
        deuteri4.Text = 0
    End Sub

    ''' <summary>
    ''' Manual accumulate button; it is visible only while CheckBox4 is unticked, see
    ''' CheckBox4_CheckedChanged.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        acumular2()
    End Sub
    ''' <summary>
    ''' Adds the current cost in meta4/crista4/deuteri4 to the running totals in ac4–ac6 and appends
    ''' one row across the five lcompra2 lists, so that Button13_Click can later subtract the row at
    ''' the same index. Example: ac4 "1000" plus meta4 "250" writes "1250". Non-numeric text, an
    ''' Integer overflow in a sum, or no selected defence all throw and end up in the Catch.
    ''' </summary>
    Sub acumular2()
        Try
            Dim recm As Integer
            Dim recc As Integer
            Dim recd As Integer
            Dim metal As Integer
            Dim cristal As Integer
            Dim deuterio As Integer
            Dim metalt As Integer
            Dim cristalt As Integer
            Dim deuteriot As Integer
            ' The totals are kept only as text in the boxes, so each call parses them again.
            recm = CInt(ac4.Text)
            recc = CInt(ac5.Text)
            recd = CInt(ac6.Text)
            metal = CInt(meta4.Text)
            cristal = CInt(crista4.Text)
            deuterio = CInt(deuteri4.Text)
            ' The sums use checked Integer arithmetic, so a result above Integer.MaxValue raises
            ' OverflowException before anything is written.
            metalt = recm + metal
            cristalt = recc + cristal
            deuteriot = recd + deuterio
            ' The defence is looked up before any total is written, so with no selection the
            ' totals stay as they were.
            Dim defensa As Object = ListBox3.Items(ListBox3.SelectedIndex)
            ac4.Text = metalt
            ac5.Text = cristalt
            ac6.Text = deuteriot
            ' All five lists get one item each, which keeps row i of every list describing the
            ' same purchase. The cost columns store the raw field text, which Button13_Click later
            ' parses back with CInt.
            lcompra2a.Items.Add(defensa)
            ' The level column is shown with an "x" prefix, e.g. niv3 "3" is listed as "x3".
            lcompra2b.Items.Add("x" + niv3.Text)
            lcompra2c.Items.Add(meta4.Text)
            lcompra2d.Items.Add(crista4.Text)
            lcompra2e.Items.Add(deuteri4.Text)
        Catch ex As Exception
            If Idioma = 1 Then
                MsgBox("Se ha producido un error inesperado" & vbLf & "Ponte en contacto conmigo en: contacto@calculadora.example", MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("Error Unknown !!" & vbLf & "Contact: contacto@calculadora.example", MsgBoxStyle.Exclamation, "Atention")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Clears the second accumulator. Button13 is hidden because no row is left to remove.
    ''' </summary>
    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        ac4.Text = "0"
        ac5.Text = "0"
        ac6.Text = "0"
        lcompra2a.Items.Clear()
        lcompra2b.Items.Clear()
        lcompra2c.Items.Clear()
        lcompra2d.Items.Clear()
        lcompra2e.Items.Clear()
        Button13.Hide()
    End Sub

    ''' <summary>
    ''' Range formula for the first level box: level squared minus one, e.g. 3 gives 9 - 1 = 8.
    ''' </summary>
    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        Try
            Dim valor As Integer
            Dim resultado As Double
            ' CInt rounds fractional text to the nearest even integer, so "2.5" becomes 2 rather
            ' than being rejected.
            valor = CInt(nphalanx.Text)
            If valor <= 0 Then
                If Idioma = 1 Then
                    MsgBox("El NIVEL debe ser MAYOR de CERO", MsgBoxStyle.Exclamation, "Atención")
                Else
                    MsgBox("The LEVEL must be > 0", MsgBoxStyle.Exclamation, "Atention")
                End If
            Else
                ' The ^ operator works in Double, so even Integer.MaxValue squared does not
                ' overflow here.
                resultado = (valor ^ 2) - 1
                alcance1.Text = resultado
                ' With valor > 0 the result is 0 only for level 1, and in that case alca is shown.
                If CDbl(alcance1.Text) = 0 Then
                    alca.Visible = True
                Else
                    alca.Visible = False
                End If
            End If
        Catch ex As Exception
            If Idioma = 1 Then
                MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Range formula for the second level box: twice the level minus one, e.g. 3 gives 5.
    ''' </summary>
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        Try
            Dim valor As Integer
            Dim resultado As Integer
            valor = CInt(nimpulso.Text)
            If valor <= 0 Then
                If Idioma = 1 Then
                    MsgBox("El NIVEL debe ser MAYOR de CERO", MsgBoxStyle.Exclamation, "Atención")
                Else
                    MsgBox("The LEVEL must be > 0", MsgBoxStyle.Exclamation, "Atention")
                End If
            Else
                ' This multiply is done in Integer, so a level above about 1.07 billion overflows
                ' and the invalid-input message appears.
                resultado = (valor * 2) - 1
                alcance2.Text = resultado
            End If
        Catch ex As Exception
            If Idioma = 1 Then
                MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Maps a level from 0 to 14 to a fixed value shown in TextBox4, e.g. level 5 shows "600000".
    ''' </summary>
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Dim nivel As Integer
        Try
            ' A parse failure shows the message and exits right away, so nivel is never used
            ' unset.
            nivel = CInt(TextBox5.Text)
        Catch ex As Exception
            If Idioma = 1 Then
                MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
            End If
            Exit Sub
        End Try
        ' Or evaluates both sides, which is harmless here. Accepted levels are 0 through 14
        ' inclusive.
        If nivel < 0 Or nivel > 14 Then
            If Idioma = 1 Then
                MsgBox("El Nivel del depositos NO puede ser menor de 0 o mayor de 14", MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("The Storage level, must be between 1 and 14", MsgBoxStyle.Exclamation, "Atention")
            End If
            Exit Sub
        End If
        ' Every level that passes the range check has a Case, so each accepted input writes
        ' TextBox4.
        Select Case nivel
            Case 0
                TextBox4.Text = "100000"
            Case 1
                TextBox4.Text = "150000"
            Case 2
                TextBox4.Text = "200000"
            Case 3
                TextBox4.Text = "300000"
            Case 4
                TextBox4.Text = "400000"
            Case 5
                TextBox4.Text = "600000"
            Case 6
                TextBox4.Text = "900000"
            Case 7
                TextBox4.Text = "1400000"
            Case 8
                TextBox4.Text = "2200000"
            Case 9
                TextBox4.Text = "3500000"
            Case 10
                TextBox4.Text = "5550000"
            Case 11
                TextBox4.Text = "8850000"
            Case 12
                TextBox4.Text = "14150000"
            Case 13
                TextBox4.Text = "22600000"
            Case 14
                TextBox4.Text = "36100000"
        End Select
    End Sub

    ''' <summary>
    ''' Resets all six fields of the range and storage section to 0.
    ''' </summary>
    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        alcance1.Text = 0
        alcance2.Text = 0
        nphalanx.Text = 0
        nimpulso.Text = 0
        TextBox4.Text = 0
        TextBox5.Text = 0
    End Sub

    ''' <summary>
    ''' Picks a tutorial category. cat is set to SelectedIndex + 1 and ListBox6 is refilled with
    ''' that category's titles, and ListBox6_SelectedIndexChanged reads cat to choose a folder. A
    ''' SelectedIndex of -1 matches no Case, so cat and ListBox6 stay as they were.
    ''' </summary>
    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged


        Select Case ListBox5.SelectedIndex
            Case 0
                cat = 1
                ' Clearing first stops titles from different categories from mixing.
                ListBox6.Items.Clear()
                ListBox6.Items.Add("Transfondo de Ogame")
            Case 1
                cat = 2
                ListBox6.Items.Clear()
                ListBox6.Items.Add("Introducción")
                ListBox6.Items.Add("Como comenzar a construir")
                ListBox6.Items.Add("Recursos")
                ListBox6.Items.Add("Investigación")
                ListBox6.Items.Add("Colonias")
                ListBox6.Items.Add("Los Escombros y el Reciclador")
            Case 2
                cat = 3
                ListBox6.Items.Clear()
                ListBox6.Items.Add("Defensa, útil o derroche ??")
                ListBox6.Items.Add("La flota y los recursos")
                ListBox6.Items.Add("Tácticas de defensa")

            Case 3
                cat = 4
                ListBox6.Items.Clear()
                ListBox6.Items.Add("Sistema de Batalla")
                ListBox6.Items.Add("Fuego rápido")
                ListBox6.Items.Add("Espionaje")

        End Select
    End Sub
    ''' <summary>
    ''' Loads the tutorial text for the selected title into mensaje, using cat for the folder and
    ''' the list position for the file. File numbers run opposite to list order, e.g. cat 2 position
    ''' 0 loads Primeros_pasos\0006.ogc and position 5 loads 0001.ogc. A missing or unreadable file
    ''' raises an exception, and the Catch reports the copy as incomplete.
    ''' </summary>
    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        Dim valor As Integer
        Try
            valor = ListBox6.SelectedIndex
            ' cat has to match the titles currently in ListBox6; both are set together by
            ' ListBox5_SelectedIndexChanged.
            If cat = 1 Then
                Select Case valor
                    Case 0
                        mensaje.Text = ""
                        ' LoadFile with PlainText reads the file as plain text, not RTF. These
                        ' relative paths resolve against the process's current directory, not
                        ' App_Path.
                        mensaje.LoadFile("system\tutoriales\historia\0000.ogc", RichTextBoxStreamType.PlainText)
                End Select

            ElseIf cat = 2 Then
                ' Six titles map to files 0006 down to 0001.
                Select Case valor
                    Case 0
                        ' Clearing before LoadFile leaves the box empty rather than showing the
                        ' previous tutorial if the load fails.
                        mensaje.Text = ""
                        mensaje.LoadFile("system\tutoriales\Primeros_pasos\0006.ogc", RichTextBoxStreamType.PlainText)
                    Case 1
                        mensaje.Text = ""
                        mensaje.LoadFile("system\tutoriales\Primeros_pasos\0005.ogc", RichTextBoxStreamType.PlainText)
                    Case 2
                        mensaje.Text = ""
                        mensaje.LoadFile("system\tutoriales\Primeros_pasos\0004.ogc", RichTextBoxStreamType.PlainText)
                    Case 3
                        mensaje.Text = ""
                        mensaje.LoadFile("system\tutoriales\Primeros_pasos\0003.ogc", RichTextBoxStreamType.PlainText)
                    Case 4
                        mensaje.Text = ""
                        mensaje.LoadFile("system\tutoriales\Primeros_pasos\0002.ogc", RichTextBoxStreamType.PlainText)
                    Case 5
                        mensaje.Text = ""
                        mensaje.LoadFile("system\tutoriales\Primeros_pasos\0001.ogc", RichTextBoxStreamType.PlainText)
                End Select

            ElseIf cat = 3 Then

                Select Case valor
                    Case 0
                        mensaje.Text = ""
                        mensaje.LoadFile("system\tutoriales\defensa\0003.ogc", RichTextBoxStreamType.PlainText)
                    Case 1
                        mensaje.Text = ""
                        mensaje.LoadFile("system\tutoriales\defensa\0002.ogc", RichTextBoxStreamType.PlainText)
                    Case 2
                        mensaje.Text = ""
                        mensaje.LoadFile("system\tutoriales\defensa\0001.ogc", RichTextBoxStreamType.PlainText)
                End Select

            ElseIf cat = 4 Then

                Select Case valor
                    Case 0
                        mensaje.Text = ""
                        mensaje.LoadFile("system\tutoriales\flota\0003.ogc", RichTextBoxStreamType.PlainText)
                    Case 1
                        mensaje.Text = ""
                        mensaje.LoadFile("system\tutoriales\flota\0002.ogc", RichTextBoxStreamType.PlainText)
                    Case 2
                        mensaje.Text = ""
                        mensaje.LoadFile("system\tutoriales\flota\0001.ogc", RichTextBoxStreamType.PlainText)
                End Select
            End If

        Catch ex As Exception
            MsgBox("Error al cargar la información" + vbLf + vbLf + "Es posible que la copia que estas utilizando este incompleta" + vbLf + vbLf + "Si has descargado el programa en un archivo zip, asegurate de haber descomprimido todos los datos" + vbLf + vbLf + "Visita la página oficial (http://calculadora.example) para descargar una versión correcta", MsgBoxStyle.Critical, "Atención")
        End Try
    End Sub
    ''' <summary>
    ''' Opens a fixed web page in a separately started browser process. A failure to start it is not
    ''' caught here.
    ''' </summary>
    Private Sub Label112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label112.Click
        System.Diagnostics.Process.Start("iexplore.exe", "http://www.ogame-tutorial.info")
    End Sub


    ''' <summary>
    ''' Each tick advances cont_inicial and shows one frame of the loading text. Ticks 1–5 cycle the
    ''' dots up and down, 6–10 repeat this with the user's name, and 11 reports success. Tick 12
    ''' reveals the main buttons and stops the timer.
    ''' </summary>
    Private Sub aviso_inicial_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aviso_inicial.Tick
        cont_inicial = cont_inicial + 1
        ' Values above 12 match no Case. They are not reached, because the timer is disabled at
        ' 12.
        Select Case cont_inicial
            Case 1
                ainicial.Text = "Cargando datos del sistema."
            Case 2
                ainicial.Text = "Cargando datos del sistema.."
            Case 3
                ainicial.Text = "Cargando datos del sistema..."
            Case 4
                ainicial.Text = "Cargando datos del sistema.."
            Case 5
                ainicial.Text = "Cargando datos del sistema."
            Case 6
                ainicial.Text = "Cargando configuración de " + user + "."
            Case 7
                ainicial.Text = "Cargando configuración de " + user + ".."
            Case 8
                ainicial.Text = "Cargando configuración de " + user + "..."
            Case 9
                ainicial.Text = "Cargando configuración de " + user + ".."
            Case 10
                ainicial.Text = "Cargando configuración de " + user + "."
            Case 11
                ainicial.Text = "Datos cargados con éxito"
            ' These buttons appear only here, so the main navigation becomes usable only once the
            ' animation has finished.
            Case 12
                Button1.Show()
                Button2.Show()
                Button3.Show()
                Button7.Show()
                Button4.Show()
                Button21.Show()
                Button9.Show()
                Button10.Show()
                Button12.Show()
                Button16.Show()
                bbloquear.Show()
                ainicial.Text = "Datos cargados con éxito"
                ' Disabling the timer stops further ticks, which leaves cont_inicial at 12.
                aviso_inicial.Enabled = False
        End Select

    End Sub

    ''' <summary>
    ''' Opens the address held in def1 in a separate browser process. PictureBox1 does the same.
    ''' </summary>
    Private Sub Label75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label75.Click
        System.Diagnostics.Process.Start("iexplore.exe", def1)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("iexplore.exe", def1)
    End Sub

    ''' <summary>
    ''' Before launching OGCT2006.exe, sets colorboton to 8 for color_boton, resets estado_inicial
    ''' and unticks CheckBox2. These steps run even if the launch then fails.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        colorboton = 8
        color_boton()
        estado_inicial = 0
        CheckBox2.Checked = False
        Dim proceso As String
        Dim ruta As String
        proceso = "OGCT2006.exe"
        ' App_Path returns the application's base directory, and the file name is appended to it
        ' directly.
        ruta = App_Path()
        Try
            ' Process.Start throws when the file cannot be found, and the Catch then reports the
            ' module as missing.
            System.Diagnostics.Process.Start(ruta + proceso)
        Catch ex As Exception
            MsgBox("Módulo no encontrado (OGCT2006.exe)" + vbLf + vbLf + "Es posible que la copia que estas utilizando este incompleta" + vbLf + vbLf + "Si has descargado el programa en un archivo zip, asegurate de haber descomprimido todos los datos" + vbLf + vbLf + "Visita la página oficial (http://calculadora.example) para descargar una versión correcta", MsgBoxStyle.Critical, "Atención")
        End Try
    End Sub

    ''' <summary>
    ''' Closes the extras2 panel.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        extras2.Hide()
    End Sub

    ''' <summary>
    ''' Closes the extras panel.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        extras.Hide()
    End Sub


    ''' <summary>
    ''' Mirrors the row picked in lcompra2a onto the four parallel lists so a whole purchase row is
    ''' highlighted, and shows Button13 so that row can be removed.
    ''' </summary>
    Private Sub lcompra2a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lcompra2a.SelectedIndexChanged
        Dim ind As Integer
        ind = lcompra2a.SelectedIndex
        lcompra2b.SelectedIndex = ind
        lcompra2c.SelectedIndex = ind
        lcompra2d.SelectedIndex = ind
        lcompra2e.SelectedIndex = ind
        Button13.Show()
    End Sub

    ''' <summary>
    ''' Undoes one acumular2 row: subtracts its three costs from ac4–ac6, then removes the same
    ''' index from all five lists. Example: total "1250" minus a row of "250" writes "1000".
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim recm As Integer
        Dim recc As Integer
        Dim recd As Integer
        Dim metal As Integer
        Dim cristal As Integer
        Dim deuterio As Integer
        Dim ind As Integer
        Dim metalt As Integer
        Dim cristalt As Integer
        Dim deuteriot As Integer
        ' The index comes from lcompra2a. It is valid for every list only because acumular2 and
        ' this method add and remove items in all five together.
        ind = lcompra2a.SelectedIndex
        metal = CInt(lcompra2c.Items(ind))
        cristal = CInt(lcompra2d.Items(ind))
        deuterio = CInt(lcompra2e.Items(ind))
        recm = CInt(ac4.Text)
        recc = CInt(ac5.Text)
        recd = CInt(ac6.Text)
        ' Totals are subtracted before the row is removed, because the amounts are read from the
        ' row.
        metalt = recm - metal
        cristalt = recc - cristal
        deuteriot = recd - deuterio
        ac4.Text = metalt
        ac5.Text = cristalt
        ac6.Text = deuteriot
        ' Removing the same index from each list keeps the remaining rows aligned.
        lcompra2a.Items.RemoveAt(ind)
        lcompra2b.Items.RemoveAt(ind)
        lcompra2c.Items.RemoveAt(ind)
        lcompra2d.Items.RemoveAt(ind)
        lcompra2e.Items.RemoveAt(ind)
        ' The button stays hidden until lcompra2a_SelectedIndexChanged shows it again.
        Button13.Hide()
    End Sub

    ''' <summary>
    ''' First-accumulator version of lcompra2a_SelectedIndexChanged: mirrors the selection across
    ''' the lcompra1 lists and shows Button14.
    ''' </summary>
    Private Sub lcompra1a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lcompra1a.SelectedIndexChanged
        Dim ind As Integer
        ind = lcompra1a.SelectedIndex
        lcompra1b.SelectedIndex = ind
        lcompra1c.SelectedIndex = ind
        lcompra1d.SelectedIndex = ind
        lcompra1e.SelectedIndex = ind
        Button14.Show()
    End Sub

    ''' <summary>
    ''' Same as Button13_Click but works on ac1–ac3 and the lcompra1 lists.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim recm As Integer
        Dim recc As Integer
        Dim recd As Integer
        Dim metal As Integer
        Dim cristal As Integer
        Dim deuterio As Integer
        Dim ind As Integer
        Dim metalt As Integer
        Dim cristalt As Integer
        Dim deuteriot As Integer
        ind = lcompra1a.SelectedIndex
        metal = CInt(lcompra1c.Items(ind))
        cristal = CInt(lcompra1d.Items(ind))
        deuterio = CInt(lcompra1e.Items(ind))
        recm = CInt(ac1.Text)
        recc = CInt(ac2.Text)
        recd = CInt(ac3.Text)
        metalt = recm - metal
        cristalt = recc - cristal
        deuteriot = recd - deuterio
        ac1.Text = metalt
        ac2.Text = cristalt
        ac3.Text = deuteriot
        lcompra1a.Items.RemoveAt(ind)
        lcompra1b.Items.RemoveAt(ind)
        lcompra1c.Items.RemoveAt(ind)
        lcompra1d.Items.RemoveAt(ind)
        lcompra1e.Items.RemoveAt(ind)
        Button14.Hide()
    End Sub

    ''' <summary>
    ''' When CheckBox3 is ticked, Button50 is hidden. This mirrors how CheckBox4 controls Button54.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked Then
            Button50.Visible = False
        Else
            Button50.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' When accumulation is automatic (CheckBox4 ticked), Button55_Click accumulates on its own, so
    ''' the manual Button54 is hidden.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            Button54.Visible = False
        Else
            Button54.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Counts double-clicks in secreto. On the fifth, Idioma switches between 1 and 2 and the count
    ''' restarts. Any Idioma other than 1 becomes 1.
    ''' </summary>
    Private Sub PictureBox3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.DoubleClick
        secreto = secreto + 1
        ' The check is for exactly 5; since the counter resets there, it never goes past 5.
        If secreto = 5 Then
            If Idioma = 1 Then
                Idioma = 2
                secreto = 0
            Else
                Idioma = 1
                secreto = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' PictureBox2 and Button16 both open the help module through modulo_ayuda.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        modulo_ayuda()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        modulo_ayuda()
    End Sub
    ''' <summary>
    ''' Starts OGCH2006.exe from the application's base directory and reports it as missing if
    ''' Process.Start throws.
    ''' </summary>
    Sub modulo_ayuda()
        Dim proceso As String
        Dim ruta As String
        proceso = "OGCH2006.exe"
        ruta = App_Path()
        Try
            System.Diagnostics.Process.Start(ruta + proceso)
        Catch ex As Exception
            MsgBox("Módulo no encontrado (OGCH2006.exe)" + vbLf + vbLf + "Es posible que la copia que estas utilizando este incompleta" + vbLf + vbLf + "Si has descargado el programa en un archivo zip, asegurate de haber descomprimido todos los datos" + vbLf + vbLf + "Visita la página oficial (http://calculadora.example) para descargar una versión correcta", MsgBoxStyle.Critical, "Atención")
        End Try
    End Sub

    ''' <summary>
    ''' Gives the directory the assembly was loaded from, which can differ from the current
    ''' directory used by the relative file paths in this class.
    ''' </summary>
    Public Function App_Path() As String
        Return System.AppDomain.CurrentDomain.BaseDirectory
    End Function
#Region " editor "

    ''' <summary>
    ''' Marks TextBox13 as the editor target: it gets the highlight, the options panel is shown and
    ''' tven becomes 1. The other two boxes are greyed.
    ''' </summary>
    Private Sub TextBox13_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.GotFocus
        popciones.Show()
        TextBox13.BackColor = Color.Beige
        TextBox14.BackColor = Color.LightGray
        TextBox15.BackColor = Color.LightGray
        ' tven tells addcolor and Button15_Click which box receives the inserted text.
        tven = 1
    End Sub

    Private Sub TextBox14_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.GotFocus
        popciones.Show()
        TextBox14.BackColor = Color.Beige
        TextBox13.BackColor = Color.LightGray
        TextBox15.BackColor = Color.LightGray
        tven = 2
    End Sub

    Private Sub TextBox15_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.GotFocus
        popciones.Show()
        TextBox15.BackColor = Color.Beige
        TextBox14.BackColor = Color.LightGray
        TextBox13.BackColor = Color.LightGray
        tven = 3
    End Sub
    Sub borrar_colores()
        TextBox13.BackColor = Color.LightGray
        TextBox14.BackColor = Color.LightGray
        TextBox15.BackColor = Color.LightGray
        tselection.Text = ""
        texdir.Text = "http://"
        popciones.Hide()
        ' With tven at 0, addcolor and Button15_Click match no Case and insert nothing.
        tven = 0
    End Sub

    ''' <summary>
    ''' Each colour label puts its [fc]name[/fc] tag into tselection and calls addcolor, and the box
    ''' chosen by tven receives it.
    ''' </summary>
    Private Sub Label149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label149.Click
        tselection.Text = "[fc]black[/fc]"
        addcolor()
    End Sub

    Private Sub Label154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label154.Click
        tselection.Text = "[fc]gray[/fc]"
        addcolor()
    End Sub

    Private Sub Label153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label153.Click
        tselection.Text = "[fc]silver[/fc]"
        addcolor()
    End Sub

    Private Sub Label157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label157.Click
        tselection.Text = "[fc]white[/fc]"
        addcolor()
    End Sub

    Private Sub Label167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label167.Click
        tselection.Text = "[fc]red[/fc]"
        addcolor()
    End Sub

    Private Sub Label181_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label181.Click
        tselection.Text = "[fc]lime[/fc]"
        addcolor()
    End Sub

    Private Sub Label180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label180.Click
        tselection.Text = "[fc]yellow[/fc]"
        addcolor()
    End Sub

    Private Sub Label177_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label177.Click
        tselection.Text = "[fc]green[/fc]"
        addcolor()
    End Sub

    Private Sub Label176_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label176.Click
        tselection.Text = "[fc]blue[/fc]"
        addcolor()
    End Sub

    Private Sub Label169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label169.Click
        tselection.Text = "[fc]orange[/fc]"
        addcolor()
    End Sub

    Private Sub Label197_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label197.Click
        tselection.Text = "[fc]brown[/fc]"
        addcolor()
    End Sub

    Private Sub Label196_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label196.Click
        tselection.Text = "[fc]purple[/fc]"
        addcolor()
    End Sub

    Private Sub Label193_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label193.Click
        tselection.Text = "[fc]darkviolet[/fc]"
        addcolor()
    End Sub

    Private Sub Label192_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label192.Click
        tselection.Text = "[fc]hotpink[/fc]"
        addcolor()
    End Sub

    Private Sub Label185_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label185.Click
        tselection.Text = "[fc]navy[/fc]"
        addcolor()
    End Sub

    Private Sub Label183_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label183.Click
        tselection.Text = "[fc]lightsteelblue[/fc]"
        addcolor()
    End Sub
    ''' <summary>
    ''' Appends tselection.Text with a space on each side to the box chosen by tven. Example: with
    ''' tven 2 and TextBox14 "abc", red gives "abc [fc]red[/fc] ".
    ''' </summary>
    Sub addcolor()

        Select Case tven
            Case 1
                ' Existing text is kept; the tag is always appended at the end, not at the caret.
                TextBox13.Text = TextBox13.Text + " " + tselection.Text + " "
            Case 2
                TextBox14.Text = TextBox14.Text + " " + tselection.Text + " "
            Case 3
                TextBox15.Text = TextBox15.Text + " " + tselection.Text + " "
        End Select

    End Sub

    ''' <summary>
    ''' Appends an [img] tag followed by the texdir address to the box chosen by tven.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Select Case tven
            Case 1
                TextBox13.Text = TextBox13.Text + " [img]" + texdir.Text + " "
            Case 2
                TextBox14.Text = TextBox14.Text + " [img]" + texdir.Text + " "
            Case 3
                TextBox15.Text = TextBox15.Text + " [img]" + texdir.Text + " "
        End Select

    End Sub

    ''' <summary>
    ''' Turns the editor off when TextBox11 gets focus; TextBox12 does the same.
    ''' </summary>
    Private Sub TextBox11_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        borrar_colores()
    End Sub

    Private Sub TextBox12_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        borrar_colores()
    End Sub

#End Region

    ''' <summary>
    ''' On closing, recreates actual.ogc in the current directory and writes an empty string to it,
    ''' so the file ends up empty. End then stops the whole process at once.
    ''' </summary>
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' OpenMode.Output creates the file or truncates an existing one.
        FileOpen(1, "actual.ogc", OpenMode.Output)
        Print(1, "")
        FileClose()
        End
    End Sub

    ''' <summary>
    ''' Loads the three editor templates in turn. An exception in one skips those after it and shows
    ''' the incomplete-copy message.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Try
            cargar_plantilla1()
            cargar_plantilla2()
            cargar_plantilla3()
        Catch ex As Exception
            MsgBox("Error al cargar la información" + vbLf + vbLf + "Es posible que la copia que estas utilizando este incompleta" + vbLf + vbLf + "Si has descargado el programa en un archivo zip, asegurate de haber descomprimido todos los datos" + vbLf + vbLf + "Visita la página oficial (http://calculadora.example) para descargar una versión correcta", MsgBoxStyle.Critical, "Atención")
        End Try

    End Sub

    ''' <summary>
    ''' Reads all of externo.ogc into TextBox13. The path is relative to the process's current
    ''' directory.
    ''' </summary>
    Sub cargar_plantilla1()
        Dim objreader As New System.IO.StreamReader("system/plantillas/externo.ogc")
        TextBox13.Text = objreader.ReadToEnd
        objreader.Close()
    End Sub

    ''' <summary>
    ''' Reads all of interno.ogc into TextBox14, using the same current-directory-relative path as
    ''' cargar_plantilla1.
    ''' </summary>
    Sub cargar_plantilla2()
        Dim objreader As New System.IO.StreamReader("system/plantillas/interno.ogc")
        TextBox14.Text = objreader.ReadToEnd
        objreader.Close()
    End Sub

End Class
