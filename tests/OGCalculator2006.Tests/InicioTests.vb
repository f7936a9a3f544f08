<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>La ventana de inicio de sesión inicio2 (L1 a L5).</summary>
Public Class InicioTests
    ''' <summary>
    ''' Relative file names such as actual.ogc and the .us files resolve against the test output
    ''' folder, for the tests and for the window.
    ''' </summary>
    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>Abre la ventana de inicio y espera a que la comprobación del servidor active los campos.</summary>
    Private Shared Function Abrir() As OGCalculator2006.inicio2
        ' Esperar waits up to its default 10 seconds for Button1 to appear; its result is ignored,
        ' so on a timeout the window is returned as it is.
        Dim inicio As New OGCalculator2006.inicio2
        inicio.Show()
        Dialogos.Esperar(Function() inicio.Button1.Visible)
        Return inicio
    End Function

    Private Shared Sub Acceder(ByVal inicio As OGCalculator2006.inicio2, ByVal nuevo As Boolean, ByVal usuario As String, ByVal clave As String)
        ' RadioButton2 picks creating a new user and RadioButton1 picks loading an existing one.
        If nuevo Then inicio.RadioButton2.Checked = True Else inicio.RadioButton1.Checked = True
        inicio.user.Text = usuario
        inicio.password.Text = clave
        inicio.Button1.PerformClick()
    End Sub

    Public Shared Sub NuevoUsuario(ByVal d As Dialogos)
        File.Delete("nuevo1.us")
        ' The queued answer fills the password-confirmation input; the window action writes
        ' actual.ogc when Form1 opens and then closes it.
        d.Entradas.Enqueue("clave")
        d.Ventanas.Enqueue(Sub(f)
                               Console.WriteLine("actual=" & File.ReadAllText("actual.ogc"))
                               f.Close()
                           End Sub)
        Acceder(Abrir(), True, "nuevo1", "clave")
    End Sub

    <Fact>
    Public Sub NuevoUsuarioAbreLaVentanaPrincipal()
        ' NuevoUsuario runs in a child process through EnHijo, and the MSG, INPUT and FORM lines
        ' it prints come from the Dialogos echo mode.
        Dim salida As String = Dialogos.EnHijo(GetType(InicioTests), NameOf(NuevoUsuario))
        Assert.Contains("MSG Esta versión de OGAME CALCULATOR requiere conexión a internet", salida)
        Assert.Contains("INPUT Seguridad", salida)
        ' CR is removed so the check that the Form1 line is directly followed by actual=nuevo1
        ' holds whatever line ending the child wrote.
        Assert.Contains("FORM Form1" & vbLf & "actual=nuevo1", salida.Replace(vbCr, ""))
        Assert.Equal("clave", File.ReadAllText("nuevo1.us"))
        Assert.Equal("", File.ReadAllText("actual.ogc"))
    End Sub

    <Fact>
    Public Sub NuevoUsuarioRechazado()
        ' A file named after the user makes a new-user attempt with that name fail; a confirmation
        ' of "distinta" against "clave" shows a message and writes no file.
        File.WriteAllText("existe.us", "clave")
        File.Delete("otro.us")
        Using d As New Dialogos
            Dim inicio As OGCalculator2006.inicio2 = Abrir()
            Acceder(inicio, True, "existe", "clave")
            Assert.Equal("Usuario ya existente", inicio.fallo.Text)
            d.Entradas.Enqueue("distinta")
            Acceder(inicio, True, "otro", "clave")
            Assert.Contains("Confirmación errónea", d.Mensajes)
            Assert.False(File.Exists("otro.us"))
            inicio.Hide()
        End Using
    End Sub

    Public Shared Sub CargarUsuario(ByVal d As Dialogos)
        File.WriteAllText("cargar1.us", "clave")
        d.Ventanas.Enqueue(Sub(f) f.Close())
        Acceder(Abrir(), False, "cargar1", "clave")
    End Sub

    <Fact>
    Public Sub CargarUsuarioAbreLaVentanaPrincipal()
        Assert.Contains("FORM Form1", Dialogos.EnHijo(GetType(InicioTests), NameOf(CargarUsuario)))
    End Sub

    <Fact>
    Public Sub CargarUsuarioRechazado()
        File.WriteAllText("existe.us", "clave")
        File.Delete("nadie.us")
        Using d As New Dialogos
            Dim inicio As OGCalculator2006.inicio2 = Abrir()
            Assert.True(inicio.breintentar.Visible)
            ' GetChildAtPoint at Button1's centre must return Button1 itself, so no other control
            ' of Panel1 covers that point.
            Dim centro As New Point(inicio.Button1.Left + inicio.Button1.Width \ 2, inicio.Button1.Top + inicio.Button1.Height \ 2)
            Assert.Same(inicio.Button1, inicio.Panel1.GetChildAtPoint(centro))
            ' Each rejected login sets only the fallo label, for a wrong password, an unknown
            ' user, an empty name and an empty password.
            Acceder(inicio, False, "existe", "mala")
            Assert.Equal("Contraseña errónea", inicio.fallo.Text)
            Acceder(inicio, False, "nadie", "clave")
            Assert.Equal("Usuario No Existente", inicio.fallo.Text)
            Acceder(inicio, False, "", "clave")
            Assert.Equal("Falta el nombre de usuario", inicio.fallo.Text)
            Acceder(inicio, False, "existe", "")
            Assert.Equal("Falta la contraseña", inicio.fallo.Text)
            Assert.Empty(d.Ventanas)
            inicio.Hide()
        End Using
    End Sub

    <Fact>
    Public Sub AyudaReintentarYCreditos()
        Using d As New Dialogos
            Dim inicio As OGCalculator2006.inicio2 = Abrir()
            ' Button3 shows the welcome help; breintentar opens a new inicio2 and hides this one,
            ' and the queued action captures and closes the new one.
            inicio.Button3.PerformClick()
            Assert.StartsWith("Bienvenid@ a OGAME CALCULATOR 2006", d.Mensajes.Last())
            Dim otro As Form = Nothing
            d.Ventanas.Enqueue(Sub(f)
                                   otro = f
                                   f.Close()
                               End Sub)
            inicio.breintentar.PerformClick()
            Assert.IsType(Of OGCalculator2006.inicio2)(otro)
            Assert.False(inicio.Visible)
            ' For each queued code, five double clicks on estado open the code input; "123" leads
            ' to "Código erróneo" and the second code leads to the credits message.
            For Each codigo As String In {"123", "000000000"}
                d.Entradas.Enqueue(codigo)
                For i As Integer = 1 To 5
                    Principal.DobleClic(inicio.estado)
                Next
            Next
            Assert.Equal("Código erróneo", d.Mensajes(d.Mensajes.Count - 2))
            Assert.StartsWith("Este programa ha sido desarrollado por", d.Mensajes.Last())
        End Using
    End Sub

    Public Shared Sub Cancelar(ByVal d As Dialogos)
        Dim inicio As New OGCalculator2006.inicio2
        inicio.Show()
        ' Button2 ends the child process before Anfitrion can print FIN, which is why the test
        ' only checks that FIN is absent.
        inicio.Button2.PerformClick()
    End Sub

    <Fact>
    Public Sub CancelarTermina()
        Dim salida As String = Dialogos.EnHijo(GetType(InicioTests), NameOf(Cancelar))
        Assert.DoesNotContain("FIN", salida)
    End Sub

    Public Shared Sub Version(ByVal d As Dialogos)
        Dim inicio As OGCalculator2006.inicio2 = Abrir()
        ' Prints the status text and whether the update button shows; pressing it when shown is
        ' what makes the browser stub write its line.
        Console.WriteLine(inicio.estado2.Text & " nueva=" & inicio.bactualizar.Visible)
        If inicio.bactualizar.Visible Then inicio.bactualizar.PerformClick()
    End Sub

    ''' <summary>
    ''' Arranca una copia del servidor de conexión de stubs/ que sirve la versión dada; el proceso
    ''' hijo lo alcanza por http_proxy y abre el navegador de stubs/, como el arranque del README.
    ''' </summary>
    <Theory>
    <InlineData("5", True)>
    <InlineData("4", False)>
    <InlineData("5" & vbLf, True)>
    Public Sub ComprobacionDeVersion(ByVal numero As String, ByVal nueva As Boolean)
        ' Each version gets its own temporary folder with a copy of server.py, a connection page
        ' with "OK" and a version page with the number and a line feed; Trim makes "5" and "5\n"
        ' use the same folder.
        Dim stubs As String = Path.GetFullPath("../../stubs")
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "calcserver" & numero.Trim())
        Directory.CreateDirectory(Path.Combine(carpeta, "conexion"))
        File.Copy(Path.Combine(stubs, "calcserver/server.py"), Path.Combine(carpeta, "server.py"), True)
        File.WriteAllText(Path.Combine(carpeta, "conexion/conectar.html"), "OK")
        File.WriteAllText(Path.Combine(carpeta, "conexion/ogcversion.html"), numero & vbLf)
        ' Binding port 0 lets the system choose a free port, which is read and then released for
        ' the Python server.
        Dim libre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        libre.Start()
        Dim puerto As Integer = CType(libre.LocalEndpoint, Net.IPEndPoint).Port
        libre.Stop()
        Dim servidor As Process = Process.Start(New ProcessStartInfo("python3", Path.Combine(carpeta, "server.py") & " " & puerto) With {.UseShellExecute = False, .RedirectStandardError = True})
        Dim camino As String = Environment.GetEnvironmentVariable("PATH")
        Try
            ' Waits until a TCP connection to the port succeeds, which shows that the server is
            ' listening before the child starts.
            Assert.True(Dialogos.Esperar(Function()
                                             Try
                                                 Using c As New Net.Sockets.TcpClient("127.0.0.1", puerto)
                                                 End Using
                                                 Return True
                                             Catch ex As Exception
                                                 Return False
                                             End Try
                                         End Function))
            ' The child started by EnHijo inherits these variables: the proxy sends its requests
            ' to the local server, and PATH puts the iexplore stub first, with ':' as separator.
            Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & puerto)
            Environment.SetEnvironmentVariable("PATH", Path.Combine(stubs, "iexplore") & ":" & camino)
            Dim salida As String = Dialogos.EnHijo(GetType(InicioTests), NameOf(Version))
            ' Boolean concatenation prints True or False, matching what Version printed; the
            ' browser stub line appears only when the served version counts as new.
            Assert.Contains("Conectado al servidor de OGAME Calculator 2006 nueva=" & nueva, salida)
            Assert.Equal(nueva, salida.Contains("iexplore.exe: http://www.calcserver.example/ogcalculator"))
        Finally
            ' The environment is restored and the server killed even when an assert fails, so
            ' later tests run without the proxy.
            Environment.SetEnvironmentVariable("http_proxy", Nothing)
            Environment.SetEnvironmentVariable("PATH", camino)
            servidor.Kill()
        End Try
    End Sub
End Class
