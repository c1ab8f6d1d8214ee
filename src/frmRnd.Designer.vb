<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmRnd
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
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(137, 45)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(65, 23)
		Me.Command2.TabIndex = 2
		Me.Command2.Text = "Close"
		Me.ToolTip1.SetToolTip(Me.Command2, "Close")
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(137, 10)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(65, 23)
		Me.Command1.TabIndex = 1
		Me.Command1.Text = "Generate"
		Me.ToolTip1.SetToolTip(Me.Command1, "Generate a combination list")
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(12, 45)
		Me.Text1.Name = "Text1"
		Me.Text1.Size = New System.Drawing.Size(107, 20)
		Me.Text1.TabIndex = 0
		Me.Text1.Text = "100"
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(9, 14)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(120, 17)
		Me.Label1.Text = "Combinations :"
		'
		'frmRnd
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(217, 80)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.KeyPreview = True
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmRnd"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = " Random Combination List"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
