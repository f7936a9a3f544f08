Partial Public Class notas
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents sizes As System.Windows.Forms.Label
    Friend WithEvents mensaje6 As System.Windows.Forms.RichTextBox
    Friend WithEvents tab As System.Windows.Forms.TabControl
    Friend WithEvents Notasuser As System.Windows.Forms.TabPage
    Friend WithEvents Escombros As System.Windows.Forms.TabPage
    Friend WithEvents Espionaje As System.Windows.Forms.TabPage
    Friend WithEvents Colonizables As System.Windows.Forms.TabPage
    Friend WithEvents Atacantes As System.Windows.Forms.TabPage
    Friend WithEvents Alianza As System.Windows.Forms.TabPage
    Friend WithEvents mensaje2 As System.Windows.Forms.RichTextBox
    Friend WithEvents mensaje3 As System.Windows.Forms.RichTextBox
    Friend WithEvents mensaje4 As System.Windows.Forms.RichTextBox
    Friend WithEvents mensaje5 As System.Windows.Forms.RichTextBox
    Friend WithEvents mensaje1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents batalla As System.Windows.Forms.TabPage
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents mensaje7 As System.Windows.Forms.RichTextBox
    Friend WithEvents asistente As System.Windows.Forms.Panel
    Friend WithEvents coords As System.Windows.Forms.TextBox
    Friend WithEvents planet As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents nom As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(notas))
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.mensaje6 = New System.Windows.Forms.RichTextBox
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.sizes = New System.Windows.Forms.Label
        Me.tab = New System.Windows.Forms.TabControl
        Me.Alianza = New System.Windows.Forms.TabPage
        Me.mensaje1 = New System.Windows.Forms.RichTextBox
        Me.Colonizables = New System.Windows.Forms.TabPage
        Me.mensaje2 = New System.Windows.Forms.RichTextBox
        Me.Escombros = New System.Windows.Forms.TabPage
        Me.mensaje3 = New System.Windows.Forms.RichTextBox
        Me.Espionaje = New System.Windows.Forms.TabPage
        Me.mensaje4 = New System.Windows.Forms.RichTextBox
        Me.batalla = New System.Windows.Forms.TabPage
        Me.mensaje7 = New System.Windows.Forms.RichTextBox
        Me.Atacantes = New System.Windows.Forms.TabPage
        Me.mensaje5 = New System.Windows.Forms.RichTextBox
        Me.Notasuser = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.asistente = New System.Windows.Forms.Panel
        Me.Button8 = New System.Windows.Forms.Button
        Me.coords = New System.Windows.Forms.TextBox
        Me.planet = New System.Windows.Forms.TextBox
        Me.nom = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.tab.SuspendLayout()
        Me.Alianza.SuspendLayout()
        Me.Colonizables.SuspendLayout()
        Me.Escombros.SuspendLayout()
        Me.Espionaje.SuspendLayout()
        Me.batalla.SuspendLayout()
        Me.Atacantes.SuspendLayout()
        Me.Notasuser.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.asistente.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(683, 302)
        Me.Label3.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(683, 39)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "  Notas"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.Location = New System.Drawing.Point(585, 7)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 28)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Guardar"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Location = New System.Drawing.Point(493, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 28)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Cancelar"
        '
        'mensaje6
        '
        Me.mensaje6.BackColor = System.Drawing.SystemColors.Info
        Me.mensaje6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mensaje6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mensaje6.Location = New System.Drawing.Point(0, 0)
        Me.mensaje6.Name = "mensaje6"
        Me.mensaje6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.mensaje6.Size = New System.Drawing.Size(675, 135)
        Me.mensaje6.TabIndex = 11
        Me.mensaje6.Text = ""
        '
        'Button20
        '
        Me.Button20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button20.Location = New System.Drawing.Point(612, 6)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(28, 27)
        Me.Button20.TabIndex = 16
        Me.Button20.Text = "N"
        Me.ToolTip1.SetToolTip(Me.Button20, "Ventana Normal")
        '
        'Button19
        '
        Me.Button19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button19.Location = New System.Drawing.Point(646, 6)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(28, 27)
        Me.Button19.TabIndex = 17
        Me.Button19.Text = "G"
        Me.ToolTip1.SetToolTip(Me.Button19, "Ventana Grande")
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.Location = New System.Drawing.Point(10, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(27, 27)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "-"
        Me.ToolTip1.SetToolTip(Me.Button2, "Disminuir tamaño de la Fuente")
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button4.Location = New System.Drawing.Point(70, 7)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(27, 27)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "+"
        Me.ToolTip1.SetToolTip(Me.Button4, "Aumentar tamaño de la Fuente")
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.Location = New System.Drawing.Point(40, 7)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(27, 27)
        Me.Button5.TabIndex = 19
        Me.Button5.Text = "N"
        Me.ToolTip1.SetToolTip(Me.Button5, "Tamaño normal")
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.Color.Firebrick
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button6.Location = New System.Drawing.Point(656, 9)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(16, 15)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button6, "Cerrar asistente")
        '
        'sizes
        '
        Me.sizes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sizes.BackColor = System.Drawing.SystemColors.Info
        Me.sizes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sizes.ForeColor = System.Drawing.Color.Black
        Me.sizes.Location = New System.Drawing.Point(102, 7)
        Me.sizes.Name = "sizes"
        Me.sizes.Size = New System.Drawing.Size(47, 27)
        Me.sizes.TabIndex = 20
        Me.sizes.Text = "9.0"
        Me.sizes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tab
        '
        Me.tab.Controls.Add(Me.Alianza)
        Me.tab.Controls.Add(Me.Colonizables)
        Me.tab.Controls.Add(Me.Escombros)
        Me.tab.Controls.Add(Me.Espionaje)
        Me.tab.Controls.Add(Me.batalla)
        Me.tab.Controls.Add(Me.Atacantes)
        Me.tab.Controls.Add(Me.Notasuser)
        Me.tab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tab.Location = New System.Drawing.Point(0, 39)
        Me.tab.Name = "tab"
        Me.tab.SelectedIndex = 0
        Me.tab.Size = New System.Drawing.Size(683, 161)
        Me.tab.TabIndex = 21
        '
        'Alianza
        '
        Me.Alianza.Controls.Add(Me.mensaje1)
        Me.Alianza.Location = New System.Drawing.Point(4, 25)
        Me.Alianza.Name = "Alianza"
        Me.Alianza.Size = New System.Drawing.Size(675, 132)
        Me.Alianza.TabIndex = 5
        Me.Alianza.Text = "Alianza"
        '
        'mensaje1
        '
        Me.mensaje1.BackColor = System.Drawing.SystemColors.Info
        Me.mensaje1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mensaje1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mensaje1.Location = New System.Drawing.Point(0, 0)
        Me.mensaje1.Name = "mensaje1"
        Me.mensaje1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.mensaje1.Size = New System.Drawing.Size(675, 132)
        Me.mensaje1.TabIndex = 12
        Me.mensaje1.Text = ""
        '
        'Colonizables
        '
        Me.Colonizables.Controls.Add(Me.mensaje2)
        Me.Colonizables.Location = New System.Drawing.Point(4, 22)
        Me.Colonizables.Name = "Colonizables"
        Me.Colonizables.Size = New System.Drawing.Size(675, 135)
        Me.Colonizables.TabIndex = 3
        Me.Colonizables.Text = "Coord. Colonizables"
        '
        'mensaje2
        '
        Me.mensaje2.BackColor = System.Drawing.SystemColors.Info
        Me.mensaje2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mensaje2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mensaje2.Location = New System.Drawing.Point(0, 0)
        Me.mensaje2.Name = "mensaje2"
        Me.mensaje2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.mensaje2.Size = New System.Drawing.Size(675, 135)
        Me.mensaje2.TabIndex = 12
        Me.mensaje2.Text = ""
        '
        'Escombros
        '
        Me.Escombros.Controls.Add(Me.mensaje3)
        Me.Escombros.Location = New System.Drawing.Point(4, 22)
        Me.Escombros.Name = "Escombros"
        Me.Escombros.Size = New System.Drawing.Size(675, 135)
        Me.Escombros.TabIndex = 1
        Me.Escombros.Text = "Escombros"
        '
        'mensaje3
        '
        Me.mensaje3.BackColor = System.Drawing.SystemColors.Info
        Me.mensaje3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mensaje3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mensaje3.Location = New System.Drawing.Point(0, 0)
        Me.mensaje3.Name = "mensaje3"
        Me.mensaje3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.mensaje3.Size = New System.Drawing.Size(675, 135)
        Me.mensaje3.TabIndex = 12
        Me.mensaje3.Text = ""
        '
        'Espionaje
        '
        Me.Espionaje.Controls.Add(Me.mensaje4)
        Me.Espionaje.Location = New System.Drawing.Point(4, 22)
        Me.Espionaje.Name = "Espionaje"
        Me.Espionaje.Size = New System.Drawing.Size(675, 135)
        Me.Espionaje.TabIndex = 2
        Me.Espionaje.Text = "Informes Espionaje"
        '
        'mensaje4
        '
        Me.mensaje4.BackColor = System.Drawing.SystemColors.Info
        Me.mensaje4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mensaje4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mensaje4.Location = New System.Drawing.Point(0, 0)
        Me.mensaje4.Name = "mensaje4"
        Me.mensaje4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.mensaje4.Size = New System.Drawing.Size(675, 135)
        Me.mensaje4.TabIndex = 12
        Me.mensaje4.Text = ""
        '
        'batalla
        '
        Me.batalla.Controls.Add(Me.mensaje7)
        Me.batalla.Location = New System.Drawing.Point(4, 22)
        Me.batalla.Name = "batalla"
        Me.batalla.Size = New System.Drawing.Size(675, 135)
        Me.batalla.TabIndex = 6
        Me.batalla.Text = "Informes de Batalla"
        '
        'mensaje7
        '
        Me.mensaje7.BackColor = System.Drawing.SystemColors.Info
        Me.mensaje7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mensaje7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mensaje7.Location = New System.Drawing.Point(0, 0)
        Me.mensaje7.Name = "mensaje7"
        Me.mensaje7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.mensaje7.Size = New System.Drawing.Size(675, 135)
        Me.mensaje7.TabIndex = 13
        Me.mensaje7.Text = ""
        '
        'Atacantes
        '
        Me.Atacantes.Controls.Add(Me.mensaje5)
        Me.Atacantes.Location = New System.Drawing.Point(4, 22)
        Me.Atacantes.Name = "Atacantes"
        Me.Atacantes.Size = New System.Drawing.Size(675, 135)
        Me.Atacantes.TabIndex = 4
        Me.Atacantes.Text = "Atacantes"
        '
        'mensaje5
        '
        Me.mensaje5.BackColor = System.Drawing.SystemColors.Info
        Me.mensaje5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mensaje5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mensaje5.Location = New System.Drawing.Point(0, 0)
        Me.mensaje5.Name = "mensaje5"
        Me.mensaje5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.mensaje5.Size = New System.Drawing.Size(675, 135)
        Me.mensaje5.TabIndex = 12
        Me.mensaje5.Text = ""
        '
        'Notasuser
        '
        Me.Notasuser.Controls.Add(Me.mensaje6)
        Me.Notasuser.Location = New System.Drawing.Point(4, 22)
        Me.Notasuser.Name = "Notasuser"
        Me.Notasuser.Size = New System.Drawing.Size(675, 135)
        Me.Notasuser.TabIndex = 0
        Me.Notasuser.Text = "Notas"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.sizes)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Location = New System.Drawing.Point(0, 302)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(683, 42)
        Me.Panel1.TabIndex = 22
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button7.Location = New System.Drawing.Point(156, 7)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(130, 28)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Activar asistente"
        Me.Button7.Visible = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.Firebrick
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button9.Location = New System.Drawing.Point(396, 7)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(93, 28)
        Me.Button9.TabIndex = 6
        Me.Button9.Text = "Borrar todo"
        '
        'asistente
        '
        Me.asistente.BackColor = System.Drawing.Color.SteelBlue
        Me.asistente.Controls.Add(Me.Button8)
        Me.asistente.Controls.Add(Me.coords)
        Me.asistente.Controls.Add(Me.planet)
        Me.asistente.Controls.Add(Me.nom)
        Me.asistente.Controls.Add(Me.Label1)
        Me.asistente.Controls.Add(Me.Button6)
        Me.asistente.Controls.Add(Me.Label2)
        Me.asistente.Controls.Add(Me.Label4)
        Me.asistente.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.asistente.Location = New System.Drawing.Point(0, 200)
        Me.asistente.Name = "asistente"
        Me.asistente.Size = New System.Drawing.Size(683, 102)
        Me.asistente.TabIndex = 23
        Me.asistente.Visible = False
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.Color.Gold
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(296, 64)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(128, 24)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "Añadir atacante"
        '
        'coords
        '
        Me.coords.Location = New System.Drawing.Point(112, 64)
        Me.coords.Name = "coords"
        Me.coords.Size = New System.Drawing.Size(176, 22)
        Me.coords.TabIndex = 9
        Me.coords.Text = "[ : : ]"
        Me.coords.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'planet
        '
        Me.planet.Location = New System.Drawing.Point(112, 40)
        Me.planet.Name = "planet"
        Me.planet.Size = New System.Drawing.Size(176, 22)
        Me.planet.TabIndex = 9
        Me.planet.Text = ""
        '
        'nom
        '
        Me.nom.Location = New System.Drawing.Point(112, 16)
        Me.nom.Name = "nom"
        Me.nom.Size = New System.Drawing.Size(176, 22)
        Me.nom.TabIndex = 9
        Me.nom.Text = ""
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Nombre:"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Planeta:"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(16, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Coordenadas:"
        '
        'notas
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(683, 344)
        Me.Controls.Add(Me.tab)
        Me.Controls.Add(Me.asistente)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(683, 344)
        Me.Name = "notas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OGAME CALCULATOR 2006"
        Me.tab.ResumeLayout(False)
        Me.Alianza.ResumeLayout(False)
        Me.Colonizables.ResumeLayout(False)
        Me.Escombros.ResumeLayout(False)
        Me.Espionaje.ResumeLayout(False)
        Me.batalla.ResumeLayout(False)
        Me.Atacantes.ResumeLayout(False)
        Me.Notasuser.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.asistente.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
