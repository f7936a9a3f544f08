' Handles the header controls of the main form: section buttons, window-state buttons, a password
' lock, a blinking lock indicator and a clock. Each section button sets colorboton and calls
' color_boton to highlight itself, resets estado_inicial to 0, and then shows either the
' pcalculator panel through ogcalc or one of the browser views while hiding and undocking the
' others. The form-level flags activado, ok3, ok4 and cont carry state between clicks and timer
' ticks. Locking runs through bloquear and unlocking through desbloquear, both driven from the
' bbloquear handler, and Timer1 runs only while the lock is on.
Imports System.Drawing.Text
Imports System.Windows.Forms
Imports System.Drawing
Imports system.Data.OleDb
Imports System.Threading
Imports AxSHDocVw
Imports Microsoft.Win32



Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Unchecking CheckBox2 fires its CheckedChanged handler, which clears TopMost before the
        ' modal aviso dialog opens.
        CheckBox2.Checked = False
        Dim a As New aviso
        a.ShowDialog()
    End Sub
#Region "Activar y desactivar el bloqueo del programa"
    ''' <summary>
    ''' Toggles the lock based on activado: if unlocked, it asks for a new password and locks; if
    ''' locked, it asks for the password and unlocks only on an exact match. The section buttons and
    ''' browser views are hidden and pcalculator is shown before either branch runs, so a wrong
    ''' password leaves the form on the calculator panel with the buttons still hidden.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bbloquear.Click
        CheckBox2.Enabled = True
        estado_inicial = 0
        CheckBox2.Checked = False
        OGAMETAB.Hide()
        AxWebBrowser2.Hide()
        pcalculator.BringToFront()
        pcalculator.Show()
        Button1.Hide()
        Button2.Hide()
        Button3.Hide()
        Button7.Hide()
        Button4.Hide()
        Button21.Hide()
        Button9.Hide()
        Button10.Hide()
        portada.Focus()
        If activado = False Then
L0:
            ' InputBox returns an empty string when cancelled as well as on an empty entry, so the
            ' jump back to L0 repeats the prompt until a non-empty password is typed; the lock
            ' cannot be abandoned once this prompt appears.
            password = InputBox("Introduce una contraseña", "Bloqueo de Seguridad")
            If password = "" Then GoTo L0
            'Antes de bloquear seleccionamos el Calculado OGAME (el mas seguro)
            TabControl1.TabPages.Item(0).Select()
            colorboton = 1
            color_boton()
            ' bloquear sets activado to True, which makes the next bbloquear click take the unlock
            ' branch instead.
            bloquear()
            segurity_icon.Show()
            ' Disabling TabControl1 also disables every page and control inside it until
            ' desbloquear runs through a correct password.
            TabControl1.Enabled = False 'De esta manera quitamos el acceso humano a los datos de la web
        Else
            password2 = InputBox("Introduce la contraseña", "Bloqueo de Seguridad")
            ' The comparison is plain string equality and case-sensitive; password keeps the value
            ' typed when locking.
            If password2 = password Then
                desbloquear()
                segurity_icon.Hide()
                TabControl1.Enabled = True
            Else
                MsgBox("Contraseña errónea", MsgBoxStyle.Exclamation, "Aviso")

            End If
        End If
    End Sub
    ''' <summary>
    ''' Hides the section buttons, navegacion, CheckBox1 and actualizar, marks the lock as active
    ''' and starts Timer1, whose ticks make señal blink.
    ''' </summary>
    Public Sub bloquear()
        bbloquear.Text = "     Bloqueo activado"
        navegacion.Hide()
        CheckBox1.Checked = False
        CheckBox1.Hide()
        actualizar.Hide()
        Button1.Hide()
        Button2.Hide()
        Button3.Hide()
        Button7.Hide()
        Button4.Hide()
        Button21.Hide()
        Button9.Hide()
        Button10.Hide()
        Button12.Hide()
        Button16.Hide()
        activado = True
        señal.BackColor = Color.Green
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows only the section buttons again; navegacion, CheckBox1 and actualizar stay hidden until
    ''' a section button that shows them is clicked. Stopping Timer1 here and setting Firebrick
    ''' leaves señal a steady colour while unlocked.
    ''' </summary>
    Public Sub desbloquear()
        bbloquear.Text = "     Bloqueo desactivado"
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
        activado = False
        señal.BackColor = Color.Firebrick
        Timer1.Enabled = False
    End Sub

