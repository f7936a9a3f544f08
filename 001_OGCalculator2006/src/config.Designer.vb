Partial Class config
    Inherits System.Windows.Forms.Form

    'Form invalida a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents url1 As System.Windows.Forms.TextBox
    Friend WithEvents url2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents url3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents url4 As System.Windows.Forms.TextBox
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique utilizando el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(config))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.url1 = New System.Windows.Forms.TextBox
        Me.url2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.url3 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.url4 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(0, 303)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(335, 41)
        Me.Label1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(335, 344)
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
        Me.Label6.Size = New System.Drawing.Size(335, 24)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Configuración"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(16, 33)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(277, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Configuración por defecto"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(16, 55)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(267, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Editar configuración"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.Location = New System.Drawing.Point(241, 310)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 28)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Aceptar"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Location = New System.Drawing.Point(149, 310)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 28)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Cancelar"
        '
        'url1
        '
        Me.url1.BackColor = System.Drawing.SystemColors.Info
        Me.url1.Enabled = False
        Me.url1.Location = New System.Drawing.Point(24, 168)
        Me.url1.MaxLength = 500
        Me.url1.Name = "url1"
        Me.url1.Size = New System.Drawing.Size(286, 22)
        Me.url1.TabIndex = 2
        Me.url1.Text = "http://"
        '
        'url2
        '
        Me.url2.BackColor = System.Drawing.SystemColors.Info
        Me.url2.Enabled = False
        Me.url2.Location = New System.Drawing.Point(24, 218)
        Me.url2.MaxLength = 500
        Me.url2.Name = "url2"
        Me.url2.Size = New System.Drawing.Size(286, 22)
        Me.url2.TabIndex = 3
        Me.url2.Text = "http://"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(25, 143)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(273, 19)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Página de inicio (INTERNET)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 196)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(273, 19)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Página de tu Alianza"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(24, 247)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(273, 19)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Foro"
        '
        'url3
        '
        Me.url3.BackColor = System.Drawing.SystemColors.Info
        Me.url3.Enabled = False
        Me.url3.Location = New System.Drawing.Point(26, 271)
        Me.url3.MaxLength = 500
        Me.url3.Name = "url3"
        Me.url3.Size = New System.Drawing.Size(286, 22)
        Me.url3.TabIndex = 4
        Me.url3.Text = "http://"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(24, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(273, 19)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Página de OGAME"
        '
        'url4
        '
        Me.url4.BackColor = System.Drawing.SystemColors.Info
        Me.url4.Enabled = False
        Me.url4.Location = New System.Drawing.Point(25, 116)
        Me.url4.MaxLength = 500
        Me.url4.Name = "url4"
        Me.url4.Size = New System.Drawing.Size(286, 22)
        Me.url4.TabIndex = 2
        Me.url4.Text = "http://"
        '
        'config
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(335, 344)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.url4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.url3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.url2)
        Me.Controls.Add(Me.url1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(335, 344)
        Me.MinimumSize = New System.Drawing.Size(335, 344)
        Me.Name = "config"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OGAME CALCULATOR 2006"
        Me.ResumeLayout(False)

    End Sub
End Class
