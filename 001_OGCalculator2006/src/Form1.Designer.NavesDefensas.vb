Imports System.ComponentModel
Imports System.Resources

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Código generado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()

        Me.Button48.Text = "Reset"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Firebrick
        Me.Label68.Location = New System.Drawing.Point(32, 312)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(120, 16)
        Me.Label68.TabIndex = 61
        Me.Label68.Text = "METAL:"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label69.Location = New System.Drawing.Point(16, 288)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(176, 24)
        Me.Label69.TabIndex = 59
        Me.Label69.Text = "Coste del Nivel 1"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Firebrick
        Me.Label70.Location = New System.Drawing.Point(32, 336)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(120, 16)
        Me.Label70.TabIndex = 62
        Me.Label70.Text = "CRISTAL:"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Firebrick
        Me.Label71.Location = New System.Drawing.Point(32, 360)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(128, 16)
        Me.Label71.TabIndex = 60
        Me.Label71.Text = "DEUTERIO:"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label86.Location = New System.Drawing.Point(16, 16)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(200, 24)
        Me.Label86.TabIndex = 59
        Me.Label86.Text = "Lista de Tecnologías"
        '
        'Cos_niv3
        '
        Me.Cos_niv3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Cos_niv3.Controls.Add(Me.CheckBox3)
        Me.Cos_niv3.Controls.Add(Me.Button14)
        Me.Cos_niv3.Controls.Add(Me.Label139)
        Me.Cos_niv3.Controls.Add(Me.lcompra1e)
        Me.Cos_niv3.Controls.Add(Me.lcompra1d)
        Me.Cos_niv3.Controls.Add(Me.lcompra1b)
        Me.Cos_niv3.Controls.Add(Me.Label140)
        Me.Cos_niv3.Controls.Add(Me.lcompra1a)
        Me.Cos_niv3.Controls.Add(Me.lcompra1c)
        Me.Cos_niv3.Controls.Add(Me.Label141)
        Me.Cos_niv3.Controls.Add(Me.Label142)
        Me.Cos_niv3.Controls.Add(Me.Label143)
        Me.Cos_niv3.Controls.Add(Me.crista6)
        Me.Cos_niv3.Controls.Add(Me.meta6)
        Me.Cos_niv3.Controls.Add(Me.deuteri6)
        Me.Cos_niv3.Controls.Add(Me.crista5)
        Me.Cos_niv3.Controls.Add(Me.meta5)
        Me.Cos_niv3.Controls.Add(Me.deuteri5)
        Me.Cos_niv3.Controls.Add(Me.Button49)
        Me.Cos_niv3.Controls.Add(Me.Button50)
        Me.Cos_niv3.Controls.Add(Me.Label120)
        Me.Cos_niv3.Controls.Add(Me.ac2)
        Me.Cos_niv3.Controls.Add(Me.ac1)
        Me.Cos_niv3.Controls.Add(Me.ac3)
        Me.Cos_niv3.Controls.Add(Me.ayuda_naves)
        Me.Cos_niv3.Controls.Add(Me.Label98)
        Me.Cos_niv3.Controls.Add(Me.Button51)
        Me.Cos_niv3.Controls.Add(Me.Label49)
        Me.Cos_niv3.Controls.Add(Me.Label50)
        Me.Cos_niv3.Controls.Add(Me.Label51)
        Me.Cos_niv3.Controls.Add(Me.Label52)
        Me.Cos_niv3.Controls.Add(Me.niv4)
        Me.Cos_niv3.Controls.Add(Me.Label53)
        Me.Cos_niv3.Controls.Add(Me.Button52)
        Me.Cos_niv3.Controls.Add(Me.Label46)
        Me.Cos_niv3.Controls.Add(Me.Label47)
        Me.Cos_niv3.Controls.Add(Me.Label48)
        Me.Cos_niv3.Controls.Add(Me.Label54)
        Me.Cos_niv3.Controls.Add(Me.ListBox2)
        Me.Cos_niv3.Controls.Add(Me.Label123)
        Me.Cos_niv3.Controls.Add(Me.Label126)
        Me.Cos_niv3.Controls.Add(Me.Label127)
        Me.Cos_niv3.Controls.Add(Me.Label128)
        Me.Cos_niv3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Cos_niv3.Location = New System.Drawing.Point(4, 25)
        Me.Cos_niv3.Name = "Cos_niv3"
        Me.Cos_niv3.Size = New System.Drawing.Size(1016, 580)
        Me.Cos_niv3.TabIndex = 4
        Me.Cos_niv3.Text = "Naves"
        Me.Cos_niv3.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.CheckBox3.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox3.Location = New System.Drawing.Point(392, 68)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(209, 24)
        Me.CheckBox3.TabIndex = 124
        Me.CheckBox3.Text = "Acumular automaticamente."
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.SteelBlue
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button14.Location = New System.Drawing.Point(736, 235)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(256, 21)
        Me.Button14.TabIndex = 123
        Me.Button14.Text = "Borrar seleccion"
        Me.Button14.Visible = False
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label139.Location = New System.Drawing.Point(364, 183)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(63, 16)
        Me.Label139.TabIndex = 121
        Me.Label139.Text = "CANT."
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lcompra1e
        '
        Me.lcompra1e.BackColor = System.Drawing.SystemColors.Info
        Me.lcompra1e.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lcompra1e.Enabled = False
        Me.lcompra1e.ItemHeight = 16
        Me.lcompra1e.Location = New System.Drawing.Point(632, 208)
        Me.lcompra1e.Name = "lcompra1e"
        Me.lcompra1e.Size = New System.Drawing.Size(100, 178)
        Me.lcompra1e.TabIndex = 118
        '
        'lcompra1d
        '
        Me.lcompra1d.BackColor = System.Drawing.SystemColors.Info
        Me.lcompra1d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lcompra1d.Enabled = False
        Me.lcompra1d.ItemHeight = 16
        Me.lcompra1d.Location = New System.Drawing.Point(536, 208)
        Me.lcompra1d.Name = "lcompra1d"
        Me.lcompra1d.Size = New System.Drawing.Size(100, 178)
        Me.lcompra1d.TabIndex = 117
        '
        'lcompra1b
        '
        Me.lcompra1b.BackColor = System.Drawing.SystemColors.Info
        Me.lcompra1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lcompra1b.Enabled = False
        Me.lcompra1b.ItemHeight = 16
        Me.lcompra1b.Location = New System.Drawing.Point(355, 208)
        Me.lcompra1b.Name = "lcompra1b"
        Me.lcompra1b.Size = New System.Drawing.Size(86, 178)
        Me.lcompra1b.TabIndex = 116
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label140.Location = New System.Drawing.Point(216, 184)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(192, 16)
        Me.Label140.TabIndex = 114
        Me.Label140.Text = "Lista de Construcción"
        '
        'lcompra1a
        '
        Me.lcompra1a.BackColor = System.Drawing.SystemColors.Info
        Me.lcompra1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lcompra1a.ItemHeight = 16
        Me.lcompra1a.Location = New System.Drawing.Point(216, 208)
        Me.lcompra1a.Name = "lcompra1a"
        Me.lcompra1a.Size = New System.Drawing.Size(140, 178)
        Me.lcompra1a.TabIndex = 113
        '
        'lcompra1c
        '
        Me.lcompra1c.BackColor = System.Drawing.SystemColors.Info
        Me.lcompra1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lcompra1c.Enabled = False
        Me.lcompra1c.ItemHeight = 16
        Me.lcompra1c.Location = New System.Drawing.Point(440, 208)
        Me.lcompra1c.Name = "lcompra1c"
        Me.lcompra1c.Size = New System.Drawing.Size(100, 178)
        Me.lcompra1c.TabIndex = 115
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label141.Location = New System.Drawing.Point(452, 183)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(63, 16)
        Me.Label141.TabIndex = 122
        Me.Label141.Text = "METAL"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label142.Location = New System.Drawing.Point(556, 183)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(63, 16)
        Me.Label142.TabIndex = 119
        Me.Label142.Text = "CRISTAL"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label143.Location = New System.Drawing.Point(644, 183)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(76, 16)
        Me.Label143.TabIndex = 120
        Me.Label143.Text = "DEUTERIO"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'crista6
        '
        Me.crista6.BackColor = System.Drawing.SystemColors.Info
        Me.crista6.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crista6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.crista6.Location = New System.Drawing.Point(312, 128)
        Me.crista6.Name = "crista6"
        Me.crista6.ReadOnly = True
        Me.crista6.Size = New System.Drawing.Size(160, 21)
        Me.crista6.TabIndex = 49
        Me.crista6.Text = "0"
        '
        'meta6
        '
        Me.meta6.BackColor = System.Drawing.SystemColors.Info
        Me.meta6.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meta6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.meta6.Location = New System.Drawing.Point(312, 104)
        Me.meta6.Name = "meta6"
        Me.meta6.ReadOnly = True
        Me.meta6.Size = New System.Drawing.Size(160, 21)
        Me.meta6.TabIndex = 47
        Me.meta6.Text = "0"
        '
        'deuteri6
        '
        Me.deuteri6.BackColor = System.Drawing.SystemColors.Info
        Me.deuteri6.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deuteri6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.deuteri6.Location = New System.Drawing.Point(312, 152)
        Me.deuteri6.Name = "deuteri6"
        Me.deuteri6.ReadOnly = True
        Me.deuteri6.Size = New System.Drawing.Size(160, 21)
        Me.deuteri6.TabIndex = 48
        Me.deuteri6.Text = "0"
        '
        'crista5
        '
        Me.crista5.BackColor = System.Drawing.SystemColors.Info
        Me.crista5.ForeColor = System.Drawing.Color.Black
        Me.crista5.Location = New System.Drawing.Point(120, 328)
        Me.crista5.Name = "crista5"
        Me.crista5.ReadOnly = True
        Me.crista5.Size = New System.Drawing.Size(88, 22)
        Me.crista5.TabIndex = 37
        Me.crista5.Text = "0"
        '
        'meta5
        '
        Me.meta5.BackColor = System.Drawing.SystemColors.Info
        Me.meta5.ForeColor = System.Drawing.Color.Black
        Me.meta5.Location = New System.Drawing.Point(120, 304)
        Me.meta5.Name = "meta5"
        Me.meta5.ReadOnly = True
        Me.meta5.Size = New System.Drawing.Size(88, 22)
        Me.meta5.TabIndex = 35
        Me.meta5.Text = "0"
        '
        'deuteri5
        '
        Me.deuteri5.BackColor = System.Drawing.SystemColors.Info
        Me.deuteri5.ForeColor = System.Drawing.Color.Black
        Me.deuteri5.Location = New System.Drawing.Point(120, 352)
        Me.deuteri5.Name = "deuteri5"
        Me.deuteri5.ReadOnly = True
        Me.deuteri5.Size = New System.Drawing.Size(88, 22)
        Me.deuteri5.TabIndex = 36
        Me.deuteri5.Text = "0"
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Firebrick
        Me.Button49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button49.Location = New System.Drawing.Point(736, 257)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(256, 21)
        Me.Button49.TabIndex = 99
        Me.Button49.Text = "Reset"
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Silver
        Me.Button50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button50.Location = New System.Drawing.Point(736, 208)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(256, 24)
        Me.Button50.TabIndex = 94
        Me.Button50.Text = "ACUMULAR"
        Me.ToolTip1.SetToolTip(Me.Button50, "Pulsa aquí, para acumular precios")
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label120.Location = New System.Drawing.Point(736, 288)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(192, 16)
        Me.Label120.TabIndex = 98
        Me.Label120.Text = "Coste ACUMULADO"
        '
        'ac2
        '
        Me.ac2.BackColor = System.Drawing.SystemColors.Info
        Me.ac2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ac2.ForeColor = System.Drawing.Color.Black
        Me.ac2.Location = New System.Drawing.Point(832, 336)
        Me.ac2.Name = "ac2"
        Me.ac2.ReadOnly = True
        Me.ac2.Size = New System.Drawing.Size(160, 21)
        Me.ac2.TabIndex = 97
        Me.ac2.Text = "0"
        '
        'ac1
        '
        Me.ac1.BackColor = System.Drawing.SystemColors.Info
        Me.ac1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ac1.ForeColor = System.Drawing.Color.Black
        Me.ac1.Location = New System.Drawing.Point(832, 312)
        Me.ac1.Name = "ac1"
        Me.ac1.ReadOnly = True
        Me.ac1.Size = New System.Drawing.Size(160, 21)
        Me.ac1.TabIndex = 95
        Me.ac1.Text = "0"
        '
        'ac3
        '
        Me.ac3.BackColor = System.Drawing.SystemColors.Info
        Me.ac3.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ac3.ForeColor = System.Drawing.Color.Black
        Me.ac3.Location = New System.Drawing.Point(832, 360)
        Me.ac3.Name = "ac3"
        Me.ac3.ReadOnly = True
        Me.ac3.Size = New System.Drawing.Size(160, 21)
        Me.ac3.TabIndex = 96
        Me.ac3.Text = "0"
        '
        'ayuda_naves
        '
        Me.ayuda_naves.Location = New System.Drawing.Point(24, 408)
        Me.ayuda_naves.Multiline = True
        Me.ayuda_naves.Name = "ayuda_naves"
        Me.ayuda_naves.ReadOnly = True
        Me.ayuda_naves.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ayuda_naves.Size = New System.Drawing.Size(968, 160)
        Me.ayuda_naves.TabIndex = 93
        Me.ayuda_naves.Text = "Nada seleccionado"
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label98.Location = New System.Drawing.Point(16, 384)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(168, 16)
        Me.Label98.TabIndex = 92
        Me.Label98.Text = "Información Adicional:"
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Silver
        Me.Button51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button51.Location = New System.Drawing.Point(392, 40)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(88, 24)
        Me.Button51.TabIndex = 55
        Me.Button51.Text = "Calcular"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Firebrick
        Me.Label49.Location = New System.Drawing.Point(224, 104)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(136, 16)
        Me.Label49.TabIndex = 52
        Me.Label49.Text = "METAL:"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label50.Location = New System.Drawing.Point(216, 80)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(192, 16)
        Me.Label50.TabIndex = 50
        Me.Label50.Text = "Coste TOTAL"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Firebrick
        Me.Label51.Location = New System.Drawing.Point(224, 128)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(136, 16)
        Me.Label51.TabIndex = 53
        Me.Label51.Text = "CRISTAL:"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Firebrick
        Me.Label52.Location = New System.Drawing.Point(224, 152)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(152, 16)
        Me.Label52.TabIndex = 51
        Me.Label52.Text = "DEUTERIO:"
        '
        'niv4
        '
        Me.niv4.BackColor = System.Drawing.SystemColors.Info
        Me.niv4.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.niv4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.niv4.Location = New System.Drawing.Point(296, 40)
        Me.niv4.Name = "niv4"
        Me.niv4.Size = New System.Drawing.Size(88, 21)
        Me.niv4.TabIndex = 45
        Me.niv4.Text = "0"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Green
        Me.Label53.Location = New System.Drawing.Point(216, 40)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(80, 32)
        Me.Label53.TabIndex = 46
        Me.Label53.Text = "Cantidad a Fabricar:"
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.Firebrick
        Me.Button52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button52.Location = New System.Drawing.Point(488, 40)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(80, 24)
        Me.Button52.TabIndex = 54
        Me.Button52.Text = "Reset"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Firebrick
        Me.Label46.Location = New System.Drawing.Point(32, 304)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(136, 16)
        Me.Label46.TabIndex = 40
        Me.Label46.Text = "METAL:"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label47.Location = New System.Drawing.Point(16, 280)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(128, 16)
        Me.Label47.TabIndex = 38
        Me.Label47.Text = "Coste de 1 Unidad"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Firebrick
        Me.Label48.Location = New System.Drawing.Point(32, 328)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(136, 16)
        Me.Label48.TabIndex = 41
        Me.Label48.Text = "CRISTAL:"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Firebrick
        Me.Label54.Location = New System.Drawing.Point(32, 352)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(152, 16)
        Me.Label54.TabIndex = 39
        Me.Label54.Text = "DEUTERIO:"
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.SystemColors.Info
        Me.ListBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Items.AddRange(New Object() {"Nave pequeña de carga", "Nave grande de carga", "Cazador ligero", "Cazador pesado", "Crucero", "Nave de Batalla", "Colonizador", "Reciclador", "Sonda de espionaje", "Bombardero", "Satélite solar", "Destructor", "Estrella de la muerte"})
        Me.ListBox2.Location = New System.Drawing.Point(16, 40)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(176, 228)
        Me.ListBox2.TabIndex = 1
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label123.Location = New System.Drawing.Point(16, 16)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(192, 24)
        Me.Label123.TabIndex = 38
        Me.Label123.Text = "Lista de Naves"
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Firebrick
        Me.Label126.Location = New System.Drawing.Point(744, 312)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(136, 16)
        Me.Label126.TabIndex = 52
        Me.Label126.Text = "METAL:"
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Firebrick
        Me.Label127.Location = New System.Drawing.Point(744, 336)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(136, 16)
        Me.Label127.TabIndex = 53
        Me.Label127.Text = "CRISTAL:"
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Firebrick
        Me.Label128.Location = New System.Drawing.Point(744, 360)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(152, 16)
        Me.Label128.TabIndex = 51
        Me.Label128.Text = "DEUTERIO:"
        '
        'Cos_niv4
        '
        Me.Cos_niv4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Cos_niv4.Controls.Add(Me.CheckBox4)
        Me.Cos_niv4.Controls.Add(Me.Label114)
        Me.Cos_niv4.Controls.Add(Me.lcompra2e)
        Me.Cos_niv4.Controls.Add(Me.lcompra2d)
        Me.Cos_niv4.Controls.Add(Me.lcompra2b)
        Me.Cos_niv4.Controls.Add(Me.Label113)
        Me.Cos_niv4.Controls.Add(Me.lcompra2a)
        Me.Cos_niv4.Controls.Add(Me.crista4)
        Me.Cos_niv4.Controls.Add(Me.meta4)
        Me.Cos_niv4.Controls.Add(Me.deuteri4)
        Me.Cos_niv4.Controls.Add(Me.crista3)
        Me.Cos_niv4.Controls.Add(Me.meta3)
        Me.Cos_niv4.Controls.Add(Me.deuteri3)
        Me.Cos_niv4.Controls.Add(Me.Label125)
        Me.Cos_niv4.Controls.Add(Me.Button53)
        Me.Cos_niv4.Controls.Add(Me.Button54)
        Me.Cos_niv4.Controls.Add(Me.Label121)
        Me.Cos_niv4.Controls.Add(Me.ac5)
        Me.Cos_niv4.Controls.Add(Me.ac4)
        Me.Cos_niv4.Controls.Add(Me.ac6)
        Me.Cos_niv4.Controls.Add(Me.ayuda_def)
        Me.Cos_niv4.Controls.Add(Me.Label99)
        Me.Cos_niv4.Controls.Add(Me.Button55)
        Me.Cos_niv4.Controls.Add(Me.Label55)
        Me.Cos_niv4.Controls.Add(Me.Label56)
        Me.Cos_niv4.Controls.Add(Me.Label57)
        Me.Cos_niv4.Controls.Add(Me.Label59)
        Me.Cos_niv4.Controls.Add(Me.niv3)
        Me.Cos_niv4.Controls.Add(Me.Label60)
        Me.Cos_niv4.Controls.Add(Me.Button56)
        Me.Cos_niv4.Controls.Add(Me.Label61)
        Me.Cos_niv4.Controls.Add(Me.Label62)
        Me.Cos_niv4.Controls.Add(Me.Label78)
        Me.Cos_niv4.Controls.Add(Me.Label79)
        Me.Cos_niv4.Controls.Add(Me.ListBox3)
        Me.Cos_niv4.Controls.Add(Me.Label129)
        Me.Cos_niv4.Controls.Add(Me.Label130)
        Me.Cos_niv4.Controls.Add(Me.Label131)
        Me.Cos_niv4.Controls.Add(Me.lcompra2c)
        Me.Cos_niv4.Controls.Add(Me.Label132)
        Me.Cos_niv4.Controls.Add(Me.Label133)
        Me.Cos_niv4.Controls.Add(Me.Label138)
        Me.Cos_niv4.Controls.Add(Me.Button13)
        Me.Cos_niv4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Cos_niv4.Location = New System.Drawing.Point(4, 25)
        Me.Cos_niv4.Name = "Cos_niv4"
        Me.Cos_niv4.Size = New System.Drawing.Size(1016, 580)
        Me.Cos_niv4.TabIndex = 5
        Me.Cos_niv4.Text = "Defensas"
        Me.Cos_niv4.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.CheckBox4.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox4.Location = New System.Drawing.Point(392, 68)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(209, 24)
        Me.CheckBox4.TabIndex = 125
        Me.CheckBox4.Text = "Acumular automaticamente."
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label114.Location = New System.Drawing.Point(364, 184)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(63, 16)
        Me.Label114.TabIndex = 112
        Me.Label114.Text = "CANT."
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lcompra2e
        '
        Me.lcompra2e.BackColor = System.Drawing.SystemColors.Info
        Me.lcompra2e.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lcompra2e.Enabled = False
        Me.lcompra2e.ItemHeight = 16
        Me.lcompra2e.Location = New System.Drawing.Point(631, 208)
        Me.lcompra2e.Name = "lcompra2e"
        Me.lcompra2e.Size = New System.Drawing.Size(100, 178)
        Me.lcompra2e.TabIndex = 111
        '
        'lcompra2d
        '
        Me.lcompra2d.BackColor = System.Drawing.SystemColors.Info
        Me.lcompra2d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lcompra2d.Enabled = False
        Me.lcompra2d.ItemHeight = 16
        Me.lcompra2d.Location = New System.Drawing.Point(532, 208)
        Me.lcompra2d.Name = "lcompra2d"
        Me.lcompra2d.Size = New System.Drawing.Size(100, 178)
        Me.lcompra2d.TabIndex = 110
        '
        'lcompra2b
        '
        Me.lcompra2b.BackColor = System.Drawing.SystemColors.Info
        Me.lcompra2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lcompra2b.Enabled = False
        Me.lcompra2b.ItemHeight = 16
        Me.lcompra2b.Location = New System.Drawing.Point(355, 208)
        Me.lcompra2b.Name = "lcompra2b"
        Me.lcompra2b.Size = New System.Drawing.Size(79, 178)
        Me.lcompra2b.TabIndex = 109
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label113.Location = New System.Drawing.Point(216, 184)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(192, 16)
        Me.Label113.TabIndex = 108
        Me.Label113.Text = "Lista de Construcción"
        '
        'lcompra2a
        '
        Me.lcompra2a.BackColor = System.Drawing.SystemColors.Info
        Me.lcompra2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lcompra2a.ItemHeight = 16
        Me.lcompra2a.Location = New System.Drawing.Point(216, 208)
        Me.lcompra2a.Name = "lcompra2a"
        Me.lcompra2a.Size = New System.Drawing.Size(140, 178)
        Me.lcompra2a.TabIndex = 107
        '
        'crista4
        '
        Me.crista4.BackColor = System.Drawing.SystemColors.Info
        Me.crista4.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crista4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.crista4.Location = New System.Drawing.Point(312, 128)
        Me.crista4.Name = "crista4"
        Me.crista4.ReadOnly = True
        Me.crista4.Size = New System.Drawing.Size(160, 21)
        Me.crista4.TabIndex = 67
        Me.crista4.Text = "0"
        '
        'meta4
        '
        Me.meta4.BackColor = System.Drawing.SystemColors.Info
        Me.meta4.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meta4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.meta4.Location = New System.Drawing.Point(312, 104)
        Me.meta4.Name = "meta4"
        Me.meta4.ReadOnly = True
        Me.meta4.Size = New System.Drawing.Size(160, 21)
        Me.meta4.TabIndex = 65
        Me.meta4.Text = "0"
        '
        'deuteri4
        '
        Me.deuteri4.BackColor = System.Drawing.SystemColors.Info
        Me.deuteri4.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deuteri4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.deuteri4.Location = New System.Drawing.Point(312, 152)
        Me.deuteri4.Name = "deuteri4"
        Me.deuteri4.ReadOnly = True
        Me.deuteri4.Size = New System.Drawing.Size(160, 21)
        Me.deuteri4.TabIndex = 66
        Me.deuteri4.Text = "0"
        '
        'crista3
        '
        Me.crista3.BackColor = System.Drawing.SystemColors.Info
        Me.crista3.ForeColor = System.Drawing.Color.Black
        Me.crista3.Location = New System.Drawing.Point(120, 320)
        Me.crista3.Name = "crista3"
        Me.crista3.ReadOnly = True
        Me.crista3.Size = New System.Drawing.Size(88, 22)
        Me.crista3.TabIndex = 58
        Me.crista3.Text = "0"
        '
        'meta3
        '
        Me.meta3.BackColor = System.Drawing.SystemColors.Info
        Me.meta3.ForeColor = System.Drawing.Color.Black
        Me.meta3.Location = New System.Drawing.Point(120, 296)
        Me.meta3.Name = "meta3"
        Me.meta3.ReadOnly = True
        Me.meta3.Size = New System.Drawing.Size(88, 22)
        Me.meta3.TabIndex = 56
        Me.meta3.Text = "0"
        '
        'deuteri3
        '
        Me.deuteri3.BackColor = System.Drawing.SystemColors.Info
        Me.deuteri3.ForeColor = System.Drawing.Color.Black
        Me.deuteri3.Location = New System.Drawing.Point(120, 344)
        Me.deuteri3.Name = "deuteri3"
        Me.deuteri3.ReadOnly = True
        Me.deuteri3.Size = New System.Drawing.Size(88, 22)
        Me.deuteri3.TabIndex = 57
        Me.deuteri3.Text = "0"
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label125.Location = New System.Drawing.Point(16, 16)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(192, 24)
        Me.Label125.TabIndex = 106
        Me.Label125.Text = "Lista de Defensas"
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Firebrick
    End Sub

#End Region

End Class