#End Region
#Region "Timer de parpadeo indicador"
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        parpadeo()
    End Sub
    ''' <summary>
    ''' Alternates señal between Green and Lime on each call, using cont as a 0/1 toggle, so one
    ''' full blink cycle spans two Timer1 ticks.
    ''' </summary>
    Public Sub parpadeo()
        If cont = 0 Then
            señal.BackColor = Color.Green
            cont = 1
        Else
            señal.BackColor = Color.Lime
            cont = 0
        End If
    End Sub
#End Region
#Region "Reloj"
    Private Sub Reloj_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reloj.Tick
        ' Now is read again for each field, and each numeric part is converted to text without
        ' padding first.
        fecha.Text = Now.Date
        hor.Text = Now.Hour
        min.Text = Now.Minute
        seg.Text = Now.Second
        ' Values 0 to 9 are rewritten with a leading zero, so 9:05:03 shows as "09", "05", "03";
        ' values of 10 and above keep the plain conversion.
        If Now.Second = 0 Then seg.Text = "00"
        If Now.Second = 1 Then seg.Text = "01"
        If Now.Second = 2 Then seg.Text = "02"
        If Now.Second = 3 Then seg.Text = "03"
        If Now.Second = 4 Then seg.Text = "04"
        If Now.Second = 5 Then seg.Text = "05"
        If Now.Second = 6 Then seg.Text = "06"
        If Now.Second = 7 Then seg.Text = "07"
        If Now.Second = 8 Then seg.Text = "08"
        If Now.Second = 9 Then seg.Text = "09"
        If Now.Minute = 0 Then min.Text = "00"
        If Now.Minute = 1 Then min.Text = "01"
        If Now.Minute = 2 Then min.Text = "02"
        If Now.Minute = 3 Then min.Text = "03"
        If Now.Minute = 4 Then min.Text = "04"
        If Now.Minute = 5 Then min.Text = "05"
        If Now.Minute = 6 Then min.Text = "06"
        If Now.Minute = 7 Then min.Text = "07"
        If Now.Minute = 8 Then min.Text = "08"
        If Now.Minute = 9 Then min.Text = "09"
        If Now.Hour = 0 Then hor.Text = "00"
        If Now.Hour = 1 Then hor.Text = "01"
        If Now.Hour = 2 Then hor.Text = "02"
        If Now.Hour = 3 Then hor.Text = "03"
        If Now.Hour = 4 Then hor.Text = "04"
        If Now.Hour = 5 Then hor.Text = "05"
        If Now.Hour = 6 Then hor.Text = "06"
        If Now.Hour = 7 Then hor.Text = "07"
        If Now.Hour = 8 Then hor.Text = "08"
        If Now.Hour = 9 Then hor.Text = "09"
    End Sub
