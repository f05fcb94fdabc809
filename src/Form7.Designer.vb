<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(12, 12)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(260, 16)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "施設名"
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(12, 34)
		Me.Text1.Name = "Text1"
		Me.Text1.Size = New System.Drawing.Size(260, 19)
		Me.Text1.TabIndex = 1
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(197, 64)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(75, 25)
		Me.Command1.TabIndex = 2
		Me.Command1.Text = "ＯＫ"
		'
		'Form7
		'
		Me.AcceptButton = Me.Command1
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(284, 100)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Command1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form7"
		Me.Text = "施設名"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
