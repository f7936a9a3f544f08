Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(208, 504)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(576, 56)
        Me.Label72.TabIndex = 50
        Me.Label72.Text = "Este programa ha sido desarrollado, sin la autorización, ni colaboración de Gamef" & _
        "orge GmbH. La marca OGame® es propiedad registrada de Gameforge GmbH"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ainicial.ForeColor = System.Drawing.Color.Green
        Me.ainicial.Location = New System.Drawing.Point(208, 360)
        Me.ainicial.Name = "ainicial"
        Me.ainicial.Size = New System.Drawing.Size(576, 56)
        Me.ainicial.TabIndex = 49
        Me.ainicial.Text = "Cargando los datos del sistema.."
        Me.ainicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.imglogo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.imglogo.Image = CType(resources.GetObject("imglogo.Image"), System.Drawing.Image)
        Me.imglogo.Location = New System.Drawing.Point(157, 8)
        Me.imglogo.Name = "imglogo"
        Me.imglogo.Size = New System.Drawing.Size(700, 450)
        Me.imglogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imglogo.TabIndex = 48
        Me.imglogo.TabStop = False
        Me.segurity_icon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.segurity_icon.Cursor = System.Windows.Forms.Cursors.Default
        Me.segurity_icon.Image = CType(resources.GetObject("segurity_icon.Image"), System.Drawing.Image)
        Me.segurity_icon.Location = New System.Drawing.Point(920, 104)
        Me.segurity_icon.Name = "segurity_icon"
        Me.segurity_icon.Size = New System.Drawing.Size(80, 80)
        Me.segurity_icon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.segurity_icon.TabIndex = 59
        Me.segurity_icon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.segurity_icon, "Sistema de seguridad activado")
        Me.segurity_icon.Visible = False
        Me.prod_hora.BackColor = System.Drawing.Color.WhiteSmoke
        Me.prod_hora.Controls.Add(Me.extras2)
        Me.prod_hora.Controls.Add(Me.extras)
        Me.prod_hora.Controls.Add(Me.Button28)
        Me.prod_hora.Controls.Add(Me.Button27)
        Me.prod_hora.Controls.Add(Me.Button26)
        Me.prod_hora.Controls.Add(Me.sumaf)
        Me.prod_hora.Controls.Add(Me.MAXe)
        Me.prod_hora.Controls.Add(Me.Label85)
        Me.prod_hora.Controls.Add(Me.suma2)
        Me.prod_hora.Controls.Add(Me.suma1)
        Me.prod_hora.Controls.Add(Me.e_final)
        Me.prod_hora.Controls.Add(Me.Label84)
        Me.prod_hora.Controls.Add(Me.Button23)
        Me.prod_hora.Controls.Add(Me.cdeuterio)
        Me.prod_hora.Controls.Add(Me.ccristal)
        Me.prod_hora.Controls.Add(Me.cmetal)
        Me.prod_hora.Controls.Add(Me.Label11)
        Me.prod_hora.Controls.Add(Me.Label12)
        Me.prod_hora.Controls.Add(Me.Label13)
        Me.prod_hora.Controls.Add(Me.cfusion)
        Me.prod_hora.Controls.Add(Me.Label15)
        Me.prod_hora.Controls.Add(Me.energia)
        Me.prod_hora.Controls.Add(Me.deuterio)
        Me.prod_hora.Controls.Add(Me.cristal)
        Me.prod_hora.Controls.Add(Me.metal)
        Me.prod_hora.Controls.Add(Me.Label10)
        Me.prod_hora.Controls.Add(Me.Label9)
        Me.prod_hora.Controls.Add(Me.Label8)
        Me.prod_hora.Controls.Add(Me.Label7)
        Me.prod_hora.Controls.Add(Me.fusion)
        Me.prod_hora.Controls.Add(Me.Label6)
        Me.prod_hora.Controls.Add(Me.Button24)
        Me.prod_hora.Controls.Add(Me.nfusion)
        Me.prod_hora.Controls.Add(Me.Label5)
        Me.prod_hora.Controls.Add(Me.Button25)
        Me.prod_hora.Controls.Add(Me.nenergia)
        Me.prod_hora.Controls.Add(Me.Label4)
        Me.prod_hora.Controls.Add(Me.Button29)
        Me.prod_hora.Controls.Add(Me.Button30)
        Me.prod_hora.Controls.Add(Me.Button32)
        Me.prod_hora.Controls.Add(Me.ndeuterio)
        Me.prod_hora.Controls.Add(Me.ncristal)
        Me.prod_hora.Controls.Add(Me.nmetal)
        Me.prod_hora.Controls.Add(Me.Label3)
        Me.prod_hora.Controls.Add(Me.Label2)
        Me.prod_hora.Controls.Add(Me.Label1)
        Me.prod_hora.Controls.Add(Me.Button36)
        Me.prod_hora.Controls.Add(Me.Button37)
        Me.prod_hora.Controls.Add(Me.Button38)
        Me.prod_hora.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.prod_hora.Location = New System.Drawing.Point(4, 25)
        Me.prod_hora.Name = "prod_hora"
        Me.prod_hora.Size = New System.Drawing.Size(1016, 580)
        Me.prod_hora.TabIndex = 0
        Me.prod_hora.Text = "Producción/h"
        Me.prod_hora.Visible = False
        Me.extras2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.extras2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.extras2.Controls.Add(Me.TextBox6)
        Me.extras2.Controls.Add(Me.TextBox7)
        Me.extras2.Controls.Add(Me.TextBox8)
        Me.extras2.Controls.Add(Me.Label117)
        Me.extras2.Controls.Add(Me.Button33)
        Me.extras2.Controls.Add(Me.Label118)
        Me.extras2.Controls.Add(Me.Label119)
        Me.extras2.Controls.Add(Me.Label122)
        Me.extras2.Controls.Add(Me.TextBox9)
        Me.extras2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.extras2.Location = New System.Drawing.Point(336, 392)
        Me.extras2.Name = "extras2"
        Me.extras2.Size = New System.Drawing.Size(312, 184)
        Me.extras2.TabIndex = 49
        Me.extras2.Visible = False
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox6.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Green
        Me.TextBox6.Location = New System.Drawing.Point(16, 32)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(184, 21)
        Me.TextBox6.TabIndex = 46
        Me.TextBox6.Text = "0"
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox7.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Green
        Me.TextBox7.Location = New System.Drawing.Point(16, 72)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(184, 21)
        Me.TextBox7.TabIndex = 46
        Me.TextBox7.Text = "0"
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox8.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Green
        Me.TextBox8.Location = New System.Drawing.Point(16, 112)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(272, 21)
        Me.TextBox8.TabIndex = 46
        Me.TextBox8.Text = "0"
        Me.Label117.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label117.Location = New System.Drawing.Point(16, 16)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(192, 16)
        Me.Label117.TabIndex = 45
        Me.Label117.Text = "Producción por HORA:"
        Me.Button33.BackColor = System.Drawing.Color.Firebrick
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button33.Location = New System.Drawing.Point(288, 8)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(16, 16)
        Me.Button33.TabIndex = 44
        Me.Button33.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button33, "Cerrar")
        Me.Label118.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label118.Location = New System.Drawing.Point(16, 56)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(192, 16)
        Me.Label118.TabIndex = 45
        Me.Label118.Text = "Cantidad Requerida"
        Me.Label119.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label119.Location = New System.Drawing.Point(16, 96)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(280, 16)
        Me.Label119.TabIndex = 45
        Me.Label119.Text = "Tiempo necesario para la producción (h)"
        Me.Label122.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label122.Location = New System.Drawing.Point(16, 136)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(288, 16)
        Me.Label122.TabIndex = 45
        Me.Label122.Text = "Tiempo necesario para la producción (Días)"
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox9.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Green
        Me.TextBox9.Location = New System.Drawing.Point(16, 152)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(272, 21)
        Me.TextBox9.TabIndex = 46
        Me.TextBox9.Text = "0"
        Me.extras.BackColor = System.Drawing.Color.WhiteSmoke
        Me.extras.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.extras.Controls.Add(Me.TextBox1)
        Me.extras.Controls.Add(Me.TextBox2)
        Me.extras.Controls.Add(Me.TextBox3)
        Me.extras.Controls.Add(Me.Label101)
        Me.extras.Controls.Add(Me.Button31)
        Me.extras.Controls.Add(Me.Label102)
        Me.extras.Controls.Add(Me.Label103)
        Me.extras.ForeColor = System.Drawing.SystemColors.ControlText
        Me.extras.Location = New System.Drawing.Point(16, 392)
        Me.extras.Name = "extras"
        Me.extras.Size = New System.Drawing.Size(312, 184)
        Me.extras.TabIndex = 48
        Me.extras.Visible = False
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Green
        Me.TextBox1.Location = New System.Drawing.Point(16, 40)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(168, 21)
        Me.TextBox1.TabIndex = 46
        Me.TextBox1.Text = "0"
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Green
        Me.TextBox2.Location = New System.Drawing.Point(16, 80)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(168, 21)
        Me.TextBox2.TabIndex = 46
        Me.TextBox2.Text = "0"
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox3.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Green
        Me.TextBox3.Location = New System.Drawing.Point(16, 120)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(272, 21)
        Me.TextBox3.TabIndex = 46
        Me.TextBox3.Text = "0"
        Me.Label101.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label101.Location = New System.Drawing.Point(16, 24)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(280, 16)
        Me.Label101.TabIndex = 45
        Me.Label101.Text = "Producción por HORA"
        Me.Button31.BackColor = System.Drawing.Color.Firebrick
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button31.Location = New System.Drawing.Point(288, 8)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(16, 16)
        Me.Button31.TabIndex = 44
        Me.Button31.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button31, "Cerrar")
        Me.Label102.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label102.Location = New System.Drawing.Point(16, 64)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(280, 16)
        Me.Label102.TabIndex = 45
        Me.Label102.Text = "Horas de Producción"
        Me.Label103.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label103.Location = New System.Drawing.Point(16, 104)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(280, 16)
        Me.Label103.TabIndex = 45
        Me.Label103.Text = "PRODUCCIÓN FINAL"
        Me.Button28.BackColor = System.Drawing.Color.Silver
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button28.Location = New System.Drawing.Point(376, 168)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(40, 24)
        Me.Button28.TabIndex = 45
        Me.Button28.Text = "Av"
        Me.ToolTip1.SetToolTip(Me.Button28, "Opciones Avanzadas")
        Me.Button27.BackColor = System.Drawing.Color.Silver
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button27.Location = New System.Drawing.Point(376, 104)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(40, 24)
        Me.Button27.TabIndex = 44
        Me.Button27.Text = "Av"
        Me.ToolTip1.SetToolTip(Me.Button27, "Opciones Avanzadas")
        Me.Button26.BackColor = System.Drawing.Color.Silver
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button26.Location = New System.Drawing.Point(376, 40)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(40, 24)
        Me.Button26.TabIndex = 43
        Me.Button26.Text = "Av"
        Me.ToolTip1.SetToolTip(Me.Button26, "Opciones Avanzadas")
        Me.sumaf.BackColor = System.Drawing.SystemColors.Info
        Me.sumaf.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sumaf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sumaf.Location = New System.Drawing.Point(608, 104)
        Me.sumaf.Name = "sumaf"
        Me.sumaf.Size = New System.Drawing.Size(80, 21)
        Me.sumaf.TabIndex = 39
        Me.sumaf.Text = "0"
        Me.MAXe.BackColor = System.Drawing.SystemColors.Info
        Me.MAXe.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAXe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MAXe.Location = New System.Drawing.Point(296, 344)
        Me.MAXe.Name = "MAXe"
        Me.MAXe.Size = New System.Drawing.Size(96, 21)
        Me.MAXe.TabIndex = 40
        Me.MAXe.Text = "0"
        Me.Label85.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label85.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Green
        Me.Label85.Location = New System.Drawing.Point(176, 344)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(120, 32)
        Me.Label85.TabIndex = 41
        Me.Label85.Text = "ENERGÍA MÁXIMA Producida:"
        Me.suma2.BackColor = System.Drawing.SystemColors.Info
        Me.suma2.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.suma2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.suma2.Location = New System.Drawing.Point(552, 136)
        Me.suma2.Name = "suma2"
        Me.suma2.Size = New System.Drawing.Size(80, 21)
        Me.suma2.TabIndex = 38
        Me.suma2.Text = "0"
        Me.suma1.BackColor = System.Drawing.SystemColors.Info
        Me.suma1.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.suma1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.suma1.Location = New System.Drawing.Point(552, 72)
        Me.suma1.Name = "suma1"
        Me.suma1.Size = New System.Drawing.Size(80, 21)
        Me.suma1.TabIndex = 37
        Me.suma1.Text = "0"
        Me.e_final.BackColor = System.Drawing.Color.Firebrick
        Me.e_final.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e_final.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.e_final.Location = New System.Drawing.Point(640, 344)
        Me.e_final.Name = "e_final"
        Me.e_final.Size = New System.Drawing.Size(96, 21)
        Me.e_final.TabIndex = 35
        Me.e_final.Text = "0"
        Me.ToolTip1.SetToolTip(Me.e_final, "Este resultado puede variar ligeramente en el juego real")
        Me.Label84.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Green
        Me.Label84.Location = New System.Drawing.Point(400, 344)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(240, 32)
        Me.Label84.TabIndex = 36
        Me.Label84.Text = "ENERGÍA Restante al utilizar las Minas y el Sintetizador de Deuterio"
        Me.Button23.BackColor = System.Drawing.Color.Firebrick
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button23.Location = New System.Drawing.Point(16, 344)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(136, 24)
        Me.Button23.TabIndex = 19
        Me.Button23.Text = "Reset"
        Me.cdeuterio.BackColor = System.Drawing.SystemColors.Info
        Me.cdeuterio.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdeuterio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cdeuterio.Location = New System.Drawing.Point(512, 168)
        Me.cdeuterio.Name = "cdeuterio"
        Me.cdeuterio.Size = New System.Drawing.Size(80, 21)
        Me.cdeuterio.TabIndex = 11
        Me.cdeuterio.Text = "0"
        Me.ccristal.BackColor = System.Drawing.SystemColors.Info
        Me.ccristal.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccristal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ccristal.Location = New System.Drawing.Point(512, 104)
        Me.ccristal.Name = "ccristal"
        Me.ccristal.Size = New System.Drawing.Size(80, 21)
        Me.ccristal.TabIndex = 7
        Me.ccristal.Text = "0"
        Me.cmetal.BackColor = System.Drawing.SystemColors.Info
        Me.cmetal.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmetal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmetal.Location = New System.Drawing.Point(512, 40)
        Me.cmetal.Name = "cmetal"
        Me.cmetal.Size = New System.Drawing.Size(80, 21)
        Me.cmetal.TabIndex = 3
        Me.cmetal.Text = "0"
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Firebrick
        Me.Label11.Location = New System.Drawing.Point(424, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 32)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Consumo de ENERGIA:"
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Firebrick
        Me.Label12.Location = New System.Drawing.Point(424, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 32)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Consumo de ENERGIA:"
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Firebrick
        Me.Label13.Location = New System.Drawing.Point(424, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 32)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Consumo de ENERGIA:"
        Me.cfusion.BackColor = System.Drawing.SystemColors.Info
        Me.cfusion.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cfusion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cfusion.Location = New System.Drawing.Point(512, 296)
        Me.cfusion.Name = "cfusion"
        Me.cfusion.Size = New System.Drawing.Size(80, 21)
        Me.cfusion.TabIndex = 18
        Me.cfusion.Text = "0"
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Firebrick
        Me.Label15.Location = New System.Drawing.Point(424, 296)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 32)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "Consumo de DEUTERIO:"
        Me.energia.BackColor = System.Drawing.SystemColors.Info
        Me.energia.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.energia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.energia.Location = New System.Drawing.Point(272, 232)
        Me.energia.Name = "energia"
        Me.energia.Size = New System.Drawing.Size(96, 21)
        Me.energia.TabIndex = 14
        Me.energia.Text = "0"
        Me.deuterio.BackColor = System.Drawing.SystemColors.Info
        Me.deuterio.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deuterio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.deuterio.Location = New System.Drawing.Point(272, 168)
        Me.deuterio.Name = "deuterio"
        Me.deuterio.Size = New System.Drawing.Size(96, 21)
        Me.deuterio.TabIndex = 10
        Me.deuterio.Text = "0"
        Me.cristal.BackColor = System.Drawing.SystemColors.Info
        Me.cristal.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cristal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cristal.Location = New System.Drawing.Point(272, 104)
        Me.cristal.Name = "cristal"
        Me.cristal.Size = New System.Drawing.Size(96, 21)
        Me.cristal.TabIndex = 6
        Me.cristal.Text = "0"
        Me.metal.BackColor = System.Drawing.SystemColors.Info
        Me.metal.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.metal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.metal.Location = New System.Drawing.Point(272, 40)
        Me.metal.Name = "metal"
        Me.metal.Size = New System.Drawing.Size(96, 21)
        Me.metal.TabIndex = 2
        Me.metal.Text = "0"
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Green
        Me.Label10.Location = New System.Drawing.Point(192, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(312, 24)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Producción:"
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Green
        Me.Label9.Location = New System.Drawing.Point(192, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(312, 24)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Producción:"
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(192, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(312, 24)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Producción:"
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(192, 232)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(312, 24)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Producción:"
        Me.fusion.BackColor = System.Drawing.SystemColors.Info
        Me.fusion.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fusion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fusion.Location = New System.Drawing.Point(272, 296)
        Me.fusion.Name = "fusion"
        Me.fusion.Size = New System.Drawing.Size(96, 21)
        Me.fusion.TabIndex = 17
        Me.fusion.Text = "0"
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Green
        Me.Label6.Location = New System.Drawing.Point(192, 296)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(312, 16)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Producción:"
        Me.Button24.BackColor = System.Drawing.Color.Silver
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button24.Location = New System.Drawing.Point(96, 296)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(88, 24)
        Me.Button24.TabIndex = 16
        Me.Button24.Text = "Calcular"
        Me.nfusion.BackColor = System.Drawing.SystemColors.Info
        Me.nfusion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nfusion.Location = New System.Drawing.Point(16, 296)
        Me.nfusion.Name = "nfusion"
        Me.nfusion.Size = New System.Drawing.Size(72, 22)
        Me.nfusion.TabIndex = 15
        Me.nfusion.Text = "0"
        Me.ToolTip1.SetToolTip(Me.nfusion, "Introduce el nivel actual del Edificio")
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label5.Location = New System.Drawing.Point(16, 272)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(312, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Planta de Fusión"
        Me.Button25.BackColor = System.Drawing.Color.Silver
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button25.Location = New System.Drawing.Point(96, 232)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(88, 24)
        Me.Button25.TabIndex = 13
        Me.Button25.Text = "Calcular"
        Me.nenergia.BackColor = System.Drawing.SystemColors.Info
        Me.nenergia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nenergia.Location = New System.Drawing.Point(16, 232)
        Me.nenergia.Name = "nenergia"
        Me.nenergia.Size = New System.Drawing.Size(72, 22)
        Me.nenergia.TabIndex = 12
        Me.nenergia.Text = "0"
        Me.ToolTip1.SetToolTip(Me.nenergia, "Introduce el nivel actual del Edificio")
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.Location = New System.Drawing.Point(16, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(312, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Planta de Energía Solar"
        Me.Button29.BackColor = System.Drawing.Color.Silver
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button29.Location = New System.Drawing.Point(96, 168)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(88, 24)
        Me.Button29.TabIndex = 9
        Me.Button29.Text = "Calcular"
        Me.Button30.BackColor = System.Drawing.Color.Silver
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button30.Location = New System.Drawing.Point(96, 104)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(88, 24)
        Me.Button30.TabIndex = 5
        Me.Button30.Text = "Calcular"
        Me.Button32.BackColor = System.Drawing.Color.Silver
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button32.Location = New System.Drawing.Point(96, 40)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(88, 24)
        Me.Button32.TabIndex = 1
        Me.Button32.Text = "Calcular"
        Me.ndeuterio.BackColor = System.Drawing.SystemColors.Info
        Me.ndeuterio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ndeuterio.Location = New System.Drawing.Point(16, 168)
        Me.ndeuterio.Name = "ndeuterio"
        End Sub
#End Region

    End Class
