Partial Class Frm_CmdManager
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_CmdManager))
        Me.CommandList = New System.Windows.Forms.ListBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ReadCommand = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CreateNewCommand = New System.Windows.Forms.ToolStripButton()
        Me.SaveCommand = New System.Windows.Forms.ToolStripButton()
        Me.Options = New System.Windows.Forms.ToolStripSplitButton()
        Me.AbrirConEditorDeTextoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopySettingsFromXToYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.OpenedFileStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tabs = New System.Windows.Forms.TabControl()
        Me.TabMain = New System.Windows.Forms.TabPage()
        Me.OnlySafeZone = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Zen3 = New System.Windows.Forms.TextBox()
        Me.Zen2 = New System.Windows.Forms.TextBox()
        Me.Zen1 = New System.Windows.Forms.TextBox()
        Me.Zen0 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.WP3 = New System.Windows.Forms.TextBox()
        Me.WP2 = New System.Windows.Forms.TextBox()
        Me.WP1 = New System.Windows.Forms.TextBox()
        Me.WP0 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.NoCheckClass = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GMLevel = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Syntax = New System.Windows.Forms.TextBox()
        Me.OnlyGuildMaster = New System.Windows.Forms.CheckBox()
        Me.Class6 = New System.Windows.Forms.CheckBox()
        Me.Class5 = New System.Windows.Forms.CheckBox()
        Me.Class4 = New System.Windows.Forms.CheckBox()
        Me.Class3 = New System.Windows.Forms.CheckBox()
        Me.Class2 = New System.Windows.Forms.CheckBox()
        Me.Class1 = New System.Windows.Forms.CheckBox()
        Me.Class0 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SetAllClassNo = New System.Windows.Forms.Button()
        Me.SetAllClassYes = New System.Windows.Forms.Button()
        Me.Value3 = New System.Windows.Forms.TextBox()
        Me.Value2 = New System.Windows.Forms.TextBox()
        Me.Value1 = New System.Windows.Forms.TextBox()
        Me.Ruud3 = New System.Windows.Forms.TextBox()
        Me.GP3 = New System.Windows.Forms.TextBox()
        Me.WC3 = New System.Windows.Forms.TextBox()
        Me.Ruud2 = New System.Windows.Forms.TextBox()
        Me.GP2 = New System.Windows.Forms.TextBox()
        Me.WC2 = New System.Windows.Forms.TextBox()
        Me.Ruud1 = New System.Windows.Forms.TextBox()
        Me.GP1 = New System.Windows.Forms.TextBox()
        Me.WC1 = New System.Windows.Forms.TextBox()
        Me.MaxMasterReset3 = New System.Windows.Forms.TextBox()
        Me.MaxMasterReset2 = New System.Windows.Forms.TextBox()
        Me.MaxMasterReset1 = New System.Windows.Forms.TextBox()
        Me.MaxMasterReset0 = New System.Windows.Forms.TextBox()
        Me.MinMasterReset3 = New System.Windows.Forms.TextBox()
        Me.MinMasterReset2 = New System.Windows.Forms.TextBox()
        Me.MinMasterReset1 = New System.Windows.Forms.TextBox()
        Me.MinMasterReset0 = New System.Windows.Forms.TextBox()
        Me.MaxReset3 = New System.Windows.Forms.TextBox()
        Me.MaxReset2 = New System.Windows.Forms.TextBox()
        Me.MaxReset1 = New System.Windows.Forms.TextBox()
        Me.MaxReset0 = New System.Windows.Forms.TextBox()
        Me.MinReset3 = New System.Windows.Forms.TextBox()
        Me.MinReset2 = New System.Windows.Forms.TextBox()
        Me.MinReset1 = New System.Windows.Forms.TextBox()
        Me.MinReset0 = New System.Windows.Forms.TextBox()
        Me.MaxLevel3 = New System.Windows.Forms.TextBox()
        Me.MaxLevel2 = New System.Windows.Forms.TextBox()
        Me.MaxLevel1 = New System.Windows.Forms.TextBox()
        Me.MaxLevel0 = New System.Windows.Forms.TextBox()
        Me.MinLevel3 = New System.Windows.Forms.TextBox()
        Me.MinLevel2 = New System.Windows.Forms.TextBox()
        Me.MinLevel1 = New System.Windows.Forms.TextBox()
        Me.Delay3 = New System.Windows.Forms.TextBox()
        Me.Delay2 = New System.Windows.Forms.TextBox()
        Me.Delay1 = New System.Windows.Forms.TextBox()
        Me.Value0 = New System.Windows.Forms.TextBox()
        Me.Ruud0 = New System.Windows.Forms.TextBox()
        Me.GP0 = New System.Windows.Forms.TextBox()
        Me.WC0 = New System.Windows.Forms.TextBox()
        Me.MinLevel0 = New System.Windows.Forms.TextBox()
        Me.Delay0 = New System.Windows.Forms.TextBox()
        Me.Enable3 = New System.Windows.Forms.CheckBox()
        Me.Enable2 = New System.Windows.Forms.CheckBox()
        Me.Enable1 = New System.Windows.Forms.CheckBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.PKLevel3 = New System.Windows.Forms.ComboBox()
        Me.PKLevel2 = New System.Windows.Forms.ComboBox()
        Me.PKLevel1 = New System.Windows.Forms.ComboBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.LabelValue = New System.Windows.Forms.Label()
        Me.PKLevel0 = New System.Windows.Forms.ComboBox()
        Me.Enable0 = New System.Windows.Forms.CheckBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TabPost = New System.Windows.Forms.TabPage()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ShowServerName = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AllowMultiServer = New System.Windows.Forms.CheckBox()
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
        Me.TabAvanzado = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.RenameUseTicket = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GiftCountPerAcc = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.HelperMonsterCount = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.HelperMonsterID = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ResetAutoEnable = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Tabs.SuspendLayout()
        Me.TabMain.SuspendLayout()
        CType(Me.GMLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPost.SuspendLayout()
        CType(Me.Text_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BG_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BG_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BG_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BG_R, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAvanzado.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'CommandList
        '
        Me.CommandList.FormattingEnabled = True
        Me.CommandList.Location = New System.Drawing.Point(11, 28)
        Me.CommandList.Name = "CommandList"
        Me.CommandList.ScrollAlwaysVisible = True
        Me.CommandList.Size = New System.Drawing.Size(207, 498)
        Me.CommandList.TabIndex = 2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadCommand, Me.ToolStripSeparator1, Me.CreateNewCommand, Me.SaveCommand, Me.Options})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(795, 25)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "Menu"
        '
        'ReadCommand
        '
        Me.ReadCommand.Image = CType(resources.GetObject("ReadCommand.Image"), System.Drawing.Image)
        Me.ReadCommand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ReadCommand.Name = "ReadCommand"
        Me.ReadCommand.Size = New System.Drawing.Size(128, 22)
        Me.ReadCommand.Text = "Abrir Command.txt"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CreateNewCommand
        '
        Me.CreateNewCommand.Image = CType(resources.GetObject("CreateNewCommand.Image"), System.Drawing.Image)
        Me.CreateNewCommand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CreateNewCommand.Name = "CreateNewCommand"
        Me.CreateNewCommand.Size = New System.Drawing.Size(118, 22)
        Me.CreateNewCommand.Text = "Reiniciar Archivo"
        '
        'SaveCommand
        '
        Me.SaveCommand.Image = CType(resources.GetObject("SaveCommand.Image"), System.Drawing.Image)
        Me.SaveCommand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveCommand.Name = "SaveCommand"
        Me.SaveCommand.Size = New System.Drawing.Size(124, 22)
        Me.SaveCommand.Text = "Guardar Cambios"
        '
        'Options
        '
        Me.Options.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AbrirConEditorDeTextoToolStripMenuItem, Me.CopySettingsFromXToYToolStripMenuItem})
        Me.Options.Image = CType(resources.GetObject("Options.Image"), System.Drawing.Image)
        Me.Options.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Options.Name = "Options"
        Me.Options.Size = New System.Drawing.Size(91, 22)
        Me.Options.Text = "Opciones"
        '
        'AbrirConEditorDeTextoToolStripMenuItem
        '
        Me.AbrirConEditorDeTextoToolStripMenuItem.Name = "AbrirConEditorDeTextoToolStripMenuItem"
        Me.AbrirConEditorDeTextoToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.AbrirConEditorDeTextoToolStripMenuItem.Text = "Abrir con editor de Texto"
        '
        'CopySettingsFromXToYToolStripMenuItem
        '
        Me.CopySettingsFromXToYToolStripMenuItem.Name = "CopySettingsFromXToYToolStripMenuItem"
        Me.CopySettingsFromXToYToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.CopySettingsFromXToYToolStripMenuItem.Text = "Copia de Configuración"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.OpenedFileStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 535)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 12, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(795, 22)
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.IsLink = True
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(131, 17)
        Me.ToolStripStatusLabel1.Text = "www.cmdtools.example"
        '
        'OpenedFileStatus
        '
        Me.OpenedFileStatus.Name = "OpenedFileStatus"
        Me.OpenedFileStatus.Size = New System.Drawing.Size(114, 17)
        Me.OpenedFileStatus.Text = "Editando Archivo: --"
        '
        'Tabs
        '
        Me.Tabs.Controls.Add(Me.TabMain)
        Me.Tabs.Controls.Add(Me.TabPost)
        Me.Tabs.Controls.Add(Me.TabAvanzado)
        Me.Tabs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabs.Location = New System.Drawing.Point(224, 28)
        Me.Tabs.Name = "Tabs"
        Me.Tabs.SelectedIndex = 0
        Me.Tabs.Size = New System.Drawing.Size(565, 499)
        Me.Tabs.TabIndex = 0
        '
        'TabMain
        '
        Me.TabMain.Controls.Add(Me.OnlySafeZone)
        Me.TabMain.Controls.Add(Me.Label20)
        Me.TabMain.Controls.Add(Me.Zen3)
        Me.TabMain.Controls.Add(Me.Zen2)
        Me.TabMain.Controls.Add(Me.Zen1)
        Me.TabMain.Controls.Add(Me.Zen0)
        Me.TabMain.Controls.Add(Me.Label14)
        Me.TabMain.Controls.Add(Me.WP3)
        Me.TabMain.Controls.Add(Me.WP2)
        Me.TabMain.Controls.Add(Me.WP1)
        Me.TabMain.Controls.Add(Me.WP0)
        Me.TabMain.Controls.Add(Me.Label82)
        Me.TabMain.Controls.Add(Me.NoCheckClass)
        Me.TabMain.Controls.Add(Me.Label8)
        Me.TabMain.Controls.Add(Me.Label7)
        Me.TabMain.Controls.Add(Me.Label6)
        Me.TabMain.Controls.Add(Me.Label5)
        Me.TabMain.Controls.Add(Me.GMLevel)
        Me.TabMain.Controls.Add(Me.Label1)
        Me.TabMain.Controls.Add(Me.Syntax)
        Me.TabMain.Controls.Add(Me.OnlyGuildMaster)
        Me.TabMain.Controls.Add(Me.Class6)
        Me.TabMain.Controls.Add(Me.Class5)
        Me.TabMain.Controls.Add(Me.Class4)
        Me.TabMain.Controls.Add(Me.Class3)
        Me.TabMain.Controls.Add(Me.Class2)
        Me.TabMain.Controls.Add(Me.Class1)
        Me.TabMain.Controls.Add(Me.Class0)
        Me.TabMain.Controls.Add(Me.Label3)
        Me.TabMain.Controls.Add(Me.SetAllClassNo)
        Me.TabMain.Controls.Add(Me.SetAllClassYes)
        Me.TabMain.Controls.Add(Me.Value3)
        Me.TabMain.Controls.Add(Me.Value2)
        Me.TabMain.Controls.Add(Me.Value1)
        Me.TabMain.Controls.Add(Me.Ruud3)
        Me.TabMain.Controls.Add(Me.GP3)
        Me.TabMain.Controls.Add(Me.WC3)
        Me.TabMain.Controls.Add(Me.Ruud2)
        Me.TabMain.Controls.Add(Me.GP2)
        Me.TabMain.Controls.Add(Me.WC2)
        Me.TabMain.Controls.Add(Me.Ruud1)
        Me.TabMain.Controls.Add(Me.GP1)
        Me.TabMain.Controls.Add(Me.WC1)
        Me.TabMain.Controls.Add(Me.MaxMasterReset3)
        Me.TabMain.Controls.Add(Me.MaxMasterReset2)
        Me.TabMain.Controls.Add(Me.MaxMasterReset1)
        Me.TabMain.Controls.Add(Me.MaxMasterReset0)
        Me.TabMain.Controls.Add(Me.MinMasterReset3)
        Me.TabMain.Controls.Add(Me.MinMasterReset2)
        Me.TabMain.Controls.Add(Me.MinMasterReset1)
        Me.TabMain.Controls.Add(Me.MinMasterReset0)
        Me.TabMain.Controls.Add(Me.MaxReset3)
        Me.TabMain.Controls.Add(Me.MaxReset2)
        Me.TabMain.Controls.Add(Me.MaxReset1)
        Me.TabMain.Controls.Add(Me.MaxReset0)
        Me.TabMain.Controls.Add(Me.MinReset3)
        Me.TabMain.Controls.Add(Me.MinReset2)
        Me.TabMain.Controls.Add(Me.MinReset1)
        Me.TabMain.Controls.Add(Me.MinReset0)
        Me.TabMain.Controls.Add(Me.MaxLevel3)
        Me.TabMain.Controls.Add(Me.MaxLevel2)
        Me.TabMain.Controls.Add(Me.MaxLevel1)
        Me.TabMain.Controls.Add(Me.MaxLevel0)
        Me.TabMain.Controls.Add(Me.MinLevel3)
        Me.TabMain.Controls.Add(Me.MinLevel2)
        Me.TabMain.Controls.Add(Me.MinLevel1)
        Me.TabMain.Controls.Add(Me.Delay3)
        Me.TabMain.Controls.Add(Me.Delay2)
        Me.TabMain.Controls.Add(Me.Delay1)
        Me.TabMain.Controls.Add(Me.Value0)
        Me.TabMain.Controls.Add(Me.Ruud0)
        Me.TabMain.Controls.Add(Me.GP0)
        Me.TabMain.Controls.Add(Me.WC0)
        Me.TabMain.Controls.Add(Me.MinLevel0)
        Me.TabMain.Controls.Add(Me.Delay0)
        Me.TabMain.Controls.Add(Me.Enable3)
        Me.TabMain.Controls.Add(Me.Enable2)
        Me.TabMain.Controls.Add(Me.Enable1)
        Me.TabMain.Controls.Add(Me.Label89)
        Me.TabMain.Controls.Add(Me.PKLevel3)
        Me.TabMain.Controls.Add(Me.PKLevel2)
        Me.TabMain.Controls.Add(Me.PKLevel1)
        Me.TabMain.Controls.Add(Me.Label88)
        Me.TabMain.Controls.Add(Me.Label87)
        Me.TabMain.Controls.Add(Me.Label86)
        Me.TabMain.Controls.Add(Me.Label85)
        Me.TabMain.Controls.Add(Me.LabelValue)
        Me.TabMain.Controls.Add(Me.PKLevel0)
        Me.TabMain.Controls.Add(Me.Enable0)
        Me.TabMain.Controls.Add(Me.Label73)
        Me.TabMain.Controls.Add(Me.Label74)
        Me.TabMain.Controls.Add(Me.Label75)
        Me.TabMain.Controls.Add(Me.Label76)
        Me.TabMain.Controls.Add(Me.Label77)
        Me.TabMain.Controls.Add(Me.Label78)
        Me.TabMain.Controls.Add(Me.Label79)
        Me.TabMain.Controls.Add(Me.Label80)
        Me.TabMain.Controls.Add(Me.Label81)
        Me.TabMain.Controls.Add(Me.Label83)
        Me.TabMain.Controls.Add(Me.Label84)
        Me.TabMain.Location = New System.Drawing.Point(4, 24)
        Me.TabMain.Name = "TabMain"
        Me.TabMain.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMain.Size = New System.Drawing.Size(557, 471)
        Me.TabMain.TabIndex = 5
        Me.TabMain.Text = "Config General"
        Me.TabMain.UseVisualStyleBackColor = True
        '
        'OnlySafeZone
        '
        Me.OnlySafeZone.AutoSize = True
        Me.OnlySafeZone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnlySafeZone.Location = New System.Drawing.Point(467, 445)
        Me.OnlySafeZone.Name = "OnlySafeZone"
        Me.OnlySafeZone.Size = New System.Drawing.Size(15, 14)
        Me.OnlySafeZone.TabIndex = 232
        Me.OnlySafeZone.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(409, 426)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(125, 15)
        Me.Label20.TabIndex = 231
        Me.Label20.Text = "Solo en Safe Zone"
        '
        'Zen3
        '
        Me.Zen3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zen3.Location = New System.Drawing.Point(326, 311)
        Me.Zen3.MaxLength = 10
        Me.Zen3.Name = "Zen3"
        Me.Zen3.Size = New System.Drawing.Size(65, 21)
        Me.Zen3.TabIndex = 41
        Me.Zen3.Text = "0"
        Me.Zen3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Zen2
        '
        Me.Zen2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zen2.Location = New System.Drawing.Point(255, 311)
        Me.Zen2.MaxLength = 10
        Me.Zen2.Name = "Zen2"
        Me.Zen2.Size = New System.Drawing.Size(65, 21)
        Me.Zen2.TabIndex = 40
        Me.Zen2.Text = "0"
        Me.Zen2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Zen1
        '
        Me.Zen1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zen1.Location = New System.Drawing.Point(184, 311)
        Me.Zen1.MaxLength = 10
        Me.Zen1.Name = "Zen1"
        Me.Zen1.Size = New System.Drawing.Size(65, 21)
        Me.Zen1.TabIndex = 38
        Me.Zen1.Text = "0"
        Me.Zen1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Zen0
        '
        Me.Zen0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zen0.Location = New System.Drawing.Point(113, 311)
        Me.Zen0.MaxLength = 10
        Me.Zen0.Name = "Zen0"
        Me.Zen0.Size = New System.Drawing.Size(65, 21)
        Me.Zen0.TabIndex = 37
        Me.Zen0.Text = "0"
        Me.Zen0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(76, 314)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 15)
        Me.Label14.TabIndex = 230
        Me.Label14.Text = "Zen:"
        '
        'WP3
        '
        Me.WP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WP3.Location = New System.Drawing.Point(326, 358)
        Me.WP3.MaxLength = 10
        Me.WP3.Name = "WP3"
        Me.WP3.Size = New System.Drawing.Size(65, 21)
        Me.WP3.TabIndex = 49
        Me.WP3.Text = "0"
        Me.WP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WP2
        '
        Me.WP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WP2.Location = New System.Drawing.Point(255, 358)
        Me.WP2.MaxLength = 10
        Me.WP2.Name = "WP2"
        Me.WP2.Size = New System.Drawing.Size(65, 21)
        Me.WP2.TabIndex = 48
        Me.WP2.Text = "0"
        Me.WP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WP1
        '
        Me.WP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WP1.Location = New System.Drawing.Point(184, 358)
        Me.WP1.MaxLength = 10
        Me.WP1.Name = "WP1"
        Me.WP1.Size = New System.Drawing.Size(65, 21)
        Me.WP1.TabIndex = 47
        Me.WP1.Text = "0"
        Me.WP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WP0
        '
        Me.WP0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WP0.Location = New System.Drawing.Point(113, 358)
        Me.WP0.MaxLength = 10
        Me.WP0.Name = "WP0"
        Me.WP0.Size = New System.Drawing.Size(65, 21)
        Me.WP0.TabIndex = 46
        Me.WP0.Text = "0"
        Me.WP0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(83, 380)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(27, 15)
        Me.Label82.TabIndex = 111
        Me.Label82.Text = "GP:"
        '
        'NoCheckClass
        '
        Me.NoCheckClass.AutoSize = True
        Me.NoCheckClass.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NoCheckClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoCheckClass.Location = New System.Drawing.Point(437, 212)
        Me.NoCheckClass.Name = "NoCheckClass"
        Me.NoCheckClass.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NoCheckClass.Size = New System.Drawing.Size(66, 19)
        Me.NoCheckClass.TabIndex = 69
        Me.NoCheckClass.Text = "TODAS"
        Me.NoCheckClass.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.NoCheckClass.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(409, 372)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 13)
        Me.Label8.TabIndex = 225
        Me.Label8.Text = "0: Todos los Usuarios"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(426, 354)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 224
        Me.Label7.Text = "-1: Desactivado"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(410, 390)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 15)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Solo Guild Masters"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(434, 304)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 15)
        Me.Label5.TabIndex = 222
        Me.Label5.Text = "Nivel de GM"
        '
        'GMLevel
        '
        Me.GMLevel.Location = New System.Drawing.Point(437, 324)
        Me.GMLevel.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.GMLevel.Name = "GMLevel"
        Me.GMLevel.Size = New System.Drawing.Size(79, 21)
        Me.GMLevel.TabIndex = 72
        Me.GMLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GMLevel.Value = New Decimal(New Integer() {1, 0, 0, -2147483648})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(61, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Syntax:"
        '
        'Syntax
        '
        Me.Syntax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Syntax.Location = New System.Drawing.Point(113, 20)
        Me.Syntax.Name = "Syntax"
        Me.Syntax.Size = New System.Drawing.Size(278, 21)
        Me.Syntax.TabIndex = 0
        '
        'OnlyGuildMaster
        '
        Me.OnlyGuildMaster.AutoSize = True
        Me.OnlyGuildMaster.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnlyGuildMaster.Location = New System.Drawing.Point(467, 410)
        Me.OnlyGuildMaster.Name = "OnlyGuildMaster"
        Me.OnlyGuildMaster.Size = New System.Drawing.Size(15, 14)
        Me.OnlyGuildMaster.TabIndex = 65
        Me.OnlyGuildMaster.UseVisualStyleBackColor = True
        '
        'Class6
        '
        Me.Class6.AutoSize = True
        Me.Class6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Class6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Class6.Location = New System.Drawing.Point(437, 188)
        Me.Class6.Name = "Class6"
        Me.Class6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Class6.Size = New System.Drawing.Size(42, 19)
        Me.Class6.TabIndex = 68
        Me.Class6.Text = "RF"
        Me.Class6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Class6.UseVisualStyleBackColor = True
        '
        'Class5
        '
        Me.Class5.AutoSize = True
        Me.Class5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Class5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Class5.Location = New System.Drawing.Point(437, 164)
        Me.Class5.Name = "Class5"
        Me.Class5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Class5.Size = New System.Drawing.Size(54, 19)
        Me.Class5.TabIndex = 67
        Me.Class5.Text = "SUM"
        Me.Class5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Class5.UseVisualStyleBackColor = True
        '
        'Class4
        '
        Me.Class4.AutoSize = True
        Me.Class4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Class4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Class4.Location = New System.Drawing.Point(437, 140)
        Me.Class4.Name = "Class4"
        Me.Class4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Class4.Size = New System.Drawing.Size(42, 19)
        Me.Class4.TabIndex = 66
        Me.Class4.Text = "DL"
        Me.Class4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Class4.UseVisualStyleBackColor = True
        '
        'Class3
        '
        Me.Class3.AutoSize = True
        Me.Class3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Class3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Class3.Location = New System.Drawing.Point(437, 116)
        Me.Class3.Name = "Class3"
        Me.Class3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Class3.Size = New System.Drawing.Size(46, 19)
        Me.Class3.TabIndex = 65
        Me.Class3.Text = "MG"
        Me.Class3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Class3.UseVisualStyleBackColor = True
        '
        'Class2
        '
        Me.Class2.AutoSize = True
        Me.Class2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Class2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Class2.Location = New System.Drawing.Point(437, 92)
        Me.Class2.Name = "Class2"
        Me.Class2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Class2.Size = New System.Drawing.Size(48, 19)
        Me.Class2.TabIndex = 64
        Me.Class2.Text = "ELF"
        Me.Class2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Class2.UseVisualStyleBackColor = True
        '
        'Class1
        '
        Me.Class1.AutoSize = True
        Me.Class1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Class1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Class1.Location = New System.Drawing.Point(437, 68)
        Me.Class1.Name = "Class1"
        Me.Class1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Class1.Size = New System.Drawing.Size(43, 19)
        Me.Class1.TabIndex = 63
        Me.Class1.Text = "DK"
        Me.Class1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Class1.UseVisualStyleBackColor = True
        '
        'Class0
        '
        Me.Class0.AutoSize = True
        Me.Class0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Class0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Class0.Location = New System.Drawing.Point(437, 44)
        Me.Class0.Name = "Class0"
        Me.Class0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Class0.Size = New System.Drawing.Size(46, 19)
        Me.Class0.TabIndex = 62
        Me.Class0.Text = "DW"
        Me.Class0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Class0.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(434, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 15)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Clases"
        '
        'SetAllClassNo
        '
        Me.SetAllClassNo.BackColor = System.Drawing.Color.Red
        Me.SetAllClassNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SetAllClassNo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SetAllClassNo.ForeColor = System.Drawing.Color.White
        Me.SetAllClassNo.Location = New System.Drawing.Point(437, 240)
        Me.SetAllClassNo.Name = "SetAllClassNo"
        Me.SetAllClassNo.Size = New System.Drawing.Size(79, 25)
        Me.SetAllClassNo.TabIndex = 70
        Me.SetAllClassNo.Text = "Ninguna"
        Me.SetAllClassNo.UseVisualStyleBackColor = False
        '
        'SetAllClassYes
        '
        Me.SetAllClassYes.BackColor = System.Drawing.Color.Green
        Me.SetAllClassYes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SetAllClassYes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SetAllClassYes.ForeColor = System.Drawing.Color.White
        Me.SetAllClassYes.Location = New System.Drawing.Point(437, 268)
        Me.SetAllClassYes.Name = "SetAllClassYes"
        Me.SetAllClassYes.Size = New System.Drawing.Size(79, 25)
        Me.SetAllClassYes.TabIndex = 71
        Me.SetAllClassYes.Text = "Todas"
        Me.SetAllClassYes.UseVisualStyleBackColor = False
        '
        'Value3
        '
        Me.Value3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value3.Location = New System.Drawing.Point(326, 432)
        Me.Value3.MaxLength = 4
        Me.Value3.Name = "Value3"
        Me.Value3.Size = New System.Drawing.Size(65, 21)
        Me.Value3.TabIndex = 61
        Me.Value3.Text = "0"
        Me.Value3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Value3.Visible = False
        '
        'Value2
        '
        Me.Value2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value2.Location = New System.Drawing.Point(255, 432)
        Me.Value2.MaxLength = 4
        Me.Value2.Name = "Value2"
        Me.Value2.Size = New System.Drawing.Size(65, 21)
        Me.Value2.TabIndex = 60
        Me.Value2.Text = "0"
        Me.Value2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Value2.Visible = False
        '
        'Value1
        '
        Me.Value1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value1.Location = New System.Drawing.Point(184, 432)
        Me.Value1.MaxLength = 4
        Me.Value1.Name = "Value1"
        Me.Value1.Size = New System.Drawing.Size(65, 21)
        Me.Value1.TabIndex = 59
        Me.Value1.Text = "0"
        Me.Value1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Value1.Visible = False
        '
        'Ruud3
        '
        Me.Ruud3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ruud3.Location = New System.Drawing.Point(326, 404)
        Me.Ruud3.MaxLength = 10
        Me.Ruud3.Name = "Ruud3"
        Me.Ruud3.Size = New System.Drawing.Size(65, 21)
        Me.Ruud3.TabIndex = 57
        Me.Ruud3.Text = "0"
        Me.Ruud3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GP3
        '
        Me.GP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GP3.Location = New System.Drawing.Point(326, 377)
        Me.GP3.MaxLength = 10
        Me.GP3.Name = "GP3"
        Me.GP3.Size = New System.Drawing.Size(65, 21)
        Me.GP3.TabIndex = 53
        Me.GP3.Text = "0"
        Me.GP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WC3
        '
        Me.WC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WC3.Location = New System.Drawing.Point(326, 338)
        Me.WC3.MaxLength = 10
        Me.WC3.Name = "WC3"
        Me.WC3.Size = New System.Drawing.Size(65, 21)
        Me.WC3.TabIndex = 45
        Me.WC3.Text = "0"
        Me.WC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ruud2
        '
        Me.Ruud2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ruud2.Location = New System.Drawing.Point(255, 404)
        Me.Ruud2.MaxLength = 10
        Me.Ruud2.Name = "Ruud2"
        Me.Ruud2.Size = New System.Drawing.Size(65, 21)
        Me.Ruud2.TabIndex = 56
        Me.Ruud2.Text = "0"
        Me.Ruud2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GP2
        '
        Me.GP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GP2.Location = New System.Drawing.Point(255, 377)
        Me.GP2.MaxLength = 10
        Me.GP2.Name = "GP2"
        Me.GP2.Size = New System.Drawing.Size(65, 21)
        Me.GP2.TabIndex = 52
        Me.GP2.Text = "0"
        Me.GP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WC2
        '
        Me.WC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WC2.Location = New System.Drawing.Point(255, 338)
        Me.WC2.MaxLength = 10
        Me.WC2.Name = "WC2"
        Me.WC2.Size = New System.Drawing.Size(65, 21)
        Me.WC2.TabIndex = 44
        Me.WC2.Text = "0"
        Me.WC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ruud1
        '
        Me.Ruud1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ruud1.Location = New System.Drawing.Point(184, 404)
        Me.Ruud1.MaxLength = 10
        Me.Ruud1.Name = "Ruud1"
        Me.Ruud1.Size = New System.Drawing.Size(65, 21)
        Me.Ruud1.TabIndex = 55
        Me.Ruud1.Text = "0"
        Me.Ruud1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GP1
        '
        Me.GP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GP1.Location = New System.Drawing.Point(184, 377)
        Me.GP1.MaxLength = 10
        Me.GP1.Name = "GP1"
        Me.GP1.Size = New System.Drawing.Size(65, 21)
        Me.GP1.TabIndex = 51
        Me.GP1.Text = "0"
        Me.GP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WC1
        '
        Me.WC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WC1.Location = New System.Drawing.Point(184, 338)
        Me.WC1.MaxLength = 10
        Me.WC1.Name = "WC1"
        Me.WC1.Size = New System.Drawing.Size(65, 21)
        Me.WC1.TabIndex = 43
        Me.WC1.Text = "0"
        Me.WC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxMasterReset3
        '
        Me.MaxMasterReset3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxMasterReset3.Location = New System.Drawing.Point(326, 249)
        Me.MaxMasterReset3.MaxLength = 4
        Me.MaxMasterReset3.Name = "MaxMasterReset3"
        Me.MaxMasterReset3.Size = New System.Drawing.Size(65, 21)
        Me.MaxMasterReset3.TabIndex = 32
        Me.MaxMasterReset3.Text = "0"
        Me.MaxMasterReset3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxMasterReset2
        '
        Me.MaxMasterReset2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxMasterReset2.Location = New System.Drawing.Point(255, 249)
        Me.MaxMasterReset2.MaxLength = 4
        Me.MaxMasterReset2.Name = "MaxMasterReset2"
        Me.MaxMasterReset2.Size = New System.Drawing.Size(65, 21)
        Me.MaxMasterReset2.TabIndex = 31
        Me.MaxMasterReset2.Text = "0"
        Me.MaxMasterReset2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxMasterReset1
        '
        Me.MaxMasterReset1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxMasterReset1.Location = New System.Drawing.Point(184, 249)
        Me.MaxMasterReset1.MaxLength = 4
        Me.MaxMasterReset1.Name = "MaxMasterReset1"
        Me.MaxMasterReset1.Size = New System.Drawing.Size(65, 21)
        Me.MaxMasterReset1.TabIndex = 30
        Me.MaxMasterReset1.Text = "0"
        Me.MaxMasterReset1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxMasterReset0
        '
        Me.MaxMasterReset0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxMasterReset0.Location = New System.Drawing.Point(113, 249)
        Me.MaxMasterReset0.MaxLength = 4
        Me.MaxMasterReset0.Name = "MaxMasterReset0"
        Me.MaxMasterReset0.Size = New System.Drawing.Size(65, 21)
        Me.MaxMasterReset0.TabIndex = 29
        Me.MaxMasterReset0.Text = "0"
        Me.MaxMasterReset0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinMasterReset3
        '
        Me.MinMasterReset3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinMasterReset3.Location = New System.Drawing.Point(326, 229)
        Me.MinMasterReset3.MaxLength = 4
        Me.MinMasterReset3.Name = "MinMasterReset3"
        Me.MinMasterReset3.Size = New System.Drawing.Size(65, 21)
        Me.MinMasterReset3.TabIndex = 28
        Me.MinMasterReset3.Text = "0"
        Me.MinMasterReset3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinMasterReset2
        '
        Me.MinMasterReset2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinMasterReset2.Location = New System.Drawing.Point(255, 229)
        Me.MinMasterReset2.MaxLength = 4
        Me.MinMasterReset2.Name = "MinMasterReset2"
        Me.MinMasterReset2.Size = New System.Drawing.Size(65, 21)
        Me.MinMasterReset2.TabIndex = 27
        Me.MinMasterReset2.Text = "0"
        Me.MinMasterReset2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinMasterReset1
        '
        Me.MinMasterReset1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinMasterReset1.Location = New System.Drawing.Point(184, 229)
        Me.MinMasterReset1.MaxLength = 4
        Me.MinMasterReset1.Name = "MinMasterReset1"
        Me.MinMasterReset1.Size = New System.Drawing.Size(65, 21)
        Me.MinMasterReset1.TabIndex = 26
        Me.MinMasterReset1.Text = "0"
        Me.MinMasterReset1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinMasterReset0
        '
        Me.MinMasterReset0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinMasterReset0.Location = New System.Drawing.Point(113, 229)
        Me.MinMasterReset0.MaxLength = 4
        Me.MinMasterReset0.Name = "MinMasterReset0"
        Me.MinMasterReset0.Size = New System.Drawing.Size(65, 21)
        Me.MinMasterReset0.TabIndex = 25
        Me.MinMasterReset0.Text = "0"
        Me.MinMasterReset0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxReset3
        '
        Me.MaxReset3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxReset3.Location = New System.Drawing.Point(326, 199)
        Me.MaxReset3.MaxLength = 4
        Me.MaxReset3.Name = "MaxReset3"
        Me.MaxReset3.Size = New System.Drawing.Size(65, 21)
        Me.MaxReset3.TabIndex = 24
        Me.MaxReset3.Text = "0"
        Me.MaxReset3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxReset2
        '
        Me.MaxReset2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxReset2.Location = New System.Drawing.Point(255, 199)
        Me.MaxReset2.MaxLength = 4
        Me.MaxReset2.Name = "MaxReset2"
        Me.MaxReset2.Size = New System.Drawing.Size(65, 21)
        Me.MaxReset2.TabIndex = 23
        Me.MaxReset2.Text = "0"
        Me.MaxReset2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxReset1
        '
        Me.MaxReset1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxReset1.Location = New System.Drawing.Point(184, 199)
        Me.MaxReset1.MaxLength = 4
        Me.MaxReset1.Name = "MaxReset1"
        Me.MaxReset1.Size = New System.Drawing.Size(65, 21)
        Me.MaxReset1.TabIndex = 22
        Me.MaxReset1.Text = "0"
        Me.MaxReset1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxReset0
        '
        Me.MaxReset0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxReset0.Location = New System.Drawing.Point(113, 199)
        Me.MaxReset0.MaxLength = 4
        Me.MaxReset0.Name = "MaxReset0"
        Me.MaxReset0.Size = New System.Drawing.Size(65, 21)
        Me.MaxReset0.TabIndex = 21
        Me.MaxReset0.Text = "0"
        Me.MaxReset0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinReset3
        '
        Me.MinReset3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinReset3.Location = New System.Drawing.Point(326, 179)
        Me.MinReset3.MaxLength = 4
        Me.MinReset3.Name = "MinReset3"
        Me.MinReset3.Size = New System.Drawing.Size(65, 21)
        Me.MinReset3.TabIndex = 20
        Me.MinReset3.Text = "0"
        Me.MinReset3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinReset2
        '
        Me.MinReset2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinReset2.Location = New System.Drawing.Point(255, 179)
        Me.MinReset2.MaxLength = 4
        Me.MinReset2.Name = "MinReset2"
        Me.MinReset2.Size = New System.Drawing.Size(65, 21)
        Me.MinReset2.TabIndex = 19
        Me.MinReset2.Text = "0"
        Me.MinReset2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinReset1
        '
        Me.MinReset1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinReset1.Location = New System.Drawing.Point(184, 179)
        Me.MinReset1.MaxLength = 4
        Me.MinReset1.Name = "MinReset1"
        Me.MinReset1.Size = New System.Drawing.Size(65, 21)
        Me.MinReset1.TabIndex = 18
        Me.MinReset1.Text = "0"
        Me.MinReset1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinReset0
        '
        Me.MinReset0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinReset0.Location = New System.Drawing.Point(113, 179)
        Me.MinReset0.MaxLength = 4
        Me.MinReset0.Name = "MinReset0"
        Me.MinReset0.Size = New System.Drawing.Size(65, 21)
        Me.MinReset0.TabIndex = 17
        Me.MinReset0.Text = "0"
        Me.MinReset0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxLevel3
        '
        Me.MaxLevel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxLevel3.Location = New System.Drawing.Point(326, 149)
        Me.MaxLevel3.MaxLength = 4
        Me.MaxLevel3.Name = "MaxLevel3"
        Me.MaxLevel3.Size = New System.Drawing.Size(65, 21)
        Me.MaxLevel3.TabIndex = 16
        Me.MaxLevel3.Text = "0"
        Me.MaxLevel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxLevel2
        '
        Me.MaxLevel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxLevel2.Location = New System.Drawing.Point(255, 149)
        Me.MaxLevel2.MaxLength = 4
        Me.MaxLevel2.Name = "MaxLevel2"
        Me.MaxLevel2.Size = New System.Drawing.Size(65, 21)
        Me.MaxLevel2.TabIndex = 15
        Me.MaxLevel2.Text = "0"
        Me.MaxLevel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxLevel1
        '
        Me.MaxLevel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxLevel1.Location = New System.Drawing.Point(184, 149)
        Me.MaxLevel1.MaxLength = 4
        Me.MaxLevel1.Name = "MaxLevel1"
        Me.MaxLevel1.Size = New System.Drawing.Size(65, 21)
        Me.MaxLevel1.TabIndex = 14
        Me.MaxLevel1.Text = "0"
        Me.MaxLevel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxLevel0
        '
        Me.MaxLevel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxLevel0.Location = New System.Drawing.Point(113, 149)
        Me.MaxLevel0.MaxLength = 4
        Me.MaxLevel0.Name = "MaxLevel0"
        Me.MaxLevel0.Size = New System.Drawing.Size(65, 21)
        Me.MaxLevel0.TabIndex = 13
        Me.MaxLevel0.Text = "0"
        Me.MaxLevel0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinLevel3
        '
        Me.MinLevel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinLevel3.Location = New System.Drawing.Point(326, 129)
        Me.MinLevel3.MaxLength = 4
        Me.MinLevel3.Name = "MinLevel3"
        Me.MinLevel3.Size = New System.Drawing.Size(65, 21)
        Me.MinLevel3.TabIndex = 12
        Me.MinLevel3.Text = "0"
        Me.MinLevel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinLevel2
        '
        Me.MinLevel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinLevel2.Location = New System.Drawing.Point(255, 129)
        Me.MinLevel2.MaxLength = 4
        Me.MinLevel2.Name = "MinLevel2"
        Me.MinLevel2.Size = New System.Drawing.Size(65, 21)
        Me.MinLevel2.TabIndex = 11
        Me.MinLevel2.Text = "0"
        Me.MinLevel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinLevel1
        '
        Me.MinLevel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinLevel1.Location = New System.Drawing.Point(184, 129)
        Me.MinLevel1.MaxLength = 4
        Me.MinLevel1.Name = "MinLevel1"
        Me.MinLevel1.Size = New System.Drawing.Size(65, 21)
        Me.MinLevel1.TabIndex = 10
        Me.MinLevel1.Text = "0"
        Me.MinLevel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Delay3
        '
        Me.Delay3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay3.Location = New System.Drawing.Point(326, 99)
        Me.Delay3.MaxLength = 4
        Me.Delay3.Name = "Delay3"
        Me.Delay3.Size = New System.Drawing.Size(65, 21)
        Me.Delay3.TabIndex = 8
        Me.Delay3.Text = "0"
        Me.Delay3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Delay2
        '
        Me.Delay2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay2.Location = New System.Drawing.Point(255, 99)
        Me.Delay2.MaxLength = 4
        Me.Delay2.Name = "Delay2"
        Me.Delay2.Size = New System.Drawing.Size(65, 21)
        Me.Delay2.TabIndex = 7
        Me.Delay2.Text = "0"
        Me.Delay2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Delay1
        '
        Me.Delay1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay1.Location = New System.Drawing.Point(184, 99)
        Me.Delay1.MaxLength = 4
        Me.Delay1.Name = "Delay1"
        Me.Delay1.Size = New System.Drawing.Size(65, 21)
        Me.Delay1.TabIndex = 6
        Me.Delay1.Text = "0"
        Me.Delay1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Value0
        '
        Me.Value0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value0.Location = New System.Drawing.Point(113, 432)
        Me.Value0.MaxLength = 4
        Me.Value0.Name = "Value0"
        Me.Value0.Size = New System.Drawing.Size(65, 21)
        Me.Value0.TabIndex = 58
        Me.Value0.Text = "0"
        Me.Value0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Value0.Visible = False
        '
        'Ruud0
        '
        Me.Ruud0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ruud0.Location = New System.Drawing.Point(113, 404)
        Me.Ruud0.MaxLength = 10
        Me.Ruud0.Name = "Ruud0"
        Me.Ruud0.Size = New System.Drawing.Size(65, 21)
        Me.Ruud0.TabIndex = 54
        Me.Ruud0.Text = "0"
        Me.Ruud0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GP0
        '
        Me.GP0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GP0.Location = New System.Drawing.Point(113, 377)
        Me.GP0.MaxLength = 10
        Me.GP0.Name = "GP0"
        Me.GP0.Size = New System.Drawing.Size(65, 21)
        Me.GP0.TabIndex = 50
        Me.GP0.Text = "0"
        Me.GP0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WC0
        '
        Me.WC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WC0.Location = New System.Drawing.Point(113, 338)
        Me.WC0.MaxLength = 10
        Me.WC0.Name = "WC0"
        Me.WC0.Size = New System.Drawing.Size(65, 21)
        Me.WC0.TabIndex = 42
        Me.WC0.Text = "0"
        Me.WC0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinLevel0
        '
        Me.MinLevel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinLevel0.Location = New System.Drawing.Point(113, 129)
        Me.MinLevel0.MaxLength = 4
        Me.MinLevel0.Name = "MinLevel0"
        Me.MinLevel0.Size = New System.Drawing.Size(65, 21)
        Me.MinLevel0.TabIndex = 9
        Me.MinLevel0.Text = "0"
        Me.MinLevel0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Delay0
        '
        Me.Delay0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay0.Location = New System.Drawing.Point(113, 99)
        Me.Delay0.MaxLength = 4
        Me.Delay0.Name = "Delay0"
        Me.Delay0.Size = New System.Drawing.Size(65, 21)
        Me.Delay0.TabIndex = 5
        Me.Delay0.Text = "0"
        Me.Delay0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Enable3
        '
        Me.Enable3.AutoSize = True
        Me.Enable3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enable3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enable3.Location = New System.Drawing.Point(351, 78)
        Me.Enable3.Name = "Enable3"
        Me.Enable3.Size = New System.Drawing.Size(15, 14)
        Me.Enable3.TabIndex = 4
        Me.Enable3.UseVisualStyleBackColor = True
        '
        'Enable2
        '
        Me.Enable2.AutoSize = True
        Me.Enable2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enable2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enable2.Location = New System.Drawing.Point(280, 78)
        Me.Enable2.Name = "Enable2"
        Me.Enable2.Size = New System.Drawing.Size(15, 14)
        Me.Enable2.TabIndex = 3
        Me.Enable2.UseVisualStyleBackColor = True
        '
        'Enable1
        '
        Me.Enable1.AutoSize = True
        Me.Enable1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enable1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enable1.Location = New System.Drawing.Point(209, 78)
        Me.Enable1.Name = "Enable1"
        Me.Enable1.Size = New System.Drawing.Size(15, 14)
        Me.Enable1.TabIndex = 2
        Me.Enable1.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(56, 78)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(55, 15)
        Me.Label89.TabIndex = 178
        Me.Label89.Text = "Activado:"
        '
        'PKLevel3
        '
        Me.PKLevel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PKLevel3.FormattingEnabled = True
        Me.PKLevel3.Location = New System.Drawing.Point(326, 282)
        Me.PKLevel3.Name = "PKLevel3"
        Me.PKLevel3.Size = New System.Drawing.Size(65, 23)
        Me.PKLevel3.TabIndex = 36
        '
        'PKLevel2
        '
        Me.PKLevel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PKLevel2.FormattingEnabled = True
        Me.PKLevel2.Location = New System.Drawing.Point(255, 282)
        Me.PKLevel2.Name = "PKLevel2"
        Me.PKLevel2.Size = New System.Drawing.Size(65, 23)
        Me.PKLevel2.TabIndex = 35
        '
        'PKLevel1
        '
        Me.PKLevel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PKLevel1.FormattingEnabled = True
        Me.PKLevel1.Location = New System.Drawing.Point(184, 282)
        Me.PKLevel1.Name = "PKLevel1"
        Me.PKLevel1.Size = New System.Drawing.Size(65, 23)
        Me.PKLevel1.TabIndex = 34
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(336, 54)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(40, 15)
        Me.Label88.TabIndex = 139
        Me.Label88.Text = "VIP 3"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(265, 54)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(40, 15)
        Me.Label87.TabIndex = 138
        Me.Label87.Text = "VIP 2"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(194, 54)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(40, 15)
        Me.Label86.TabIndex = 137
        Me.Label86.Text = "VIP 1"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(116, 54)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(54, 15)
        Me.Label85.TabIndex = 136
        Me.Label85.Text = "Normal"
        '
        'LabelValue
        '
        Me.LabelValue.AutoSize = True
        Me.LabelValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelValue.Location = New System.Drawing.Point(42, 435)
        Me.LabelValue.Name = "LabelValue"
        Me.LabelValue.Size = New System.Drawing.Size(68, 15)
        Me.LabelValue.TabIndex = 130
        Me.LabelValue.Text = "ValueLimit:"
        Me.LabelValue.Visible = False
        '
        'PKLevel0
        '
        Me.PKLevel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PKLevel0.FormattingEnabled = True
        Me.PKLevel0.Location = New System.Drawing.Point(113, 282)
        Me.PKLevel0.Name = "PKLevel0"
        Me.PKLevel0.Size = New System.Drawing.Size(65, 23)
        Me.PKLevel0.TabIndex = 33
        '
        'Enable0
        '
        Me.Enable0.AutoSize = True
        Me.Enable0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enable0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enable0.Location = New System.Drawing.Point(138, 79)
        Me.Enable0.Name = "Enable0"
        Me.Enable0.Size = New System.Drawing.Size(15, 14)
        Me.Enable0.TabIndex = 1
        Me.Enable0.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(69, 102)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(41, 15)
        Me.Label73.TabIndex = 106
        Me.Label73.Text = "Delay:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(24, 285)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(87, 15)
        Me.Label74.TabIndex = 105
        Me.Label74.Text = "Allow PKLevel:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(34, 232)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(77, 15)
        Me.Label75.TabIndex = 104
        Me.Label75.Text = "Min MReset:"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(31, 252)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(80, 15)
        Me.Label76.TabIndex = 108
        Me.Label76.Text = "Max MReset:"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(42, 202)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(69, 15)
        Me.Label77.TabIndex = 103
        Me.Label77.Text = "Max Reset:"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(81, 341)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(29, 15)
        Me.Label78.TabIndex = 109
        Me.Label78.Text = "WC:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(45, 182)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(66, 15)
        Me.Label79.TabIndex = 102
        Me.Label79.Text = "Min Reset:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(81, 361)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(29, 15)
        Me.Label80.TabIndex = 110
        Me.Label80.Text = "WP:"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(45, 152)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(66, 15)
        Me.Label81.TabIndex = 101
        Me.Label81.Text = "Max Level:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(48, 132)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(63, 15)
        Me.Label83.TabIndex = 100
        Me.Label83.Text = "Min Level:"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(67, 407)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(40, 15)
        Me.Label84.TabIndex = 112
        Me.Label84.Text = "Ruud:"
        '
        'TabPost
        '
        Me.TabPost.Controls.Add(Me.Label13)
        Me.TabPost.Controls.Add(Me.ShowServerName)
        Me.TabPost.Controls.Add(Me.Label4)
        Me.TabPost.Controls.Add(Me.AllowMultiServer)
        Me.TabPost.Controls.Add(Me.PostPreview)
        Me.TabPost.Controls.Add(Me.Label2)
        Me.TabPost.Controls.Add(Me.Label9)
        Me.TabPost.Controls.Add(Me.Label11)
        Me.TabPost.Controls.Add(Me.Label12)
        Me.TabPost.Controls.Add(Me.Label19)
        Me.TabPost.Controls.Add(Me.Label18)
        Me.TabPost.Controls.Add(Me.Text_R)
        Me.TabPost.Controls.Add(Me.Text_G)
        Me.TabPost.Controls.Add(Me.Text_B)
        Me.TabPost.Controls.Add(Me.Text_A)
        Me.TabPost.Controls.Add(Me.BG_A)
        Me.TabPost.Controls.Add(Me.Label17)
        Me.TabPost.Controls.Add(Me.BG_B)
        Me.TabPost.Controls.Add(Me.BG_G)
        Me.TabPost.Controls.Add(Me.BG_R)
        Me.TabPost.Controls.Add(Me.Label10)
        Me.TabPost.Controls.Add(Me.Label15)
        Me.TabPost.Controls.Add(Me.Label16)
        Me.TabPost.Location = New System.Drawing.Point(4, 24)
        Me.TabPost.Name = "TabPost"
        Me.TabPost.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPost.Size = New System.Drawing.Size(557, 471)
        Me.TabPost.TabIndex = 6
        Me.TabPost.Text = "Config POST"
        Me.TabPost.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(257, 232)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(192, 15)
        Me.Label13.TabIndex = 227
        Me.Label13.Text = "Mostrar Nombre del Servidor"
        '
        'ShowServerName
        '
        Me.ShowServerName.AutoSize = True
        Me.ShowServerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowServerName.Location = New System.Drawing.Point(346, 252)
        Me.ShowServerName.Name = "ShowServerName"
        Me.ShowServerName.Size = New System.Drawing.Size(15, 14)
        Me.ShowServerName.TabIndex = 9
        Me.ShowServerName.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(99, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 15)
        Me.Label4.TabIndex = 225
        Me.Label4.Text = "Activar Multi Server"
        '
        'AllowMultiServer
        '
        Me.AllowMultiServer.AutoSize = True
        Me.AllowMultiServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowMultiServer.Location = New System.Drawing.Point(156, 252)
        Me.AllowMultiServer.Name = "AllowMultiServer"
        Me.AllowMultiServer.Size = New System.Drawing.Size(15, 14)
        Me.AllowMultiServer.TabIndex = 8
        Me.AllowMultiServer.UseVisualStyleBackColor = True
        '
        'PostPreview
        '
        Me.PostPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostPreview.Location = New System.Drawing.Point(91, 172)
        Me.PostPreview.Name = "PostPreview"
        Me.PostPreview.Size = New System.Drawing.Size(358, 29)
        Me.PostPreview.TabIndex = 207
        Me.PostPreview.Text = " Usuario: [POST] PRUEBA DE COLORES"
        Me.PostPreview.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label2.Location = New System.Drawing.Point(285, 128)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 206
        Me.Label2.Text = "Transparencia"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(342, 101)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 205
        Me.Label9.Text = "Azul"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Location = New System.Drawing.Point(333, 75)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 204
        Me.Label11.Text = "Verde"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(340, 51)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 203
        Me.Label12.Text = "Rojo"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(393, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 15)
        Me.Label19.TabIndex = 175
        Me.Label19.Text = "Texto"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(194, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 15)
        Me.Label18.TabIndex = 174
        Me.Label18.Text = "Fondo"
        '
        'Text_R
        '
        Me.Text_R.Location = New System.Drawing.Point(380, 47)
        Me.Text_R.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Text_R.Name = "Text_R"
        Me.Text_R.Size = New System.Drawing.Size(69, 21)
        Me.Text_R.TabIndex = 4
        Me.Text_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_G
        '
        Me.Text_G.Location = New System.Drawing.Point(380, 72)
        Me.Text_G.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Text_G.Name = "Text_G"
        Me.Text_G.Size = New System.Drawing.Size(69, 21)
        Me.Text_G.TabIndex = 5
        Me.Text_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_B
        '
        Me.Text_B.Location = New System.Drawing.Point(380, 97)
        Me.Text_B.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Text_B.Name = "Text_B"
        Me.Text_B.Size = New System.Drawing.Size(69, 21)
        Me.Text_B.TabIndex = 6
        Me.Text_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_A
        '
        Me.Text_A.Location = New System.Drawing.Point(380, 124)
        Me.Text_A.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Text_A.Name = "Text_A"
        Me.Text_A.Size = New System.Drawing.Size(69, 21)
        Me.Text_A.TabIndex = 7
        Me.Text_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BG_A
        '
        Me.BG_A.Location = New System.Drawing.Point(183, 124)
        Me.BG_A.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BG_A.Name = "BG_A"
        Me.BG_A.Size = New System.Drawing.Size(69, 21)
        Me.BG_A.TabIndex = 3
        Me.BG_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label17.Location = New System.Drawing.Point(88, 129)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 13)
        Me.Label17.TabIndex = 168
        Me.Label17.Text = "Transparencia"
        '
        'BG_B
        '
        Me.BG_B.Location = New System.Drawing.Point(183, 97)
        Me.BG_B.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BG_B.Name = "BG_B"
        Me.BG_B.Size = New System.Drawing.Size(69, 21)
        Me.BG_B.TabIndex = 2
        Me.BG_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BG_G
        '
        Me.BG_G.Location = New System.Drawing.Point(183, 72)
        Me.BG_G.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BG_G.Name = "BG_G"
        Me.BG_G.Size = New System.Drawing.Size(69, 21)
        Me.BG_G.TabIndex = 1
        Me.BG_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BG_R
        '
        Me.BG_R.Location = New System.Drawing.Point(183, 47)
        Me.BG_R.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BG_R.Name = "BG_R"
        Me.BG_R.Size = New System.Drawing.Size(69, 21)
        Me.BG_R.TabIndex = 0
        Me.BG_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(145, 102)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 164
        Me.Label10.Text = "Azul"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Green
        Me.Label15.Location = New System.Drawing.Point(136, 76)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 13)
        Me.Label15.TabIndex = 163
        Me.Label15.Text = "Verde"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(143, 52)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 13)
        Me.Label16.TabIndex = 162
        Me.Label16.Text = "Rojo"
        '
        'TabAvanzado
        '
        Me.TabAvanzado.Controls.Add(Me.Panel5)
        Me.TabAvanzado.Controls.Add(Me.Panel4)
        Me.TabAvanzado.Controls.Add(Me.Panel3)
        Me.TabAvanzado.Controls.Add(Me.Panel2)
        Me.TabAvanzado.Controls.Add(Me.Panel1)
        Me.TabAvanzado.Location = New System.Drawing.Point(4, 24)
        Me.TabAvanzado.Name = "TabAvanzado"
        Me.TabAvanzado.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAvanzado.Size = New System.Drawing.Size(557, 471)
        Me.TabAvanzado.TabIndex = 7
        Me.TabAvanzado.Text = "Configs Avanzadas"
        Me.TabAvanzado.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Khaki
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Controls.Add(Me.RenameUseTicket)
        Me.Panel4.Controls.Add(Me.Label31)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel4.Location = New System.Drawing.Point(6, 267)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(545, 122)
        Me.Panel4.TabIndex = 112
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(40, 75)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(43, 15)
        Me.Label33.TabIndex = 236
        Me.Label33.Text = "Si / No"
        '
        'RenameUseTicket
        '
        Me.RenameUseTicket.AutoSize = True
        Me.RenameUseTicket.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RenameUseTicket.Location = New System.Drawing.Point(19, 76)
        Me.RenameUseTicket.Name = "RenameUseTicket"
        Me.RenameUseTicket.Size = New System.Drawing.Size(15, 14)
        Me.RenameUseTicket.TabIndex = 235
        Me.RenameUseTicket.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(16, 44)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(467, 22)
        Me.Label31.TabIndex = 111
        Me.Label31.Text = "Necesita comprar el Ticket (14, 117) en el CashShop para activar el Rename" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(16, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(186, 15)
        Me.Label32.TabIndex = 110
        Me.Label32.Text = "Configuración de [RENAME]"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Khaki
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel3.Location = New System.Drawing.Point(6, 267)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(545, 122)
        Me.Panel3.TabIndex = 111
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(40, 75)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(43, 15)
        Me.Label30.TabIndex = 234
        Me.Label30.Text = "Si / No"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(19, 76)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 233
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(16, 51)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(348, 18)
        Me.Label27.TabIndex = 111
        Me.Label27.Text = "Borrar contraseña del Party cuando el creador salga del Juego" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(16, 18)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(205, 15)
        Me.Label29.TabIndex = 110
        Me.Label29.Text = "Configuración de [SET_PARTY]"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Khaki
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.GiftCountPerAcc)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Location = New System.Drawing.Point(6, 139)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(545, 122)
        Me.Panel2.TabIndex = 110
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(16, 44)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(467, 22)
        Me.Label25.TabIndex = 111
        Me.Label25.Text = "Establece la cantidad de regalos entregados a cada Cuenta al ejecutar el Comando"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(16, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(158, 15)
        Me.Label26.TabIndex = 110
        Me.Label26.Text = "Configuración de [GIFT]"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(16, 80)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 15)
        Me.Label28.TabIndex = 108
        Me.Label28.Text = "Cantidad:"
        '
        'GiftCountPerAcc
        '
        Me.GiftCountPerAcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GiftCountPerAcc.Location = New System.Drawing.Point(81, 77)
        Me.GiftCountPerAcc.MaxLength = 4
        Me.GiftCountPerAcc.Name = "GiftCountPerAcc"
        Me.GiftCountPerAcc.Size = New System.Drawing.Size(47, 21)
        Me.GiftCountPerAcc.TabIndex = 107
        Me.GiftCountPerAcc.Text = "0"
        Me.GiftCountPerAcc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.HelperMonsterCount)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.HelperMonsterID)
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(545, 127)
        Me.Panel1.TabIndex = 109
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(16, 36)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(512, 40)
        Me.Label24.TabIndex = 111
        Me.Label24.Text = "Coloca el ID del Monster que quieres que sea de ayuda y la cantidad de monsters q" & _
    "ue saldran al utilizar el Comando (Ejemplo: Monster 151 - Cantidad 3)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(16, 15)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(183, 15)
        Me.Label23.TabIndex = 110
        Me.Label23.Text = "Configuración de [HELPER]"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(145, 91)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 15)
        Me.Label22.TabIndex = 110
        Me.Label22.Text = "Cantidad:"
        '
        'HelperMonsterCount
        '
        Me.HelperMonsterCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelperMonsterCount.Location = New System.Drawing.Point(210, 88)
        Me.HelperMonsterCount.MaxLength = 4
        Me.HelperMonsterCount.Name = "HelperMonsterCount"
        Me.HelperMonsterCount.Size = New System.Drawing.Size(47, 21)
        Me.HelperMonsterCount.TabIndex = 109
        Me.HelperMonsterCount.Text = "0"
        Me.HelperMonsterCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 91)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 15)
        Me.Label21.TabIndex = 108
        Me.Label21.Text = "Monster ID:"
        '
        'HelperMonsterID
        '
        Me.HelperMonsterID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelperMonsterID.Location = New System.Drawing.Point(92, 88)
        Me.HelperMonsterID.MaxLength = 4
        Me.HelperMonsterID.Name = "HelperMonsterID"
        Me.HelperMonsterID.Size = New System.Drawing.Size(47, 21)
        Me.HelperMonsterID.TabIndex = 107
        Me.HelperMonsterID.Text = "0"
        Me.HelperMonsterID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Khaki
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Controls.Add(Me.ResetAutoEnable)
        Me.Panel5.Controls.Add(Me.Label35)
        Me.Panel5.Controls.Add(Me.Label36)
        Me.Panel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel5.Location = New System.Drawing.Point(6, 267)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(545, 122)
        Me.Panel5.TabIndex = 113
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(40, 75)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(43, 15)
        Me.Label34.TabIndex = 236
        Me.Label34.Text = "Si / No"
        '
        'ResetAutoEnable
        '
        Me.ResetAutoEnable.AutoSize = True
        Me.ResetAutoEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetAutoEnable.Location = New System.Drawing.Point(19, 76)
        Me.ResetAutoEnable.Name = "ResetAutoEnable"
        Me.ResetAutoEnable.Size = New System.Drawing.Size(15, 14)
        Me.ResetAutoEnable.TabIndex = 235
        Me.ResetAutoEnable.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(16, 44)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(467, 22)
        Me.Label35.TabIndex = 111
        Me.Label35.Text = "Activa el AUTO Reset usando el /reset auto"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(16, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(173, 15)
        Me.Label36.TabIndex = 110
        Me.Label36.Text = "Configuración de [RESET]"
        '
        'Frm_CmdManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 557)
        Me.Controls.Add(Me.Tabs)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.CommandList)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Frm_CmdManager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OblaNo - www.cmdtools.example"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Tabs.ResumeLayout(False)
        Me.TabMain.ResumeLayout(False)
        Me.TabMain.PerformLayout()
        CType(Me.GMLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPost.ResumeLayout(False)
        Me.TabPost.PerformLayout()
        CType(Me.Text_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BG_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BG_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BG_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BG_R, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAvanzado.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
