' Computes the metal, crystal and deuterium cost of buildings whose cost doubles with each level,
' starting from a level-1 base cost. Picking a building in ListBox1 loads its base cost into
' meta1, crista1 and deuteri1, along with a Spanish or English description. Button45 then either
' computes the cost of one target level, or, in range mode, also adds up every level between a
' start level and a target level. The radio buttons choose the mode through activado1 and lock or
' unlock the start-level and total boxes. The routines read and write text boxes directly through
' VB's implicit String/Integer conversion, and pass the cost of one level through the fields
' global1, m5, c5 and d5; callers catch any conversion or overflow exception and show a localized
' message.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " AREA DE DISEÑO (PARA EDIFICIOS) "

#End Region

#Region " CODIGO CALCULADOR NIVELADOR 1 "

    ''' <summary>
    ''' Zeroes a separate group of boxes (the nn*, metal*, cristal* boxes and deu5) and leaves the
    ''' leveler's level, base-cost and total boxes as they are.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        'EDIFICIOS - para poner todas las cajas de texto a 0 
        nnmetal.Text = 0
        nncristal.Text = 0
        nndeuterio.Text = 0
        nnenergia.Text = 0
        nnfusion.Text = 0
        metal1.Text = 0
        metal2.Text = 0
        metal3.Text = 0
        metal4.Text = 0
        metal5.Text = 0
        cristal1.Text = 0
        cristal2.Text = 0
        cristal3.Text = 0
        cristal4.Text = 0
        cristal5.Text = 0
        deu5.Text = 0
    End Sub


    ''' <summary>
    ''' Loads the selected building's level-1 cost into meta1, crista1 and deuteri1, which every
    ''' cost routine reads as its starting point. The level and result boxes are zeroed first so
    ''' results for the previous building are not left beside the new base costs. nivI1 is not reset
    ''' here, so a start level typed in range mode carries over to the new building.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        Dim seleccion As Integer
        ' SelectedIndex is -1 when nothing is selected. That value, and any index above 11,
        ' matches no Case, so the base-cost boxes keep whatever the previous selection put there.
        seleccion = ListBox1.SelectedIndex

        'EDIFICIOS - VERIFICA QUE NIVEL ES PARA PONER LOS VALORES DE CRISTAL,METAL,DEUTERIO

        nivF1.Text = 0
        meta2.Text = 0
        crista2.Text = 0
        deuteri2.Text = 0
        metaF1.Text = 0
        cristaF1.Text = 0
        deuteriF1.Text = 0

        ' Idioma = 1 selects the Spanish descriptions and any other value the English ones. Both
        ' branches load identical costs for each index, so only the description text depends on
        ' the language.
        If Idioma = 1 Then
            Select Case seleccion
                ' Only the index decides which costs are loaded, so these Case numbers have to
                ' stay in the same order as the items in ListBox1.
                Case 0 'fabrica de robots
                    ayuda_edificios.Text = "Las fábricas de robots producen sencillas máquinas de trabajo, las cuales pueden ser utilizadas en la construcción de la infraestructura planetaria. Cada nivel aumenta la velocidad de construcción de los edificios"
                    meta1.Text = "400"
                    crista1.Text = "120"
                    deuteri1.Text = "200"
                Case 1 'FAB DE NANOS
                    ayuda_edificios.Text = "La fábrica de nanos es la coronación de la industria robótica. Los nanos son robots de proporciones nanométricas capaces de alcanzar grandes rendimientos al conectarse entre sí. Una vez construidos, aumentará la producción en la mayor parte de las estructuras planetarias. La fábrica de nanos reduce a la mitad el tiempo de construcción de los edificios, de las naves espaciales y de los mecanismos de defensa"
                    meta1.Text = "1000000"
                    crista1.Text = "500000"
                    deuteri1.Text = "100000"
                Case 2 'HANGÁR naves
                    ayuda_edificios.Text = "En el hangár se construyen toda clase de naves espaciales y mecanismos de defensa. Mientras más grande sea el Hangar, más rapida será la construcción de naves y sistemas de defensas. Con la construcción de la fábrica de nanos se producen robots diminutos, los cuales permiten que el trabajo se realize con mayor rapidéz."
                    meta1.Text = "400"
                    crista1.Text = "200"
                    deuteri1.Text = "100"
                Case 3 'ALMACEN METAL
                    ayuda_edificios.Text = "Bodegas enormes para almacenar metal sin procesar. Mientras más grande sea el almacén, aumentará la capacidad de almacenaje del planeta. La recolección de metal se detendrá cuando el almacén esté lleno"
                    ' A zero base stays zero at every level, because the cost routines only double
                    ' it. Metal storage therefore never asks for crystal or deuterium, whatever
                    ' the level.
                    meta1.Text = "2000"
                    crista1.Text = "0"
                    deuteri1.Text = "0"
                Case 4 'alm cristal
                    ayuda_edificios.Text = "Bodegas enormes para almacenar cristal sin procesar. Mientras más grande sea el almacén, aumentará la capacidad de almacenaje. La recolección de cristal se detendrá cuando el almacén esté lleno"
                    meta1.Text = "2000"
                    crista1.Text = "1000"
                    deuteri1.Text = "0"
                Case 5 'alm deuterio & contenedor naves
                    ayuda_edificios.Text = "Contenedores enormes para almacenar deuterio. Los contenedores se encuentran a menudo cerca del hangár. Los contenedores grandes son capaces de almacenar más deuterio. La recolección de deuterio se detendrá cuando el contenedor esté lleno"
                    'losvalores
                    meta1.Text = "2000"
                    crista1.Text = "2000"
                    deuteri1.Text = "0"
                Case 6 'LAB DE I+D
                    ayuda_edificios.Text = "El laboratorio de investigación es necesario para la investigación de nuevas tecnologías"
                    meta1.Text = "200"
                    crista1.Text = "400"
                    deuteri1.Text = "200"
                Case 7 'silo de misiles
                    ayuda_edificios.Text = "El silo sirve para almacenar misiles. Por cada nivel que se amplié se pueden almacenar cinco misiles interplanetarios o bien diez misiles de intercepción. Un misil interplanetario ocupa el mismo sitio que dos misiles de intercepción. Podemos tener ambos tipos de misiles almacenados"
                    meta1.Text = "20000"
                    crista1.Text = "20000"
                    deuteri1.Text = "1000"
                Case 8 'base lunar
                    ayuda_edificios.Text = "Para poder habitar una luna es neceario construir una base lunar, ya que las lunas carecen de atmósfera. La base lunar proporciona el oxigeno, la gravedad y la temperatura óptima para vivir. El área lunar con biosfera será más grande mientras más grande sea la base lunar. Cada nivel de la base lunar proporciona 3 campos de construccion, hasta llegar a ocupar la luna en su totalidad. El tamaño de la luna es (diametro de la luna/1000)2. Hay que tomar en cuenta que cada nivel de la base lunar ocupa un campo de construccion"
                    meta1.Text = "20000"
                    crista1.Text = "40000"
                    deuteri1.Text = "20000"
                Case 9 'sensor de long rango
                    ayuda_edificios.Text = "Sensores de alta resolución escanean todo tipo de señales recibidas por el phalanx dentro de toda la gama de frecuencia espectral. Enseguida las computadoras con alta capacidad de procesamiento combinan las pequeñas variaciones de energía obteniendo asi informacion sobre el movimiento de naves espaciales en planetas lejanos. Para realizar el escaneo se requiere de energía en forma de deuterio (5000) disponible en la luna. Para escanear hay que cambiar de luna al menu de galaxia y elegir un planeta enemigo al alcanze del sensor phalanx"
                    meta1.Text = "20000"
                    crista1.Text = "40000"
                    deuteri1.Text = "20000"
                Case 10 'salto cuántico
                    ayuda_edificios.Text = "El salto cuántico permite mandar escuadrones de gran tamaño a traves de la galaxia sin perder tiempo. Para realizar el salto cuántico no se requiere deuterio, pero entre cada salto debe transcurrir 1 hora y no es posible enviar recursos. El proceso para realizar un salto cuántico requiere de las tecnologías más avanzadas"
                    meta1.Text = "2000000"
                    crista1.Text = "4000000"
                    deuteri1.Text = "2000000"
                Case 11 'terraformer
                    ayuda_edificios.Text = "La pregunta sobre cómo disponer de más espacio para las estructuras en los planetas surgió durante el proceso de crecimiento de las infraestructuras de los mismos a través de las galaxias. Los métodos de construcción e ingenería tradicional eran insuficientes debido a la enorme necesidad de espacio edificable. Un pequeño grupo de físicos de alta energía y nanotécnicos finalmente encontraron una solución: el Terraformer. Usando grandes cantidades de energía se pueden hacer incluso continentes enteros. En este edificio se producen nanobots diseñados especialmente para asegurar la calidad y usabilidad de las areas formadas." & vbLf & vbLf & "El 1º nivel requiere 1000 unidades de energía disponibles, y cada nivel posterior el doble que el anterior"
                    ' The energy requirement in the description is not part of any computed cost.
                    ' Only the metal, crystal and deuterium bases are loaded, with zero crystal
                    ' for this building.
                    meta1.Text = "50000"
                    crista1.Text = "0"
                    deuteri1.Text = "100000"
            End Select
        Else
            ' Each English Case has to carry the same three costs as its Spanish counterpart, or a
            ' building's results would change with the language.
            Select Case seleccion
                Case 0 'fabrica de robots
                    ayuda_edificios.Text = "Robotic factories provide cheap and reliable construction units which can be used to construct or upgrade any planetary structure. Every level of upgrade to the robotic facility increases the efficiency and the number of robotic units that aid construction"
                    meta1.Text = "400"
                    crista1.Text = "120"
                    deuteri1.Text = "200"
                Case 1 'FAB DE NANOS
                    ayuda_edificios.Text = "Nanites are actually tiny robotic units with an average size of just a few nanometers. These mechanical microbes are networked together and programmed for a construction task and offer previously unknown construction speed"
                    meta1.Text = "1000000"
                    crista1.Text = "500000"
                    deuteri1.Text = "100000"
                Case 2 'HANGÁR naves
                    ayuda_edificios.Text = "The planetary shipyard is responsible for the construction of space ships and defense systems. As the shipyard gets larger, it can produce a wider variety of ships at faster and faster speeds. If a nanite factory is present on the planet, the speed at which units are completed is massively increased"
                    meta1.Text = "400"
                    crista1.Text = "200"
                    deuteri1.Text = "100"
                Case 3 'ALMACEN METAL
                    ayuda_edificios.Text = "These provide huge storage containment for raw unprocessed metal from metal mines. The bigger the storage capacity, the more metal the containers can hold. Once the capacity is used up, no more metal can be harvested by the mines"
                    meta1.Text = "2000"
                    crista1.Text = "0"
                    deuteri1.Text = "0"
                Case 4 'alm cristal
                    ayuda_edificios.Text = "Unprocessed crystalline structures are stored in these huge storage containers which are heavily secured due to the value of the crystals. The bigger the storage capacity, the more crystal the container can hold. Once the capacity is used up, no more crystals can be harvested by the mines"
                    meta1.Text = "2000"
                    crista1.Text = "1000"
                    deuteri1.Text = "0"
                Case 5 'alm deuterio & contenedor naves
                    ayuda_edificios.Text = "These are huge storage tanks to hold spare deuterium. These tanks are often found near planetary shipyards since deuterium is used as fuel. The larger the storage capacity, the more deuterium the tanks can hold. Once the capacity is used up, no more deuterium can be produced by the synthesizer facility"
                    'losvalores
                    meta1.Text = "2000"
                    crista1.Text = "2000"
                    deuteri1.Text = "0"
                Case 6 'LAB DE I+D
                    ayuda_edificios.Text = "In order to be able to research new areas of technology, a planetary research lab is required. The level of upgrades to that lab not only increase the speed at which new technologies are being learned, but also open up entirely new areas for research"
                    meta1.Text = "200"
                    crista1.Text = "400"
                    deuteri1.Text = "200"
                Case 7 'silo de misiles
                    ayuda_edificios.Text = "A rocket silo is a planetary rocket launch and storage facility. You have space for 5 interplanetary missiles or 10 anti-ballistic missiles for each level of your silo. Mixing of missile types is possible; 1 interplanetary missile uses up space for 2 anti-ballistic missiles"
                    meta1.Text = "20000"
                    crista1.Text = "20000"
                    deuteri1.Text = "1000"
                Case 8 'base lunar
                    ayuda_edificios.Text = "PSince the moon has no atmosphere, a lunar base is required to generate habitable space. The lunar base not only provides the oxygen needed but also artificial gravitation, heating and protection. The more the lunar base is upgraded, the bigger the area to build structures. Each level of a lunar base provides 3 lunar fields until the moon is fully populated"
                    meta1.Text = "20000"
                    crista1.Text = "40000"
                    deuteri1.Text = "20000"
                Case 9 'sensor de long rango
                    ayuda_edificios.Text = "A high resolution sensor array is used to scan a huge frequency spectrum. Massively parallel processing units then analyze the received signals to detect even the tiniest anomaly in frequency or strength to detect fleet manoeuvres of distant empires. Because of the complexity of the system, every scan required a moderate amount of deuterium to provide the necessary energy"
                    meta1.Text = "20000"
                    crista1.Text = "40000"
                    deuteri1.Text = "20000"
                Case 10 'salto cuántico
                    ayuda_edificios.Text = "Jump gates are huge transceivers capable of sending even the biggest fleet in no time to a distant jump gate in any galaxy. The Gates require most sophisticated technology as well as an immense amount of energy to accomplish their task"
                    meta1.Text = "2000000"
                    crista1.Text = "4000000"
                    deuteri1.Text = "2000000"
                Case 11 'terraformer
                    ayuda_edificios.Text = "As planetary infrastructure grew across the galaxies, traditional building and engineering could no longer supply the space that new structures needed. A small group of high-energy physicists and nanotechnicians found the answer: the Terraformer. Fed with huge amounts of energy, it can raise whole continents, and the nanobots it builds keep the new areas stable and usable." & vbLf & vbLf & "Level 1 needs 1000 units of available energy, and every further level twice as much as the one before"
                    meta1.Text = "50000"
                    crista1.Text = "0"
                    deuteri1.Text = "100000"
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Checks that a building has been chosen, then runs the calculation for the current mode. The
    ''' guard compares the three base boxes with "0" as strings, so it stops the zeroed state but
    ''' lets an empty or non-numeric box through. That case then fails inside the calculation and is
    ''' reported by its exception handler.
    ''' </summary>
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click

        'EDIFICIOS, ESTE VA SIENDO IMPORTANTE EVALUA EL TICK QUE TENGA
        '1. NORMAL+, 2. NORMAL, 3.NIVELADOR, 4. NORMAL+ COSTES TOTALES , 5.NIVELADO+ COSTES TOTALES

        If meta1.Text = "0" And crista1.Text = "0" And deuteri1.Text = "0" Then
            If Idioma = 1 Then
                MsgBox("Debes seleccionar un Edificio", MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("Select a building !!", MsgBoxStyle.Exclamation, "Atention")
            End If
        Else
            ' RadioButton2 sets activado1 to 1, which selects the single-level calculation.
            ' RadioButton1 sets it to 0, which selects the start-to-final range calculation.
            If activado1 = 1 Then
                calc_normal1()
            Else
                calc_avanzado1()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Single-level mode fills meta2, crista2 and deuteri2 with the cost of level nivF1 alone.
    ''' Every failure in calcular1 (a failed conversion, or overflow while doubling) happens before
    ''' those boxes are written, so they keep their previous contents and the localized
    ''' invalid-value message is shown.
    ''' </summary>
    Public Sub calc_normal1()
        Try
            'CALCULO DEL GRAN EDIFICIO - llama la rutina secundaria calcular1
            calcular1()
        Catch ex As Exception
            'ENVIA ESTE TEXTO
            If Idioma = 1 Then
                MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Range mode. The blank check only catches empty boxes; any other non-numeric text is left to
    ''' the Try. calcular1 first shows the cost of the final level alone, then calcular_total1 adds
    ''' up the whole range. If calcular1 throws, the total is skipped, so metaF1, cristaF1 and
    ''' deuteriF1 keep their previous contents.
    ''' </summary>
    Public Sub calc_avanzado1()
        '   CALCULO ENTRE NIVELES 
        If nivI1.Text = "" Or nivF1.Text = "" Then
            If Idioma = 1 Then
                MsgBox("Debes introducir el nivel INICIAL y el nivel FINAL del edificio seleccionado", MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("You must introduce the START level and the FINAL level", MsgBoxStyle.Exclamation, "Atention")
            End If
        Else
            Try
                'CALCULOS FINALES DE EDIFICIOS - llama la rutina secundaria calcular1
                calcular1()
                calcular_total1()
            Catch ex As Exception
                'ENVIA ESTE TEXTO
                If Idioma = 1 Then
                    MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.Exclamation, "Atención")
                Else
                    MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.Exclamation, "Atention")
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adds up the range in the Integer accumulators pro1, pro2 and pro3, which start at 0 through
    ''' VB's default initialization. Each level's cost is taken from calcular_niv_mas.
    ''' </summary>
    Public Sub calcular_total1()
        Dim pro1, pro2, pro3, contador, final As Integer

        ' Both limits go through implicit String-to-Integer conversion. Text that cannot convert
        ' throws here, before the totals are zeroed.
        Dim inicial As Integer = nivI1.Text
        final = nivF1.Text
        ' Sums levels inicial+1 through final. The start level counts as already built and is not
        ' paid again. For example, robot factory from 1 to 3 adds 800 + 1600 = 2400 metal. When
        ' final is not above inicial, the loop never runs and the total boxes show 0.
        metaF1.Text = 0
        cristaF1.Text = 0
        deuteriF1.Text = 0
        For contador = inicial + 1 To final
            ' calcular_niv_mas takes its level only from global1 and returns only through m5, c5
            ' and d5. global1 must therefore be set just before the call, and the three results
            ' read right after it.
            global1 = contador
            calcular_niv_mas()
            pro1 = pro1 + m5
            pro2 = pro2 + c5
            pro3 = pro3 + d5
            ' Totals are written on every pass rather than once after the loop. If a level's cost
            ' or the running sum overflows Integer, the boxes show the sum up to the last level
            ' that succeeded, and the exception then reaches calc_avanzado1.
            metaF1.Text = pro1
            cristaF1.Text = pro2
            deuteriF1.Text = pro3
        Next contador

    End Sub

    ''' <summary>
    ''' Computes the cost of one level as base × 2^(level − 1) for the level held in global1. The
    ''' result goes into m5, c5 and d5 rather than a return value. For example, the robot factory's
    ''' base of 400/120/200 is doubled twice at level 3, giving 1600/480/800.
    ''' </summary>
    Public Sub calcular_niv_mas()
        Dim nivel As Integer
        Dim cristal_base As Integer
        Dim metal_base As Integer
        Dim deuterio_base As Integer
        Dim contador As Integer

        nivel = global1
        'VA QUE
        metal_base = meta1.Text
        cristal_base = crista1.Text
        deuterio_base = deuteri1.Text

        Dim metalg As Integer = metal_base
        Dim cristalg As Integer = cristal_base
        Dim deuterioG As Integer = deuterio_base

        ' For a level of 1 or below the loop body does not run, and the base cost is kept.
        ' Jump-gate crystal (4,000,000) reaches 2,048,000,000 at level 10 and passes
        ' Integer.MaxValue at level 11, which raises an OverflowException under VB's default
        ' integer checks.
        For contador = 1 To nivel - 1 Step 1

            metalg = metalg * 2
            cristalg = cristalg * 2
            deuterioG = deuterioG * 2

        Next contador
        m5 = metalg
        c5 = cristalg
        d5 = deuterioG
        ' Level 0 means nothing is built, so its cost is forced to zero instead of the base cost
        ' the loop would leave.
        If global1 = 0 Then
            m5 = 0
            c5 = 0
            d5 = 0
        End If
    End Sub

    ''' <summary>
    ''' Uses the same doubling as calcular_niv_mas, but reads the level from nivF1 and writes the
    ''' single final-level cost straight to meta2, crista2 and deuteri2, leaving the global fields
    ''' untouched. The two formulas must stay identical, or the single-level result would disagree
    ''' with the last term of the range total.
    ''' </summary>
    Public Sub calcular1()
        Dim cristal_base As Integer
        Dim metal_base As Integer
        Dim deuterio_base As Integer
        Dim contador As Integer
        Dim nivel As Integer

        'evalua
        nivel = nivF1.Text
        'VA QUE
        metal_base = meta1.Text
        cristal_base = crista1.Text
        deuterio_base = deuteri1.Text

        Dim metalg As Integer = metal_base
        Dim cristalg As Integer = cristal_base
        Dim deuterioG As Integer = deuterio_base

        For contador = 1 To nivel - 1 Step 1

            metalg = metalg * 2
            cristalg = cristalg * 2
            deuterioG = deuterioG * 2

        Next contador
        meta2.Text = metalg
        crista2.Text = cristalg
        deuteri2.Text = deuterioG

        ' nivF1.Text is compared with the number 0, so VB compares it numerically and "0" or "00"
        ' both count as zero. The base cost the loop left is then replaced by zero.
        If nivF1.Text = 0 Then
            meta2.Text = 0
            crista2.Text = 0
            deuteri2.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Applies the same single-level doubling to a second set of boxes: the level comes from niv5,
    ''' the bases from meta7, crista7 and deuteri7, and the results go to meta8, crista8 and
    ''' deuteri8. It has no Try of its own, so a caller must catch conversion and overflow
    ''' exceptions the way calc_normal1 does.
    ''' </summary>
    Public Sub calcular2()
        Dim cristal_base As Integer
        Dim metal_base As Integer
        Dim deuterio_base As Integer
        Dim contador As Integer
        Dim nivel As Integer

        'evalua
        nivel = niv5.Text
        'VA QUE
        metal_base = meta7.Text
        cristal_base = crista7.Text
        deuterio_base = deuteri7.Text

        Dim metalg As Integer = metal_base
        Dim cristalg As Integer = cristal_base
        Dim deuterioG As Integer = deuterio_base

        For contador = 1 To nivel - 1 Step 1

            metalg = metalg * 2
            cristalg = cristalg * 2
            deuterioG = deuterioG * 2

        Next contador
        meta8.Text = metalg
        crista8.Text = cristalg
        deuteri8.Text = deuterioG

        If niv5.Text = 0 Then
            meta8.Text = 0
            crista8.Text = 0
            deuteri8.Text = 0
        End If
    End Sub

    '*********************************************BOTONES NIVELADOR ************************************

    '  -----------------------------------BOTON REINICIAR NIVELADOR---------------------------------------
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        'EDIFICIOS -> reinicia todos los valores a 0 (reinicia nivele+..)
        nivF1.Text = 0
        ' Resets levels and results but not meta1, crista1 and deuteri1, so the selected building
        ' stays loaded and can be recalculated at once. nivI1 becomes 0 even in single-level mode,
        ' where it otherwise shows "NaN"; its read-only state and colour are left unchanged.
        nivI1.Text = 0
        meta2.Text = 0
        crista2.Text = 0
        deuteri2.Text = 0
        metaF1.Text = 0
        cristaF1.Text = 0
        deuteriF1.Text = 0
    End Sub

    '     ----------------- Activacion de NIVELADO + ------------------------------------
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        'LIMPIA LAS CAJAS 
        nivF1.Text = 0
        nivI1.Text = 0
        meta2.Text = 0
        crista2.Text = 0
        deuteri2.Text = 0
        metaF1.Text = 0
        cristaF1.Text = 0
        deuteriF1.Text = 0

        ' activado1 = 1 makes Button45 run calc_normal1 alone. The start level is filled with the
        ' text "NaN" and locked. calcular_total1, the routine that converts nivI1 to a number, is
        ' only called in range mode.
        activado1 = 1
        nivI1.Text = "NaN"
        nivI1.ReadOnly = True
        ' The total boxes are made read-only and greyed because single-level mode never fills
        ' them.
        metaF1.ReadOnly = True
        cristaF1.ReadOnly = True
        deuteriF1.ReadOnly = True

        nivI1.BackColor = Color.Silver
        metaF1.BackColor = Color.Silver
        cristaF1.BackColor = Color.Silver
        deuteriF1.BackColor = Color.Silver

    End Sub

    ''' <summary>
    ''' Switches to range mode. activado1 = 0 makes Button45 run calc_avanzado1, and the start level
    ''' is reset to "0" so a range counting from nothing built is ready at once. The start and total
    ''' boxes become editable again and are coloured light yellow.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        'LIMPIA LAS CAJAS 
        nivF1.Text = 0
        nivI1.Text = 0
        meta2.Text = 0
        crista2.Text = 0
        deuteri2.Text = 0
        metaF1.Text = 0
        cristaF1.Text = 0
        deuteriF1.Text = 0

        activado1 = 0
        nivI1.Text = "0"
        nivI1.ReadOnly = False
        metaF1.ReadOnly = False
        cristaF1.ReadOnly = False
        deuteriF1.ReadOnly = False

        nivI1.BackColor = Color.LightYellow
        metaF1.BackColor = Color.LightYellow
        cristaF1.BackColor = Color.LightYellow
        deuteriF1.BackColor = Color.LightYellow

    End Sub

#End Region

End Class 'Form1
