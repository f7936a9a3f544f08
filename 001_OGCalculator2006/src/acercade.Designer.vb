Partial Class acercade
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique utilizando el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Location = New System.Drawing.Point(0, 263)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(335, 41)
        Me.Label1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label2.Location = New System.Drawing.Point(16, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(303, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "OGAME CALCULATOR 2006  v.4.0"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(335, 24)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Acerca de.."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.ForeColor = System.Drawing.Color.Firebrick
        Me.Label73.Location = New System.Drawing.Point(16, 72)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(303, 20)
        Me.Label73.TabIndex = 5
        Me.Label73.Text = "Programa desarrollado por:"
        '
        'Label76
        '
        Me.Label76.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label76.Location = New System.Drawing.Point(32, 92)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(287, 20)
        Me.Label76.TabIndex = 6
        Me.Label76.Text = "J.Q.P. aka ""Nova"""
        '
        'Label74
        '
        Me.Label74.ForeColor = System.Drawing.Color.Firebrick
        Me.Label74.Location = New System.Drawing.Point(16, 120)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(303, 20)
        Me.Label74.TabIndex = 7
        Me.Label74.Text = "Página web:"
        '
        'Label75
        '
        Me.Label75.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label75.Location = New System.Drawing.Point(32, 140)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(287, 20)
        Me.Label75.TabIndex = 8
        Me.Label75.Text = "Sample Studio"
        '
        'Label72
        '
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(16, 172)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(303, 80)
        Me.Label72.TabIndex = 9
        Me.Label72.Text = "Este programa ha sido desarrollado, sin la autorización, ni colaboración de Gamef" & _
        "orge GmbH. La marca OGame® es propiedad registrada de Gameforge GmbH"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(29, Byte), CType(35, Byte), CType(47, Byte))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Location = New System.Drawing.Point(241, 270)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 28)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Cerrar"
        '
        'acercade
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(335, 304)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "acercade"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OGAME CALCULATOR 2006"
        Me.ResumeLayout(False)

    End Sub
End Class
