' Handles the ship and defence cost part of the form, using text boxes as its only storage.
' Picking an entry in ListBox2 (ships) or ListBox3 (defences) fills a description label and three
' per-unit cost boxes, in Spanish when Idioma is 1 and in English otherwise, and zeroes that
' section's quantity and result boxes. calcular3 and calcular4 multiply the quantity by each unit
' cost and write the products to the result boxes. For ships, acumular1 then adds those results to
' the running totals ac1–ac3 and appends one row to the five parallel lists lcompra1a–lcompra1e,
' which Button49 empties. The expected order is select, type a quantity, calculate, then
' accumulate, because accumulating reads whatever the result boxes hold at that moment.
Imports System.Math
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every ship selection change, including a programmatic one. It resets the section,
    ''' then loads the description and the three per-unit costs for the new index. The costs are
    ''' stored as text because calcular3 reads them back with CInt.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Dim seleccion As Integer
        ' SelectedIndex is -1 when the selection is cleared. No Case matches -1, so the
        ' description and unit costs keep their previous values while the quantity and results
        ' below are still zeroed.
        seleccion = ListBox2.SelectedIndex
        ' Zeroing the quantity and all three results means the result boxes never show products
        ' for a ship other than the selected one. Assigning the Integer 0 stores the text "0"
        ' through implicit conversion, which CInt can parse later.
        niv4.Text = 0
        meta6.Text = 0
        crista6.Text = 0
        deuteri6.Text = 0
        ' Idioma = 1 selects the Spanish texts and any other value selects English. Both branches
        ' assign the same cost numbers for every index, so a cost change has to be made in both
        ' branches or the result will depend on the language.
        If Idioma = 1 Then 'auxiliar 0 cuando cambio
            ' Case numbers are positions in ListBox2, so each description and cost lines up with
            ' the list only while its items stay in this order.
            Select Case seleccion
                Case 0
                    ayuda_naves.Text = "Las naves pequeñas de carga son aproximadamente del mismo tamaño que los cazadores, pero estas prescinden de armas y motores mas eficientes para obtener más espacio para la carga. La nave pequeña de carga tiene una capacidad de 5000 unidades de recursos. Las naves pequeñas de carga normalmente son escoltadas por otras naves, ya que su poder de fuego es reducido"
                    ' For index 0 the unit costs are 2000, 2000 and 0. With a quantity of 3,
                    ' calcular3 produces 6000, 6000 and 0.
                    meta5.Text = "2000"
                    crista5.Text = "2000"
                    deuteri5.Text = "0"
                Case 1
                    ayuda_naves.Text = "La nave grande de carga carece de armas y tecnologías avanzadas, por ello nunca se debe enviar sola a una misíon. La nave grande de carga es un suministrador rápido de recursos entre los planetas gracias a su motor de combustión altamente sofisticado. Esta nave acompaña a los escuadrones en los asaltos a los planetas enemigos para capturar tantos recursos como sea posible"
                    meta5.Text = "6000"
                    crista5.Text = "6000"
                    deuteri5.Text = "0"
                Case 2
                    ayuda_naves.Text = "El cazador ligero es una nave facil de maniobrar que se puede localizar en la mayor parte de los planetas. Los costes de producción no son especialmente altos, pero la capacidad de carga es baja y el blindaje no es muy resistente"
                    meta5.Text = "3000"
                    crista5.Text = "1000"
                    deuteri5.Text = "0"
                Case 3
                    ayuda_naves.Text = "Durante el proceso de investigación se percataron los científicos de que los sistemas de propulsión convencionales no proporcionaban el suficiente poder para que el cazador pesado funcionara eficazmente. De esta manera se utilizo el motor de impulso por primera vez. El motor de impulso aumenta los costos de producción de las naves, pero es rentable ya que proporciona varias ventajas: la energía se aprovecha mucho mejor, por lo cual hay mas energía disponible para las armas y los sistmas de defensa. Gracias a estas ventajas y el uso de materiales de alta calidad se pudo concebir el cazador pesado, el cual es mucho mas peligroso que su predecesor ya que cuenta con una mejor estructura física y con mayor poder ofensivo. El cazador pesado representa la nueva era de la tecnología espacial y es parte de las bases para la construcción de cruceros"
                    meta5.Text = "6000"
                    crista5.Text = "4000"
                    deuteri5.Text = "0"
                Case 4
                    ayuda_naves.Text = "Los cazadores son naves que se vuelven cada vez mas obsoletas en contra de cañones láser y cañones iónicos poderosos, ya que su poder ofensivo y la resistencia de su blindaje no son competitivas en contra de estos sistemas de defensa a pesar de tener varias modificaciones. Los cientificos decidieron desarrollar una clase nueva de naves de combate, la cual tenga un blindaje más resistente pero a la vez posea sistemas de ataque más fuertes. De esta manera surge el crucero de combate. El crucero es una nave de combate muy veloz que posee un blindaje casi tres veces mas resistente y armas el doble de poderosas que un cazador pesado. No existe mejor nave para destruir sistemas de defensa promedio que el crucero. Los cruceros pueden dominar el universo por varias decadas gracias a sus grandes cualidades, hasta que el desarrollo de los cañones de gaus y de los cañones de plasma marquen su fin"
                    meta5.Text = "20000"
                    crista5.Text = "7000"
                    deuteri5.Text = "2000"
                Case 5
                    ayuda_naves.Text = "La nave de batalla es el elemento principal de un escuadrón militar. Estas naves son un adversario temible, ya que cuentan con sistemas de armas poderosos, tienen gran capacidad de carga y ademas son naves veloces"
                    meta5.Text = "40000"
                    crista5.Text = "20000"
                    deuteri5.Text = "0"
                Case 6
                    ayuda_naves.Text = "El colonizador es una nave espacial bien blindada que permite la expansión de un imperio mediante la colonización de nuevos mundos. El colonizador se utiliza para llevar recursos y asi construir las primeras estructuras planetarias en los nuevos mundos. Un imperio es capaz de regir hasta 8 colonias además del planeta principal"
                    meta5.Text = "10000"
                    crista5.Text = "20000"
                    deuteri5.Text = "10000"
                Case 7
                    ayuda_naves.Text = "Los combates en el espacio son cada vez más frecuentes y miles de naves espaciales son destruidas. Los escombros que resultan de esta manera parecen estar perdidos para siempre ya que las naves de carga no son capaces de acercarse a los escombros sin recibir daños severos producidos por los mismos escombros"
                    meta5.Text = "10000"
                    crista5.Text = "6000"
                    deuteri5.Text = "2000"
                Case 8
                    ayuda_naves.Text = "Las sondas de espionaje son androides pequeños capaces de transmitir datos sobre planetas y escuadrones enemigos a grandes distancias. El sistema sumamente avanzado de propulsión de las sondas les permite recorrer grandes distancias en poco tiempo"
                    ' A cost of "0" is valid. It simply makes that product 0 for any quantity.
                    meta5.Text = "0"
                    crista5.Text = "1000"
                    deuteri5.Text = "0"
                Case 9
                    ayuda_naves.Text = "El Bombardero es una nave especialmente diseñada para destruir los sistemas de defensa en algun planeta. El bombardero puede lanzar bombas de plasma con gran presición en la superficie de algun planeta causando un daño inmenso a los sistemas de defensa, gracias a que posee un mecanismo de precisión controlado por láser"
                    meta5.Text = "50000"
                    crista5.Text = "25000"
                    deuteri5.Text = "15000"
                Case 10
                    ayuda_naves.Text = "Los satélites solares son plataformas sencillas equipadas con celdas solares, que se encuentran en una órbita estacionaria. Los satélites solares recolectan energía solar y la envían a una estación terrestre situada en el Planeta. La eficacia de estas plataformas depende de la intensidad de la luz del sol, haciendo que la producción de energía sea mayor en planetas con órbitas cercanas al sol"
                    meta5.Text = "0"
                    crista5.Text = "2000"
                    deuteri5.Text = "500"
                Case 11
                    ayuda_naves.Text = "El destructor es el rey entre las naves de guerra. Su sistemas de armas de multiphalanx que consiste en cañones iónicos, de plasma y gauss son capaces de derribar hasta a un cazador veloz con una probabilidad de 99%, gracias a los sensores altamente desarrollados que posee. El destructor es una nave enorme, por lo cual su maniobrabilidad es limitada, haciendo del destructor una estación de combate más que una nave de batalla. Debido a sus enormes proporciones consume grandes cantidades de deuterio"
                    meta5.Text = "60000"
                    crista5.Text = "50000"
                    deuteri5.Text = "15000"
                Case 12
                    ayuda_naves.Text = "La estrella de la muerte esta armada con un enorme cañón de gravitones, capaz de destruir naves enormes como el destructor o hasta lunas enteras. La estrella de la muerte consiste en su mayor parte de generadores que aseguran el gran abastecimiento de energía que requiere para funcionar. Solamente los imperios inmensos y avanzados cuentan con los recursos y la mano de obra necesaria para construir esta nave espacial del tamaño de una luna"
                    ' These are the largest unit costs here, so they hit the Integer limit first
                    ' in calcular3. With a quantity of 500, the first product is 500 × 5000000 =
                    ' 2,500,000,000, which is above Integer.MaxValue (2,147,483,647).
                    meta5.Text = "5000000"
                    crista5.Text = "4000000"
                    deuteri5.Text = "1000000"
            End Select
        Else
            ' The English branch repeats the same index-to-cost table as the Spanish one and
            ' changes only the description text.
            Select Case seleccion
                Case 0
                    ayuda_naves.Text = "The small cargo ships are approximately as big as fighters, but they are doing without efficient engines and aircraft armaments to manage more room for their cargo space. The small cargo ship is in charge of a loading capacity of 5'000 resource units. The large transport ship transports the fivefold material. Simultaneous the armour, shields and engines were improved. In cause of their low fire power cargo ships are mostly escorted by other ships"
                    meta5.Text = "2000"
                    crista5.Text = "2000"
                    deuteri5.Text = "0"
                Case 1
                    ayuda_naves.Text = "This ship should never be sent alone, because it is hardly provided with weapons or other technologies in order to provide as much cargo space as possible. The large cargo ship services as a quick resource supplier among the planets due his highly sophisticated combustion engine. Naturally, it accompanies the fleets on raids of hostile planets to capture as much resources as possible."
                    meta5.Text = "6000"
                    crista5.Text = "6000"
                    deuteri5.Text = "0"
                Case 2
                    ayuda_naves.Text = "Given their relatively low armoury and simple weapons systems, light fighters belong to the supporting ships when it comes to battle. Their agility and speed paired with the number in which they often appear can provide a shield-like buffer for bigger ships that are not quite as manoeuvrable."
                    meta5.Text = "3000"
                    crista5.Text = "1000"
                    deuteri5.Text = "0"
                Case 3
                    ayuda_naves.Text = "During the advancement of the light hunter the researchers came to the point, where the conventional drive technology reached its limits. In order to provide the agility for the new fighter, an impulse powered engine was used for the first time. Despite the additional costs and complexity new possibilities became available, partly due to the more expensive materials used in general. Through the use of impulse technology, more energy became available for weapons systems and shielding. Increased structural integrity and more weapon power make this fighter a far bigger threat in combat than its predecessor."
                    meta5.Text = "6000"
                    crista5.Text = "4000"
                    deuteri5.Text = "0"
                Case 4
                    ayuda_naves.Text = "With heavy lasers and ion cannons emerging on the battlefields, the fighter ships got oppressed more and more. Despite many modifications the weapon power and hull plating could not be increased enough to stand up to these new defence systems. This is why it was chosen to develop an entire new kind of ship providing more hull plating and stronger weapon systems in one ship. The combat cruiser was born. The new ship have armoury almost three times as strong as heavy fighters and sport more than twice their firing power. Their travelling speed is also among the faster ones ever seen. There is almost no better ship to use against light and medium planetary defence and this is why cruisers have been widely adopted throughout the universe for almost hundred years."
                    meta5.Text = "20000"
                    crista5.Text = "7000"
                    deuteri5.Text = "2000"
                Case 5
                    ayuda_naves.Text = "Battle ships are providing the backbone of any military fleet. Their heavy armoury paired with a strong weapons systems and relatively high cruising speed makes this ship undeniable for every empire. In addition, the large cargo bay is well suited for hostile situations"
                    meta5.Text = "40000"
                    crista5.Text = "20000"
                    deuteri5.Text = "0"
                Case 6
                    ayuda_naves.Text = "The colony ship is a well armoured special purpose spacecraft allowing an empire expand and to settle new worlds. In a clever move the ships structure is used onsite for resources and to build the first planetary structures. An empire is able to hold up to 8 colonies in addition to the main planet."
                    meta5.Text = "10000"
                    crista5.Text = "20000"
                    deuteri5.Text = "10000"
                Case 7
                    ayuda_naves.Text = "Space combats seem to ever become bigger and in a single battle thousands of ships can be destroyed, with the drifting debris to be lost forever. Standard cargo ships do not have the means to collect the valuable resources or to even come close to them. With the new development of special recycler spacecrafts, and relying on the increased knowledge about shielding technology, it finally became possible to harvest those valuable debris fields. Recyclers are similar in size to the large cargo ship, yet the additional technical installations for the task take up some more space. This is why recyclers have a limited storage capacity of 20000"
                    meta5.Text = "10000"
                    crista5.Text = "6000"
                    deuteri5.Text = "2000"
                Case 8
                    ayuda_naves.Text = "Espionage probes are little unmanned drones with exceptional fast propulsion system used to spy on foreign worlds. With their highly advanced communication system these probes can send back intelligence data over great distance. Once arrived in the target planets orbit, the probes stay there in order to collect data and during that period they are relatively easy to detect. Because of size and weight restrictions, no hull plating or shield technology has been incorporated as well as the drones do not have any weapons system. Once detected, probes normally get destroyed due to their weak construction."
                    meta5.Text = "0"
                    crista5.Text = "1000"
                    deuteri5.Text = "0"
                Case 9
                    ayuda_naves.Text = "The bomber is a special purpose spacecraft developed to break through heavy planetary defence. Thanks to a laser guided targeting system, plasma bombs can be released precisely over target, causing huge destruction among the planetary defence systems"
                    meta5.Text = "50000"
                    crista5.Text = "25000"
                    deuteri5.Text = "15000"
                Case 10
                    ayuda_naves.Text = "Solar satellites are simple orbiting satellites equipped with photovoltaic cells and means of energy transfer back to the planet. The energy hereby is transmitted to earth using a special laser beam. The efficiency of these platforms is related to the amount of sunlight, making them less or more efficient depending on the planets distance to the central sun. Due to their low price and simple installations, these satellites are widely known to help powering the planets infrastructure. Unfortunately, during attacks, these satellites get destroyed in large numbers"
                    meta5.Text = "0"
                    crista5.Text = "2000"
                    deuteri5.Text = "500"
                Case 11
                    ayuda_naves.Text = "With the destroyer, the mother of all combat ship enters the arena. Its multi-phalanx weapons system consists of ion- plasma and gauss cannons are mounted on quickly responding turrets which allows them to eliminate operating fighters with a chance of up to 99%. The ships size also is its drawback as the manoeuvrability is limited, making the destroyer more a combat station than a combat ship. The fuel consumption of these huge destroyers is about as high as their weapon power though..."
                    meta5.Text = "60000"
                    crista5.Text = "50000"
                    deuteri5.Text = "15000"
                Case 12
                    ayuda_naves.Text = "Death stars are equipped with a massive single gauss cannon capable of destroying just about anything with a single shot, be it destroyers or moons. In order to provide the energy for this weapon, huge parts of the death stars innards are used up for power generators. The size of the death star also limited its travelling speed, which is very low. It is being told the captain often helps pushing it to increase speed. Only huge and advanced empires have the manpower and extensive knowledge required to contruct such spacecrafts with the size of a moon."
                    ' These match the Spanish case 12 values, so the overflow limits described
                    ' above apply whichever language is active.
                    meta5.Text = "5000000"
                    crista5.Text = "4000000"
                    deuteri5.Text = "1000000"
            End Select
        End If

    End Sub
    ''' <summary>
    ''' Calculates the ship cost for the entered quantity and, optionally, accumulates it. Any
    ''' exception thrown by calcular3 ends up in the single message below. That covers non-numeric
    ''' or empty text (from CInt) and an Integer overflow in a product.
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Try
            ' calcular3 writes its result boxes only after all three products succeed. If it
            ' throws, the previous results stay on screen unchanged.
            calcular3()
            ' While CheckBox3 is ticked, each successful calculation is also added to the running
            ' totals and the shopping list, without a separate press of Button50.
            If CheckBox3.Checked Then
                ' This line is reached only if calcular3 returned normally, so a failed
                ' calculation is never added to the totals. acumular1 catches its own errors, so
                ' its failures never show the invalid-value message below.
                acumular1()
            End If
        Catch ex As Exception
            ' The message is always about invalid or oversized input, whatever the exception type
            ' was, and only its language depends on Idioma.
            If Idioma = 1 Then
                MsgBox("Debes introducir un dato válido" & vbLf & "No puedes introducir valores NO numéricos" & vbLf & "ni tampoco valores demasiado grandes", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("You must introduce a valid value" & vbLf & "The value must be numerical" & vbLf & "and it can`t be so long", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "Atention")
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads the ship quantity from niv4 and the unit costs from meta5, crista5 and deuteri5,
    ''' multiplies each cost by the quantity, and shows the products in meta6, crista6 and deuteri6.
    ''' </summary>
    Public Sub calcular3()
        Dim meta, cris, deute As Integer
        Dim unidad, met, crist, deut As Integer
        ' CInt throws on empty or non-numeric text. It accepts a negative number, which then gives
        ' negative products. Numeric text with a fractional part is rounded rather than rejected.
        unidad = CInt(niv4.Text)
        met = CInt(meta5.Text)
        crist = CInt(crista5.Text)
        deut = CInt(deuteri5.Text)
        ' The multiplications are Integer arithmetic and overflow raises an exception under
        ' default checking. For example, quantity 3 at index 4 gives 3 × 20000 = 60000, 3 × 7000 =
        ' 21000 and 3 × 2000 = 6000, but quantity 500 at index 12 overflows.
        meta = unidad * met
        cris = unidad * crist
        deute = unidad * deut
        ' The results are written back as text through implicit conversion. acumular1 parses them
        ' again with CInt, so they must stay plain integers.
        meta6.Text = meta
        crista6.Text = cris
        deuteri6.Text = deute
    End Sub
    ''' <summary>
    ''' Same calculation as calcular3 for the defence section. It takes the quantity from niv3 and
    ''' the unit costs from meta3, crista3 and deuteri3 (set by ListBox3) and writes the products to
    ''' meta4, crista4 and deuteri4. It has the same parse and overflow exceptions and no handler of
    ''' its own.
    ''' </summary>
    Public Sub calcular4()
        Dim meta, cris, deute As Integer
        Dim unidad, met, crist, deut As Integer
        unidad = CInt(niv3.Text)
        met = CInt(meta3.Text)
        crist = CInt(crista3.Text)
        deut = CInt(deuteri3.Text)
        ' For example, 10 of ListBox3 index 9 gives 10 × 12500 = 125000, 10 × 2500 = 25000 and 10
        ' × 10000 = 100000.
        meta = unidad * met
        cris = unidad * crist
        deute = unidad * deut
        meta4.Text = meta
        crista4.Text = cris
        deuteri4.Text = deute
    End Sub
    ''' <summary>
    ''' Clears only the ship quantity and result boxes. The running totals and the list rows stay as
    ''' they are, and so do the unit costs and the ListBox2 selection.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        niv4.Text = 0
        meta6.Text = 0
        crista6.Text = 0
        deuteri6.Text = 0
    End Sub
    ''' <summary>
    ''' Adds whatever meta6, crista6 and deuteri6 currently show, without recalculating. If the
    ''' quantity was edited after the last calculation, the totals use the older results.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        acumular1()
    End Sub
    ''' <summary>
    ''' Adds the current ship results to the running totals in ac1, ac2 and ac3 and records the
    ''' purchase as one row spread across five lists. Each successful call adds exactly one item to
    ''' each of lcompra1a–lcompra1e, so the same index in every list belongs to the same row.
    ''' </summary>
    Public Sub acumular1()
        Try
            Dim metalsum As Integer
            Dim crisstalsum As Integer
            Dim deuteriosum As Integer
            Dim metalaux As Integer
            Dim crissaux As Integer
            Dim deuteriosaux As Integer
            ' The totals are kept only as text, so they must hold integer text at every call.
            ' Button49 resets them to "0" for that reason.
            metalaux = CInt(ac1.Text)
            crissaux = CInt(ac2.Text)
            deuteriosaux = CInt(ac3.Text)
            Dim m1, c1, d1 As Integer
            m1 = CInt(meta6.Text)
            c1 = CInt(crista6.Text)
            d1 = CInt(deuteri6.Text)
            ' For example, totals of 60000, 21000 and 6000 plus results of 4000, 4000 and 0 become
            ' 64000, 25000 and 6000. Overflow past Integer.MaxValue throws here and is reported by
            ' the catch below.
            metalsum = metalaux + m1
            crisstalsum = crissaux + c1
            deuteriosum = deuteriosaux + d1
            ' All three sums are computed and the ship is looked up before any total is written. If
            ' one overflows or no ship is selected, none of the three totals changes.
            Dim nave As Object = ListBox2.Items(ListBox2.SelectedIndex)
            ac1.Text = metalsum
            ac2.Text = crisstalsum
            ac3.Text = deuteriosum

            ' The ListBox2 item object is added as it is, so the row shows the same entry that
            ' ListBox2 displays.
            lcompra1a.Items.Add(nave)
            ' The quantity column stores the current text of niv4 with an "x" prefix, so a
            ' quantity of 3 is listed as "x3".
            lcompra1b.Items.Add("x" & niv4.Text)
            lcompra1c.Items.Add(meta6.Text)
            lcompra1d.Items.Add(crista6.Text)
            lcompra1e.Items.Add(deuteri6.Text)
        Catch ex As Exception
            If Idioma = 1 Then
                MsgBox("Se ha producido un error inesperado" & vbLf & "Ponte en contacto conmigo en: support@calculator.example", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "Atención")
            Else
                MsgBox("Error Unknown !!" & vbLf & "Contact: support@calculator.example", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "Atention")
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Resets the running totals and removes every row from all five lists together, which keeps
    ''' the lists' indexes aligned. The totals are set to "0" rather than emptied because acumular1
    ''' parses them with CInt, which throws on empty text.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ac1.Text = "0"
        ac2.Text = "0"
        ac3.Text = "0"
        lcompra1a.Items.Clear()
        lcompra1b.Items.Clear()
        lcompra1c.Items.Clear()
        lcompra1d.Items.Clear()
        lcompra1e.Items.Clear()
        Button14.Hide()
    End Sub

    ''' <summary>
    ''' Defence counterpart of the ListBox2 handler. It zeroes niv3 and the meta4/crista4/deuteri4
    ''' results, then loads the description into ayuda_def and the unit costs into
    ''' meta3/crista3/deuteri3 for indexes 0 to 9. Index -1 matches no Case and leaves the previous
    ''' costs in place.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        Dim seleccion As Integer
        seleccion = ListBox3.SelectedIndex
        niv3.Text = 0
        meta4.Text = 0
        crista4.Text = 0
        deuteri4.Text = 0
        ' As with ships, Idioma only picks the description language. Both branches hold identical
        ' costs per index, so any cost change has to be made in both.
        If Idioma = 1 Then 'auxiliar 0 cuando cambio
            Select Case seleccion
                Case 0
                    ayuda_def.Text = "El Lanzamisiles es un sistema de defensa barato y sencillo. El lanzamisiles no requiere de una investigación especial, ya que es solo una forma más avanzada de las armas balísticas convencionales. Es conveniente usar los lanzamisiles contra escuadrones pequeños debido a su bajo coste de producción, pero este sistema de defensa va perdiendo importancia con el paso del tiempo. Posteriormente solo son utilizados como blancos para proteger sistemas de defensa más avanzados"
                    ' A cost of "0" here makes that product 0 in calcular4 whatever the quantity
                    ' is.
                    meta3.Text = "2000"
                    crista3.Text = "0"
                    deuteri3.Text = "0"
                Case 1
                    ayuda_def.Text = "Para compensar el creciente desarrollo en los avances de la tecnología en naves espaciales, los científicos se vieron obligados a crear nuevo sistema de defensa capaz de competir con naves y escuadrones más fuertes y mejor equipados. De esta manera surge el láser pequeño, que al disparar un rayo concentrado de photones causa más daño que las armas balísticas convencionales. Este sistema de defensa tiene un mejor blindaje que los anteriores, para poder resistir el ataque de las naves modernas. Para evitar altos costos de producción no se mejoro la estructura física de estos. El láser pequeño es el sistema de defensa eficaz mas barato que existe, por lo cual es comun su uso aun en civilizaciones avanzadas"
                    meta3.Text = "1500"
                    crista3.Text = "500"
                    deuteri3.Text = "0"
                Case 2
                    ayuda_def.Text = "La versión mas avanzada del láser pequeño, tienen el mismo diseño que el láser pequeño pero su estructura física fue mejorada al utilizar nuevos materiales. El blindaje es mas resistente y al mismo tiempo se mejoraron el sistema de energía y precisión, permitiendo que el láser grande sea capaz de concentrar mas energía en un blanco"
                    meta3.Text = "6000"
                    crista3.Text = "2000"
                    deuteri3.Text = "0"
                Case 3
                    ayuda_def.Text = "Las armas de proyectiles se consideran anticuadas junto a los avances de la tecnología nuclear, el desarrollo de la tecnología hiperespacial y la tecnología de blindaje. La tecnología que alguna vez hizo obsoleta las armas de proyectiles es la misma que permite que estas vuelvan a recobrar gran importancia: la tecnología de energía. El principio utilizado data de los siglos XX y XXI: el acelerador de partículas. El cañón de gauss es solamente la versión grande de esta construcción. Los proyectiles con un peso de varias toneladas son acelerados electromagéticamente utilizando gran cantidad de electricidad. Estos proyectiles obtienen tales velocidades que las partículas de polvo en el aire circundante se queman y la repulsión del disparo hace temblar la tierra. Aún el blindaje y la tecnología de defensa más avanzados resisten con dificultad el impacto de estos proyectiles y frecuentemente son atravezados completamente"
                    meta3.Text = "20000"
                    crista3.Text = "15000"
                    deuteri3.Text = "2000"
                Case 4
                    ayuda_def.Text = "En el siglo XXI existía una tecnología conocida como EMP o impulso electromagnético. El EMP tiene la capacidad de inducir corriente extra a los circuitos eléctricos, lo que ocasiona varias fallas de funcionamiento y la destrución de los circuitos mas sensibles. En esos días el EMP se utilizaba en contra de bases de lanzamiento de misiles, de bombas y de armas nucleares. El gran potencial del EMP es que ya no es necesario destruir un objetivo, sino que basta con incapacitar sus sistamas de navegación y combate para que nada se interponga en el camino a la victoria. Actualmente el arma de EMP mas avanzada es el cañon iónico, el cual dispara una carga de iones (partículas con carga eléctrica) a su objetivo y desestabiliza los sistemas de protección y la electrónica de estos (siempre y cuando no esten muy bien aislados). A menudo esto ocaciona la destrucción total de estos"
                    meta3.Text = "2000"
                    crista3.Text = "6000"
                    deuteri3.Text = "0"
                Case 5
                    ayuda_def.Text = "Cuando la tecnología láser era practicamente perfecta y la tecnología iónica se encontraba en su etapa final era inimaginable crear algun tipo de arma mas efectiva que las existentes. Pero todo esto cambió una vez que los científicos decidieron combinar ambas tecnologías. Con el láser se calientan partículas (principalmente deuterio) a temperaturas extremas (hasta millones de grados centígrados), y con el rayo iónico se induce mayor corriente eléctrica y se aceleran las partículas. De esta forma se puede producir un proyectil letal al calentar, ionisar y acelerar una carga de partículas bajo presión"
                    ' For index 5 all three unit costs are large. A quantity of 50000 gives 50000
                    ' × 50000 = 2,500,000,000, which overflows Integer in calcular4.
                    meta3.Text = "50000"
                    crista3.Text = "50000"
                    deuteri3.Text = "30000"
                Case 6
                    ayuda_def.Text = "Antes de que los generadores de campos de fuerza llegaran a ser lo suficientemente pequeños para ser integrados en las naves espaciales, ya existían generadores enormes en la superficie de planetas que cubren el planeta entero con un campo de fuerza que puede absorber inmensas cantidades de energía antes de ser destruido. Los escuadrones de combate pequeñas siempre fracasan al tratar de destruir esta cúpula de protección. Los avances en la tecnología permiten hacer que la cúpula sea mas resistente, y posteriormente es posible construir una cúpula grande de protecciónestas la cual es todavia más resistente"
                    meta3.Text = "10000"
                    crista3.Text = "10000"
                    deuteri3.Text = "0"
                Case 7
                    ayuda_def.Text = "La cúpula grande de protección es la versión mas avanzada de la cúpula pequeña de protección. Su construcción se basa en los mismos conocimientos tecnológicos de la cúpula más pequeña, pero es capaz de absorber aún más energía para detener los ataques enemigos. Solamente es posible construir una cúpula grande de protección en cada planeta."
                    meta3.Text = "50000"
                    crista3.Text = "50000"
                    deuteri3.Text = "0"
                Case 8
                    ayuda_def.Text = "Los misiles de intercepción destruyen los misiles interplanetarios. Cada misíl de intercepción destruye un misíl interplanetario"
                    meta3.Text = "8000"
                    crista3.Text = "0"
                    deuteri3.Text = "2000"
                Case 9
                    ayuda_def.Text = "Los misiles interplanetarios destruyen los sistemas de defensa del enemigo. Los sistemas de defensa destruidos por misiles interplanetarios no pueden ser reparados"
                    meta3.Text = "12500"
                    crista3.Text = "2500"
                    deuteri3.Text = "10000"
            End Select
        Else
            ' Case numbers are positions in ListBox3, so these English texts and costs stay
            ' correct only while the list keeps the same item order as the Spanish branch.
            Select Case seleccion
                Case 0
                    ayuda_def.Text = "The missile launcher is a simple but priceless defence system. It becomes quite effective in numbers and can be built without specific research because it is a simple ballistic weapon. The low production cost make it suitable against small fleets, but continues to loose impact once bigger defence systems become available. In later developments it gets used only as butts, combatwise."
                    meta3.Text = "2000"
                    crista3.Text = "0"
                    deuteri3.Text = "0"
                Case 1
                    ayuda_def.Text = "To keep pace with the ever increasing speed of development in terms of spacecraft technology, scientists had to come up with a new kind of defence system able to deal with stronger and better equipped ships and fleets. Soon, the small laser unit was born, which was able to fire a highly concentrated laser beam upon the target and generated much higher damage than the impact of ballistic missiles.On the other side, the cannons shielding has been improved to deal with the higher firepower of modern ships. Because a low price of the unit was an essential design goal, the base structure has not been improved compared to the missile launcher."
                    meta3.Text = "1500"
                    crista3.Text = "500"
                    deuteri3.Text = "0"
                Case 2
                    ayuda_def.Text = "The heavy laser is a straight evolution of the small laser system, in that the structural integrity has been increased and new materials have been adopted. This way the hull plating could be improved and with the new energy- and computer systems on board, much more energy is fired upon a target than using a small laser unit."
                    meta3.Text = "6000"
                    crista3.Text = "2000"
                    deuteri3.Text = "0"
                Case 3
                    ayuda_def.Text = "Projectile weapons were considered outdated given the modern nuclear fusion technology, new energy sources, the discovery of the hyper-space technology and further improved alloy technology. Yet it was the same energy technology that once took its place, that now is calling it back in order to move on to the next century: The underlying principle is long known and dates back to the 20th and 21st Centuries: the particle accelerator. A gauss cannon actually is nothing more but a massively oversized particle accelerator where projectiles with a weight of several tons get accelerated using huge electromagnetic coils. The exit speed of those huge particles is so big to burn the dust in the surrounding air and the repulsion from the shot shakes the ground."
                    meta3.Text = "20000"
                    crista3.Text = "15000"
                    deuteri3.Text = "2000"
                Case 4
                    ayuda_def.Text = "In the 21st century there was a technology referred to as EMP standing for electromagnetic impulse. Such an energy impulse mainly proves dangerous to systems that use electric power or are sensible to it. Back in those days, such weapons were carried in bombs or rocket missiles, but with the continued development in the area of EMP, it is nowadays possible to mound such units onto simple cannons. The ion cannon so far is the best equipped of such weapons. The focused ion beam destroys any unshielded electrical systems in the target and destabilizes the shield circuit of the spacecraft. In combination this often means total destruction despite the fact living being do not directly get harmed. "
                    meta3.Text = "2000"
                    crista3.Text = "6000"
                    deuteri3.Text = "0"
                Case 5
                    ayuda_def.Text = "The laser technology almost has been brought to perfection, the ion technology seemed to be maxed out and in general there was no vision as to how an improvement to existing weapon systems could be achieved. But this would change once the idea was born to bring those two technologies together. While laser is used to heat up deuterium particles to millions of degrees, ion technology then charges these heated particles electrically and electromagnetic knowledge was used to contain this dangerous plasma. The blueish plasma bolt looks very nice when its on its way to the target, but from the view of a spaceships crew, this friendly looking plasma sphere means deadly destruction. Plasma weaponry is said to be one of the most dangerous threats, yet it also has its price."
                    meta3.Text = "50000"
                    crista3.Text = "50000"
                    deuteri3.Text = "30000"
                Case 6
                    ayuda_def.Text = "Long before shield generators became integrated and portable, there were big old generators on the surface of planets. Those were able to span a huge shielding dome around the surface of the entire planet capable of absorbing huge amounts of energy when fired upon. Every now and then a smaller combat convoy is turned down by these shield domes. Using more advanced shield technology, these domes can be further increased, so their ability to absorb energy is even bigger. Only one of each shield domes can be built on a planet of course"
                    meta3.Text = "10000"
                    crista3.Text = "10000"
                    deuteri3.Text = "0"
                Case 7
                    ayuda_def.Text = "This is an advanced version of the shield dome and its main features is the increased capability to absorb energy. Its based on the same technological knowledge than the smaller dome. The generators are less loud when in operation, too."
                    meta3.Text = "50000"
                    crista3.Text = "50000"
                    deuteri3.Text = "0"
                Case 8
                    ayuda_def.Text = "Anti-ballistic Missiles destroy attacking missiles. Each anti-ballistic missile destroys one incoming Interplanetary Missile"
                    meta3.Text = "8000"
                    crista3.Text = "0"
                    deuteri3.Text = "2000"
                Case 9
                    ayuda_def.Text = "Interplanetary missiles destroy enemy defence. Defence destroyed by interplanetary missiles will not be rebuilt"
                    ' The last defined index is 9. Any higher index from extra list items would
                    ' match no Case and keep the previous description and costs.
                    meta3.Text = "12500"
                    crista3.Text = "2500"
                    deuteri3.Text = "10000"
            End Select
        End If
    End Sub

End Class
