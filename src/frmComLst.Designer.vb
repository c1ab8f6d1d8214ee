<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmComLst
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
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents List1 As System.Windows.Forms.ListBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.List1 = New System.Windows.Forms.ListBox
		Me.SuspendLayout()
		'
		'Command3
		'
		Me.Command3.Location = New System.Drawing.Point(308, 285)
		Me.Command3.Name = "Command3"
		Me.Command3.Size = New System.Drawing.Size(65, 23)
		Me.Command3.TabIndex = 3
		Me.Command3.Text = "Close"
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(80, 285)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(65, 23)
		Me.Command2.TabIndex = 2
		Me.Command2.Text = "Write"
		Me.ToolTip1.SetToolTip(Me.Command2, "Write into SKORLOTO.TXT file")
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(8, 285)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(65, 23)
		Me.Command1.TabIndex = 1
		Me.Command1.Text = "Print"
		'
		'List1
		'
		Me.List1.Font = New System.Drawing.Font("Courier New", 9.0!)
		Me.List1.Location = New System.Drawing.Point(8, 8)
		Me.List1.Name = "List1"
		Me.List1.Size = New System.Drawing.Size(365, 270)
		Me.List1.TabIndex = 0
		'
		'frmComLst
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(381, 316)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.List1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.KeyPreview = True
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmComLst"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = " Combination List"
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
