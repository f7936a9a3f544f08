' Runs the technology page of the form. Picking an entry in ListBox4 loads a help text and the
' level-1 metal, crystal and deuterium costs into meta7, crista7 and deuteri7, in Spanish when
' Idioma is 1 and in English otherwise. Button47 then branches on the shared flag activado2, which
' the two radio buttons set: 1 runs calc_normal2, and 0 runs calc_avanzado2, which also totals a
' range of levels. The range total walks each level from nivI2 + 1 to niv5, passing the level into
' calcular_niv_mas2 through global2 and reading the per-level costs back from m55, c55 and d55.
' Each level costs the base amount doubled once for every level above 1, and bad input or overflow
' is caught and reported in a message box.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every selection change. It clears the end level and the meta8, crista8 and deuteri8
    ''' boxes first, so figures from the previous technology are not left beside the new base costs.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected. Neither Select block has a Case Else, so
        ' an index outside 0 to 14 leaves the previous help text and base costs in place.
        Dim selec As Integer = ListBox4.SelectedIndex

        ' An Integer assigned to Text is converted implicitly, so the box shows "0".
        niv5.Text = 0
        meta8.Text = 0
        crista8.Text = 0
        deuteri8.Text = 0
        ' The graviton control is hidden on every selection, and only index 10 makes it visible
        ' again.
        graviton.Visible = False

        ' The two Select blocks are indexed by list position, so each case number must match the
        ' order of entries in ListBox4 for the active language. Both blocks handle indexes 0 to 14.
        If Idioma = 1 Then

            Select Case selec
                Case 0
                    ayuda_tech.Text = "La tecnología de espionaje se utiliza principalmente en la investigación y optimización de nuevos sensores. Es posible recolectar mayor cantidad de información de los acontecimientos en el universo mientras más avanzada sea esta tecnología"

                    ' Each entry stores its level-1 cost as text. calcular_niv_mas2 reads these
                    ' with CInt and doubles them per level, so espionage's 200/1000/200 becomes
                    ' 800/4000/800 at level 3.
                    meta7.Text = "200"
                    crista7.Text = "1000"
                    deuteri7.Text = "200"
                Case 1
                    ayuda_tech.Text = "La tecnología de computación se utiliza para aumentar la capacidad de procesamiento de las computadoras disponibles, de esta manera se crean sistemas de cómputo cada vez más eficientes, ya que tanto la velocidad y la capacidad de procesamiento son mejorados. Al aumentar la capacidad de procesamiento de las computadoras es posible dar ordenes a mas escuadrones. Cada nivel en la tecnología de computación agrega 1 escuadrón más al número máximo de escuadrones que se pueden controlar. El éxito de una invasión es mayor al mandar un mayor número de escuadrones al mismo tiempo, ya que es posible obtener mayores recursos del enemigo. La tecnología de computación también es importante para realizar intercambios, ya que es posible mandar una mayor cantidad de naves de negocio al mismo tiempo. Debido a esto es muy importante mejorar la tecnología de computación a lo largo de todo el juego"

                    meta7.Text = "0"
                    crista7.Text = "400"
                    deuteri7.Text = "600"
                Case 2
                    ayuda_tech.Text = "La tecnología militar se utiliza para mejorar los sistemas de armas disponibles. Para ello se le da mayor importancia a la búsqueda de nuevos métodos para abastecer las armas con mas energía y a la vez reducir la pérdida de energía al usar las armas. De esta manera se obtienen armas más eficientes, capaces de causar mayor daño. Cada nivel de la tecnología militar aumenta en 10% el poder del armamento de los escuadrones imperiales. La tecnología militar es muy importante para contar con escuadrones competitivos, capaces de concurrir con cualquier enemigo. Debido a esto es muy importante mejorar la tecnología de armas a lo largo de todo el juego."

                    meta7.Text = "800"
                    crista7.Text = "200"
                    deuteri7.Text = "0"
                Case 3
                    ayuda_tech.Text = "La tecnología de defensa se utiliza para la investicación de nuevos métodos para abastecer los escudos de protección con mas energía para que estos sean más resistentes. Cada nivel de la tecnología de defensa mejora la resistencia del escudo de protección en un 10%"

                    meta7.Text = "200"
                    crista7.Text = "600"
                    deuteri7.Text = "0"
                Case 4
                    ayuda_tech.Text = "La tecnología de energía se utiliza para mejorar los sistemas de conducción y almacenamiento de energía, de esta manera se logra un uso mas eficiente de las fuentes de energía. Es necesario dominar los diferentes tipos de energía para lograr avances en las tecnologías existentes, asi como tambien para crear nuevas tecnologías"

                    meta7.Text = "0"
                    crista7.Text = "800"
                    deuteri7.Text = "400"
                Case 5
                    ayuda_tech.Text = "Con la incorporación de la cuarta y quinta dimensión en el diseño de sistemas de propulsión es posible crear una clase nueva de sistemas de propulsión, los cuales son mucho más potentes pero al mismo tiempo gastan menos combustible que los sistemas de propulsión convencionales"

                    meta7.Text = "0"
                    crista7.Text = "4000"
                    deuteri7.Text = "2000"
                Case 6
                    ayuda_tech.Text = "El propulsor hyperespacial se basa en el principio de la curvatura del espacio-tiempo. De esta manera todo el ambiente inmediato a las naves espaciales que usan este propulsor se comprime, lo cual permite que las naves recorran grandes distancias en poco tiempo. La compresión del espacio alrededor de las naves espaciales será mayor mientras más avanzado sea el propulsor hyperespacial. Cada nivel de propulsor hyperespacial aumenta la velocidad de algunas naves espaciales en un 30%"

                    meta7.Text = "10000"
                    crista7.Text = "20000"
                    deuteri7.Text = "6000"
                Case 7
                    ayuda_tech.Text = "Un láser (dispositivo de amplificación de luz por emisión estimulada de radiación) crea un rayo intenso de luz coherente, el cual posee gran cantidad de energía. El láser tiene varias areas de aplicación, desde sistemas ópticos en computadoras hasta en armas con alto poder de destrucción. El conocimiento de la tecnología láser es fundamental para la investigación de nuevas armas"

                    meta7.Text = "200"
                    crista7.Text = "100"
                    deuteri7.Text = "0"
                Case 8
                    ayuda_tech.Text = "Al acelerar iones se crea un rayo verdaderamente letal, el cual ocasiona daños severos a los objetos con los que hace contacto"

                    meta7.Text = "1000"
                    crista7.Text = "300"
                    deuteri7.Text = "100"
                Case 9
                    ayuda_tech.Text = "Tecnología todavía más avanzada que la tecnología iónica, en vez de acelerar iones se acelera plasma con gran contenido energetico, de esta forma se crea un rayo, el cual ocasiona un daño inmenso a los objetos con los que hace contacto"

                    meta7.Text = "2000"
                    crista7.Text = "4000"
                    deuteri7.Text = "1000"
                Case 10
                    ayuda_tech.Text = "Un gravitón es una partícula que carece de masa y carga eléctrica, la cual es responsable de los efectos de gravedad. Al disparar una carga concentrada de partículas de gravitón se forma un campo de gravedad artificíal. Este campo de gravedad artificíal atrae cualquier masa a su interior, similar a un hoyo negro. Las naves espaciales y lunas enteras pueden ser destruidas de esta manera. Para producir una cantidad suficiente de gravitones se requiere una gran cantidad de energía"

                    meta7.Text = "0"
                    crista7.Text = "0"
                    deuteri7.Text = "0"
                    ' Index 10 has no resource cost, so all three base costs are "0". Button47
                    ' treats that state as "no technology selected", so pressing it after choosing
                    ' this entry shows that message and calculates nothing.
                    graviton.Visible = True
                Case 11
                    ayuda_tech.Text = "El motor de combustión se basa en el principio de repulsión de materia. Las naves espaciales se mueven al expulsar materia incandecente en dirección contraria a su movimiento. EL proceso de combustión de estos motores no es muy eficiente, pero la ventaja de estos motores es que aparte de ser baratos y confiables, casi no requieren de mantenimiento. Las naves espaciales pequeñas utilizan principalmente solo este tipo de motores ya que estos ocupan poco espacio. Cada nivel de motor de combustión aumenta en un 10% la velocidad de las siguientes naves espaciales: Nave de carga pequeña y grande, cazador ligero y las sondas de espionaje. El motor de combustión es uno de los conocimientos básicos más importantes al realizar viajes en el espacio. Es recomendable investigar el motor de combustión en etapas tempranas del juego"

                    meta7.Text = "400"
                    crista7.Text = "0"
                    deuteri7.Text = "600"
                Case 12
                    ayuda_tech.Text = "El motor del impulso se basa en el principio de repulsión de materia. Gran parte de la materia expulsada son deshechos engendrados en la fusion nuclear que se realiza en estas naves. Cada nivel de motor de impulso aumenta en un 20% la velocidad de las siguientes naves espaciales: bombardero, crucero, cazador pesado y Colonizador. Los misiles interplanetarios pueden por cada nivel investigado volar más lejos"

                    meta7.Text = "2000"
                    crista7.Text = "4000"
                    deuteri7.Text = "600"
                Case 13
                    ayuda_tech.Text = "Las aleaciones complicadas son responsables del aumento del blindaje de las naves. Para una aleación que se ha demostrado ser efectiva, la estructura molecular puede ser alterada para manipular el comportamiento en situación de combate y para incorporar los últimos descubrimientos tecnológicos. Cada nivel de mejora de la tecnología de blindaje aumenta la fuerza del casco en un 10% sobre la fuerza base."

                    meta7.Text = "1000"
                    crista7.Text = "0"
                    deuteri7.Text = "0"
                Case 14
                    ayuda_tech.Text = "Los científicos de tus planetas pueden comunicarse entre ellos a través de esta red. Con cada nivel investigado, uno de tus laboratorios de investigación del nivel más alto, será enlazado a la red. Sus niveles se añadirán cuando la red se establezca. Cada laboratorio de investigación enlazado necesita el nivel requerido para la investigación programada para poder unirse a la investigación en red. Los niveles de todos los laboratorios de investigación que tomen parte serán añadidos conjuntamente."

                    ' These are the largest bases in the list. Crystal 400000 still fits in an
                    ' Integer at level 13 (400000 × 4096 = 1,638,400,000). Doubling it again for
                    ' level 14 passes 2,147,483,647 and raises an overflow, which calc_avanzado2
                    ' reports as a value that is too large.
                    meta7.Text = "240000"
                    crista7.Text = "400000"
                    deuteri7.Text = "160000"
            End Select
        Else
            ' The English block uses the same indexes and the same costs as the Spanish block;
            ' only the texts differ. A cost changed in one block must be changed in the other, or
            ' the result would depend on the language.
            Select Case selec
                Case 0
                    ayuda_tech.Text = "Espionage technology is the research into data sensors and intelligence equipment and knowledge that an empire needs in order to protect itself from foreign spy attacks and conduct such ones itself. The more advanced this technology is, the more details can be obtained from foreign empires"
                    meta7.Text = "200"
                    crista7.Text = "1000"
                    deuteri7.Text = "200"

                Case 1
                    ayuda_tech.Text = "Computer technology is used to build ever more powerful data processing and controlling units. Every level increases to processing power and level of parallelism. The more this technology is upgraded, the more fleet slots can be commanded at a time. The more slots an empire has, the more activity can take place to generate more income. Fleet slots are used for military fleets as well as cargo transports or espionage manouvres. It is a good idea to constantly increase research into this area to provide adequate fleet flexibility."
                    meta7.Text = "0"
                    crista7.Text = "400"
                    deuteri7.Text = "600"
                Case 2
                    ayuda_tech.Text = "Weapon technology deals with the further development of existing weapons systems. It is mainly focused on increasing the effective weapon power and efficiency. This way and by increasing the upgrade level of this technology, the same weapon has more power and causes more damage - every level increases the power by 10% of the base weapon power. Because weapon technology is important to stay up to date with your enemies, it is a good idea to continually increase knowledge in this area"
                    meta7.Text = "800"
                    crista7.Text = "200"
                    deuteri7.Text = "0"
                Case 3
                    ayuda_tech.Text = "Shield technology is used to generate a protective particle shield around your structures. Every level of this technology increases the effective shielding by 10% ( based on the base level of a given structure). The upgrade level basically increases the amount of energy such a shield can absorb before it collapses. Shielding devices are not only used in ships but also for planetary defence shield domes"
                    meta7.Text = "200"
                    crista7.Text = "600"
                    deuteri7.Text = "0"
                Case 4
                    ayuda_tech.Text = "Energy technology deals with the knowledge and refinement of energy sources, storage solutions and technologies that provide the most basic thing today: Energy. The better this technology is developed, the more efficient your systems are. Certain upgrade levels are even required in order to be able to research specific other technology that rely in energy knowledge"
                    meta7.Text = "0"
                    crista7.Text = "800"
                    deuteri7.Text = "400"
                Case 5
                    ayuda_tech.Text = "By incorporating the fourth and fifth dimension into the propulsion technology, a new kind of engine system can be made available - one that is more efficient and uses less fuel than conventional ones. In addition, hyperspace technology provides the background for hyperspace travels that are used by large warships as well as Jump Gates. It is a new and complicated sort of technology that requires expensive laboratory equipment and testing facilities"
                    meta7.Text = "0"
                    crista7.Text = "4000"
                    deuteri7.Text = "2000"
                Case 6
                    ayuda_tech.Text = "Through spacetime curvature in the immediate environment of the travelling ship space gets compressed to such a degree that great distances can be accomplished in a short amount of time. The higher the development status of hyperspace engine technology is, the bigger space compressions can be achieved and thus the ships travelling speed is increased by 30% for each level of research into this matter"
                    meta7.Text = "10000"
                    crista7.Text = "20000"
                    deuteri7.Text = "6000"
                Case 7
                    ayuda_tech.Text = "Laser (Light amplification by stimulated emission of radiation) is a highly energetic monochromatic coherent photon beam with excellent focusing abilities. Laser units get used in a wide range of systems: From navigation gyroscopes to optical computers or weapons systems, Laser technology is a fundamental knowledge to every empire"
                    meta7.Text = "200"
                    crista7.Text = "100"
                    deuteri7.Text = "0"
                Case 8
                    ayuda_tech.Text = "Ion weapon technology focuses a beam of accelerated ions onto the target which can create big damage due to their electron-charged nature. Ion beams are superior to laser beams, but demand more research costs. Although quite simple compared to other technologies, ion beams are not widely used on most planets"
                    meta7.Text = "1000"
                    crista7.Text = "300"
                    deuteri7.Text = "100"
                Case 9
                    ayuda_tech.Text = "Plasma weapons are even more dangerous than any other known weapon system, due to the unfriendly nature of plasma. Plasma is one of four states of matter (solid, liquid, gas, plasma) and consists of an equal number of + and - charged gas particles. Plasma can be produced from a gas if enough energy is added to cause the electrically neutral atoms of the gas to split into positively and negatively charged atoms and electrons. Those charged particles then get bundled into bolts 'using' magnetic technology and those bolts can be fired off"
                    meta7.Text = "2000"
                    crista7.Text = "4000"
                    deuteri7.Text = "1000"
                Case 10
                    ayuda_tech.Text = "A graviton is an elementary particle responsible for the effects of gravity. It is its own anti-particle, has zero rest mass and no charge, also ithas a spin of 2. Through the firing off of concentrated graviton particles an artificial gravitational field is generated which power and attractive force not only can destroy ships but also entire moons. In order to produce the necessary amount of graviton particles, the planet has to be able to generate a massive amount of energy"
                    meta7.Text = "0"
                    crista7.Text = "0"
                    deuteri7.Text = "0"
                    graviton.Visible = True
                Case 11
                    ayuda_tech.Text = "Combustion engines belong to the oldest engines around and are based upon repulsion. particles get accelerated and leave the engine by generating a repulsive force that moves the ship in the opposite direction. The efficiency of these combustion engines is low, but they are cheap to manufacture and have proven to be reliable. Their size is relatively small and they dont require extensive processing power to control operation. Researching into higher levels provides ever faster engines while each level yields in an additional 10% of effective travel speed based on the base speed"
                    meta7.Text = "400"
                    crista7.Text = "0"
                    deuteri7.Text = "600"
                Case 12
                    ayuda_tech.Text = "The impulse engine system relies on the principle of particle repulsion. The repulsed matter thereby actually is waste generated by the fusion reactor used to generate the necessary energy for this kind of propulsion engine. Impulse engines are a further development to simple combustion engines and increase the efficiency and lower the fuel consumption relative to the speed"
                    meta7.Text = "2000"
                    crista7.Text = "4000"
                    deuteri7.Text = "600"
                Case 13
                    ayuda_tech.Text = "Special alloys make ship hulls stronger. Once an alloy has proved itself, its molecular structure can be changed to improve how it behaves in combat and to take in the latest discoveries. Every level of armour technology raises hull strength by 10% of its base value."
                    meta7.Text = "1000"
                    crista7.Text = "0"
                    deuteri7.Text = "0"
                Case 14
                    ayuda_tech.Text = "This network lets the scientists of your planets work together. Every level researched links one more of your highest research labs to the network, and the levels of all linked labs are added up. A lab takes part in a research only if it has the level that research requires."
                    meta7.Text = "240000"
                    crista7.Text = "400000"
                    deuteri7.Text = "160000"
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Checks that a technology with a cost is loaded, then dispatches to the normal or the
    ''' advanced calculation according to activado2.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        ' All three base costs being exactly "0" is taken as the sign that no usable technology is
        ' chosen. Index 10 matches this as well.
        If meta7.Text = "0" And crista7.Text = "0" And deuteri7.Text = "0" Then
            If Idioma = 1 Then
                MsgBox("Debes seleccionar una Tecnología", vbExclamation + vbOKOnly, "Atención")
            Else
                MsgBox("You must selected a Technology", vbExclamation + vbOKOnly, "Atention")
            End If
            Exit Sub
        End If

        ' RadioButton4 sets activado2 to 1 and RadioButton3 sets it to 0. Any value other than 1
        ' takes the advanced path.
        If activado2 = 1 Then
            calc_normal2()
        Else
            calc_avanzado2()
        End If

    End Sub

    ''' <summary>
    ''' Advanced path: both level boxes must be non-empty. Then calcular2 and the range total run
    ''' inside one Try, so a failure in either gives the same message.
    ''' </summary>
    Sub calc_avanzado2()
        ' Only empty text is rejected here. Text that is not a number passes this check, fails
        ' later in CInt, and lands in the Catch below.
        If nivI2.Text = "" Or niv5.Text = "" Then
            If Idioma = 1 Then
                MsgBox("Debes introducir el nivel INICIAL y el nivel FINAL de la tecnología seleccionada", vbExclamation + vbOKOnly, "Atención")
            Else
                MsgBox("You must introduce the START level and the END level ", vbExclamation + vbOKOnly, "Atention")
            End If
            Exit Sub
        End If

        ' calcular2 runs first. If it throws, calcular_total2 is skipped and the range total is
        ' not computed.
        Try
            calcular2()
            calcular_total2()
        Catch ex As Exception
            If Idioma = 1 Then
                MsgBox("Debes introducir un dato válido" + vbLf + "No puedes introducir valores NO numéricos" + vbLf + "ni tampoco valores demasiado grandes", vbExclamation + vbOKOnly, "Atención")
            Else
                MsgBox("You must introduce a valid value" + vbLf + "The value must be numerical" + vbLf + "and it can`t be so long", vbExclamation + vbOKOnly, "Atention")
            End If
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Adds up the cost of every level above the start level, up to and including the end level.
    ''' Example with espionage, start 0 and end 3: levels 1, 2 and 3 give metal 200+400+800 = 1400,
    ''' crystal 1000+2000+4000 = 7000 and deuterium 1400.
    ''' </summary>
    Sub calcular_total2()
        ' pro1, pro2 and pro3 are locals that start at 0, so each call builds fresh totals.
        ' Because they are Integer, a sum above 2,147,483,647 raises an overflow.
        Dim pro1, pro2, pro3, contador, final As Integer
        ' Text that is not a number makes CInt throw. The exception reaches the Catch in
        ' calc_avanzado2.
        Dim inicial As Integer = CInt(nivI2.Text)
        final = CInt(niv5.Text)
        ' When the end level is not above the start level, the loop body never runs and the totals
        ' show 0.
        metaF2.Text = 0
        cristaF2.Text = 0
        deuteriF2.Text = 0
        ' The start level itself is excluded, because it is already owned, while the end level is
        ' included. When the end level is not above the start, no level is added.
        For contador = inicial + 1 To final
            ' calcular_niv_mas2 takes no parameters and reads the level from the shared field
            ' global2, so global2 must be set before each call.
            global2 = contador
            calcular_niv_mas2()
            ' m55, c55 and d55 were just written by calcular_niv_mas2 for this level, so they must
            ' be read before the next iteration overwrites them.
            pro1 = pro1 + m55
            pro2 = pro2 + c55
            pro3 = pro3 + d55
            ' The boxes are updated inside the loop. If a later level overflows, they keep the
            ' sums of the levels already added.
            metaF2.Text = pro1
            cristaF2.Text = pro2
            deuteriF2.Text = pro3
        Next
    End Sub

    ''' <summary>
    ''' Works out the cost of the single level held in global2 as base × 2^(level − 1) for each
    ''' resource. Example with laser 200/100/0 at level 4: the loop doubles three times, giving
    ''' 1600/800/0.
    ''' </summary>
    Sub calcular_niv_mas2()
        Dim metalg, cristalg, deuteriog, contador As Integer
        ' The base costs are read from the boxes on every call, so a ListBox4 selection must
        ' already have loaded them.
        metalg = CInt(meta7.Text)
        cristalg = CInt(crista7.Text)
        deuteriog = CInt(deuteri7.Text)
        ' For level 1 the range 1 To 0 is empty, so the base cost is returned unchanged. Levels 0
        ' and below also skip the loop.
        For contador = 1 To global2 - 1
            metalg = metalg * 2
            cristalg = cristalg * 2
            deuteriog = deuteriog * 2
        Next
        m55 = metalg
        c55 = cristalg
        d55 = deuteriog
        ' Level 0 is forced to a cost of zero, because the loop alone would return the base cost
        ' for it. A negative level is not caught here and returns the base cost.
        If global2 = 0 Then
            m55 = 0
            c55 = 0
            d55 = 0
        End If
    End Sub

    ''' <summary>
    ''' Normal path: only calcular2 runs, with no empty-box check and no range total. Any exception
    ''' from it shows the same invalid-value message as the advanced path.
    ''' </summary>
    Sub calc_normal2()
        Try
            calcular2()
        Catch ex As Exception
            If Idioma = 1 Then
                MsgBox("Debes introducir un dato válido" + vbLf + "No puedes introducir valores NO numéricos" + vbLf + "ni tampoco valores demasiado grandes", vbExclamation + vbOKOnly, "Atención")
            Else
                MsgBox("You must introduce a valid value" + vbLf + "The value must be numerical" + vbLf + "and it can`t be so long", vbExclamation + vbOKOnly, "Atention")
            End If
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Resets the level inputs and every result box to 0. The base costs and the ListBox4 selection
    ''' are kept, so the same technology can be calculated again. In normal mode this also replaces
    ''' the "NaN" shown in nivI2 with 0.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        niv5.Text = 0
        nivI2.Text = 0
        meta8.Text = 0
        crista8.Text = 0
        deuteri8.Text = 0
        metaF2.Text = 0
        cristaF2.Text = 0
        deuteriF2.Text = 0
    End Sub

    ''' <summary>
    ''' Switches to normal mode. CheckedChanged fires both when this button is checked and when it
    ''' is cleared, and Checked is not tested, so this code also runs when the other radio button is
    ''' chosen.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        nivI2.Text = 0
        niv5.Text = 0
        meta8.Text = 0
        crista8.Text = 0
        deuteri8.Text = 0
        metaF2.Text = 0
        cristaF2.Text = 0
        deuteriF2.Text = 0

        ' With activado2 at 1, Button47 calls calc_normal2, which never runs the range total.
        activado2 = 1
        ' Replaces the 0 set above. The start level is shown as "NaN" and locked, since
        ' calcular_total2, the method that parses nivI2 with CInt, is not run in this mode.
        nivI2.Text = "NaN"
        nivI2.ReadOnly = True
        metaF2.ReadOnly = True
        cristaF2.ReadOnly = True
        deuteriF2.ReadOnly = True
        ' Silver marks the locked boxes. RadioButton3 turns them back to LightYellow and makes
        ' them editable.
        nivI2.BackColor = Color.Silver
        metaF2.BackColor = Color.Silver
        cristaF2.BackColor = Color.Silver
        deuteriF2.BackColor = Color.Silver



    End Sub

    ''' <summary>
    ''' Switches to advanced mode and reverses each setting made by RadioButton4. Like that handler,
    ''' it runs on both checking and clearing.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        nivI2.Text = 0
        niv5.Text = 0
        meta8.Text = 0
        crista8.Text = 0
        deuteri8.Text = 0
        metaF2.Text = 0
        cristaF2.Text = 0
        deuteriF2.Text = 0

        ' With activado2 at 0, Button47 calls calc_avanzado2, which also totals the range of
        ' levels.
        activado2 = 0
        ' Puts back a numeric start level in place of "NaN", which CInt in calcular_total2 could
        ' not convert.
        nivI2.Text = "0"
        nivI2.ReadOnly = False
        metaF2.ReadOnly = False
        cristaF2.ReadOnly = False
        deuteriF2.ReadOnly = False
        nivI2.BackColor = Color.LightYellow
        metaF2.BackColor = Color.LightYellow
        cristaF2.BackColor = Color.LightYellow
        deuteriF2.BackColor = Color.LightYellow
    End Sub
End Class
