''' <summary>Las pestañas de cálculo de la ventana principal (M2 a M9) y el cambio de idioma (M21).</summary>
<Collection("Principal")>
Public Class CalculadoraTests
    ''' <summary>
    ''' Window under test, taken from the fixture of the "Principal" collection.
    ''' </summary>
    Private ReadOnly f As OGCalculator2006.Form1

    Public Sub New(ByVal p As Principal)
        f = p.Ventana
    End Sub

    ''' <summary>
    ''' Full text of the invalid-input message, compared whole against the last message recorded by
    ''' Dialogos.
    ''' </summary>
    Private Const Invalido As String = "Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes"

    ''' <summary>Cinco dobles clics sobre PictureBox3 cambian el idioma de los mensajes.</summary>
    Private Sub CambiarIdioma()
        ' Each call of five double clicks switches the language, so tests call it again in Finally
        ' to come back to Spanish.
        For i As Integer = 1 To 5
            Principal.DobleClic(f.PictureBox3)
        Next
    End Sub

    ''' <summary>
    ''' Types a level, presses the calculate button and returns e_final, the energy balance box that
    ''' the production tests read.
    ''' </summary>
    Private Function Producir(ByVal nivel As TextBox, ByVal boton As Button, ByVal valor As String) As String
        nivel.Text = valor
        Principal.Pulsar(boton)
        Return f.e_final.Text
    End Function

    <Fact>
    Public Sub ProduccionYBalanceDeEnergia()
        Using d As New Dialogos
            ' Button23 clears the production fields (the check at the end shows metal back to
            ' "0"), so the numbers below start from zero.
            Principal.Pulsar(f.Button23)
            Producir(f.nmetal, f.Button32, "1")
            Assert.Equal("33/11", f.metal.Text & "/" & f.cmetal.Text)
            Producir(f.ncristal, f.Button30, "1")
            ' The deuterium calculation opens an input dialog, so its answer is queued before the
            ' button is pressed and the Dialogos timer types it in.
            d.Entradas.Enqueue("40")
            Producir(f.ndeuterio, f.Button29, "1")
            Assert.Equal("13.2/22", f.deuterio.Text & "/" & f.cdeuterio.Text)
            ' With consumption summed to 44 the balance is negative and shown on Firebrick; adding
            ' the fusion level then gives 33 and a green background.
            Assert.Equal("-22", Producir(f.nenergia, f.Button25, "1"))
            Assert.Equal("44", f.sumaf.Text)
            Assert.Equal(Color.Firebrick, f.e_final.BackColor)
            Assert.Equal("33", Producir(f.nfusion, f.Button24, "1"))
            Assert.Equal(Color.Green, f.e_final.BackColor)
            ' Non-numeric text raises the invalid-data message instead of changing the results.
            Producir(f.nmetal, f.Button32, "abc")
            Assert.Equal(Invalido, d.Mensajes.Last())
            Principal.Pulsar(f.Button36)
            Assert.Equal("Esta casilla muestra el Consumo máximo de energía", d.Mensajes.Last())
            Principal.Pulsar(f.Button23)
            Assert.Equal("0", f.metal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AvHorasOCantidad()
        Using d As New Dialogos
            Principal.Pulsar(f.Button23)
            ' Without a production calculation Button26 only warns; after metal level 1 gives 33,
            ' it asks for a mode and a value.
            Principal.Pulsar(f.Button26)
            Assert.Equal("Debes calcular primero la producción", d.Mensajes.Last())
            Producir(f.nmetal, f.Button32, "1")
            ' Answers are dequeued in order: "h" picks hours and 10 hours gives 33 x 10 = 330 in
            ' TextBox1 to TextBox3.
            For Each respuesta As String In {"h", "10"}
                d.Entradas.Enqueue(respuesta)
            Next
            Principal.Pulsar(f.Button26)
            Assert.Equal("33 x 10 = 330", f.TextBox1.Text & " x " & f.TextBox2.Text & " = " & f.TextBox3.Text)
            Assert.True(f.extras.Visible)
            ' "c" picks quantity: 66 at 33 gives 2 in TextBox8, and the extras2 panel replaces
            ' extras.
            For Each respuesta As String In {"c", "66"}
                d.Entradas.Enqueue(respuesta)
            Next
            Principal.Pulsar(f.Button26)
            Assert.Equal("2", f.TextBox8.Text)
            Assert.True(f.extras2.Visible AndAlso Not f.extras.Visible)
            ' Three answers for two presses: "h" and "0" give the hours error on the first, and
            ' "x" is the invalid option on the second.
            For Each respuesta As String In {"h", "0", "x"}
                d.Entradas.Enqueue(respuesta)
            Next
            Principal.Pulsar(f.Button26)
            Assert.Equal("El número de horas, debe ser mayor de cero", d.Mensajes.Last())
            Principal.Pulsar(f.Button26)
            Assert.Equal("Debes seleccionar una opción válida", d.Mensajes.Last())
        End Using
    End Sub

    <Fact>
    Public Sub EnergiaDeSatelites()
        ' Temperature 50 with 10 satellites gives 32 per satellite and 320 in all; with 0
        ' satellites the per-satellite box shows NaN rather than an error.
        f.tMAX.Text = "50"
        f.cant_sat.Text = "10"
        Principal.Pulsar(f.Button34)
        Assert.Equal("32/320", f.psatelite.Text & "/" & f.psatelites.Text)
        f.cant_sat.Text = "0"
        Principal.Pulsar(f.Button34)
        Assert.Equal("NaN", f.psatelite.Text)
        Principal.Pulsar(f.Button35)
        Assert.Equal("0/0", f.tMAX.Text & "/" & f.psatelites.Text)
    End Sub

    <Fact>
    Public Sub CosteDeMinas()
        Using d As New Dialogos
            ' Metal mine level 3 costs 135 metal and 33.75 crystal; fusion level 2 costs
            ' 1620/648/324; an empty level gives the invalid message.
            f.nnmetal.Text = "3"
            Principal.Pulsar(f.Button44)
            Assert.Equal("135/33.75", f.metal1.Text & "/" & f.cristal1.Text)
            f.nnfusion.Text = "2"
            Principal.Pulsar(f.Button40)
            Assert.Equal("1620/648/324", f.metal5.Text & "/" & f.cristal5.Text & "/" & f.deu5.Text)
            f.nnmetal.Text = ""
            Principal.Pulsar(f.Button44)
            Assert.Equal(Invalido, d.Mensajes.Last())
            Principal.Pulsar(f.Button39)
            Assert.Equal("0", f.metal5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EdificiosNivelONivelANivel()
        Using d As New Dialogos
            f.meta1.Text = "0"
            f.crista1.Text = "0"
            f.deuteri1.Text = "0"
            ' With no mode radio button checked, Button45 asks for a building first.
            Principal.Pulsar(f.Button45)
            Assert.Equal("Debes seleccionar un Edificio", d.Mensajes.Last())
            ' RadioButton1 is the level-range mode: building 0 from level 1 to 3 fills the meta2
            ' row with 1600/480/800 and the metaF1 row with 2400/720/1200.
            f.RadioButton1.Checked = True
            f.ListBox1.SelectedIndex = 0
            f.nivI1.Text = "1"
            f.nivF1.Text = "3"
            Principal.Pulsar(f.Button45)
            Assert.Equal("1600/480/800", f.meta2.Text & "/" & f.crista2.Text & "/" & f.deuteri2.Text)
            Assert.Equal("2400/720/1200", f.metaF1.Text & "/" & f.cristaF1.Text & "/" & f.deuteriF1.Text)
            f.nivI1.Text = ""
            Principal.Pulsar(f.Button45)
            Assert.StartsWith("Debes introducir el nivel INICIAL y el nivel FINAL", d.Mensajes.Last())
            ' RadioButton2 makes the initial level read-only, so only nivF1 counts, and level 0
            ' costs "0".
            f.RadioButton2.Checked = True
            Assert.True(f.nivI1.ReadOnly)
            f.nivF1.Text = "0"
            Principal.Pulsar(f.Button45)
            Assert.Equal("0", f.meta2.Text)
            f.nivF1.Text = "13"
            f.ListBox1.SelectedIndex = 1
            ' The level is written again after the selection change, so the press uses 13 whatever
            ' the selection left in the box; it ends in the invalid message.
            f.nivF1.Text = "13"
            Principal.Pulsar(f.Button45)
            Assert.Equal(Invalido, d.Mensajes.Last())
            Principal.Pulsar(f.Button46)
            Assert.Equal("0/0", f.nivF1.Text & "/" & f.meta2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TecnologiasYGraviton()
        Using d As New Dialogos
            ' Technology 0 from level 2 to 4 gives 1600 in meta8 and 2400 in metaF2; choosing item
            ' 10 shows the graviton panel and Button47 then asks for a technology.
            f.RadioButton3.Checked = True
            f.ListBox4.SelectedIndex = 0
            f.nivI2.Text = "2"
            f.niv5.Text = "4"
            Principal.Pulsar(f.Button47)
            Assert.Equal("1600/2400", f.meta8.Text & "/" & f.metaF2.Text)
            f.ListBox4.SelectedIndex = 10
            Assert.True(f.graviton.Visible)
            Principal.Pulsar(f.Button47)
            Assert.Equal("Debes seleccionar una Tecnología", d.Mensajes.Last())
            f.RadioButton4.Checked = True
            Assert.Equal("NaN", f.nivI2.Text)
            Principal.Pulsar(f.Button48)
            Assert.Equal("0", f.metaF2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ListaDeCompraDeNaves()
        ' Button49 empties the ship list and totals, as the end of the test shows; with CheckBox3
        ' off, a calculation stays out of the list until Button50 adds it.
        Principal.Pulsar(f.Button49)
        f.CheckBox3.Checked = False
        f.ListBox2.SelectedIndex = 4
        f.niv4.Text = "3"
        Principal.Pulsar(f.Button51)
        Assert.Equal("60000/21000/6000", f.meta6.Text & "/" & f.crista6.Text & "/" & f.deuteri6.Text)
        Principal.Pulsar(f.Button50)
        f.CheckBox3.Checked = True
        Assert.False(f.Button50.Visible)
        f.ListBox2.SelectedIndex = 0
        f.niv4.Text = "2"
        Principal.Pulsar(f.Button51)
        ' Ship 4 x3 (60000/21000/6000) plus ship 0 x2 (4000/4000/0) gives these totals; removing
        ' row 0 leaves only the ship 0 row and its costs.
        Assert.Equal("64000/25000/6000", f.ac1.Text & "/" & f.ac2.Text & "/" & f.ac3.Text)
        Assert.Equal("x2", f.lcompra1b.Items(1))
        f.lcompra1a.SelectedIndex = 0
        Principal.Pulsar(f.Button14)
        Assert.Equal("4000/4000/0", f.ac1.Text & "/" & f.ac2.Text & "/" & f.ac3.Text)
        Assert.Equal(f.ListBox2.Items(0), Assert.Single(f.lcompra1a.Items))
        Assert.Single(f.lcompra1e.Items)
        f.CheckBox3.Checked = False
        Principal.Pulsar(f.Button49)
        Assert.Empty(f.lcompra1c.Items)
        Assert.Equal("0", f.ac1.Text)
    End Sub

    <Fact>
    Public Sub ListaDeCompraDeDefensas()
        ' Defence 0 x10 and defence 1 x1 go in automatically; removing row 1 leaves 20000/0/0,
        ' which differs from the two-row totals.
        Principal.Pulsar(f.Button53)
        f.CheckBox4.Checked = True
        f.ListBox3.SelectedIndex = 0
        f.niv3.Text = "10"
        Principal.Pulsar(f.Button55)
        f.ListBox3.SelectedIndex = 1
        f.niv3.Text = "1"
        Principal.Pulsar(f.Button55)
        Assert.Equal(2, f.lcompra2a.Items.Count)
        Dim totales As String = f.ac4.Text & "/" & f.ac5.Text & "/" & f.ac6.Text
        f.lcompra2a.SelectedIndex = 1
        Principal.Pulsar(f.Button13)
        Assert.Equal("20000/0/0", f.ac4.Text & "/" & f.ac5.Text & "/" & f.ac6.Text)
        Assert.NotEqual("20000/0/0", totales)
        f.CheckBox4.Checked = False
        Principal.Pulsar(f.Button53)
        Using d As New Dialogos
            ' With no defence selected, Button55 followed by Button54 ends in the unexpected-error
            ' message; the lists stay empty from the Button53 reset.
            f.ListBox3.SelectedIndex = -1
            f.niv3.Text = "10"
            Principal.Pulsar(f.Button55)
            Principal.Pulsar(f.Button54)
            Assert.StartsWith("Se ha producido un error inesperado", d.Mensajes.Last())
        End Using
        Assert.Equal("0/0/0", f.ac4.Text & "/" & f.ac5.Text & "/" & f.ac6.Text)
        Assert.Empty(f.lcompra2a.Items)
    End Sub
    ''' <summary>Con la suma automática marcada, un cálculo fallido no añade fila ni cambia los totales; uno correcto sí.</summary>
    <Fact>
    Public Sub CalculoFallidoNoAcumula()
        Using d As New Dialogos
            Principal.Pulsar(f.Button49)
            Principal.Pulsar(f.Button53)
            f.CheckBox3.Checked = True
            f.CheckBox4.Checked = True
            f.ListBox2.SelectedIndex = 4
            f.ListBox3.SelectedIndex = 0
            ' Each case holds the level box, the calculate button, the quantity list, the total
            ' box and the bad input for ships and then for defences.
            For Each caso As Object() In {New Object() {f.niv4, f.Button51, f.lcompra1b, f.ac1, "abc"}, New Object() {f.niv3, f.Button55, f.lcompra2b, f.ac4, ""}}
                Dim nivel As TextBox = caso(0), boton As Button = caso(1), lista As ListBox = caso(2), total As TextBox = caso(3)
                nivel.Text = "1"
                Principal.Pulsar(boton)
                Dim antes As String = total.Text
                nivel.Text = caso(4)
                Principal.Pulsar(boton)
                Assert.Equal(Invalido, d.Mensajes.Last())
                Assert.Equal(antes, total.Text)
                Assert.Equal(New Object() {"x1"}, lista.Items.Cast(Of Object)().ToArray())
                nivel.Text = "2"
                Principal.Pulsar(boton)
                Assert.Equal(New Object() {"x1", "x2"}, lista.Items.Cast(Of Object)().ToArray())
                ' Rows x1 and x2 of the same item add 1 + 2 = 3 times the cost of x1, so the total
                ' must be three times the earlier one.
                Assert.Equal(3 * CInt(antes), CInt(total.Text))
            Next
            ' Unchecking and clearing both lists leaves the window as later tests expect it.
            f.CheckBox3.Checked = False
            f.CheckBox4.Checked = False
            Principal.Pulsar(f.Button49)
            Principal.Pulsar(f.Button53)
        End Using
    End Sub

    <Fact>
    Public Sub Varios()
        Using d As New Dialogos
            f.nphalanx.Text = "5"
            ' Phalanx level 5 reaches 24 and level 1 shows the alca panel; impulse level 5 reaches
            ' 9; tank level 10 holds 5550000, while 15 is refused.
            Principal.Pulsar(f.Button59)
            Assert.Equal("24", f.alcance1.Text)
            f.nphalanx.Text = "1"
            Principal.Pulsar(f.Button59)
            Assert.True(f.alca.Visible)
            f.nphalanx.Text = "0"
            Principal.Pulsar(f.Button59)
            Assert.Equal("El NIVEL debe ser MAYOR de CERO", d.Mensajes.Last())
            f.nimpulso.Text = "5"
            Principal.Pulsar(f.Button58)
            Assert.Equal("9", f.alcance2.Text)
            f.TextBox5.Text = "10"
            Principal.Pulsar(f.Button60)
            Assert.Equal("5550000", f.TextBox4.Text)
            f.TextBox5.Text = "15"
            Principal.Pulsar(f.Button60)
            Assert.StartsWith("El Nivel del depositos NO puede ser", d.Mensajes.Last())
            f.TextBox5.Text = ""
            Principal.Pulsar(f.Button60)
            Assert.Equal(Invalido, d.Mensajes.Last())
            Principal.Pulsar(f.Button57)
            Assert.Equal("0/0", f.alcance1.Text & "/" & f.TextBox4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub IdiomaInglesEnMensajes()
        Using d As New Dialogos
            ' The Finally switches back even if the English assert fails, and the check after it
            ' confirms the Spanish text returned.
            CambiarIdioma()
            Try
                f.nphalanx.Text = "0"
                Principal.Pulsar(f.Button59)
                Assert.Equal("The LEVEL must be > 0", d.Mensajes.Last())
            Finally
                CambiarIdioma()
            End Try
            Principal.Pulsar(f.Button59)
            Assert.Equal("El NIVEL debe ser MAYOR de CERO", d.Mensajes.Last())
        End Using
    End Sub

    ''' <summary>
    ''' Uses single-level mode at level 1 and returns the cost of the chosen building as
    ''' metal/crystal/deuterium.
    ''' </summary>
    Private Function CosteEdificio(ByVal edificio As Integer) As String
        f.RadioButton2.Checked = True
        f.ListBox1.SelectedIndex = edificio
        f.nivF1.Text = "1"
        Principal.Pulsar(f.Button45)
        Return f.meta2.Text & "/" & f.crista2.Text & "/" & f.deuteri2.Text
    End Function

    <Fact>
    Public Sub TerraformerCuestaLoMismoEnIngles()
        ' Clearing the selection first makes index 11 an actual change of selection, so the window
        ' recalculates for it.
        f.ListBox1.SelectedIndex = -1
        Assert.Equal("50000/0/100000", CosteEdificio(11))
        CambiarIdioma()
        Try
            ' Selecting building 10 first in English means the later selection of 11 is again a
            ' change; the cost must match the Spanish one.
            CosteEdificio(10)
            Assert.Equal("50000/0/100000", CosteEdificio(11))
            Assert.StartsWith("As planetary infrastructure grew", f.ayuda_edificios.Text)
        Finally
            CambiarIdioma()
        End Try
    End Sub

    <Fact>
    Public Sub BlindajeYRedDeInvestigacionEnIngles()
        CambiarIdioma()
        Try
            ' Selecting a technology fills the meta7 row with no button press; index 13 and index
            ' 14 are each checked right after their selection in English.
            f.ListBox4.SelectedIndex = 12
            f.ListBox4.SelectedIndex = 13
            Assert.Equal("1000/0/0", f.meta7.Text & "/" & f.crista7.Text & "/" & f.deuteri7.Text)
            f.ListBox4.SelectedIndex = 14
            Assert.Equal("240000/400000/160000", f.meta7.Text & "/" & f.crista7.Text & "/" & f.deuteri7.Text)
        Finally
            CambiarIdioma()
        End Try
    End Sub
End Class
