Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me.Cos_niv2.Controls.Add(Me.meta2)
		Me.Cos_niv2.Controls.Add(Me.deuteri2)
		Me.Cos_niv2.Controls.Add(Me.crista1)
		Me.Cos_niv2.Controls.Add(Me.meta1)
		Me.Cos_niv2.Controls.Add(Me.deuteri1)
		Me.Cos_niv2.Controls.Add(Me.ayuda_edificios)
		Me.Cos_niv2.Controls.Add(Me.RadioButton1)
		Me.Cos_niv2.Controls.Add(Me.Label100)
		Me.Cos_niv2.Controls.Add(Me.nivI1)
		Me.Cos_niv2.Controls.Add(Me.Label87)
		Me.Cos_niv2.Controls.Add(Me.Label88)
		Me.Cos_niv2.Controls.Add(Me.Label89)
		Me.Cos_niv2.Controls.Add(Me.Label90)
		Me.Cos_niv2.Controls.Add(Me.Button45)
		Me.Cos_niv2.Controls.Add(Me.Label41)
		Me.Cos_niv2.Controls.Add(Me.Label35)
		Me.Cos_niv2.Controls.Add(Me.Label43)
		Me.Cos_niv2.Controls.Add(Me.Label44)
		Me.Cos_niv2.Controls.Add(Me.nivF1)
		Me.Cos_niv2.Controls.Add(Me.Label40)
		Me.Cos_niv2.Controls.Add(Me.Label36)
		Me.Cos_niv2.Controls.Add(Me.Label37)
		Me.Cos_niv2.Controls.Add(Me.ListBox1)
		Me.Cos_niv2.Controls.Add(Me.Label38)
		Me.Cos_niv2.Controls.Add(Me.Label45)
		Me.Cos_niv2.Controls.Add(Me.Button46)
		Me.Cos_niv2.Controls.Add(Me.Label91)
		Me.Cos_niv2.Controls.Add(Me.RadioButton2)
		Me.Cos_niv2.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Cos_niv2.Location = New System.Drawing.Point(4, 25)
		Me.Cos_niv2.Name = "Cos_niv2"
		Me.Cos_niv2.Size = New System.Drawing.Size(1016, 580)
		Me.Cos_niv2.TabIndex = 3
		Me.Cos_niv2.Text = "Edificios"
		Me.Cos_niv2.Visible = False
		'
		'Label124
		'
		Me.Label124.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label124.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label124.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label124.Location = New System.Drawing.Point(16, 16)
		Me.Label124.Name = "Label124"
		Me.Label124.Size = New System.Drawing.Size(184, 24)
		Me.Label124.TabIndex = 92
		Me.Label124.Text = "Lista de Edificios"
		'
		'cristaF1
		'
		Me.cristaF1.BackColor = System.Drawing.SystemColors.Info
		Me.cristaF1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cristaF1.ForeColor = System.Drawing.Color.Black
		Me.cristaF1.Location = New System.Drawing.Point(336, 304)
		Me.cristaF1.Name = "cristaF1"
		Me.cristaF1.ReadOnly = True
		Me.cristaF1.Size = New System.Drawing.Size(232, 21)
		Me.cristaF1.TabIndex = 47
		Me.cristaF1.Text = "0"
		'
		'metaF1
		'
		Me.metaF1.BackColor = System.Drawing.SystemColors.Info
		Me.metaF1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.metaF1.ForeColor = System.Drawing.Color.Black
		Me.metaF1.Location = New System.Drawing.Point(336, 280)
		Me.metaF1.Name = "metaF1"
		Me.metaF1.ReadOnly = True
		Me.metaF1.Size = New System.Drawing.Size(232, 21)
		Me.metaF1.TabIndex = 45
		Me.metaF1.Text = "0"
		'
		'deuteriF1
		'
		Me.deuteriF1.BackColor = System.Drawing.SystemColors.Info
		Me.deuteriF1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.deuteriF1.ForeColor = System.Drawing.Color.Black
		Me.deuteriF1.Location = New System.Drawing.Point(336, 328)
		Me.deuteriF1.Name = "deuteriF1"
		Me.deuteriF1.ReadOnly = True
		Me.deuteriF1.Size = New System.Drawing.Size(232, 21)
		Me.deuteriF1.TabIndex = 46
		Me.deuteriF1.Text = "0"
		'
		'crista2
		'
		Me.crista2.BackColor = System.Drawing.SystemColors.Info
		Me.crista2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.crista2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.crista2.Location = New System.Drawing.Point(336, 200)
		Me.crista2.Name = "crista2"
		Me.crista2.ReadOnly = True
		Me.crista2.Size = New System.Drawing.Size(232, 21)
		Me.crista2.TabIndex = 39
		Me.crista2.Text = "0"
		'
		'meta2
		'
		Me.meta2.BackColor = System.Drawing.SystemColors.Info
		Me.meta2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.meta2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.meta2.Location = New System.Drawing.Point(336, 176)
		Me.meta2.Name = "meta2"
		Me.meta2.ReadOnly = True
		Me.meta2.Size = New System.Drawing.Size(232, 21)
		Me.meta2.TabIndex = 37
		Me.meta2.Text = "0"
		'
		'deuteri2
		'
		Me.deuteri2.BackColor = System.Drawing.SystemColors.Info
		Me.deuteri2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.deuteri2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.deuteri2.Location = New System.Drawing.Point(336, 224)
		Me.deuteri2.Name = "deuteri2"
		Me.deuteri2.ReadOnly = True
		Me.deuteri2.Size = New System.Drawing.Size(232, 21)
		Me.deuteri2.TabIndex = 38
		Me.deuteri2.Text = "0"
		'
		'crista1
		'
		Me.crista1.BackColor = System.Drawing.SystemColors.Info
		Me.crista1.ForeColor = System.Drawing.Color.Black
		Me.crista1.Location = New System.Drawing.Point(120, 304)
		Me.crista1.Name = "crista1"
		Me.crista1.ReadOnly = True
		Me.crista1.Size = New System.Drawing.Size(88, 22)
		Me.crista1.TabIndex = 6
		Me.crista1.Text = "0"
		'
		'meta1
		'
		Me.meta1.BackColor = System.Drawing.SystemColors.Info
		Me.meta1.ForeColor = System.Drawing.Color.Black
		Me.meta1.Location = New System.Drawing.Point(120, 280)
		Me.meta1.Name = "meta1"
		Me.meta1.ReadOnly = True
		Me.meta1.Size = New System.Drawing.Size(88, 22)
		Me.meta1.TabIndex = 5
		Me.meta1.Text = "0"
		'
		'deuteri1
		'
		Me.deuteri1.BackColor = System.Drawing.SystemColors.Info
		Me.deuteri1.ForeColor = System.Drawing.Color.Black
		Me.deuteri1.Location = New System.Drawing.Point(120, 328)
		Me.deuteri1.Name = "deuteri1"
		Me.deuteri1.ReadOnly = True
		Me.deuteri1.Size = New System.Drawing.Size(88, 22)
		Me.deuteri1.TabIndex = 6
		Me.deuteri1.Text = "0"
		'
		'ayuda_edificios
		'
		Me.ayuda_edificios.Location = New System.Drawing.Point(32, 384)
		Me.ayuda_edificios.Multiline = True
		Me.ayuda_edificios.Name = "ayuda_edificios"
		Me.ayuda_edificios.ReadOnly = True
		Me.ayuda_edificios.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.ayuda_edificios.Size = New System.Drawing.Size(720, 184)
		Me.ayuda_edificios.TabIndex = 91
		Me.ayuda_edificios.Text = "Nada seleccionado"
		'
		'RadioButton1
		'
		Me.RadioButton1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.RadioButton1.ForeColor = System.Drawing.Color.DarkBlue
		Me.RadioButton1.Location = New System.Drawing.Point(544, 88)
		Me.RadioButton1.Name = "RadioButton1"
		Me.RadioButton1.Size = New System.Drawing.Size(176, 24)
		Me.RadioButton1.TabIndex = 90
		Me.RadioButton1.Text = "Calculo de Nivel a Nivel"
		'
		'Label100
		'
		Me.Label100.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label100.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label100.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label100.Location = New System.Drawing.Point(16, 360)
		Me.Label100.Name = "Label100"
		Me.Label100.Size = New System.Drawing.Size(160, 16)
		Me.Label100.TabIndex = 88
		Me.Label100.Text = "Información Adicional:"
		'
		'nivI1
		'
		Me.nivI1.BackColor = System.Drawing.Color.LightYellow
		Me.nivI1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.nivI1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.nivI1.Location = New System.Drawing.Point(296, 48)
		Me.nivI1.Name = "nivI1"
		Me.nivI1.Size = New System.Drawing.Size(88, 21)
		Me.nivI1.TabIndex = 35
		Me.nivI1.Text = "0"
		'
		'Label87
		'
		Me.Label87.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label87.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label87.ForeColor = System.Drawing.Color.Firebrick
		Me.Label87.Location = New System.Drawing.Point(248, 280)
		Me.Label87.Name = "Label87"
		Me.Label87.Size = New System.Drawing.Size(136, 16)
		Me.Label87.TabIndex = 50
		Me.Label87.Text = "METAL:"
		'
		'Label88
		'
		Me.Label88.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label88.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label88.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label88.Location = New System.Drawing.Point(232, 256)
		Me.Label88.Name = "Label88"
		Me.Label88.Size = New System.Drawing.Size(320, 16)
		Me.Label88.TabIndex = 48
		Me.Label88.Text = "Coste TOTAL (Desde el nivel INICIAL, al FINAL)"
		'
		'Label89
		'
		Me.Label89.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label89.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label89.ForeColor = System.Drawing.Color.Firebrick
		Me.Label89.Location = New System.Drawing.Point(248, 304)
		Me.Label89.Name = "Label89"
		Me.Label89.Size = New System.Drawing.Size(136, 16)
		Me.Label89.TabIndex = 51
		Me.Label89.Text = "CRISTAL:"
		'
		'Label90
		'
		Me.Label90.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label90.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label90.ForeColor = System.Drawing.Color.Firebrick
		Me.Label90.Location = New System.Drawing.Point(248, 328)
		Me.Label90.Name = "Label90"
		Me.Label90.Size = New System.Drawing.Size(144, 16)
		Me.Label90.TabIndex = 49
		Me.Label90.Text = "DEUTERIO:"
		'
		'Button45
		'
		Me.Button45.BackColor = System.Drawing.Color.Silver
		Me.Button45.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button45.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button45.Location = New System.Drawing.Point(536, 48)
		Me.Button45.Name = "Button45"
		Me.Button45.Size = New System.Drawing.Size(88, 24)
		Me.Button45.TabIndex = 44
		Me.Button45.Text = "Calcular"
		'
		'Label41
		'
		Me.Label41.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label41.ForeColor = System.Drawing.Color.Firebrick
		Me.Label41.Location = New System.Drawing.Point(248, 176)
		Me.Label41.Name = "Label41"
		Me.Label41.Size = New System.Drawing.Size(136, 16)
		Me.Label41.TabIndex = 42
		Me.Label41.Text = "METAL:"
		'
		'Label35
		'
		Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label35.Location = New System.Drawing.Point(232, 152)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(192, 16)
		Me.Label35.TabIndex = 40
		Me.Label35.Text = "Coste del Nivel Final"
		'
		'Label43
		'
		Me.Label43.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label43.ForeColor = System.Drawing.Color.Firebrick
		Me.Label43.Location = New System.Drawing.Point(248, 200)
		Me.Label43.Name = "Label43"
		Me.Label43.Size = New System.Drawing.Size(136, 16)
		Me.Label43.TabIndex = 43
		Me.Label43.Text = "CRISTAL:"
		'
		'Label44
		'
		Me.Label44.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label44.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label44.ForeColor = System.Drawing.Color.Firebrick
		Me.Label44.Location = New System.Drawing.Point(248, 224)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(144, 16)
		Me.Label44.TabIndex = 41
		Me.Label44.Text = "DEUTERIO:"
		'
		'nivF1
		'
		Me.nivF1.BackColor = System.Drawing.SystemColors.Info
		Me.nivF1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.nivF1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.nivF1.Location = New System.Drawing.Point(440, 48)
		Me.nivF1.Name = "nivF1"
		Me.nivF1.Size = New System.Drawing.Size(88, 21)
		Me.nivF1.TabIndex = 35
		Me.nivF1.Text = "0"
		'
		'Label40
		'
		Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label40.ForeColor = System.Drawing.Color.Green
		Me.Label40.Location = New System.Drawing.Point(392, 48)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(56, 40)
		Me.Label40.TabIndex = 36
		Me.Label40.Text = "Nivel Final:"
		'
		'Label36
		'
		Me.Label36.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label36.ForeColor = System.Drawing.Color.Firebrick
		Me.Label36.Location = New System.Drawing.Point(32, 280)
		Me.Label36.Name = "Label36"
		Me.Label36.Size = New System.Drawing.Size(64, 16)
		Me.Label36.TabIndex = 34
		Me.Label36.Text = "METAL:"
		'
		'Label37
		'
		Me.Label37.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label37.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label37.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label37.Location = New System.Drawing.Point(16, 256)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(136, 16)
		Me.Label37.TabIndex = 33
		Me.Label37.Text = "Coste del Nivel 1"
		'
		'ListBox1
		'
		Me.ListBox1.BackColor = System.Drawing.SystemColors.Info
		Me.ListBox1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ListBox1.ItemHeight = 16
		Me.ListBox1.Items.AddRange(New Object() {"Fábrica de Robots", "Fábrica de Nanos", "Hangar", "Contenedor de Metal", "Contenedor de Cristal", "Contenedor de Deuterio", "Laboratorio de Investigación", "Silo Nuclear", "Base Lunar", "Sensor Phalanx", "Salto Cuántico", "Terraformer"})
		Me.ListBox1.Location = New System.Drawing.Point(16, 40)
		Me.ListBox1.Name = "ListBox1"
		Me.ListBox1.Size = New System.Drawing.Size(200, 196)
		Me.ListBox1.TabIndex = 0
		'
		'Label38
		'
		Me.Label38.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label38.ForeColor = System.Drawing.Color.Firebrick
		Me.Label38.Location = New System.Drawing.Point(32, 304)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(64, 16)
		Me.Label38.TabIndex = 34
		Me.Label38.Text = "CRISTAL:"
		'
		'Label45
		'
		Me.Label45.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label45.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label45.ForeColor = System.Drawing.Color.Firebrick
		Me.Label45.Location = New System.Drawing.Point(32, 328)
		Me.Label45.Name = "Label45"
		Me.Label45.Size = New System.Drawing.Size(80, 16)
		Me.Label45.TabIndex = 34
		Me.Label45.Text = "DEUTERIO:"
		'
		'Button46
		'
		Me.Button46.BackColor = System.Drawing.Color.Firebrick
		Me.Button46.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button46.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button46.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Button46.Location = New System.Drawing.Point(632, 48)
		Me.Button46.Name = "Button46"
		Me.Button46.Size = New System.Drawing.Size(80, 24)
		Me.Button46.TabIndex = 44
		Me.Button46.Text = "Reset"
		'
		'Label91
		'
		Me.Label91.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label91.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label91.ForeColor = System.Drawing.Color.Green
		Me.Label91.Location = New System.Drawing.Point(240, 48)
		Me.Label91.Name = "Label91"
		Me.Label91.Size = New System.Drawing.Size(64, 40)
		Me.Label91.TabIndex = 36
		Me.Label91.Text = "Nivel Inicial:"
		'
		'RadioButton2
		'
		Me.RadioButton2.BackColor = System.Drawing.Color.WhiteSmoke
		Me.RadioButton2.Checked = True
		Me.RadioButton2.ForeColor = System.Drawing.Color.DarkBlue
		Me.RadioButton2.Location = New System.Drawing.Point(400, 88)
		Me.RadioButton2.Name = "RadioButton2"
		Me.RadioButton2.Size = New System.Drawing.Size(144, 24)
		Me.RadioButton2.TabIndex = 90
		Me.RadioButton2.TabStop = True
		Me.RadioButton2.Text = "Calculo Normal"
		'
		'Cos_niv5
		'
		Me.Cos_niv5.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Cos_niv5.Controls.Add(Me.graviton)
		Me.Cos_niv5.Controls.Add(Me.cristaF2)
		Me.Cos_niv5.Controls.Add(Me.metaF2)
		Me.Cos_niv5.Controls.Add(Me.deuteriF2)
		Me.Cos_niv5.Controls.Add(Me.crista8)
		Me.Cos_niv5.Controls.Add(Me.meta8)
		Me.Cos_niv5.Controls.Add(Me.deuteri8)
		Me.Cos_niv5.Controls.Add(Me.ListBox4)
		Me.Cos_niv5.Controls.Add(Me.crista7)
		Me.Cos_niv5.Controls.Add(Me.meta7)
		Me.Cos_niv5.Controls.Add(Me.deuteri7)
		Me.Cos_niv5.Controls.Add(Me.RadioButton3)
		Me.Cos_niv5.Controls.Add(Me.RadioButton4)
		Me.Cos_niv5.Controls.Add(Me.ayuda_tech)
		Me.Cos_niv5.Controls.Add(Me.Label67)
		Me.Cos_niv5.Controls.Add(Me.nivI2)
		Me.Cos_niv5.Controls.Add(Me.niv5)
		Me.Cos_niv5.Controls.Add(Me.Label96)
		Me.Cos_niv5.Controls.Add(Me.Label97)
		Me.Cos_niv5.Controls.Add(Me.Label92)
		Me.Cos_niv5.Controls.Add(Me.Label93)
		Me.Cos_niv5.Controls.Add(Me.Label94)
		Me.Cos_niv5.Controls.Add(Me.Label95)
		Me.Cos_niv5.Controls.Add(Me.Button47)
		Me.Cos_niv5.Controls.Add(Me.Label63)
		Me.Cos_niv5.Controls.Add(Me.Label64)
		Me.Cos_niv5.Controls.Add(Me.Label65)
		Me.Cos_niv5.Controls.Add(Me.Label66)
		Me.Cos_niv5.Controls.Add(Me.Button48)
		Me.Cos_niv5.Controls.Add(Me.Label68)
		Me.Cos_niv5.Controls.Add(Me.Label69)
		Me.Cos_niv5.Controls.Add(Me.Label70)
		Me.Cos_niv5.Controls.Add(Me.Label71)
		Me.Cos_niv5.Controls.Add(Me.Label86)
		Me.Cos_niv5.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Cos_niv5.Location = New System.Drawing.Point(4, 25)
		Me.Cos_niv5.Name = "Cos_niv5"
		Me.Cos_niv5.Size = New System.Drawing.Size(1016, 580)
		Me.Cos_niv5.TabIndex = 6
		Me.Cos_niv5.Text = "Tecnologías"
		Me.Cos_niv5.Visible = False
		'
		'graviton
		'
		Me.graviton.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.graviton.ForeColor = System.Drawing.Color.Firebrick
		Me.graviton.Location = New System.Drawing.Point(32, 304)
		Me.graviton.Name = "graviton"
		Me.graviton.Size = New System.Drawing.Size(176, 80)
		Me.graviton.TabIndex = 74
		Me.graviton.Text = "REQUIERE 300000 de Energía"
		Me.graviton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.graviton.Visible = False
		'
		'cristaF2
		'
		Me.cristaF2.BackColor = System.Drawing.SystemColors.Info
		Me.cristaF2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cristaF2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cristaF2.Location = New System.Drawing.Point(336, 328)
		Me.cristaF2.Name = "cristaF2"
		Me.cristaF2.ReadOnly = True
		Me.cristaF2.Size = New System.Drawing.Size(232, 21)
		Me.cristaF2.TabIndex = 77
		Me.cristaF2.Text = "0"
		'
		'metaF2
		'
		Me.metaF2.BackColor = System.Drawing.SystemColors.Info
		Me.metaF2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.metaF2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.metaF2.Location = New System.Drawing.Point(336, 304)
		Me.metaF2.Name = "metaF2"
		Me.metaF2.ReadOnly = True
		Me.metaF2.Size = New System.Drawing.Size(232, 21)
		Me.metaF2.TabIndex = 75
		Me.metaF2.Text = "0"
		'
		'deuteriF2
		'
		Me.deuteriF2.BackColor = System.Drawing.SystemColors.Info
		Me.deuteriF2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.deuteriF2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.deuteriF2.Location = New System.Drawing.Point(336, 352)
		Me.deuteriF2.Name = "deuteriF2"
		Me.deuteriF2.ReadOnly = True
		Me.deuteriF2.Size = New System.Drawing.Size(232, 21)
		Me.deuteriF2.TabIndex = 76
		Me.deuteriF2.Text = "0"
		'
		'crista8
		'
		Me.crista8.BackColor = System.Drawing.SystemColors.Info
		Me.crista8.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.crista8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.crista8.Location = New System.Drawing.Point(336, 216)
		Me.crista8.Name = "crista8"
		Me.crista8.ReadOnly = True
		Me.crista8.Size = New System.Drawing.Size(232, 21)
		Me.crista8.TabIndex = 67
		Me.crista8.Text = "0"
		'
		'meta8
		'
		Me.meta8.BackColor = System.Drawing.SystemColors.Info
		Me.meta8.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.meta8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.meta8.Location = New System.Drawing.Point(336, 192)
		Me.meta8.Name = "meta8"
		Me.meta8.ReadOnly = True
		Me.meta8.Size = New System.Drawing.Size(232, 21)
		Me.meta8.TabIndex = 65
		Me.meta8.Text = "0"
		'
		'deuteri8
		'
		Me.deuteri8.BackColor = System.Drawing.SystemColors.Info
		Me.deuteri8.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.deuteri8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.deuteri8.Location = New System.Drawing.Point(336, 240)
		Me.deuteri8.Name = "deuteri8"
		Me.deuteri8.ReadOnly = True
		Me.deuteri8.Size = New System.Drawing.Size(232, 21)
		Me.deuteri8.TabIndex = 66
		Me.deuteri8.Text = "0"
		'
		'ListBox4
		'
		Me.ListBox4.BackColor = System.Drawing.SystemColors.Info
		Me.ListBox4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ListBox4.ItemHeight = 16
		Me.ListBox4.Items.AddRange(New Object() {"Tecnología espionaje", "Tecnología computación", "Tecnología militar", "Tecnología defensa", "Tecnología energía", "Tecnología hyperespacio", "Propulsor hyperespacial", "Tecnología láser", "Tecnología iónica", "Tecnología de plasma", "Tecnología de gravitón", "Motor de combustión", "Motor de impulso", "Tecnología de Blindaje", "Red de Investigación"})
		Me.ListBox4.Location = New System.Drawing.Point(16, 40)
		Me.ListBox4.Name = "ListBox4"
		Me.ListBox4.Size = New System.Drawing.Size(200, 244)
		Me.ListBox4.TabIndex = 1
		'
		'crista7
		'
		Me.crista7.BackColor = System.Drawing.SystemColors.Info
		Me.crista7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.crista7.Location = New System.Drawing.Point(120, 336)
		Me.crista7.Name = "crista7"
		Me.crista7.ReadOnly = True
		Me.crista7.Size = New System.Drawing.Size(88, 22)
		Me.crista7.TabIndex = 58
		Me.crista7.Text = "0"
		'
		'meta7
		'
		Me.meta7.BackColor = System.Drawing.SystemColors.Info
		Me.meta7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.meta7.Location = New System.Drawing.Point(120, 312)
		Me.meta7.Name = "meta7"
		Me.meta7.ReadOnly = True
		Me.meta7.Size = New System.Drawing.Size(88, 22)
		Me.meta7.TabIndex = 56
		Me.meta7.Text = "0"
		'
		'deuteri7
		'
		Me.deuteri7.BackColor = System.Drawing.SystemColors.Info
		Me.deuteri7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.deuteri7.Location = New System.Drawing.Point(120, 360)
		Me.deuteri7.Name = "deuteri7"
		Me.deuteri7.ReadOnly = True
		Me.deuteri7.Size = New System.Drawing.Size(88, 22)
		Me.deuteri7.TabIndex = 57
		Me.deuteri7.Text = "0"
		'
		'RadioButton3
		'
		Me.RadioButton3.ForeColor = System.Drawing.Color.DarkBlue
		Me.RadioButton3.Location = New System.Drawing.Point(544, 88)
		Me.RadioButton3.Name = "RadioButton3"
		Me.RadioButton3.Size = New System.Drawing.Size(184, 24)
		Me.RadioButton3.TabIndex = 95
		Me.RadioButton3.Text = "Calculo de Nivel a Nivel"
		'
		'RadioButton4
		'
		Me.RadioButton4.Checked = True
		Me.RadioButton4.ForeColor = System.Drawing.Color.DarkBlue
		Me.RadioButton4.Location = New System.Drawing.Point(400, 88)
		Me.RadioButton4.Name = "RadioButton4"
		Me.RadioButton4.Size = New System.Drawing.Size(152, 24)
		Me.RadioButton4.TabIndex = 94
		Me.RadioButton4.TabStop = True
		Me.RadioButton4.Text = "Calculo Normal"
		'
		'ayuda_tech
		'
		Me.ayuda_tech.Location = New System.Drawing.Point(32, 416)
		Me.ayuda_tech.Multiline = True
		Me.ayuda_tech.Name = "ayuda_tech"
		Me.ayuda_tech.ReadOnly = True
		Me.ayuda_tech.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.ayuda_tech.Size = New System.Drawing.Size(704, 152)
		Me.ayuda_tech.TabIndex = 93
		Me.ayuda_tech.Text = "Nada seleccionado"
		'
		'Label67
		'
		Me.Label67.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label67.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label67.Location = New System.Drawing.Point(16, 392)
		Me.Label67.Name = "Label67"
		Me.Label67.Size = New System.Drawing.Size(184, 24)
		Me.Label67.TabIndex = 92
		Me.Label67.Text = "Información Adicional:"
		'
		'nivI2
		'
		Me.nivI2.BackColor = System.Drawing.SystemColors.Info
		Me.nivI2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.nivI2.Location = New System.Drawing.Point(296, 48)
		Me.nivI2.Name = "nivI2"
		Me.nivI2.ReadOnly = True
		Me.nivI2.Size = New System.Drawing.Size(88, 21)
		Me.nivI2.TabIndex = 83
		Me.nivI2.Text = "0"
		'
		'niv5
		'
		Me.niv5.BackColor = System.Drawing.SystemColors.Info
		Me.niv5.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.niv5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.niv5.Location = New System.Drawing.Point(440, 48)
		Me.niv5.Name = "niv5"
		Me.niv5.Size = New System.Drawing.Size(88, 21)
		Me.niv5.TabIndex = 82
		Me.niv5.Text = "0"
		'
		'Label96
		'
		Me.Label96.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label96.ForeColor = System.Drawing.Color.Green
		Me.Label96.Location = New System.Drawing.Point(392, 48)
		Me.Label96.Name = "Label96"
		Me.Label96.Size = New System.Drawing.Size(56, 48)
		Me.Label96.TabIndex = 85
		Me.Label96.Text = "Nivel Final:"
		'
		'Label97
		'
		Me.Label97.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label97.ForeColor = System.Drawing.Color.Green
		Me.Label97.Location = New System.Drawing.Point(240, 48)
		Me.Label97.Name = "Label97"
		Me.Label97.Size = New System.Drawing.Size(56, 48)
		Me.Label97.TabIndex = 84
		Me.Label97.Text = "Nivel Inicial:"
		'
		'Label92
		'
		Me.Label92.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label92.ForeColor = System.Drawing.Color.Firebrick
		Me.Label92.Location = New System.Drawing.Point(248, 304)
		Me.Label92.Name = "Label92"
		Me.Label92.Size = New System.Drawing.Size(120, 16)
		Me.Label92.TabIndex = 80
		Me.Label92.Text = "METAL:"
		'
		'Label93
		'
		Me.Label93.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label93.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label93.Location = New System.Drawing.Point(232, 280)
		Me.Label93.Name = "Label93"
		Me.Label93.Size = New System.Drawing.Size(312, 16)
		Me.Label93.TabIndex = 78
		Me.Label93.Text = "Coste TOTAL (Desde el nivel INICIAL, al FINAL)"
		'
		'Label94
		'
		Me.Label94.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label94.ForeColor = System.Drawing.Color.Firebrick
		Me.Label94.Location = New System.Drawing.Point(248, 328)
		Me.Label94.Name = "Label94"
		Me.Label94.Size = New System.Drawing.Size(120, 16)
		Me.Label94.TabIndex = 81
		Me.Label94.Text = "CRISTAL:"
		'
		'Label95
		'
		Me.Label95.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label95.ForeColor = System.Drawing.Color.Firebrick
		Me.Label95.Location = New System.Drawing.Point(248, 352)
		Me.Label95.Name = "Label95"
		Me.Label95.Size = New System.Drawing.Size(128, 16)
		Me.Label95.TabIndex = 79
		Me.Label95.Text = "DEUTERIO:"
		'
		'Button47
		'
		Me.Button47.BackColor = System.Drawing.Color.Silver
		Me.Button47.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button47.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button47.Location = New System.Drawing.Point(536, 48)
		Me.Button47.Name = "Button47"
		Me.Button47.Size = New System.Drawing.Size(88, 24)
		Me.Button47.TabIndex = 73
		Me.Button47.Text = "Calcular"
		'
		'Label63
		'
		Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label63.ForeColor = System.Drawing.Color.Firebrick
		Me.Label63.Location = New System.Drawing.Point(248, 192)
		Me.Label63.Name = "Label63"
		Me.Label63.Size = New System.Drawing.Size(120, 16)
		Me.Label63.TabIndex = 70
		Me.Label63.Text = "METAL:"
		'
		'Label64
		'
		Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label64.ForeColor = System.Drawing.Color.DarkBlue
		Me.Label64.Location = New System.Drawing.Point(232, 168)
		Me.Label64.Name = "Label64"
		Me.Label64.Size = New System.Drawing.Size(176, 16)
		Me.Label64.TabIndex = 68
		Me.Label64.Text = "Coste del Nivel Final"
		'
		'Label65
		'
		Me.Label65.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label65.ForeColor = System.Drawing.Color.Firebrick
		Me.Label65.Location = New System.Drawing.Point(248, 216)
		Me.Label65.Name = "Label65"
		Me.Label65.Size = New System.Drawing.Size(120, 16)
		Me.Label65.TabIndex = 71
		Me.Label65.Text = "CRISTAL:"
		'
		'Label66
		'
		Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label66.ForeColor = System.Drawing.Color.Firebrick
		Me.Label66.Location = New System.Drawing.Point(248, 240)
		Me.Label66.Name = "Label66"
		Me.Label66.Size = New System.Drawing.Size(128, 16)
		Me.Label66.TabIndex = 69
		Me.Label66.Text = "DEUTERIO:"
		'
		'Button48
		'
		Me.Button48.BackColor = System.Drawing.Color.Firebrick
		Me.Button48.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button48.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button48.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Button48.Location = New System.Drawing.Point(632, 48)
		Me.Button48.Name = "Button48"
		Me.Button48.Size = New System.Drawing.Size(80, 24)
		Me.Button48.TabIndex = 72
	End Sub

#End Region

End Class
