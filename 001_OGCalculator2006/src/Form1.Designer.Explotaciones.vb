Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.ndeuterio.Size = New System.Drawing.Size(72, 22)
        Me.ndeuterio.TabIndex = 8
        Me.ndeuterio.Text = "0"
        Me.ToolTip1.SetToolTip(Me.ndeuterio, "Introduce el nivel actual del Edificio")
        Me.ncristal.BackColor = System.Drawing.SystemColors.Info
        Me.ncristal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ncristal.Location = New System.Drawing.Point(16, 104)
        Me.ncristal.Name = "ncristal"
        Me.ncristal.Size = New System.Drawing.Size(72, 22)
        Me.ncristal.TabIndex = 4
        Me.ncristal.Text = "0"
        Me.ToolTip1.SetToolTip(Me.ncristal, "Introduce el nivel actual del Edificio")
        Me.nmetal.BackColor = System.Drawing.SystemColors.Info
        Me.nmetal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nmetal.Location = New System.Drawing.Point(16, 40)
        Me.nmetal.Name = "nmetal"
        Me.nmetal.Size = New System.Drawing.Size(72, 22)
        Me.nmetal.TabIndex = 0
        Me.nmetal.Text = "0"
        Me.ToolTip1.SetToolTip(Me.nmetal, "Introduce el nivel actual del Edificio")
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label3.Location = New System.Drawing.Point(16, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(312, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Sintetizador de Deuterio"
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(16, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(312, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Mina de Cristal"
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(312, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Mina de Metal"
        Me.Button36.BackColor = System.Drawing.Color.Silver
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button36.Location = New System.Drawing.Point(696, 104)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(24, 24)
        Me.Button36.TabIndex = 44
        Me.Button36.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Button36, "Información adicional...")
        Me.Button37.BackColor = System.Drawing.Color.Silver
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button37.Location = New System.Drawing.Point(640, 72)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(24, 24)
        Me.Button37.TabIndex = 44
        Me.Button37.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Button37, "Información adicional...")
        Me.Button38.BackColor = System.Drawing.Color.Silver
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button38.Location = New System.Drawing.Point(640, 136)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(24, 24)
        Me.Button38.TabIndex = 44
        Me.Button38.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Button38, "Información adicional...")
        Me.satelites.BackColor = System.Drawing.Color.WhiteSmoke
        Me.satelites.Controls.Add(Me.Label115)
        Me.satelites.Controls.Add(Me.Label116)
        Me.satelites.Controls.Add(Me.psatelites)
        Me.satelites.Controls.Add(Me.Label19)
        Me.satelites.Controls.Add(Me.cant_sat)
        Me.satelites.Controls.Add(Me.tMAX)
        Me.satelites.Controls.Add(Me.Label17)
        Me.satelites.Controls.Add(Me.psatelite)
        Me.satelites.Controls.Add(Me.Label14)
        Me.satelites.Controls.Add(Me.Button34)
        Me.satelites.Controls.Add(Me.Label16)
        Me.satelites.Controls.Add(Me.Label18)
        Me.satelites.Controls.Add(Me.Button35)
        Me.satelites.ForeColor = System.Drawing.SystemColors.ControlText
        Me.satelites.Location = New System.Drawing.Point(4, 25)
        Me.satelites.Name = "satelites"
        Me.satelites.Size = New System.Drawing.Size(1016, 580)
        Me.satelites.TabIndex = 1
        Me.satelites.Text = "Satélites"
        Me.satelites.Visible = False
        Me.Label115.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label115.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Firebrick
        Me.Label115.Location = New System.Drawing.Point(16, 240)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(480, 40)
        Me.Label115.TabIndex = 102
        Me.Label115.Text = "Los valores aqui mostrados, pueden variar ligeramente en el juego real"
        Me.Label116.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label116.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label116.Location = New System.Drawing.Point(16, 216)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(112, 64)
        Me.Label116.TabIndex = 101
        Me.Label116.Text = "Info:"
        Me.psatelites.BackColor = System.Drawing.SystemColors.Info
        Me.psatelites.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.psatelites.ForeColor = System.Drawing.SystemColors.ControlText
        Me.psatelites.Location = New System.Drawing.Point(200, 176)
        Me.psatelites.Name = "psatelites"
        Me.psatelites.Size = New System.Drawing.Size(144, 21)
        Me.psatelites.TabIndex = 5
        Me.psatelites.Text = "0"
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Green
        Me.Label19.Location = New System.Drawing.Point(32, 176)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(312, 16)
        Me.Label19.TabIndex = 32
        Me.Label19.Text = "Producción (TOTAL):"
        Me.cant_sat.BackColor = System.Drawing.SystemColors.Info
        Me.cant_sat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cant_sat.Location = New System.Drawing.Point(184, 40)
        Me.cant_sat.Name = "cant_sat"
        Me.cant_sat.Size = New System.Drawing.Size(72, 22)
        Me.cant_sat.TabIndex = 0
        Me.cant_sat.Text = "0"
        Me.tMAX.BackColor = System.Drawing.SystemColors.Info
        Me.tMAX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tMAX.Location = New System.Drawing.Point(184, 72)
        Me.tMAX.Name = "tMAX"
        Me.tMAX.Size = New System.Drawing.Size(72, 22)
        Me.tMAX.TabIndex = 1
        Me.tMAX.Text = "0"
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Firebrick
        Me.Label17.Location = New System.Drawing.Point(32, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 16)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Cantidad:"
        Me.psatelite.BackColor = System.Drawing.SystemColors.Info
        Me.psatelite.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.psatelite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.psatelite.Location = New System.Drawing.Point(200, 144)
        Me.psatelite.Name = "psatelite"
        Me.psatelite.Size = New System.Drawing.Size(144, 21)
        Me.psatelite.TabIndex = 4
        Me.psatelite.Text = "0"
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Green
        Me.Label14.Location = New System.Drawing.Point(32, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(312, 16)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Producción (1 Satélite):"
        Me.Button34.BackColor = System.Drawing.Color.Silver
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button34.Location = New System.Drawing.Point(264, 48)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(88, 32)
        Me.Button34.TabIndex = 2
        Me.Button34.Text = "Calcular"
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label16.Location = New System.Drawing.Point(16, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(312, 16)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "Satélites Solares"
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Firebrick
        Me.Label18.Location = New System.Drawing.Point(32, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(136, 32)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "Temperatura Máxima del Planeta:"
        Me.Button35.BackColor = System.Drawing.Color.Firebrick
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button35.Location = New System.Drawing.Point(360, 48)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(72, 32)
        Me.Button35.TabIndex = 3
        Me.Button35.Text = "Reset"
        Me.Cos_niv.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Cos_niv.Controls.Add(Me.Button39)
        Me.Cos_niv.Controls.Add(Me.deu5)
        Me.Cos_niv.Controls.Add(Me.Label39)
        Me.Cos_niv.Controls.Add(Me.cristal4)
        Me.Cos_niv.Controls.Add(Me.cristal3)
        Me.Cos_niv.Controls.Add(Me.cristal2)
        Me.Cos_niv.Controls.Add(Me.cristal1)
        Me.Cos_niv.Controls.Add(Me.Label30)
        Me.Cos_niv.Controls.Add(Me.Label31)
        Me.Cos_niv.Controls.Add(Me.Label32)
        Me.Cos_niv.Controls.Add(Me.Label33)
        Me.Cos_niv.Controls.Add(Me.cristal5)
        Me.Cos_niv.Controls.Add(Me.Label34)
        Me.Cos_niv.Controls.Add(Me.metal4)
        Me.Cos_niv.Controls.Add(Me.metal3)
        Me.Cos_niv.Controls.Add(Me.metal2)
        Me.Cos_niv.Controls.Add(Me.metal1)
        Me.Cos_niv.Controls.Add(Me.Label25)
        Me.Cos_niv.Controls.Add(Me.Label26)
        Me.Cos_niv.Controls.Add(Me.Label27)
        Me.Cos_niv.Controls.Add(Me.Label28)
        Me.Cos_niv.Controls.Add(Me.metal5)
        Me.Cos_niv.Controls.Add(Me.Label29)
        Me.Cos_niv.Controls.Add(Me.Button40)
        Me.Cos_niv.Controls.Add(Me.nnfusion)
        Me.Cos_niv.Controls.Add(Me.Label20)
        Me.Cos_niv.Controls.Add(Me.Button41)
        Me.Cos_niv.Controls.Add(Me.nnenergia)
        Me.Cos_niv.Controls.Add(Me.Label21)
        Me.Cos_niv.Controls.Add(Me.Button42)
        Me.Cos_niv.Controls.Add(Me.Button43)
        Me.Cos_niv.Controls.Add(Me.Button44)
        Me.Cos_niv.Controls.Add(Me.nndeuterio)
        Me.Cos_niv.Controls.Add(Me.nncristal)
        Me.Cos_niv.Controls.Add(Me.nnmetal)
        Me.Cos_niv.Controls.Add(Me.Label22)
        Me.Cos_niv.Controls.Add(Me.Label23)
        Me.Cos_niv.Controls.Add(Me.Label24)
        Me.Cos_niv.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Cos_niv.Location = New System.Drawing.Point(4, 25)
        Me.Cos_niv.Name = "Cos_niv"
        Me.Cos_niv.Size = New System.Drawing.Size(1016, 580)
        Me.Cos_niv.TabIndex = 2
        Me.Cos_niv.Text = "Coste Minas"
        Me.Cos_niv.Visible = False
        Me.Button39.BackColor = System.Drawing.Color.Firebrick
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button39.Location = New System.Drawing.Point(0, 556)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(1016, 24)
        Me.Button39.TabIndex = 10
        Me.Button39.Text = "Reset"
        Me.deu5.BackColor = System.Drawing.SystemColors.Info
        Me.deu5.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deu5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.deu5.Location = New System.Drawing.Point(608, 336)
        Me.deu5.Name = "deu5"
        Me.deu5.ReadOnly = True
        Me.deu5.Size = New System.Drawing.Size(88, 21)
        Me.deu5.TabIndex = 19
        Me.deu5.Text = "0"
        Me.Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Firebrick
        Me.Label39.Location = New System.Drawing.Point(528, 336)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(104, 24)
        Me.Label39.TabIndex = 55
        Me.Label39.Text = "Deuterio:"
        Me.cristal4.BackColor = System.Drawing.SystemColors.Info
        Me.cristal4.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cristal4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cristal4.Location = New System.Drawing.Point(424, 264)
        Me.cristal4.Name = "cristal4"
        Me.cristal4.ReadOnly = True
        Me.cristal4.Size = New System.Drawing.Size(88, 21)
        Me.cristal4.TabIndex = 15
        Me.cristal4.Text = "0"
        Me.cristal3.BackColor = System.Drawing.SystemColors.Info
        Me.cristal3.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cristal3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cristal3.Location = New System.Drawing.Point(424, 192)
        Me.cristal3.Name = "cristal3"
        Me.cristal3.ReadOnly = True
        Me.cristal3.Size = New System.Drawing.Size(88, 21)
        Me.cristal3.TabIndex = 11
        Me.cristal3.Text = "0"
        Me.cristal2.BackColor = System.Drawing.SystemColors.Info
        Me.cristal2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cristal2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cristal2.Location = New System.Drawing.Point(424, 120)
        Me.cristal2.Name = "cristal2"
        Me.cristal2.ReadOnly = True
        Me.cristal2.Size = New System.Drawing.Size(88, 21)
        Me.cristal2.TabIndex = 7
        Me.cristal2.Text = "0"
        Me.cristal1.BackColor = System.Drawing.SystemColors.Info
        Me.cristal1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cristal1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cristal1.Location = New System.Drawing.Point(424, 48)
        Me.cristal1.Name = "cristal1"
        Me.cristal1.ReadOnly = True
        Me.cristal1.Size = New System.Drawing.Size(88, 21)
        Me.cristal1.TabIndex = 3
        Me.cristal1.Text = "0"
        Me.Label30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Firebrick
        Me.Label30.Location = New System.Drawing.Point(360, 48)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(104, 24)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "Cristal:"
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Firebrick
        Me.Label31.Location = New System.Drawing.Point(360, 120)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 48
        Me.Label31.Text = "Cristal:"
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Firebrick
        Me.Label32.Location = New System.Drawing.Point(360, 192)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 24)
        Me.Label32.TabIndex = 47
        Me.Label32.Text = "Cristal:"
        Me.Label33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Firebrick
        Me.Label33.Location = New System.Drawing.Point(360, 264)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(104, 24)
        Me.Label33.TabIndex = 46
        Me.Label33.Text = "Cristal:"
        Me.cristal5.BackColor = System.Drawing.SystemColors.Info
        Me.cristal5.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cristal5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cristal5.Location = New System.Drawing.Point(424, 336)
        Me.cristal5.Name = "cristal5"
        Me.cristal5.ReadOnly = True
        Me.cristal5.Size = New System.Drawing.Size(88, 21)
        Me.cristal5.TabIndex = 18
        Me.cristal5.Text = "0"
        Me.Label34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Firebrick
        Me.Label34.Location = New System.Drawing.Point(360, 336)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(104, 24)
        Me.Label34.TabIndex = 45
        Me.Label34.Text = "Cristal:"
        Me.metal4.BackColor = System.Drawing.SystemColors.Info
        Me.metal4.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.metal4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.metal4.Location = New System.Drawing.Point(256, 264)
        Me.metal4.Name = "metal4"
        Me.metal4.ReadOnly = True
        Me.metal4.Size = New System.Drawing.Size(88, 21)
        Me.metal4.TabIndex = 14
        Me.metal4.Text = "0"
        Me.metal3.BackColor = System.Drawing.SystemColors.Info
        Me.metal3.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.metal3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.metal3.Location = New System.Drawing.Point(256, 192)
        Me.metal3.Name = "metal3"
        Me.metal3.ReadOnly = True
        Me.metal3.Size = New System.Drawing.Size(88, 21)
        Me.metal3.TabIndex = 10
        Me.metal3.Text = "0"
        Me.metal2.BackColor = System.Drawing.SystemColors.Info
        Me.metal2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.metal2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.metal2.Location = New System.Drawing.Point(256, 120)
        Me.metal2.Name = "metal2"
        Me.metal2.ReadOnly = True
        Me.metal2.Size = New System.Drawing.Size(88, 21)
        Me.metal2.TabIndex = 6
        Me.metal2.Text = "0"
        Me.metal1.BackColor = System.Drawing.SystemColors.Info
        Me.metal1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.metal1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.metal1.Location = New System.Drawing.Point(256, 48)
        Me.metal1.Name = "metal1"
        Me.metal1.ReadOnly = True
        Me.metal1.Size = New System.Drawing.Size(88, 21)
        Me.metal1.TabIndex = 2
        Me.metal1.Text = "0"
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Firebrick
        Me.Label25.Location = New System.Drawing.Point(200, 48)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 24)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "Metal:"
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Firebrick
        Me.Label26.Location = New System.Drawing.Point(200, 120)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 38
        Me.Label26.Text = "Metal:"
        Me.Label27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Firebrick
        Me.Label27.Location = New System.Drawing.Point(200, 192)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 24)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "Metal:"
        Me.Label28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Firebrick
        Me.Label28.Location = New System.Drawing.Point(200, 264)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(104, 24)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "Metal:"
        Me.metal5.BackColor = System.Drawing.SystemColors.Info
        Me.metal5.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.metal5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.metal5.Location = New System.Drawing.Point(256, 336)
        Me.metal5.Name = "metal5"
        Me.metal5.ReadOnly = True
        Me.metal5.Size = New System.Drawing.Size(88, 21)
        Me.metal5.TabIndex = 17
        Me.metal5.Text = "0"
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Firebrick
        Me.Label29.Location = New System.Drawing.Point(200, 336)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 24)
        Me.Label29.TabIndex = 35
        Me.Label29.Text = "Metal:"
        Me.Button40.BackColor = System.Drawing.Color.Silver
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button40.Location = New System.Drawing.Point(104, 336)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(80, 24)
        Me.Button40.TabIndex = 29
        Me.Button40.Text = "Calcular"
        Me.nnfusion.BackColor = System.Drawing.SystemColors.Info
        Me.nnfusion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nnfusion.Location = New System.Drawing.Point(16, 336)
        Me.nnfusion.Name = "nnfusion"
        Me.nnfusion.Size = New System.Drawing.Size(72, 22)
        Me.nnfusion.TabIndex = 16
        Me.nnfusion.Text = "0"
        Me.ToolTip1.SetToolTip(Me.nnfusion, "Introduce el nivel del Edificio")
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label20.Location = New System.Drawing.Point(16, 312)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(312, 16)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Planta de Fusión"
        Me.Button41.BackColor = System.Drawing.Color.Silver
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button41.Location = New System.Drawing.Point(104, 264)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(80, 24)
        Me.Button41.TabIndex = 13
        Me.Button41.Text = "Calcular"
        Me.nnenergia.BackColor = System.Drawing.SystemColors.Info
        Me.nnenergia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nnenergia.Location = New System.Drawing.Point(16, 264)
        Me.nnenergia.Name = "nnenergia"
        Me.nnenergia.Size = New System.Drawing.Size(72, 22)
        Me.nnenergia.TabIndex = 12
        Me.nnenergia.Text = "0"
        Me.ToolTip1.SetToolTip(Me.nnenergia, "Introduce el nivel del Edificio")
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label21.Location = New System.Drawing.Point(16, 240)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(312, 16)
        Me.Label21.TabIndex = 24
        Me.Label21.Text = "Planta de Energía Solar"
        Me.Button42.BackColor = System.Drawing.Color.Silver
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button42.Location = New System.Drawing.Point(104, 192)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(80, 24)
        Me.Button42.TabIndex = 9
        Me.Button42.Text = "Calcular"
        Me.Button43.BackColor = System.Drawing.Color.Silver
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button43.Location = New System.Drawing.Point(104, 120)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(80, 24)
        Me.Button43.TabIndex = 5
        Me.Button43.Text = "Calcular"
        Me.Button44.BackColor = System.Drawing.Color.Silver
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button44.Location = New System.Drawing.Point(104, 48)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(80, 24)
        Me.Button44.TabIndex = 1
        Me.Button44.Text = "Calcular"
        Me.nndeuterio.BackColor = System.Drawing.SystemColors.Info
        Me.nndeuterio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nndeuterio.Location = New System.Drawing.Point(16, 192)
        Me.nndeuterio.Name = "nndeuterio"
        Me.nndeuterio.Size = New System.Drawing.Size(72, 22)
        Me.nndeuterio.TabIndex = 8
        Me.nndeuterio.Text = "0"
        Me.ToolTip1.SetToolTip(Me.nndeuterio, "Introduce el nivel del Edificio")
        Me.nncristal.BackColor = System.Drawing.SystemColors.Info
        Me.nncristal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nncristal.Location = New System.Drawing.Point(16, 120)
        Me.nncristal.Name = "nncristal"
        Me.nncristal.Size = New System.Drawing.Size(72, 22)
        Me.nncristal.TabIndex = 4
        Me.nncristal.Text = "0"
        Me.ToolTip1.SetToolTip(Me.nncristal, "Introduce el nivel del Edificio")
        Me.nnmetal.BackColor = System.Drawing.SystemColors.Info
        Me.nnmetal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nnmetal.Location = New System.Drawing.Point(16, 48)
        Me.nnmetal.Name = "nnmetal"
        Me.nnmetal.Size = New System.Drawing.Size(72, 22)
        Me.nnmetal.TabIndex = 0
        Me.nnmetal.Text = "0"
        Me.ToolTip1.SetToolTip(Me.nnmetal, "Introduce el nivel del Edificio")
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label22.Location = New System.Drawing.Point(16, 168)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(312, 16)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Sintetizador de Deuterio"
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label23.Location = New System.Drawing.Point(16, 96)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(312, 16)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "Mina de Cristal"
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label24.Location = New System.Drawing.Point(16, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(312, 16)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "Mina de Metal"
        Me.Cos_niv2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Cos_niv2.Controls.Add(Me.Label124)
        Me.Cos_niv2.Controls.Add(Me.cristaF1)
        Me.Cos_niv2.Controls.Add(Me.metaF1)
        Me.Cos_niv2.Controls.Add(Me.deuteriF1)
        Me.Cos_niv2.Controls.Add(Me.crista2)
    End Sub

#End Region

End Class
