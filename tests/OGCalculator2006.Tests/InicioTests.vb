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
        Assert.Contains("INPUT Seguridad", salida)
        Assert.Contains("FORM Form1" & vbLf & "actual=nuevo1", salida.Replace(vbCr, ""))
        Assert.Equal("clave", File.ReadAllText("nuevo1.us"))
        Assert.Equal("", File.ReadAllText("actual.ogc"))
    End Sub
End Class
