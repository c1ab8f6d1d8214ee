<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmLoto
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
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Check1 As System.Windows.Forms.CheckBox
	Public WithEvents Timer6 As System.Windows.Forms.Timer
	Public WithEvents Timer5 As System.Windows.Forms.Timer
    Public WithEvents Picture4 As System.Windows.Forms.PictureBox
    Public WithEvents Picture3 As System.Windows.Forms.PictureBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Frame1 As System.Windows.Forms.Panel
	Public WithEvents Timer4 As System.Windows.Forms.Timer
	Public WithEvents Timer0 As System.Windows.Forms.Timer
	Public WithEvents Timer3 As System.Windows.Forms.Timer
	Public WithEvents Timer2 As System.Windows.Forms.Timer
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents Picture0 As System.Windows.Forms.PictureBox
    Public WithEvents Picture1 As System.Windows.Forms.Panel
	Public WithEvents Image1_10 As System.Windows.Forms.PictureBox
    Public WithEvents Image1_8 As System.Windows.Forms.PictureBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Image1_6 As System.Windows.Forms.PictureBox
    Public WithEvents Image1_4 As System.Windows.Forms.PictureBox
    Public WithEvents Image1_2 As System.Windows.Forms.PictureBox
    Public WithEvents mnuSaveRndColumn As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuShowRndList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuChangeRndFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDeleteRndFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDosya As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuShowBag As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuLoadBag As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuBag As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuShowBanko As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuLoadBanko As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuBanko As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuShow8Columns As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuCreateRndCList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuShowClist As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuListe As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFKeys As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoto))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Picture1 = New System.Windows.Forms.Panel
        Me.Picture0 = New System.Windows.Forms.PictureBox
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer0 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuDosya = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveRndColumn = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowRndList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuChangeRndFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteRndFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBag = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowBag = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLoadBag = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBanko = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowBanko = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLoadBanko = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuListe = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShow8Columns = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCreateRndCList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowClist = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFKeys = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.Label1_2 = New System.Windows.Forms.Label
        Me.Label1_3 = New System.Windows.Forms.Label
        Me.Label1_4 = New System.Windows.Forms.Label
        Me.Label1_5 = New System.Windows.Forms.Label
        Me.Label1_6 = New System.Windows.Forms.Label
        Me.Image1_2 = New System.Windows.Forms.PictureBox
        Me.Image1_6 = New System.Windows.Forms.PictureBox
        Me.Image1_10 = New System.Windows.Forms.PictureBox
        Me.Picture4 = New System.Windows.Forms.PictureBox
        Me.Picture3 = New System.Windows.Forms.PictureBox
        Me.Image1_12 = New System.Windows.Forms.PictureBox
        Me.Image1_4 = New System.Windows.Forms.PictureBox
        Me.Image1_8 = New System.Windows.Forms.PictureBox
        Me.Image1_1 = New System.Windows.Forms.PictureBox
        Me.Image1_3 = New System.Windows.Forms.PictureBox
        Me.Image1_5 = New System.Windows.Forms.PictureBox
        Me.Image1_7 = New System.Windows.Forms.PictureBox
        Me.Image1_9 = New System.Windows.Forms.PictureBox
        Me.Image1_11 = New System.Windows.Forms.PictureBox
        Me.Frame1.SuspendLayout()
        Me.Picture1.SuspendLayout()
        CType(Me.Picture0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        CType(Me.Image1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Command2)
        Me.Frame1.Controls.Add(Me.Command1)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 165)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(317, 50)
        Me.Frame1.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.Frame1, "SKORLOTO v7.1  [ © John Doe - 23.07.2006 ]")
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(232, 15)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(73, 25)
        Me.Command2.TabIndex = 11
        Me.Command2.Text = "Exit"
        Me.ToolTip1.SetToolTip(Me.Command2, "Close")
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(8, 14)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(73, 25)
        Me.Command1.TabIndex = 10
        Me.Command1.Text = "Draw"
        Me.ToolTip1.SetToolTip(Me.Command1, "New Draw")
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.BackgroundImage = CType(resources.GetObject("Picture1.BackgroundImage"), System.Drawing.Image)
        Me.Picture1.Controls.Add(Me.Picture0)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Location = New System.Drawing.Point(6, 32)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(230, 50)
        Me.Picture1.TabIndex = 0
        Me.Picture1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Picture1, "SKORLOTO 2005 - [ © John Doe  1996-2005 ]")
        '
        'Picture0
        '
        Me.Picture0.BackColor = System.Drawing.SystemColors.Window
        Me.Picture0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture0.Image = CType(resources.GetObject("Picture0.Image"), System.Drawing.Image)
        Me.Picture0.Location = New System.Drawing.Point(0, 0)
        Me.Picture0.Name = "Picture0"
        Me.Picture0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture0.Size = New System.Drawing.Size(230, 50)
        Me.Picture0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture0.TabIndex = 15
        Me.Picture0.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picture0, "SKORLOTO v7.1r  [ © John Doe  1996-2005 ]")
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.Color.White
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(212, 140)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(90, 17)
        Me.Option2.TabIndex = 24
        Me.Option2.TabStop = True
        Me.Option2.Text = "Use the List"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.Color.White
        Me.Option1.Checked = True
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(110, 140)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(95, 17)
        Me.Option1.TabIndex = 23
        Me.Option1.TabStop = True
        Me.Option1.Text = "Use the Bag"
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Check1
        '
        Me.Check1.BackColor = System.Drawing.Color.White
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(7, 140)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(97, 17)
        Me.Check1.TabIndex = 22
        Me.Check1.Text = "Number Sort"
        Me.Check1.UseVisualStyleBackColor = False
        '
        'Timer6
        '
        Me.Timer6.Interval = 25
        '
        'Timer5
        '
        Me.Timer5.Interval = 25
        '
        'Timer4
        '
        Me.Timer4.Interval = 25
        '
        'Timer0
        '
        Me.Timer0.Enabled = True
        '
        'Timer3
        '
        Me.Timer3.Interval = 25
        '
        'Timer2
        '
        Me.Timer2.Interval = 25
        '
        'Timer1
        '
        Me.Timer1.Interval = 25
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(240, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(75, 17)
        Me.Label3.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(240, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(75, 17)
        Me.Label2.TabIndex = 7
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDosya, Me.mnuBag, Me.mnuBanko, Me.mnuListe, Me.mnuHelp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(314, 24)
        Me.MainMenu1.TabIndex = 56
        '
        'mnuDosya
        '
        Me.mnuDosya.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveRndColumn, Me.mnuShowRndList, Me.mnuChangeRndFile, Me.mnuDeleteRndFile})
        Me.mnuDosya.Name = "mnuDosya"
        Me.mnuDosya.Size = New System.Drawing.Size(35, 20)
        Me.mnuDosya.Text = "File"
        '
        'mnuSaveRndColumn
        '
        Me.mnuSaveRndColumn.Name = "mnuSaveRndColumn"
        Me.mnuSaveRndColumn.Size = New System.Drawing.Size(252, 22)
        Me.mnuSaveRndColumn.Text = "Save into SKORLOTO.RND file (F1)"
        '
        'mnuShowRndList
        '
        Me.mnuShowRndList.Name = "mnuShowRndList"
        Me.mnuShowRndList.Size = New System.Drawing.Size(252, 22)
        Me.mnuShowRndList.Text = "Show SKORLOTO.RND file (F2)"
        '
        'mnuChangeRndFile
        '
        Me.mnuChangeRndFile.Name = "mnuChangeRndFile"
        Me.mnuChangeRndFile.Size = New System.Drawing.Size(252, 22)
        Me.mnuChangeRndFile.Text = "Rename SKORLOTO.RND file (F3)"
        '
        'mnuDeleteRndFile
        '
        Me.mnuDeleteRndFile.Name = "mnuDeleteRndFile"
        Me.mnuDeleteRndFile.Size = New System.Drawing.Size(252, 22)
        Me.mnuDeleteRndFile.Text = "Delete SKORLOTO.RND file (F4)"
        '
        'mnuBag
        '
        Me.mnuBag.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShowBag, Me.mnuLoadBag})
        Me.mnuBag.Name = "mnuBag"
        Me.mnuBag.Size = New System.Drawing.Size(37, 20)
        Me.mnuBag.Text = "Bag"
        '
        'mnuShowBag
        '
        Me.mnuShowBag.Name = "mnuShowBag"
        Me.mnuShowBag.Size = New System.Drawing.Size(267, 22)
        Me.mnuShowBag.Text = "Show the Bag (F5)"
        '
        'mnuLoadBag
        '
        Me.mnuLoadBag.Name = "mnuLoadBag"
        Me.mnuLoadBag.Size = New System.Drawing.Size(267, 22)
        Me.mnuLoadBag.Text = "Load the Bag by SKORLOTO.DAT (F6)"
        '
        'mnuBanko
        '
        Me.mnuBanko.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShowBanko, Me.mnuLoadBanko})
        Me.mnuBanko.Name = "mnuBanko"
        Me.mnuBanko.Size = New System.Drawing.Size(48, 20)
        Me.mnuBanko.Text = "Banko"
        '
        'mnuShowBanko
        '
        Me.mnuShowBanko.Name = "mnuShowBanko"
        Me.mnuShowBanko.Size = New System.Drawing.Size(278, 22)
        Me.mnuShowBanko.Text = "Show the Banko (F7)"
        '
        'mnuLoadBanko
        '
        Me.mnuLoadBanko.Name = "mnuLoadBanko"
        Me.mnuLoadBanko.Size = New System.Drawing.Size(278, 22)
        Me.mnuLoadBanko.Text = "Load the Banko by SKORLOTO.DAT (F8)"
        '
        'mnuListe
        '
        Me.mnuListe.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShow8Columns, Me.mnuCreateRndCList, Me.mnuShowClist})
        Me.mnuListe.Name = "mnuListe"
        Me.mnuListe.Size = New System.Drawing.Size(35, 20)
        Me.mnuListe.Text = "List"
        '
        'mnuShow8Columns
        '
        Me.mnuShow8Columns.Name = "mnuShow8Columns"
        Me.mnuShow8Columns.Size = New System.Drawing.Size(267, 22)
        Me.mnuShow8Columns.Text = "List 8 random combinations (F9)"
        '
        'mnuCreateRndCList
        '
        Me.mnuCreateRndCList.Name = "mnuCreateRndCList"
        Me.mnuCreateRndCList.Size = New System.Drawing.Size(267, 22)
        Me.mnuCreateRndCList.Text = "Generate a new combination list (F11)"
        '
        'mnuShowClist
        '
        Me.mnuShowClist.Name = "mnuShowClist"
        Me.mnuShowClist.Size = New System.Drawing.Size(267, 22)
        Me.mnuShowClist.Text = "Show the combination list (F12)"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFKeys, Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "Help"
        '
        'mnuFKeys
        '
        Me.mnuFKeys.Name = "mnuFKeys"
        Me.mnuFKeys.Size = New System.Drawing.Size(181, 22)
        Me.mnuFKeys.Text = "Function Keys (F10)"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(181, 22)
        Me.mnuAbout.Text = "About Skorloto"
        '
        'Label1_1
        '
        Me.Label1_1.BackColor = System.Drawing.Color.Transparent
        Me.Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1_1.ForeColor = System.Drawing.Color.Black
        Me.Label1_1.Image = My.Resources.Resources.topkirmizi
        Me.Label1_1.Location = New System.Drawing.Point(5, 85)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_1.Size = New System.Drawing.Size(50, 45)
        Me.Label1_1.TabIndex = 22
        Me.Label1_1.Text = "0"
        Me.Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_2
        '
        Me.Label1_2.BackColor = System.Drawing.Color.Transparent
        Me.Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1_2.ForeColor = System.Drawing.Color.Black
        Me.Label1_2.Image = My.Resources.Resources.topmavi
        Me.Label1_2.Location = New System.Drawing.Point(55, 85)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_2.Size = New System.Drawing.Size(50, 45)
        Me.Label1_2.TabIndex = 23
        Me.Label1_2.Text = "0"
        Me.Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_3
        '
        Me.Label1_3.BackColor = System.Drawing.Color.Transparent
        Me.Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1_3.ForeColor = System.Drawing.Color.Black
        Me.Label1_3.Image = My.Resources.Resources.topyesil
        Me.Label1_3.Location = New System.Drawing.Point(105, 85)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_3.Size = New System.Drawing.Size(50, 45)
        Me.Label1_3.TabIndex = 24
        Me.Label1_3.Text = "0"
        Me.Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_4
        '
        Me.Label1_4.BackColor = System.Drawing.Color.Transparent
        Me.Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1_4.ForeColor = System.Drawing.Color.Black
        Me.Label1_4.Image = My.Resources.Resources.topsari
        Me.Label1_4.Location = New System.Drawing.Point(155, 85)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_4.Size = New System.Drawing.Size(50, 45)
        Me.Label1_4.TabIndex = 25
        Me.Label1_4.Text = "0"
        Me.Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_5
        '
        Me.Label1_5.BackColor = System.Drawing.Color.Transparent
        Me.Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1_5.ForeColor = System.Drawing.Color.Black
        Me.Label1_5.Image = My.Resources.Resources.topmor
        Me.Label1_5.Location = New System.Drawing.Point(205, 85)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_5.Size = New System.Drawing.Size(50, 45)
        Me.Label1_5.TabIndex = 26
        Me.Label1_5.Text = "0"
        Me.Label1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_6
        '
        Me.Label1_6.BackColor = System.Drawing.Color.Transparent
        Me.Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1_6.ForeColor = System.Drawing.Color.Black
        Me.Label1_6.Image = My.Resources.Resources.topsiyan
        Me.Label1_6.Location = New System.Drawing.Point(255, 85)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_6.Size = New System.Drawing.Size(50, 45)
        Me.Label1_6.TabIndex = 27
        Me.Label1_6.Text = "0"
        Me.Label1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Image1_2
        '
        Me.Image1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_2.Image = CType(resources.GetObject("Image1_2.Image"), System.Drawing.Image)
        Me.Image1_2.Location = New System.Drawing.Point(9, 85)
        Me.Image1_2.Name = "Image1_2"
        Me.Image1_2.Size = New System.Drawing.Size(40, 40)
        Me.Image1_2.TabIndex = 49
        Me.Image1_2.TabStop = False
        Me.Image1_2.Visible = False
        '
        'Image1_6
        '
        Me.Image1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_6.Image = CType(resources.GetObject("Image1_6.Image"), System.Drawing.Image)
        Me.Image1_6.Location = New System.Drawing.Point(109, 85)
        Me.Image1_6.Name = "Image1_6"
        Me.Image1_6.Size = New System.Drawing.Size(40, 40)
        Me.Image1_6.TabIndex = 40
        Me.Image1_6.TabStop = False
        Me.Image1_6.Visible = False
        '
        'Image1_10
        '
        Me.Image1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_10.Image = CType(resources.GetObject("Image1_10.Image"), System.Drawing.Image)
        Me.Image1_10.Location = New System.Drawing.Point(209, 85)
        Me.Image1_10.Name = "Image1_10"
        Me.Image1_10.Size = New System.Drawing.Size(40, 40)
        Me.Image1_10.TabIndex = 31
        Me.Image1_10.TabStop = False
        Me.Image1_10.Visible = False
        '
        'Picture4
        '
        Me.Picture4.BackColor = System.Drawing.SystemColors.Window
        Me.Picture4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture4.Image = CType(resources.GetObject("Picture4.Image"), System.Drawing.Image)
        Me.Picture4.Location = New System.Drawing.Point(0, 165)
        Me.Picture4.Name = "Picture4"
        Me.Picture4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture4.Size = New System.Drawing.Size(780, 5)
        Me.Picture4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture4.TabIndex = 17
        Me.Picture4.TabStop = False
        '
        'Picture3
        '
        Me.Picture3.BackColor = System.Drawing.SystemColors.Window
        Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture3.Image = CType(resources.GetObject("Picture3.Image"), System.Drawing.Image)
        Me.Picture3.Location = New System.Drawing.Point(0, 24)
        Me.Picture3.Name = "Picture3"
        Me.Picture3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture3.Size = New System.Drawing.Size(780, 5)
        Me.Picture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture3.TabIndex = 16
        Me.Picture3.TabStop = False
        '
        'Image1_12
        '
        Me.Image1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_12.Image = CType(resources.GetObject("Image1_12.Image"), System.Drawing.Image)
        Me.Image1_12.Location = New System.Drawing.Point(259, 85)
        Me.Image1_12.Name = "Image1_12"
        Me.Image1_12.Size = New System.Drawing.Size(40, 40)
        Me.Image1_12.TabIndex = 65
        Me.Image1_12.TabStop = False
        Me.Image1_12.Visible = False
        '
        'Image1_4
        '
        Me.Image1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_4.Image = CType(resources.GetObject("Image1_4.Image"), System.Drawing.Image)
        Me.Image1_4.Location = New System.Drawing.Point(59, 85)
        Me.Image1_4.Name = "Image1_4"
        Me.Image1_4.Size = New System.Drawing.Size(40, 40)
        Me.Image1_4.TabIndex = 45
        Me.Image1_4.TabStop = False
        Me.Image1_4.Visible = False
        '
        'Image1_8
        '
        Me.Image1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_8.Image = CType(resources.GetObject("Image1_8.Image"), System.Drawing.Image)
        Me.Image1_8.Location = New System.Drawing.Point(159, 85)
        Me.Image1_8.Name = "Image1_8"
        Me.Image1_8.Size = New System.Drawing.Size(40, 40)
        Me.Image1_8.TabIndex = 36
        Me.Image1_8.TabStop = False
        Me.Image1_8.Visible = False
        '
        'Image1_1
        '
        Me.Image1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_1.Image = CType(resources.GetObject("Image1_1.Image"), System.Drawing.Image)
        Me.Image1_1.Location = New System.Drawing.Point(9, 85)
        Me.Image1_1.Name = "Image1_1"
        Me.Image1_1.Size = New System.Drawing.Size(40, 40)
        Me.Image1_1.TabIndex = 68
        Me.Image1_1.TabStop = False
        Me.Image1_1.Visible = False
        '
        'Image1_3
        '
        Me.Image1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_3.Image = CType(resources.GetObject("Image1_3.Image"), System.Drawing.Image)
        Me.Image1_3.Location = New System.Drawing.Point(59, 85)
        Me.Image1_3.Name = "Image1_3"
        Me.Image1_3.Size = New System.Drawing.Size(40, 40)
        Me.Image1_3.TabIndex = 63
        Me.Image1_3.TabStop = False
        Me.Image1_3.Visible = False
        '
        'Image1_5
        '
        Me.Image1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_5.Image = CType(resources.GetObject("Image1_5.Image"), System.Drawing.Image)
        Me.Image1_5.Location = New System.Drawing.Point(109, 85)
        Me.Image1_5.Name = "Image1_5"
        Me.Image1_5.Size = New System.Drawing.Size(40, 40)
        Me.Image1_5.TabIndex = 67
        Me.Image1_5.TabStop = False
        Me.Image1_5.Visible = False
        '
        'Image1_7
        '
        Me.Image1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_7.Image = CType(resources.GetObject("Image1_7.Image"), System.Drawing.Image)
        Me.Image1_7.Location = New System.Drawing.Point(159, 85)
        Me.Image1_7.Name = "Image1_7"
        Me.Image1_7.Size = New System.Drawing.Size(40, 40)
        Me.Image1_7.TabIndex = 64
        Me.Image1_7.TabStop = False
        Me.Image1_7.Visible = False
        '
        'Image1_9
        '
        Me.Image1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_9.Image = CType(resources.GetObject("Image1_9.Image"), System.Drawing.Image)
        Me.Image1_9.Location = New System.Drawing.Point(209, 85)
        Me.Image1_9.Name = "Image1_9"
        Me.Image1_9.Size = New System.Drawing.Size(40, 40)
        Me.Image1_9.TabIndex = 66
        Me.Image1_9.TabStop = False
        Me.Image1_9.Visible = False
        '
        'Image1_11
        '
        Me.Image1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_11.Image = CType(resources.GetObject("Image1_11.Image"), System.Drawing.Image)
        Me.Image1_11.Location = New System.Drawing.Point(259, 85)
        Me.Image1_11.Name = "Image1_11"
        Me.Image1_11.Size = New System.Drawing.Size(40, 40)
        Me.Image1_11.TabIndex = 26
        Me.Image1_11.TabStop = False
        Me.Image1_11.Visible = False
        '
        'frmLoto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(314, 215)
        Me.Controls.Add(Me.Label1_1)
        Me.Controls.Add(Me.Label1_2)
        Me.Controls.Add(Me.Label1_3)
        Me.Controls.Add(Me.Label1_4)
        Me.Controls.Add(Me.Label1_5)
        Me.Controls.Add(Me.Label1_6)
        Me.Controls.Add(Me.Image1_2)
        Me.Controls.Add(Me.Image1_6)
        Me.Controls.Add(Me.Option2)
        Me.Controls.Add(Me.Option1)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.Image1_10)
        Me.Controls.Add(Me.Picture4)
        Me.Controls.Add(Me.Picture3)
        Me.Controls.Add(Me.Image1_12)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.Image1_4)
        Me.Controls.Add(Me.Image1_8)
        Me.Controls.Add(Me.Image1_1)
        Me.Controls.Add(Me.Image1_3)
        Me.Controls.Add(Me.Image1_5)
        Me.Controls.Add(Me.Image1_7)
        Me.Controls.Add(Me.Image1_9)
        Me.Controls.Add(Me.Image1_11)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(10, 48)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLoto"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = " SKORLOTO 2005.NET Randomizer"
        Me.Frame1.ResumeLayout(False)
        Me.Picture1.ResumeLayout(False)
        Me.Picture1.PerformLayout()
        CType(Me.Picture0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.Image1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label1_6 As System.Windows.Forms.Label
    Public WithEvents Label1_5 As System.Windows.Forms.Label
    Public WithEvents Label1_4 As System.Windows.Forms.Label
    Public WithEvents Label1_3 As System.Windows.Forms.Label
    Public WithEvents Label1_2 As System.Windows.Forms.Label
    Public WithEvents Label1_1 As System.Windows.Forms.Label
    Public WithEvents Image1_12 As System.Windows.Forms.PictureBox
    Public WithEvents Image1_3 As System.Windows.Forms.PictureBox
    Public WithEvents Image1_7 As System.Windows.Forms.PictureBox
    Public WithEvents Image1_9 As System.Windows.Forms.PictureBox
    Public WithEvents Image1_5 As System.Windows.Forms.PictureBox
    Public WithEvents Image1_1 As System.Windows.Forms.PictureBox
    Public WithEvents Image1_11 As System.Windows.Forms.PictureBox
#End Region
End Class
