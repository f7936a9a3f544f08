Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(17, 36)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(312, 11)
        Me.Label151.TabIndex = 102
        Me.Label151.Text = "Selección de color"
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.Firebrick
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label150.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label150.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label150.Location = New System.Drawing.Point(0, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(426, 20)
        Me.Label150.TabIndex = 101
        Me.Label150.Text = "Opciones"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.Black
        Me.Label149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label149.Location = New System.Drawing.Point(39, 71)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(20, 20)
        Me.Label149.TabIndex = 100
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.Red
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label167.Location = New System.Drawing.Point(39, 94)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(20, 20)
        Me.Label167.TabIndex = 100
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label169.Location = New System.Drawing.Point(61, 94)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(20, 20)
        Me.Label169.TabIndex = 103
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.Blue
        Me.Label176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label176.Location = New System.Drawing.Point(149, 94)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(20, 20)
        Me.Label176.TabIndex = 107
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label177.Location = New System.Drawing.Point(127, 94)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(20, 20)
        Me.Label177.TabIndex = 106
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.Yellow
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label180.Location = New System.Drawing.Point(83, 94)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(20, 20)
        Me.Label180.TabIndex = 104
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Lime
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label181.Location = New System.Drawing.Point(105, 94)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(20, 20)
        Me.Label181.TabIndex = 105
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label199.Location = New System.Drawing.Point(17, 158)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(312, 21)
        Me.Label199.TabIndex = 102
        Me.Label199.Text = "Imágen"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Silver
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button15.Location = New System.Drawing.Point(354, 187)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(35, 21)
        Me.Button15.TabIndex = 95
        Me.Button15.Text = "OK"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.LightGray
        Me.TextBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(45, 84)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox13.Size = New System.Drawing.Size(508, 124)
        Me.TextBox13.TabIndex = 96
        Me.TextBox13.Text = ""
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label77.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label77.Location = New System.Drawing.Point(21, 17)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(312, 16)
        Me.Label77.TabIndex = 97
        Me.Label77.Text = "Editor de Alianzas:"
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label146.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Green
        Me.Label146.Location = New System.Drawing.Point(41, 59)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(312, 24)
        Me.Label146.TabIndex = 98
        Me.Label146.Text = "Texto Externo:"
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label147.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Green
        Me.Label147.Location = New System.Drawing.Point(41, 214)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(312, 24)
        Me.Label147.TabIndex = 98
        Me.Label147.Text = "Texto Interno:"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.LightGray
        Me.TextBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(46, 241)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox14.Size = New System.Drawing.Size(508, 124)
        Me.TextBox14.TabIndex = 97
        Me.TextBox14.Text = ""
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label148.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Green
        Me.Label148.Location = New System.Drawing.Point(39, 374)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(312, 24)
        Me.Label148.TabIndex = 98
        Me.Label148.Text = "Texto de Solicitud:"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.LightGray
        Me.TextBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(46, 403)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox15.Size = New System.Drawing.Size(508, 124)
        Me.TextBox15.TabIndex = 98
        Me.TextBox15.Text = ""
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Green
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button18.Location = New System.Drawing.Point(571, 477)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(425, 21)
        Me.Button18.TabIndex = 102
        Me.Button18.Text = "Cargar plantilla"
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Firebrick
        Me.Button61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button61.Location = New System.Drawing.Point(571, 505)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(425, 21)
        Me.Button61.TabIndex = 102
        Me.Button61.Text = "Borrar todo"
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Button62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button62.Location = New System.Drawing.Point(571, 449)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(207, 21)
        Me.Button62.TabIndex = 102
        Me.Button62.Text = "Guardar alianza"
        '
        'help
        '
        Me.help.BackColor = System.Drawing.Color.WhiteSmoke
        Me.help.Controls.Add(Me.Label112)
        Me.help.Controls.Add(Me.Label111)
        Me.help.Controls.Add(Me.Label110)
        Me.help.Controls.Add(Me.mensaje)
        Me.help.Controls.Add(Me.Label109)
        Me.help.Controls.Add(Me.ListBox5)
        Me.help.Controls.Add(Me.Label136)
        Me.help.Controls.Add(Me.Label137)
        Me.help.Controls.Add(Me.ListBox6)
        Me.help.Location = New System.Drawing.Point(4, 25)
        Me.help.Name = "help"
        Me.help.Size = New System.Drawing.Size(1016, 580)
        Me.help.TabIndex = 9
        Me.help.Text = "Ayuda"
        Me.help.Visible = False
        '
        'Label112
        '
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label112.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label112.Location = New System.Drawing.Point(32, 400)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(168, 24)
        Me.Label112.TabIndex = 101
        Me.Label112.Text = "Visitar página de AYUDA"
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(16, 344)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(208, 48)
        Me.Label111.TabIndex = 100
        Me.Label111.Text = "Toda la información de esta sección ha sido obtenida de la página de AYUDA de OGAM" & _
        "E"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label110.Location = New System.Drawing.Point(16, 320)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(144, 16)
        Me.Label110.TabIndex = 99
        Me.Label110.Text = "Info:"
        '
        'mensaje
        '
        Me.mensaje.BackColor = System.Drawing.SystemColors.Info
        Me.mensaje.Location = New System.Drawing.Point(232, 40)
        Me.mensaje.Name = "mensaje"
        Me.mensaje.ReadOnly = True
        Me.mensaje.Size = New System.Drawing.Size(760, 528)
        Me.mensaje.TabIndex = 98
        Me.mensaje.Text = ""
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label109.Location = New System.Drawing.Point(16, 16)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(144, 16)
        Me.Label109.TabIndex = 97
        Me.Label109.Text = "Temas disponibles"
        '
        'ListBox5
        '
        Me.ListBox5.BackColor = System.Drawing.SystemColors.Info
        Me.ListBox5.ItemHeight = 16
        Me.ListBox5.Items.AddRange(New Object() {"Historia", "Primeros pasos", "Defensas", "Flotas y Combates"})
        Me.ListBox5.Location = New System.Drawing.Point(16, 40)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(200, 68)
        Me.ListBox5.TabIndex = 96
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label136.Location = New System.Drawing.Point(232, 16)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(144, 16)
        Me.Label136.TabIndex = 97
        Me.Label136.Text = "Información:"
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label137.Location = New System.Drawing.Point(16, 120)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(144, 16)
        Me.Label137.TabIndex = 97
        Me.Label137.Text = "SubTemas"
        '
        'ListBox6
        '
        Me.ListBox6.BackColor = System.Drawing.SystemColors.Info
        Me.ListBox6.ItemHeight = 16
        Me.ListBox6.Location = New System.Drawing.Point(16, 144)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(200, 164)
        Me.ListBox6.TabIndex = 96
        '
        'OGAMETAB
        '
        Me.OGAMETAB.Controls.Add(Me.tabpage1)
        Me.OGAMETAB.Controls.Add(Me.TabPage2)
        Me.OGAMETAB.Controls.Add(Me.TabPage3)
        Me.OGAMETAB.Controls.Add(Me.TabPage4)
        Me.OGAMETAB.Controls.Add(Me.TabPage5)
        Me.OGAMETAB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OGAMETAB.Location = New System.Drawing.Point(0, 0)
        Me.OGAMETAB.Name = "OGAMETAB"
        Me.OGAMETAB.SelectedIndex = 0
        Me.OGAMETAB.Size = New System.Drawing.Size(1024, 609)
        Me.OGAMETAB.TabIndex = 56
        Me.OGAMETAB.Visible = False
        '
        'tabpage1
        '
        Me.tabpage1.Controls.Add(Me.web_ogame1)
        Me.tabpage1.Location = New System.Drawing.Point(4, 25)
        Me.tabpage1.Name = "tabpage1"
        Me.tabpage1.Size = New System.Drawing.Size(1016, 580)
        Me.tabpage1.TabIndex = 0
        Me.tabpage1.Text = "Cuenta 1"
        '
        'web_ogame1
        '
        Me.web_ogame1.ContainingControl = Me
        Me.web_ogame1.Enabled = True
        Me.web_ogame1.Location = New System.Drawing.Point(0, 0)
        Me.web_ogame1.OcxState = CType(resources.GetObject("web_ogame1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.web_ogame1.Size = New System.Drawing.Size(496, 243)
        Me.web_ogame1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.web_ogame2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1016, 583)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Cuenta 2"
        '
        'web_ogame2
        '
        Me.web_ogame2.ContainingControl = Me
        Me.web_ogame2.Enabled = True
        Me.web_ogame2.Location = New System.Drawing.Point(16, 24)
        Me.web_ogame2.OcxState = CType(resources.GetObject("web_ogame2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.web_ogame2.Size = New System.Drawing.Size(496, 243)
        Me.web_ogame2.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.web_ogame3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1016, 583)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Cuenta 3"
        '
        'web_ogame3
        '
        Me.web_ogame3.ContainingControl = Me
        Me.web_ogame3.Enabled = True
        Me.web_ogame3.Location = New System.Drawing.Point(255, 160)
        Me.web_ogame3.OcxState = CType(resources.GetObject("web_ogame3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.web_ogame3.Size = New System.Drawing.Size(496, 243)
        Me.web_ogame3.TabIndex = 1
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.web_ogame4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1016, 583)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Cuenta 4"
        '
        'web_ogame4
        '
        Me.web_ogame4.ContainingControl = Me
        Me.web_ogame4.Enabled = True
        Me.web_ogame4.Location = New System.Drawing.Point(255, 160)
        Me.web_ogame4.OcxState = CType(resources.GetObject("web_ogame4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.web_ogame4.Size = New System.Drawing.Size(496, 243)
        Me.web_ogame4.TabIndex = 1
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.web_ogame5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1016, 583)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "cuenta 5"
        '
        'web_ogame5
        '
        Me.web_ogame5.ContainingControl = Me
        Me.web_ogame5.Enabled = True
        Me.web_ogame5.Location = New System.Drawing.Point(72, 80)
        Me.web_ogame5.OcxState = CType(resources.GetObject("web_ogame5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.web_ogame5.Size = New System.Drawing.Size(496, 243)
        Me.web_ogame5.TabIndex = 1
        '
        'navegacion
        '
        Me.navegacion.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.navegacion.Controls.Add(Me.Button8)
        Me.navegacion.Controls.Add(Me.Button22)
        Me.navegacion.Controls.Add(Me.url)
        Me.navegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.navegacion.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.navegacion.Location = New System.Drawing.Point(0, 665)
        Me.navegacion.Name = "navegacion"
        Me.navegacion.Size = New System.Drawing.Size(1024, 40)
        Me.navegacion.TabIndex = 8
        Me.navegacion.Visible = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button8.Location = New System.Drawing.Point(955, 10)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(59, 24)
        Me.Button8.TabIndex = 21
        Me.Button8.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.Button8, "Cargar página de inicio")
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button22.Location = New System.Drawing.Point(922, 10)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(28, 24)
        Me.Button22.TabIndex = 20
        Me.Button22.Text = "Ir"
        '
        'url
        '
        Me.url.BackColor = System.Drawing.SystemColors.Info
        Me.url.Location = New System.Drawing.Point(8, 10)
        Me.url.MaxLength = 1000
        Me.url.Name = "url"
        Me.url.Size = New System.Drawing.Size(907, 22)
        Me.url.TabIndex = 19
        Me.url.Text = "http://"
        '
        'CheckBox2
        '
        Me.CheckBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.CheckBox2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox2.Location = New System.Drawing.Point(411, 2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(208, 29)
        Me.CheckBox2.TabIndex = 12
        Me.CheckBox2.Text = "Mantener en alto"
        Me.ToolTip1.SetToolTip(Me.CheckBox2, "Mantiene el programa por encima del resto de aplicaciones")
        '
        'Button19
        '
        Me.Button19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button19.Location = New System.Drawing.Point(988, 13)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(28, 27)
        Me.Button19.TabIndex = 17
        Me.Button19.Text = "G"
        Me.ToolTip1.SetToolTip(Me.Button19, "Ventana Grande")
        '
        'Button20
        '
        Me.Button20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button20.Location = New System.Drawing.Point(956, 13)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(28, 27)
        Me.Button20.TabIndex = 16
        Me.Button20.Text = "N"
        Me.ToolTip1.SetToolTip(Me.Button20, "Ventana Normal (1024x768ppp)")
        '
        'AxWebBrowser2
        '
        Me.AxWebBrowser2.Enabled = True
        Me.AxWebBrowser2.Location = New System.Drawing.Point(4, 85)
        Me.AxWebBrowser2.OcxState = CType(resources.GetObject("AxWebBrowser2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser2.Size = New System.Drawing.Size(802, 491)
        Me.AxWebBrowser2.TabIndex = 46
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.fecha)
        Me.Panel1.Controls.Add(Me.hor)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.actualizar)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.seg)
        Me.Panel1.Controls.Add(Me.min)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Button63)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 56)
        Me.Panel1.TabIndex = 47
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button11.Location = New System.Drawing.Point(924, 13)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(28, 27)
        Me.Button11.TabIndex = 15
        Me.Button11.Text = "M"
        Me.ToolTip1.SetToolTip(Me.Button11, "Minimizar Ventana")
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.CheckBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox1.Location = New System.Drawing.Point(411, 23)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(208, 29)
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.Text = "Barra de Navegacion"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "Muestra / Oculta la barra de navegacióm")
        '
        'actualizar
        '
        Me.actualizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.actualizar.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.actualizar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.actualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.actualizar.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actualizar.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.actualizar.Location = New System.Drawing.Point(852, 13)
        Me.actualizar.Name = "actualizar"
        Me.actualizar.Size = New System.Drawing.Size(28, 27)
        Me.actualizar.TabIndex = 14
        Me.actualizar.Text = "A"
        Me.ToolTip1.SetToolTip(Me.actualizar, "Actualiza la ventana actual, respecto a la dirección predeterminada")
        Me.actualizar.Visible = False
        '
        'Button63
        '
        Me.Button63.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button63.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button63.Location = New System.Drawing.Point(884, 13)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(36, 27)
        Me.Button63.TabIndex = 14
        Me.Button63.Text = "MC"
        Me.ToolTip1.SetToolTip(Me.Button63, "Activar MiniCalc")
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 500
        '
        'AxWebBrowser3
        '
        Me.AxWebBrowser3.Enabled = True
        Me.AxWebBrowser3.Location = New System.Drawing.Point(18, 59)
        Me.AxWebBrowser3.OcxState = CType(resources.GetObject("AxWebBrowser3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser3.Size = New System.Drawing.Size(802, 491)
        Me.AxWebBrowser3.TabIndex = 48
        '
        'AxWebBrowser4
        '
        Me.AxWebBrowser4.Enabled = True
        Me.AxWebBrowser4.Location = New System.Drawing.Point(14, 61)
        Me.AxWebBrowser4.OcxState = CType(resources.GetObject("AxWebBrowser4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser4.Size = New System.Drawing.Size(802, 491)
        Me.AxWebBrowser4.TabIndex = 49
        '
        'aviso_inicial
        '
        Me.aviso_inicial.Interval = 1000
        '
        'Form1
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1024, 756)
        Me.Controls.Add(Me.pcalculator)
        Me.Controls.Add(Me.navegacion)
        Me.Controls.Add(Me.categorias)
        Me.Controls.Add(Me.AxWebBrowser4)
        Me.Controls.Add(Me.AxWebBrowser3)
        Me.Controls.Add(Me.AxWebBrowser2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "   OGAME CALCULATOR 2006"
        Me.categorias.ResumeLayout(False)
        Me.pcalculator.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.portada.ResumeLayout(False)
        Me.prod_hora.ResumeLayout(False)
        Me.extras2.ResumeLayout(False)
        Me.extras.ResumeLayout(False)
        Me.satelites.ResumeLayout(False)
        Me.Cos_niv.ResumeLayout(False)
        Me.Cos_niv2.ResumeLayout(False)
        Me.Cos_niv5.ResumeLayout(False)
        Me.Cos_niv3.ResumeLayout(False)
        Me.Cos_niv4.ResumeLayout(False)
        Me.others.ResumeLayout(False)
        Me.alliance.ResumeLayout(False)
        Me.popciones.ResumeLayout(False)
        Me.help.ResumeLayout(False)
        Me.OGAMETAB.ResumeLayout(False)
        Me.tabpage1.ResumeLayout(False)
        CType(Me.web_ogame1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.web_ogame2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.web_ogame3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.web_ogame4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.web_ogame5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navegacion.ResumeLayout(False)
        CType(Me.AxWebBrowser2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.AxWebBrowser3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWebBrowser4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
