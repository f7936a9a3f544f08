''' <summary>Los botones de la cabecera de la ventana principal y las ventanas que abren.</summary>
<Collection("Principal")>
Public Class VentanaTests
    Private ReadOnly f As OGCalculator2006.Form1

    Public Sub New(ByVal p As Principal)
        f = p.Ventana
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
            Assert.Equal("OGAME CALCULATOR 2006  v.4.0", acerca.Label2.Text)
            Assert.False(acerca.Visible)
            Assert.True(f.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SalirYNoDejaLaVentana()
        File.WriteAllText("actual.ogc", Principal.Usuario)
        Using d As New Dialogos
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
        d.Ventanas.Enqueue(Sub(v) CType(v, OGCalculator2006.aviso).Button3.PerformClick())
        Principal.Pulsar(ventana.Button5)
    End Sub

    <Fact>
    Public Sub SalirYSiVaciaActualYTermina()
        Dim salida As String = Dialogos.EnHijo(GetType(VentanaTests), NameOf(SalirConfirmado))
        Assert.Contains("FORM aviso", salida)
        Assert.DoesNotContain("FIN", salida)
        Assert.Equal("", File.ReadAllText("actual.ogc"))
    End Sub
End Class