#End Region
#Region "Boton 1 (Ogame)"
    ''' <summary>
    ''' Returns to the calculator view: OGAMETAB is undocked and hidden so it cannot cover
    ''' pcalculator, and CheckBox2 is re-enabled after sections that disable it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CheckBox2.Enabled = True
        colorboton = 1
        color_boton()
        OGAMETAB.Dock = DockStyle.None
        OGAMETAB.Hide()
        ogcalc()
        estado_inicial = 0
    End Sub
    ''' <summary>
    ''' Brings pcalculator to the front and hides the web-only controls; CheckBox1 is unchecked
    ''' before being hidden so it does not stay checked while out of sight.
    ''' </summary>
    Public Sub ogcalc()

        pcalculator.BringToFront()
        pcalculator.Show()
        navegacion.Hide()
        CheckBox1.Checked = False
        CheckBox1.Hide()
        actualizar.Hide()
    End Sub
#End Region
#Region "Botones Minimizar, Minimizar en la barra y maximizar de la cabecera"
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        WindowState = FormWindowState.Maximized
        ' Every section button sets estado_inicial to 0, so the calculator view is restored here
        ' only while estado_inicial is still 1.
        If estado_inicial = 1 Then
            estado_inicial = 0
            ogcalc()
        End If

    End Sub


    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        WindowState = FormWindowState.Normal
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' TopMost is cleared through CheckBox2's handler before the window is minimized.
        CheckBox2.Checked = False
        WindowState = FormWindowState.Minimized
    End Sub
#End Region
#Region "Boton 2 (Eveloc)"
    ''' <summary>
    ''' Opens the OGAMETAB view with dir4. CheckBox2 is unchecked and disabled, so the window cannot
    ''' be kept on top in this section.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CheckBox2.Checked = False
        CheckBox2.Enabled = False
        colorboton = 6
        color_boton()
        estado_inicial = 0
        navegacion.Hide()

        CheckBox1.Checked = False
        CheckBox1.Hide()
        ventana = 3
        actualizar.Show()
        navegacion.Hide()
        url.Text = dir4
        ' ok3 records that the five web_ogame browsers have already been sent to dir4; after the
        ' first visit the view is only shown again, so their pages are not reloaded on each click.
        If ok3 = True Then
            OGAMETAB.Show()
            OGAMETAB.BringToFront()
            ' OGAMETAB fills the area while AxWebBrowser2, 3 and 4 are undocked and hidden, so
            ' only one view is docked at a time.
            OGAMETAB.Dock = DockStyle.Fill
            AxWebBrowser4.Dock = DockStyle.None
            AxWebBrowser4.Hide()
            AxWebBrowser2.Dock = DockStyle.None
            AxWebBrowser2.Hide()
            AxWebBrowser3.Dock = DockStyle.None
            AxWebBrowser3.Hide()
        Else
            ok3 = True
            OGAMETAB.Show()
            OGAMETAB.BringToFront()
            OGAMETAB.Dock = DockStyle.Fill
            web_ogame1.Navigate(dir4)
            web_ogame2.Navigate(dir4)
            web_ogame3.Navigate(dir4)
            web_ogame4.Navigate(dir4)
            web_ogame5.Navigate(dir4)
            AxWebBrowser4.Dock = DockStyle.None
            AxWebBrowser4.Hide()
            AxWebBrowser2.Dock = DockStyle.None
            AxWebBrowser2.Hide()
            AxWebBrowser3.Dock = DockStyle.None
            AxWebBrowser3.Hide()
        End If
    End Sub

