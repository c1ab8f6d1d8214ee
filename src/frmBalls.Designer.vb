<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBalls
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents cmdBall As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Public WithEvents mnuApply As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuL1 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuHepsi As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuHicbiri As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuL2 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuSecim As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuYukle As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuKayitla As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuDosya As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuFunctionKeys As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuNasil As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuYardim As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBalls))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.Command4 = New System.Windows.Forms.Button
Me.Command3 = New System.Windows.Forms.Button
Me.Command2 = New System.Windows.Forms.Button
Me.Command1 = New System.Windows.Forms.Button
Me.cmdBall = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
Me.MainMenu1 = New System.Windows.Forms.MenuStrip
Me.mnuSecim = New System.Windows.Forms.ToolStripMenuItem
Me.mnuApply = New System.Windows.Forms.ToolStripMenuItem
Me.mnuL1 = New System.Windows.Forms.ToolStripSeparator
Me.mnuHepsi = New System.Windows.Forms.ToolStripMenuItem
Me.mnuHicbiri = New System.Windows.Forms.ToolStripMenuItem
Me.mnuL2 = New System.Windows.Forms.ToolStripSeparator
Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem
Me.mnuDosya = New System.Windows.Forms.ToolStripMenuItem
Me.mnuYukle = New System.Windows.Forms.ToolStripMenuItem
Me.mnuKayitla = New System.Windows.Forms.ToolStripMenuItem
Me.mnuYardim = New System.Windows.Forms.ToolStripMenuItem
Me.mnuFunctionKeys = New System.Windows.Forms.ToolStripMenuItem
Me.mnuNasil = New System.Windows.Forms.ToolStripMenuItem
Me.Label9 = New System.Windows.Forms.Label
Me.Label8 = New System.Windows.Forms.Label
Me.Label7 = New System.Windows.Forms.Label
Me.Label6 = New System.Windows.Forms.Label
Me.Label5 = New System.Windows.Forms.Label
Me.Label4 = New System.Windows.Forms.Label
Me.Label3 = New System.Windows.Forms.Label
Me.Label2 = New System.Windows.Forms.Label
Me.Label1 = New System.Windows.Forms.Label
Me.Label0 = New System.Windows.Forms.Label
Me.Label19 = New System.Windows.Forms.Label
Me.Label18 = New System.Windows.Forms.Label
Me.Label17 = New System.Windows.Forms.Label
Me.Label16 = New System.Windows.Forms.Label
Me.Label15 = New System.Windows.Forms.Label
Me.Label14 = New System.Windows.Forms.Label
Me.Label13 = New System.Windows.Forms.Label
Me.Label12 = New System.Windows.Forms.Label
Me.Label11 = New System.Windows.Forms.Label
Me.Label10 = New System.Windows.Forms.Label
Me.Label29 = New System.Windows.Forms.Label
Me.Label28 = New System.Windows.Forms.Label
Me.Label27 = New System.Windows.Forms.Label
Me.Label26 = New System.Windows.Forms.Label
Me.Label25 = New System.Windows.Forms.Label
Me.Label24 = New System.Windows.Forms.Label
Me.Label23 = New System.Windows.Forms.Label
Me.Label22 = New System.Windows.Forms.Label
Me.Label21 = New System.Windows.Forms.Label
Me.Label20 = New System.Windows.Forms.Label
Me.Label39 = New System.Windows.Forms.Label
Me.Label38 = New System.Windows.Forms.Label
Me.Label37 = New System.Windows.Forms.Label
Me.Label36 = New System.Windows.Forms.Label
Me.Label35 = New System.Windows.Forms.Label
Me.Label34 = New System.Windows.Forms.Label
Me.Label33 = New System.Windows.Forms.Label
Me.Label32 = New System.Windows.Forms.Label
Me.Label31 = New System.Windows.Forms.Label
Me.Label30 = New System.Windows.Forms.Label
Me.Label44 = New System.Windows.Forms.Label
Me.Label43 = New System.Windows.Forms.Label
Me.Label42 = New System.Windows.Forms.Label
Me.Label41 = New System.Windows.Forms.Label
Me.Label40 = New System.Windows.Forms.Label
Me.Label50 = New System.Windows.Forms.Label
Me.Label51 = New System.Windows.Forms.Label
Me.Panel1 = New System.Windows.Forms.Panel
Me.Label49 = New System.Windows.Forms.Label
Me.Label48 = New System.Windows.Forms.Label
Me.Label47 = New System.Windows.Forms.Label
Me.Label46 = New System.Windows.Forms.Label
Me.Label45 = New System.Windows.Forms.Label
CType(Me.cmdBall, System.ComponentModel.ISupportInitialize).BeginInit()
Me.MainMenu1.SuspendLayout()
Me.SuspendLayout()
'
'Command4
'
Me.Command4.BackColor = System.Drawing.SystemColors.Control
Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Command4.Location = New System.Drawing.Point(148, 187)
Me.Command4.Name = "Command4"
Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Command4.Size = New System.Drawing.Size(60, 25)
Me.Command4.TabIndex = 2
Me.Command4.Text = "Save"
Me.ToolTip1.SetToolTip(Me.Command4, "Save into data file")
Me.Command4.UseVisualStyleBackColor = False
'
'Command3
'
Me.Command3.BackColor = System.Drawing.SystemColors.Control
Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Command3.Location = New System.Drawing.Point(78, 187)
Me.Command3.Name = "Command3"
Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Command3.Size = New System.Drawing.Size(60, 25)
Me.Command3.TabIndex = 1
Me.Command3.Text = "Load"
Me.ToolTip1.SetToolTip(Me.Command3, "Load from data file")
Me.Command3.UseVisualStyleBackColor = False
'
'Command2
'
Me.Command2.BackColor = System.Drawing.SystemColors.Control
Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Command2.Location = New System.Drawing.Point(218, 187)
Me.Command2.Name = "Command2"
Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Command2.Size = New System.Drawing.Size(60, 25)
Me.Command2.TabIndex = 3
Me.Command2.Text = "Close"
Me.ToolTip1.SetToolTip(Me.Command2, "Exit")
Me.Command2.UseVisualStyleBackColor = False
'
'Command1
'
Me.Command1.BackColor = System.Drawing.SystemColors.Control
Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Command1.Location = New System.Drawing.Point(8, 187)
Me.Command1.Name = "Command1"
Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Command1.Size = New System.Drawing.Size(60, 25)
Me.Command1.TabIndex = 0
Me.Command1.Text = "Apply"
Me.ToolTip1.SetToolTip(Me.Command1, "Use")
Me.Command1.UseVisualStyleBackColor = False
'
'MainMenu1
'
Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSecim, Me.mnuDosya, Me.mnuYardim})
Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
Me.MainMenu1.Name = "MainMenu1"
Me.MainMenu1.Size = New System.Drawing.Size(288, 24)
Me.MainMenu1.TabIndex = 56
'
'mnuSecim
'
Me.mnuSecim.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuApply, Me.mnuL1, Me.mnuHepsi, Me.mnuHicbiri, Me.mnuL2, Me.mnuClose})
Me.mnuSecim.Name = "mnuSecim"
Me.mnuSecim.Size = New System.Drawing.Size(62, 20)
Me.mnuSecim.Text = "Selection"
'
'mnuApply
'
Me.mnuApply.Name = "mnuApply"
Me.mnuApply.Size = New System.Drawing.Size(176, 22)
Me.mnuApply.Text = "Apply the selection"
'
'mnuL1
'
Me.mnuL1.Name = "mnuL1"
Me.mnuL1.Size = New System.Drawing.Size(173, 6)
'
'mnuHepsi
'
Me.mnuHepsi.Name = "mnuHepsi"
Me.mnuHepsi.Size = New System.Drawing.Size(176, 22)
Me.mnuHepsi.Text = "Select all balls"
'
'mnuHicbiri
'
Me.mnuHicbiri.Name = "mnuHicbiri"
Me.mnuHicbiri.Size = New System.Drawing.Size(176, 22)
Me.mnuHicbiri.Text = "Unselect all balls"
'
'mnuL2
'
Me.mnuL2.Name = "mnuL2"
Me.mnuL2.Size = New System.Drawing.Size(173, 6)
'
'mnuClose
'
Me.mnuClose.Name = "mnuClose"
Me.mnuClose.Size = New System.Drawing.Size(176, 22)
Me.mnuClose.Text = "Close"
'
'mnuDosya
'
Me.mnuDosya.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuYukle, Me.mnuKayitla})
Me.mnuDosya.Name = "mnuDosya"
Me.mnuDosya.Size = New System.Drawing.Size(35, 20)
Me.mnuDosya.Text = "File"
'
'mnuYukle
'
Me.mnuYukle.Name = "mnuYukle"
Me.mnuYukle.Size = New System.Drawing.Size(193, 22)
Me.mnuYukle.Text = "Load balls from the file"
'
'mnuKayitla
'
Me.mnuKayitla.Name = "mnuKayitla"
Me.mnuKayitla.Size = New System.Drawing.Size(193, 22)
Me.mnuKayitla.Text = "Save balls into the file"
'
'mnuYardim
'
Me.mnuYardim.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFunctionKeys, Me.mnuNasil})
Me.mnuYardim.Name = "mnuYardim"
Me.mnuYardim.Size = New System.Drawing.Size(40, 20)
Me.mnuYardim.Text = "Help"
'
'mnuFunctionKeys
'
Me.mnuFunctionKeys.Name = "mnuFunctionKeys"
Me.mnuFunctionKeys.Size = New System.Drawing.Size(196, 22)
Me.mnuFunctionKeys.Text = "Function keys"
'
'mnuNasil
'
Me.mnuNasil.Name = "mnuNasil"
Me.mnuNasil.Size = New System.Drawing.Size(196, 22)
Me.mnuNasil.Text = "What for How to select"
'
'Label9
'
Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label9.ForeColor = System.Drawing.Color.Gray
Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
Me.Label9.Location = New System.Drawing.Point(257, 34)
Me.Label9.Name = "Label9"
Me.Label9.Size = New System.Drawing.Size(27, 27)
Me.Label9.TabIndex = 86
Me.Label9.Text = "9"
Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label8
'
Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label8.ForeColor = System.Drawing.Color.Gray
Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
Me.Label8.Location = New System.Drawing.Point(229, 34)
Me.Label8.Name = "Label8"
Me.Label8.Size = New System.Drawing.Size(27, 27)
Me.Label8.TabIndex = 85
Me.Label8.Text = "8"
Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label7
'
Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label7.ForeColor = System.Drawing.Color.Gray
Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
Me.Label7.Location = New System.Drawing.Point(201, 34)
Me.Label7.Name = "Label7"
Me.Label7.Size = New System.Drawing.Size(27, 27)
Me.Label7.TabIndex = 84
Me.Label7.Text = "7"
Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label6
'
Me.Label6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label6.ForeColor = System.Drawing.Color.Gray
Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
Me.Label6.Location = New System.Drawing.Point(173, 34)
Me.Label6.Name = "Label6"
Me.Label6.Size = New System.Drawing.Size(27, 27)
Me.Label6.TabIndex = 83
Me.Label6.Text = "6"
Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label5
'
Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label5.ForeColor = System.Drawing.Color.Gray
Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
Me.Label5.Location = New System.Drawing.Point(145, 34)
Me.Label5.Name = "Label5"
Me.Label5.Size = New System.Drawing.Size(27, 27)
Me.Label5.TabIndex = 82
Me.Label5.Text = "5"
Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label4
'
Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label4.ForeColor = System.Drawing.Color.Gray
Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
Me.Label4.Location = New System.Drawing.Point(117, 34)
Me.Label4.Name = "Label4"
Me.Label4.Size = New System.Drawing.Size(27, 27)
Me.Label4.TabIndex = 81
Me.Label4.Text = "4"
Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label3
'
Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label3.ForeColor = System.Drawing.Color.Gray
Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
Me.Label3.Location = New System.Drawing.Point(89, 34)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(27, 27)
Me.Label3.TabIndex = 80
Me.Label3.Text = "3"
Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label2
'
Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label2.ForeColor = System.Drawing.Color.Gray
Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
Me.Label2.Location = New System.Drawing.Point(61, 34)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(27, 27)
Me.Label2.TabIndex = 79
Me.Label2.Text = "2"
Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label1
'
Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label1.ForeColor = System.Drawing.Color.Gray
Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
Me.Label1.Location = New System.Drawing.Point(33, 34)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(27, 27)
Me.Label1.TabIndex = 78
Me.Label1.Text = "1"
Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label0
'
Me.Label0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label0.ForeColor = System.Drawing.Color.Gray
Me.Label0.Image = CType(resources.GetObject("Label0.Image"), System.Drawing.Image)
Me.Label0.Location = New System.Drawing.Point(5, 34)
Me.Label0.Name = "Label0"
Me.Label0.Size = New System.Drawing.Size(27, 27)
Me.Label0.TabIndex = 77
Me.Label0.Text = "0"
Me.Label0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label19
'
Me.Label19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label19.ForeColor = System.Drawing.Color.Gray
Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
Me.Label19.Location = New System.Drawing.Point(257, 61)
Me.Label19.Name = "Label19"
Me.Label19.Size = New System.Drawing.Size(27, 27)
Me.Label19.TabIndex = 96
Me.Label19.Text = "19"
Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label18
'
Me.Label18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label18.ForeColor = System.Drawing.Color.Gray
Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
Me.Label18.Location = New System.Drawing.Point(229, 61)
Me.Label18.Name = "Label18"
Me.Label18.Size = New System.Drawing.Size(27, 27)
Me.Label18.TabIndex = 95
Me.Label18.Text = "18"
Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label17
'
Me.Label17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label17.ForeColor = System.Drawing.Color.Gray
Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
Me.Label17.Location = New System.Drawing.Point(201, 61)
Me.Label17.Name = "Label17"
Me.Label17.Size = New System.Drawing.Size(27, 27)
Me.Label17.TabIndex = 94
Me.Label17.Text = "17"
Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label16
'
Me.Label16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label16.ForeColor = System.Drawing.Color.Gray
Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
Me.Label16.Location = New System.Drawing.Point(173, 61)
Me.Label16.Name = "Label16"
Me.Label16.Size = New System.Drawing.Size(27, 27)
Me.Label16.TabIndex = 93
Me.Label16.Text = "16"
Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label15
'
Me.Label15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label15.ForeColor = System.Drawing.Color.Gray
Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
Me.Label15.Location = New System.Drawing.Point(145, 61)
Me.Label15.Name = "Label15"
Me.Label15.Size = New System.Drawing.Size(27, 27)
Me.Label15.TabIndex = 92
Me.Label15.Text = "15"
Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label14
'
Me.Label14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label14.ForeColor = System.Drawing.Color.Gray
Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
Me.Label14.Location = New System.Drawing.Point(117, 61)
Me.Label14.Name = "Label14"
Me.Label14.Size = New System.Drawing.Size(27, 27)
Me.Label14.TabIndex = 91
Me.Label14.Text = "14"
Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label13
'
Me.Label13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label13.ForeColor = System.Drawing.Color.Gray
Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
Me.Label13.Location = New System.Drawing.Point(89, 61)
Me.Label13.Name = "Label13"
Me.Label13.Size = New System.Drawing.Size(27, 27)
Me.Label13.TabIndex = 90
Me.Label13.Text = "13"
Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label12
'
Me.Label12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label12.ForeColor = System.Drawing.Color.Gray
Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
Me.Label12.Location = New System.Drawing.Point(61, 61)
Me.Label12.Name = "Label12"
Me.Label12.Size = New System.Drawing.Size(27, 27)
Me.Label12.TabIndex = 89
Me.Label12.Text = "12"
Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label11
'
Me.Label11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label11.ForeColor = System.Drawing.Color.Gray
Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
Me.Label11.Location = New System.Drawing.Point(33, 61)
Me.Label11.Name = "Label11"
Me.Label11.Size = New System.Drawing.Size(27, 27)
Me.Label11.TabIndex = 88
Me.Label11.Text = "11"
Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label10
'
Me.Label10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label10.ForeColor = System.Drawing.Color.Gray
Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
Me.Label10.Location = New System.Drawing.Point(5, 61)
Me.Label10.Name = "Label10"
Me.Label10.Size = New System.Drawing.Size(27, 27)
Me.Label10.TabIndex = 87
Me.Label10.Text = "10"
Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label29
'
Me.Label29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label29.ForeColor = System.Drawing.Color.Gray
Me.Label29.Image = CType(resources.GetObject("Label29.Image"), System.Drawing.Image)
Me.Label29.Location = New System.Drawing.Point(257, 88)
Me.Label29.Name = "Label29"
Me.Label29.Size = New System.Drawing.Size(27, 27)
Me.Label29.TabIndex = 106
Me.Label29.Text = "29"
Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label28
'
Me.Label28.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label28.ForeColor = System.Drawing.Color.Gray
Me.Label28.Image = CType(resources.GetObject("Label28.Image"), System.Drawing.Image)
Me.Label28.Location = New System.Drawing.Point(229, 88)
Me.Label28.Name = "Label28"
Me.Label28.Size = New System.Drawing.Size(27, 27)
Me.Label28.TabIndex = 105
Me.Label28.Text = "28"
Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label27
'
Me.Label27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label27.ForeColor = System.Drawing.Color.Gray
Me.Label27.Image = CType(resources.GetObject("Label27.Image"), System.Drawing.Image)
Me.Label27.Location = New System.Drawing.Point(201, 88)
Me.Label27.Name = "Label27"
Me.Label27.Size = New System.Drawing.Size(27, 27)
Me.Label27.TabIndex = 104
Me.Label27.Text = "27"
Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label26
'
Me.Label26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label26.ForeColor = System.Drawing.Color.Gray
Me.Label26.Image = CType(resources.GetObject("Label26.Image"), System.Drawing.Image)
Me.Label26.Location = New System.Drawing.Point(173, 88)
Me.Label26.Name = "Label26"
Me.Label26.Size = New System.Drawing.Size(27, 27)
Me.Label26.TabIndex = 103
Me.Label26.Text = "26"
Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label25
'
Me.Label25.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label25.ForeColor = System.Drawing.Color.Gray
Me.Label25.Image = CType(resources.GetObject("Label25.Image"), System.Drawing.Image)
Me.Label25.Location = New System.Drawing.Point(145, 88)
Me.Label25.Name = "Label25"
Me.Label25.Size = New System.Drawing.Size(27, 27)
Me.Label25.TabIndex = 102
Me.Label25.Text = "25"
Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label24
'
Me.Label24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label24.ForeColor = System.Drawing.Color.Gray
Me.Label24.Image = CType(resources.GetObject("Label24.Image"), System.Drawing.Image)
Me.Label24.Location = New System.Drawing.Point(117, 88)
Me.Label24.Name = "Label24"
Me.Label24.Size = New System.Drawing.Size(27, 27)
Me.Label24.TabIndex = 101
Me.Label24.Text = "24"
Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label23
'
Me.Label23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label23.ForeColor = System.Drawing.Color.Gray
Me.Label23.Image = CType(resources.GetObject("Label23.Image"), System.Drawing.Image)
Me.Label23.Location = New System.Drawing.Point(89, 88)
Me.Label23.Name = "Label23"
Me.Label23.Size = New System.Drawing.Size(27, 27)
Me.Label23.TabIndex = 100
Me.Label23.Text = "23"
Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label22
'
Me.Label22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label22.ForeColor = System.Drawing.Color.Gray
Me.Label22.Image = CType(resources.GetObject("Label22.Image"), System.Drawing.Image)
Me.Label22.Location = New System.Drawing.Point(61, 88)
Me.Label22.Name = "Label22"
Me.Label22.Size = New System.Drawing.Size(27, 27)
Me.Label22.TabIndex = 99
Me.Label22.Text = "22"
Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label21
'
Me.Label21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label21.ForeColor = System.Drawing.Color.Gray
Me.Label21.Image = CType(resources.GetObject("Label21.Image"), System.Drawing.Image)
Me.Label21.Location = New System.Drawing.Point(33, 88)
Me.Label21.Name = "Label21"
Me.Label21.Size = New System.Drawing.Size(27, 27)
Me.Label21.TabIndex = 98
Me.Label21.Text = "21"
Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label20
'
Me.Label20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label20.ForeColor = System.Drawing.Color.Gray
Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
Me.Label20.Location = New System.Drawing.Point(5, 88)
Me.Label20.Name = "Label20"
Me.Label20.Size = New System.Drawing.Size(27, 27)
Me.Label20.TabIndex = 97
Me.Label20.Text = "20"
Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label39
'
Me.Label39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label39.ForeColor = System.Drawing.Color.Gray
Me.Label39.Image = CType(resources.GetObject("Label39.Image"), System.Drawing.Image)
Me.Label39.Location = New System.Drawing.Point(257, 115)
Me.Label39.Name = "Label39"
Me.Label39.Size = New System.Drawing.Size(27, 27)
Me.Label39.TabIndex = 116
Me.Label39.Text = "39"
Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label38
'
Me.Label38.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label38.ForeColor = System.Drawing.Color.Gray
Me.Label38.Image = CType(resources.GetObject("Label38.Image"), System.Drawing.Image)
Me.Label38.Location = New System.Drawing.Point(229, 115)
Me.Label38.Name = "Label38"
Me.Label38.Size = New System.Drawing.Size(27, 27)
Me.Label38.TabIndex = 115
Me.Label38.Text = "38"
Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label37
'
Me.Label37.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label37.ForeColor = System.Drawing.Color.Gray
Me.Label37.Image = CType(resources.GetObject("Label37.Image"), System.Drawing.Image)
Me.Label37.Location = New System.Drawing.Point(201, 115)
Me.Label37.Name = "Label37"
Me.Label37.Size = New System.Drawing.Size(27, 27)
Me.Label37.TabIndex = 114
Me.Label37.Text = "37"
Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label36
'
Me.Label36.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label36.ForeColor = System.Drawing.Color.Gray
Me.Label36.Image = CType(resources.GetObject("Label36.Image"), System.Drawing.Image)
Me.Label36.Location = New System.Drawing.Point(173, 115)
Me.Label36.Name = "Label36"
Me.Label36.Size = New System.Drawing.Size(27, 27)
Me.Label36.TabIndex = 113
Me.Label36.Text = "36"
Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label35
'
Me.Label35.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label35.ForeColor = System.Drawing.Color.Gray
Me.Label35.Image = CType(resources.GetObject("Label35.Image"), System.Drawing.Image)
Me.Label35.Location = New System.Drawing.Point(145, 115)
Me.Label35.Name = "Label35"
Me.Label35.Size = New System.Drawing.Size(27, 27)
Me.Label35.TabIndex = 112
Me.Label35.Text = "35"
Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label34
'
Me.Label34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label34.ForeColor = System.Drawing.Color.Gray
Me.Label34.Image = CType(resources.GetObject("Label34.Image"), System.Drawing.Image)
Me.Label34.Location = New System.Drawing.Point(117, 115)
Me.Label34.Name = "Label34"
Me.Label34.Size = New System.Drawing.Size(27, 27)
Me.Label34.TabIndex = 111
Me.Label34.Text = "34"
Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label33
'
Me.Label33.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label33.ForeColor = System.Drawing.Color.Gray
Me.Label33.Image = CType(resources.GetObject("Label33.Image"), System.Drawing.Image)
Me.Label33.Location = New System.Drawing.Point(89, 115)
Me.Label33.Name = "Label33"
Me.Label33.Size = New System.Drawing.Size(27, 27)
Me.Label33.TabIndex = 110
Me.Label33.Text = "33"
Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label32
'
Me.Label32.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label32.ForeColor = System.Drawing.Color.Gray
Me.Label32.Image = CType(resources.GetObject("Label32.Image"), System.Drawing.Image)
Me.Label32.Location = New System.Drawing.Point(61, 115)
Me.Label32.Name = "Label32"
Me.Label32.Size = New System.Drawing.Size(27, 27)
Me.Label32.TabIndex = 109
Me.Label32.Text = "32"
Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label31
'
Me.Label31.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label31.ForeColor = System.Drawing.Color.Gray
Me.Label31.Image = CType(resources.GetObject("Label31.Image"), System.Drawing.Image)
Me.Label31.Location = New System.Drawing.Point(33, 115)
Me.Label31.Name = "Label31"
Me.Label31.Size = New System.Drawing.Size(27, 27)
Me.Label31.TabIndex = 108
Me.Label31.Text = "31"
Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label30
'
Me.Label30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label30.ForeColor = System.Drawing.Color.Gray
Me.Label30.Image = CType(resources.GetObject("Label30.Image"), System.Drawing.Image)
Me.Label30.Location = New System.Drawing.Point(5, 115)
Me.Label30.Name = "Label30"
Me.Label30.Size = New System.Drawing.Size(27, 27)
Me.Label30.TabIndex = 107
Me.Label30.Text = "30"
Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label44
'
Me.Label44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label44.ForeColor = System.Drawing.Color.Gray
Me.Label44.Image = CType(resources.GetObject("Label44.Image"), System.Drawing.Image)
Me.Label44.Location = New System.Drawing.Point(117, 142)
Me.Label44.Name = "Label44"
Me.Label44.Size = New System.Drawing.Size(27, 27)
Me.Label44.TabIndex = 121
Me.Label44.Text = "44"
Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label43
'
Me.Label43.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label43.ForeColor = System.Drawing.Color.Gray
Me.Label43.Image = CType(resources.GetObject("Label43.Image"), System.Drawing.Image)
Me.Label43.Location = New System.Drawing.Point(89, 142)
Me.Label43.Name = "Label43"
Me.Label43.Size = New System.Drawing.Size(27, 27)
Me.Label43.TabIndex = 120
Me.Label43.Text = "43"
Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label42
'
Me.Label42.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label42.ForeColor = System.Drawing.Color.Gray
Me.Label42.Image = CType(resources.GetObject("Label42.Image"), System.Drawing.Image)
Me.Label42.Location = New System.Drawing.Point(61, 142)
Me.Label42.Name = "Label42"
Me.Label42.Size = New System.Drawing.Size(27, 27)
Me.Label42.TabIndex = 119
Me.Label42.Text = "42"
Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label41
'
Me.Label41.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label41.ForeColor = System.Drawing.Color.Gray
Me.Label41.Image = CType(resources.GetObject("Label41.Image"), System.Drawing.Image)
Me.Label41.Location = New System.Drawing.Point(33, 142)
Me.Label41.Name = "Label41"
Me.Label41.Size = New System.Drawing.Size(27, 27)
Me.Label41.TabIndex = 118
Me.Label41.Text = "41"
Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label40
'
Me.Label40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label40.ForeColor = System.Drawing.Color.Gray
Me.Label40.Image = CType(resources.GetObject("Label40.Image"), System.Drawing.Image)
Me.Label40.Location = New System.Drawing.Point(5, 142)
Me.Label40.Name = "Label40"
Me.Label40.Size = New System.Drawing.Size(27, 27)
Me.Label40.TabIndex = 117
Me.Label40.Text = "40"
Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label50
'
Me.Label50.BackColor = System.Drawing.Color.Transparent
Me.Label50.Image = CType(resources.GetObject("Label50.Image"), System.Drawing.Image)
Me.Label50.ImageAlign = System.Drawing.ContentAlignment.TopLeft
Me.Label50.Location = New System.Drawing.Point(-3, 22)
Me.Label50.Name = "Label50"
Me.Label50.Size = New System.Drawing.Size(300, 7)
Me.Label50.TabIndex = 127
'
'Label51
'
Me.Label51.BackColor = System.Drawing.Color.Transparent
Me.Label51.Image = CType(resources.GetObject("Label51.Image"), System.Drawing.Image)
Me.Label51.ImageAlign = System.Drawing.ContentAlignment.TopLeft
Me.Label51.Location = New System.Drawing.Point(-3, 172)
Me.Label51.Name = "Label51"
Me.Label51.Size = New System.Drawing.Size(300, 7)
Me.Label51.TabIndex = 128
'
'Panel1
'
Me.Panel1.BackColor = System.Drawing.SystemColors.MenuBar
Me.Panel1.Location = New System.Drawing.Point(0, 172)
Me.Panel1.Name = "Panel1"
Me.Panel1.Size = New System.Drawing.Size(297, 54)
Me.Panel1.TabIndex = 129
'
'Label49
'
Me.Label49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label49.ForeColor = System.Drawing.Color.Gray
Me.Label49.Image = CType(resources.GetObject("Label49.Image"), System.Drawing.Image)
Me.Label49.Location = New System.Drawing.Point(257, 142)
Me.Label49.Name = "Label49"
Me.Label49.Size = New System.Drawing.Size(27, 27)
Me.Label49.TabIndex = 126
Me.Label49.Text = "49"
Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label48
'
Me.Label48.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label48.ForeColor = System.Drawing.Color.Gray
Me.Label48.Image = CType(resources.GetObject("Label48.Image"), System.Drawing.Image)
Me.Label48.Location = New System.Drawing.Point(229, 142)
Me.Label48.Name = "Label48"
Me.Label48.Size = New System.Drawing.Size(27, 27)
Me.Label48.TabIndex = 125
Me.Label48.Text = "48"
Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label47
'
Me.Label47.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label47.ForeColor = System.Drawing.Color.Gray
Me.Label47.Image = CType(resources.GetObject("Label47.Image"), System.Drawing.Image)
Me.Label47.Location = New System.Drawing.Point(201, 142)
Me.Label47.Name = "Label47"
Me.Label47.Size = New System.Drawing.Size(27, 27)
Me.Label47.TabIndex = 124
Me.Label47.Text = "47"
Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label46
'
Me.Label46.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label46.ForeColor = System.Drawing.Color.Gray
Me.Label46.Image = CType(resources.GetObject("Label46.Image"), System.Drawing.Image)
Me.Label46.Location = New System.Drawing.Point(173, 142)
Me.Label46.Name = "Label46"
Me.Label46.Size = New System.Drawing.Size(27, 27)
Me.Label46.TabIndex = 123
Me.Label46.Text = "46"
Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label45
'
Me.Label45.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label45.ForeColor = System.Drawing.Color.Gray
Me.Label45.Image = CType(resources.GetObject("Label45.Image"), System.Drawing.Image)
Me.Label45.Location = New System.Drawing.Point(145, 142)
Me.Label45.Name = "Label45"
Me.Label45.Size = New System.Drawing.Size(27, 27)
Me.Label45.TabIndex = 122
Me.Label45.Text = "45"
Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'frmBalls
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.White
Me.ClientSize = New System.Drawing.Size(288, 223)
Me.Controls.Add(Me.Label49)
Me.Controls.Add(Me.Label48)
Me.Controls.Add(Me.Label47)
Me.Controls.Add(Me.Label46)
Me.Controls.Add(Me.Label45)
Me.Controls.Add(Me.Label51)
Me.Controls.Add(Me.Label44)
Me.Controls.Add(Me.Label43)
Me.Controls.Add(Me.Label42)
Me.Controls.Add(Me.Label41)
Me.Controls.Add(Me.Label40)
Me.Controls.Add(Me.Label39)
Me.Controls.Add(Me.Label38)
Me.Controls.Add(Me.Label37)
Me.Controls.Add(Me.Label36)
Me.Controls.Add(Me.Label35)
Me.Controls.Add(Me.Label34)
Me.Controls.Add(Me.Label33)
Me.Controls.Add(Me.Label32)
Me.Controls.Add(Me.Label31)
Me.Controls.Add(Me.Label30)
Me.Controls.Add(Me.Label29)
Me.Controls.Add(Me.Label28)
Me.Controls.Add(Me.Label27)
Me.Controls.Add(Me.Label26)
Me.Controls.Add(Me.Label25)
Me.Controls.Add(Me.Label24)
Me.Controls.Add(Me.Label23)
Me.Controls.Add(Me.Label22)
Me.Controls.Add(Me.Label21)
Me.Controls.Add(Me.Label20)
Me.Controls.Add(Me.Label19)
Me.Controls.Add(Me.Label18)
Me.Controls.Add(Me.Label17)
Me.Controls.Add(Me.Label16)
Me.Controls.Add(Me.Label15)
Me.Controls.Add(Me.Label14)
Me.Controls.Add(Me.Label13)
Me.Controls.Add(Me.Label12)
Me.Controls.Add(Me.Label11)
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
Me.Controls.Add(Me.Label0)
Me.Controls.Add(Me.Command4)
Me.Controls.Add(Me.Command3)
Me.Controls.Add(Me.Command2)
Me.Controls.Add(Me.Command1)
Me.Controls.Add(Me.MainMenu1)
Me.Controls.Add(Me.Panel1)
Me.Controls.Add(Me.Label50)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.KeyPreview = True
Me.Location = New System.Drawing.Point(4, 42)
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "frmBalls"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
Me.Text = "6/49 Ball Selection Table"
CType(Me.cmdBall, System.ComponentModel.ISupportInitialize).EndInit()
Me.MainMenu1.ResumeLayout(False)
Me.MainMenu1.PerformLayout()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label0 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label39 As System.Windows.Forms.Label
	Public WithEvents Label38 As System.Windows.Forms.Label
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label44 As System.Windows.Forms.Label
	Public WithEvents Label43 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents Label41 As System.Windows.Forms.Label
	Public WithEvents Label40 As System.Windows.Forms.Label
	Friend WithEvents Label50 As System.Windows.Forms.Label
	Friend WithEvents Label51 As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Public WithEvents Label49 As System.Windows.Forms.Label
	Public WithEvents Label48 As System.Windows.Forms.Label
	Public WithEvents Label47 As System.Windows.Forms.Label
	Public WithEvents Label46 As System.Windows.Forms.Label
	Public WithEvents Label45 As System.Windows.Forms.Label
#End Region 
End Class
