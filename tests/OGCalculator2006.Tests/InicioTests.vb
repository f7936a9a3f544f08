<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class InicioTests
    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    Public Shared Sub NuevoUsuario(ByVal d As Dialogos)
        File.Delete("nuevo1.us")
        d.Entradas.Enqueue("clave")
        d.Ventanas.Enqueue(Sub(f)
                               Console.WriteLine("actual=" & File.ReadAllText("actual.ogc"))
                               f.Close()
                           End Sub)
        Dim inicio As New OGCalculator2006.inicio2
        inicio.Show()
        Dialogos.Esperar(Function() inicio.Button1.Visible)
        inicio.user.Text = "nuevo1"
        inicio.password.Text = "clave"
        inicio.RadioButton2.Checked = True
        inicio.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub NuevoUsuarioAbreLaVentanaPrincipal()
        Dim salida As String = Dialogos.EnHijo(GetType(InicioTests), NameOf(NuevoUsuario))
        Assert.Contains("MSG Esta versión de OGAME CALCULATOR requiere conexión a internet", salida)
        Assert.Contains("INPUT Seguridad", salida)
        Assert.Contains("FORM Form1" & vbLf & "actual=nuevo1", salida.Replace(vbCr, ""))
        Assert.Equal("clave", File.ReadAllText("nuevo1.us"))
        Assert.Equal("", File.ReadAllText("actual.ogc"))
    End Sub

    Public Shared Sub Version(ByVal d As Dialogos)
        Dim inicio As New OGCalculator2006.inicio2
        inicio.Show()
        Dialogos.Esperar(Function() inicio.Button1.Visible)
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
    Public Sub ComprobacionDeVersion(ByVal numero As String, ByVal nueva As Boolean)
        Dim stubs As String = Path.GetFullPath("../../stubs")
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "calcserver" & numero)
        Directory.CreateDirectory(Path.Combine(carpeta, "conexion"))
        File.Copy(Path.Combine(stubs, "calcserver/server.py"), Path.Combine(carpeta, "server.py"), True)
        File.WriteAllText(Path.Combine(carpeta, "conexion/conectar.html"), "OK")
        File.WriteAllText(Path.Combine(carpeta, "conexion/ogcversion.html"), numero & vbLf)
        Dim libre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        libre.Start()
        Dim puerto As Integer = CType(libre.LocalEndpoint, Net.IPEndPoint).Port
        libre.Stop()
        Dim servidor As Process = Process.Start("python3", Path.Combine(carpeta, "server.py") & " " & puerto)
        Dim camino As String = Environment.GetEnvironmentVariable("PATH")
        Try
            Assert.True(Dialogos.Esperar(Function()
                                             Try
                                                 Using c As New Net.Sockets.TcpClient("127.0.0.1", puerto)
                                                 End Using
                                                 Return True
                                             Catch ex As Exception
                                                 Return False
                                             End Try
                                         End Function))
            Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & puerto)
            Environment.SetEnvironmentVariable("PATH", Path.Combine(stubs, "iexplore") & ":" & camino)
            Dim salida As String = Dialogos.EnHijo(GetType(InicioTests), NameOf(Version))
            Assert.Contains("Conectado al servidor de OGAME Calculator 2006 nueva=" & nueva, salida)
            Assert.Equal(nueva, salida.Contains("iexplore.exe: http://www.calcserver.example/ogcalculator"))
        Finally
            Environment.SetEnvironmentVariable("http_proxy", Nothing)
            Environment.SetEnvironmentVariable("PATH", camino)
            servidor.Kill()
        End Try
    End Sub
End Class