#End Region
#Region "Color botones"
    ''' <summary>
    ''' Paints the one button matching colorboton Lime and the others WhiteSmoke: 1 Button1, 2
    ''' Button4, 3 Button10, 4 Button9, 5 Button21, 6 Button2, 7 Button3, 8 Button12, 9 Button16.
    ''' Any other value leaves all colours unchanged, and Button7 is never recoloured.
    ''' </summary>
    Public Sub color_boton()
        Select Case colorboton
            Case 1
                Button1.ForeColor = Color.Lime
                Button4.ForeColor = Color.WhiteSmoke
                Button10.ForeColor = Color.WhiteSmoke
                Button9.ForeColor = Color.WhiteSmoke
                Button21.ForeColor = Color.WhiteSmoke
                Button2.ForeColor = Color.WhiteSmoke
                Button3.ForeColor = Color.WhiteSmoke
                Button12.ForeColor = Color.WhiteSmoke
                Button16.ForeColor = Color.WhiteSmoke
            Case 2
                Button1.ForeColor = Color.WhiteSmoke
                Button4.ForeColor = Color.Lime
                Button10.ForeColor = Color.WhiteSmoke
                Button9.ForeColor = Color.WhiteSmoke
                Button21.ForeColor = Color.WhiteSmoke
                Button2.ForeColor = Color.WhiteSmoke
                Button3.ForeColor = Color.WhiteSmoke
                Button12.ForeColor = Color.WhiteSmoke
                Button16.ForeColor = Color.WhiteSmoke
            Case 3
                Button1.ForeColor = Color.WhiteSmoke
                Button4.ForeColor = Color.WhiteSmoke
                Button10.ForeColor = Color.Lime
                Button9.ForeColor = Color.WhiteSmoke
                Button21.ForeColor = Color.WhiteSmoke
                Button2.ForeColor = Color.WhiteSmoke
                Button3.ForeColor = Color.WhiteSmoke
                Button12.ForeColor = Color.WhiteSmoke
                Button16.ForeColor = Color.WhiteSmoke
            Case 4
                Button1.ForeColor = Color.WhiteSmoke
                Button4.ForeColor = Color.WhiteSmoke
                Button10.ForeColor = Color.WhiteSmoke
                Button9.ForeColor = Color.Lime
                Button21.ForeColor = Color.WhiteSmoke
                Button2.ForeColor = Color.WhiteSmoke
                Button3.ForeColor = Color.WhiteSmoke
                Button12.ForeColor = Color.WhiteSmoke
                Button16.ForeColor = Color.WhiteSmoke
            Case 5
                Button1.ForeColor = Color.WhiteSmoke
                Button4.ForeColor = Color.WhiteSmoke
                Button10.ForeColor = Color.WhiteSmoke
                Button9.ForeColor = Color.WhiteSmoke
                Button21.ForeColor = Color.Lime
                Button2.ForeColor = Color.WhiteSmoke
                Button3.ForeColor = Color.WhiteSmoke
                Button12.ForeColor = Color.WhiteSmoke
                Button16.ForeColor = Color.WhiteSmoke
            Case 6
                Button1.ForeColor = Color.WhiteSmoke
                Button4.ForeColor = Color.WhiteSmoke
                Button10.ForeColor = Color.WhiteSmoke
                Button9.ForeColor = Color.WhiteSmoke
                Button21.ForeColor = Color.WhiteSmoke
                Button2.ForeColor = Color.Lime
                Button3.ForeColor = Color.WhiteSmoke
                Button12.ForeColor = Color.WhiteSmoke
                Button16.ForeColor = Color.WhiteSmoke
            Case 7
                Button1.ForeColor = Color.WhiteSmoke
                Button4.ForeColor = Color.WhiteSmoke
                Button10.ForeColor = Color.WhiteSmoke
                Button9.ForeColor = Color.WhiteSmoke
                Button21.ForeColor = Color.WhiteSmoke
                Button2.ForeColor = Color.WhiteSmoke
                Button3.ForeColor = Color.Lime
                Button12.ForeColor = Color.WhiteSmoke
                Button16.ForeColor = Color.WhiteSmoke
            Case 8
                Button1.ForeColor = Color.WhiteSmoke
                Button4.ForeColor = Color.WhiteSmoke
                Button10.ForeColor = Color.WhiteSmoke
                Button9.ForeColor = Color.WhiteSmoke
                Button21.ForeColor = Color.WhiteSmoke
                Button2.ForeColor = Color.WhiteSmoke
                Button3.ForeColor = Color.WhiteSmoke
                Button12.ForeColor = Color.Lime
                Button16.ForeColor = Color.WhiteSmoke
            Case 9
                Button1.ForeColor = Color.WhiteSmoke
                Button4.ForeColor = Color.WhiteSmoke
                Button10.ForeColor = Color.WhiteSmoke
                Button9.ForeColor = Color.WhiteSmoke
                Button21.ForeColor = Color.WhiteSmoke
                Button2.ForeColor = Color.WhiteSmoke
                Button3.ForeColor = Color.WhiteSmoke
                Button12.ForeColor = Color.WhiteSmoke
                Button16.ForeColor = Color.Lime
        End Select
    End Sub
#End Region

#Region "Boton 3 (Ok Cuaderno de Mineria)"
    ''' <summary>
    ''' Opens the AxWebBrowser2 view with dir1, showing and checking CheckBox1 and making navegacion
    ''' visible so Button22 can send new addresses.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        CheckBox2.Checked = False
        CheckBox2.Enabled = False
        colorboton = 7
        color_boton()
        estado_inicial = 0

        CheckBox1.Show()
        CheckBox1.Checked = True
        ventana = 4
        actualizar.Show()

        url.Text = dir1
        ' ok4 works like ok3: dir1 is loaded only on the first visit, and later clicks keep
        ' whatever page AxWebBrowser2 currently holds.
        If ok4 = True Then
            AxWebBrowser2.Show()
            AxWebBrowser2.BringToFront()
            AxWebBrowser2.Dock = DockStyle.Fill
            AxWebBrowser4.Dock = DockStyle.None
            AxWebBrowser4.Hide()
            OGAMETAB.Dock = DockStyle.None
            OGAMETAB.Hide()
            AxWebBrowser3.Dock = DockStyle.None
            AxWebBrowser3.Hide()
        Else
            ok4 = True
            AxWebBrowser2.Show()
            AxWebBrowser2.BringToFront()
            AxWebBrowser2.Dock = DockStyle.Fill
            AxWebBrowser2.Navigate(dir1)
            AxWebBrowser4.Dock = DockStyle.None
            AxWebBrowser4.Hide()
            OGAMETAB.Dock = DockStyle.None
            OGAMETAB.Hide()
            AxWebBrowser3.Dock = DockStyle.None
            AxWebBrowser3.Hide()
        End If
        navegacion.Show()
    End Sub
