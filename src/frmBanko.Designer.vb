<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmBanko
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
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Location = New System.Drawing.Point(78, 152)
		Me.Command3.Name = "Command3"
		Me.Command3.Size = New System.Drawing.Size(60, 25)
		Me.Command3.TabIndex = 1
		Me.Command3.Text = "Save"
		Me.ToolTip1.SetToolTip(Me.Command3, "Save into data file")
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Location = New System.Drawing.Point(218, 152)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(60, 25)
		Me.Command2.TabIndex = 2
		Me.Command2.Text = "Close"
		Me.ToolTip1.SetToolTip(Me.Command2, "Exit")
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Location = New System.Drawing.Point(8, 152)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(60, 25)
		Me.Command1.TabIndex = 0
		Me.Command1.Text = "Apply"
		Me.ToolTip1.SetToolTip(Me.Command1, "Use")
		'
		'frmBanko
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(288, 185)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.KeyPreview = True
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmBanko"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Banko Selection Table"
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
