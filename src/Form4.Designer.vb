<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Text9 As System.Windows.Forms.TextBox
    Public WithEvents Text8 As System.Windows.Forms.TextBox
    Public WithEvents Text7 As System.Windows.Forms.TextBox
    Public WithEvents Text6 As System.Windows.Forms.TextBox
    Public WithEvents Text5 As System.Windows.Forms.TextBox
    Public WithEvents Text4 As System.Windows.Forms.TextBox
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Text11 As System.Windows.Forms.TextBox
    Public WithEvents Text12 As System.Windows.Forms.TextBox
    Public WithEvents Text13 As System.Windows.Forms.TextBox
    Public WithEvents Text14 As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Text9 = New System.Windows.Forms.TextBox
		Me.Text8 = New System.Windows.Forms.TextBox
		Me.Text7 = New System.Windows.Forms.TextBox
		Me.Text6 = New System.Windows.Forms.TextBox
		Me.Text5 = New System.Windows.Forms.TextBox
		Me.Text4 = New System.Windows.Forms.TextBox
		Me.Text3 = New System.Windows.Forms.TextBox
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Text11 = New System.Windows.Forms.TextBox
		Me.Text12 = New System.Windows.Forms.TextBox
		Me.Text13 = New System.Windows.Forms.TextBox
		Me.Text14 = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.TextBox2 = New System.Windows.Forms.TextBox
		Me.TextBox3 = New System.Windows.Forms.TextBox
		Me.TextBox4 = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		'
		'Text9
		'
		Me.Text9.AcceptsReturn = True
		Me.Text9.BackColor = System.Drawing.SystemColors.Window
		Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.Location = New System.Drawing.Point(104, 146)
		Me.Text9.MaxLength = 0
		Me.Text9.Name = "Text9"
		Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text9.Size = New System.Drawing.Size(89, 19)
		Me.Text9.TabIndex = 13
		'
		'Text8
		'
		Me.Text8.AcceptsReturn = True
		Me.Text8.BackColor = System.Drawing.SystemColors.Window
		Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text8.Location = New System.Drawing.Point(0, 146)
		Me.Text8.MaxLength = 0
		Me.Text8.Name = "Text8"
		Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text8.Size = New System.Drawing.Size(89, 19)
		Me.Text8.TabIndex = 12
		'
		'Text7
		'
		Me.Text7.AcceptsReturn = True
		Me.Text7.BackColor = System.Drawing.SystemColors.Window
		Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.Location = New System.Drawing.Point(208, 121)
		Me.Text7.MaxLength = 0
		Me.Text7.Name = "Text7"
		Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text7.Size = New System.Drawing.Size(89, 19)
		Me.Text7.TabIndex = 11
		'
		'Text6
		'
		Me.Text6.AcceptsReturn = True
		Me.Text6.BackColor = System.Drawing.SystemColors.Window
		Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.Location = New System.Drawing.Point(105, 121)
		Me.Text6.MaxLength = 0
		Me.Text6.Name = "Text6"
		Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text6.Size = New System.Drawing.Size(89, 19)
		Me.Text6.TabIndex = 10
		'
		'Text5
		'
		Me.Text5.AcceptsReturn = True
		Me.Text5.BackColor = System.Drawing.SystemColors.Window
		Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.Location = New System.Drawing.Point(1, 121)
		Me.Text5.MaxLength = 0
		Me.Text5.Name = "Text5"
		Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text5.Size = New System.Drawing.Size(97, 19)
		Me.Text5.TabIndex = 9
		'
		'Text4
		'
		Me.Text4.AcceptsReturn = True
		Me.Text4.BackColor = System.Drawing.SystemColors.Window
		Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.Location = New System.Drawing.Point(208, 96)
		Me.Text4.MaxLength = 0
		Me.Text4.Name = "Text4"
		Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text4.Size = New System.Drawing.Size(81, 19)
		Me.Text4.TabIndex = 8
		'
		'Text3
		'
		Me.Text3.AcceptsReturn = True
		Me.Text3.BackColor = System.Drawing.SystemColors.Window
		Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.Location = New System.Drawing.Point(104, 93)
		Me.Text3.MaxLength = 100
		Me.Text3.Name = "Text3"
		Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text3.Size = New System.Drawing.Size(97, 19)
		Me.Text3.TabIndex = 7
		'
		'Text2
		'
		Me.Text2.AcceptsReturn = True
		Me.Text2.BackColor = System.Drawing.SystemColors.Window
		Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.Location = New System.Drawing.Point(0, 93)
		Me.Text2.MaxLength = 0
		Me.Text2.Name = "Text2"
		Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text2.Size = New System.Drawing.Size(97, 19)
		Me.Text2.TabIndex = 6
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(235, 21)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(41, 25)
		Me.Command1.TabIndex = 5
		Me.Command1.Text = "ＯＫ"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Text11
		'
		Me.Text11.AcceptsReturn = True
		Me.Text11.BackColor = System.Drawing.SystemColors.Window
		Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text11.Location = New System.Drawing.Point(10, 171)
		Me.Text11.MaxLength = 0
		Me.Text11.Name = "Text11"
		Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text11.Size = New System.Drawing.Size(65, 19)
		Me.Text11.TabIndex = 3
		'
		'Text12
		'
		Me.Text12.AcceptsReturn = True
		Me.Text12.BackColor = System.Drawing.SystemColors.Window
		Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text12.Location = New System.Drawing.Point(81, 171)
		Me.Text12.MaxLength = 0
		Me.Text12.Name = "Text12"
		Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text12.Size = New System.Drawing.Size(65, 19)
		Me.Text12.TabIndex = 2
		'
		'Text13
		'
		Me.Text13.AcceptsReturn = True
		Me.Text13.BackColor = System.Drawing.SystemColors.Window
		Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text13.Location = New System.Drawing.Point(153, 171)
		Me.Text13.MaxLength = 100
		Me.Text13.Name = "Text13"
		Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text13.Size = New System.Drawing.Size(73, 19)
		Me.Text13.TabIndex = 1
		'
		'Text14
		'
		Me.Text14.AcceptsReturn = True
		Me.Text14.BackColor = System.Drawing.SystemColors.Window
		Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text14.Location = New System.Drawing.Point(232, 171)
		Me.Text14.MaxLength = 100
		Me.Text14.Name = "Text14"
		Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text14.Size = New System.Drawing.Size(103, 19)
		Me.Text14.TabIndex = 0
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(8, 27)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(89, 17)
		Me.Label5.TabIndex = 15
		Me.Label5.Text = "アクセスキー(&A):"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(56, 96)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(1, 9)
		Me.Label2.TabIndex = 14
		Me.Label2.Text = "Label2"
		'
		'TextBox1
		'
		Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.TextBox1.Location = New System.Drawing.Point(112, 24)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New System.Drawing.Size(100, 19)
		Me.TextBox1.TabIndex = 16
		'
		'TextBox2
		'
		Me.TextBox2.Location = New System.Drawing.Point(10, 211)
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Size = New System.Drawing.Size(87, 19)
		Me.TextBox2.TabIndex = 17
		'
		'TextBox3
		'
		Me.TextBox3.Location = New System.Drawing.Point(132, 211)
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Size = New System.Drawing.Size(85, 19)
		Me.TextBox3.TabIndex = 18
		'
		'TextBox4
		'
		Me.TextBox4.Location = New System.Drawing.Point(260, 211)
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Size = New System.Drawing.Size(75, 19)
		Me.TextBox4.TabIndex = 19
		'
		'Form4
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(320, 70)
		Me.Controls.Add(Me.TextBox4)
		Me.Controls.Add(Me.TextBox3)
		Me.Controls.Add(Me.TextBox2)
		Me.Controls.Add(Me.TextBox1)
		Me.Controls.Add(Me.Text9)
		Me.Controls.Add(Me.Text8)
		Me.Controls.Add(Me.Text7)
		Me.Controls.Add(Me.Text6)
		Me.Controls.Add(Me.Text5)
		Me.Controls.Add(Me.Text4)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Text11)
		Me.Controls.Add(Me.Text12)
		Me.Controls.Add(Me.Text13)
		Me.Controls.Add(Me.Text14)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label2)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Location = New System.Drawing.Point(8, 31)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form4"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Metabo Check Light 2"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
    Private WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
End Class
