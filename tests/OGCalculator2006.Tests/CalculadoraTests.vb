''' <summary>Las pestañas de cálculo de la ventana principal (M2 a M9) y el cambio de idioma.</summary>
<Collection("Principal")>
Public Class CalculadoraTests
    Private ReadOnly f As OGCalculator2006.Form1

    Public Sub New(ByVal p As Principal)
        f = p.Ventana
    End Sub

    ''' <summary>Cinco dobles clics sobre PictureBox3 cambian el idioma de los mensajes.</summary>
    Private Sub CambiarIdioma()
        For i As Integer = 1 To 5
            Principal.DobleClic(f.PictureBox3)
        Next
    End Sub

    Private Function CosteEdificio(ByVal edificio As Integer) As String
        f.RadioButton2.Checked = True
        f.ListBox1.SelectedIndex = edificio
        f.nivF1.Text = "1"
        Principal.Pulsar(f.Button45)
        Return f.meta2.Text & "/" & f.crista2.Text & "/" & f.deuteri2.Text
    End Function

    <Fact>
    Public Sub TerraformerCuestaLoMismoEnIngles()
        f.ListBox1.SelectedIndex = -1
        Assert.Equal("50000/0/100000", CosteEdificio(11))
        CambiarIdioma()
        Try
            CosteEdificio(10)
            Assert.Equal("50000/0/100000", CosteEdificio(11))
            Assert.StartsWith("As planetary infrastructure grew", f.ayuda_edificios.Text)
        Finally
            CambiarIdioma()
        End Try
    End Sub
End Class
