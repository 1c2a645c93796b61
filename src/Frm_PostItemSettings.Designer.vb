<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_PostItemSettings
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Enable3 = New System.Windows.Forms.CheckBox()
        Me.Enable2 = New System.Windows.Forms.CheckBox()
        Me.Enable1 = New System.Windows.Forms.CheckBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Enable0 = New System.Windows.Forms.CheckBox()
        Me.PostPreview = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Text_R = New System.Windows.Forms.NumericUpDown()
        Me.Text_G = New System.Windows.Forms.NumericUpDown()
        Me.Text_B = New System.Windows.Forms.NumericUpDown()
        Me.Text_A = New System.Windows.Forms.NumericUpDown()
        Me.BG_A = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.BG_B = New System.Windows.Forms.NumericUpDown()
        Me.BG_G = New System.Windows.Forms.NumericUpDown()
        Me.BG_R = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        CType(Me.Text_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BG_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BG_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BG_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BG_R, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Enable3
        '
        Me.Enable3.AutoSize = True
        Me.Enable3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enable3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enable3.Location = New System.Drawing.Point(308, 33)
        Me.Enable3.Name = "Enable3"
        Me.Enable3.Size = New System.Drawing.Size(15, 14)
        Me.Enable3.TabIndex = 182
        Me.Enable3.UseVisualStyleBackColor = True
        '
        'Enable2
        '
        Me.Enable2.AutoSize = True
        Me.Enable2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enable2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enable2.Location = New System.Drawing.Point(237, 33)
        Me.Enable2.Name = "Enable2"
        Me.Enable2.Size = New System.Drawing.Size(15, 14)
        Me.Enable2.TabIndex = 181
        Me.Enable2.UseVisualStyleBackColor = True
        '
        'Enable1
        '
        Me.Enable1.AutoSize = True
        Me.Enable1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enable1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enable1.Location = New System.Drawing.Point(166, 33)
        Me.Enable1.Name = "Enable1"
        Me.Enable1.Size = New System.Drawing.Size(15, 14)
        Me.Enable1.TabIndex = 180
        Me.Enable1.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(9, 33)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(55, 15)
        Me.Label89.TabIndex = 187
        Me.Label89.Text = "Activado:"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(293, 9)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(40, 15)
        Me.Label88.TabIndex = 186
        Me.Label88.Text = "VIP 3"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(222, 9)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(40, 15)
        Me.Label87.TabIndex = 185
        Me.Label87.Text = "VIP 2"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(151, 9)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(40, 15)
        Me.Label86.TabIndex = 184
        Me.Label86.Text = "VIP 1"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(73, 9)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(54, 15)
        Me.Label85.TabIndex = 183
        Me.Label85.Text = "Normal"
        '
        'Enable0
        '
        Me.Enable0.AutoSize = True
        Me.Enable0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enable0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enable0.Location = New System.Drawing.Point(95, 34)
        Me.Enable0.Name = "Enable0"
        Me.Enable0.Size = New System.Drawing.Size(15, 14)
        Me.Enable0.TabIndex = 179
        Me.Enable0.UseVisualStyleBackColor = True
        '
        'PostPreview
        '
        Me.PostPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostPreview.Location = New System.Drawing.Point(7, 161)
        Me.PostPreview.Name = "PostPreview"
        Me.PostPreview.Size = New System.Drawing.Size(358, 29)
        Me.PostPreview.TabIndex = 226
        Me.PostPreview.Text = " Usuario: [POST] PRUEBA DE COLORES"
        Me.PostPreview.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label2.Location = New System.Drawing.Point(186, 131)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 225
        Me.Label2.Text = "Transparencia"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(243, 104)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 224
        Me.Label9.Text = "Azul"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Location = New System.Drawing.Point(234, 78)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 223
        Me.Label11.Text = "Verde"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(241, 54)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 222
        Me.Label12.Text = "Rojo"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(294, 29)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 15)
        Me.Label19.TabIndex = 221
        Me.Label19.Text = "Texto"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(118, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 15)
        Me.Label18.TabIndex = 220
        Me.Label18.Text = "Fondo"
        '
        'Text_R
        '
        Me.Text_R.Location = New System.Drawing.Point(281, 50)
        Me.Text_R.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Text_R.Name = "Text_R"
        Me.Text_R.Size = New System.Drawing.Size(69, 20)
        Me.Text_R.TabIndex = 212
        Me.Text_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_G
        '
        Me.Text_G.Location = New System.Drawing.Point(281, 75)
        Me.Text_G.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Text_G.Name = "Text_G"
        Me.Text_G.Size = New System.Drawing.Size(69, 20)
        Me.Text_G.TabIndex = 213
        Me.Text_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_B
        '
        Me.Text_B.Location = New System.Drawing.Point(281, 100)
        Me.Text_B.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Text_B.Name = "Text_B"
        Me.Text_B.Size = New System.Drawing.Size(69, 20)
        Me.Text_B.TabIndex = 214
        Me.Text_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_A
        '
        Me.Text_A.Location = New System.Drawing.Point(281, 127)
        Me.Text_A.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Text_A.Name = "Text_A"
        Me.Text_A.Size = New System.Drawing.Size(69, 20)
        Me.Text_A.TabIndex = 215
        Me.Text_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BG_A
        '
        Me.BG_A.Location = New System.Drawing.Point(107, 127)
        Me.BG_A.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BG_A.Name = "BG_A"
        Me.BG_A.Size = New System.Drawing.Size(69, 20)
        Me.BG_A.TabIndex = 211
        Me.BG_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label17.Location = New System.Drawing.Point(12, 132)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 13)
        Me.Label17.TabIndex = 219
        Me.Label17.Text = "Transparencia"
        '
        'BG_B
        '
        Me.BG_B.Location = New System.Drawing.Point(107, 100)
        Me.BG_B.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BG_B.Name = "BG_B"
        Me.BG_B.Size = New System.Drawing.Size(69, 20)
        Me.BG_B.TabIndex = 210
        Me.BG_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BG_G
        '
        Me.BG_G.Location = New System.Drawing.Point(107, 75)
        Me.BG_G.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BG_G.Name = "BG_G"
        Me.BG_G.Size = New System.Drawing.Size(69, 20)
        Me.BG_G.TabIndex = 209
        Me.BG_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BG_R
        '
        Me.BG_R.Location = New System.Drawing.Point(107, 50)
        Me.BG_R.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BG_R.Name = "BG_R"
        Me.BG_R.Size = New System.Drawing.Size(69, 20)
        Me.BG_R.TabIndex = 208
        Me.BG_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(69, 105)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 218
        Me.Label10.Text = "Azul"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Green
        Me.Label15.Location = New System.Drawing.Point(60, 79)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 13)
        Me.Label15.TabIndex = 217
        Me.Label15.Text = "Verde"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(67, 55)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 13)
        Me.Label16.TabIndex = 216
        Me.Label16.Text = "Rojo"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Text_R)
        Me.Panel1.Controls.Add(Me.PostPreview)
        Me.Panel1.Controls.Add(Me.Text_A)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.BG_A)
        Me.Panel1.Controls.Add(Me.Text_B)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.BG_B)
        Me.Panel1.Controls.Add(Me.Text_G)
        Me.Panel1.Controls.Add(Me.BG_G)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.BG_R)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Location = New System.Drawing.Point(12, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(374, 203)
        Me.Panel1.TabIndex = 227
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ListBox1)
        Me.Panel2.Location = New System.Drawing.Point(412, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(423, 348)
        Me.Panel2.TabIndex = 228
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(14, 17)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 225)
        Me.ListBox1.TabIndex = 0
        '
        'Frm_PostItemSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(847, 421)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Enable3)
        Me.Controls.Add(Me.Enable2)
        Me.Controls.Add(Me.Enable1)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Enable0)
        Me.Name = "Frm_PostItemSettings"
        Me.Text = "Post Item Settings"
        CType(Me.Text_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BG_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BG_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BG_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BG_R, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Enable3 As CheckBox
    Friend WithEvents Enable2 As CheckBox
    Friend WithEvents Enable1 As CheckBox
    Friend WithEvents Label89 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Enable0 As CheckBox
    Friend WithEvents PostPreview As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Text_R As NumericUpDown
    Friend WithEvents Text_G As NumericUpDown
    Friend WithEvents Text_B As NumericUpDown
    Friend WithEvents Text_A As NumericUpDown
    Friend WithEvents BG_A As NumericUpDown
    Friend WithEvents Label17 As Label
    Friend WithEvents BG_B As NumericUpDown
    Friend WithEvents BG_G As NumericUpDown
    Friend WithEvents BG_R As NumericUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents ListBox1 As ListBox
End Class
