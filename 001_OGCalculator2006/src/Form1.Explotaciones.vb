' Computes the mine figures shown on the form: production and energy balance by mine level,
' production over time for one resource, satellite energy output, and upgrade cost by level. Each
' button handler runs a calculation inside Try and, when a text box holds non-numeric or oversized
' text, shows a message in the language selected by Idioma. The production routines write results
' into text boxes that calc_energia later reads back. Those boxes must therefore hold numeric text
' before the balance runs, and the reset button sets them all to 0. av1, av2 and av3 pass the
' chosen production value to prod_horas through the file system\prod.ogc, which is overwritten on
' each call and read back before the user is prompted.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Explotaciones Prod "

    ''' <summary>
    ''' Deuterium production prompts for the planet's maximum temperature before the balance is
    ''' refreshed. Cancelling that prompt, or entering non-numeric or oversized text, fails the
    ''' Integer conversion and lands in the Catch.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Try
            prod_deuterio()
            calc_energia()
        Catch ex As Exception
            ' Idioma = 1 selects the Spanish text, and any other value shows English.
            If Idioma = 1 Then MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
        End Try
    End Sub


    ''' <summary>
    ''' Only energia changes here, so the refreshed balance picks up the new supply.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Try
            prod_energia()
            calc_energia()
        Catch ex As Exception
            If Idioma = 1 Then MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
        End Try
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Try
            prod_fusion()
            calc_energia()
        Catch ex As Exception
            If Idioma = 1 Then MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
        End Try
    End Sub

    ''' <summary>
    ''' Output follows 30·n·1.1^n for level n, and consumption uses the factor 10. For example, n =
    ''' 2 gives 30·2·1.21 = 72.6 in metal and 24.2 in cmetal, stored as text with decimals.
    ''' </summary>
    Sub prod_metal()
        Dim n As Integer
        ' Assigning text to an Integer rounds it. The assignment throws on empty, non-numeric or
        ' out-of-range text, and the calling handler catches that.
        n = nmetal.Text
        metal.Text = (30 * n) * (1.1 ^ n)
        cmetal.Text = (10 * n) * (1.1 ^ n)
    End Sub

    ''' <summary>
    ''' Uses the same curve with factors 20 and 10, so level 1 gives 22 produced and 11 consumed.
    ''' </summary>
    Sub prod_cristal()
        Dim n As Integer
        n = ncristal.Text
        cristal.Text = (20 * n) * (1.1 ^ n)
        ccristal.Text = (10 * n) * (1.1 ^ n)
    End Sub

    Sub prod_deuterio()
        Dim n As Integer
        Dim t As Integer
        n = ndeuterio.Text
        t = InputBox("Introduce la Temperatura MÁXIMA de tu planeta", "Atención")
        ' The factor 1.28 − 0.002·t falls as temperature rises. For t = 40 the factor is 1.2, so
        ' level 1 yields 10·1.1·1.2 = 13.2.
        deuterio.Text = ((10 * n) * (1.1 ^ n)) * (-0.002 * t + 1.28)
        cdeuterio.Text = (20 * n) * (1.1 ^ n)
    End Sub

    Sub prod_energia()
        Dim n As Integer
        n = nenergia.Text
        energia.Text = (20 * n) * (1.1 ^ n)
    End Sub

    Sub prod_fusion()
        Dim n As Integer
        n = nfusion.Text
        fusion.Text = (50 * n) * (1.1 ^ n)
        cfusion.Text = (10 * n) * (1.1 ^ n)
    End Sub

    ''' <summary>
    ''' Subtracts the consumption of the metal, crystal and deuterium mines from the supply of
    ''' energia plus fusion. Each Text read into an Integer is rounded, so 24.2 becomes 24. suma2 is
    ''' displayed but does not feed into sumaf.
    ''' </summary>
    Sub calc_energia()
        Dim a As Integer
        Dim b As Integer
        Dim n As Integer
        e_final.Text = 0
        a = cmetal.Text
        b = ccristal.Text
        n = a + b
        suma1.Text = n
        a = cdeuterio.Text
        b = ccristal.Text
        n = a + b
        suma2.Text = n
        ' sumaf equals suma1 plus cdeuterio, which is the combined consumption of the three mines.
        a = suma1.Text
        b = cdeuterio.Text
        n = a + b
        sumaf.Text = n
        a = energia.Text
        b = fusion.Text
        n = a + b
        MAXe.Text = n
        a = MAXe.Text
        b = sumaf.Text
        ' For example, with energia 22, fusion 0 and consumption 24 + 11 + 22 = 57, e_final is
        ' −35.
        n = a - b
        e_final.Text = n
        ' The text is converted back to a number for the comparison. Red marks a deficit, and
        ' green marks zero or a surplus.
        If e_final.Text < 0 Then
            e_final.BackColor = Color.Firebrick
        Else
            e_final.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Zeroing every box lets the later conversions in calc_energia succeed. Hiding both panels
    ''' clears the results that prod_horas last showed.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        extras.Hide()
        extras2.Hide()
        nmetal.Text = 0
        ncristal.Text = 0
        ndeuterio.Text = 0
        nenergia.Text = 0
        nfusion.Text = 0
        metal.Text = 0
        cristal.Text = 0
        deuterio.Text = 0
        energia.Text = 0
        fusion.Text = 0
        cmetal.Text = 0
        ccristal.Text = 0
        cdeuterio.Text = 0
        cfusion.Text = 0
        e_final.Text = 0
        suma1.Text = 0
        suma2.Text = 0
        sumaf.Text = 0
        MAXe.Text = 0
    End Sub
#End Region

#Region " Explotaciones Calc "

    ''' <summary>
    ''' This Catch handles failures outside av1's inner Try, such as non-numeric text in the
    ''' comparison or a file error. Its message is Spanish only.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Try
            av1()
        Catch ex As Exception
            MsgBox("Debes calcular primero la producción", MsgBoxStyle.Exclamation, "Atención")
        End Try
    End Sub

    Sub av1()
        ' Comparing the text with 0 converts it to a number, so a zero result is treated as
        ' production not yet calculated.
        If metal.Text > 0 Then
            ' Output mode creates or overwrites the file relative to the current directory.
            ' FileClose with no arguments closes every file opened through FileOpen.
            FileOpen(1, "system\prod.ogc", OpenMode.Output)
            ' Print writes the text unchanged, and prod_horas reads back only this value.
            Print(1, metal.Text)
            FileClose()
            Try
                prod_horas()
            Catch ex As Exception
                If Idioma = 1 Then MsgBox("El dato NO es válido", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("This is not validate value", MsgBoxStyle.Exclamation, "Atention")
            End Try
        Else
            If Idioma = 1 Then MsgBox("Debes calcular primero la producción", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must calculate the production first", MsgBoxStyle.Exclamation, "Atention")
        End If
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Try
            av2()
        Catch ex As Exception
            MsgBox("Debes calcular primero la producción", MsgBoxStyle.Exclamation, "Atención")
        End Try
    End Sub

    ''' <summary>
    ''' Works the same as av1, but sends the crystal production.
    ''' </summary>
    Sub av2()
        If cristal.Text > 0 Then
            FileOpen(1, "system\prod.ogc", OpenMode.Output)
            Print(1, cristal.Text)
            FileClose()
            Try
                prod_horas()
            Catch ex As Exception
                If Idioma = 1 Then MsgBox("El dato NO es válido", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("This is not validate value", MsgBoxStyle.Exclamation, "Atention")
            End Try
        Else
            If Idioma = 1 Then MsgBox("Debes calcular primero la producción", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must calculate the production first", MsgBoxStyle.Exclamation, "Atention")
        End If
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Try
            av3()
        Catch ex As Exception
            MsgBox("Debes calcular primero la producción", MsgBoxStyle.Exclamation, "Atención")
        End Try
    End Sub

    ''' <summary>
    ''' Works the same as av1, but sends the deuterium production.
    ''' </summary>
    Sub av3()
        If deuterio.Text > 0 Then
            FileOpen(1, "system\prod.ogc", OpenMode.Output)
            Print(1, deuterio.Text)
            FileClose()
            Try
                prod_horas()
            Catch ex As Exception
                If Idioma = 1 Then MsgBox("El dato NO es válido", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("This is not validate value", MsgBoxStyle.Exclamation, "Atention")
            End Try
        Else
            If Idioma = 1 Then MsgBox("Debes calcular primero la producción", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must calculate the production first", MsgBoxStyle.Exclamation, "Atention")
        End If
    End Sub

    ''' <summary>
    ''' Takes the production per hour from the file and asks for a mode. "h" multiplies it by a
    ''' number of hours, and "c" divides a target amount by it to get hours and days. Any other
    ''' answer, including cancelling, shows the invalid-option message.
    ''' </summary>
    Sub prod_horas()
        Dim r As System.IO.StreamReader
        Dim c As String
        Dim u, t, d As Integer
        Dim res As Decimal
        r = New System.IO.StreamReader("system\prod.ogc")
        ' The stored text is rounded to a whole number here, so fractional output such as 13.2
        ' becomes 13. A text too large for an Integer throws, and the reader is closed anyway.
        Try
            d = r.ReadToEnd()
        Finally
            r.Close()
        End Try
        If Idioma = 1 Then
            c = InputBox("Calcular número de horas (h) y Calcular cantidad (c)", "Elige una opción")
        Else : c = InputBox("Calculate in HOURS (h) or Calculate in AMOUNT (c)", "OGAME Calculator")
        End If
        If c = "h" Or c = "H" Then
            If Idioma = 1 Then
                u = InputBox("Introduce el número de HORAS a calcular", "Horas de Producción")
            Else : u = InputBox("Introduce the number of HOURS", "OGAME Calculator")
            End If
            ' Zero or negative hours are refused, and the panels are left as they were.
            If u > 0 Then
                extras.Visible = True
                extras2.Visible = False
                ' This is an Integer product, and overflow throws to the caller's Catch. For
                ' example, d = 73 (read from 72.6) and u = 10 give 730.
                res = d * u
                TextBox1.Text = d
                TextBox2.Text = u
                TextBox3.Text = res
            Else
                If Idioma = 1 Then MsgBox("El número de horas, debe ser mayor de cero", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("The HOURS must be > 0", MsgBoxStyle.Exclamation, "Atention")
            End If
        Else
            If c = "c" Or c = "C" Then
                If Idioma = 1 Then
                    t = InputBox("Introduce la CANTIDAD que quieres alcanzar", "Tiempo necesario")
                Else : t = InputBox("Introduce the AMOUNT", "OGAME Calculator")
                End If
                If t > 0 Then
                    extras2.Visible = True
                    extras.Visible = False
                    ' The / operator divides as floating point, so t = 1000 and d = 73 give about
                    ' 13.70 hours and 0.571 days. A stored value that rounds to 0 divides to
                    ' infinity, which cannot convert to Decimal and throws to the caller's Catch.
                    res = (t / d)
                    Dim res2 As Decimal
                    res2 = res / 24
                    TextBox6.Text = d
                    TextBox7.Text = t
                    TextBox8.Text = res
                    TextBox9.Text = res2
                Else
                    If Idioma = 1 Then MsgBox("La cantidad, debe ser mayor de cero", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("The AMOUNT must be > 0", MsgBoxStyle.Exclamation, "Atention")
                End If
            Else
                If Idioma = 1 Then MsgBox("Debes seleccionar una opción válida", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must select a valid option", MsgBoxStyle.Exclamation, "Atention")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Buttons 36 to 38 only explain what the MAXe, suma1 and suma2 boxes hold.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        If Idioma = 1 Then
            MsgBox("Esta casilla muestra el Consumo máximo de energía", MsgBoxStyle.Information, "Información")
        Else : MsgBox("This is the Maximum Amount of Energy Spended", MsgBoxStyle.Information, "Information")
        End If

    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        If Idioma = 1 Then
            MsgBox("Esta casilla muestra un Consumo parcial entre la Mina de METAL y la Mina de CRISTAL", MsgBoxStyle.Information, "Información")
        Else : MsgBox("This is the Amount of Energy Spended between the METAL Mine and the Crystal Mine", MsgBoxStyle.Information, "Information")
        End If
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        If Idioma = 1 Then
            MsgBox("Esta casilla muestra un Consumo parcial entre la Mina de CRISTAL y el Sintetizador de DEUTERIO", MsgBoxStyle.Information, "Información")
        Else : MsgBox("This is the Amount of Energy Spended between the CRYSTAL Mine and the Deuterium Synthesizer", MsgBoxStyle.Information, "Information")
        End If
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Try
            satlites()
        Catch ex As Exception
            If Idioma = 1 Then MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
        End Try
    End Sub

    ''' <summary>
    ''' Output per satellite is t/4 + 20, where t is the maximum temperature. It is stored in an
    ''' Integer, so it rounds, with .5 going to the even number. For example, t = 50 gives 32.5,
    ''' which becomes 32, and 10 satellites then give 320. For t = −100 the output is −5.
    ''' </summary>
    Sub satlites()
        Dim s, t, c As Integer
        t = tMAX.Text
        c = cant_sat.Text
        ' tMAX is converted before this check, so non-numeric temperature text throws even when
        ' the count is zero. A zero or negative count shows the text NaN instead of numbers.
        If c > 0 Then
            s = 1 * (t / 4) + 20
            Dim st As Integer
            ' This is an Integer product, and overflow throws to the button handler.
            st = c * s
            psatelite.Text = s
            psatelites.Text = st
        Else
            psatelite.Text = "NaN"
            psatelites.Text = "NaN"
        End If
    End Sub

    ''' <summary>
    ''' Resets only the satellite inputs and results.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        cant_sat.Text = "0"
        tMAX.Text = "0"
        psatelite.Text = 0
        psatelites.Text = 0
    End Sub

#End Region

#Region " Explotaciones Cost "

    ''' <summary>
    ''' Each cost button follows the same pattern: it computes the cost for the level typed in, and
    ''' any conversion error shows the invalid-value message.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Try
            coste_metal()
        Catch ex As Exception
            If Idioma = 1 Then MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
        End Try
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Try
            coste_cristal()
        Catch ex As Exception
            If Idioma = 1 Then MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
        End Try
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Try
            coste_deuterio()
        Catch ex As Exception
            If Idioma = 1 Then MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
        End Try
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Try
            coste_energia()
        Catch ex As Exception
            If Idioma = 1 Then MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
        End Try
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Try
            coste_fusion()
        Catch ex As Exception
            If Idioma = 1 Then MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención") Else MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
        End Try
    End Sub

    ''' <summary>
    ''' The cost at level n is base·factor^(n−1), so level 1 costs exactly the base. For example, n
    ''' = 3 gives 60·2.25 = 135 metal and 33.75 crystal. A level of 0 is not rejected and yields
    ''' base/factor, which is 40 metal here.
    ''' </summary>
    Sub coste_metal()
        Dim n As Integer
        n = nnmetal.Text
        metal1.Text = 60 * (1.5 ^ (n - 1))
        cristal1.Text = 15 * (1.5 ^ (n - 1))
    End Sub

    Sub coste_cristal()
        Dim n As Integer
        n = nncristal.Text
        metal2.Text = 48 * (1.6 ^ (n - 1))
        cristal2.Text = 24 * (1.6 ^ (n - 1))
    End Sub

    Sub coste_deuterio()
        Dim n As Integer
        n = nndeuterio.Text
        metal3.Text = 225 * (1.5 ^ (n - 1))
        cristal3.Text = 75 * (1.5 ^ (n - 1))
    End Sub

    Sub coste_energia()
        Dim n As Integer
        n = nnenergia.Text
        metal4.Text = 75 * (1.5 ^ (n - 1))
        cristal4.Text = 30 * (1.5 ^ (n - 1))
    End Sub

    ''' <summary>
    ''' Fusion also costs deuterium and uses the factor 1.8, so n = 2 gives 1620 metal, 648 crystal
    ''' and 324 deuterium.
    ''' </summary>
    Sub coste_fusion()
        Dim n As Integer
        n = nnfusion.Text
        metal5.Text = 900 * (1.8 ^ (n - 1))
        cristal5.Text = 360 * (1.8 ^ (n - 1))
        deu5.Text = 180 * (1.8 ^ (n - 1))
    End Sub
#End Region

End Class
