Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
            Button53.Cursor = System.Windows.Forms.Cursors.Hand
            Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button53.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Button53.ForeColor = System.Drawing.SystemColors.ControlLightLight
            Button53.Location = New System.Drawing.Point(736, 257)
            Button53.Name = "Button53"
            Button53.Size = New System.Drawing.Size(256, 21)
            Button53.TabIndex = 105
            Button53.Text = "Reset"
            Button54.BackColor = System.Drawing.Color.Silver
            Button54.Cursor = System.Windows.Forms.Cursors.Hand
            Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button54.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Button54.ForeColor = System.Drawing.SystemColors.ControlText
            Button54.Location = New System.Drawing.Point(736, 208)
            Button54.Name = "Button54"
            Button54.Size = New System.Drawing.Size(256, 24)
            Button54.TabIndex = 100
            Button54.Text = "ACUMULAR"
            ToolTip1.SetToolTip(Button54, "Pulsa aquí, para acumular precios")
            Label121.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label121.ForeColor = System.Drawing.Color.DarkBlue
            Label121.Location = New System.Drawing.Point(736, 288)
            Label121.Name = "Label121"
            Label121.Size = New System.Drawing.Size(160, 16)
            Label121.TabIndex = 104
            Label121.Text = "Coste ACUMULADO"
            ac5.BackColor = System.Drawing.SystemColors.Info
            ac5.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            ac5.ForeColor = System.Drawing.Color.Black
            ac5.Location = New System.Drawing.Point(832, 336)
            ac5.Name = "ac5"
            ac5.ReadOnly = True
            ac5.Size = New System.Drawing.Size(160, 21)
            ac5.TabIndex = 103
            ac5.Text = "0"
            ac4.BackColor = System.Drawing.SystemColors.Info
            ac4.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            ac4.ForeColor = System.Drawing.Color.Black
            ac4.Location = New System.Drawing.Point(832, 312)
            ac4.Name = "ac4"
            ac4.ReadOnly = True
            ac4.Size = New System.Drawing.Size(160, 21)
            ac4.TabIndex = 101
            ac4.Text = "0"
            ac6.BackColor = System.Drawing.SystemColors.Info
            ac6.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            ac6.ForeColor = System.Drawing.Color.Black
            ac6.Location = New System.Drawing.Point(832, 360)
            ac6.Name = "ac6"
            ac6.ReadOnly = True
            ac6.Size = New System.Drawing.Size(160, 21)
            ac6.TabIndex = 102
            ac6.Text = "0"
            ayuda_def.Location = New System.Drawing.Point(24, 408)
            ayuda_def.Multiline = True
            ayuda_def.Name = "ayuda_def"
            ayuda_def.ReadOnly = True
            ayuda_def.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            ayuda_def.Size = New System.Drawing.Size(968, 160)
            ayuda_def.TabIndex = 95
            ayuda_def.Text = "Nada seleccionado"
            Label99.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label99.ForeColor = System.Drawing.Color.DarkBlue
            Label99.Location = New System.Drawing.Point(16, 376)
            Label99.Name = "Label99"
            Label99.Size = New System.Drawing.Size(168, 16)
            Label99.TabIndex = 94
            Label99.Text = "Información Adicional:"
            Button55.BackColor = System.Drawing.Color.Silver
            Button55.Cursor = System.Windows.Forms.Cursors.Hand
            Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button55.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Button55.ForeColor = System.Drawing.SystemColors.ControlText
            Button55.Location = New System.Drawing.Point(392, 40)
            Button55.Name = "Button55"
            Button55.Size = New System.Drawing.Size(88, 24)
            Button55.TabIndex = 73
            Button55.Text = "Calcular"
            Label55.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label55.ForeColor = System.Drawing.Color.Firebrick
            Label55.Location = New System.Drawing.Point(224, 104)
            Label55.Name = "Label55"
            Label55.Size = New System.Drawing.Size(112, 16)
            Label55.TabIndex = 70
            Label55.Text = "METAL:"
            Label56.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label56.ForeColor = System.Drawing.Color.DarkBlue
            Label56.Location = New System.Drawing.Point(216, 80)
            Label56.Name = "Label56"
            Label56.Size = New System.Drawing.Size(160, 16)
            Label56.TabIndex = 68
            Label56.Text = "Coste TOTAL"
            Label57.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label57.ForeColor = System.Drawing.Color.Firebrick
            Label57.Location = New System.Drawing.Point(224, 128)
            Label57.Name = "Label57"
            Label57.Size = New System.Drawing.Size(112, 16)
            Label57.TabIndex = 71
            Label57.Text = "CRISTAL:"
            Label59.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label59.ForeColor = System.Drawing.Color.Firebrick
            Label59.Location = New System.Drawing.Point(224, 152)
            Label59.Name = "Label59"
            Label59.Size = New System.Drawing.Size(120, 16)
            Label59.TabIndex = 69
            Label59.Text = "DEUTERIO:"
            niv3.BackColor = System.Drawing.SystemColors.Info
            niv3.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            niv3.ForeColor = System.Drawing.SystemColors.ControlText
            niv3.Location = New System.Drawing.Point(296, 40)
            niv3.Name = "niv3"
            niv3.Size = New System.Drawing.Size(88, 21)
            niv3.TabIndex = 63
            niv3.Text = "0"
            Label60.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label60.ForeColor = System.Drawing.Color.Green
            Label60.Location = New System.Drawing.Point(216, 40)
            Label60.Name = "Label60"
            Label60.Size = New System.Drawing.Size(80, 32)
            Label60.TabIndex = 64
            Label60.Text = "Cantidad a Fabricar:"
            Button56.BackColor = System.Drawing.Color.Firebrick
            Button56.Cursor = System.Windows.Forms.Cursors.Hand
            Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button56.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Button56.ForeColor = System.Drawing.SystemColors.ControlLightLight
            Button56.Location = New System.Drawing.Point(488, 40)
            Button56.Name = "Button56"
            Button56.Size = New System.Drawing.Size(80, 24)
            Button56.TabIndex = 72
            Button56.Text = "Reset"
            Label61.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label61.ForeColor = System.Drawing.Color.Firebrick
            Label61.Location = New System.Drawing.Point(32, 296)
            Label61.Name = "Label61"
            Label61.Size = New System.Drawing.Size(112, 16)
            Label61.TabIndex = 61
            Label61.Text = "METAL:"
            Label62.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label62.ForeColor = System.Drawing.Color.DarkBlue
            Label62.Location = New System.Drawing.Point(16, 272)
            Label62.Name = "Label62"
            Label62.Size = New System.Drawing.Size(144, 16)
            Label62.TabIndex = 59
            Label62.Text = "Coste de 1 Unidad"
            Label78.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label78.ForeColor = System.Drawing.Color.Firebrick
            Label78.Location = New System.Drawing.Point(32, 320)
            Label78.Name = "Label78"
            Label78.Size = New System.Drawing.Size(112, 16)
            Label78.TabIndex = 62
            Label78.Text = "CRISTAL:"
            Label79.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label79.ForeColor = System.Drawing.Color.Firebrick
            Label79.Location = New System.Drawing.Point(32, 344)
            Label79.Name = "Label79"
            Label79.Size = New System.Drawing.Size(120, 16)
            Label79.TabIndex = 60
            Label79.Text = "DEUTERIO:"
            ListBox3.BackColor = System.Drawing.SystemColors.Info
            ListBox3.ForeColor = System.Drawing.SystemColors.ControlText
            ListBox3.ItemHeight = 16
            ListBox3.Items.AddRange(New Object() {"Lanzamisiles", "Láser pequeño", "Láser grande", "Cañon de Gauss", "Cañon iónico", "Cañon de plasma", "Cúpula pequeña", "Cúpula grande", "Misil interceptor", "Misil interplanetario"})
            ListBox3.Location = New System.Drawing.Point(16, 40)
            ListBox3.Name = "ListBox3"
            ListBox3.Size = New System.Drawing.Size(187, 212)
            ListBox3.TabIndex = 1
            Label129.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label129.ForeColor = System.Drawing.Color.Firebrick
            Label129.Location = New System.Drawing.Point(744, 312)
            Label129.Name = "Label129"
            Label129.Size = New System.Drawing.Size(112, 16)
            Label129.TabIndex = 70
            Label129.Text = "METAL:"
            Label130.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label130.ForeColor = System.Drawing.Color.Firebrick
            Label130.Location = New System.Drawing.Point(744, 336)
            Label130.Name = "Label130"
            Label130.Size = New System.Drawing.Size(112, 16)
            Label130.TabIndex = 71
            Label130.Text = "CRISTAL:"
            Label131.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label131.ForeColor = System.Drawing.Color.Firebrick
            Label131.Location = New System.Drawing.Point(744, 360)
            Label131.Name = "Label131"
            Label131.Size = New System.Drawing.Size(120, 16)
            Label131.TabIndex = 69
            Label131.Text = "DEUTERIO:"
            lcompra2c.BackColor = System.Drawing.SystemColors.Info
            lcompra2c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            lcompra2c.Enabled = False
            lcompra2c.ItemHeight = 16
            lcompra2c.Location = New System.Drawing.Point(433, 208)
            lcompra2c.Name = "lcompra2c"
            lcompra2c.Size = New System.Drawing.Size(100, 178)
            lcompra2c.TabIndex = 109
            Label132.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label132.ForeColor = System.Drawing.Color.DarkBlue
            Label132.Location = New System.Drawing.Point(451, 183)
            Label132.Name = "Label132"
            Label132.Size = New System.Drawing.Size(63, 16)
            Label132.TabIndex = 112
            Label132.Text = "METAL"
            Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label133.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label133.ForeColor = System.Drawing.Color.DarkBlue
            Label133.Location = New System.Drawing.Point(553, 183)
            Label133.Name = "Label133"
            Label133.Size = New System.Drawing.Size(63, 16)
            Label133.TabIndex = 112
            Label133.Text = "CRISTAL"
            Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label138.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label138.ForeColor = System.Drawing.Color.DarkBlue
            Label138.Location = New System.Drawing.Point(642, 183)
            Label138.Name = "Label138"
            Label138.Size = New System.Drawing.Size(76, 16)
            Label138.TabIndex = 112
            Label138.Text = "DEUTERIO"
            Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Button13.BackColor = System.Drawing.Color.SteelBlue
            Button13.Cursor = System.Windows.Forms.Cursors.Hand
            Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button13.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Button13.ForeColor = System.Drawing.SystemColors.ControlLightLight
            Button13.Location = New System.Drawing.Point(736, 235)
            Button13.Name = "Button13"
            Button13.Size = New System.Drawing.Size(256, 21)
            Button13.TabIndex = 105
            Button13.Text = "Borrar seleccion"
            Button13.Visible = False
            others.BackColor = System.Drawing.Color.WhiteSmoke
            others.Controls.Add(Label134)
            others.Controls.Add(TextBox4)
            others.Controls.Add(TextBox5)
            others.Controls.Add(alca)
            others.Controls.Add(Button57)
            others.Controls.Add(nphalanx)
            others.Controls.Add(alcance2)
            others.Controls.Add(nimpulso)
            others.Controls.Add(Button58)
            others.Controls.Add(Label81)
            others.Controls.Add(Label82)
            others.Controls.Add(Label80)
            others.Controls.Add(Label83)
            others.Controls.Add(alcance1)
            others.Controls.Add(Label104)
            others.Controls.Add(Button59)
            others.Controls.Add(Label105)
            others.Controls.Add(Label106)
            others.Controls.Add(Label107)
            others.Controls.Add(Button60)
            others.Controls.Add(Label108)
            others.Controls.Add(Label135)
            others.ForeColor = System.Drawing.SystemColors.ControlLightLight
            others.Location = New System.Drawing.Point(4, 25)
            others.Name = "others"
            others.Size = New System.Drawing.Size(1016, 580)
            others.TabIndex = 8
            others.Text = "Varios"
            others.Visible = False
            Label134.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label134.ForeColor = System.Drawing.Color.Firebrick
            Label134.Location = New System.Drawing.Point(24, 256)
            Label134.Name = "Label134"
            Label134.Size = New System.Drawing.Size(272, 48)
            Label134.TabIndex = 76
            Label134.Text = "Los depositos de recursos, ya sean de METAL, CRISTAL o DEUTERIO, siempre almacena" & _
                "n las mismas cantidades"
            TextBox4.BackColor = System.Drawing.SystemColors.Info
            TextBox4.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            TextBox4.ForeColor = System.Drawing.SystemColors.ControlText
            TextBox4.Location = New System.Drawing.Point(488, 168)
            TextBox4.Name = "TextBox4"
            TextBox4.Size = New System.Drawing.Size(144, 21)
            TextBox4.TabIndex = 28
            TextBox4.Text = "0"
            TextBox5.BackColor = System.Drawing.SystemColors.Info
            TextBox5.ForeColor = System.Drawing.SystemColors.ControlText
            TextBox5.Location = New System.Drawing.Point(208, 168)
            TextBox5.Name = "TextBox5"
            TextBox5.Size = New System.Drawing.Size(72, 22)
            TextBox5.TabIndex = 25
            TextBox5.Text = "0"
            alca.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            alca.ForeColor = System.Drawing.Color.RoyalBlue
            alca.Location = New System.Drawing.Point(640, 32)
            alca.Name = "alca"
            alca.Size = New System.Drawing.Size(96, 64)
            alca.TabIndex = 75
            alca.Text = "Alcance solo en tu propio Sistema Solar"
            alca.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            alca.Visible = False
            Button57.BackColor = System.Drawing.Color.Firebrick
            Button57.Cursor = System.Windows.Forms.Cursors.Hand
            Button57.Dock = System.Windows.Forms.DockStyle.Bottom
            Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button57.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Button57.ForeColor = System.Drawing.SystemColors.ControlLightLight
            Button57.Location = New System.Drawing.Point(0, 556)
            Button57.Name = "Button57"
            Button57.Size = New System.Drawing.Size(1016, 24)
            Button57.TabIndex = 31
            Button57.Text = "Reset"
            nphalanx.BackColor = System.Drawing.SystemColors.Info
            nphalanx.ForeColor = System.Drawing.SystemColors.ControlText
            nphalanx.Location = New System.Drawing.Point(208, 40)
            nphalanx.Name = "nphalanx"
            nphalanx.Size = New System.Drawing.Size(72, 22)
            nphalanx.TabIndex = 25
            nphalanx.Text = "0"
            alcance2.BackColor = System.Drawing.SystemColors.Info
            alcance2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            alcance2.ForeColor = System.Drawing.SystemColors.ControlText
            alcance2.Location = New System.Drawing.Point(488, 104)
            alcance2.Name = "alcance2"
            alcance2.Size = New System.Drawing.Size(144, 21)
            alcance2.TabIndex = 28
            alcance2.Text = "0"
            nimpulso.BackColor = System.Drawing.SystemColors.Info
            nimpulso.ForeColor = System.Drawing.SystemColors.ControlText
            nimpulso.Location = New System.Drawing.Point(208, 104)
            nimpulso.Name = "nimpulso"
            nimpulso.Size = New System.Drawing.Size(72, 22)
            nimpulso.TabIndex = 25
            nimpulso.Text = "0"
            Button58.BackColor = System.Drawing.Color.Silver
            Button58.Cursor = System.Windows.Forms.Cursors.Hand
            Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button58.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Button58.ForeColor = System.Drawing.SystemColors.ControlText
            Button58.Location = New System.Drawing.Point(288, 104)
            Button58.Name = "Button58"
            Button58.Size = New System.Drawing.Size(104, 24)
            Button58.TabIndex = 27
            Button58.Text = "Calcular"
            ToolTip1.SetToolTip(Button58, "Calcular alcance en sistemas solares")
            Label81.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label81.ForeColor = System.Drawing.Color.Firebrick
            Label81.Location = New System.Drawing.Point(424, 104)
            Label81.Name = "Label81"
            Label81.Size = New System.Drawing.Size(128, 16)
            Label81.TabIndex = 29
            Label81.Text = "Alcance:"
            Label82.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label82.ForeColor = System.Drawing.Color.Green
            Label82.Location = New System.Drawing.Point(40, 104)
            Label82.Name = "Label82"
            Label82.Size = New System.Drawing.Size(176, 16)
            Label82.TabIndex = 30
            Label82.Text = "NIVEL Motor de Impulso"
            Label80.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label80.ForeColor = System.Drawing.Color.DarkBlue
            Label80.Location = New System.Drawing.Point(16, 16)
            Label80.Name = "Label80"
            Label80.Size = New System.Drawing.Size(360, 16)
            Label80.TabIndex = 26
            Label80.Text = "Alcance del Sensor Phalanx"
            Label83.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label83.ForeColor = System.Drawing.Color.DarkBlue
            Label83.Location = New System.Drawing.Point(16, 80)
            Label83.Name = "Label83"
            Label83.Size = New System.Drawing.Size(360, 16)
            Label83.TabIndex = 26
            Label83.Text = "Alcance Misiles interplanetarios"
            alcance1.BackColor = System.Drawing.SystemColors.Info
            alcance1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            alcance1.ForeColor = System.Drawing.SystemColors.ControlText
            alcance1.Location = New System.Drawing.Point(488, 40)
            alcance1.Name = "alcance1"
            alcance1.Size = New System.Drawing.Size(144, 21)
            alcance1.TabIndex = 28
            alcance1.Text = "0"
            Label104.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label104.ForeColor = System.Drawing.Color.Green
            Label104.Location = New System.Drawing.Point(40, 40)
            Label104.Name = "Label104"
            Label104.Size = New System.Drawing.Size(176, 16)
            Label104.TabIndex = 30
            Label104.Text = "NIVEL del Phalanx"
            Button59.BackColor = System.Drawing.Color.Silver
            Button59.Cursor = System.Windows.Forms.Cursors.Hand
            Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button59.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Button59.ForeColor = System.Drawing.SystemColors.ControlText
            Button59.Location = New System.Drawing.Point(288, 40)
            Button59.Name = "Button59"
            Button59.Size = New System.Drawing.Size(104, 24)
            Button59.TabIndex = 27
            Button59.Text = "Calcular"
            ToolTip1.SetToolTip(Button59, "Calcular alcance en sistemas solares")
            Label105.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label105.ForeColor = System.Drawing.Color.Firebrick
            Label105.Location = New System.Drawing.Point(424, 40)
            Label105.Name = "Label105"
            Label105.Size = New System.Drawing.Size(128, 16)
            Label105.TabIndex = 29
            Label105.Text = "Alcance:"
            Label106.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label106.ForeColor = System.Drawing.Color.Green
            Label106.Location = New System.Drawing.Point(40, 168)
            Label106.Name = "Label106"
            Label106.Size = New System.Drawing.Size(176, 16)
            Label106.TabIndex = 30
            Label106.Text = "Nivel del Deposito"
            Label107.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label107.ForeColor = System.Drawing.Color.DarkBlue
            Label107.Location = New System.Drawing.Point(16, 144)
            Label107.Name = "Label107"
            Label107.Size = New System.Drawing.Size(360, 16)
            Label107.TabIndex = 26
            Label107.Text = "Depositos de Almacenamiento"
            Button60.BackColor = System.Drawing.Color.Silver
            Button60.Cursor = System.Windows.Forms.Cursors.Hand
            Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button60.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Button60.ForeColor = System.Drawing.SystemColors.ControlText
            Button60.Location = New System.Drawing.Point(288, 168)
            Button60.Name = "Button60"
            Button60.Size = New System.Drawing.Size(104, 24)
            Button60.TabIndex = 27
            Button60.Text = "Calcular"
            ToolTip1.SetToolTip(Button60, "Calcular capacidad máxima")
            Label108.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label108.ForeColor = System.Drawing.Color.Firebrick
            Label108.Location = New System.Drawing.Point(416, 168)
            Label108.Name = "Label108"
            Label108.Size = New System.Drawing.Size(96, 56)
            Label108.TabIndex = 29
            Label108.Text = "Máxima Cantidad Almacenable:"
            Label135.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label135.ForeColor = System.Drawing.Color.DarkBlue
            Label135.Location = New System.Drawing.Point(16, 232)
            Label135.Name = "Label135"
            Label135.Size = New System.Drawing.Size(360, 16)
            Label135.TabIndex = 26
            Label135.Text = "Información Adicional"
            alliance.BackColor = System.Drawing.Color.WhiteSmoke
            alliance.Controls.Add(Button17)
            alliance.Controls.Add(popciones)
            alliance.Controls.Add(TextBox13)
            alliance.Controls.Add(Label77)
            alliance.Controls.Add(Label146)
            alliance.Controls.Add(Label147)
            alliance.Controls.Add(TextBox14)
            alliance.Controls.Add(Label148)
            alliance.Controls.Add(TextBox15)
            alliance.Controls.Add(Button18)
            alliance.Controls.Add(Button61)
            alliance.Controls.Add(Button62)
            alliance.Location = New System.Drawing.Point(4, 25)
            alliance.Name = "alliance"
            alliance.Size = New System.Drawing.Size(1016, 580)
            alliance.TabIndex = 11
            alliance.Text = "Alianzas"
            Button17.BackColor = System.Drawing.SystemColors.InactiveCaption
            Button17.Cursor = System.Windows.Forms.Cursors.Hand
            Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button17.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Button17.ForeColor = System.Drawing.SystemColors.ControlLightLight
            Button17.Location = New System.Drawing.Point(780, 449)
            Button17.Name = "Button17"
            Button17.Size = New System.Drawing.Size(216, 21)
            Button17.TabIndex = 102
            Button17.Text = "Cargar alianza"
            popciones.BackColor = System.Drawing.Color.Gray
            popciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            popciones.Controls.Add(tselection)
            popciones.Controls.Add(texdir)
            popciones.Controls.Add(Label183)
            popciones.Controls.Add(Label185)
            popciones.Controls.Add(Label192)
            popciones.Controls.Add(Label193)
            popciones.Controls.Add(Label196)
            popciones.Controls.Add(Label197)
            popciones.Controls.Add(Label157)
            popciones.Controls.Add(Label153)
            popciones.Controls.Add(Label154)
            popciones.Controls.Add(Label151)
            popciones.Controls.Add(Label150)
            popciones.Controls.Add(Label149)
            popciones.Controls.Add(Label167)
            popciones.Controls.Add(Label169)
            popciones.Controls.Add(Label176)
            popciones.Controls.Add(Label177)
            popciones.Controls.Add(Label180)
            popciones.Controls.Add(Label181)
            popciones.Controls.Add(Label199)
            popciones.Controls.Add(Button15)
            popciones.Location = New System.Drawing.Point(570, 84)
            popciones.Name = "popciones"
            popciones.Size = New System.Drawing.Size(428, 236)
            popciones.TabIndex = 101
            popciones.Visible = False
            tselection.BackColor = System.Drawing.Color.WhiteSmoke
            tselection.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            tselection.ForeColor = System.Drawing.SystemColors.ControlText
            tselection.Location = New System.Drawing.Point(180, 92)
            tselection.Name = "tselection"
            tselection.ReadOnly = True
            tselection.Size = New System.Drawing.Size(207, 21)
            tselection.TabIndex = 127
            tselection.Text = ""
            texdir.BackColor = System.Drawing.Color.Beige
            texdir.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            texdir.ForeColor = System.Drawing.SystemColors.ControlText
            texdir.Location = New System.Drawing.Point(38, 187)
            texdir.Name = "texdir"
            texdir.Size = New System.Drawing.Size(311, 21)
            texdir.TabIndex = 126
            texdir.Text = "http://"
            Label183.BackColor = System.Drawing.Color.LightSteelBlue
            Label183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Label183.Cursor = System.Windows.Forms.Cursors.Hand
            Label183.Location = New System.Drawing.Point(39, 117)
            Label183.Name = "Label183"
            Label183.Size = New System.Drawing.Size(20, 20)
            Label183.TabIndex = 111
            Label185.BackColor = System.Drawing.Color.Navy
            Label185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Label185.Cursor = System.Windows.Forms.Cursors.Hand
            Label185.Location = New System.Drawing.Point(61, 117)
            Label185.Name = "Label185"
            Label185.Size = New System.Drawing.Size(20, 20)
            Label185.TabIndex = 113
            Label192.BackColor = System.Drawing.Color.HotPink
            Label192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Label192.Cursor = System.Windows.Forms.Cursors.Hand
            Label192.Location = New System.Drawing.Point(149, 117)
            Label192.Name = "Label192"
            Label192.Size = New System.Drawing.Size(20, 20)
            Label192.TabIndex = 121
            Label193.BackColor = System.Drawing.Color.DarkViolet
            Label193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Label193.Cursor = System.Windows.Forms.Cursors.Hand
            Label193.Location = New System.Drawing.Point(127, 117)
            Label193.Name = "Label193"
            Label193.Size = New System.Drawing.Size(20, 20)
            Label193.TabIndex = 118
            Label196.BackColor = System.Drawing.Color.Purple
            Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Label196.Cursor = System.Windows.Forms.Cursors.Hand
            Label196.Location = New System.Drawing.Point(83, 117)
            Label196.Name = "Label196"
            Label196.Size = New System.Drawing.Size(20, 20)
            Label196.TabIndex = 114
            Label197.BackColor = System.Drawing.Color.Brown
            Label197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Label197.Cursor = System.Windows.Forms.Cursors.Hand
            Label197.Location = New System.Drawing.Point(105, 117)
            Label197.Name = "Label197"
            Label197.Size = New System.Drawing.Size(20, 20)
            Label197.TabIndex = 116
            Label157.BackColor = System.Drawing.Color.White
            Label157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Label157.Cursor = System.Windows.Forms.Cursors.Hand
            Label157.Location = New System.Drawing.Point(105, 71)
            Label157.Name = "Label157"
            Label157.Size = New System.Drawing.Size(20, 20)
            Label157.TabIndex = 107
            Label153.BackColor = System.Drawing.Color.Silver
            Label153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Label153.Cursor = System.Windows.Forms.Cursors.Hand
            Label153.Location = New System.Drawing.Point(83, 71)
            Label153.Name = "Label153"
            Label153.Size = New System.Drawing.Size(20, 20)
            Label153.TabIndex = 105
            Label154.BackColor = System.Drawing.Color.Gray
            Label154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Label154.Cursor = System.Windows.Forms.Cursors.Hand
            Label154.Location = New System.Drawing.Point(61, 71)
            Label154.Name = "Label154"
            Label154.Size = New System.Drawing.Size(20, 20)
            Label154.TabIndex = 104
            Label151.BackColor = System.Drawing.Color.Transparent
            Label151.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Label151.ForeColor = System.Drawing.Color.WhiteSmoke
    End Sub
End Class
