''' <summary>Pestañas "Alianzas" (M10) y "Ayuda" (M11) de la ventana principal.</summary>
<Collection("Principal")>
Public Class AlianzaAyudaTests
    ''' <summary>
    ''' Window under test, taken from the fixture of the "Principal" collection, which these tests
    ''' share with the other test classes in that collection.
    ''' </summary>
    Private ReadOnly f As OGCalculator2006.Form1

    Public Sub New(ByVal p As Principal)
        f = p.Ventana
    End Sub

    <Fact>
    Public Sub UnTituloCargaSuTutorial()
        ' Picking the help tab, then a title in ListBox5 and an entry in ListBox6, fills mensaje;
        ' only the start of the text, the title and a line feed, is checked.
        f.TabControl1.SelectedTab = f.help
        f.ListBox5.SelectedIndex = 3
        f.ListBox6.SelectedIndex = 1
        Assert.StartsWith("Fuego rápido" & vbLf, f.mensaje.Text)
    End Sub

    <Fact>
    Public Sub EditorDeAlianzaGuardaYCargaLasHojas()
        ' Deleting the three sheet files for the user first means the editor starts with nothing
        ' saved from earlier runs.
        For Each hoja As String In {"_externo", "_interno", "_solicitud"}
            File.Delete(Principal.Usuario & hoja & ".ogc")
        Next
        Using d As New Dialogos
            Principal.Pulsar(f.Button61)
            f.TextBox14.Focus()
            Assert.True(f.popciones.Visible)
            f.TextBox14.Text = "Hola"
            ' Label167 inserts the red colour tag, and Button15 appends an [img] tag with the
            ' address typed in texdir, giving the asserted text.
            Principal.Clic(f.Label167)
            f.texdir.Text = "http://img.example/a.png"
            Principal.Pulsar(f.Button15)
            Assert.Equal("Hola [fc]red[/fc]  [img]http://img.example/a.png ", f.TextBox14.Text)
            Assert.Equal("", f.TextBox13.Text)
            f.TextBox15.Text = "solicitud"
            Principal.Pulsar(f.Button62)
            Assert.Equal("Datos guardados satisfactoriamente", d.Mensajes.Last())
            ' Only the external sheet is removed after saving, so after Button61 empties the
            ' boxes, Button17 restores the other two from disk and reports "No hay datos" for this
            ' one.
            File.Delete(Principal.Usuario & "_externo.ogc")
            Principal.Pulsar(f.Button61)
            Assert.Equal("", f.TextBox14.Text)
            Principal.Pulsar(f.Button17)
        End Using
        Assert.Equal("No hay datos", f.TextBox13.Text)
        Assert.Equal("Hola [fc]red[/fc]  [img]http://img.example/a.png ", f.TextBox14.Text)
        Assert.Equal("solicitud", f.TextBox15.Text)
    End Sub

    <Fact>
    Public Sub CargarPlantillaLlenaLasTresHojas()
        Principal.Pulsar(f.Button61)
        Principal.Pulsar(f.Button18)
        Assert.StartsWith("[fc]orange[/fc] Mensaje de la alianza", f.TextBox13.Text)
        Assert.StartsWith("[fc]red[/fc] Circular para los miembros", f.TextBox14.Text)
        Assert.StartsWith("[fc]blue[/fc] Solicitud de ingreso", f.TextBox15.Text)
    End Sub

    <Fact>
    Public Sub SinPlantillaAvisaDelError()
        ' Moving the template away makes Button18 fail with one message; Finally moves it back so
        ' later tests still find it when an assert fails.
        File.Move("system/plantillas/interno.ogc", "interno.ogc")
        Try
            Using d As New Dialogos
                Principal.Pulsar(f.Button18)
                Assert.StartsWith("Error al cargar la información", Assert.Single(d.Mensajes))
            End Using
        Finally
            File.Move("interno.ogc", "system/plantillas/interno.ogc")
        End Try
    End Sub
End Class