#End Region
#Region "Poner la ventana encima de otras pero sin tapar la barra"
    ''' <summary>
    ''' TopMost follows the checked state of CheckBox2, so other handlers clear it just by
    ''' unchecking the box.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = False Then
            Me.TopMost = False
            Exit Sub
        End If
        Me.TopMost = True
    End Sub
#End Region
#Region "Boton salir y cambio a la ventana eve-sentinels"
    ''' <summary>
    ''' Highlights Button4 and clears TopMost before starting the companion executable. The
    ''' highlight stays even if the launch fails.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        colorboton = 2
        color_boton()
        estado_inicial = 0
        CheckBox2.Checked = False
        Dim appname As String = "OGCU2006.exe"

        Dim apppath As String = App_Path()

        Try
            ' apppath and appname are joined with no separator, so App_Path must return a path
            ' ending in one. Any exception from Process.Start, such as a missing file, is caught
            ' and reported with the message below.
            Process.Start(apppath & appname)
        Catch ex As Exception

            MsgBox("Módulo no encontrado (OGCU2006.exe)" & vbLf & vbLf & "Es posible que la copia que estas utilizando este incompleta" & vbLf & vbLf & "Si has descargado el programa en un archivo zip, asegurate de haber descomprimido todos los datos" & vbLf & vbLf & "Visita la página oficial (http://www.calculadora.example) para descargar una versión correcta", MsgBoxStyle.Critical, "Atención")
        End Try

    End Sub
#End Region

#Region "Manda una nueva dirección a la web"
    ''' <summary>
    ''' Always navigates AxWebBrowser2, whichever section is showing, using the text currently in
    ''' url. Section buttons set that text to dir1 or dir4.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        AxWebBrowser2.Navigate(url.Text)

    End Sub

#End Region


End Class
