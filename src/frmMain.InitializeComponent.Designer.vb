Option Strict Off
Option Explicit On

Partial Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
           Me.components = New System.ComponentModel.Container
           Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
           Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
           Me.chkUseControlTransfersOnly = New System.Windows.Forms.CheckBox
           Me._Picture2_1 = New System.Windows.Forms.PictureBox
           Me.Frame1 = New System.Windows.Forms.Panel
           Me.Frame6 = New System.Windows.Forms.GroupBox
           Me.GroupBox4 = New System.Windows.Forms.GroupBox
           Me.USBOK = New System.Windows.Forms.PictureBox
           Me.List1 = New System.Windows.Forms.ListBox
           Me.ConfigB = New System.Windows.Forms.Button
           Me.InitPCB = New System.Windows.Forms.Button
           Me._Picture6_4 = New System.Windows.Forms.PictureBox
           Me.Label43 = New System.Windows.Forms.Label
           Me.Label29 = New System.Windows.Forms.Label
           Me.Label10 = New System.Windows.Forms.Label
           Me.Frame5 = New System.Windows.Forms.GroupBox
           Me.GroupBox9 = New System.Windows.Forms.GroupBox
           Me.GroupBox13 = New System.Windows.Forms.GroupBox
           Me.VVID = New System.Windows.Forms.TextBox
           Me.IVID = New System.Windows.Forms.TextBox
           Me.Label71 = New System.Windows.Forms.Label
           Me.Label65 = New System.Windows.Forms.Label
           Me.Label63 = New System.Windows.Forms.Label
           Me.Label62 = New System.Windows.Forms.Label
           Me.Label61 = New System.Windows.Forms.Label
           Me.Label60 = New System.Windows.Forms.Label
           Me.Label64 = New System.Windows.Forms.Label
           Me.GroupBox12 = New System.Windows.Forms.GroupBox
           Me.VRX = New System.Windows.Forms.TextBox
           Me.IRX = New System.Windows.Forms.TextBox
           Me.ADJ3V = New System.Windows.Forms.NumericUpDown
           Me.VTX = New System.Windows.Forms.TextBox
           Me.ITX = New System.Windows.Forms.TextBox
           Me.Label73 = New System.Windows.Forms.Label
           Me.Label72 = New System.Windows.Forms.Label
           Me.Label67 = New System.Windows.Forms.Label
           Me.Label66 = New System.Windows.Forms.Label
           Me.GroupBox11 = New System.Windows.Forms.GroupBox
           Me.IEX = New System.Windows.Forms.TextBox
           Me.ADJEX = New System.Windows.Forms.NumericUpDown
           Me.VEX = New System.Windows.Forms.TextBox
           Me.Label70 = New System.Windows.Forms.Label
           Me.Label69 = New System.Windows.Forms.Label
           Me.GroupBox10 = New System.Windows.Forms.GroupBox
           Me.ADJPIN = New System.Windows.Forms.NumericUpDown
           Me.VPIN = New System.Windows.Forms.TextBox
           Me.Label68 = New System.Windows.Forms.Label
           Me.Label42 = New System.Windows.Forms.Label
           Me.TXFAIL = New System.Windows.Forms.PictureBox
           Me.APDCL = New System.Windows.Forms.PictureBox
           Me.RXLOS = New System.Windows.Forms.PictureBox
           Me._Picture6_2 = New System.Windows.Forms.PictureBox
           Me._Picture6_1 = New System.Windows.Forms.PictureBox
           Me._Picture6_0 = New System.Windows.Forms.PictureBox
           Me.TXENABLE = New System.Windows.Forms.Button
           Me.VMUTE = New System.Windows.Forms.Button
           Me.MPOK = New System.Windows.Forms.PictureBox
           Me._Picture6_3 = New System.Windows.Forms.PictureBox
           Me.Label28 = New System.Windows.Forms.Label
           Me.Label34 = New System.Windows.Forms.Label
           Me.Label33 = New System.Windows.Forms.Label
           Me.Label32 = New System.Windows.Forms.Label
           Me.Label27 = New System.Windows.Forms.Label
           Me.Label26 = New System.Windows.Forms.Label
           Me.Panel1 = New System.Windows.Forms.Panel
           Me.PDLOL = New System.Windows.Forms.PictureBox
           Me.PFERR = New System.Windows.Forms.PictureBox
           Me.PSLOL = New System.Windows.Forms.PictureBox
           Me.EPOK = New System.Windows.Forms.PictureBox
           Me.Label36 = New System.Windows.Forms.Label
           Me._Label31_1 = New System.Windows.Forms.Label
           Me.Label35 = New System.Windows.Forms.Label
           Me._Label31_0 = New System.Windows.Forms.Label
           Me.HFRD22r3 = New System.Windows.Forms.GroupBox
           Me.GroupBox14 = New System.Windows.Forms.GroupBox
           Me.Track = New System.Windows.Forms.CheckBox
           Me.MODPwrLevel = New System.Windows.Forms.ComboBox
           Me.Label12 = New System.Windows.Forms.Label
           Me.APCPwrLevel = New System.Windows.Forms.ComboBox
           Me.Label1 = New System.Windows.Forms.Label
           Me.GroupBox8 = New System.Windows.Forms.GroupBox
           Me.GUIComp = New System.Windows.Forms.CheckBox
           Me.Tp25C = New System.Windows.Forms.TextBox
           Me.DACVoltage = New System.Windows.Forms.NumericUpDown
           Me.Label25 = New System.Windows.Forms.Label
           Me.Label30 = New System.Windows.Forms.Label
           Me.GroupBox7 = New System.Windows.Forms.GroupBox
           Me.Resistance2 = New System.Windows.Forms.ComboBox
           Me.Button5 = New System.Windows.Forms.Button
           Me.APCS = New System.Windows.Forms.TextBox
           Me.Button6 = New System.Windows.Forms.Button
           Me.MODS = New System.Windows.Forms.TextBox
           Me.Label31 = New System.Windows.Forms.Label
           Me.Label56 = New System.Windows.Forms.Label
           Me.GroupBox6 = New System.Windows.Forms.GroupBox
           Me.MemCom2 = New System.Windows.Forms.ComboBox
           Me.GroupBox16 = New System.Windows.Forms.GroupBox
           Me.ByteData2 = New System.Windows.Forms.TextBox
           Me.ByteAdd2 = New System.Windows.Forms.TextBox
           Me.cmdRdByte2 = New System.Windows.Forms.Button
           Me.cmdWrByte2 = New System.Windows.Forms.Button
           Me.Label23 = New System.Windows.Forms.Label
           Me.Label24 = New System.Windows.Forms.Label
           Me.GroupBox15 = New System.Windows.Forms.GroupBox
           Me.Add2Byte = New System.Windows.Forms.TextBox
           Me.Label11 = New System.Windows.Forms.Label
           Me.Data2ByteH = New System.Windows.Forms.TextBox
           Me.Label7 = New System.Windows.Forms.Label
           Me.cmdWrByte3 = New System.Windows.Forms.Button
           Me.cmdRdByte3 = New System.Windows.Forms.Button
           Me.Data2ByteL = New System.Windows.Forms.TextBox
           Me.Label2 = New System.Windows.Forms.Label
           Me.AddSpace2 = New System.Windows.Forms.TextBox
           Me.Label21 = New System.Windows.Forms.Label
           Me.Label22 = New System.Windows.Forms.Label
           Me.GroupBox5 = New System.Windows.Forms.GroupBox
           Me.DS1863Units = New System.Windows.Forms.ComboBox
           Me.DS1863RxPwr = New System.Windows.Forms.TextBox
           Me.DS1863VidPwr = New System.Windows.Forms.TextBox
           Me.DS1863Bias = New System.Windows.Forms.TextBox
           Me.DS1863Supply = New System.Windows.Forms.TextBox
           Me.DS1863Temp = New System.Windows.Forms.TextBox
           Me.Label16 = New System.Windows.Forms.Label
           Me.Label17 = New System.Windows.Forms.Label
           Me.Label18 = New System.Windows.Forms.Label
           Me.Label19 = New System.Windows.Forms.Label
           Me.Label20 = New System.Windows.Forms.Label
           Me.HFRD22r8 = New System.Windows.Forms.GroupBox
           Me.Preset = New System.Windows.Forms.Button
           Me.GroupBox3 = New System.Windows.Forms.GroupBox
           Me.Label6 = New System.Windows.Forms.Label
           Me.MAX3882PLL = New System.Windows.Forms.ComboBox
           Me.Label8 = New System.Windows.Forms.Label
           Me.MAX3882REF = New System.Windows.Forms.ComboBox
           Me.Label9 = New System.Windows.Forms.Label
           Me.MAX3882DATA = New System.Windows.Forms.ComboBox
           Me.GroupBox2 = New System.Windows.Forms.GroupBox
           Me.Label5 = New System.Windows.Forms.Label
           Me.MAX3892REF = New System.Windows.Forms.ComboBox
           Me.Label4 = New System.Windows.Forms.Label
           Me.MAX3892PCLK = New System.Windows.Forms.ComboBox
           Me.GroupBox1 = New System.Windows.Forms.GroupBox
           Me.Label3 = New System.Windows.Forms.Label
           Me.BurstEnable = New System.Windows.Forms.ComboBox
           Me.HFRD22r2 = New System.Windows.Forms.GroupBox
           Me.Frame11 = New System.Windows.Forms.GroupBox
           Me.Units = New System.Windows.Forms.ComboBox
           Me.RxPWR = New System.Windows.Forms.TextBox
           Me.APDV = New System.Windows.Forms.TextBox
           Me.APDC = New System.Windows.Forms.TextBox
           Me.Supply = New System.Windows.Forms.TextBox
           Me.Temp = New System.Windows.Forms.TextBox
           Me.Label37 = New System.Windows.Forms.Label
           Me.Label38 = New System.Windows.Forms.Label
           Me.Label39 = New System.Windows.Forms.Label
           Me.Label40 = New System.Windows.Forms.Label
           Me.Label41 = New System.Windows.Forms.Label
           Me.Frame9 = New System.Windows.Forms.GroupBox
           Me.Resistance = New System.Windows.Forms.ComboBox
           Me.Command8 = New System.Windows.Forms.Button
           Me.VidR = New System.Windows.Forms.TextBox
           Me.Command7 = New System.Windows.Forms.Button
           Me.APCR = New System.Windows.Forms.TextBox
           Me.Command6 = New System.Windows.Forms.Button
           Me.APDR = New System.Windows.Forms.TextBox
           Me.Command5 = New System.Windows.Forms.Button
           Me.ModR = New System.Windows.Forms.TextBox
           Me.Label51 = New System.Windows.Forms.Label
           Me.Label50 = New System.Windows.Forms.Label
           Me.Label49 = New System.Windows.Forms.Label
           Me.Label44 = New System.Windows.Forms.Label
           Me.Frame10 = New System.Windows.Forms.GroupBox
           Me.ByteData = New System.Windows.Forms.TextBox
           Me.ByteAdd = New System.Windows.Forms.TextBox
           Me.cmdRdByte = New System.Windows.Forms.Button
           Me.cmdWrByte = New System.Windows.Forms.Button
           Me.AddSpace = New System.Windows.Forms.TextBox
           Me.MemCom = New System.Windows.Forms.ComboBox
           Me.Label54 = New System.Windows.Forms.Label
           Me.Label45 = New System.Windows.Forms.Label
           Me.Label52 = New System.Windows.Forms.Label
           Me.Label53 = New System.Windows.Forms.Label
           Me.HFRD22r1 = New System.Windows.Forms.GroupBox
           Me.uCProg = New System.Windows.Forms.Button
           Me.GroupBox19 = New System.Windows.Forms.GroupBox
           Me.Label15 = New System.Windows.Forms.Label
           Me.Label46 = New System.Windows.Forms.Label
           Me.Label47 = New System.Windows.Forms.Label
           Me.TextBox1 = New System.Windows.Forms.TextBox
           Me.TextBox2 = New System.Windows.Forms.TextBox
           Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
           Me.TextBox3 = New System.Windows.Forms.TextBox
           Me.Label48 = New System.Windows.Forms.Label
           Me.Label55 = New System.Windows.Forms.Label
           Me.GroupBox20 = New System.Windows.Forms.GroupBox
           Me.ComboBox3 = New System.Windows.Forms.ComboBox
           Me.Button1 = New System.Windows.Forms.Button
           Me.TextBox4 = New System.Windows.Forms.TextBox
           Me.Button2 = New System.Windows.Forms.Button
           Me.TextBox5 = New System.Windows.Forms.TextBox
           Me.Label74 = New System.Windows.Forms.Label
           Me.Label75 = New System.Windows.Forms.Label
           Me.Picture1 = New System.Windows.Forms.PictureBox
           Me.UpdateT = New System.Windows.Forms.Timer(Me.components)
           Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
           CType(Me._Picture2_1, System.ComponentModel.ISupportInitialize).BeginInit()
           Me.Frame1.SuspendLayout()
           Me.Frame6.SuspendLayout()
           CType(Me.USBOK, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me._Picture6_4, System.ComponentModel.ISupportInitialize).BeginInit()
           Me.Frame5.SuspendLayout()
           Me.GroupBox9.SuspendLayout()
           Me.GroupBox13.SuspendLayout()
           Me.GroupBox12.SuspendLayout()
           CType(Me.ADJ3V, System.ComponentModel.ISupportInitialize).BeginInit()
           Me.GroupBox11.SuspendLayout()
           CType(Me.ADJEX, System.ComponentModel.ISupportInitialize).BeginInit()
           Me.GroupBox10.SuspendLayout()
           CType(Me.ADJPIN, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.TXFAIL, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.APDCL, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.RXLOS, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me._Picture6_2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me._Picture6_1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me._Picture6_0, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.MPOK, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me._Picture6_3, System.ComponentModel.ISupportInitialize).BeginInit()
           Me.Panel1.SuspendLayout()
           CType(Me.PDLOL, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.PFERR, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.PSLOL, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.EPOK, System.ComponentModel.ISupportInitialize).BeginInit()
           Me.HFRD22r3.SuspendLayout()
           Me.GroupBox14.SuspendLayout()
           Me.GroupBox8.SuspendLayout()
           CType(Me.DACVoltage, System.ComponentModel.ISupportInitialize).BeginInit()
           Me.GroupBox7.SuspendLayout()
           Me.GroupBox6.SuspendLayout()
           Me.GroupBox16.SuspendLayout()
           Me.GroupBox15.SuspendLayout()
           Me.GroupBox5.SuspendLayout()
           Me.HFRD22r8.SuspendLayout()
           Me.GroupBox3.SuspendLayout()
           Me.GroupBox2.SuspendLayout()
           Me.GroupBox1.SuspendLayout()
           Me.HFRD22r2.SuspendLayout()
           Me.Frame11.SuspendLayout()
           Me.Frame9.SuspendLayout()
           Me.Frame10.SuspendLayout()
           Me.HFRD22r1.SuspendLayout()
           Me.GroupBox19.SuspendLayout()
           CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
           Me.GroupBox20.SuspendLayout()
           CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
           Me.SuspendLayout()
           '
           'chkUseControlTransfersOnly
           '
           Me.chkUseControlTransfersOnly.Location = New System.Drawing.Point(312, 12)
           Me.chkUseControlTransfersOnly.Name = "chkUseControlTransfersOnly"
           Me.chkUseControlTransfersOnly.Size = New System.Drawing.Size(200, 24)
           Me.chkUseControlTransfersOnly.TabIndex = 2
           Me.chkUseControlTransfersOnly.Text = "Use ControlTransfers Only"
           Me.chkUseControlTransfersOnly.Visible = False
           '
           '_Picture2_1
           '
           Me._Picture2_1.BackColor = System.Drawing.SystemColors.Control
           Me._Picture2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me._Picture2_1.Cursor = System.Windows.Forms.Cursors.Default
           Me._Picture2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me._Picture2_1.ForeColor = System.Drawing.SystemColors.ControlText
           Me._Picture2_1.Image = CType(resources.GetObject("_Picture2_1.Image"), System.Drawing.Image)
           Me._Picture2_1.Location = New System.Drawing.Point(449, 12)
           Me._Picture2_1.Name = "_Picture2_1"
           Me._Picture2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me._Picture2_1.Size = New System.Drawing.Size(249, 49)
           Me._Picture2_1.TabIndex = 164
           Me._Picture2_1.TabStop = False
           '
           'Frame1
           '
           Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Frame1.Controls.Add(Me.Frame6)
           Me.Frame1.Controls.Add(Me.Frame5)
           Me.Frame1.Controls.Add(Me.HFRD22r3)
           Me.Frame1.Controls.Add(Me.HFRD22r8)
           Me.Frame1.Controls.Add(Me.HFRD22r2)
           Me.Frame1.Controls.Add(Me.HFRD22r1)
           Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
           Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Frame1.Location = New System.Drawing.Point(3, 67)
           Me.Frame1.Name = "Frame1"
           Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Frame1.Size = New System.Drawing.Size(697, 452)
           Me.Frame1.TabIndex = 166
           Me.Frame1.Text = "Frame1"
           '
           'Frame6
           '
           Me.Frame6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Frame6.Controls.Add(Me.GroupBox4)
           Me.Frame6.Controls.Add(Me.USBOK)
           Me.Frame6.Controls.Add(Me.List1)
           Me.Frame6.Controls.Add(Me.ConfigB)
           Me.Frame6.Controls.Add(Me.InitPCB)
           Me.Frame6.Controls.Add(Me._Picture6_4)
           Me.Frame6.Controls.Add(Me.Label43)
           Me.Frame6.Controls.Add(Me.Label29)
           Me.Frame6.Controls.Add(Me.Label10)
           Me.Frame6.FlatStyle = System.Windows.Forms.FlatStyle.System
           Me.Frame6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Frame6.ForeColor = System.Drawing.SystemColors.InactiveCaption
           Me.Frame6.Location = New System.Drawing.Point(8, 8)
           Me.Frame6.Name = "Frame6"
           Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Frame6.Size = New System.Drawing.Size(321, 112)
           Me.Frame6.TabIndex = 167
           Me.Frame6.TabStop = False
           Me.Frame6.Text = "Test Communications"
           '
           'GroupBox4
           '
           Me.GroupBox4.Location = New System.Drawing.Point(96, 183)
           Me.GroupBox4.Name = "GroupBox4"
           Me.GroupBox4.Size = New System.Drawing.Size(291, 180)
           Me.GroupBox4.TabIndex = 357
           Me.GroupBox4.TabStop = False
           Me.GroupBox4.Text = "GroupBox4"
           '
           'USBOK
           '
           Me.USBOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.USBOK.Cursor = System.Windows.Forms.Cursors.Default
           Me.USBOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.USBOK.ForeColor = System.Drawing.SystemColors.WindowText
           Me.USBOK.Image = CType(resources.GetObject("USBOK.Image"), System.Drawing.Image)
           Me.USBOK.Location = New System.Drawing.Point(192, 24)
           Me.USBOK.Name = "USBOK"
           Me.USBOK.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.USBOK.Size = New System.Drawing.Size(25, 25)
           Me.USBOK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me.USBOK.TabIndex = 212
           Me.USBOK.TabStop = False
           Me.USBOK.Visible = False
           '
           'List1
           '
           Me.List1.BackColor = System.Drawing.SystemColors.Window
           Me.List1.Cursor = System.Windows.Forms.Cursors.Default
           Me.List1.Enabled = False
           Me.List1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
           Me.List1.FormattingEnabled = True
           Me.List1.ItemHeight = 14
           Me.List1.Location = New System.Drawing.Point(8, 60)
           Me.List1.Name = "List1"
           Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.List1.Size = New System.Drawing.Size(209, 46)
           Me.List1.TabIndex = 170
           '
           'ConfigB
           '
           Me.ConfigB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.ConfigB.Cursor = System.Windows.Forms.Cursors.Default
           Me.ConfigB.Enabled = False
           Me.ConfigB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.ConfigB.ForeColor = System.Drawing.SystemColors.ControlText
           Me.ConfigB.Location = New System.Drawing.Point(223, 75)
           Me.ConfigB.Name = "ConfigB"
           Me.ConfigB.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.ConfigB.Size = New System.Drawing.Size(67, 25)
           Me.ConfigB.TabIndex = 169
           Me.ConfigB.Text = "Configure"
           Me.ConfigB.UseVisualStyleBackColor = False
           '
           'InitPCB
           '
           Me.InitPCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.InitPCB.Cursor = System.Windows.Forms.Cursors.Default
           Me.InitPCB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.InitPCB.ForeColor = System.Drawing.SystemColors.ControlText
           Me.InitPCB.Location = New System.Drawing.Point(8, 16)
           Me.InitPCB.Name = "InitPCB"
           Me.InitPCB.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.InitPCB.Size = New System.Drawing.Size(169, 25)
           Me.InitPCB.TabIndex = 168
           Me.InitPCB.Text = "Initialize / Test Communication"
           Me.InitPCB.UseVisualStyleBackColor = False
           '
           '_Picture6_4
           '
           Me._Picture6_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me._Picture6_4.Cursor = System.Windows.Forms.Cursors.Default
           Me._Picture6_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me._Picture6_4.ForeColor = System.Drawing.SystemColors.WindowText
           Me._Picture6_4.Image = CType(resources.GetObject("_Picture6_4.Image"), System.Drawing.Image)
           Me._Picture6_4.Location = New System.Drawing.Point(192, 24)
           Me._Picture6_4.Name = "_Picture6_4"
           Me._Picture6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me._Picture6_4.Size = New System.Drawing.Size(25, 25)
           Me._Picture6_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me._Picture6_4.TabIndex = 213
           Me._Picture6_4.TabStop = False
           '
           'Label43
           '
           Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label43.Location = New System.Drawing.Point(8, 44)
           Me.Label43.Name = "Label43"
           Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label43.Size = New System.Drawing.Size(177, 17)
           Me.Label43.TabIndex = 224
           Me.Label43.Text = "Board Available on the Bus:"
           '
           'Label29
           '
           Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label29.Location = New System.Drawing.Point(176, 8)
           Me.Label29.Name = "Label29"
           Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label29.Size = New System.Drawing.Size(57, 17)
           Me.Label29.TabIndex = 195
           Me.Label29.Text = "USB OK"
           Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label10
           '
           Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label10.Location = New System.Drawing.Point(216, 18)
           Me.Label10.Name = "Label10"
           Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label10.Size = New System.Drawing.Size(89, 49)
           Me.Label10.TabIndex = 171
           Me.Label10.Text = "Highlight a Selection and Press Configure"
           Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Frame5
           '
           Me.Frame5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Frame5.Controls.Add(Me.GroupBox9)
           Me.Frame5.Controls.Add(Me.TXFAIL)
           Me.Frame5.Controls.Add(Me.APDCL)
           Me.Frame5.Controls.Add(Me.RXLOS)
           Me.Frame5.Controls.Add(Me._Picture6_2)
           Me.Frame5.Controls.Add(Me._Picture6_1)
           Me.Frame5.Controls.Add(Me._Picture6_0)
           Me.Frame5.Controls.Add(Me.TXENABLE)
           Me.Frame5.Controls.Add(Me.VMUTE)
           Me.Frame5.Controls.Add(Me.MPOK)
           Me.Frame5.Controls.Add(Me._Picture6_3)
           Me.Frame5.Controls.Add(Me.Label28)
           Me.Frame5.Controls.Add(Me.Label34)
           Me.Frame5.Controls.Add(Me.Label33)
           Me.Frame5.Controls.Add(Me.Label32)
           Me.Frame5.Controls.Add(Me.Label27)
           Me.Frame5.Controls.Add(Me.Label26)
           Me.Frame5.Controls.Add(Me.Panel1)
           Me.Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Frame5.ForeColor = System.Drawing.SystemColors.MenuHighlight
           Me.Frame5.Location = New System.Drawing.Point(9, 126)
           Me.Frame5.Name = "Frame5"
           Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Frame5.Size = New System.Drawing.Size(321, 313)
           Me.Frame5.TabIndex = 172
           Me.Frame5.TabStop = False
           Me.Frame5.Text = "Status LED's and Controls"
           '
           'GroupBox9
           '
           Me.GroupBox9.Controls.Add(Me.GroupBox13)
           Me.GroupBox9.Controls.Add(Me.Label63)
           Me.GroupBox9.Controls.Add(Me.Label62)
           Me.GroupBox9.Controls.Add(Me.Label61)
           Me.GroupBox9.Controls.Add(Me.Label60)
           Me.GroupBox9.Controls.Add(Me.Label64)
           Me.GroupBox9.Controls.Add(Me.GroupBox12)
           Me.GroupBox9.Controls.Add(Me.GroupBox11)
           Me.GroupBox9.Controls.Add(Me.GroupBox10)
           Me.GroupBox9.Controls.Add(Me.Label42)
           Me.GroupBox9.ForeColor = System.Drawing.SystemColors.MenuHighlight
           Me.GroupBox9.Location = New System.Drawing.Point(0, 161)
           Me.GroupBox9.Name = "GroupBox9"
           Me.GroupBox9.Size = New System.Drawing.Size(321, 152)
           Me.GroupBox9.TabIndex = 343
           Me.GroupBox9.TabStop = False
           Me.GroupBox9.Text = "Supply Monitoring / Adjustments"
           '
           'GroupBox13
           '
           Me.GroupBox13.Controls.Add(Me.VVID)
           Me.GroupBox13.Controls.Add(Me.IVID)
           Me.GroupBox13.Controls.Add(Me.Label71)
           Me.GroupBox13.Controls.Add(Me.Label65)
           Me.GroupBox13.Location = New System.Drawing.Point(5, 43)
           Me.GroupBox13.Name = "GroupBox13"
           Me.GroupBox13.Size = New System.Drawing.Size(67, 91)
           Me.GroupBox13.TabIndex = 379
           Me.GroupBox13.TabStop = False
           '
           'VVID
           '
           Me.VVID.AcceptsReturn = True
           Me.VVID.BackColor = System.Drawing.SystemColors.Window
           Me.VVID.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.VVID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.VVID.ForeColor = System.Drawing.SystemColors.WindowText
           Me.VVID.Location = New System.Drawing.Point(11, 13)
           Me.VVID.MaxLength = 0
           Me.VVID.Name = "VVID"
           Me.VVID.ReadOnly = True
           Me.VVID.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.VVID.Size = New System.Drawing.Size(35, 20)
           Me.VVID.TabIndex = 362
           Me.VVID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'IVID
           '
           Me.IVID.AcceptsReturn = True
           Me.IVID.BackColor = System.Drawing.SystemColors.Window
           Me.IVID.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.IVID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.IVID.ForeColor = System.Drawing.SystemColors.WindowText
           Me.IVID.Location = New System.Drawing.Point(4, 39)
           Me.IVID.MaxLength = 0
           Me.IVID.Name = "IVID"
           Me.IVID.ReadOnly = True
           Me.IVID.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.IVID.Size = New System.Drawing.Size(42, 20)
           Me.IVID.TabIndex = 360
           Me.IVID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label71
           '
           Me.Label71.BackColor = System.Drawing.Color.Transparent
           Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label71.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label71.Location = New System.Drawing.Point(47, 44)
           Me.Label71.Name = "Label71"
           Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label71.Size = New System.Drawing.Size(20, 18)
           Me.Label71.TabIndex = 378
           Me.Label71.Text = "mA"
           Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label65
           '
           Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label65.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label65.Location = New System.Drawing.Point(46, 18)
           Me.Label65.Name = "Label65"
           Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label65.Size = New System.Drawing.Size(16, 15)
           Me.Label65.TabIndex = 374
           Me.Label65.Text = "V"
           Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label63
           '
           Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label63.Location = New System.Drawing.Point(253, 18)
           Me.Label63.Name = "Label63"
           Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label63.Size = New System.Drawing.Size(57, 29)
           Me.Label63.TabIndex = 374
           Me.Label63.Text = "External" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Supply"
           Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label62
           '
           Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label62.Location = New System.Drawing.Point(192, 18)
           Me.Label62.Name = "Label62"
           Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label62.Size = New System.Drawing.Size(60, 29)
           Me.Label62.TabIndex = 373
           Me.Label62.Text = "Video Pin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bias"
           Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label61
           '
           Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label61.Location = New System.Drawing.Point(135, 20)
           Me.Label61.Name = "Label61"
           Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label61.Size = New System.Drawing.Size(57, 29)
           Me.Label61.TabIndex = 372
           Me.Label61.Text = "Digital " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RX "
           Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label60
           '
           Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label60.Location = New System.Drawing.Point(78, 20)
           Me.Label60.Name = "Label60"
           Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label60.Size = New System.Drawing.Size(57, 29)
           Me.Label60.TabIndex = 371
           Me.Label60.Text = "Digital" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Burst TX"
           Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label64
           '
           Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label64.Location = New System.Drawing.Point(113, 135)
           Me.Label64.Name = "Label64"
           Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label64.Size = New System.Drawing.Size(194, 14)
           Me.Label64.TabIndex = 375
           Me.Label64.Text = "Voltage Adjustment - Digital (0 to 100) "
           Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'GroupBox12
           '
           Me.GroupBox12.Controls.Add(Me.VRX)
           Me.GroupBox12.Controls.Add(Me.IRX)
           Me.GroupBox12.Controls.Add(Me.ADJ3V)
           Me.GroupBox12.Controls.Add(Me.VTX)
           Me.GroupBox12.Controls.Add(Me.ITX)
           Me.GroupBox12.Controls.Add(Me.Label73)
           Me.GroupBox12.Controls.Add(Me.Label72)
           Me.GroupBox12.Controls.Add(Me.Label67)
           Me.GroupBox12.Controls.Add(Me.Label66)
           Me.GroupBox12.Location = New System.Drawing.Point(75, 43)
           Me.GroupBox12.Name = "GroupBox12"
           Me.GroupBox12.Size = New System.Drawing.Size(116, 91)
           Me.GroupBox12.TabIndex = 378
           Me.GroupBox12.TabStop = False
           '
           'VRX
           '
           Me.VRX.AcceptsReturn = True
           Me.VRX.BackColor = System.Drawing.SystemColors.Window
           Me.VRX.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.VRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.VRX.ForeColor = System.Drawing.SystemColors.WindowText
           Me.VRX.Location = New System.Drawing.Point(60, 13)
           Me.VRX.MaxLength = 0
           Me.VRX.Name = "VRX"
           Me.VRX.ReadOnly = True
           Me.VRX.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.VRX.Size = New System.Drawing.Size(35, 20)
           Me.VRX.TabIndex = 370
           Me.VRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'IRX
           '
           Me.IRX.AcceptsReturn = True
           Me.IRX.BackColor = System.Drawing.SystemColors.Window
           Me.IRX.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.IRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.IRX.ForeColor = System.Drawing.SystemColors.WindowText
           Me.IRX.Location = New System.Drawing.Point(59, 39)
           Me.IRX.MaxLength = 0
           Me.IRX.Name = "IRX"
           Me.IRX.ReadOnly = True
           Me.IRX.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.IRX.Size = New System.Drawing.Size(35, 20)
           Me.IRX.TabIndex = 369
           Me.IRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'ADJ3V
           '
           Me.ADJ3V.BackColor = System.Drawing.SystemColors.Window
           Me.ADJ3V.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.ADJ3V.Location = New System.Drawing.Point(39, 65)
           Me.ADJ3V.Name = "ADJ3V"
           Me.ADJ3V.ReadOnly = True
           Me.ADJ3V.Size = New System.Drawing.Size(51, 20)
           Me.ADJ3V.TabIndex = 368
           Me.ADJ3V.TabStop = False
           Me.ADJ3V.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           Me.ADJ3V.Value = New Decimal(New Integer() {25, 0, 0, 0})
           '
           'VTX
           '
           Me.VTX.AcceptsReturn = True
           Me.VTX.BackColor = System.Drawing.SystemColors.Window
           Me.VTX.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.VTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.VTX.ForeColor = System.Drawing.SystemColors.WindowText
           Me.VTX.Location = New System.Drawing.Point(3, 13)
           Me.VTX.MaxLength = 0
           Me.VTX.Name = "VTX"
           Me.VTX.ReadOnly = True
           Me.VTX.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.VTX.Size = New System.Drawing.Size(35, 20)
           Me.VTX.TabIndex = 362
           Me.VTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'ITX
           '
           Me.ITX.AcceptsReturn = True
           Me.ITX.BackColor = System.Drawing.SystemColors.Window
           Me.ITX.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.ITX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.ITX.ForeColor = System.Drawing.SystemColors.WindowText
           Me.ITX.Location = New System.Drawing.Point(3, 39)
           Me.ITX.MaxLength = 0
           Me.ITX.Name = "ITX"
           Me.ITX.ReadOnly = True
           Me.ITX.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.ITX.Size = New System.Drawing.Size(35, 20)
           Me.ITX.TabIndex = 360
           Me.ITX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label73
           '
           Me.Label73.BackColor = System.Drawing.Color.Transparent
           Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label73.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label73.Location = New System.Drawing.Point(90, 42)
           Me.Label73.Name = "Label73"
           Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label73.Size = New System.Drawing.Size(31, 18)
           Me.Label73.TabIndex = 380
           Me.Label73.Text = "mA"
           Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label72
           '
           Me.Label72.BackColor = System.Drawing.Color.Transparent
           Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label72.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label72.Location = New System.Drawing.Point(32, 42)
           Me.Label72.Name = "Label72"
           Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label72.Size = New System.Drawing.Size(31, 18)
           Me.Label72.TabIndex = 379
           Me.Label72.Text = "mA"
           Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label67
           '
           Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label67.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label67.Location = New System.Drawing.Point(95, 19)
           Me.Label67.Name = "Label67"
           Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label67.Size = New System.Drawing.Size(16, 15)
           Me.Label67.TabIndex = 377
           Me.Label67.Text = "V"
           Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label66
           '
           Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label66.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label66.Location = New System.Drawing.Point(37, 18)
           Me.Label66.Name = "Label66"
           Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label66.Size = New System.Drawing.Size(16, 15)
           Me.Label66.TabIndex = 376
           Me.Label66.Text = "V"
           Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'GroupBox11
           '
           Me.GroupBox11.Controls.Add(Me.IEX)
           Me.GroupBox11.Controls.Add(Me.ADJEX)
           Me.GroupBox11.Controls.Add(Me.VEX)
           Me.GroupBox11.Controls.Add(Me.Label70)
           Me.GroupBox11.Controls.Add(Me.Label69)
           Me.GroupBox11.Location = New System.Drawing.Point(255, 43)
           Me.GroupBox11.Name = "GroupBox11"
           Me.GroupBox11.Size = New System.Drawing.Size(61, 91)
           Me.GroupBox11.TabIndex = 377
           Me.GroupBox11.TabStop = False
           '
           'IEX
           '
           Me.IEX.AcceptsReturn = True
           Me.IEX.BackColor = System.Drawing.SystemColors.Window
           Me.IEX.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.IEX.Enabled = False
           Me.IEX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.IEX.ForeColor = System.Drawing.SystemColors.WindowText
           Me.IEX.Location = New System.Drawing.Point(4, 39)
           Me.IEX.MaxLength = 0
           Me.IEX.Name = "IEX"
           Me.IEX.ReadOnly = True
           Me.IEX.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.IEX.Size = New System.Drawing.Size(35, 20)
           Me.IEX.TabIndex = 369
           Me.IEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'ADJEX
           '
           Me.ADJEX.BackColor = System.Drawing.SystemColors.Window
           Me.ADJEX.Enabled = False
           Me.ADJEX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.ADJEX.Location = New System.Drawing.Point(5, 65)
           Me.ADJEX.Name = "ADJEX"
           Me.ADJEX.ReadOnly = True
           Me.ADJEX.Size = New System.Drawing.Size(51, 20)
           Me.ADJEX.TabIndex = 368
           Me.ADJEX.TabStop = False
           Me.ADJEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           Me.ADJEX.Value = New Decimal(New Integer() {25, 0, 0, 0})
           '
           'VEX
           '
           Me.VEX.AcceptsReturn = True
           Me.VEX.BackColor = System.Drawing.SystemColors.Window
           Me.VEX.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.VEX.Enabled = False
           Me.VEX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.VEX.ForeColor = System.Drawing.SystemColors.WindowText
           Me.VEX.Location = New System.Drawing.Point(5, 13)
           Me.VEX.MaxLength = 0
           Me.VEX.Name = "VEX"
           Me.VEX.ReadOnly = True
           Me.VEX.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.VEX.Size = New System.Drawing.Size(35, 20)
           Me.VEX.TabIndex = 362
           Me.VEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label70
           '
           Me.Label70.BackColor = System.Drawing.Color.Transparent
           Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label70.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label70.Location = New System.Drawing.Point(34, 43)
           Me.Label70.Name = "Label70"
           Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label70.Size = New System.Drawing.Size(31, 18)
           Me.Label70.TabIndex = 377
           Me.Label70.Text = "mA"
           Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label69
           '
           Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label69.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label69.Location = New System.Drawing.Point(39, 17)
           Me.Label69.Name = "Label69"
           Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label69.Size = New System.Drawing.Size(16, 15)
           Me.Label69.TabIndex = 376
           Me.Label69.Text = "V"
           Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'GroupBox10
           '
           Me.GroupBox10.Controls.Add(Me.ADJPIN)
           Me.GroupBox10.Controls.Add(Me.VPIN)
           Me.GroupBox10.Controls.Add(Me.Label68)
           Me.GroupBox10.Location = New System.Drawing.Point(194, 43)
           Me.GroupBox10.Name = "GroupBox10"
           Me.GroupBox10.Size = New System.Drawing.Size(58, 91)
           Me.GroupBox10.TabIndex = 376
           Me.GroupBox10.TabStop = False
           '
           'ADJPIN
           '
           Me.ADJPIN.BackColor = System.Drawing.SystemColors.Window
           Me.ADJPIN.Enabled = False
           Me.ADJPIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.ADJPIN.Location = New System.Drawing.Point(3, 65)
           Me.ADJPIN.Name = "ADJPIN"
           Me.ADJPIN.ReadOnly = True
           Me.ADJPIN.Size = New System.Drawing.Size(51, 20)
           Me.ADJPIN.TabIndex = 368
           Me.ADJPIN.TabStop = False
           Me.ADJPIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           Me.ADJPIN.Value = New Decimal(New Integer() {25, 0, 0, 0})
           '
           'VPIN
           '
           Me.VPIN.AcceptsReturn = True
           Me.VPIN.BackColor = System.Drawing.SystemColors.Window
           Me.VPIN.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.VPIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.VPIN.ForeColor = System.Drawing.SystemColors.WindowText
           Me.VPIN.Location = New System.Drawing.Point(8, 25)
           Me.VPIN.MaxLength = 0
           Me.VPIN.Name = "VPIN"
           Me.VPIN.ReadOnly = True
           Me.VPIN.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.VPIN.Size = New System.Drawing.Size(35, 20)
           Me.VPIN.TabIndex = 362
           Me.VPIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label68
           '
           Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label68.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label68.Location = New System.Drawing.Point(43, 28)
           Me.Label68.Name = "Label68"
           Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label68.Size = New System.Drawing.Size(10, 17)
           Me.Label68.TabIndex = 376
           Me.Label68.Text = "V"
           Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label42
           '
           Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label42.Location = New System.Drawing.Point(10, 16)
           Me.Label42.Name = "Label42"
           Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label42.Size = New System.Drawing.Size(57, 29)
           Me.Label42.TabIndex = 370
           Me.Label42.Text = "Analog" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Video "
           Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'TXFAIL
           '
           Me.TXFAIL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.TXFAIL.Cursor = System.Windows.Forms.Cursors.Default
           Me.TXFAIL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.TXFAIL.ForeColor = System.Drawing.SystemColors.WindowText
           Me.TXFAIL.Image = CType(resources.GetObject("TXFAIL.Image"), System.Drawing.Image)
           Me.TXFAIL.Location = New System.Drawing.Point(190, 22)
           Me.TXFAIL.Name = "TXFAIL"
           Me.TXFAIL.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.TXFAIL.Size = New System.Drawing.Size(25, 25)
           Me.TXFAIL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me.TXFAIL.TabIndex = 328
           Me.TXFAIL.TabStop = False
           Me.TXFAIL.Visible = False
           '
           'APDCL
           '
           Me.APDCL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.APDCL.Cursor = System.Windows.Forms.Cursors.Default
           Me.APDCL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.APDCL.ForeColor = System.Drawing.SystemColors.WindowText
           Me.APDCL.Image = CType(resources.GetObject("APDCL.Image"), System.Drawing.Image)
           Me.APDCL.Location = New System.Drawing.Point(189, 55)
           Me.APDCL.Name = "APDCL"
           Me.APDCL.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.APDCL.Size = New System.Drawing.Size(25, 25)
           Me.APDCL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me.APDCL.TabIndex = 329
           Me.APDCL.TabStop = False
           Me.APDCL.Visible = False
           '
           'RXLOS
           '
           Me.RXLOS.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.RXLOS.Cursor = System.Windows.Forms.Cursors.Default
           Me.RXLOS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.RXLOS.ForeColor = System.Drawing.SystemColors.WindowText
           Me.RXLOS.Image = CType(resources.GetObject("RXLOS.Image"), System.Drawing.Image)
           Me.RXLOS.Location = New System.Drawing.Point(87, 54)
           Me.RXLOS.Name = "RXLOS"
           Me.RXLOS.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.RXLOS.Size = New System.Drawing.Size(25, 25)
           Me.RXLOS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me.RXLOS.TabIndex = 327
           Me.RXLOS.TabStop = False
           Me.RXLOS.Visible = False
           '
           '_Picture6_2
           '
           Me._Picture6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me._Picture6_2.Cursor = System.Windows.Forms.Cursors.Default
           Me._Picture6_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me._Picture6_2.ForeColor = System.Drawing.SystemColors.WindowText
           Me._Picture6_2.Image = CType(resources.GetObject("_Picture6_2.Image"), System.Drawing.Image)
           Me._Picture6_2.Location = New System.Drawing.Point(189, 55)
           Me._Picture6_2.Name = "_Picture6_2"
           Me._Picture6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me._Picture6_2.Size = New System.Drawing.Size(25, 25)
           Me._Picture6_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me._Picture6_2.TabIndex = 333
           Me._Picture6_2.TabStop = False
           '
           '_Picture6_1
           '
           Me._Picture6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me._Picture6_1.Cursor = System.Windows.Forms.Cursors.Default
           Me._Picture6_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me._Picture6_1.ForeColor = System.Drawing.SystemColors.WindowText
           Me._Picture6_1.Image = CType(resources.GetObject("_Picture6_1.Image"), System.Drawing.Image)
           Me._Picture6_1.Location = New System.Drawing.Point(190, 22)
           Me._Picture6_1.Name = "_Picture6_1"
           Me._Picture6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me._Picture6_1.Size = New System.Drawing.Size(25, 25)
           Me._Picture6_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me._Picture6_1.TabIndex = 332
           Me._Picture6_1.TabStop = False
           '
           '_Picture6_0
           '
           Me._Picture6_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me._Picture6_0.Cursor = System.Windows.Forms.Cursors.Default
           Me._Picture6_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me._Picture6_0.ForeColor = System.Drawing.SystemColors.WindowText
           Me._Picture6_0.Image = CType(resources.GetObject("_Picture6_0.Image"), System.Drawing.Image)
           Me._Picture6_0.Location = New System.Drawing.Point(87, 54)
           Me._Picture6_0.Name = "_Picture6_0"
           Me._Picture6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me._Picture6_0.Size = New System.Drawing.Size(25, 25)
           Me._Picture6_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me._Picture6_0.TabIndex = 331
           Me._Picture6_0.TabStop = False
           '
           'TXENABLE
           '
           Me.TXENABLE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
           Me.TXENABLE.Cursor = System.Windows.Forms.Cursors.Default
           Me.TXENABLE.Enabled = False
           Me.TXENABLE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.TXENABLE.ForeColor = System.Drawing.SystemColors.ControlText
           Me.TXENABLE.Location = New System.Drawing.Point(244, 22)
           Me.TXENABLE.Name = "TXENABLE"
           Me.TXENABLE.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.TXENABLE.Size = New System.Drawing.Size(49, 22)
           Me.TXENABLE.TabIndex = 322
           Me.TXENABLE.Text = "DIS"
           Me.TXENABLE.UseVisualStyleBackColor = False
           '
           'VMUTE
           '
           Me.VMUTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
           Me.VMUTE.Cursor = System.Windows.Forms.Cursors.Default
           Me.VMUTE.Enabled = False
           Me.VMUTE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.VMUTE.ForeColor = System.Drawing.SystemColors.ControlText
           Me.VMUTE.Location = New System.Drawing.Point(243, 57)
           Me.VMUTE.Name = "VMUTE"
           Me.VMUTE.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.VMUTE.Size = New System.Drawing.Size(49, 22)
           Me.VMUTE.TabIndex = 321
           Me.VMUTE.Text = "MUTE"
           Me.VMUTE.UseVisualStyleBackColor = False
           '
           'MPOK
           '
           Me.MPOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.MPOK.Cursor = System.Windows.Forms.Cursors.Default
           Me.MPOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.MPOK.ForeColor = System.Drawing.SystemColors.WindowText
           Me.MPOK.Image = CType(resources.GetObject("MPOK.Image"), System.Drawing.Image)
           Me.MPOK.Location = New System.Drawing.Point(88, 20)
           Me.MPOK.Name = "MPOK"
           Me.MPOK.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.MPOK.Size = New System.Drawing.Size(25, 25)
           Me.MPOK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me.MPOK.TabIndex = 326
           Me.MPOK.TabStop = False
           Me.MPOK.Visible = False
           '
           '_Picture6_3
           '
           Me._Picture6_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me._Picture6_3.Cursor = System.Windows.Forms.Cursors.Default
           Me._Picture6_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me._Picture6_3.ForeColor = System.Drawing.SystemColors.WindowText
           Me._Picture6_3.Image = CType(resources.GetObject("_Picture6_3.Image"), System.Drawing.Image)
           Me._Picture6_3.Location = New System.Drawing.Point(88, 20)
           Me._Picture6_3.Name = "_Picture6_3"
           Me._Picture6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me._Picture6_3.Size = New System.Drawing.Size(25, 25)
           Me._Picture6_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me._Picture6_3.TabIndex = 330
           Me._Picture6_3.TabStop = False
           '
           'Label28
           '
           Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label28.Location = New System.Drawing.Point(241, 9)
           Me.Label28.Name = "Label28"
           Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label28.Size = New System.Drawing.Size(57, 17)
           Me.Label28.TabIndex = 334
           Me.Label28.Text = "TX Enable"
           Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label34
           '
           Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label34.Location = New System.Drawing.Point(24, 59)
           Me.Label34.Name = "Label34"
           Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label34.Size = New System.Drawing.Size(59, 14)
           Me.Label34.TabIndex = 325
           Me.Label34.Text = "RX LOS"
           Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label33
           '
           Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label33.Location = New System.Drawing.Point(128, 18)
           Me.Label33.Name = "Label33"
           Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label33.Size = New System.Drawing.Size(57, 25)
           Me.Label33.TabIndex = 324
           Me.Label33.Text = "TX FAIL / " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FAIL INT"
           Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label32
           '
           Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label32.Location = New System.Drawing.Point(128, 52)
           Me.Label32.Name = "Label32"
           Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label32.Size = New System.Drawing.Size(57, 32)
           Me.Label32.TabIndex = 323
           Me.Label32.Text = "APD Current Limit"
           Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label27
           '
           Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label27.Location = New System.Drawing.Point(240, 45)
           Me.Label27.Name = "Label27"
           Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label27.Size = New System.Drawing.Size(57, 17)
           Me.Label27.TabIndex = 320
           Me.Label27.Text = " Video Mute"
           Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label26
           '
           Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label26.Location = New System.Drawing.Point(24, 25)
           Me.Label26.Name = "Label26"
           Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label26.Size = New System.Drawing.Size(59, 13)
           Me.Label26.TabIndex = 319
           Me.Label26.Text = "Power OK"
           Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Panel1
           '
           Me.Panel1.Controls.Add(Me.PDLOL)
           Me.Panel1.Controls.Add(Me.PFERR)
           Me.Panel1.Controls.Add(Me.PSLOL)
           Me.Panel1.Controls.Add(Me.EPOK)
           Me.Panel1.Controls.Add(Me.Label36)
           Me.Panel1.Controls.Add(Me._Label31_1)
           Me.Panel1.Controls.Add(Me.Label35)
           Me.Panel1.Controls.Add(Me._Label31_0)
           Me.Panel1.Location = New System.Drawing.Point(7, 79)
           Me.Panel1.Name = "Panel1"
           Me.Panel1.Size = New System.Drawing.Size(221, 72)
           Me.Panel1.TabIndex = 377
           '
           'PDLOL
           '
           Me.PDLOL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.PDLOL.Cursor = System.Windows.Forms.Cursors.Default
           Me.PDLOL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.PDLOL.ForeColor = System.Drawing.SystemColors.WindowText
           Me.PDLOL.Image = CType(resources.GetObject("PDLOL.Image"), System.Drawing.Image)
           Me.PDLOL.Location = New System.Drawing.Point(182, 41)
           Me.PDLOL.Name = "PDLOL"
           Me.PDLOL.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.PDLOL.Size = New System.Drawing.Size(25, 25)
           Me.PDLOL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me.PDLOL.TabIndex = 350
           Me.PDLOL.TabStop = False
           Me.PDLOL.Visible = False
           '
           'PFERR
           '
           Me.PFERR.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.PFERR.Cursor = System.Windows.Forms.Cursors.Default
           Me.PFERR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.PFERR.ForeColor = System.Drawing.SystemColors.WindowText
           Me.PFERR.Image = CType(resources.GetObject("PFERR.Image"), System.Drawing.Image)
           Me.PFERR.Location = New System.Drawing.Point(80, 41)
           Me.PFERR.Name = "PFERR"
           Me.PFERR.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.PFERR.Size = New System.Drawing.Size(25, 25)
           Me.PFERR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me.PFERR.TabIndex = 349
           Me.PFERR.TabStop = False
           Me.PFERR.Visible = False
           '
           'PSLOL
           '
           Me.PSLOL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.PSLOL.Cursor = System.Windows.Forms.Cursors.Default
           Me.PSLOL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.PSLOL.ForeColor = System.Drawing.SystemColors.WindowText
           Me.PSLOL.Image = CType(resources.GetObject("PSLOL.Image"), System.Drawing.Image)
           Me.PSLOL.Location = New System.Drawing.Point(182, 9)
           Me.PSLOL.Name = "PSLOL"
           Me.PSLOL.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.PSLOL.Size = New System.Drawing.Size(25, 25)
           Me.PSLOL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me.PSLOL.TabIndex = 348
           Me.PSLOL.TabStop = False
           Me.PSLOL.Visible = False
           '
           'EPOK
           '
           Me.EPOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.EPOK.Cursor = System.Windows.Forms.Cursors.Default
           Me.EPOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.EPOK.ForeColor = System.Drawing.SystemColors.WindowText
           Me.EPOK.Image = CType(resources.GetObject("EPOK.Image"), System.Drawing.Image)
           Me.EPOK.Location = New System.Drawing.Point(80, 8)
           Me.EPOK.Name = "EPOK"
           Me.EPOK.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.EPOK.Size = New System.Drawing.Size(25, 25)
           Me.EPOK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me.EPOK.TabIndex = 347
           Me.EPOK.TabStop = False
           Me.EPOK.Visible = False
           '
           'Label36
           '
           Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label36.Location = New System.Drawing.Point(13, 47)
           Me.Label36.Name = "Label36"
           Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label36.Size = New System.Drawing.Size(66, 15)
           Me.Label36.TabIndex = 346
           Me.Label36.Text = "FIFO Error"
           Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
           Me.Label36.Visible = False
           '
           '_Label31_1
           '
           Me._Label31_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me._Label31_1.Cursor = System.Windows.Forms.Cursors.Default
           Me._Label31_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me._Label31_1.ForeColor = System.Drawing.SystemColors.ControlText
           Me._Label31_1.Location = New System.Drawing.Point(17, 5)
           Me._Label31_1.Name = "_Label31_1"
           Me._Label31_1.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me._Label31_1.Size = New System.Drawing.Size(57, 34)
           Me._Label31_1.TabIndex = 345
           Me._Label31_1.Text = "External" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Power OK"
           Me._Label31_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me._Label31_1.Visible = False
           '
           'Label35
           '
           Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label35.Location = New System.Drawing.Point(111, 41)
           Me.Label35.Name = "Label35"
           Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label35.Size = New System.Drawing.Size(72, 25)
           Me.Label35.TabIndex = 344
           Me.Label35.Text = "Deserializer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LOL"
           Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
           Me.Label35.Visible = False
           '
           '_Label31_0
           '
           Me._Label31_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me._Label31_0.Cursor = System.Windows.Forms.Cursors.Default
           Me._Label31_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me._Label31_0.ForeColor = System.Drawing.SystemColors.ControlText
           Me._Label31_0.Location = New System.Drawing.Point(121, 8)
           Me._Label31_0.Name = "_Label31_0"
           Me._Label31_0.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me._Label31_0.Size = New System.Drawing.Size(57, 25)
           Me._Label31_0.TabIndex = 343
           Me._Label31_0.Text = "Serializer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LOL"
           Me._Label31_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
           Me._Label31_0.Visible = False
           '
           'HFRD22r3
           '
           Me.HFRD22r3.Controls.Add(Me.GroupBox14)
           Me.HFRD22r3.Controls.Add(Me.GroupBox8)
           Me.HFRD22r3.Controls.Add(Me.GroupBox7)
           Me.HFRD22r3.Controls.Add(Me.GroupBox6)
           Me.HFRD22r3.Controls.Add(Me.GroupBox5)
           Me.HFRD22r3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.HFRD22r3.ForeColor = System.Drawing.Color.Black
           Me.HFRD22r3.Location = New System.Drawing.Point(335, 8)
           Me.HFRD22r3.Name = "HFRD22r3"
           Me.HFRD22r3.Size = New System.Drawing.Size(353, 431)
           Me.HFRD22r3.TabIndex = 176
           Me.HFRD22r3.TabStop = False
           Me.HFRD22r3.Text = "HFRD 22-3 Board Configuration"
           Me.HFRD22r3.Visible = False
           '
           'GroupBox14
           '
           Me.GroupBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.GroupBox14.Controls.Add(Me.Track)
           Me.GroupBox14.Controls.Add(Me.MODPwrLevel)
           Me.GroupBox14.Controls.Add(Me.Label12)
           Me.GroupBox14.Controls.Add(Me.APCPwrLevel)
           Me.GroupBox14.Controls.Add(Me.Label1)
           Me.GroupBox14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.GroupBox14.ForeColor = System.Drawing.SystemColors.Desktop
           Me.GroupBox14.Location = New System.Drawing.Point(9, 106)
           Me.GroupBox14.Name = "GroupBox14"
           Me.GroupBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.GroupBox14.Size = New System.Drawing.Size(337, 43)
           Me.GroupBox14.TabIndex = 281
           Me.GroupBox14.TabStop = False
           Me.GroupBox14.Text = "Power Leveling"
           '
           'Track
           '
           Me.Track.AutoSize = True
           Me.Track.Checked = True
           Me.Track.CheckState = System.Windows.Forms.CheckState.Checked
           Me.Track.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Track.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Track.Location = New System.Drawing.Point(15, 18)
           Me.Track.Name = "Track"
           Me.Track.Size = New System.Drawing.Size(53, 18)
           Me.Track.TabIndex = 293
           Me.Track.Text = "Track"
           Me.Track.UseVisualStyleBackColor = True
           '
           'MODPwrLevel
           '
           Me.MODPwrLevel.BackColor = System.Drawing.SystemColors.Window
           Me.MODPwrLevel.Cursor = System.Windows.Forms.Cursors.Default
           Me.MODPwrLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.MODPwrLevel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.MODPwrLevel.ForeColor = System.Drawing.SystemColors.WindowText
           Me.MODPwrLevel.FormattingEnabled = True
           Me.MODPwrLevel.Items.AddRange(New Object() {"100% ", "80% ", "67%", "50% ", "40% ", "33.3% ", "28.6%", "25% "})
           Me.MODPwrLevel.Location = New System.Drawing.Point(272, 15)
           Me.MODPwrLevel.Name = "MODPwrLevel"
           Me.MODPwrLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.MODPwrLevel.Size = New System.Drawing.Size(58, 22)
           Me.MODPwrLevel.TabIndex = 291
           '
           'Label12
           '
           Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label12.Location = New System.Drawing.Point(215, 17)
           Me.Label12.Name = "Label12"
           Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label12.Size = New System.Drawing.Size(65, 18)
           Me.Label12.TabIndex = 292
           Me.Label12.Text = "Mod Level:"
           Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           '
           'APCPwrLevel
           '
           Me.APCPwrLevel.BackColor = System.Drawing.SystemColors.Window
           Me.APCPwrLevel.Cursor = System.Windows.Forms.Cursors.Default
           Me.APCPwrLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.APCPwrLevel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.APCPwrLevel.ForeColor = System.Drawing.SystemColors.WindowText
           Me.APCPwrLevel.FormattingEnabled = True
           Me.APCPwrLevel.Items.AddRange(New Object() {"100% ", "80% ", "67%", "50% ", "40% ", "33.3% ", "28.6%", "25% "})
           Me.APCPwrLevel.Location = New System.Drawing.Point(142, 15)
           Me.APCPwrLevel.Name = "APCPwrLevel"
           Me.APCPwrLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.APCPwrLevel.Size = New System.Drawing.Size(63, 22)
           Me.APCPwrLevel.TabIndex = 289
           '
           'Label1
           '
           Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label1.Location = New System.Drawing.Point(81, 17)
           Me.Label1.Name = "Label1"
           Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label1.Size = New System.Drawing.Size(65, 18)
           Me.Label1.TabIndex = 290
           Me.Label1.Text = "APC Level:"
           Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           '
           'GroupBox8
           '
           Me.GroupBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.GroupBox8.Controls.Add(Me.GUIComp)
           Me.GroupBox8.Controls.Add(Me.Tp25C)
           Me.GroupBox8.Controls.Add(Me.DACVoltage)
           Me.GroupBox8.Controls.Add(Me.Label25)
           Me.GroupBox8.Controls.Add(Me.Label30)
           Me.GroupBox8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.GroupBox8.ForeColor = System.Drawing.SystemColors.Desktop
           Me.GroupBox8.Location = New System.Drawing.Point(185, 151)
           Me.GroupBox8.Name = "GroupBox8"
           Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.GroupBox8.Size = New System.Drawing.Size(160, 125)
           Me.GroupBox8.TabIndex = 279
           Me.GroupBox8.TabStop = False
           Me.GroupBox8.Text = "APD Voltage Settings (Dec)"
           '
           'GUIComp
           '
           Me.GUIComp.AutoSize = True
           Me.GUIComp.Checked = True
           Me.GUIComp.CheckState = System.Windows.Forms.CheckState.Checked
           Me.GUIComp.Location = New System.Drawing.Point(29, 91)
           Me.GUIComp.Name = "GUIComp"
           Me.GUIComp.Size = New System.Drawing.Size(116, 32)
           Me.GUIComp.TabIndex = 304
           Me.GUIComp.Text = "Apply GUI Temp " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Compensation"
           Me.GUIComp.UseVisualStyleBackColor = True
           '
           'Tp25C
           '
           Me.Tp25C.AcceptsReturn = True
           Me.Tp25C.BackColor = System.Drawing.SystemColors.Window
           Me.Tp25C.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.Tp25C.Enabled = False
           Me.Tp25C.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Tp25C.ForeColor = System.Drawing.SystemColors.WindowText
           Me.Tp25C.Location = New System.Drawing.Point(56, 65)
           Me.Tp25C.MaxLength = 0
           Me.Tp25C.Name = "Tp25C"
           Me.Tp25C.ReadOnly = True
           Me.Tp25C.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Tp25C.Size = New System.Drawing.Size(58, 20)
           Me.Tp25C.TabIndex = 302
           Me.Tp25C.Text = "Disabled"
           Me.Tp25C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'DACVoltage
           '
           Me.DACVoltage.Enabled = False
           Me.DACVoltage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.DACVoltage.Location = New System.Drawing.Point(92, 13)
           Me.DACVoltage.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
           Me.DACVoltage.Name = "DACVoltage"
           Me.DACVoltage.ReadOnly = True
           Me.DACVoltage.Size = New System.Drawing.Size(63, 20)
           Me.DACVoltage.TabIndex = 301
           Me.DACVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label25
           '
           Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label25.Location = New System.Drawing.Point(4, 15)
           Me.Label25.Name = "Label25"
           Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label25.Size = New System.Drawing.Size(93, 17)
           Me.Label25.TabIndex = 259
           Me.Label25.Text = "APD DAC Setting:"
           Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label30
           '
           Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label30.Location = New System.Drawing.Point(4, 36)
           Me.Label30.Name = "Label30"
           Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label30.Size = New System.Drawing.Size(156, 27)
           Me.Label30.TabIndex = 227
           Me.Label30.Text = "Approximate APD Bias Voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(@ -31dBm Input, 25degC)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
           Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'GroupBox7
           '
           Me.GroupBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.GroupBox7.Controls.Add(Me.Resistance2)
           Me.GroupBox7.Controls.Add(Me.Button5)
           Me.GroupBox7.Controls.Add(Me.APCS)
           Me.GroupBox7.Controls.Add(Me.Button6)
           Me.GroupBox7.Controls.Add(Me.MODS)
           Me.GroupBox7.Controls.Add(Me.Label31)
           Me.GroupBox7.Controls.Add(Me.Label56)
           Me.GroupBox7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.GroupBox7.ForeColor = System.Drawing.SystemColors.Desktop
           Me.GroupBox7.Location = New System.Drawing.Point(10, 151)
           Me.GroupBox7.Name = "GroupBox7"
           Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.GroupBox7.Size = New System.Drawing.Size(171, 125)
           Me.GroupBox7.TabIndex = 278
           Me.GroupBox7.TabStop = False
           Me.GroupBox7.Text = "Laser Driver Settings"
           '
           'Resistance2
           '
           Me.Resistance2.BackColor = System.Drawing.SystemColors.Window
           Me.Resistance2.Cursor = System.Windows.Forms.Cursors.Default
           Me.Resistance2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.Resistance2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Resistance2.ForeColor = System.Drawing.SystemColors.WindowText
           Me.Resistance2.FormattingEnabled = True
           Me.Resistance2.Items.AddRange(New Object() {"APC Settings (in Hex)", "APC Settings (in Decimal)"})
           Me.Resistance2.Location = New System.Drawing.Point(5, 18)
           Me.Resistance2.Name = "Resistance2"
           Me.Resistance2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Resistance2.Size = New System.Drawing.Size(160, 22)
           Me.Resistance2.TabIndex = 288
           '
           'Button5
           '
           Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
           Me.Button5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Button5.Location = New System.Drawing.Point(87, 94)
           Me.Button5.Name = "Button5"
           Me.Button5.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Button5.Size = New System.Drawing.Size(74, 20)
           Me.Button5.TabIndex = 260
           Me.Button5.Text = "Set Values"
           Me.Button5.UseVisualStyleBackColor = False
           '
           'APCS
           '
           Me.APCS.AcceptsReturn = True
           Me.APCS.BackColor = System.Drawing.SystemColors.Window
           Me.APCS.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.APCS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.APCS.ForeColor = System.Drawing.SystemColors.WindowText
           Me.APCS.Location = New System.Drawing.Point(9, 71)
           Me.APCS.MaxLength = 0
           Me.APCS.Name = "APCS"
           Me.APCS.ReadOnly = True
           Me.APCS.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.APCS.Size = New System.Drawing.Size(74, 20)
           Me.APCS.TabIndex = 258
           Me.APCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Button6
           '
           Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
           Me.Button6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Button6.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Button6.Location = New System.Drawing.Point(9, 94)
           Me.Button6.Name = "Button6"
           Me.Button6.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Button6.Size = New System.Drawing.Size(74, 20)
           Me.Button6.TabIndex = 256
           Me.Button6.Text = "Set Values"
           Me.Button6.UseVisualStyleBackColor = False
           '
           'MODS
           '
           Me.MODS.AcceptsReturn = True
           Me.MODS.BackColor = System.Drawing.SystemColors.Window
           Me.MODS.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.MODS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.MODS.ForeColor = System.Drawing.SystemColors.WindowText
           Me.MODS.Location = New System.Drawing.Point(89, 71)
           Me.MODS.MaxLength = 0
           Me.MODS.Name = "MODS"
           Me.MODS.ReadOnly = True
           Me.MODS.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.MODS.Size = New System.Drawing.Size(72, 20)
           Me.MODS.TabIndex = 226
           Me.MODS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label31
           '
           Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label31.Location = New System.Drawing.Point(18, 43)
           Me.Label31.Name = "Label31"
           Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label31.Size = New System.Drawing.Size(61, 25)
           Me.Label31.TabIndex = 259
           Me.Label31.Text = "APC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control"
           Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label56
           '
           Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label56.Location = New System.Drawing.Point(95, 43)
           Me.Label56.Name = "Label56"
           Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label56.Size = New System.Drawing.Size(65, 33)
           Me.Label56.TabIndex = 227
           Me.Label56.Text = "Modulation Control"
           Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'GroupBox6
           '
           Me.GroupBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.GroupBox6.Controls.Add(Me.MemCom2)
           Me.GroupBox6.Controls.Add(Me.GroupBox16)
           Me.GroupBox6.Controls.Add(Me.GroupBox15)
           Me.GroupBox6.Controls.Add(Me.AddSpace2)
           Me.GroupBox6.Controls.Add(Me.Label21)
           Me.GroupBox6.Controls.Add(Me.Label22)
           Me.GroupBox6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.GroupBox6.ForeColor = System.Drawing.SystemColors.Desktop
           Me.GroupBox6.Location = New System.Drawing.Point(10, 279)
           Me.GroupBox6.Name = "GroupBox6"
           Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.GroupBox6.Size = New System.Drawing.Size(337, 147)
           Me.GroupBox6.TabIndex = 276
           Me.GroupBox6.TabStop = False
           Me.GroupBox6.Text = "Write to DS1863 Memory (All Values In Hex)"
           '
           'MemCom2
           '
           Me.MemCom2.BackColor = System.Drawing.SystemColors.Window
           Me.MemCom2.Cursor = System.Windows.Forms.Cursors.Default
           Me.MemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.MemCom2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.MemCom2.ForeColor = System.Drawing.SystemColors.WindowText
           Me.MemCom2.FormattingEnabled = True
           Me.MemCom2.ItemHeight = 14
           Me.MemCom2.Items.AddRange(New Object() {"Lower Memory (Table 00)", "EEPROM / Status Bits - PW1 (Table 01)", "Config / Scaling / PWs / INTs (Table 02)", "EEPROM - PW2l (Table 03)", "Modulation Lookup - PW2 (Table 04)", "APC Lookup - PW2 (Table 05)"})
           Me.MemCom2.Location = New System.Drawing.Point(110, 15)
           Me.MemCom2.Name = "MemCom2"
           Me.MemCom2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.MemCom2.Size = New System.Drawing.Size(217, 22)
           Me.MemCom2.TabIndex = 276
           '
           'GroupBox16
           '
           Me.GroupBox16.Controls.Add(Me.ByteData2)
           Me.GroupBox16.Controls.Add(Me.ByteAdd2)
           Me.GroupBox16.Controls.Add(Me.cmdRdByte2)
           Me.GroupBox16.Controls.Add(Me.cmdWrByte2)
           Me.GroupBox16.Controls.Add(Me.Label23)
           Me.GroupBox16.Controls.Add(Me.Label24)
           Me.GroupBox16.Location = New System.Drawing.Point(150, 32)
           Me.GroupBox16.Name = "GroupBox16"
           Me.GroupBox16.Size = New System.Drawing.Size(180, 57)
           Me.GroupBox16.TabIndex = 297
           Me.GroupBox16.TabStop = False
           '
           'ByteData2
           '
           Me.ByteData2.AcceptsReturn = True
           Me.ByteData2.BackColor = System.Drawing.SystemColors.Window
           Me.ByteData2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
           Me.ByteData2.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.ByteData2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.ByteData2.ForeColor = System.Drawing.SystemColors.WindowText
           Me.ByteData2.Location = New System.Drawing.Point(60, 23)
           Me.ByteData2.MaxLength = 2
           Me.ByteData2.Name = "ByteData2"
           Me.ByteData2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.ByteData2.Size = New System.Drawing.Size(41, 26)
           Me.ByteData2.TabIndex = 287
           Me.ByteData2.Text = "00"
           Me.ByteData2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'ByteAdd2
           '
           Me.ByteAdd2.AcceptsReturn = True
           Me.ByteAdd2.BackColor = System.Drawing.SystemColors.Window
           Me.ByteAdd2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
           Me.ByteAdd2.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.ByteAdd2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.ByteAdd2.ForeColor = System.Drawing.SystemColors.WindowText
           Me.ByteAdd2.Location = New System.Drawing.Point(15, 23)
           Me.ByteAdd2.MaxLength = 2
           Me.ByteAdd2.Name = "ByteAdd2"
           Me.ByteAdd2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.ByteAdd2.Size = New System.Drawing.Size(41, 26)
           Me.ByteAdd2.TabIndex = 286
           Me.ByteAdd2.Text = "00"
           Me.ByteAdd2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'cmdRdByte2
           '
           Me.cmdRdByte2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.cmdRdByte2.Cursor = System.Windows.Forms.Cursors.Default
           Me.cmdRdByte2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.cmdRdByte2.ForeColor = System.Drawing.SystemColors.ControlText
           Me.cmdRdByte2.Location = New System.Drawing.Point(110, 9)
           Me.cmdRdByte2.Name = "cmdRdByte2"
           Me.cmdRdByte2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.cmdRdByte2.Size = New System.Drawing.Size(65, 21)
           Me.cmdRdByte2.TabIndex = 279
           Me.cmdRdByte2.Text = "Read Byte"
           Me.cmdRdByte2.UseVisualStyleBackColor = False
           '
           'cmdWrByte2
           '
           Me.cmdWrByte2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.cmdWrByte2.Cursor = System.Windows.Forms.Cursors.Default
           Me.cmdWrByte2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.cmdWrByte2.ForeColor = System.Drawing.SystemColors.ControlText
           Me.cmdWrByte2.Location = New System.Drawing.Point(110, 32)
           Me.cmdWrByte2.Name = "cmdWrByte2"
           Me.cmdWrByte2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.cmdWrByte2.Size = New System.Drawing.Size(66, 22)
           Me.cmdWrByte2.TabIndex = 278
           Me.cmdWrByte2.Text = "Write Byte"
           Me.cmdWrByte2.UseVisualStyleBackColor = False
           '
           'Label23
           '
           Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label23.Location = New System.Drawing.Point(11, 9)
           Me.Label23.Name = "Label23"
           Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label23.Size = New System.Drawing.Size(50, 20)
           Me.Label23.TabIndex = 283
           Me.Label23.Text = "Address"
           Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label24
           '
           Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label24.Location = New System.Drawing.Point(60, 9)
           Me.Label24.Name = "Label24"
           Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label24.Size = New System.Drawing.Size(41, 17)
           Me.Label24.TabIndex = 282
           Me.Label24.Text = "Data"
           Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'GroupBox15
           '
           Me.GroupBox15.Controls.Add(Me.Add2Byte)
           Me.GroupBox15.Controls.Add(Me.Label11)
           Me.GroupBox15.Controls.Add(Me.Data2ByteH)
           Me.GroupBox15.Controls.Add(Me.Label7)
           Me.GroupBox15.Controls.Add(Me.cmdWrByte3)
           Me.GroupBox15.Controls.Add(Me.cmdRdByte3)
           Me.GroupBox15.Controls.Add(Me.Data2ByteL)
           Me.GroupBox15.Controls.Add(Me.Label2)
           Me.GroupBox15.Location = New System.Drawing.Point(65, 84)
           Me.GroupBox15.Name = "GroupBox15"
           Me.GroupBox15.Size = New System.Drawing.Size(266, 61)
           Me.GroupBox15.TabIndex = 296
           Me.GroupBox15.TabStop = False
           '
           'Add2Byte
           '
           Me.Add2Byte.AcceptsReturn = True
           Me.Add2Byte.BackColor = System.Drawing.SystemColors.Window
           Me.Add2Byte.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
           Me.Add2Byte.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.Add2Byte.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Add2Byte.ForeColor = System.Drawing.SystemColors.WindowText
           Me.Add2Byte.Location = New System.Drawing.Point(19, 23)
           Me.Add2Byte.MaxLength = 2
           Me.Add2Byte.Name = "Add2Byte"
           Me.Add2Byte.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Add2Byte.Size = New System.Drawing.Size(41, 26)
           Me.Add2Byte.TabIndex = 292
           Me.Add2Byte.Text = "00"
           Me.Add2Byte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label11
           '
           Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label11.Location = New System.Drawing.Point(15, 9)
           Me.Label11.Name = "Label11"
           Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label11.Size = New System.Drawing.Size(50, 12)
           Me.Label11.TabIndex = 295
           Me.Label11.Text = "Address"
           Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Data2ByteH
           '
           Me.Data2ByteH.AcceptsReturn = True
           Me.Data2ByteH.BackColor = System.Drawing.SystemColors.Window
           Me.Data2ByteH.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
           Me.Data2ByteH.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.Data2ByteH.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Data2ByteH.ForeColor = System.Drawing.SystemColors.WindowText
           Me.Data2ByteH.Location = New System.Drawing.Point(71, 23)
           Me.Data2ByteH.MaxLength = 2
           Me.Data2ByteH.Name = "Data2ByteH"
           Me.Data2ByteH.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Data2ByteH.Size = New System.Drawing.Size(41, 26)
           Me.Data2ByteH.TabIndex = 293
           Me.Data2ByteH.Text = "00"
           Me.Data2ByteH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label7
           '
           Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label7.Location = New System.Drawing.Point(70, 9)
           Me.Label7.Name = "Label7"
           Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label7.Size = New System.Drawing.Size(41, 17)
           Me.Label7.TabIndex = 294
           Me.Label7.Text = "Data H"
           Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'cmdWrByte3
           '
           Me.cmdWrByte3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.cmdWrByte3.Cursor = System.Windows.Forms.Cursors.Default
           Me.cmdWrByte3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.cmdWrByte3.ForeColor = System.Drawing.SystemColors.ControlText
           Me.cmdWrByte3.Location = New System.Drawing.Point(175, 35)
           Me.cmdWrByte3.Name = "cmdWrByte3"
           Me.cmdWrByte3.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.cmdWrByte3.Size = New System.Drawing.Size(89, 22)
           Me.cmdWrByte3.TabIndex = 291
           Me.cmdWrByte3.Text = "Write 2 Bytes"
           Me.cmdWrByte3.UseVisualStyleBackColor = False
           '
           'cmdRdByte3
           '
           Me.cmdRdByte3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.cmdRdByte3.Cursor = System.Windows.Forms.Cursors.Default
           Me.cmdRdByte3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.cmdRdByte3.ForeColor = System.Drawing.SystemColors.ControlText
           Me.cmdRdByte3.Location = New System.Drawing.Point(175, 12)
           Me.cmdRdByte3.Name = "cmdRdByte3"
           Me.cmdRdByte3.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.cmdRdByte3.Size = New System.Drawing.Size(87, 21)
           Me.cmdRdByte3.TabIndex = 290
           Me.cmdRdByte3.Text = "Read 2 Bytes"
           Me.cmdRdByte3.UseVisualStyleBackColor = False
           '
           'Data2ByteL
           '
           Me.Data2ByteL.AcceptsReturn = True
           Me.Data2ByteL.BackColor = System.Drawing.SystemColors.Window
           Me.Data2ByteL.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
           Me.Data2ByteL.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.Data2ByteL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Data2ByteL.ForeColor = System.Drawing.SystemColors.WindowText
           Me.Data2ByteL.Location = New System.Drawing.Point(126, 23)
           Me.Data2ByteL.MaxLength = 2
           Me.Data2ByteL.Name = "Data2ByteL"
           Me.Data2ByteL.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Data2ByteL.Size = New System.Drawing.Size(41, 26)
           Me.Data2ByteL.TabIndex = 288
           Me.Data2ByteL.Text = "00"
           Me.Data2ByteL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label2
           '
           Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label2.Location = New System.Drawing.Point(126, 9)
           Me.Label2.Name = "Label2"
           Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label2.Size = New System.Drawing.Size(41, 17)
           Me.Label2.TabIndex = 289
           Me.Label2.Text = "Data L"
           Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'AddSpace2
           '
           Me.AddSpace2.AcceptsReturn = True
           Me.AddSpace2.BackColor = System.Drawing.SystemColors.Window
           Me.AddSpace2.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.AddSpace2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.AddSpace2.ForeColor = System.Drawing.SystemColors.WindowText
           Me.AddSpace2.Location = New System.Drawing.Point(12, 55)
           Me.AddSpace2.MaxLength = 0
           Me.AddSpace2.Name = "AddSpace2"
           Me.AddSpace2.ReadOnly = True
           Me.AddSpace2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.AddSpace2.Size = New System.Drawing.Size(113, 26)
           Me.AddSpace2.TabIndex = 277
           Me.AddSpace2.Text = "Text1"
           '
           'Label21
           '
           Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label21.Location = New System.Drawing.Point(43, 19)
           Me.Label21.Name = "Label21"
           Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label21.Size = New System.Drawing.Size(69, 11)
           Me.Label21.TabIndex = 285
           Me.Label21.Text = "Table Select:"
           '
           'Label22
           '
           Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label22.Location = New System.Drawing.Point(11, 40)
           Me.Label22.Name = "Label22"
           Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label22.Size = New System.Drawing.Size(113, 17)
           Me.Label22.TabIndex = 284
           Me.Label22.Text = "Address Range:"
           '
           'GroupBox5
           '
           Me.GroupBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.GroupBox5.Controls.Add(Me.DS1863Units)
           Me.GroupBox5.Controls.Add(Me.DS1863RxPwr)
           Me.GroupBox5.Controls.Add(Me.DS1863VidPwr)
           Me.GroupBox5.Controls.Add(Me.DS1863Bias)
           Me.GroupBox5.Controls.Add(Me.DS1863Supply)
           Me.GroupBox5.Controls.Add(Me.DS1863Temp)
           Me.GroupBox5.Controls.Add(Me.Label16)
           Me.GroupBox5.Controls.Add(Me.Label17)
           Me.GroupBox5.Controls.Add(Me.Label18)
           Me.GroupBox5.Controls.Add(Me.Label19)
           Me.GroupBox5.Controls.Add(Me.Label20)
           Me.GroupBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.GroupBox5.ForeColor = System.Drawing.SystemColors.Desktop
           Me.GroupBox5.Location = New System.Drawing.Point(10, 19)
           Me.GroupBox5.Name = "GroupBox5"
           Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.GroupBox5.Size = New System.Drawing.Size(337, 87)
           Me.GroupBox5.TabIndex = 229
           Me.GroupBox5.TabStop = False
           Me.GroupBox5.Text = "Monitors"
           '
           'DS1863Units
           '
           Me.DS1863Units.BackColor = System.Drawing.SystemColors.Window
           Me.DS1863Units.Cursor = System.Windows.Forms.Cursors.Default
           Me.DS1863Units.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.DS1863Units.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.DS1863Units.ForeColor = System.Drawing.SystemColors.WindowText
           Me.DS1863Units.FormattingEnabled = True
           Me.DS1863Units.Items.AddRange(New Object() {"Hexadecimal Value", "Decimal Value", "Calibrated Values"})
           Me.DS1863Units.Location = New System.Drawing.Point(21, 15)
           Me.DS1863Units.Name = "DS1863Units"
           Me.DS1863Units.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.DS1863Units.Size = New System.Drawing.Size(143, 22)
           Me.DS1863Units.TabIndex = 274
           '
           'DS1863RxPwr
           '
           Me.DS1863RxPwr.AcceptsReturn = True
           Me.DS1863RxPwr.BackColor = System.Drawing.SystemColors.Window
           Me.DS1863RxPwr.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.DS1863RxPwr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.DS1863RxPwr.ForeColor = System.Drawing.SystemColors.WindowText
           Me.DS1863RxPwr.Location = New System.Drawing.Point(253, 64)
           Me.DS1863RxPwr.MaxLength = 0
           Me.DS1863RxPwr.Name = "DS1863RxPwr"
           Me.DS1863RxPwr.ReadOnly = True
           Me.DS1863RxPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.DS1863RxPwr.Size = New System.Drawing.Size(71, 20)
           Me.DS1863RxPwr.TabIndex = 233
           Me.DS1863RxPwr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'DS1863VidPwr
           '
           Me.DS1863VidPwr.AcceptsReturn = True
           Me.DS1863VidPwr.BackColor = System.Drawing.SystemColors.Window
           Me.DS1863VidPwr.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.DS1863VidPwr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.DS1863VidPwr.ForeColor = System.Drawing.SystemColors.WindowText
           Me.DS1863VidPwr.Location = New System.Drawing.Point(253, 41)
           Me.DS1863VidPwr.MaxLength = 0
           Me.DS1863VidPwr.Name = "DS1863VidPwr"
           Me.DS1863VidPwr.ReadOnly = True
           Me.DS1863VidPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.DS1863VidPwr.Size = New System.Drawing.Size(71, 20)
           Me.DS1863VidPwr.TabIndex = 232
           Me.DS1863VidPwr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'DS1863Bias
           '
           Me.DS1863Bias.AcceptsReturn = True
           Me.DS1863Bias.BackColor = System.Drawing.SystemColors.Window
           Me.DS1863Bias.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.DS1863Bias.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.DS1863Bias.ForeColor = System.Drawing.SystemColors.WindowText
           Me.DS1863Bias.Location = New System.Drawing.Point(253, 17)
           Me.DS1863Bias.MaxLength = 0
           Me.DS1863Bias.Name = "DS1863Bias"
           Me.DS1863Bias.ReadOnly = True
           Me.DS1863Bias.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.DS1863Bias.Size = New System.Drawing.Size(71, 20)
           Me.DS1863Bias.TabIndex = 231
           Me.DS1863Bias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'DS1863Supply
           '
           Me.DS1863Supply.AcceptsReturn = True
           Me.DS1863Supply.BackColor = System.Drawing.SystemColors.Window
           Me.DS1863Supply.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.DS1863Supply.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.DS1863Supply.ForeColor = System.Drawing.SystemColors.WindowText
           Me.DS1863Supply.Location = New System.Drawing.Point(91, 63)
           Me.DS1863Supply.MaxLength = 0
           Me.DS1863Supply.Name = "DS1863Supply"
           Me.DS1863Supply.ReadOnly = True
           Me.DS1863Supply.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.DS1863Supply.Size = New System.Drawing.Size(71, 20)
           Me.DS1863Supply.TabIndex = 230
           Me.DS1863Supply.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'DS1863Temp
           '
           Me.DS1863Temp.AcceptsReturn = True
           Me.DS1863Temp.BackColor = System.Drawing.SystemColors.Window
           Me.DS1863Temp.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.DS1863Temp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.DS1863Temp.ForeColor = System.Drawing.SystemColors.WindowText
           Me.DS1863Temp.Location = New System.Drawing.Point(91, 40)
           Me.DS1863Temp.MaxLength = 0
           Me.DS1863Temp.Name = "DS1863Temp"
           Me.DS1863Temp.ReadOnly = True
           Me.DS1863Temp.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.DS1863Temp.Size = New System.Drawing.Size(71, 20)
           Me.DS1863Temp.TabIndex = 229
           Me.DS1863Temp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label16
           '
           Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label16.Location = New System.Drawing.Point(173, 67)
           Me.Label16.Name = "Label16"
           Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label16.Size = New System.Drawing.Size(81, 17)
           Me.Label16.TabIndex = 238
           Me.Label16.Text = "APD Current"
           Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
           '
           'Label17
           '
           Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label17.Location = New System.Drawing.Point(179, 44)
           Me.Label17.Name = "Label17"
           Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label17.Size = New System.Drawing.Size(75, 18)
           Me.Label17.TabIndex = 237
           Me.Label17.Text = "AGC Set Point" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
           Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           '
           'Label18
           '
           Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label18.Location = New System.Drawing.Point(181, 19)
           Me.Label18.Name = "Label18"
           Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label18.Size = New System.Drawing.Size(73, 17)
           Me.Label18.TabIndex = 236
           Me.Label18.Text = "Bias Current"
           Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
           '
           'Label19
           '
           Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label19.Location = New System.Drawing.Point(29, 64)
           Me.Label19.Name = "Label19"
           Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label19.Size = New System.Drawing.Size(59, 16)
           Me.Label19.TabIndex = 235
           Me.Label19.Text = " Supply Voltage"
           Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
           '
           'Label20
           '
           Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label20.Location = New System.Drawing.Point(16, 42)
           Me.Label20.Name = "Label20"
           Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label20.Size = New System.Drawing.Size(73, 17)
           Me.Label20.TabIndex = 234
           Me.Label20.Text = "Temperature"
           Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
           '
           'HFRD22r8
           '
           Me.HFRD22r8.Controls.Add(Me.Preset)
           Me.HFRD22r8.Controls.Add(Me.GroupBox3)
           Me.HFRD22r8.Controls.Add(Me.GroupBox2)
           Me.HFRD22r8.Controls.Add(Me.GroupBox1)
           Me.HFRD22r8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.HFRD22r8.ForeColor = System.Drawing.Color.Black
           Me.HFRD22r8.Location = New System.Drawing.Point(335, 8)
           Me.HFRD22r8.Name = "HFRD22r8"
           Me.HFRD22r8.Size = New System.Drawing.Size(353, 431)
           Me.HFRD22r8.TabIndex = 175
           Me.HFRD22r8.TabStop = False
           Me.HFRD22r8.Text = "HFRD 22.8 Board Configuration"
           Me.HFRD22r8.Visible = False
           '
           'Preset
           '
           Me.Preset.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Preset.Cursor = System.Windows.Forms.Cursors.Default
           Me.Preset.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Preset.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Preset.Location = New System.Drawing.Point(85, 375)
           Me.Preset.Name = "Preset"
           Me.Preset.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Preset.Size = New System.Drawing.Size(172, 25)
           Me.Preset.TabIndex = 169
           Me.Preset.Text = "Preset Standard Configuration"
           Me.Preset.UseVisualStyleBackColor = False
           '
           'GroupBox3
           '
           Me.GroupBox3.Controls.Add(Me.Label6)
           Me.GroupBox3.Controls.Add(Me.MAX3882PLL)
           Me.GroupBox3.Controls.Add(Me.Label8)
           Me.GroupBox3.Controls.Add(Me.MAX3882REF)
           Me.GroupBox3.Controls.Add(Me.Label9)
           Me.GroupBox3.Controls.Add(Me.MAX3882DATA)
           Me.GroupBox3.Location = New System.Drawing.Point(19, 205)
           Me.GroupBox3.Name = "GroupBox3"
           Me.GroupBox3.Size = New System.Drawing.Size(312, 147)
           Me.GroupBox3.TabIndex = 11
           Me.GroupBox3.TabStop = False
           Me.GroupBox3.Text = "DeSerializer (MAX3882A)"
           '
           'Label6
           '
           Me.Label6.AutoSize = True
           Me.Label6.Location = New System.Drawing.Point(21, 88)
           Me.Label6.Name = "Label6"
           Me.Label6.Size = New System.Drawing.Size(75, 14)
           Me.Label6.TabIndex = 10
           Me.Label6.Text = "Lock PLL to:"
           Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           '
           'MAX3882PLL
           '
           Me.MAX3882PLL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.MAX3882PLL.FormattingEnabled = True
           Me.MAX3882PLL.Items.AddRange(New Object() {"Input Data", "Reference Clock", ""})
           Me.MAX3882PLL.Location = New System.Drawing.Point(20, 105)
           Me.MAX3882PLL.Name = "MAX3882PLL"
           Me.MAX3882PLL.Size = New System.Drawing.Size(131, 22)
           Me.MAX3882PLL.TabIndex = 9
           '
           'Label8
           '
           Me.Label8.AutoSize = True
           Me.Label8.Location = New System.Drawing.Point(168, 74)
           Me.Label8.Name = "Label8"
           Me.Label8.Size = New System.Drawing.Size(132, 28)
           Me.Label8.TabIndex = 8
           Me.Label8.Text = "Reference Clock Input " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Frequency:"
           Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           '
           'MAX3882REF
           '
           Me.MAX3882REF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.MAX3882REF.FormattingEnabled = True
           Me.MAX3882REF.Items.AddRange(New Object() {"622.08 MHz", "155.52 MHz"})
           Me.MAX3882REF.Location = New System.Drawing.Point(165, 105)
           Me.MAX3882REF.Name = "MAX3882REF"
           Me.MAX3882REF.Size = New System.Drawing.Size(131, 22)
           Me.MAX3882REF.TabIndex = 7
           '
           'Label9
           '
           Me.Label9.AutoSize = True
           Me.Label9.Location = New System.Drawing.Point(23, 25)
           Me.Label9.Name = "Label9"
           Me.Label9.Size = New System.Drawing.Size(106, 14)
           Me.Label9.TabIndex = 5
           Me.Label9.Text = "Data Input Source:"
           Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           '
           'MAX3882DATA
           '
           Me.MAX3882DATA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.MAX3882DATA.FormattingEnabled = True
           Me.MAX3882DATA.Items.AddRange(New Object() {"Differential SDI Input (2.488Gbps)", "SLBI Input (2.488Gbps) or REFCLK", ""})
           Me.MAX3882DATA.Location = New System.Drawing.Point(18, 42)
           Me.MAX3882DATA.Name = "MAX3882DATA"
           Me.MAX3882DATA.Size = New System.Drawing.Size(216, 22)
           Me.MAX3882DATA.TabIndex = 0
           '
           'GroupBox2
           '
           Me.GroupBox2.Controls.Add(Me.Label5)
           Me.GroupBox2.Controls.Add(Me.MAX3892REF)
           Me.GroupBox2.Controls.Add(Me.Label4)
           Me.GroupBox2.Controls.Add(Me.MAX3892PCLK)
           Me.GroupBox2.Location = New System.Drawing.Point(19, 102)
           Me.GroupBox2.Name = "GroupBox2"
           Me.GroupBox2.Size = New System.Drawing.Size(312, 94)
           Me.GroupBox2.TabIndex = 10
           Me.GroupBox2.TabStop = False
           Me.GroupBox2.Text = "Serializer (MAX3892)"
           '
           'Label5
           '
           Me.Label5.AutoSize = True
           Me.Label5.Location = New System.Drawing.Point(167, 22)
           Me.Label5.Name = "Label5"
           Me.Label5.Size = New System.Drawing.Size(132, 28)
           Me.Label5.TabIndex = 8
           Me.Label5.Text = "Reference Clock Input " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Frequency:"
           Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           '
           'MAX3892REF
           '
           Me.MAX3892REF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.MAX3892REF.FormattingEnabled = True
           Me.MAX3892REF.Items.AddRange(New Object() {"622.08 MHz", "155.52 MHz", "77.76 MHz", "38.88 MHz"})
           Me.MAX3892REF.Location = New System.Drawing.Point(164, 53)
           Me.MAX3892REF.Name = "MAX3892REF"
           Me.MAX3892REF.Size = New System.Drawing.Size(131, 22)
           Me.MAX3892REF.TabIndex = 7
           '
           'Label4
           '
           Me.Label4.AutoSize = True
           Me.Label4.Location = New System.Drawing.Point(27, 22)
           Me.Label4.Name = "Label4"
           Me.Label4.Size = New System.Drawing.Size(112, 28)
           Me.Label4.TabIndex = 5
           Me.Label4.Text = "Parallel Input Clock" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Frequency"
           Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           '
           'MAX3892PCLK
           '
           Me.MAX3892PCLK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.MAX3892PCLK.FormattingEnabled = True
           Me.MAX3892PCLK.Items.AddRange(New Object() {"622.08 MHz", "311.04 MHz", ""})
           Me.MAX3892PCLK.Location = New System.Drawing.Point(16, 53)
           Me.MAX3892PCLK.Name = "MAX3892PCLK"
           Me.MAX3892PCLK.Size = New System.Drawing.Size(131, 22)
           Me.MAX3892PCLK.TabIndex = 0
           '
           'GroupBox1
           '
           Me.GroupBox1.Controls.Add(Me.Label3)
           Me.GroupBox1.Controls.Add(Me.BurstEnable)
           Me.GroupBox1.Location = New System.Drawing.Point(18, 23)
           Me.GroupBox1.Name = "GroupBox1"
           Me.GroupBox1.Size = New System.Drawing.Size(312, 73)
           Me.GroupBox1.TabIndex = 9
           Me.GroupBox1.TabStop = False
           Me.GroupBox1.Text = "BEN Input Source"
           '
           'Label3
           '
           Me.Label3.AutoSize = True
           Me.Label3.Location = New System.Drawing.Point(48, 19)
           Me.Label3.Name = "Label3"
           Me.Label3.Size = New System.Drawing.Size(214, 14)
           Me.Label3.TabIndex = 5
           Me.Label3.Text = "Select Input Source for BEN+/-  output:"
           '
           'BurstEnable
           '
           Me.BurstEnable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.BurstEnable.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.BurstEnable.FormattingEnabled = True
           Me.BurstEnable.Items.AddRange(New Object() {"Differential Burst Enable Input (DBEN, PECL)", "Single-Ended Burst Endable Inpute (SBEN, PECL)", "Force Burst Enable to PECL High Level (Burst Enabled)", "Force Burst Enable to PECL Low Level (Burst Disabled)", "", ""})
           Me.BurstEnable.Location = New System.Drawing.Point(7, 39)
           Me.BurstEnable.Name = "BurstEnable"
           Me.BurstEnable.Size = New System.Drawing.Size(299, 22)
           Me.BurstEnable.TabIndex = 0
           '
           'HFRD22r2
           '
           Me.HFRD22r2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.HFRD22r2.Controls.Add(Me.Frame11)
           Me.HFRD22r2.Controls.Add(Me.Frame9)
           Me.HFRD22r2.Controls.Add(Me.Frame10)
           Me.HFRD22r2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.HFRD22r2.ForeColor = System.Drawing.SystemColors.HotTrack
           Me.HFRD22r2.Location = New System.Drawing.Point(335, 8)
           Me.HFRD22r2.Name = "HFRD22r2"
           Me.HFRD22r2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.HFRD22r2.Size = New System.Drawing.Size(353, 431)
           Me.HFRD22r2.TabIndex = 174
           Me.HFRD22r2.TabStop = False
           Me.HFRD22r2.Text = "HFRD 22-2 Board Configuration"
           Me.HFRD22r2.Visible = False
           '
           'Frame11
           '
           Me.Frame11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Frame11.Controls.Add(Me.Units)
           Me.Frame11.Controls.Add(Me.RxPWR)
           Me.Frame11.Controls.Add(Me.APDV)
           Me.Frame11.Controls.Add(Me.APDC)
           Me.Frame11.Controls.Add(Me.Supply)
           Me.Frame11.Controls.Add(Me.Temp)
           Me.Frame11.Controls.Add(Me.Label37)
           Me.Frame11.Controls.Add(Me.Label38)
           Me.Frame11.Controls.Add(Me.Label39)
           Me.Frame11.Controls.Add(Me.Label40)
           Me.Frame11.Controls.Add(Me.Label41)
           Me.Frame11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Frame11.ForeColor = System.Drawing.SystemColors.MenuHighlight
           Me.Frame11.Location = New System.Drawing.Point(8, 28)
           Me.Frame11.Name = "Frame11"
           Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Frame11.Size = New System.Drawing.Size(337, 114)
           Me.Frame11.TabIndex = 228
           Me.Frame11.TabStop = False
           Me.Frame11.Text = "DS1859 Monitors"
           '
           'Units
           '
           Me.Units.BackColor = System.Drawing.SystemColors.Window
           Me.Units.Cursor = System.Windows.Forms.Cursors.Default
           Me.Units.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.Units.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Units.ForeColor = System.Drawing.SystemColors.WindowText
           Me.Units.FormattingEnabled = True
           Me.Units.Items.AddRange(New Object() {"Hexadecimal Value", "Decimal Value", "Calibrated Values"})
           Me.Units.Location = New System.Drawing.Point(10, 23)
           Me.Units.Name = "Units"
           Me.Units.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Units.Size = New System.Drawing.Size(148, 22)
           Me.Units.TabIndex = 274
           '
           'RxPWR
           '
           Me.RxPWR.AcceptsReturn = True
           Me.RxPWR.BackColor = System.Drawing.SystemColors.Window
           Me.RxPWR.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.RxPWR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.RxPWR.ForeColor = System.Drawing.SystemColors.WindowText
           Me.RxPWR.Location = New System.Drawing.Point(255, 27)
           Me.RxPWR.MaxLength = 0
           Me.RxPWR.Name = "RxPWR"
           Me.RxPWR.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.RxPWR.Size = New System.Drawing.Size(73, 20)
           Me.RxPWR.TabIndex = 233
           Me.RxPWR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'APDV
           '
           Me.APDV.AcceptsReturn = True
           Me.APDV.BackColor = System.Drawing.SystemColors.Window
           Me.APDV.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.APDV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.APDV.ForeColor = System.Drawing.SystemColors.WindowText
           Me.APDV.Location = New System.Drawing.Point(255, 51)
           Me.APDV.MaxLength = 0
           Me.APDV.Name = "APDV"
           Me.APDV.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.APDV.Size = New System.Drawing.Size(73, 20)
           Me.APDV.TabIndex = 232
           Me.APDV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'APDC
           '
           Me.APDC.AcceptsReturn = True
           Me.APDC.BackColor = System.Drawing.SystemColors.Window
           Me.APDC.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.APDC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.APDC.ForeColor = System.Drawing.SystemColors.WindowText
           Me.APDC.Location = New System.Drawing.Point(255, 74)
           Me.APDC.MaxLength = 0
           Me.APDC.Name = "APDC"
           Me.APDC.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.APDC.Size = New System.Drawing.Size(73, 20)
           Me.APDC.TabIndex = 231
           Me.APDC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Supply
           '
           Me.Supply.AcceptsReturn = True
           Me.Supply.BackColor = System.Drawing.SystemColors.Window
           Me.Supply.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.Supply.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Supply.ForeColor = System.Drawing.SystemColors.WindowText
           Me.Supply.Location = New System.Drawing.Point(85, 74)
           Me.Supply.MaxLength = 0
           Me.Supply.Name = "Supply"
           Me.Supply.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Supply.Size = New System.Drawing.Size(73, 20)
           Me.Supply.TabIndex = 230
           Me.Supply.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Temp
           '
           Me.Temp.AcceptsReturn = True
           Me.Temp.BackColor = System.Drawing.SystemColors.Window
           Me.Temp.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.Temp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Temp.ForeColor = System.Drawing.SystemColors.WindowText
           Me.Temp.Location = New System.Drawing.Point(85, 51)
           Me.Temp.MaxLength = 0
           Me.Temp.Name = "Temp"
           Me.Temp.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Temp.Size = New System.Drawing.Size(73, 20)
           Me.Temp.TabIndex = 229
           Me.Temp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label37
           '
           Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label37.Location = New System.Drawing.Point(173, 30)
           Me.Label37.Name = "Label37"
           Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label37.Size = New System.Drawing.Size(81, 17)
           Me.Label37.TabIndex = 238
           Me.Label37.Text = "Video AGC Set"
           Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
           '
           'Label38
           '
           Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label38.Location = New System.Drawing.Point(180, 53)
           Me.Label38.Name = "Label38"
           Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label38.Size = New System.Drawing.Size(73, 17)
           Me.Label38.TabIndex = 237
           Me.Label38.Text = "APD Voltage"
           Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
           '
           'Label39
           '
           Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label39.Location = New System.Drawing.Point(180, 76)
           Me.Label39.Name = "Label39"
           Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label39.Size = New System.Drawing.Size(73, 17)
           Me.Label39.TabIndex = 236
           Me.Label39.Text = "APD Current"
           Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
           '
           'Label40
           '
           Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label40.Location = New System.Drawing.Point(3, 75)
           Me.Label40.Name = "Label40"
           Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label40.Size = New System.Drawing.Size(81, 25)
           Me.Label40.TabIndex = 235
           Me.Label40.Text = " Supply Voltage"
           Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
           '
           'Label41
           '
           Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label41.Location = New System.Drawing.Point(10, 53)
           Me.Label41.Name = "Label41"
           Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label41.Size = New System.Drawing.Size(73, 17)
           Me.Label41.TabIndex = 234
           Me.Label41.Text = "Temperature"
           Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
           '
           'Frame9
           '
           Me.Frame9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Frame9.Controls.Add(Me.Resistance)
           Me.Frame9.Controls.Add(Me.Command8)
           Me.Frame9.Controls.Add(Me.VidR)
           Me.Frame9.Controls.Add(Me.Command7)
           Me.Frame9.Controls.Add(Me.APCR)
           Me.Frame9.Controls.Add(Me.Command6)
           Me.Frame9.Controls.Add(Me.APDR)
           Me.Frame9.Controls.Add(Me.Command5)
           Me.Frame9.Controls.Add(Me.ModR)
           Me.Frame9.Controls.Add(Me.Label51)
           Me.Frame9.Controls.Add(Me.Label50)
           Me.Frame9.Controls.Add(Me.Label49)
           Me.Frame9.Controls.Add(Me.Label44)
           Me.Frame9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Frame9.ForeColor = System.Drawing.SystemColors.MenuHighlight
           Me.Frame9.Location = New System.Drawing.Point(10, 151)
           Me.Frame9.Name = "Frame9"
           Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Frame9.Size = New System.Drawing.Size(337, 145)
           Me.Frame9.TabIndex = 225
           Me.Frame9.TabStop = False
           Me.Frame9.Text = "DS1859 and DS3902 Resistor Settings"
           '
           'Resistance
           '
           Me.Resistance.BackColor = System.Drawing.SystemColors.Window
           Me.Resistance.Cursor = System.Windows.Forms.Cursors.Default
           Me.Resistance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.Resistance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Resistance.ForeColor = System.Drawing.SystemColors.WindowText
           Me.Resistance.FormattingEnabled = True
           Me.Resistance.Items.AddRange(New Object() {"Resistor Settings (in Hex)", "Resistor Settings (in Decimal)", "Calculated Resistance (kOhms)", "Total Pin Resistance (kOhms)"})
           Me.Resistance.Location = New System.Drawing.Point(14, 25)
           Me.Resistance.Name = "Resistance"
           Me.Resistance.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Resistance.Size = New System.Drawing.Size(217, 22)
           Me.Resistance.TabIndex = 288
           '
           'Command8
           '
           Me.Command8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
           Me.Command8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Command8.Location = New System.Drawing.Point(257, 105)
           Me.Command8.Name = "Command8"
           Me.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Command8.Size = New System.Drawing.Size(72, 20)
           Me.Command8.TabIndex = 266
           Me.Command8.Text = "Set Value"
           Me.Command8.UseVisualStyleBackColor = False
           '
           'VidR
           '
           Me.VidR.AcceptsReturn = True
           Me.VidR.BackColor = System.Drawing.SystemColors.Window
           Me.VidR.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.VidR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.VidR.ForeColor = System.Drawing.SystemColors.WindowText
           Me.VidR.Location = New System.Drawing.Point(255, 82)
           Me.VidR.MaxLength = 0
           Me.VidR.Name = "VidR"
           Me.VidR.ReadOnly = True
           Me.VidR.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.VidR.Size = New System.Drawing.Size(74, 20)
           Me.VidR.TabIndex = 264
           Me.VidR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Command7
           '
           Me.Command7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
           Me.Command7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Command7.Location = New System.Drawing.Point(175, 105)
           Me.Command7.Name = "Command7"
           Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Command7.Size = New System.Drawing.Size(73, 20)
           Me.Command7.TabIndex = 263
           Me.Command7.Text = "Set Value"
           Me.Command7.UseVisualStyleBackColor = False
           '
           'APCR
           '
           Me.APCR.AcceptsReturn = True
           Me.APCR.BackColor = System.Drawing.SystemColors.Window
           Me.APCR.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.APCR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.APCR.ForeColor = System.Drawing.SystemColors.WindowText
           Me.APCR.Location = New System.Drawing.Point(175, 82)
           Me.APCR.MaxLength = 0
           Me.APCR.Name = "APCR"
           Me.APCR.ReadOnly = True
           Me.APCR.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.APCR.Size = New System.Drawing.Size(74, 20)
           Me.APCR.TabIndex = 261
           Me.APCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Command6
           '
           Me.Command6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
           Me.Command6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Command6.Location = New System.Drawing.Point(95, 105)
           Me.Command6.Name = "Command6"
           Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Command6.Size = New System.Drawing.Size(74, 20)
           Me.Command6.TabIndex = 260
           Me.Command6.Text = "Set Values"
           Me.Command6.UseVisualStyleBackColor = False
           '
           'APDR
           '
           Me.APDR.AcceptsReturn = True
           Me.APDR.BackColor = System.Drawing.SystemColors.Window
           Me.APDR.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.APDR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.APDR.ForeColor = System.Drawing.SystemColors.WindowText
           Me.APDR.Location = New System.Drawing.Point(17, 82)
           Me.APDR.MaxLength = 0
           Me.APDR.Name = "APDR"
           Me.APDR.ReadOnly = True
           Me.APDR.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.APDR.Size = New System.Drawing.Size(74, 20)
           Me.APDR.TabIndex = 258
           Me.APDR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Command5
           '
           Me.Command5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
           Me.Command5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Command5.Location = New System.Drawing.Point(17, 105)
           Me.Command5.Name = "Command5"
           Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Command5.Size = New System.Drawing.Size(74, 20)
           Me.Command5.TabIndex = 256
           Me.Command5.Text = "Set Values"
           Me.Command5.UseVisualStyleBackColor = False
           '
           'ModR
           '
           Me.ModR.AcceptsReturn = True
           Me.ModR.BackColor = System.Drawing.SystemColors.Window
           Me.ModR.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.ModR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.ModR.ForeColor = System.Drawing.SystemColors.WindowText
           Me.ModR.Location = New System.Drawing.Point(97, 82)
           Me.ModR.MaxLength = 0
           Me.ModR.Name = "ModR"
           Me.ModR.ReadOnly = True
           Me.ModR.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.ModR.Size = New System.Drawing.Size(72, 20)
           Me.ModR.TabIndex = 226
           Me.ModR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label51
           '
           Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label51.Location = New System.Drawing.Point(266, 51)
           Me.Label51.Name = "Label51"
           Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label51.Size = New System.Drawing.Size(57, 33)
           Me.Label51.TabIndex = 265
           Me.Label51.Text = "Video Gain Cal"
           Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label50
           '
           Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label50.Location = New System.Drawing.Point(179, 51)
           Me.Label50.Name = "Label50"
           Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label50.Size = New System.Drawing.Size(65, 25)
           Me.Label50.TabIndex = 262
           Me.Label50.Text = "APC Set " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Current"
           Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label49
           '
           Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label49.Location = New System.Drawing.Point(30, 51)
           Me.Label49.Name = "Label49"
           Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label49.Size = New System.Drawing.Size(50, 25)
           Me.Label49.TabIndex = 259
           Me.Label49.Text = "APD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voltage"
           Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label44
           '
           Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label44.Location = New System.Drawing.Point(103, 51)
           Me.Label44.Name = "Label44"
           Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label44.Size = New System.Drawing.Size(65, 33)
           Me.Label44.TabIndex = 227
           Me.Label44.Text = "Modulation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Current"
           Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Frame10
           '
           Me.Frame10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Frame10.Controls.Add(Me.ByteData)
           Me.Frame10.Controls.Add(Me.ByteAdd)
           Me.Frame10.Controls.Add(Me.cmdRdByte)
           Me.Frame10.Controls.Add(Me.cmdWrByte)
           Me.Frame10.Controls.Add(Me.AddSpace)
           Me.Frame10.Controls.Add(Me.MemCom)
           Me.Frame10.Controls.Add(Me.Label54)
           Me.Frame10.Controls.Add(Me.Label45)
           Me.Frame10.Controls.Add(Me.Label52)
           Me.Frame10.Controls.Add(Me.Label53)
           Me.Frame10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Frame10.ForeColor = System.Drawing.SystemColors.MenuHighlight
           Me.Frame10.Location = New System.Drawing.Point(10, 304)
           Me.Frame10.Name = "Frame10"
           Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Frame10.Size = New System.Drawing.Size(337, 119)
           Me.Frame10.TabIndex = 275
           Me.Frame10.TabStop = False
           Me.Frame10.Text = "Read / Write DS1859  Memory (All values in HEX)"
           '
           'ByteData
           '
           Me.ByteData.AcceptsReturn = True
           Me.ByteData.BackColor = System.Drawing.SystemColors.Window
           Me.ByteData.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
           Me.ByteData.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.ByteData.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.ByteData.ForeColor = System.Drawing.SystemColors.WindowText
           Me.ByteData.Location = New System.Drawing.Point(192, 66)
           Me.ByteData.MaxLength = 2
           Me.ByteData.Name = "ByteData"
           Me.ByteData.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.ByteData.Size = New System.Drawing.Size(41, 26)
           Me.ByteData.TabIndex = 287
           Me.ByteData.Text = "00"
           Me.ByteData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'ByteAdd
           '
           Me.ByteAdd.AcceptsReturn = True
           Me.ByteAdd.BackColor = System.Drawing.SystemColors.Window
           Me.ByteAdd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
           Me.ByteAdd.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.ByteAdd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.ByteAdd.ForeColor = System.Drawing.SystemColors.WindowText
           Me.ByteAdd.Location = New System.Drawing.Point(144, 66)
           Me.ByteAdd.MaxLength = 2
           Me.ByteAdd.Name = "ByteAdd"
           Me.ByteAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.ByteAdd.Size = New System.Drawing.Size(41, 26)
           Me.ByteAdd.TabIndex = 286
           Me.ByteAdd.Text = "00"
           Me.ByteAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'cmdRdByte
           '
           Me.cmdRdByte.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.cmdRdByte.Cursor = System.Windows.Forms.Cursors.Default
           Me.cmdRdByte.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.cmdRdByte.ForeColor = System.Drawing.SystemColors.ControlText
           Me.cmdRdByte.Location = New System.Drawing.Point(248, 58)
           Me.cmdRdByte.Name = "cmdRdByte"
           Me.cmdRdByte.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.cmdRdByte.Size = New System.Drawing.Size(73, 20)
           Me.cmdRdByte.TabIndex = 279
           Me.cmdRdByte.Text = "Read 1 Byte"
           Me.cmdRdByte.UseVisualStyleBackColor = False
           '
           'cmdWrByte
           '
           Me.cmdWrByte.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.cmdWrByte.Cursor = System.Windows.Forms.Cursors.Default
           Me.cmdWrByte.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.cmdWrByte.ForeColor = System.Drawing.SystemColors.ControlText
           Me.cmdWrByte.Location = New System.Drawing.Point(248, 80)
           Me.cmdWrByte.Name = "cmdWrByte"
           Me.cmdWrByte.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.cmdWrByte.Size = New System.Drawing.Size(73, 20)
           Me.cmdWrByte.TabIndex = 278
           Me.cmdWrByte.Text = "Write 1 Byte"
           Me.cmdWrByte.UseVisualStyleBackColor = False
           '
           'AddSpace
           '
           Me.AddSpace.AcceptsReturn = True
           Me.AddSpace.BackColor = System.Drawing.SystemColors.Window
           Me.AddSpace.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.AddSpace.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.AddSpace.ForeColor = System.Drawing.SystemColors.WindowText
           Me.AddSpace.Location = New System.Drawing.Point(16, 66)
           Me.AddSpace.MaxLength = 0
           Me.AddSpace.Name = "AddSpace"
           Me.AddSpace.ReadOnly = True
           Me.AddSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.AddSpace.Size = New System.Drawing.Size(113, 26)
           Me.AddSpace.TabIndex = 277
           Me.AddSpace.Text = "Text1"
           '
           'MemCom
           '
           Me.MemCom.BackColor = System.Drawing.SystemColors.Window
           Me.MemCom.Cursor = System.Windows.Forms.Cursors.Default
           Me.MemCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.MemCom.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.MemCom.ForeColor = System.Drawing.SystemColors.WindowText
           Me.MemCom.FormattingEnabled = True
           Me.MemCom.ItemHeight = 14
           Me.MemCom.Items.AddRange(New Object() {"Main Device (Table 00)", "Configuration (Table 01)", "APD Voltage Look Up (Table 02)", "Modulation Look Up (Table 03)"})
           Me.MemCom.Location = New System.Drawing.Point(104, 26)
           Me.MemCom.Name = "MemCom"
           Me.MemCom.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.MemCom.Size = New System.Drawing.Size(217, 22)
           Me.MemCom.TabIndex = 276
           '
           'Label54
           '
           Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label54.Location = New System.Drawing.Point(62, 29)
           Me.Label54.Name = "Label54"
           Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label54.Size = New System.Drawing.Size(43, 16)
           Me.Label54.TabIndex = 285
           Me.Label54.Text = "Table Select:"
           '
           'Label45
           '
           Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label45.Location = New System.Drawing.Point(16, 53)
           Me.Label45.Name = "Label45"
           Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label45.Size = New System.Drawing.Size(113, 17)
           Me.Label45.TabIndex = 284
           Me.Label45.Text = "Address Range:"
           '
           'Label52
           '
           Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label52.Location = New System.Drawing.Point(139, 52)
           Me.Label52.Name = "Label52"
           Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label52.Size = New System.Drawing.Size(50, 20)
           Me.Label52.TabIndex = 283
           Me.Label52.Text = "Address"
           Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label53
           '
           Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label53.Location = New System.Drawing.Point(191, 52)
           Me.Label53.Name = "Label53"
           Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label53.Size = New System.Drawing.Size(41, 17)
           Me.Label53.TabIndex = 282
           Me.Label53.Text = "Data"
           Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'HFRD22r1
           '
           Me.HFRD22r1.Controls.Add(Me.uCProg)
           Me.HFRD22r1.Controls.Add(Me.GroupBox19)
           Me.HFRD22r1.Controls.Add(Me.GroupBox20)
           Me.HFRD22r1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.HFRD22r1.ForeColor = System.Drawing.Color.Black
           Me.HFRD22r1.Location = New System.Drawing.Point(335, 8)
           Me.HFRD22r1.Name = "HFRD22r1"
           Me.HFRD22r1.Size = New System.Drawing.Size(353, 431)
           Me.HFRD22r1.TabIndex = 177
           Me.HFRD22r1.TabStop = False
           Me.HFRD22r1.Text = "HFRD 22-1 Board Configuration"
           Me.HFRD22r1.Visible = False
           '
           'uCProg
           '
           Me.uCProg.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.uCProg.Cursor = System.Windows.Forms.Cursors.Default
           Me.uCProg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.uCProg.ForeColor = System.Drawing.SystemColors.ControlText
           Me.uCProg.Location = New System.Drawing.Point(19, 39)
           Me.uCProg.Name = "uCProg"
           Me.uCProg.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.uCProg.Size = New System.Drawing.Size(74, 20)
           Me.uCProg.TabIndex = 280
           Me.uCProg.Text = "Program"
           Me.uCProg.UseVisualStyleBackColor = False
           '
           'GroupBox19
           '
           Me.GroupBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.GroupBox19.Controls.Add(Me.Label15)
           Me.GroupBox19.Controls.Add(Me.Label46)
           Me.GroupBox19.Controls.Add(Me.Label47)
           Me.GroupBox19.Controls.Add(Me.TextBox1)
           Me.GroupBox19.Controls.Add(Me.TextBox2)
           Me.GroupBox19.Controls.Add(Me.NumericUpDown1)
           Me.GroupBox19.Controls.Add(Me.TextBox3)
           Me.GroupBox19.Controls.Add(Me.Label48)
           Me.GroupBox19.Controls.Add(Me.Label55)
           Me.GroupBox19.Enabled = False
           Me.GroupBox19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.GroupBox19.ForeColor = System.Drawing.SystemColors.Desktop
           Me.GroupBox19.Location = New System.Drawing.Point(185, 151)
           Me.GroupBox19.Name = "GroupBox19"
           Me.GroupBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.GroupBox19.Size = New System.Drawing.Size(160, 117)
           Me.GroupBox19.TabIndex = 279
           Me.GroupBox19.TabStop = False
           Me.GroupBox19.Text = "APD Voltage Settings"
           '
           'Label15
           '
           Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label15.Location = New System.Drawing.Point(87, 94)
           Me.Label15.Name = "Label15"
           Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label15.Size = New System.Drawing.Size(65, 18)
           Me.Label15.TabIndex = 306
           Me.Label15.Text = "@ +85degC"
           Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label46
           '
           Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label46.Location = New System.Drawing.Point(86, 75)
           Me.Label46.Name = "Label46"
           Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label46.Size = New System.Drawing.Size(66, 18)
           Me.Label46.TabIndex = 305
           Me.Label46.Text = "@ +25degC"
           Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label47
           '
           Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label47.Location = New System.Drawing.Point(82, 56)
           Me.Label47.Name = "Label47"
           Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label47.Size = New System.Drawing.Size(75, 18)
           Me.Label47.TabIndex = 304
           Me.Label47.Text = "@ -40degC"
           Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'TextBox1
           '
           Me.TextBox1.AcceptsReturn = True
           Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
           Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.TextBox1.Enabled = False
           Me.TextBox1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
           Me.TextBox1.Location = New System.Drawing.Point(21, 93)
           Me.TextBox1.MaxLength = 0
           Me.TextBox1.Name = "TextBox1"
           Me.TextBox1.ReadOnly = True
           Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.TextBox1.Size = New System.Drawing.Size(58, 20)
           Me.TextBox1.TabIndex = 303
           Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'TextBox2
           '
           Me.TextBox2.AcceptsReturn = True
           Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
           Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.TextBox2.Enabled = False
           Me.TextBox2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
           Me.TextBox2.Location = New System.Drawing.Point(21, 74)
           Me.TextBox2.MaxLength = 0
           Me.TextBox2.Name = "TextBox2"
           Me.TextBox2.ReadOnly = True
           Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.TextBox2.Size = New System.Drawing.Size(58, 20)
           Me.TextBox2.TabIndex = 302
           Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'NumericUpDown1
           '
           Me.NumericUpDown1.DecimalPlaces = 4
           Me.NumericUpDown1.Enabled = False
           Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.NumericUpDown1.Increment = New Decimal(New Integer() {569806687, 114, 0, 917504})
           Me.NumericUpDown1.Location = New System.Drawing.Point(93, 17)
           Me.NumericUpDown1.Maximum = New Decimal(New Integer() {125, 0, 0, 131072})
           Me.NumericUpDown1.Name = "NumericUpDown1"
           Me.NumericUpDown1.ReadOnly = True
           Me.NumericUpDown1.Size = New System.Drawing.Size(63, 20)
           Me.NumericUpDown1.TabIndex = 301
           Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'TextBox3
           '
           Me.TextBox3.AcceptsReturn = True
           Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
           Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.TextBox3.Enabled = False
           Me.TextBox3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
           Me.TextBox3.Location = New System.Drawing.Point(21, 55)
           Me.TextBox3.MaxLength = 0
           Me.TextBox3.Name = "TextBox3"
           Me.TextBox3.ReadOnly = True
           Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.TextBox3.Size = New System.Drawing.Size(58, 20)
           Me.TextBox3.TabIndex = 226
           Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label48
           '
           Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label48.Location = New System.Drawing.Point(2, 19)
           Me.Label48.Name = "Label48"
           Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label48.Size = New System.Drawing.Size(93, 25)
           Me.Label48.TabIndex = 259
           Me.Label48.Text = "APD DAC Setting:"
           Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label55
           '
           Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label55.Location = New System.Drawing.Point(4, 41)
           Me.Label55.Name = "Label55"
           Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label55.Size = New System.Drawing.Size(153, 18)
           Me.Label55.TabIndex = 227
           Me.Label55.Text = "Approximate APD Bias Voltage:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
           Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'GroupBox20
           '
           Me.GroupBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.GroupBox20.Controls.Add(Me.ComboBox3)
           Me.GroupBox20.Controls.Add(Me.Button1)
           Me.GroupBox20.Controls.Add(Me.TextBox4)
           Me.GroupBox20.Controls.Add(Me.Button2)
           Me.GroupBox20.Controls.Add(Me.TextBox5)
           Me.GroupBox20.Controls.Add(Me.Label74)
           Me.GroupBox20.Controls.Add(Me.Label75)
           Me.GroupBox20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.GroupBox20.ForeColor = System.Drawing.SystemColors.Desktop
           Me.GroupBox20.Location = New System.Drawing.Point(10, 151)
           Me.GroupBox20.Name = "GroupBox20"
           Me.GroupBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.GroupBox20.Size = New System.Drawing.Size(171, 117)
           Me.GroupBox20.TabIndex = 278
           Me.GroupBox20.TabStop = False
           Me.GroupBox20.Text = "Laser Driver Settings"
           '
           'ComboBox3
           '
           Me.ComboBox3.BackColor = System.Drawing.SystemColors.Window
           Me.ComboBox3.Cursor = System.Windows.Forms.Cursors.Default
           Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.ComboBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.ComboBox3.ForeColor = System.Drawing.SystemColors.WindowText
           Me.ComboBox3.FormattingEnabled = True
           Me.ComboBox3.Items.AddRange(New Object() {"APC Settings (in Hex)", "APC Settings (in Decimal)"})
           Me.ComboBox3.Location = New System.Drawing.Point(5, 18)
           Me.ComboBox3.Name = "ComboBox3"
           Me.ComboBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.ComboBox3.Size = New System.Drawing.Size(160, 22)
           Me.ComboBox3.TabIndex = 288
           '
           'Button1
           '
           Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
           Me.Button1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Button1.Location = New System.Drawing.Point(87, 94)
           Me.Button1.Name = "Button1"
           Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Button1.Size = New System.Drawing.Size(74, 20)
           Me.Button1.TabIndex = 260
           Me.Button1.Text = "Set Values"
           Me.Button1.UseVisualStyleBackColor = False
           '
           'TextBox4
           '
           Me.TextBox4.AcceptsReturn = True
           Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
           Me.TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.TextBox4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
           Me.TextBox4.Location = New System.Drawing.Point(9, 71)
           Me.TextBox4.MaxLength = 0
           Me.TextBox4.Name = "TextBox4"
           Me.TextBox4.ReadOnly = True
           Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.TextBox4.Size = New System.Drawing.Size(74, 20)
           Me.TextBox4.TabIndex = 258
           Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Button2
           '
           Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
           Me.Button2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Button2.Location = New System.Drawing.Point(9, 94)
           Me.Button2.Name = "Button2"
           Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Button2.Size = New System.Drawing.Size(74, 20)
           Me.Button2.TabIndex = 256
           Me.Button2.Text = "Set Values"
           Me.Button2.UseVisualStyleBackColor = False
           '
           'TextBox5
           '
           Me.TextBox5.AcceptsReturn = True
           Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
           Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
           Me.TextBox5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
           Me.TextBox5.Location = New System.Drawing.Point(89, 71)
           Me.TextBox5.MaxLength = 0
           Me.TextBox5.Name = "TextBox5"
           Me.TextBox5.ReadOnly = True
           Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.TextBox5.Size = New System.Drawing.Size(72, 20)
           Me.TextBox5.TabIndex = 226
           Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'Label74
           '
           Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label74.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label74.Location = New System.Drawing.Point(18, 43)
           Me.Label74.Name = "Label74"
           Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label74.Size = New System.Drawing.Size(61, 25)
           Me.Label74.TabIndex = 259
           Me.Label74.Text = "APC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control"
           Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Label75
           '
           Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
           Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
           Me.Label75.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Label75.Location = New System.Drawing.Point(95, 43)
           Me.Label75.Name = "Label75"
           Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Label75.Size = New System.Drawing.Size(65, 33)
           Me.Label75.TabIndex = 227
           Me.Label75.Text = "Modulation Control"
           Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'Picture1
           '
           Me.Picture1.BackColor = System.Drawing.SystemColors.Highlight
           Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
           Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
           Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
           Me.Picture1.Location = New System.Drawing.Point(24, 1)
           Me.Picture1.Name = "Picture1"
           Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.Picture1.Size = New System.Drawing.Size(273, 65)
           Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
           Me.Picture1.TabIndex = 167
           Me.Picture1.TabStop = False
           '
           'UpdateT
           '
           Me.UpdateT.Interval = 250
           '
           'Timer1
           '
           Me.Timer1.Interval = 500
           '
           'frmMain
           '
           Me.AutoSize = True
           Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
           Me.BackColor = System.Drawing.SystemColors.Highlight
           Me.ClientSize = New System.Drawing.Size(703, 522)
           Me.Controls.Add(Me._Picture2_1)
           Me.Controls.Add(Me.Picture1)
           Me.Controls.Add(Me.chkUseControlTransfersOnly)
           Me.Controls.Add(Me.Frame1)
           Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
           Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
           Me.Location = New System.Drawing.Point(21, 28)
           Me.Name = "frmMain"
           Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
           Me.Text = "MOGPON Evaluation Software"
           CType(Me._Picture2_1, System.ComponentModel.ISupportInitialize).EndInit()
           Me.Frame1.ResumeLayout(False)
           Me.Frame6.ResumeLayout(False)
           CType(Me.USBOK, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me._Picture6_4, System.ComponentModel.ISupportInitialize).EndInit()
           Me.Frame5.ResumeLayout(False)
           Me.GroupBox9.ResumeLayout(False)
           Me.GroupBox13.ResumeLayout(False)
           Me.GroupBox13.PerformLayout()
           Me.GroupBox12.ResumeLayout(False)
           Me.GroupBox12.PerformLayout()
           CType(Me.ADJ3V, System.ComponentModel.ISupportInitialize).EndInit()
           Me.GroupBox11.ResumeLayout(False)
           Me.GroupBox11.PerformLayout()
           CType(Me.ADJEX, System.ComponentModel.ISupportInitialize).EndInit()
           Me.GroupBox10.ResumeLayout(False)
           Me.GroupBox10.PerformLayout()
           CType(Me.ADJPIN, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.TXFAIL, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.APDCL, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.RXLOS, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me._Picture6_2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me._Picture6_1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me._Picture6_0, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.MPOK, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me._Picture6_3, System.ComponentModel.ISupportInitialize).EndInit()
           Me.Panel1.ResumeLayout(False)
           CType(Me.PDLOL, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.PFERR, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.PSLOL, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.EPOK, System.ComponentModel.ISupportInitialize).EndInit()
           Me.HFRD22r3.ResumeLayout(False)
           Me.GroupBox14.ResumeLayout(False)
           Me.GroupBox14.PerformLayout()
           Me.GroupBox8.ResumeLayout(False)
           Me.GroupBox8.PerformLayout()
           CType(Me.DACVoltage, System.ComponentModel.ISupportInitialize).EndInit()
           Me.GroupBox7.ResumeLayout(False)
           Me.GroupBox7.PerformLayout()
           Me.GroupBox6.ResumeLayout(False)
           Me.GroupBox6.PerformLayout()
           Me.GroupBox16.ResumeLayout(False)
           Me.GroupBox16.PerformLayout()
           Me.GroupBox15.ResumeLayout(False)
           Me.GroupBox15.PerformLayout()
           Me.GroupBox5.ResumeLayout(False)
           Me.GroupBox5.PerformLayout()
           Me.HFRD22r8.ResumeLayout(False)
           Me.GroupBox3.ResumeLayout(False)
           Me.GroupBox3.PerformLayout()
           Me.GroupBox2.ResumeLayout(False)
           Me.GroupBox2.PerformLayout()
           Me.GroupBox1.ResumeLayout(False)
           Me.GroupBox1.PerformLayout()
           Me.HFRD22r2.ResumeLayout(False)
           Me.Frame11.ResumeLayout(False)
           Me.Frame11.PerformLayout()
           Me.Frame9.ResumeLayout(False)
           Me.Frame9.PerformLayout()
           Me.Frame10.ResumeLayout(False)
           Me.Frame10.PerformLayout()
           Me.HFRD22r1.ResumeLayout(False)
           Me.GroupBox19.ResumeLayout(False)
           Me.GroupBox19.PerformLayout()
           CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
           Me.GroupBox20.ResumeLayout(False)
           Me.GroupBox20.PerformLayout()
           CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
           Me.ResumeLayout(False)

       End Sub
#End Region
End Class
