Partial Class proAmpComm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MSComm1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.progTimer = New System.Windows.Forms.Timer(Me.components)
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblConfigStrip = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.comboPort = New System.Windows.Forms.ComboBox()
        Me.DirectoryEntry1 = New System.DirectoryServices.DirectoryEntry()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.sFile = New System.Windows.Forms.SaveFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ComboGain1 = New System.Windows.Forms.ComboBox()
        Me.ledComm = New System.Windows.Forms.Button()
        Me.ComboLP1 = New System.Windows.Forms.ComboBox()
        Me.ComboPos1 = New System.Windows.Forms.ComboBox()
        Me.ComboNeg1 = New System.Windows.Forms.ComboBox()
        Me.ComboNotch1 = New System.Windows.Forms.ComboBox()
        Me.radio1Audio1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboNotch2 = New System.Windows.Forms.ComboBox()
        Me.ComboNeg2 = New System.Windows.Forms.ComboBox()
        Me.ComboPos2 = New System.Windows.Forms.ComboBox()
        Me.ComboLP2 = New System.Windows.Forms.ComboBox()
        Me.ComboGain2 = New System.Windows.Forms.ComboBox()
        Me.ComboNotch3 = New System.Windows.Forms.ComboBox()
        Me.ComboNeg3 = New System.Windows.Forms.ComboBox()
        Me.ComboPos3 = New System.Windows.Forms.ComboBox()
        Me.ComboLP3 = New System.Windows.Forms.ComboBox()
        Me.ComboGain3 = New System.Windows.Forms.ComboBox()
        Me.ComboNotch4 = New System.Windows.Forms.ComboBox()
        Me.ComboNeg4 = New System.Windows.Forms.ComboBox()
        Me.ComboPos4 = New System.Windows.Forms.ComboBox()
        Me.ComboLP4 = New System.Windows.Forms.ComboBox()
        Me.ComboGain4 = New System.Windows.Forms.ComboBox()
        Me.ComboNotch5 = New System.Windows.Forms.ComboBox()
        Me.ComboNeg5 = New System.Windows.Forms.ComboBox()
        Me.ComboPos5 = New System.Windows.Forms.ComboBox()
        Me.ComboLP5 = New System.Windows.Forms.ComboBox()
        Me.ComboGain5 = New System.Windows.Forms.ComboBox()
        Me.ComboNotch6 = New System.Windows.Forms.ComboBox()
        Me.ComboNeg6 = New System.Windows.Forms.ComboBox()
        Me.ComboPos6 = New System.Windows.Forms.ComboBox()
        Me.ComboLP6 = New System.Windows.Forms.ComboBox()
        Me.ComboGain6 = New System.Windows.Forms.ComboBox()
        Me.ComboNotch7 = New System.Windows.Forms.ComboBox()
        Me.ComboNeg7 = New System.Windows.Forms.ComboBox()
        Me.ComboPos7 = New System.Windows.Forms.ComboBox()
        Me.ComboLP7 = New System.Windows.Forms.ComboBox()
        Me.ComboGain7 = New System.Windows.Forms.ComboBox()
        Me.ComboNotch8 = New System.Windows.Forms.ComboBox()
        Me.ComboNeg8 = New System.Windows.Forms.ComboBox()
        Me.ComboPos8 = New System.Windows.Forms.ComboBox()
        Me.ComboLP8 = New System.Windows.Forms.ComboBox()
        Me.ComboGain8 = New System.Windows.Forms.ComboBox()
        Me.chkBxPaste1 = New System.Windows.Forms.CheckBox()
        Me.btnZero1 = New System.Windows.Forms.Button()
        Me.btnZeroAll = New System.Windows.Forms.Button()
        Me.btnPasteSelected = New System.Windows.Forms.Button()
        Me.btnCopySelected = New System.Windows.Forms.Button()
        Me.radio2Audio1 = New System.Windows.Forms.RadioButton()
        Me.radio2Audio2 = New System.Windows.Forms.RadioButton()
        Me.btnZero2 = New System.Windows.Forms.Button()
        Me.chkBxPaste2 = New System.Windows.Forms.CheckBox()
        Me.radio1Audio2 = New System.Windows.Forms.RadioButton()
        Me.radio2Audio3 = New System.Windows.Forms.RadioButton()
        Me.btnZero3 = New System.Windows.Forms.Button()
        Me.chkBxPaste3 = New System.Windows.Forms.CheckBox()
        Me.radio1Audio3 = New System.Windows.Forms.RadioButton()
        Me.radio2Audio4 = New System.Windows.Forms.RadioButton()
        Me.btnZero4 = New System.Windows.Forms.Button()
        Me.chkBxPaste4 = New System.Windows.Forms.CheckBox()
        Me.radio1Audio4 = New System.Windows.Forms.RadioButton()
        Me.radio2Audio5 = New System.Windows.Forms.RadioButton()
        Me.btnZero5 = New System.Windows.Forms.Button()
        Me.chkBxPaste5 = New System.Windows.Forms.CheckBox()
        Me.radio1Audio5 = New System.Windows.Forms.RadioButton()
        Me.radio2Audio6 = New System.Windows.Forms.RadioButton()
        Me.btnZero6 = New System.Windows.Forms.Button()
        Me.chkBxPaste6 = New System.Windows.Forms.CheckBox()
        Me.radio1Audio6 = New System.Windows.Forms.RadioButton()
        Me.radio2Audio7 = New System.Windows.Forms.RadioButton()
        Me.btnZero7 = New System.Windows.Forms.Button()
        Me.chkBxPaste7 = New System.Windows.Forms.CheckBox()
        Me.radio1Audio7 = New System.Windows.Forms.RadioButton()
        Me.radio2Audio8 = New System.Windows.Forms.RadioButton()
        Me.btnZero8 = New System.Windows.Forms.Button()
        Me.chkBxPaste8 = New System.Windows.Forms.CheckBox()
        Me.radio1Audio8 = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.radioCopy1 = New System.Windows.Forms.RadioButton()
        Me.radioCopy2 = New System.Windows.Forms.RadioButton()
        Me.radioCopy3 = New System.Windows.Forms.RadioButton()
        Me.radioCopy4 = New System.Windows.Forms.RadioButton()
        Me.radioCopy5 = New System.Windows.Forms.RadioButton()
        Me.radioCopy6 = New System.Windows.Forms.RadioButton()
        Me.radioCopy7 = New System.Windows.Forms.RadioButton()
        Me.radioCopy8 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnSelectAll = New System.Windows.Forms.Button()
        Me.btnClearAll = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.btnSend1 = New System.Windows.Forms.Button()
        Me.btnSend2 = New System.Windows.Forms.Button()
        Me.btnSend3 = New System.Windows.Forms.Button()
        Me.btnSend4 = New System.Windows.Forms.Button()
        Me.btnSend5 = New System.Windows.Forms.Button()
        Me.btnSend6 = New System.Windows.Forms.Button()
        Me.btnSend7 = New System.Windows.Forms.Button()
        Me.btnSend8 = New System.Windows.Forms.Button()
        Me.btnSendAll = New System.Windows.Forms.Button()
        Me.upDnOffset1 = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnOffset1 = New System.Windows.Forms.Button()
        Me.btnOffset2 = New System.Windows.Forms.Button()
        Me.upDnOffset2 = New System.Windows.Forms.NumericUpDown()
        Me.btnOffset3 = New System.Windows.Forms.Button()
        Me.upDnOffset3 = New System.Windows.Forms.NumericUpDown()
        Me.btnOffset4 = New System.Windows.Forms.Button()
        Me.upDnOffset4 = New System.Windows.Forms.NumericUpDown()
        Me.btnOffset5 = New System.Windows.Forms.Button()
        Me.upDnOffset5 = New System.Windows.Forms.NumericUpDown()
        Me.btnOffset6 = New System.Windows.Forms.Button()
        Me.upDnOffset6 = New System.Windows.Forms.NumericUpDown()
        Me.btnOffset7 = New System.Windows.Forms.Button()
        Me.upDnOffset7 = New System.Windows.Forms.NumericUpDown()
        Me.btnOffset8 = New System.Windows.Forms.Button()
        Me.upDnOffset8 = New System.Windows.Forms.NumericUpDown()
        Me.msTimer = New System.Windows.Forms.Timer(Me.components)
        Me.btnUpdateAudio = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.upDnOffset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDnOffset2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDnOffset3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDnOffset4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDnOffset5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDnOffset6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDnOffset7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDnOffset8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer
        '
        Me.Timer.Enabled = True
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(994, 649)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(78, 35)
        Me.btnExit.TabIndex = 21
        Me.btnExit.Text = "EXIT"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(86, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 25)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "GAIN"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(170, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 25)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "CH 1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(17, 17)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.lblConfigStrip, Me.ToolStripStatusLabel3})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 693)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1184, 26)
        Me.StatusStrip1.TabIndex = 47
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(30, 21)
        Me.ToolStripStatusLabel2.Text = "---"
        '
        'lblConfigStrip
        '
        Me.lblConfigStrip.AutoSize = False
        Me.lblConfigStrip.Margin = New System.Windows.Forms.Padding(3, 3, 0, 2)
        Me.lblConfigStrip.Name = "lblConfigStrip"
        Me.lblConfigStrip.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblConfigStrip.Size = New System.Drawing.Size(350, 21)
        Me.lblConfigStrip.Text = "Configuration file:"
        Me.lblConfigStrip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Segoe UI", 9.980198!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.Margin = New System.Windows.Forms.Padding(3, 3, 0, 2)
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(213, 21)
        Me.ToolStripStatusLabel3.Text = "DALNENOR, Inc.   www.dalnenor-inc.com"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.11881!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(831, 639)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(107, 20)
        Me.Label41.TabIndex = 117
        Me.Label41.Text = "COM PORT"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(17, 17)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurationToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1184, 25)
        Me.MenuStrip1.TabIndex = 125
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ConfigurationToolStripMenuItem
        '
        Me.ConfigurationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveConfigurationToolStripMenuItem, Me.LoadConfigurationToolStripMenuItem})
        Me.ConfigurationToolStripMenuItem.Name = "ConfigurationToolStripMenuItem"
        Me.ConfigurationToolStripMenuItem.Size = New System.Drawing.Size(99, 21)
        Me.ConfigurationToolStripMenuItem.Text = "&Configuration"
        '
        'SaveConfigurationToolStripMenuItem
        '
        Me.SaveConfigurationToolStripMenuItem.Name = "SaveConfigurationToolStripMenuItem"
        Me.SaveConfigurationToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.SaveConfigurationToolStripMenuItem.Text = "&Save configuration"
        '
        'LoadConfigurationToolStripMenuItem
        '
        Me.LoadConfigurationToolStripMenuItem.Name = "LoadConfigurationToolStripMenuItem"
        Me.LoadConfigurationToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.LoadConfigurationToolStripMenuItem.Text = "&Load configuration"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.09901!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(159, 639)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(226, 37)
        Me.Label61.TabIndex = 204
        Me.Label61.Text = "proAmpComm"
        '
        'comboPort
        '
        Me.comboPort.FormattingEnabled = True
        Me.comboPort.Location = New System.Drawing.Point(832, 665)
        Me.comboPort.Name = "comboPort"
        Me.comboPort.Size = New System.Drawing.Size(99, 21)
        Me.comboPort.TabIndex = 223
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'sFile
        '
        Me.sFile.AddExtension = False
        Me.sFile.CheckPathExists = False
        Me.sFile.DefaultExt = "txt"
        Me.sFile.OverwritePrompt = False
        Me.sFile.RestoreDirectory = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.dalnenor_logo_trans_2_
        Me.PictureBox1.Location = New System.Drawing.Point(23, 610)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 72)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 229
        Me.PictureBox1.TabStop = False
        '
        'ComboGain1
        '
        Me.ComboGain1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboGain1.FormattingEnabled = True
        Me.ComboGain1.Items.AddRange(New Object() {"1X", "2.5X", "5X", "10X", "25X", "50X", "100X", "250X", "500X", "1000X", "2500X", "5000X", "10,000X", "20,000X"})
        Me.ComboGain1.Location = New System.Drawing.Point(162, 87)
        Me.ComboGain1.MaxDropDownItems = 15
        Me.ComboGain1.Name = "ComboGain1"
        Me.ComboGain1.Size = New System.Drawing.Size(80, 25)
        Me.ComboGain1.TabIndex = 230
        Me.ComboGain1.Text = "100X"
        '
        'ledComm
        '
        Me.ledComm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ledComm.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ledComm.Location = New System.Drawing.Point(794, 666)
        Me.ledComm.Name = "ledComm"
        Me.ledComm.Size = New System.Drawing.Size(20, 20)
        Me.ledComm.TabIndex = 234
        Me.ledComm.UseVisualStyleBackColor = False
        '
        'ComboLP1
        '
        Me.ComboLP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLP1.FormattingEnabled = True
        Me.ComboLP1.Items.AddRange(New Object() {"7Hz", "10Hz", "30Hz", "50Hz", "100Hz", "300Hz", "500Hz", "1kHz", "3kHz", "5kHz", "10kHz", "20kHz"})
        Me.ComboLP1.Location = New System.Drawing.Point(162, 127)
        Me.ComboLP1.Name = "ComboLP1"
        Me.ComboLP1.Size = New System.Drawing.Size(80, 25)
        Me.ComboLP1.TabIndex = 235
        Me.ComboLP1.Text = "5kHz"
        '
        'ComboPos1
        '
        Me.ComboPos1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPos1.FormattingEnabled = True
        Me.ComboPos1.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboPos1.Location = New System.Drawing.Point(162, 167)
        Me.ComboPos1.Name = "ComboPos1"
        Me.ComboPos1.Size = New System.Drawing.Size(80, 24)
        Me.ComboPos1.TabIndex = 236
        Me.ComboPos1.Text = "0.1Hz"
        '
        'ComboNeg1
        '
        Me.ComboNeg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNeg1.FormattingEnabled = True
        Me.ComboNeg1.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboNeg1.Location = New System.Drawing.Point(162, 207)
        Me.ComboNeg1.Name = "ComboNeg1"
        Me.ComboNeg1.Size = New System.Drawing.Size(80, 24)
        Me.ComboNeg1.TabIndex = 237
        Me.ComboNeg1.Text = "0.1Hz"
        '
        'ComboNotch1
        '
        Me.ComboNotch1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNotch1.FormattingEnabled = True
        Me.ComboNotch1.Items.AddRange(New Object() {"OFF/60", "ON/60", "OFF/50", "ON/50"})
        Me.ComboNotch1.Location = New System.Drawing.Point(162, 247)
        Me.ComboNotch1.Name = "ComboNotch1"
        Me.ComboNotch1.Size = New System.Drawing.Size(80, 25)
        Me.ComboNotch1.TabIndex = 238
        Me.ComboNotch1.Text = "OFF/60"
        '
        'radio1Audio1
        '
        Me.radio1Audio1.AutoSize = True
        Me.radio1Audio1.Checked = True
        Me.radio1Audio1.Location = New System.Drawing.Point(23, 6)
        Me.radio1Audio1.Name = "radio1Audio1"
        Me.radio1Audio1.Size = New System.Drawing.Size(14, 13)
        Me.radio1Audio1.TabIndex = 239
        Me.radio1Audio1.TabStop = True
        Me.radio1Audio1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(42, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 25)
        Me.Label1.TabIndex = 240
        Me.Label1.Text = "LO-PASS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 163)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 25)
        Me.Label2.TabIndex = 241
        Me.Label2.Text = "COUPLING+"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 25)
        Me.Label3.TabIndex = 242
        Me.Label3.Text = "COUPLING-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 243)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 25)
        Me.Label4.TabIndex = 243
        Me.Label4.Text = "NOTCH FILT"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(286, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 25)
        Me.Label5.TabIndex = 244
        Me.Label5.Text = "CH 2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(402, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 25)
        Me.Label6.TabIndex = 245
        Me.Label6.Text = "CH 3"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(518, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 25)
        Me.Label7.TabIndex = 246
        Me.Label7.Text = "CH 4"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(634, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 25)
        Me.Label8.TabIndex = 247
        Me.Label8.Text = "CH 5"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(750, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 25)
        Me.Label9.TabIndex = 248
        Me.Label9.Text = "CH 6"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(866, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 25)
        Me.Label10.TabIndex = 249
        Me.Label10.Text = "CH 7"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(982, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 25)
        Me.Label14.TabIndex = 250
        Me.Label14.Text = "CH 8"
        '
        'ComboNotch2
        '
        Me.ComboNotch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNotch2.FormattingEnabled = True
        Me.ComboNotch2.Items.AddRange(New Object() {"OFF/60", "ON/60", "OFF/50", "ON/50"})
        Me.ComboNotch2.Location = New System.Drawing.Point(275, 247)
        Me.ComboNotch2.Name = "ComboNotch2"
        Me.ComboNotch2.Size = New System.Drawing.Size(80, 25)
        Me.ComboNotch2.TabIndex = 255
        Me.ComboNotch2.Text = "OFF/60"
        '
        'ComboNeg2
        '
        Me.ComboNeg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNeg2.FormattingEnabled = True
        Me.ComboNeg2.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboNeg2.Location = New System.Drawing.Point(275, 207)
        Me.ComboNeg2.Name = "ComboNeg2"
        Me.ComboNeg2.Size = New System.Drawing.Size(80, 24)
        Me.ComboNeg2.TabIndex = 254
        Me.ComboNeg2.Text = "0.1Hz"
        '
        'ComboPos2
        '
        Me.ComboPos2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPos2.FormattingEnabled = True
        Me.ComboPos2.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboPos2.Location = New System.Drawing.Point(275, 167)
        Me.ComboPos2.Name = "ComboPos2"
        Me.ComboPos2.Size = New System.Drawing.Size(80, 24)
        Me.ComboPos2.TabIndex = 253
        Me.ComboPos2.Text = "0.1Hz"
        '
        'ComboLP2
        '
        Me.ComboLP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLP2.FormattingEnabled = True
        Me.ComboLP2.Items.AddRange(New Object() {"7Hz", "10Hz", "30Hz", "50Hz", "100Hz", "300Hz", "500Hz", "1kHz", "3kHz", "5kHz", "10kHz", "20kHz"})
        Me.ComboLP2.Location = New System.Drawing.Point(275, 127)
        Me.ComboLP2.Name = "ComboLP2"
        Me.ComboLP2.Size = New System.Drawing.Size(80, 25)
        Me.ComboLP2.TabIndex = 252
        Me.ComboLP2.Text = "5kHz"
        '
        'ComboGain2
        '
        Me.ComboGain2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboGain2.FormattingEnabled = True
        Me.ComboGain2.Items.AddRange(New Object() {"1X", "2.5X", "5X", "10X", "25X", "50X", "100X", "250X", "500X", "1000X", "2500X", "5000X", "10,000X", "20,000X"})
        Me.ComboGain2.Location = New System.Drawing.Point(275, 87)
        Me.ComboGain2.Name = "ComboGain2"
        Me.ComboGain2.Size = New System.Drawing.Size(80, 25)
        Me.ComboGain2.TabIndex = 251
        Me.ComboGain2.Text = "100X"
        '
        'ComboNotch3
        '
        Me.ComboNotch3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNotch3.FormattingEnabled = True
        Me.ComboNotch3.Items.AddRange(New Object() {"OFF/60", "ON/60", "OFF/50", "ON/50"})
        Me.ComboNotch3.Location = New System.Drawing.Point(391, 247)
        Me.ComboNotch3.Name = "ComboNotch3"
        Me.ComboNotch3.Size = New System.Drawing.Size(80, 25)
        Me.ComboNotch3.TabIndex = 260
        Me.ComboNotch3.Text = "OFF/60"
        '
        'ComboNeg3
        '
        Me.ComboNeg3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNeg3.FormattingEnabled = True
        Me.ComboNeg3.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboNeg3.Location = New System.Drawing.Point(391, 207)
        Me.ComboNeg3.Name = "ComboNeg3"
        Me.ComboNeg3.Size = New System.Drawing.Size(80, 24)
        Me.ComboNeg3.TabIndex = 259
        Me.ComboNeg3.Text = "0.1Hz"
        '
        'ComboPos3
        '
        Me.ComboPos3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPos3.FormattingEnabled = True
        Me.ComboPos3.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboPos3.Location = New System.Drawing.Point(391, 167)
        Me.ComboPos3.Name = "ComboPos3"
        Me.ComboPos3.Size = New System.Drawing.Size(80, 24)
        Me.ComboPos3.TabIndex = 258
        Me.ComboPos3.Text = "0.1Hz"
        '
        'ComboLP3
        '
        Me.ComboLP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLP3.FormattingEnabled = True
        Me.ComboLP3.Items.AddRange(New Object() {"7Hz", "10Hz", "30Hz", "50Hz", "100Hz", "300Hz", "500Hz", "1kHz", "3kHz", "5kHz", "10kHz", "20kHz"})
        Me.ComboLP3.Location = New System.Drawing.Point(391, 127)
        Me.ComboLP3.Name = "ComboLP3"
        Me.ComboLP3.Size = New System.Drawing.Size(80, 25)
        Me.ComboLP3.TabIndex = 257
        Me.ComboLP3.Text = "5kHz"
        '
        'ComboGain3
        '
        Me.ComboGain3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboGain3.FormattingEnabled = True
        Me.ComboGain3.Items.AddRange(New Object() {"1X", "2.5X", "5X", "10X", "25X", "50X", "100X", "250X", "500X", "1000X", "2500X", "5000X", "10,000X", "20,000X"})
        Me.ComboGain3.Location = New System.Drawing.Point(391, 87)
        Me.ComboGain3.Name = "ComboGain3"
        Me.ComboGain3.Size = New System.Drawing.Size(80, 25)
        Me.ComboGain3.TabIndex = 256
        Me.ComboGain3.Text = "100X"
        '
        'ComboNotch4
        '
        Me.ComboNotch4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNotch4.FormattingEnabled = True
        Me.ComboNotch4.Items.AddRange(New Object() {"OFF/60", "ON/60", "OFF/50", "ON/50"})
        Me.ComboNotch4.Location = New System.Drawing.Point(507, 247)
        Me.ComboNotch4.Name = "ComboNotch4"
        Me.ComboNotch4.Size = New System.Drawing.Size(80, 25)
        Me.ComboNotch4.TabIndex = 265
        Me.ComboNotch4.Text = "OFF/60"
        '
        'ComboNeg4
        '
        Me.ComboNeg4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNeg4.FormattingEnabled = True
        Me.ComboNeg4.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboNeg4.Location = New System.Drawing.Point(507, 207)
        Me.ComboNeg4.Name = "ComboNeg4"
        Me.ComboNeg4.Size = New System.Drawing.Size(80, 24)
        Me.ComboNeg4.TabIndex = 264
        Me.ComboNeg4.Text = "0.1Hz"
        '
        'ComboPos4
        '
        Me.ComboPos4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPos4.FormattingEnabled = True
        Me.ComboPos4.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboPos4.Location = New System.Drawing.Point(507, 167)
        Me.ComboPos4.Name = "ComboPos4"
        Me.ComboPos4.Size = New System.Drawing.Size(80, 24)
        Me.ComboPos4.TabIndex = 263
        Me.ComboPos4.Text = "0.1Hz"
        '
        'ComboLP4
        '
        Me.ComboLP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLP4.FormattingEnabled = True
        Me.ComboLP4.Items.AddRange(New Object() {"7Hz", "10Hz", "30Hz", "50Hz", "100Hz", "300Hz", "500Hz", "1kHz", "3kHz", "5kHz", "10kHz", "20kHz"})
        Me.ComboLP4.Location = New System.Drawing.Point(507, 127)
        Me.ComboLP4.Name = "ComboLP4"
        Me.ComboLP4.Size = New System.Drawing.Size(80, 25)
        Me.ComboLP4.TabIndex = 262
        Me.ComboLP4.Text = "5kHz"
        '
        'ComboGain4
        '
        Me.ComboGain4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboGain4.FormattingEnabled = True
        Me.ComboGain4.Items.AddRange(New Object() {"1X", "2.5X", "5X", "10X", "25X", "50X", "100X", "250X", "500X", "1000X", "2500X", "5000X", "10,000X", "20,000X"})
        Me.ComboGain4.Location = New System.Drawing.Point(507, 87)
        Me.ComboGain4.Name = "ComboGain4"
        Me.ComboGain4.Size = New System.Drawing.Size(80, 25)
        Me.ComboGain4.TabIndex = 261
        Me.ComboGain4.Text = "100X"
        '
        'ComboNotch5
        '
        Me.ComboNotch5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNotch5.FormattingEnabled = True
        Me.ComboNotch5.Items.AddRange(New Object() {"OFF/60", "ON/60", "OFF/50", "ON/50"})
        Me.ComboNotch5.Location = New System.Drawing.Point(623, 247)
        Me.ComboNotch5.Name = "ComboNotch5"
        Me.ComboNotch5.Size = New System.Drawing.Size(80, 25)
        Me.ComboNotch5.TabIndex = 270
        Me.ComboNotch5.Text = "OFF/60"
        '
        'ComboNeg5
        '
        Me.ComboNeg5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNeg5.FormattingEnabled = True
        Me.ComboNeg5.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboNeg5.Location = New System.Drawing.Point(623, 207)
        Me.ComboNeg5.Name = "ComboNeg5"
        Me.ComboNeg5.Size = New System.Drawing.Size(80, 24)
        Me.ComboNeg5.TabIndex = 269
        Me.ComboNeg5.Text = "0.1Hz"
        '
        'ComboPos5
        '
        Me.ComboPos5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPos5.FormattingEnabled = True
        Me.ComboPos5.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboPos5.Location = New System.Drawing.Point(623, 167)
        Me.ComboPos5.Name = "ComboPos5"
        Me.ComboPos5.Size = New System.Drawing.Size(80, 24)
        Me.ComboPos5.TabIndex = 268
        Me.ComboPos5.Text = "0.1Hz"
        '
        'ComboLP5
        '
        Me.ComboLP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLP5.FormattingEnabled = True
        Me.ComboLP5.Items.AddRange(New Object() {"7Hz", "10Hz", "30Hz", "50Hz", "100Hz", "300Hz", "500Hz", "1kHz", "3kHz", "5kHz", "10kHz", "20kHz"})
        Me.ComboLP5.Location = New System.Drawing.Point(623, 127)
        Me.ComboLP5.Name = "ComboLP5"
        Me.ComboLP5.Size = New System.Drawing.Size(80, 25)
        Me.ComboLP5.TabIndex = 267
        Me.ComboLP5.Text = "5kHz"
        '
        'ComboGain5
        '
        Me.ComboGain5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboGain5.FormattingEnabled = True
        Me.ComboGain5.Items.AddRange(New Object() {"1X", "2.5X", "5X", "10X", "25X", "50X", "100X", "250X", "500X", "1000X", "2500X", "5000X", "10,000X", "20,000X"})
        Me.ComboGain5.Location = New System.Drawing.Point(623, 87)
        Me.ComboGain5.Name = "ComboGain5"
        Me.ComboGain5.Size = New System.Drawing.Size(80, 25)
        Me.ComboGain5.TabIndex = 266
        Me.ComboGain5.Text = "100X"
        '
        'ComboNotch6
        '
        Me.ComboNotch6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNotch6.FormattingEnabled = True
        Me.ComboNotch6.Items.AddRange(New Object() {"OFF/60", "ON/60", "OFF/50", "ON/50"})
        Me.ComboNotch6.Location = New System.Drawing.Point(739, 247)
        Me.ComboNotch6.Name = "ComboNotch6"
        Me.ComboNotch6.Size = New System.Drawing.Size(80, 25)
        Me.ComboNotch6.TabIndex = 275
        Me.ComboNotch6.Text = "OFF/60"
        '
        'ComboNeg6
        '
        Me.ComboNeg6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNeg6.FormattingEnabled = True
        Me.ComboNeg6.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboNeg6.Location = New System.Drawing.Point(739, 207)
        Me.ComboNeg6.Name = "ComboNeg6"
        Me.ComboNeg6.Size = New System.Drawing.Size(80, 24)
        Me.ComboNeg6.TabIndex = 274
        Me.ComboNeg6.Text = "0.1Hz"
        '
        'ComboPos6
        '
        Me.ComboPos6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPos6.FormattingEnabled = True
        Me.ComboPos6.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboPos6.Location = New System.Drawing.Point(739, 167)
        Me.ComboPos6.Name = "ComboPos6"
        Me.ComboPos6.Size = New System.Drawing.Size(80, 24)
        Me.ComboPos6.TabIndex = 273
        Me.ComboPos6.Text = "0.1Hz"
        '
        'ComboLP6
        '
        Me.ComboLP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLP6.FormattingEnabled = True
        Me.ComboLP6.Items.AddRange(New Object() {"7Hz", "10Hz", "30Hz", "50Hz", "100Hz", "300Hz", "500Hz", "1kHz", "3kHz", "5kHz", "10kHz", "20kHz"})
        Me.ComboLP6.Location = New System.Drawing.Point(739, 127)
        Me.ComboLP6.Name = "ComboLP6"
        Me.ComboLP6.Size = New System.Drawing.Size(80, 25)
        Me.ComboLP6.TabIndex = 272
        Me.ComboLP6.Text = "5kHz"
        '
        'ComboGain6
        '
        Me.ComboGain6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboGain6.FormattingEnabled = True
        Me.ComboGain6.Items.AddRange(New Object() {"1X", "2.5X", "5X", "10X", "25X", "50X", "100X", "250X", "500X", "1000X", "2500X", "5000X", "10,000X", "20,000X"})
        Me.ComboGain6.Location = New System.Drawing.Point(739, 87)
        Me.ComboGain6.Name = "ComboGain6"
        Me.ComboGain6.Size = New System.Drawing.Size(80, 25)
        Me.ComboGain6.TabIndex = 271
        Me.ComboGain6.Text = "100X"
        '
        'ComboNotch7
        '
        Me.ComboNotch7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNotch7.FormattingEnabled = True
        Me.ComboNotch7.Items.AddRange(New Object() {"OFF/60", "ON/60", "OFF/50", "ON/50"})
        Me.ComboNotch7.Location = New System.Drawing.Point(855, 246)
        Me.ComboNotch7.Name = "ComboNotch7"
        Me.ComboNotch7.Size = New System.Drawing.Size(80, 25)
        Me.ComboNotch7.TabIndex = 280
        Me.ComboNotch7.Text = "OFF/60"
        '
        'ComboNeg7
        '
        Me.ComboNeg7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNeg7.FormattingEnabled = True
        Me.ComboNeg7.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboNeg7.Location = New System.Drawing.Point(855, 206)
        Me.ComboNeg7.Name = "ComboNeg7"
        Me.ComboNeg7.Size = New System.Drawing.Size(80, 24)
        Me.ComboNeg7.TabIndex = 279
        Me.ComboNeg7.Text = "0.1Hz"
        '
        'ComboPos7
        '
        Me.ComboPos7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPos7.FormattingEnabled = True
        Me.ComboPos7.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboPos7.Location = New System.Drawing.Point(855, 166)
        Me.ComboPos7.Name = "ComboPos7"
        Me.ComboPos7.Size = New System.Drawing.Size(80, 24)
        Me.ComboPos7.TabIndex = 278
        Me.ComboPos7.Text = "0.1Hz"
        '
        'ComboLP7
        '
        Me.ComboLP7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLP7.FormattingEnabled = True
        Me.ComboLP7.Items.AddRange(New Object() {"7Hz", "10Hz", "30Hz", "50Hz", "100Hz", "300Hz", "500Hz", "1kHz", "3kHz", "5kHz", "10kHz", "20kHz"})
        Me.ComboLP7.Location = New System.Drawing.Point(855, 126)
        Me.ComboLP7.Name = "ComboLP7"
        Me.ComboLP7.Size = New System.Drawing.Size(80, 25)
        Me.ComboLP7.TabIndex = 277
        Me.ComboLP7.Text = "5kHz"
        '
        'ComboGain7
        '
        Me.ComboGain7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboGain7.FormattingEnabled = True
        Me.ComboGain7.Items.AddRange(New Object() {"1X", "2.5X", "5X", "10X", "25X", "50X", "100X", "250X", "500X", "1000X", "2500X", "5000X", "10,000X", "20,000X"})
        Me.ComboGain7.Location = New System.Drawing.Point(855, 86)
        Me.ComboGain7.Name = "ComboGain7"
        Me.ComboGain7.Size = New System.Drawing.Size(80, 25)
        Me.ComboGain7.TabIndex = 276
        Me.ComboGain7.Text = "100X"
        '
        'ComboNotch8
        '
        Me.ComboNotch8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNotch8.FormattingEnabled = True
        Me.ComboNotch8.Items.AddRange(New Object() {"OFF/60", "ON/60", "OFF/50", "ON/50"})
        Me.ComboNotch8.Location = New System.Drawing.Point(971, 243)
        Me.ComboNotch8.Name = "ComboNotch8"
        Me.ComboNotch8.Size = New System.Drawing.Size(80, 25)
        Me.ComboNotch8.TabIndex = 285
        Me.ComboNotch8.Text = "OFF/60"
        '
        'ComboNeg8
        '
        Me.ComboNeg8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboNeg8.FormattingEnabled = True
        Me.ComboNeg8.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboNeg8.Location = New System.Drawing.Point(971, 203)
        Me.ComboNeg8.Name = "ComboNeg8"
        Me.ComboNeg8.Size = New System.Drawing.Size(80, 24)
        Me.ComboNeg8.TabIndex = 284
        Me.ComboNeg8.Text = "0.1Hz"
        '
        'ComboPos8
        '
        Me.ComboPos8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPos8.FormattingEnabled = True
        Me.ComboPos8.Items.AddRange(New Object() {"DC+GND", "DC", "0.1Hz", "0.3Hz", "1Hz", "3Hz", "10Hz", "30Hz", "100Hz"})
        Me.ComboPos8.Location = New System.Drawing.Point(971, 163)
        Me.ComboPos8.Name = "ComboPos8"
        Me.ComboPos8.Size = New System.Drawing.Size(80, 24)
        Me.ComboPos8.TabIndex = 283
        Me.ComboPos8.Text = "0.1Hz"
        '
        'ComboLP8
        '
        Me.ComboLP8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLP8.FormattingEnabled = True
        Me.ComboLP8.Items.AddRange(New Object() {"7Hz", "10Hz", "30Hz", "50Hz", "100Hz", "300Hz", "500Hz", "1kHz", "3kHz", "5kHz", "10kHz", "20kHz"})
        Me.ComboLP8.Location = New System.Drawing.Point(971, 123)
        Me.ComboLP8.Name = "ComboLP8"
        Me.ComboLP8.Size = New System.Drawing.Size(80, 25)
        Me.ComboLP8.TabIndex = 282
        Me.ComboLP8.Text = "5kHz"
        '
        'ComboGain8
        '
        Me.ComboGain8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.980198!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboGain8.FormattingEnabled = True
        Me.ComboGain8.Items.AddRange(New Object() {"1X", "2.5X", "5X", "10X", "25X", "50X", "100X", "250X", "500X", "1000X", "2500X", "5000X", "10,000X", "20,000X"})
        Me.ComboGain8.Location = New System.Drawing.Point(971, 83)
        Me.ComboGain8.Name = "ComboGain8"
        Me.ComboGain8.Size = New System.Drawing.Size(80, 25)
        Me.ComboGain8.TabIndex = 281
        Me.ComboGain8.Text = "100X"
        '
        'chkBxPaste1
        '
        Me.chkBxPaste1.AutoSize = True
        Me.chkBxPaste1.Location = New System.Drawing.Point(186, 424)
        Me.chkBxPaste1.Name = "chkBxPaste1"
        Me.chkBxPaste1.Size = New System.Drawing.Size(15, 14)
        Me.chkBxPaste1.TabIndex = 286
        Me.chkBxPaste1.UseVisualStyleBackColor = True
        '
        'btnZero1
        '
        Me.btnZero1.BackColor = System.Drawing.Color.ForestGreen
        Me.btnZero1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnZero1.Location = New System.Drawing.Point(162, 324)
        Me.btnZero1.Name = "btnZero1"
        Me.btnZero1.Size = New System.Drawing.Size(66, 35)
        Me.btnZero1.TabIndex = 287
        Me.btnZero1.Text = "ZERO"
        Me.btnZero1.UseVisualStyleBackColor = False
        '
        'btnZeroAll
        '
        Me.btnZeroAll.BackColor = System.Drawing.Color.ForestGreen
        Me.btnZeroAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZeroAll.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnZeroAll.Location = New System.Drawing.Point(18, 324)
        Me.btnZeroAll.Name = "btnZeroAll"
        Me.btnZeroAll.Size = New System.Drawing.Size(104, 35)
        Me.btnZeroAll.TabIndex = 289
        Me.btnZeroAll.Text = "ZERO ALL"
        Me.btnZeroAll.UseVisualStyleBackColor = False
        '
        'btnPasteSelected
        '
        Me.btnPasteSelected.BackColor = System.Drawing.Color.Teal
        Me.btnPasteSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPasteSelected.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnPasteSelected.Location = New System.Drawing.Point(17, 405)
        Me.btnPasteSelected.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPasteSelected.Name = "btnPasteSelected"
        Me.btnPasteSelected.Size = New System.Drawing.Size(105, 41)
        Me.btnPasteSelected.TabIndex = 290
        Me.btnPasteSelected.Text = "PASTE SELECTED"
        Me.btnPasteSelected.UseVisualStyleBackColor = False
        '
        'btnCopySelected
        '
        Me.btnCopySelected.BackColor = System.Drawing.Color.IndianRed
        Me.btnCopySelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopySelected.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnCopySelected.Location = New System.Drawing.Point(17, 364)
        Me.btnCopySelected.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCopySelected.Name = "btnCopySelected"
        Me.btnCopySelected.Size = New System.Drawing.Size(105, 42)
        Me.btnCopySelected.TabIndex = 291
        Me.btnCopySelected.Text = "COPY SELECTED"
        Me.btnCopySelected.UseVisualStyleBackColor = False
        '
        'radio2Audio1
        '
        Me.radio2Audio1.AutoSize = True
        Me.radio2Audio1.Location = New System.Drawing.Point(23, 7)
        Me.radio2Audio1.Name = "radio2Audio1"
        Me.radio2Audio1.Size = New System.Drawing.Size(14, 13)
        Me.radio2Audio1.TabIndex = 292
        Me.radio2Audio1.UseVisualStyleBackColor = True
        '
        'radio2Audio2
        '
        Me.radio2Audio2.AutoSize = True
        Me.radio2Audio2.Checked = True
        Me.radio2Audio2.Location = New System.Drawing.Point(136, 7)
        Me.radio2Audio2.Name = "radio2Audio2"
        Me.radio2Audio2.Size = New System.Drawing.Size(14, 13)
        Me.radio2Audio2.TabIndex = 297
        Me.radio2Audio2.TabStop = True
        Me.radio2Audio2.UseVisualStyleBackColor = True
        '
        'btnZero2
        '
        Me.btnZero2.BackColor = System.Drawing.Color.ForestGreen
        Me.btnZero2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnZero2.Location = New System.Drawing.Point(275, 324)
        Me.btnZero2.Name = "btnZero2"
        Me.btnZero2.Size = New System.Drawing.Size(66, 35)
        Me.btnZero2.TabIndex = 295
        Me.btnZero2.Text = "ZERO"
        Me.btnZero2.UseVisualStyleBackColor = False
        '
        'chkBxPaste2
        '
        Me.chkBxPaste2.AutoSize = True
        Me.chkBxPaste2.Location = New System.Drawing.Point(299, 424)
        Me.chkBxPaste2.Name = "chkBxPaste2"
        Me.chkBxPaste2.Size = New System.Drawing.Size(15, 14)
        Me.chkBxPaste2.TabIndex = 294
        Me.chkBxPaste2.UseVisualStyleBackColor = True
        '
        'radio1Audio2
        '
        Me.radio1Audio2.AutoSize = True
        Me.radio1Audio2.Location = New System.Drawing.Point(136, 6)
        Me.radio1Audio2.Name = "radio1Audio2"
        Me.radio1Audio2.Size = New System.Drawing.Size(14, 13)
        Me.radio1Audio2.TabIndex = 293
        Me.radio1Audio2.UseVisualStyleBackColor = True
        '
        'radio2Audio3
        '
        Me.radio2Audio3.AutoSize = True
        Me.radio2Audio3.Location = New System.Drawing.Point(253, 7)
        Me.radio2Audio3.Name = "radio2Audio3"
        Me.radio2Audio3.Size = New System.Drawing.Size(14, 13)
        Me.radio2Audio3.TabIndex = 302
        Me.radio2Audio3.UseVisualStyleBackColor = True
        '
        'btnZero3
        '
        Me.btnZero3.BackColor = System.Drawing.Color.ForestGreen
        Me.btnZero3.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnZero3.Location = New System.Drawing.Point(391, 324)
        Me.btnZero3.Name = "btnZero3"
        Me.btnZero3.Size = New System.Drawing.Size(66, 35)
        Me.btnZero3.TabIndex = 300
        Me.btnZero3.Text = "ZERO"
        Me.btnZero3.UseVisualStyleBackColor = False
        '
        'chkBxPaste3
        '
        Me.chkBxPaste3.AutoSize = True
        Me.chkBxPaste3.Location = New System.Drawing.Point(416, 424)
        Me.chkBxPaste3.Name = "chkBxPaste3"
        Me.chkBxPaste3.Size = New System.Drawing.Size(15, 14)
        Me.chkBxPaste3.TabIndex = 299
        Me.chkBxPaste3.UseVisualStyleBackColor = True
        '
        'radio1Audio3
        '
        Me.radio1Audio3.AutoSize = True
        Me.radio1Audio3.Location = New System.Drawing.Point(253, 6)
        Me.radio1Audio3.Name = "radio1Audio3"
        Me.radio1Audio3.Size = New System.Drawing.Size(14, 13)
        Me.radio1Audio3.TabIndex = 298
        Me.radio1Audio3.UseVisualStyleBackColor = True
        '
        'radio2Audio4
        '
        Me.radio2Audio4.AutoSize = True
        Me.radio2Audio4.Location = New System.Drawing.Point(368, 7)
        Me.radio2Audio4.Name = "radio2Audio4"
        Me.radio2Audio4.Size = New System.Drawing.Size(14, 13)
        Me.radio2Audio4.TabIndex = 307
        Me.radio2Audio4.UseVisualStyleBackColor = True
        '
        'btnZero4
        '
        Me.btnZero4.BackColor = System.Drawing.Color.ForestGreen
        Me.btnZero4.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnZero4.Location = New System.Drawing.Point(507, 324)
        Me.btnZero4.Name = "btnZero4"
        Me.btnZero4.Size = New System.Drawing.Size(66, 35)
        Me.btnZero4.TabIndex = 305
        Me.btnZero4.Text = "ZERO"
        Me.btnZero4.UseVisualStyleBackColor = False
        '
        'chkBxPaste4
        '
        Me.chkBxPaste4.AutoSize = True
        Me.chkBxPaste4.Location = New System.Drawing.Point(531, 424)
        Me.chkBxPaste4.Name = "chkBxPaste4"
        Me.chkBxPaste4.Size = New System.Drawing.Size(15, 14)
        Me.chkBxPaste4.TabIndex = 304
        Me.chkBxPaste4.UseVisualStyleBackColor = True
        '
        'radio1Audio4
        '
        Me.radio1Audio4.AutoSize = True
        Me.radio1Audio4.Location = New System.Drawing.Point(368, 6)
        Me.radio1Audio4.Name = "radio1Audio4"
        Me.radio1Audio4.Size = New System.Drawing.Size(14, 13)
        Me.radio1Audio4.TabIndex = 303
        Me.radio1Audio4.UseVisualStyleBackColor = True
        '
        'radio2Audio5
        '
        Me.radio2Audio5.AutoSize = True
        Me.radio2Audio5.Location = New System.Drawing.Point(485, 7)
        Me.radio2Audio5.Name = "radio2Audio5"
        Me.radio2Audio5.Size = New System.Drawing.Size(14, 13)
        Me.radio2Audio5.TabIndex = 312
        Me.radio2Audio5.UseVisualStyleBackColor = True
        '
        'btnZero5
        '
        Me.btnZero5.BackColor = System.Drawing.Color.ForestGreen
        Me.btnZero5.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnZero5.Location = New System.Drawing.Point(623, 324)
        Me.btnZero5.Name = "btnZero5"
        Me.btnZero5.Size = New System.Drawing.Size(66, 35)
        Me.btnZero5.TabIndex = 310
        Me.btnZero5.Text = "ZERO"
        Me.btnZero5.UseVisualStyleBackColor = False
        '
        'chkBxPaste5
        '
        Me.chkBxPaste5.AutoSize = True
        Me.chkBxPaste5.Location = New System.Drawing.Point(647, 424)
        Me.chkBxPaste5.Name = "chkBxPaste5"
        Me.chkBxPaste5.Size = New System.Drawing.Size(15, 14)
        Me.chkBxPaste5.TabIndex = 309
        Me.chkBxPaste5.UseVisualStyleBackColor = True
        '
        'radio1Audio5
        '
        Me.radio1Audio5.AutoSize = True
        Me.radio1Audio5.Location = New System.Drawing.Point(485, 6)
        Me.radio1Audio5.Name = "radio1Audio5"
        Me.radio1Audio5.Size = New System.Drawing.Size(14, 13)
        Me.radio1Audio5.TabIndex = 308
        Me.radio1Audio5.UseVisualStyleBackColor = True
        '
        'radio2Audio6
        '
        Me.radio2Audio6.AutoSize = True
        Me.radio2Audio6.Location = New System.Drawing.Point(601, 7)
        Me.radio2Audio6.Name = "radio2Audio6"
        Me.radio2Audio6.Size = New System.Drawing.Size(14, 13)
        Me.radio2Audio6.TabIndex = 317
        Me.radio2Audio6.UseVisualStyleBackColor = True
        '
        'btnZero6
        '
        Me.btnZero6.BackColor = System.Drawing.Color.ForestGreen
        Me.btnZero6.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnZero6.Location = New System.Drawing.Point(739, 324)
        Me.btnZero6.Name = "btnZero6"
        Me.btnZero6.Size = New System.Drawing.Size(66, 35)
        Me.btnZero6.TabIndex = 315
        Me.btnZero6.Text = "ZERO"
        Me.btnZero6.UseVisualStyleBackColor = False
        '
        'chkBxPaste6
        '
        Me.chkBxPaste6.AutoSize = True
        Me.chkBxPaste6.Location = New System.Drawing.Point(763, 424)
        Me.chkBxPaste6.Name = "chkBxPaste6"
        Me.chkBxPaste6.Size = New System.Drawing.Size(15, 14)
        Me.chkBxPaste6.TabIndex = 314
        Me.chkBxPaste6.UseVisualStyleBackColor = True
        '
        'radio1Audio6
        '
        Me.radio1Audio6.AutoSize = True
        Me.radio1Audio6.Location = New System.Drawing.Point(601, 6)
        Me.radio1Audio6.Name = "radio1Audio6"
        Me.radio1Audio6.Size = New System.Drawing.Size(14, 13)
        Me.radio1Audio6.TabIndex = 313
        Me.radio1Audio6.UseVisualStyleBackColor = True
        '
        'radio2Audio7
        '
        Me.radio2Audio7.AutoSize = True
        Me.radio2Audio7.Location = New System.Drawing.Point(717, 7)
        Me.radio2Audio7.Name = "radio2Audio7"
        Me.radio2Audio7.Size = New System.Drawing.Size(14, 13)
        Me.radio2Audio7.TabIndex = 322
        Me.radio2Audio7.UseVisualStyleBackColor = True
        '
        'btnZero7
        '
        Me.btnZero7.BackColor = System.Drawing.Color.ForestGreen
        Me.btnZero7.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnZero7.Location = New System.Drawing.Point(855, 324)
        Me.btnZero7.Name = "btnZero7"
        Me.btnZero7.Size = New System.Drawing.Size(66, 35)
        Me.btnZero7.TabIndex = 320
        Me.btnZero7.Text = "ZERO"
        Me.btnZero7.UseVisualStyleBackColor = False
        '
        'chkBxPaste7
        '
        Me.chkBxPaste7.AutoSize = True
        Me.chkBxPaste7.Location = New System.Drawing.Point(879, 424)
        Me.chkBxPaste7.Name = "chkBxPaste7"
        Me.chkBxPaste7.Size = New System.Drawing.Size(15, 14)
        Me.chkBxPaste7.TabIndex = 319
        Me.chkBxPaste7.UseVisualStyleBackColor = True
        '
        'radio1Audio7
        '
        Me.radio1Audio7.AutoSize = True
        Me.radio1Audio7.Location = New System.Drawing.Point(717, 6)
        Me.radio1Audio7.Name = "radio1Audio7"
        Me.radio1Audio7.Size = New System.Drawing.Size(14, 13)
        Me.radio1Audio7.TabIndex = 318
        Me.radio1Audio7.UseVisualStyleBackColor = True
        '
        'radio2Audio8
        '
        Me.radio2Audio8.AutoSize = True
        Me.radio2Audio8.Location = New System.Drawing.Point(832, 7)
        Me.radio2Audio8.Name = "radio2Audio8"
        Me.radio2Audio8.Size = New System.Drawing.Size(14, 13)
        Me.radio2Audio8.TabIndex = 327
        Me.radio2Audio8.UseVisualStyleBackColor = True
        '
        'btnZero8
        '
        Me.btnZero8.BackColor = System.Drawing.Color.ForestGreen
        Me.btnZero8.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnZero8.Location = New System.Drawing.Point(971, 324)
        Me.btnZero8.Name = "btnZero8"
        Me.btnZero8.Size = New System.Drawing.Size(66, 35)
        Me.btnZero8.TabIndex = 325
        Me.btnZero8.Text = "ZERO"
        Me.btnZero8.UseVisualStyleBackColor = False
        '
        'chkBxPaste8
        '
        Me.chkBxPaste8.AutoSize = True
        Me.chkBxPaste8.Location = New System.Drawing.Point(995, 424)
        Me.chkBxPaste8.Name = "chkBxPaste8"
        Me.chkBxPaste8.Size = New System.Drawing.Size(15, 14)
        Me.chkBxPaste8.TabIndex = 324
        Me.chkBxPaste8.UseVisualStyleBackColor = True
        '
        'radio1Audio8
        '
        Me.radio1Audio8.AutoSize = True
        Me.radio1Audio8.Location = New System.Drawing.Point(832, 6)
        Me.radio1Audio8.Name = "radio1Audio8"
        Me.radio1Audio8.Size = New System.Drawing.Size(14, 13)
        Me.radio1Audio8.TabIndex = 323
        Me.radio1Audio8.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.11881!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(137, 509)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 20)
        Me.Label15.TabIndex = 328
        Me.Label15.Text = "1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.11881!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(137, 546)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 20)
        Me.Label16.TabIndex = 329
        Me.Label16.Text = "2"
        '
        'radioCopy1
        '
        Me.radioCopy1.AutoSize = True
        Me.radioCopy1.Checked = True
        Me.radioCopy1.Location = New System.Drawing.Point(23, 9)
        Me.radioCopy1.Name = "radioCopy1"
        Me.radioCopy1.Size = New System.Drawing.Size(14, 13)
        Me.radioCopy1.TabIndex = 288
        Me.radioCopy1.TabStop = True
        Me.radioCopy1.UseVisualStyleBackColor = True
        '
        'radioCopy2
        '
        Me.radioCopy2.AutoSize = True
        Me.radioCopy2.Location = New System.Drawing.Point(136, 9)
        Me.radioCopy2.Name = "radioCopy2"
        Me.radioCopy2.Size = New System.Drawing.Size(14, 13)
        Me.radioCopy2.TabIndex = 296
        Me.radioCopy2.UseVisualStyleBackColor = True
        '
        'radioCopy3
        '
        Me.radioCopy3.AutoSize = True
        Me.radioCopy3.Location = New System.Drawing.Point(253, 9)
        Me.radioCopy3.Name = "radioCopy3"
        Me.radioCopy3.Size = New System.Drawing.Size(14, 13)
        Me.radioCopy3.TabIndex = 301
        Me.radioCopy3.UseVisualStyleBackColor = True
        '
        'radioCopy4
        '
        Me.radioCopy4.AutoSize = True
        Me.radioCopy4.Location = New System.Drawing.Point(368, 9)
        Me.radioCopy4.Name = "radioCopy4"
        Me.radioCopy4.Size = New System.Drawing.Size(14, 13)
        Me.radioCopy4.TabIndex = 306
        Me.radioCopy4.UseVisualStyleBackColor = True
        '
        'radioCopy5
        '
        Me.radioCopy5.AutoSize = True
        Me.radioCopy5.Location = New System.Drawing.Point(485, 9)
        Me.radioCopy5.Name = "radioCopy5"
        Me.radioCopy5.Size = New System.Drawing.Size(14, 13)
        Me.radioCopy5.TabIndex = 311
        Me.radioCopy5.UseVisualStyleBackColor = True
        '
        'radioCopy6
        '
        Me.radioCopy6.AutoSize = True
        Me.radioCopy6.Location = New System.Drawing.Point(601, 9)
        Me.radioCopy6.Name = "radioCopy6"
        Me.radioCopy6.Size = New System.Drawing.Size(14, 13)
        Me.radioCopy6.TabIndex = 316
        Me.radioCopy6.UseVisualStyleBackColor = True
        '
        'radioCopy7
        '
        Me.radioCopy7.AutoSize = True
        Me.radioCopy7.Location = New System.Drawing.Point(717, 9)
        Me.radioCopy7.Name = "radioCopy7"
        Me.radioCopy7.Size = New System.Drawing.Size(14, 13)
        Me.radioCopy7.TabIndex = 321
        Me.radioCopy7.UseVisualStyleBackColor = True
        '
        'radioCopy8
        '
        Me.radioCopy8.AutoSize = True
        Me.radioCopy8.Location = New System.Drawing.Point(832, 9)
        Me.radioCopy8.Name = "radioCopy8"
        Me.radioCopy8.Size = New System.Drawing.Size(14, 13)
        Me.radioCopy8.TabIndex = 326
        Me.radioCopy8.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.radioCopy8)
        Me.Panel1.Controls.Add(Me.radioCopy7)
        Me.Panel1.Controls.Add(Me.radioCopy6)
        Me.Panel1.Controls.Add(Me.radioCopy5)
        Me.Panel1.Controls.Add(Me.radioCopy4)
        Me.Panel1.Controls.Add(Me.radioCopy3)
        Me.Panel1.Controls.Add(Me.radioCopy2)
        Me.Panel1.Controls.Add(Me.radioCopy1)
        Me.Panel1.Location = New System.Drawing.Point(161, 368)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(888, 32)
        Me.Panel1.TabIndex = 330
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.radio1Audio8)
        Me.Panel2.Controls.Add(Me.radio1Audio7)
        Me.Panel2.Controls.Add(Me.radio1Audio6)
        Me.Panel2.Controls.Add(Me.radio1Audio5)
        Me.Panel2.Controls.Add(Me.radio1Audio4)
        Me.Panel2.Controls.Add(Me.radio1Audio3)
        Me.Panel2.Controls.Add(Me.radio1Audio2)
        Me.Panel2.Controls.Add(Me.radio1Audio1)
        Me.Panel2.Location = New System.Drawing.Point(161, 504)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(889, 32)
        Me.Panel2.TabIndex = 331
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightGray
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.radio2Audio8)
        Me.Panel3.Controls.Add(Me.radio2Audio7)
        Me.Panel3.Controls.Add(Me.radio2Audio6)
        Me.Panel3.Controls.Add(Me.radio2Audio5)
        Me.Panel3.Controls.Add(Me.radio2Audio4)
        Me.Panel3.Controls.Add(Me.radio2Audio3)
        Me.Panel3.Controls.Add(Me.radio2Audio2)
        Me.Panel3.Controls.Add(Me.radio2Audio1)
        Me.Panel3.Location = New System.Drawing.Point(161, 542)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(890, 32)
        Me.Panel3.TabIndex = 332
        '
        'btnSelectAll
        '
        Me.btnSelectAll.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnSelectAll.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelectAll.Location = New System.Drawing.Point(1025, 418)
        Me.btnSelectAll.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(41, 26)
        Me.btnSelectAll.TabIndex = 333
        Me.btnSelectAll.Text = "ALL"
        Me.btnSelectAll.UseVisualStyleBackColor = False
        '
        'btnClearAll
        '
        Me.btnClearAll.BackColor = System.Drawing.Color.MediumVioletRed
        Me.btnClearAll.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClearAll.Location = New System.Drawing.Point(126, 417)
        Me.btnClearAll.Margin = New System.Windows.Forms.Padding(2)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(41, 27)
        Me.btnClearAll.TabIndex = 334
        Me.btnClearAll.Text = "CLR"
        Me.btnClearAll.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(973, 577)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 25)
        Me.Label12.TabIndex = 342
        Me.Label12.Text = "CH 8"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(857, 577)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 25)
        Me.Label17.TabIndex = 341
        Me.Label17.Text = "CH 7"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(741, 577)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 25)
        Me.Label18.TabIndex = 340
        Me.Label18.Text = "CH 6"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(625, 577)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 25)
        Me.Label19.TabIndex = 339
        Me.Label19.Text = "CH 5"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(509, 577)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 25)
        Me.Label20.TabIndex = 338
        Me.Label20.Text = "CH 4"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(393, 577)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 25)
        Me.Label21.TabIndex = 337
        Me.Label21.Text = "CH 3"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(277, 577)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 25)
        Me.Label22.TabIndex = 336
        Me.Label22.Text = "CH 2"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(161, 577)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 25)
        Me.Label23.TabIndex = 335
        Me.Label23.Text = "CH 1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(370, 75)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox2.TabIndex = 343
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox3.TabIndex = 126
        Me.GroupBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(487, 76)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox4.TabIndex = 344
        Me.GroupBox4.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(602, 76)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox7.TabIndex = 345
        Me.GroupBox7.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox13)
        Me.GroupBox8.Location = New System.Drawing.Point(718, 75)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox8.TabIndex = 346
        Me.GroupBox8.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(835, 75)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox9.TabIndex = 347
        Me.GroupBox9.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(954, 75)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox10.TabIndex = 348
        Me.GroupBox10.TabStop = False
        '
        'btnSend1
        '
        Me.btnSend1.BackColor = System.Drawing.Color.Red
        Me.btnSend1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSend1.Location = New System.Drawing.Point(162, 456)
        Me.btnSend1.Name = "btnSend1"
        Me.btnSend1.Size = New System.Drawing.Size(66, 35)
        Me.btnSend1.TabIndex = 349
        Me.btnSend1.Text = "SEND"
        Me.btnSend1.UseVisualStyleBackColor = False
        '
        'btnSend2
        '
        Me.btnSend2.BackColor = System.Drawing.Color.Red
        Me.btnSend2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSend2.Location = New System.Drawing.Point(275, 456)
        Me.btnSend2.Name = "btnSend2"
        Me.btnSend2.Size = New System.Drawing.Size(66, 35)
        Me.btnSend2.TabIndex = 350
        Me.btnSend2.Text = "SEND"
        Me.btnSend2.UseVisualStyleBackColor = False
        '
        'btnSend3
        '
        Me.btnSend3.BackColor = System.Drawing.Color.Red
        Me.btnSend3.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSend3.Location = New System.Drawing.Point(391, 456)
        Me.btnSend3.Name = "btnSend3"
        Me.btnSend3.Size = New System.Drawing.Size(66, 35)
        Me.btnSend3.TabIndex = 351
        Me.btnSend3.Text = "SEND"
        Me.btnSend3.UseVisualStyleBackColor = False
        '
        'btnSend4
        '
        Me.btnSend4.BackColor = System.Drawing.Color.Red
        Me.btnSend4.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSend4.Location = New System.Drawing.Point(507, 456)
        Me.btnSend4.Name = "btnSend4"
        Me.btnSend4.Size = New System.Drawing.Size(66, 35)
        Me.btnSend4.TabIndex = 352
        Me.btnSend4.Text = "SEND"
        Me.btnSend4.UseVisualStyleBackColor = False
        '
        'btnSend5
        '
        Me.btnSend5.BackColor = System.Drawing.Color.Red
        Me.btnSend5.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSend5.Location = New System.Drawing.Point(623, 456)
        Me.btnSend5.Name = "btnSend5"
        Me.btnSend5.Size = New System.Drawing.Size(66, 35)
        Me.btnSend5.TabIndex = 353
        Me.btnSend5.Text = "SEND"
        Me.btnSend5.UseVisualStyleBackColor = False
        '
        'btnSend6
        '
        Me.btnSend6.BackColor = System.Drawing.Color.Red
        Me.btnSend6.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSend6.Location = New System.Drawing.Point(739, 456)
        Me.btnSend6.Name = "btnSend6"
        Me.btnSend6.Size = New System.Drawing.Size(66, 35)
        Me.btnSend6.TabIndex = 354
        Me.btnSend6.Text = "SEND"
        Me.btnSend6.UseVisualStyleBackColor = False
        '
        'btnSend7
        '
        Me.btnSend7.BackColor = System.Drawing.Color.Red
        Me.btnSend7.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSend7.Location = New System.Drawing.Point(855, 456)
        Me.btnSend7.Name = "btnSend7"
        Me.btnSend7.Size = New System.Drawing.Size(66, 35)
        Me.btnSend7.TabIndex = 355
        Me.btnSend7.Text = "SEND"
        Me.btnSend7.UseVisualStyleBackColor = False
        '
        'btnSend8
        '
        Me.btnSend8.BackColor = System.Drawing.Color.Red
        Me.btnSend8.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSend8.Location = New System.Drawing.Point(971, 456)
        Me.btnSend8.Name = "btnSend8"
        Me.btnSend8.Size = New System.Drawing.Size(66, 35)
        Me.btnSend8.TabIndex = 356
        Me.btnSend8.Text = "SEND"
        Me.btnSend8.UseVisualStyleBackColor = False
        '
        'btnSendAll
        '
        Me.btnSendAll.BackColor = System.Drawing.Color.Red
        Me.btnSendAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendAll.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSendAll.Location = New System.Drawing.Point(18, 454)
        Me.btnSendAll.Name = "btnSendAll"
        Me.btnSendAll.Size = New System.Drawing.Size(105, 35)
        Me.btnSendAll.TabIndex = 357
        Me.btnSendAll.Text = "SEND ALL"
        Me.btnSendAll.UseVisualStyleBackColor = False
        '
        'upDnOffset1
        '
        Me.upDnOffset1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.upDnOffset1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upDnOffset1.Location = New System.Drawing.Point(162, 287)
        Me.upDnOffset1.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.upDnOffset1.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.upDnOffset1.Name = "upDnOffset1"
        Me.upDnOffset1.Size = New System.Drawing.Size(63, 22)
        Me.upDnOffset1.TabIndex = 358
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25743!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(7, 284)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(141, 25)
        Me.Label24.TabIndex = 359
        Me.Label24.Text = "OFFSET mV"
        '
        'btnOffset1
        '
        Me.btnOffset1.AutoSize = True
        Me.btnOffset1.BackColor = System.Drawing.Color.Red
        Me.btnOffset1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOffset1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOffset1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnOffset1.Location = New System.Drawing.Point(231, 286)
        Me.btnOffset1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOffset1.Name = "btnOffset1"
        Me.btnOffset1.Size = New System.Drawing.Size(26, 25)
        Me.btnOffset1.TabIndex = 360
        Me.btnOffset1.Text = "S"
        Me.btnOffset1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOffset1.UseMnemonic = False
        Me.btnOffset1.UseVisualStyleBackColor = False
        '
        'btnOffset2
        '
        Me.btnOffset2.AutoSize = True
        Me.btnOffset2.BackColor = System.Drawing.Color.Red
        Me.btnOffset2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOffset2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOffset2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnOffset2.Location = New System.Drawing.Point(344, 286)
        Me.btnOffset2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOffset2.Name = "btnOffset2"
        Me.btnOffset2.Size = New System.Drawing.Size(26, 25)
        Me.btnOffset2.TabIndex = 362
        Me.btnOffset2.Text = "S"
        Me.btnOffset2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOffset2.UseMnemonic = False
        Me.btnOffset2.UseVisualStyleBackColor = False
        '
        'upDnOffset2
        '
        Me.upDnOffset2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.upDnOffset2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upDnOffset2.Location = New System.Drawing.Point(275, 287)
        Me.upDnOffset2.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.upDnOffset2.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.upDnOffset2.Name = "upDnOffset2"
        Me.upDnOffset2.Size = New System.Drawing.Size(63, 22)
        Me.upDnOffset2.TabIndex = 361
        '
        'btnOffset3
        '
        Me.btnOffset3.AutoSize = True
        Me.btnOffset3.BackColor = System.Drawing.Color.Red
        Me.btnOffset3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOffset3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOffset3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnOffset3.Location = New System.Drawing.Point(460, 286)
        Me.btnOffset3.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOffset3.Name = "btnOffset3"
        Me.btnOffset3.Size = New System.Drawing.Size(26, 25)
        Me.btnOffset3.TabIndex = 364
        Me.btnOffset3.Text = "S"
        Me.btnOffset3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOffset3.UseMnemonic = False
        Me.btnOffset3.UseVisualStyleBackColor = False
        '
        'upDnOffset3
        '
        Me.upDnOffset3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.upDnOffset3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upDnOffset3.Location = New System.Drawing.Point(391, 287)
        Me.upDnOffset3.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.upDnOffset3.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.upDnOffset3.Name = "upDnOffset3"
        Me.upDnOffset3.Size = New System.Drawing.Size(63, 22)
        Me.upDnOffset3.TabIndex = 363
        '
        'btnOffset4
        '
        Me.btnOffset4.AutoSize = True
        Me.btnOffset4.BackColor = System.Drawing.Color.Red
        Me.btnOffset4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOffset4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOffset4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnOffset4.Location = New System.Drawing.Point(576, 286)
        Me.btnOffset4.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOffset4.Name = "btnOffset4"
        Me.btnOffset4.Size = New System.Drawing.Size(26, 25)
        Me.btnOffset4.TabIndex = 366
        Me.btnOffset4.Text = "S"
        Me.btnOffset4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOffset4.UseMnemonic = False
        Me.btnOffset4.UseVisualStyleBackColor = False
        '
        'upDnOffset4
        '
        Me.upDnOffset4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.upDnOffset4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upDnOffset4.Location = New System.Drawing.Point(507, 287)
        Me.upDnOffset4.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.upDnOffset4.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.upDnOffset4.Name = "upDnOffset4"
        Me.upDnOffset4.Size = New System.Drawing.Size(63, 22)
        Me.upDnOffset4.TabIndex = 365
        '
        'btnOffset5
        '
        Me.btnOffset5.AutoSize = True
        Me.btnOffset5.BackColor = System.Drawing.Color.Red
        Me.btnOffset5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOffset5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOffset5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnOffset5.Location = New System.Drawing.Point(692, 286)
        Me.btnOffset5.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOffset5.Name = "btnOffset5"
        Me.btnOffset5.Size = New System.Drawing.Size(26, 25)
        Me.btnOffset5.TabIndex = 368
        Me.btnOffset5.Text = "S"
        Me.btnOffset5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOffset5.UseMnemonic = False
        Me.btnOffset5.UseVisualStyleBackColor = False
        '
        'upDnOffset5
        '
        Me.upDnOffset5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.upDnOffset5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upDnOffset5.Location = New System.Drawing.Point(623, 287)
        Me.upDnOffset5.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.upDnOffset5.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.upDnOffset5.Name = "upDnOffset5"
        Me.upDnOffset5.Size = New System.Drawing.Size(63, 22)
        Me.upDnOffset5.TabIndex = 367
        '
        'btnOffset6
        '
        Me.btnOffset6.AutoSize = True
        Me.btnOffset6.BackColor = System.Drawing.Color.Red
        Me.btnOffset6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOffset6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOffset6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnOffset6.Location = New System.Drawing.Point(808, 286)
        Me.btnOffset6.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOffset6.Name = "btnOffset6"
        Me.btnOffset6.Size = New System.Drawing.Size(26, 25)
        Me.btnOffset6.TabIndex = 370
        Me.btnOffset6.Text = "S"
        Me.btnOffset6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOffset6.UseMnemonic = False
        Me.btnOffset6.UseVisualStyleBackColor = False
        '
        'upDnOffset6
        '
        Me.upDnOffset6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.upDnOffset6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upDnOffset6.Location = New System.Drawing.Point(739, 287)
        Me.upDnOffset6.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.upDnOffset6.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.upDnOffset6.Name = "upDnOffset6"
        Me.upDnOffset6.Size = New System.Drawing.Size(63, 22)
        Me.upDnOffset6.TabIndex = 369
        '
        'btnOffset7
        '
        Me.btnOffset7.AutoSize = True
        Me.btnOffset7.BackColor = System.Drawing.Color.Red
        Me.btnOffset7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOffset7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOffset7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnOffset7.Location = New System.Drawing.Point(924, 286)
        Me.btnOffset7.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOffset7.Name = "btnOffset7"
        Me.btnOffset7.Size = New System.Drawing.Size(26, 25)
        Me.btnOffset7.TabIndex = 372
        Me.btnOffset7.Text = "S"
        Me.btnOffset7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOffset7.UseMnemonic = False
        Me.btnOffset7.UseVisualStyleBackColor = False
        '
        'upDnOffset7
        '
        Me.upDnOffset7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.upDnOffset7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upDnOffset7.Location = New System.Drawing.Point(855, 287)
        Me.upDnOffset7.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.upDnOffset7.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.upDnOffset7.Name = "upDnOffset7"
        Me.upDnOffset7.Size = New System.Drawing.Size(63, 22)
        Me.upDnOffset7.TabIndex = 371
        '
        'btnOffset8
        '
        Me.btnOffset8.AutoSize = True
        Me.btnOffset8.BackColor = System.Drawing.Color.Red
        Me.btnOffset8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOffset8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOffset8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnOffset8.Location = New System.Drawing.Point(1040, 286)
        Me.btnOffset8.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOffset8.Name = "btnOffset8"
        Me.btnOffset8.Size = New System.Drawing.Size(26, 25)
        Me.btnOffset8.TabIndex = 374
        Me.btnOffset8.Text = "S"
        Me.btnOffset8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOffset8.UseMnemonic = False
        Me.btnOffset8.UseVisualStyleBackColor = False
        '
        'upDnOffset8
        '
        Me.upDnOffset8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.upDnOffset8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upDnOffset8.Location = New System.Drawing.Point(971, 287)
        Me.upDnOffset8.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.upDnOffset8.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.upDnOffset8.Name = "upDnOffset8"
        Me.upDnOffset8.Size = New System.Drawing.Size(63, 22)
        Me.upDnOffset8.TabIndex = 373
        '
        'btnUpdateAudio
        '
        Me.btnUpdateAudio.BackColor = System.Drawing.Color.Maroon
        Me.btnUpdateAudio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.267326!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateAudio.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnUpdateAudio.Location = New System.Drawing.Point(21, 504)
        Me.btnUpdateAudio.Name = "btnUpdateAudio"
        Me.btnUpdateAudio.Size = New System.Drawing.Size(105, 70)
        Me.btnUpdateAudio.TabIndex = 375
        Me.btnUpdateAudio.Text = "UPDATE AUDIO"
        Me.btnUpdateAudio.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(258, 76)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox1.TabIndex = 376
        Me.GroupBox1.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(258, 267)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox5.TabIndex = 377
        Me.GroupBox5.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(370, 267)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox6.TabIndex = 378
        Me.GroupBox6.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(487, 267)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox11.TabIndex = 379
        Me.GroupBox11.TabStop = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Location = New System.Drawing.Point(602, 267)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox12.TabIndex = 380
        Me.GroupBox12.TabStop = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.GroupBox14)
        Me.GroupBox13.Location = New System.Drawing.Point(0, 192)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox13.TabIndex = 381
        Me.GroupBox13.TabStop = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox14.TabIndex = 381
        Me.GroupBox14.TabStop = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Location = New System.Drawing.Point(718, 267)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox15.TabIndex = 381
        Me.GroupBox15.TabStop = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Location = New System.Drawing.Point(835, 267)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(2, 330)
        Me.GroupBox16.TabIndex = 382
        Me.GroupBox16.TabStop = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Location = New System.Drawing.Point(954, 342)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(2, 255)
        Me.GroupBox17.TabIndex = 383
        Me.GroupBox17.TabStop = False
        '
        'proAmpComm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1184, 719)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnUpdateAudio)
        Me.Controls.Add(Me.btnOffset8)
        Me.Controls.Add(Me.upDnOffset8)
        Me.Controls.Add(Me.btnOffset7)
        Me.Controls.Add(Me.upDnOffset7)
        Me.Controls.Add(Me.btnOffset6)
        Me.Controls.Add(Me.upDnOffset6)
        Me.Controls.Add(Me.btnOffset5)
        Me.Controls.Add(Me.upDnOffset5)
        Me.Controls.Add(Me.btnOffset4)
        Me.Controls.Add(Me.upDnOffset4)
        Me.Controls.Add(Me.btnOffset3)
        Me.Controls.Add(Me.upDnOffset3)
        Me.Controls.Add(Me.btnOffset2)
        Me.Controls.Add(Me.upDnOffset2)
        Me.Controls.Add(Me.btnOffset1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.upDnOffset1)
        Me.Controls.Add(Me.btnSendAll)
        Me.Controls.Add(Me.btnSend8)
        Me.Controls.Add(Me.btnSend7)
        Me.Controls.Add(Me.btnSend6)
        Me.Controls.Add(Me.btnSend5)
        Me.Controls.Add(Me.btnSend4)
        Me.Controls.Add(Me.btnSend3)
        Me.Controls.Add(Me.btnSend2)
        Me.Controls.Add(Me.btnSend1)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.btnClearAll)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.btnZero8)
        Me.Controls.Add(Me.chkBxPaste8)
        Me.Controls.Add(Me.btnZero7)
        Me.Controls.Add(Me.chkBxPaste7)
        Me.Controls.Add(Me.btnZero6)
        Me.Controls.Add(Me.chkBxPaste6)
        Me.Controls.Add(Me.btnZero5)
        Me.Controls.Add(Me.chkBxPaste5)
        Me.Controls.Add(Me.btnZero4)
        Me.Controls.Add(Me.chkBxPaste4)
        Me.Controls.Add(Me.btnZero3)
        Me.Controls.Add(Me.chkBxPaste3)
        Me.Controls.Add(Me.btnZero2)
        Me.Controls.Add(Me.chkBxPaste2)
        Me.Controls.Add(Me.btnCopySelected)
        Me.Controls.Add(Me.btnPasteSelected)
        Me.Controls.Add(Me.btnZeroAll)
        Me.Controls.Add(Me.btnZero1)
        Me.Controls.Add(Me.chkBxPaste1)
        Me.Controls.Add(Me.ComboNotch8)
        Me.Controls.Add(Me.ComboNeg8)
        Me.Controls.Add(Me.ComboPos8)
        Me.Controls.Add(Me.ComboLP8)
        Me.Controls.Add(Me.ComboGain8)
        Me.Controls.Add(Me.ComboNotch7)
        Me.Controls.Add(Me.ComboNeg7)
        Me.Controls.Add(Me.ComboPos7)
        Me.Controls.Add(Me.ComboLP7)
        Me.Controls.Add(Me.ComboGain7)
        Me.Controls.Add(Me.ComboNotch6)
        Me.Controls.Add(Me.ComboNeg6)
        Me.Controls.Add(Me.ComboPos6)
        Me.Controls.Add(Me.ComboLP6)
        Me.Controls.Add(Me.ComboGain6)
        Me.Controls.Add(Me.ComboNotch5)
        Me.Controls.Add(Me.ComboNeg5)
        Me.Controls.Add(Me.ComboPos5)
        Me.Controls.Add(Me.ComboLP5)
        Me.Controls.Add(Me.ComboGain5)
        Me.Controls.Add(Me.ComboNotch4)
        Me.Controls.Add(Me.ComboNeg4)
        Me.Controls.Add(Me.ComboPos4)
        Me.Controls.Add(Me.ComboLP4)
        Me.Controls.Add(Me.ComboGain4)
        Me.Controls.Add(Me.ComboNotch3)
        Me.Controls.Add(Me.ComboNeg3)
        Me.Controls.Add(Me.ComboPos3)
        Me.Controls.Add(Me.ComboLP3)
        Me.Controls.Add(Me.ComboGain3)
        Me.Controls.Add(Me.ComboNotch2)
        Me.Controls.Add(Me.ComboNeg2)
        Me.Controls.Add(Me.ComboPos2)
        Me.Controls.Add(Me.ComboLP2)
        Me.Controls.Add(Me.ComboGain2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboNotch1)
        Me.Controls.Add(Me.ComboNeg1)
        Me.Controls.Add(Me.ComboPos1)
        Me.Controls.Add(Me.ComboLP1)
        Me.Controls.Add(Me.ledComm)
        Me.Controls.Add(Me.ComboGain1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.comboPort)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "proAmpComm"
        Me.Text = "proAmpComm v1.1"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.upDnOffset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDnOffset2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDnOffset3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDnOffset4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDnOffset5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDnOffset6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDnOffset7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDnOffset8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
