''' <summary>
''' La ventana principal fuera de las pestañas de cálculo: la carga (M1), las vistas (M12), los
''' diálogos (M13, M14, M19, M20), los módulos (M15 a M17), el bloqueo (M18) y la cabecera (M21).
''' </summary>
<Collection("Principal")>
Public Class VentanaTests
    ''' <summary>
    ''' The fixture's window is opened once for the whole collection and every test here acts on
    ''' that same window. Several tests therefore end by pressing Button1 to put the calculator view
    ''' back in front.
    ''' </summary>
    Private ReadOnly p As Principal
    Private ReadOnly f As OGCalculator2006.Form1

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and injects the one shared Principal
    ''' fixture.
    ''' </summary>
    Public Sub New(ByVal p As Principal)
        Me.p = p
        f = p.Ventana
        ' actual.ogc is rewritten before each test because the child-process tests write other
        ' user names into it, and SalirYSiVaciaActualYTermina leaves it empty.
        File.WriteAllText("actual.ogc", Principal.Usuario)
    End Sub

    <Fact>
    Public Sub CargaDelUsuario()
        Assert.StartsWith("Bienvenid@ a OGAME CALCULATOR 2006", p.MensajesCarga(0))
        Assert.Equal("Dirección por defecto de OGAME: http://www.ogame.com.es", p.MensajesCarga(1))
        Assert.Equal(2, p.MensajesCarga.Count)
        ' The address file checked here must have been written by the load itself, since the
        ' fixture deleted every file of this user beforehand.
        Assert.Equal("http://www.ogame.com.es", File.ReadAllText(Principal.Usuario & "_ogameURL.ogc"))
        Assert.Equal("Datos cargados con éxito", f.ainicial.Text)
        Assert.True(f.Button1.Visible AndAlso f.Button16.Visible AndAlso f.bbloquear.Visible)
        ' The date label starts as a placeholder and is filled later. The test waits for it to
        ' change, then compares it with today's date in the current culture's format.
        Dialogos.Esperar(Function() f.fecha.Text <> "00/00/0000")
        Assert.Equal(CStr(Today), f.fecha.Text)
        ' A second window for the same user, whose files now exist, raises no dialog, unlike the
        ' two messages of the first load.
        Using d As New Dialogos
            Dim otra As New OGCalculator2006.Form1
            otra.Show()
            otra.Hide()
            Assert.Empty(d.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub VistasWeb()
        ' Each address file gets a distinct host, so the page each view loads shows which file it
        ' was read from.
        For Each direccion As String In {"ogameURL", "alianza", "foro", "internet"}
            File.WriteAllText(Principal.Usuario & "_" & direccion & ".ogc", "http://" & direccion & ".example")
        Next
        ' Esperar with a condition that is never true serves only as a 700 ms pause.
        Dialogos.Esperar(Function() False, 700)
        Principal.Pulsar(f.Button2)
        Assert.True(f.OGAMETAB.Visible)
        Assert.Equal("http://ogameURL.example", f.url.Text)
        Principal.Pulsar(f.Button9)
        Assert.True(f.AxWebBrowser3.Visible AndAlso Not f.OGAMETAB.Visible)
        ' actualizar reloads the visible browser from the saved address, so the alliance view
        ' shows the alianza file's address.
        Principal.Pulsar(f.actualizar)
        Assert.Equal("http://alianza.example", f.AxWebBrowser3.Text)
        Principal.Pulsar(f.Button21)
        Assert.True(f.AxWebBrowser4.Visible AndAlso Not f.AxWebBrowser3.Visible)
        Assert.Equal("http://foro.example", f.url.Text)
        Principal.Pulsar(f.Button3)
        Assert.True(f.AxWebBrowser2.Visible AndAlso f.navegacion.Visible)
        ' Button22 navigates to whatever is typed in url, while Button8 returns to the address
        ' saved in the internet file.
        f.url.Text = "http://otra.example"
        Principal.Pulsar(f.Button22)
        Assert.Equal("http://otra.example", f.AxWebBrowser2.Text)
        Principal.Pulsar(f.Button8)
        Assert.Equal("http://internet.example", f.AxWebBrowser2.Text)
        f.CheckBox1.Checked = False
        Assert.False(f.navegacion.Visible)
        Principal.Pulsar(f.Button1)
        ' Child index 0 is the front of the z-order, so Button1 has brought pcalculator on top.
        Assert.Equal(0, f.Controls.GetChildIndex(f.pcalculator))
    End Sub

    <Fact>
    Public Sub RecargarLaVistaSinDirecciones()
        ' With these three address files removed, reloading must cope with files that no longer
        ' exist.
        For Each direccion As String In {"_alianza", "_foro", "_internet"}
            File.Delete(Principal.Usuario & direccion & ".ogc")
        Next
        Using d As New Dialogos
            Principal.Pulsar(f.Button3)
            f.url.Text = "http://recargada.example"
            Principal.Pulsar(f.actualizar)
            Assert.Empty(d.Mensajes)
        End Using
        Assert.Equal("http://recargada.example", f.AxWebBrowser2.Text)
        Assert.Equal("http://www.ogtools.example/site", File.ReadAllText(Principal.Usuario & "_internet.ogc"))
        Principal.Pulsar(f.Button1)
    End Sub

    <Fact>
    Public Sub OpcionesGuardaLasDireccionesDelUsuario()
        Using d As New Dialogos
            ' The queued handler is run on the config dialog that Button7 opens. It checks both
            ' radio buttons, types an alliance address and saves with Button3.
            d.Ventanas.Enqueue(Sub(v)
                                   Dim c As OGCalculator2006.config = CType(v, OGCalculator2006.config)
                                   c.RadioButton1.Checked = True
                                   c.RadioButton2.Checked = True
                                   c.url2.Text = "http://mi.alianza.example"
                                   c.Button3.PerformClick()
                               End Sub)
            Principal.Pulsar(f.Button7)
            ' An empty queue proves the dialog really opened and took the handler.
            Assert.Empty(d.Ventanas)
        End Using
        Assert.True(f.Enabled)
        Assert.Equal("http://mi.alianza.example", File.ReadAllText(Principal.Usuario & "_alianza.ogc"))
        ' Saving also rewrites the internet address file with a fixed value, not one typed in the
        ' dialog.
        Assert.Equal("http://www.homepage.example/inicio", File.ReadAllText(Principal.Usuario & "_internet.ogc"))
        Principal.Pulsar(f.Button9)
        Principal.Pulsar(f.actualizar)
        Assert.Equal("http://mi.alianza.example", f.AxWebBrowser3.Text)
        ' Reopening the dialog reads back the saved alliance address and RadioButton2 still
        ' checked, then Button1 dismisses it.
        Using d As New Dialogos
            Dim leidas As String = Nothing
            d.Ventanas.Enqueue(Sub(v)
                                   Dim c As OGCalculator2006.config = CType(v, OGCalculator2006.config)
                                   leidas = c.url2.Text & " " & c.RadioButton2.Checked
                                   c.Button1.PerformClick()
                               End Sub)
            Principal.Pulsar(f.Button7)
            Assert.Equal("http://mi.alianza.example True", leidas)
        End Using
        Principal.Pulsar(f.Button1)
    End Sub

    <Fact>
    Public Sub NotasSeGuardanPorUsuario()
        ' This pattern also matches prueba_notas.ogc. The first opening therefore finds no notes
        ' and shows "No hay datos".
        For Each nota As String In Directory.GetFiles(".", Principal.Usuario & "_n*.ogc")
            File.Delete(nota)
        Next
        Using d As New Dialogos
            Dim vistas As New List(Of String)
            d.Ventanas.Enqueue(Sub(v)
                                   Dim n As OGCalculator2006.notas = CType(v, OGCalculator2006.notas)
                                   vistas.Add(n.mensaje1.Text)
                                   For Each tamano As Button In {n.Button2, n.Button4, n.Button4, n.Button4, n.Button5}
                                       tamano.PerformClick()
                                       vistas.Add(n.sizes.Text & "=" & n.mensaje3.Font.Size)
                                   Next
                                   n.mensaje1.Text = "alianza de prueba"
                                   n.mensaje7.Text = "batalla"
                                   n.tab.SelectedIndex = 4
                                   n.Button9.PerformClick()
                                   n.tab.SelectedIndex = 5
                                   n.Button7.PerformClick()
                                   n.nom.Text = "Zorg"
                                   n.planet.Text = "Zeta"
                                   n.coords.Text = "[1:2:3]"
                                   n.Button8.PerformClick()
                                   n.Button3.PerformClick()
                               End Sub)
            Principal.Pulsar(f.Button10)
            Assert.Equal({"No hay datos", "8=8", "9=9", "10=10", "11=11", "9=9"}, vistas)
            Dim releidas As String = Nothing
            d.Ventanas.Enqueue(Sub(v)
                                   Dim n As OGCalculator2006.notas = CType(v, OGCalculator2006.notas)
                                   releidas = n.mensaje1.Text & "|" & n.mensaje7.Text & "|" & n.mensaje6.Text & "|" & n.mensaje5.Text
                                   n.Button1.PerformClick()
                               End Sub)
            ' Because prueba_notas.ogc is deleted first, the second opening must read the notes
            ' from the user's other note files.
            File.Delete(Principal.Usuario & "_notas.ogc")
            Principal.Pulsar(f.Button10)
            Assert.Equal("alianza de prueba||No hay datos|No hay datos" & vbLf & "Nombre Atacante: Zorg" & vbLf & "Planeta: Zeta" & vbLf & "Coordenadas: [1:2:3]", releidas)
            Assert.Empty(d.Mensajes)
        End Using
        Assert.True(f.Enabled)
    End Sub

    ''' <summary>Los procesos en marcha cuya línea de órdenes nombra el programa dado.</summary>
    Private Shared Function Procesos(ByVal programa As String) As List(Of Integer)
        ' Every numeric folder under /proc is a process id. The test's own process is skipped.
        Dim ids As New List(Of Integer)
        For Each carpeta As String In Directory.GetDirectories("/proc")
            Dim id As Integer
            If Integer.TryParse(Path.GetFileName(carpeta), id) AndAlso id <> Process.GetCurrentProcess().Id Then
                Try
                    ' A process that ends during the scan raises IOException, and that process is
                    ' simply left out.
                    If File.ReadAllText(carpeta & "/cmdline").Contains(programa) Then ids.Add(id)
                Catch ex As IOException
                End Try
            End If
        Next
        Return ids
    End Function

    Public Shared Sub Modulos(ByVal d As Dialogos)
        File.WriteAllText("actual.ogc", "modulos")
        Dim ventana As New OGCalculator2006.Form1
        ventana.Show()
        For Each boton As Control In {ventana.Button4, ventana.Button16, ventana.PictureBox2, ventana.Button12, ventana.Button63}
            Principal.Clic(boton)
        Next
        For Each programa As String In {"OGCU2006.exe", "OGCH2006.exe"}
            Dim ids As List(Of Integer) = Nothing
            Dialogos.Esperar(Function()
                                 ' Matching on App_Path plus the program name counts only copies
                                 ' started from the program's own folder.
                                 ids = Procesos(ventana.App_Path() & programa)
                                 Return ids.Count > 0
                             End Function, 5000)
            For Each id As Integer In ids
                Console.WriteLine("MODULO " & programa)
                Process.GetProcessById(id).Kill()
            Next
        Next
    End Sub

    ''' <summary>En un proceso hijo, donde App_Path es la carpeta del programa como al arrancarlo.</summary>
    <Fact>
    Public Sub ModulosDeLaCarpetaDelPrograma()
        ' Carriage returns are removed so the expected lines, joined with vbLf, match whatever
        ' line endings the child wrote.
        Dim salida As String = Dialogos.EnHijo(GetType(VentanaTests), NameOf(Modulos)).Replace(vbCr, "")
        Assert.Contains("MODULO OGCU2006.exe" & vbLf & "MODULO OGCH2006.exe" & vbLf & "MODULO OGCH2006.exe" & vbLf, salida)
        Assert.Contains("MSG Módulo no encontrado (OGCT2006.exe)", salida)
        Assert.Contains("MSG Módulo no encontrado (OGCC2006.exe)", salida)
        Assert.DoesNotContain("MSG Módulo no encontrado (OGCU2006.exe)", salida)
        Assert.DoesNotContain("MSG Módulo no encontrado (OGCH2006.exe)", salida)
    End Sub

    <Fact>
    Public Sub BloqueoConContrasena()
        Using d As New Dialogos
            For Each respuesta As String In {"", "clave", "mala", "clave"}
                d.Entradas.Enqueue(respuesta)
            Next
            Principal.Pulsar(f.bbloquear)
            Assert.Equal("     Bloqueo activado", f.bbloquear.Text)
            Assert.False(f.Button1.Visible OrElse f.TabControl1.Enabled)
            ' While the lock is on, the señal colour keeps changing, so the test waits for any
            ' change instead of a fixed colour. After unlocking it is Firebrick again.
            Dim color As Color = f.señal.BackColor
            Assert.True(Dialogos.Esperar(Function() f.señal.BackColor <> color))
            Principal.Pulsar(f.bbloquear)
            Assert.Equal("Contraseña errónea", d.Mensajes.Last())
            Assert.False(f.Button1.Visible)
            Principal.Pulsar(f.bbloquear)
            Assert.Empty(d.Entradas)
        End Using
        Assert.Equal("     Bloqueo desactivado", f.bbloquear.Text)
        Assert.True(f.Button1.Visible AndAlso f.TabControl1.Enabled)
        Assert.Equal(Color.Firebrick, f.señal.BackColor)
    End Sub

    <Fact>
    Public Sub BotonesDeLaVentana()
        Principal.Pulsar(f.Button20)
        Assert.Equal(FormWindowState.Normal, f.WindowState)
        ' Checking CheckBox2 makes the window TopMost. Minimising with Button11 then clears both
        ' TopMost and the checkbox.
        f.CheckBox2.Checked = True
        Assert.True(f.TopMost)
        Principal.Pulsar(f.Button11)
        Assert.Equal(FormWindowState.Minimized, f.WindowState)
        Assert.False(f.TopMost OrElse f.CheckBox2.Checked)
        ' The window is restored directly here so that Button19 starts from the normal state.
        f.WindowState = FormWindowState.Normal
        Principal.Pulsar(f.Button19)
        Assert.Equal(FormWindowState.Maximized, f.WindowState)
    End Sub

    <Fact>
    Public Sub AcercaDeSeAbreYSeCierra()
        Using d As New Dialogos
            Dim acerca As OGCalculator2006.acercade = Nothing
            d.Ventanas.Enqueue(Sub(v)
                                   acerca = CType(v, OGCalculator2006.acercade)
                                   acerca.Button1.PerformClick()
                               End Sub)
            Principal.Pulsar(f.Button6)
            ' After Button1 the dialog is hidden, but its label can still be read through the
            ' captured reference.
            Assert.Equal("OGAME CALCULATOR 2006  v.4.0", acerca.Label2.Text)
            Assert.False(acerca.Visible)
            Assert.True(f.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SalirYNoDejaLaVentana()
        Using d As New Dialogos
            ' Button1 on the exit warning keeps the program running, so the window stays and
            ' actual.ogc is left unchanged.
            d.Ventanas.Enqueue(Sub(v) CType(v, OGCalculator2006.aviso).Button1.PerformClick())
            Principal.Pulsar(f.Button5)
            Assert.Empty(d.Ventanas)
        End Using
        Assert.True(f.Visible AndAlso f.Enabled)
        Assert.Equal(Principal.Usuario, File.ReadAllText("actual.ogc"))
    End Sub

    Public Shared Sub SalirConfirmado(ByVal d As Dialogos)
        File.WriteAllText("actual.ogc", "salir")
        Dim ventana As New OGCalculator2006.Form1
        ventana.Show()
        ' Button3 confirms the exit inside the child process.
        d.Ventanas.Enqueue(Sub(v) CType(v, OGCalculator2006.aviso).Button3.PerformClick())
        Principal.Pulsar(ventana.Button5)
    End Sub

    <Fact>
    Public Sub SalirYSiVaciaActualYTermina()
        Dim salida As String = Dialogos.EnHijo(GetType(VentanaTests), NameOf(SalirConfirmado))
        ' The output shows the warning form opened and contains no FIN line. The actual.ogc left
        ' behind by the child is empty.
        Assert.Contains("FORM aviso", salida)
        Assert.DoesNotContain("FIN", salida)
        Assert.Equal("", File.ReadAllText("actual.ogc"))
    End Sub

    Public Shared Sub EnlacesDePortada(ByVal d As Dialogos)
        File.WriteAllText("actual.ogc", "enlaces")
        Dim ventana As New OGCalculator2006.Form1
        ventana.Show()
        For Each enlace As Control In {ventana.Label75, ventana.PictureBox1, ventana.Label112}
            Principal.Clic(enlace)
        Next
        ' The pause gives the launched processes a second before the child returns.
        Threading.Thread.Sleep(1000)
    End Sub

    <Fact>
    Public Sub EnlacesAbrenElNavegadorExterno()
        Dim camino As String = Environment.GetEnvironmentVariable("PATH")
        ' The stub folder is put first on PATH, with a Unix colon separator, so the child starts
        ' the stub browser, whose output lines are counted. PATH is restored in Finally.
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath("../../stubs/iexplore") & ":" & camino)
        Try
            Dim salida As String = Dialogos.EnHijo(GetType(VentanaTests), NameOf(EnlacesDePortada))
            ' Splitting on the marker and subtracting one counts its occurrences. Two occurrences
            ' give three pieces, 3 − 1 = 2, so two of the three links open the same address.
            Assert.Equal(2, salida.Split(New String() {"iexplore.exe: http://www.ogtools.example/site"}, StringSplitOptions.None).Length - 1)
            Assert.Contains("iexplore.exe: http://www.ogame-tutorial.info", salida)
        Finally
            Environment.SetEnvironmentVariable("PATH", camino)
        End Try
    End Sub
End Class
