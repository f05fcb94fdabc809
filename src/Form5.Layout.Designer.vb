Partial Class Form5
	Inherits System.Windows.Forms.Form
	'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
	'Windows フォーム デザイナーを使用して変更できます。  
	'コード エディターを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.Text140 = New System.Windows.Forms.TextBox
        Me.Text65 = New System.Windows.Forms.TextBox
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Text139 = New System.Windows.Forms.TextBox
        Me.Text138 = New System.Windows.Forms.TextBox
        Me.Text137 = New System.Windows.Forms.TextBox
        Me.Text136 = New System.Windows.Forms.TextBox
        Me.Text135 = New System.Windows.Forms.TextBox
        Me.Text133 = New System.Windows.Forms.TextBox
        Me.Text130 = New System.Windows.Forms.TextBox
        Me.Text125 = New System.Windows.Forms.TextBox
        Me.Text124 = New System.Windows.Forms.TextBox
        Me.Text122 = New System.Windows.Forms.TextBox
        Me.Text116 = New System.Windows.Forms.TextBox
        Me.Text59 = New System.Windows.Forms.TextBox
        Me.Text53 = New System.Windows.Forms.TextBox
        Me.Text47 = New System.Windows.Forms.TextBox
        Me.Text41 = New System.Windows.Forms.TextBox
        Me.Text35 = New System.Windows.Forms.TextBox
        Me.Text29 = New System.Windows.Forms.TextBox
        Me.Text25 = New System.Windows.Forms.TextBox
        Me.Text112 = New System.Windows.Forms.TextBox
        Me.Text110 = New System.Windows.Forms.TextBox
        Me.Text109 = New System.Windows.Forms.TextBox
        Me.Text108 = New System.Windows.Forms.TextBox
        Me.Text107 = New System.Windows.Forms.TextBox
        Me.Text106 = New System.Windows.Forms.TextBox
        Me.Text104 = New System.Windows.Forms.TextBox
        Me.Text103 = New System.Windows.Forms.TextBox
        Me.Text102 = New System.Windows.Forms.TextBox
        Me.Text101 = New System.Windows.Forms.TextBox
        Me.Text66 = New System.Windows.Forms.TextBox
        Me.Text64 = New System.Windows.Forms.TextBox
        Me.Text63 = New System.Windows.Forms.TextBox
        Me.Text62 = New System.Windows.Forms.TextBox
        Me.Text61 = New System.Windows.Forms.TextBox
        Me.Text60 = New System.Windows.Forms.TextBox
        Me.Text58 = New System.Windows.Forms.TextBox
        Me.Text57 = New System.Windows.Forms.TextBox
        Me.Text56 = New System.Windows.Forms.TextBox
        Me.Text55 = New System.Windows.Forms.TextBox
        Me.Text54 = New System.Windows.Forms.TextBox
        Me.Text52 = New System.Windows.Forms.TextBox
        Me.Text51 = New System.Windows.Forms.TextBox
        Me.Text50 = New System.Windows.Forms.TextBox
        Me.Text49 = New System.Windows.Forms.TextBox
        Me.Text48 = New System.Windows.Forms.TextBox
        Me.Text46 = New System.Windows.Forms.TextBox
        Me.Text45 = New System.Windows.Forms.TextBox
        Me.Text44 = New System.Windows.Forms.TextBox
        Me.Text43 = New System.Windows.Forms.TextBox
        Me.Text42 = New System.Windows.Forms.TextBox
        Me.Text40 = New System.Windows.Forms.TextBox
        Me.Text39 = New System.Windows.Forms.TextBox
        Me.Text38 = New System.Windows.Forms.TextBox
        Me.Text37 = New System.Windows.Forms.TextBox
        Me.Text36 = New System.Windows.Forms.TextBox
        Me.Text34 = New System.Windows.Forms.TextBox
        Me.Text33 = New System.Windows.Forms.TextBox
        Me.Text32 = New System.Windows.Forms.TextBox
        Me.Text31 = New System.Windows.Forms.TextBox
        Me.Text30 = New System.Windows.Forms.TextBox
        Me.Text28 = New System.Windows.Forms.TextBox
        Me.Text27 = New System.Windows.Forms.TextBox
        Me.Text26 = New System.Windows.Forms.TextBox
        Me.Text24 = New System.Windows.Forms.TextBox
        Me.Text23 = New System.Windows.Forms.TextBox
        Me.Text22 = New System.Windows.Forms.TextBox
        Me.Text21 = New System.Windows.Forms.TextBox
        Me.Text20 = New System.Windows.Forms.TextBox
        Me.Text19 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Text111 = New System.Windows.Forms.TextBox
        Me.Text105 = New System.Windows.Forms.TextBox
        Me.Text98 = New System.Windows.Forms.TextBox
        Me.Text92 = New System.Windows.Forms.TextBox
        Me.Text86 = New System.Windows.Forms.TextBox
        Me.Text81 = New System.Windows.Forms.TextBox
        Me.Text75 = New System.Windows.Forms.TextBox
        Me.Text70 = New System.Windows.Forms.TextBox
        Me.Text67 = New System.Windows.Forms.TextBox
        Me.Text15 = New System.Windows.Forms.TextBox
        Me.Text134 = New System.Windows.Forms.TextBox
        Me.Text132 = New System.Windows.Forms.TextBox
        Me.Text131 = New System.Windows.Forms.TextBox
        Me.Text129 = New System.Windows.Forms.TextBox
        Me.Text128 = New System.Windows.Forms.TextBox
        Me.Text127 = New System.Windows.Forms.TextBox
        Me.Text126 = New System.Windows.Forms.TextBox
        Me.Text123 = New System.Windows.Forms.TextBox
        Me.Text121 = New System.Windows.Forms.TextBox
        Me.Text120 = New System.Windows.Forms.TextBox
        Me.Text119 = New System.Windows.Forms.TextBox
        Me.Text118 = New System.Windows.Forms.TextBox
        Me.Text117 = New System.Windows.Forms.TextBox
        Me.Text115 = New System.Windows.Forms.TextBox
        Me.Text114 = New System.Windows.Forms.TextBox
        Me.Text113 = New System.Windows.Forms.TextBox
        Me.Text100 = New System.Windows.Forms.TextBox
        Me.Text99 = New System.Windows.Forms.TextBox
        Me.Text97 = New System.Windows.Forms.TextBox
        Me.Text96 = New System.Windows.Forms.TextBox
        Me.Text95 = New System.Windows.Forms.TextBox
        Me.Text94 = New System.Windows.Forms.TextBox
        Me.Text93 = New System.Windows.Forms.TextBox
        Me.Text91 = New System.Windows.Forms.TextBox
        Me.Text90 = New System.Windows.Forms.TextBox
        Me.Text89 = New System.Windows.Forms.TextBox
        Me.Text88 = New System.Windows.Forms.TextBox
        Me.Text87 = New System.Windows.Forms.TextBox
        Me.Text85 = New System.Windows.Forms.TextBox
        Me.Text84 = New System.Windows.Forms.TextBox
        Me.Text9 = New System.Windows.Forms.TextBox
        Me.Text83 = New System.Windows.Forms.TextBox
        Me.Text82 = New System.Windows.Forms.TextBox
        Me.Text80 = New System.Windows.Forms.TextBox
        Me.Text79 = New System.Windows.Forms.TextBox
        Me.Text78 = New System.Windows.Forms.TextBox
        Me.Text77 = New System.Windows.Forms.TextBox
        Me.Text76 = New System.Windows.Forms.TextBox
        Me.Text74 = New System.Windows.Forms.TextBox
        Me.Text73 = New System.Windows.Forms.TextBox
        Me.Text72 = New System.Windows.Forms.TextBox
        Me.Text71 = New System.Windows.Forms.TextBox
        Me.Text69 = New System.Windows.Forms.TextBox
        Me.Text68 = New System.Windows.Forms.TextBox
        Me.Text10 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text16 = New System.Windows.Forms.TextBox
        Me.Text14 = New System.Windows.Forms.TextBox
        Me.Text13 = New System.Windows.Forms.TextBox
        Me.Text12 = New System.Windows.Forms.TextBox
        Me.Text11 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Command1 = New System.Windows.Forms.Button
        Me.Text18 = New System.Windows.Forms.TextBox
        Me.Text17 = New System.Windows.Forms.TextBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
        Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Label6 = New System.Windows.Forms.Label
        Me.Text141 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.MainMenu1.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(579, 24)
        Me.MainMenu1.TabIndex = 180
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuClose, Me.mnuSaveAs, Me.mnuPrint, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(67, 20)
        Me.mnuFile.Text = "ファイル(&F)"
        '
        'mnuNew
        '
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.Size = New System.Drawing.Size(186, 22)
        Me.mnuNew.Text = "新規作成(N)"
        '
        'mnuOpen
        '
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.Size = New System.Drawing.Size(186, 22)
        Me.mnuOpen.Text = "開く(&O)..."
        '
        'mnuClose
        '
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.Size = New System.Drawing.Size(186, 22)
        Me.mnuClose.Text = "閉じる(C)"
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(186, 22)
        Me.mnuSaveAs.Text = "名前を付けて保存(&A)..."
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(186, 22)
        Me.mnuPrint.Text = "印刷(&P)..."
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(186, 22)
        Me.mnuExit.Text = "終了(X)"
        '
        'Text140
        '
        Me.Text140.AcceptsReturn = True
        Me.Text140.BackColor = System.Drawing.SystemColors.Window
        Me.Text140.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text140.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text140.Location = New System.Drawing.Point(402, 31)
        Me.Text140.MaxLength = 0
        Me.Text140.Name = "Text140"
        Me.Text140.Size = New System.Drawing.Size(151, 19)
        Me.Text140.TabIndex = 179
        Me.Text140.Visible = False
        '
        'Text65
        '
        Me.Text65.AcceptsReturn = True
        Me.Text65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text65.Location = New System.Drawing.Point(448, 616)
        Me.Text65.MaxLength = 0
        Me.Text65.Name = "Text65"
        Me.Text65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text65.Size = New System.Drawing.Size(65, 19)
        Me.Text65.TabIndex = 155
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.SystemColors.Window
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Location = New System.Drawing.Point(344, 104)
        Me.Text8.MaxLength = 0
        Me.Text8.Name = "Text8"
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text8.Size = New System.Drawing.Size(105, 19)
        Me.Text8.TabIndex = 137
        Me.Text8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(344, 80)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(105, 19)
        Me.Text3.TabIndex = 136
        Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.White
        Me.Frame3.Controls.Add(Me.Text139)
        Me.Frame3.Controls.Add(Me.Text138)
        Me.Frame3.Controls.Add(Me.Text137)
        Me.Frame3.Controls.Add(Me.Text136)
        Me.Frame3.Controls.Add(Me.Text135)
        Me.Frame3.Controls.Add(Me.Text133)
        Me.Frame3.Controls.Add(Me.Text130)
        Me.Frame3.Controls.Add(Me.Text125)
        Me.Frame3.Controls.Add(Me.Text124)
        Me.Frame3.Controls.Add(Me.Text122)
        Me.Frame3.Controls.Add(Me.Text116)
        Me.Frame3.Controls.Add(Me.Text59)
        Me.Frame3.Controls.Add(Me.Text53)
        Me.Frame3.Controls.Add(Me.Text47)
        Me.Frame3.Controls.Add(Me.Text41)
        Me.Frame3.Controls.Add(Me.Text35)
        Me.Frame3.Controls.Add(Me.Text29)
        Me.Frame3.Controls.Add(Me.Text25)
        Me.Frame3.Controls.Add(Me.Text112)
        Me.Frame3.Controls.Add(Me.Text110)
        Me.Frame3.Controls.Add(Me.Text109)
        Me.Frame3.Controls.Add(Me.Text108)
        Me.Frame3.Controls.Add(Me.Text107)
        Me.Frame3.Controls.Add(Me.Text106)
        Me.Frame3.Controls.Add(Me.Text104)
        Me.Frame3.Controls.Add(Me.Text103)
        Me.Frame3.Controls.Add(Me.Text102)
        Me.Frame3.Controls.Add(Me.Text101)
        Me.Frame3.Controls.Add(Me.Text66)
        Me.Frame3.Controls.Add(Me.Text64)
        Me.Frame3.Controls.Add(Me.Text63)
        Me.Frame3.Controls.Add(Me.Text62)
        Me.Frame3.Controls.Add(Me.Text61)
        Me.Frame3.Controls.Add(Me.Text60)
        Me.Frame3.Controls.Add(Me.Text58)
        Me.Frame3.Controls.Add(Me.Text57)
        Me.Frame3.Controls.Add(Me.Text56)
        Me.Frame3.Controls.Add(Me.Text55)
        Me.Frame3.Controls.Add(Me.Text54)
        Me.Frame3.Controls.Add(Me.Text52)
        Me.Frame3.Controls.Add(Me.Text51)
        Me.Frame3.Controls.Add(Me.Text50)
        Me.Frame3.Controls.Add(Me.Text49)
        Me.Frame3.Controls.Add(Me.Text48)
        Me.Frame3.Controls.Add(Me.Text46)
        Me.Frame3.Controls.Add(Me.Text45)
        Me.Frame3.Controls.Add(Me.Text44)
        Me.Frame3.Controls.Add(Me.Text43)
        Me.Frame3.Controls.Add(Me.Text42)
        Me.Frame3.Controls.Add(Me.Text40)
        Me.Frame3.Controls.Add(Me.Text39)
        Me.Frame3.Controls.Add(Me.Text38)
        Me.Frame3.Controls.Add(Me.Text37)
        Me.Frame3.Controls.Add(Me.Text36)
        Me.Frame3.Controls.Add(Me.Text34)
        Me.Frame3.Controls.Add(Me.Text33)
        Me.Frame3.Controls.Add(Me.Text32)
        Me.Frame3.Controls.Add(Me.Text31)
        Me.Frame3.Controls.Add(Me.Text30)
        Me.Frame3.Controls.Add(Me.Text28)
        Me.Frame3.Controls.Add(Me.Text27)
        Me.Frame3.Controls.Add(Me.Text26)
        Me.Frame3.Controls.Add(Me.Text24)
        Me.Frame3.Controls.Add(Me.Text23)
        Me.Frame3.Controls.Add(Me.Text22)
        Me.Frame3.Controls.Add(Me.Text21)
        Me.Frame3.Controls.Add(Me.Text20)
        Me.Frame3.Controls.Add(Me.Text19)
        Me.Frame3.Controls.Add(Me.Label40)
        Me.Frame3.Controls.Add(Me.Label38)
        Me.Frame3.Controls.Add(Me.Label50)
        Me.Frame3.Controls.Add(Me.Label49)
        Me.Frame3.Controls.Add(Me.Label36)
        Me.Frame3.Controls.Add(Me.Label23)
        Me.Frame3.Controls.Add(Me.Label20)
        Me.Frame3.Controls.Add(Me.Label35)
        Me.Frame3.Controls.Add(Me.Label39)
        Me.Frame3.Controls.Add(Me.Label17)
        Me.Frame3.Controls.Add(Me.Label37)
        Me.Frame3.Controls.Add(Me.Label34)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(24, 360)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(529, 249)
        Me.Frame3.TabIndex = 25
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "減らす飲食品"
        '
        'Text139
        '
        Me.Text139.AcceptsReturn = True
        Me.Text139.BackColor = System.Drawing.SystemColors.Window
        Me.Text139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text139.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text139.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text139.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text139.Location = New System.Drawing.Point(16, 39)
        Me.Text139.MaxLength = 20
        Me.Text139.Name = "Text139"
        Me.Text139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text139.Size = New System.Drawing.Size(107, 18)
        Me.Text139.TabIndex = 189
        Me.Text139.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text138
        '
        Me.Text138.AcceptsReturn = True
        Me.Text138.BackColor = System.Drawing.SystemColors.Window
        Me.Text138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text138.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text138.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text138.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text138.Location = New System.Drawing.Point(16, 55)
        Me.Text138.MaxLength = 20
        Me.Text138.Name = "Text138"
        Me.Text138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text138.Size = New System.Drawing.Size(107, 18)
        Me.Text138.TabIndex = 188
        Me.Text138.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text137
        '
        Me.Text137.AcceptsReturn = True
        Me.Text137.BackColor = System.Drawing.SystemColors.Window
        Me.Text137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text137.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text137.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text137.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text137.Location = New System.Drawing.Point(16, 71)
        Me.Text137.MaxLength = 20
        Me.Text137.Name = "Text137"
        Me.Text137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text137.Size = New System.Drawing.Size(107, 18)
        Me.Text137.TabIndex = 187
        Me.Text137.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text136
        '
        Me.Text136.AcceptsReturn = True
        Me.Text136.BackColor = System.Drawing.SystemColors.Window
        Me.Text136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text136.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text136.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text136.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text136.Location = New System.Drawing.Point(16, 87)
        Me.Text136.MaxLength = 20
        Me.Text136.Name = "Text136"
        Me.Text136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text136.Size = New System.Drawing.Size(107, 18)
        Me.Text136.TabIndex = 186
        Me.Text136.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text135
        '
        Me.Text135.AcceptsReturn = True
        Me.Text135.BackColor = System.Drawing.SystemColors.Window
        Me.Text135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text135.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text135.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text135.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text135.Location = New System.Drawing.Point(16, 103)
        Me.Text135.MaxLength = 20
        Me.Text135.Name = "Text135"
        Me.Text135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text135.Size = New System.Drawing.Size(107, 18)
        Me.Text135.TabIndex = 185
        Me.Text135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text133
        '
        Me.Text133.AcceptsReturn = True
        Me.Text133.BackColor = System.Drawing.SystemColors.Window
        Me.Text133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text133.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text133.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text133.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text133.Location = New System.Drawing.Point(16, 119)
        Me.Text133.MaxLength = 20
        Me.Text133.Name = "Text133"
        Me.Text133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text133.Size = New System.Drawing.Size(107, 18)
        Me.Text133.TabIndex = 184
        Me.Text133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text130
        '
        Me.Text130.AcceptsReturn = True
        Me.Text130.BackColor = System.Drawing.SystemColors.Window
        Me.Text130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text130.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text130.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text130.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text130.Location = New System.Drawing.Point(16, 135)
        Me.Text130.MaxLength = 20
        Me.Text130.Name = "Text130"
        Me.Text130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text130.Size = New System.Drawing.Size(107, 18)
        Me.Text130.TabIndex = 183
        Me.Text130.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text125
        '
        Me.Text125.AcceptsReturn = True
        Me.Text125.BackColor = System.Drawing.SystemColors.Window
        Me.Text125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text125.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text125.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text125.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text125.Location = New System.Drawing.Point(16, 151)
        Me.Text125.MaxLength = 20
        Me.Text125.Name = "Text125"
        Me.Text125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text125.Size = New System.Drawing.Size(107, 18)
        Me.Text125.TabIndex = 182
        Me.Text125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text124
        '
        Me.Text124.AcceptsReturn = True
        Me.Text124.BackColor = System.Drawing.SystemColors.Window
        Me.Text124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text124.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text124.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text124.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text124.Location = New System.Drawing.Point(16, 167)
        Me.Text124.MaxLength = 20
        Me.Text124.Name = "Text124"
        Me.Text124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text124.Size = New System.Drawing.Size(107, 18)
        Me.Text124.TabIndex = 181
        Me.Text124.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text122
        '
        Me.Text122.AcceptsReturn = True
        Me.Text122.BackColor = System.Drawing.SystemColors.Window
        Me.Text122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text122.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text122.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text122.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text122.Location = New System.Drawing.Point(16, 183)
        Me.Text122.MaxLength = 20
        Me.Text122.Name = "Text122"
        Me.Text122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text122.Size = New System.Drawing.Size(107, 18)
        Me.Text122.TabIndex = 180
        Me.Text122.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text116
        '
        Me.Text116.AcceptsReturn = True
        Me.Text116.BackColor = System.Drawing.SystemColors.Window
        Me.Text116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text116.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text116.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text116.Location = New System.Drawing.Point(16, 199)
        Me.Text116.MaxLength = 20
        Me.Text116.Name = "Text116"
        Me.Text116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text116.Size = New System.Drawing.Size(107, 18)
        Me.Text116.TabIndex = 179
        Me.Text116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text59
        '
        Me.Text59.AcceptsReturn = True
        Me.Text59.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text59.Location = New System.Drawing.Point(440, 222)
        Me.Text59.MaxLength = 0
        Me.Text59.Name = "Text59"
        Me.Text59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text59.Size = New System.Drawing.Size(49, 19)
        Me.Text59.TabIndex = 147
        Me.Text59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text53
        '
        Me.Text53.AcceptsReturn = True
        Me.Text53.BackColor = System.Drawing.SystemColors.Window
        Me.Text53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text53.Location = New System.Drawing.Point(346, 222)
        Me.Text53.MaxLength = 0
        Me.Text53.Name = "Text53"
        Me.Text53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text53.Size = New System.Drawing.Size(49, 19)
        Me.Text53.TabIndex = 146
        Me.Text53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text47
        '
        Me.Text47.AcceptsReturn = True
        Me.Text47.BackColor = System.Drawing.SystemColors.Window
        Me.Text47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text47.Location = New System.Drawing.Point(440, 200)
        Me.Text47.MaxLength = 0
        Me.Text47.Name = "Text47"
        Me.Text47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text47.Size = New System.Drawing.Size(49, 19)
        Me.Text47.TabIndex = 144
        Me.Text47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text41
        '
        Me.Text41.AcceptsReturn = True
        Me.Text41.BackColor = System.Drawing.SystemColors.Window
        Me.Text41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.Location = New System.Drawing.Point(346, 200)
        Me.Text41.MaxLength = 0
        Me.Text41.Name = "Text41"
        Me.Text41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text41.Size = New System.Drawing.Size(49, 19)
        Me.Text41.TabIndex = 143
        Me.Text41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text35
        '
        Me.Text35.AcceptsReturn = True
        Me.Text35.BackColor = System.Drawing.SystemColors.Window
        Me.Text35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text35.Location = New System.Drawing.Point(280, 200)
        Me.Text35.MaxLength = 0
        Me.Text35.Name = "Text35"
        Me.Text35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text35.Size = New System.Drawing.Size(33, 19)
        Me.Text35.TabIndex = 142
        Me.Text35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text29
        '
        Me.Text29.AcceptsReturn = True
        Me.Text29.BackColor = System.Drawing.SystemColors.Window
        Me.Text29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text29.Location = New System.Drawing.Point(202, 200)
        Me.Text29.MaxLength = 0
        Me.Text29.Name = "Text29"
        Me.Text29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text29.Size = New System.Drawing.Size(49, 19)
        Me.Text29.TabIndex = 141
        Me.Text29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text25
        '
        Me.Text25.AcceptsReturn = True
        Me.Text25.BackColor = System.Drawing.SystemColors.Window
        Me.Text25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text25.Location = New System.Drawing.Point(144, 200)
        Me.Text25.MaxLength = 0
        Me.Text25.Name = "Text25"
        Me.Text25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text25.Size = New System.Drawing.Size(41, 19)
        Me.Text25.TabIndex = 140
        Me.Text25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text112
        '
        Me.Text112.AcceptsReturn = True
        Me.Text112.BackColor = System.Drawing.SystemColors.Window
        Me.Text112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text112.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text112.Location = New System.Drawing.Point(440, 184)
        Me.Text112.MaxLength = 0
        Me.Text112.Name = "Text112"
        Me.Text112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text112.Size = New System.Drawing.Size(49, 19)
        Me.Text112.TabIndex = 117
        Me.Text112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text110
        '
        Me.Text110.AcceptsReturn = True
        Me.Text110.BackColor = System.Drawing.SystemColors.Window
        Me.Text110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text110.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text110.Location = New System.Drawing.Point(346, 184)
        Me.Text110.MaxLength = 0
        Me.Text110.Name = "Text110"
        Me.Text110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text110.Size = New System.Drawing.Size(49, 19)
        Me.Text110.TabIndex = 116
        Me.Text110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text109
        '
        Me.Text109.AcceptsReturn = True
        Me.Text109.BackColor = System.Drawing.SystemColors.Window
        Me.Text109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text109.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text109.Location = New System.Drawing.Point(280, 184)
        Me.Text109.MaxLength = 0
        Me.Text109.Name = "Text109"
        Me.Text109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text109.Size = New System.Drawing.Size(33, 19)
        Me.Text109.TabIndex = 115
        Me.Text109.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text108
        '
        Me.Text108.AcceptsReturn = True
        Me.Text108.BackColor = System.Drawing.SystemColors.Window
        Me.Text108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text108.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text108.Location = New System.Drawing.Point(202, 184)
        Me.Text108.MaxLength = 0
        Me.Text108.Name = "Text108"
        Me.Text108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text108.Size = New System.Drawing.Size(49, 19)
        Me.Text108.TabIndex = 114
        Me.Text108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text107
        '
        Me.Text107.AcceptsReturn = True
        Me.Text107.BackColor = System.Drawing.SystemColors.Window
        Me.Text107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text107.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text107.Location = New System.Drawing.Point(144, 184)
        Me.Text107.MaxLength = 0
        Me.Text107.Name = "Text107"
        Me.Text107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text107.Size = New System.Drawing.Size(41, 19)
        Me.Text107.TabIndex = 113
        Me.Text107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text106
        '
        Me.Text106.AcceptsReturn = True
        Me.Text106.BackColor = System.Drawing.SystemColors.Window
        Me.Text106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text106.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text106.Location = New System.Drawing.Point(440, 168)
        Me.Text106.MaxLength = 0
        Me.Text106.Name = "Text106"
        Me.Text106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text106.Size = New System.Drawing.Size(49, 19)
        Me.Text106.TabIndex = 112
        Me.Text106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text104
        '
        Me.Text104.AcceptsReturn = True
        Me.Text104.BackColor = System.Drawing.SystemColors.Window
        Me.Text104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text104.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text104.Location = New System.Drawing.Point(346, 168)
        Me.Text104.MaxLength = 0
        Me.Text104.Name = "Text104"
        Me.Text104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text104.Size = New System.Drawing.Size(49, 19)
        Me.Text104.TabIndex = 111
        Me.Text104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text103
        '
        Me.Text103.AcceptsReturn = True
        Me.Text103.BackColor = System.Drawing.SystemColors.Window
        Me.Text103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text103.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text103.Location = New System.Drawing.Point(280, 168)
        Me.Text103.MaxLength = 0
        Me.Text103.Name = "Text103"
        Me.Text103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text103.Size = New System.Drawing.Size(33, 19)
        Me.Text103.TabIndex = 110
        Me.Text103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text102
        '
        Me.Text102.AcceptsReturn = True
        Me.Text102.BackColor = System.Drawing.SystemColors.Window
        Me.Text102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text102.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text102.Location = New System.Drawing.Point(202, 168)
        Me.Text102.MaxLength = 0
        Me.Text102.Name = "Text102"
        Me.Text102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text102.Size = New System.Drawing.Size(49, 19)
        Me.Text102.TabIndex = 109
        Me.Text102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text101
        '
        Me.Text101.AcceptsReturn = True
        Me.Text101.BackColor = System.Drawing.SystemColors.Window
        Me.Text101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text101.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text101.Location = New System.Drawing.Point(144, 168)
        Me.Text101.MaxLength = 0
        Me.Text101.Name = "Text101"
        Me.Text101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text101.Size = New System.Drawing.Size(41, 19)
        Me.Text101.TabIndex = 108
        Me.Text101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text66
        '
        Me.Text66.AcceptsReturn = True
        Me.Text66.BackColor = System.Drawing.SystemColors.Window
        Me.Text66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text66.Location = New System.Drawing.Point(440, 152)
        Me.Text66.MaxLength = 0
        Me.Text66.Name = "Text66"
        Me.Text66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text66.Size = New System.Drawing.Size(49, 19)
        Me.Text66.TabIndex = 67
        Me.Text66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text64
        '
        Me.Text64.AcceptsReturn = True
        Me.Text64.BackColor = System.Drawing.SystemColors.Window
        Me.Text64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text64.Location = New System.Drawing.Point(346, 152)
        Me.Text64.MaxLength = 0
        Me.Text64.Name = "Text64"
        Me.Text64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text64.Size = New System.Drawing.Size(49, 19)
        Me.Text64.TabIndex = 66
        Me.Text64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text63
        '
        Me.Text63.AcceptsReturn = True
        Me.Text63.BackColor = System.Drawing.SystemColors.Window
        Me.Text63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text63.Location = New System.Drawing.Point(280, 152)
        Me.Text63.MaxLength = 0
        Me.Text63.Name = "Text63"
        Me.Text63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text63.Size = New System.Drawing.Size(33, 19)
        Me.Text63.TabIndex = 65
        Me.Text63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text62
        '
        Me.Text62.AcceptsReturn = True
        Me.Text62.BackColor = System.Drawing.SystemColors.Window
        Me.Text62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text62.Location = New System.Drawing.Point(202, 152)
        Me.Text62.MaxLength = 0
        Me.Text62.Name = "Text62"
        Me.Text62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text62.Size = New System.Drawing.Size(49, 19)
        Me.Text62.TabIndex = 64
        Me.Text62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text61
        '
        Me.Text61.AcceptsReturn = True
        Me.Text61.BackColor = System.Drawing.SystemColors.Window
        Me.Text61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text61.Location = New System.Drawing.Point(144, 152)
        Me.Text61.MaxLength = 0
        Me.Text61.Name = "Text61"
        Me.Text61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text61.Size = New System.Drawing.Size(41, 19)
        Me.Text61.TabIndex = 63
        Me.Text61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text60
        '
        Me.Text60.AcceptsReturn = True
        Me.Text60.BackColor = System.Drawing.SystemColors.Window
        Me.Text60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text60.Location = New System.Drawing.Point(440, 136)
        Me.Text60.MaxLength = 0
        Me.Text60.Name = "Text60"
        Me.Text60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text60.Size = New System.Drawing.Size(49, 19)
        Me.Text60.TabIndex = 62
        Me.Text60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text58
        '
        Me.Text58.AcceptsReturn = True
        Me.Text58.BackColor = System.Drawing.SystemColors.Window
        Me.Text58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text58.Location = New System.Drawing.Point(346, 136)
        Me.Text58.MaxLength = 0
        Me.Text58.Name = "Text58"
        Me.Text58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text58.Size = New System.Drawing.Size(49, 19)
        Me.Text58.TabIndex = 61
        Me.Text58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text57
        '
        Me.Text57.AcceptsReturn = True
        Me.Text57.BackColor = System.Drawing.SystemColors.Window
        Me.Text57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text57.Location = New System.Drawing.Point(280, 136)
        Me.Text57.MaxLength = 0
        Me.Text57.Name = "Text57"
        Me.Text57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text57.Size = New System.Drawing.Size(33, 19)
        Me.Text57.TabIndex = 60
        Me.Text57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text56
        '
        Me.Text56.AcceptsReturn = True
        Me.Text56.BackColor = System.Drawing.SystemColors.Window
        Me.Text56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text56.Location = New System.Drawing.Point(202, 136)
        Me.Text56.MaxLength = 0
        Me.Text56.Name = "Text56"
        Me.Text56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text56.Size = New System.Drawing.Size(49, 19)
        Me.Text56.TabIndex = 59
        Me.Text56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text55
        '
        Me.Text55.AcceptsReturn = True
        Me.Text55.BackColor = System.Drawing.SystemColors.Window
        Me.Text55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text55.Location = New System.Drawing.Point(144, 136)
        Me.Text55.MaxLength = 0
        Me.Text55.Name = "Text55"
        Me.Text55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text55.Size = New System.Drawing.Size(41, 19)
        Me.Text55.TabIndex = 58
        Me.Text55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text54
        '
        Me.Text54.AcceptsReturn = True
        Me.Text54.BackColor = System.Drawing.SystemColors.Window
        Me.Text54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text54.Location = New System.Drawing.Point(440, 120)
        Me.Text54.MaxLength = 0
        Me.Text54.Name = "Text54"
        Me.Text54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text54.Size = New System.Drawing.Size(49, 19)
        Me.Text54.TabIndex = 57
        Me.Text54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text52
        '
        Me.Text52.AcceptsReturn = True
        Me.Text52.BackColor = System.Drawing.SystemColors.Window
        Me.Text52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text52.Location = New System.Drawing.Point(346, 120)
        Me.Text52.MaxLength = 0
        Me.Text52.Name = "Text52"
        Me.Text52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text52.Size = New System.Drawing.Size(49, 19)
        Me.Text52.TabIndex = 56
        Me.Text52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text51
        '
        Me.Text51.AcceptsReturn = True
        Me.Text51.BackColor = System.Drawing.SystemColors.Window
        Me.Text51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text51.Location = New System.Drawing.Point(280, 120)
        Me.Text51.MaxLength = 0
        Me.Text51.Name = "Text51"
        Me.Text51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text51.Size = New System.Drawing.Size(33, 19)
        Me.Text51.TabIndex = 55
        Me.Text51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text50
        '
        Me.Text50.AcceptsReturn = True
        Me.Text50.BackColor = System.Drawing.SystemColors.Window
        Me.Text50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.Location = New System.Drawing.Point(202, 120)
        Me.Text50.MaxLength = 0
        Me.Text50.Name = "Text50"
        Me.Text50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text50.Size = New System.Drawing.Size(49, 19)
        Me.Text50.TabIndex = 54
        Me.Text50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text49
        '
        Me.Text49.AcceptsReturn = True
        Me.Text49.BackColor = System.Drawing.SystemColors.Window
        Me.Text49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text49.Location = New System.Drawing.Point(144, 120)
        Me.Text49.MaxLength = 0
        Me.Text49.Name = "Text49"
        Me.Text49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text49.Size = New System.Drawing.Size(41, 19)
        Me.Text49.TabIndex = 53
        Me.Text49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text48
        '
        Me.Text48.AcceptsReturn = True
        Me.Text48.BackColor = System.Drawing.SystemColors.Window
        Me.Text48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text48.Location = New System.Drawing.Point(440, 104)
        Me.Text48.MaxLength = 0
        Me.Text48.Name = "Text48"
        Me.Text48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text48.Size = New System.Drawing.Size(49, 19)
        Me.Text48.TabIndex = 52
        Me.Text48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text46
        '
        Me.Text46.AcceptsReturn = True
        Me.Text46.BackColor = System.Drawing.SystemColors.Window
        Me.Text46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text46.Location = New System.Drawing.Point(346, 104)
        Me.Text46.MaxLength = 0
        Me.Text46.Name = "Text46"
        Me.Text46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text46.Size = New System.Drawing.Size(49, 19)
        Me.Text46.TabIndex = 51
        Me.Text46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text45
        '
        Me.Text45.AcceptsReturn = True
        Me.Text45.BackColor = System.Drawing.SystemColors.Window
        Me.Text45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.Location = New System.Drawing.Point(280, 104)
        Me.Text45.MaxLength = 0
        Me.Text45.Name = "Text45"
        Me.Text45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text45.Size = New System.Drawing.Size(33, 19)
        Me.Text45.TabIndex = 50
        Me.Text45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text44
        '
        Me.Text44.AcceptsReturn = True
        Me.Text44.BackColor = System.Drawing.SystemColors.Window
        Me.Text44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text44.Location = New System.Drawing.Point(202, 104)
        Me.Text44.MaxLength = 0
        Me.Text44.Name = "Text44"
        Me.Text44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text44.Size = New System.Drawing.Size(49, 19)
        Me.Text44.TabIndex = 49
        Me.Text44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text43
        '
        Me.Text43.AcceptsReturn = True
        Me.Text43.BackColor = System.Drawing.SystemColors.Window
        Me.Text43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text43.Location = New System.Drawing.Point(144, 104)
        Me.Text43.MaxLength = 0
        Me.Text43.Name = "Text43"
        Me.Text43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text43.Size = New System.Drawing.Size(41, 19)
        Me.Text43.TabIndex = 48
        Me.Text43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text42
        '
        Me.Text42.AcceptsReturn = True
        Me.Text42.BackColor = System.Drawing.SystemColors.Window
        Me.Text42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text42.Location = New System.Drawing.Point(440, 88)
        Me.Text42.MaxLength = 0
        Me.Text42.Name = "Text42"
        Me.Text42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text42.Size = New System.Drawing.Size(49, 19)
        Me.Text42.TabIndex = 47
        Me.Text42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text40
        '
        Me.Text40.AcceptsReturn = True
        Me.Text40.BackColor = System.Drawing.SystemColors.Window
        Me.Text40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text40.Location = New System.Drawing.Point(346, 88)
        Me.Text40.MaxLength = 0
        Me.Text40.Name = "Text40"
        Me.Text40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text40.Size = New System.Drawing.Size(49, 19)
        Me.Text40.TabIndex = 46
        Me.Text40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text39
        '
        Me.Text39.AcceptsReturn = True
        Me.Text39.BackColor = System.Drawing.SystemColors.Window
        Me.Text39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text39.Location = New System.Drawing.Point(280, 88)
        Me.Text39.MaxLength = 0
        Me.Text39.Name = "Text39"
        Me.Text39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text39.Size = New System.Drawing.Size(33, 19)
        Me.Text39.TabIndex = 45
        Me.Text39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text38
        '
        Me.Text38.AcceptsReturn = True
        Me.Text38.BackColor = System.Drawing.SystemColors.Window
        Me.Text38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text38.Location = New System.Drawing.Point(202, 88)
        Me.Text38.MaxLength = 0
        Me.Text38.Name = "Text38"
        Me.Text38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text38.Size = New System.Drawing.Size(49, 19)
        Me.Text38.TabIndex = 44
        Me.Text38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text37
        '
        Me.Text37.AcceptsReturn = True
        Me.Text37.BackColor = System.Drawing.SystemColors.Window
        Me.Text37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text37.Location = New System.Drawing.Point(144, 88)
        Me.Text37.MaxLength = 0
        Me.Text37.Name = "Text37"
        Me.Text37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text37.Size = New System.Drawing.Size(41, 19)
        Me.Text37.TabIndex = 43
        Me.Text37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text36
        '
        Me.Text36.AcceptsReturn = True
        Me.Text36.BackColor = System.Drawing.SystemColors.Window
        Me.Text36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text36.Location = New System.Drawing.Point(440, 72)
        Me.Text36.MaxLength = 0
        Me.Text36.Name = "Text36"
        Me.Text36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text36.Size = New System.Drawing.Size(49, 19)
        Me.Text36.TabIndex = 42
        Me.Text36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text34
        '
        Me.Text34.AcceptsReturn = True
        Me.Text34.BackColor = System.Drawing.SystemColors.Window
        Me.Text34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text34.Location = New System.Drawing.Point(346, 72)
        Me.Text34.MaxLength = 0
        Me.Text34.Name = "Text34"
        Me.Text34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text34.Size = New System.Drawing.Size(49, 19)
        Me.Text34.TabIndex = 41
        Me.Text34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text33
        '
        Me.Text33.AcceptsReturn = True
        Me.Text33.BackColor = System.Drawing.SystemColors.Window
        Me.Text33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text33.Location = New System.Drawing.Point(280, 72)
        Me.Text33.MaxLength = 0
        Me.Text33.Name = "Text33"
        Me.Text33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text33.Size = New System.Drawing.Size(33, 19)
        Me.Text33.TabIndex = 40
        Me.Text33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text32
        '
        Me.Text32.AcceptsReturn = True
        Me.Text32.BackColor = System.Drawing.SystemColors.Window
        Me.Text32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text32.Location = New System.Drawing.Point(202, 72)
        Me.Text32.MaxLength = 0
        Me.Text32.Name = "Text32"
        Me.Text32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text32.Size = New System.Drawing.Size(49, 19)
        Me.Text32.TabIndex = 39
        Me.Text32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text31
        '
        Me.Text31.AcceptsReturn = True
        Me.Text31.BackColor = System.Drawing.SystemColors.Window
        Me.Text31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text31.Location = New System.Drawing.Point(144, 72)
        Me.Text31.MaxLength = 0
        Me.Text31.Name = "Text31"
        Me.Text31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text31.Size = New System.Drawing.Size(41, 19)
        Me.Text31.TabIndex = 38
        Me.Text31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text30
        '
        Me.Text30.AcceptsReturn = True
        Me.Text30.BackColor = System.Drawing.SystemColors.Window
        Me.Text30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text30.Location = New System.Drawing.Point(440, 56)
        Me.Text30.MaxLength = 0
        Me.Text30.Name = "Text30"
        Me.Text30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text30.Size = New System.Drawing.Size(49, 19)
        Me.Text30.TabIndex = 37
        Me.Text30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text28
        '
        Me.Text28.AcceptsReturn = True
        Me.Text28.BackColor = System.Drawing.SystemColors.Window
        Me.Text28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text28.Location = New System.Drawing.Point(346, 56)
        Me.Text28.MaxLength = 0
        Me.Text28.Name = "Text28"
        Me.Text28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text28.Size = New System.Drawing.Size(49, 19)
        Me.Text28.TabIndex = 36
        Me.Text28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text27
        '
        Me.Text27.AcceptsReturn = True
        Me.Text27.BackColor = System.Drawing.SystemColors.Window
        Me.Text27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text27.Location = New System.Drawing.Point(280, 56)
        Me.Text27.MaxLength = 0
        Me.Text27.Name = "Text27"
        Me.Text27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text27.Size = New System.Drawing.Size(33, 19)
        Me.Text27.TabIndex = 35
        Me.Text27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text26
        '
        Me.Text26.AcceptsReturn = True
        Me.Text26.BackColor = System.Drawing.SystemColors.Window
        Me.Text26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text26.Location = New System.Drawing.Point(440, 40)
        Me.Text26.MaxLength = 0
        Me.Text26.Name = "Text26"
        Me.Text26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text26.Size = New System.Drawing.Size(49, 19)
        Me.Text26.TabIndex = 34
        Me.Text26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text24
        '
        Me.Text24.AcceptsReturn = True
        Me.Text24.BackColor = System.Drawing.SystemColors.Window
        Me.Text24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text24.Location = New System.Drawing.Point(346, 40)
        Me.Text24.MaxLength = 0
        Me.Text24.Name = "Text24"
        Me.Text24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text24.Size = New System.Drawing.Size(49, 19)
        Me.Text24.TabIndex = 33
        Me.Text24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text23
        '
        Me.Text23.AcceptsReturn = True
        Me.Text23.BackColor = System.Drawing.SystemColors.Window
        Me.Text23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text23.Location = New System.Drawing.Point(280, 40)
        Me.Text23.MaxLength = 0
        Me.Text23.Name = "Text23"
        Me.Text23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text23.Size = New System.Drawing.Size(33, 19)
        Me.Text23.TabIndex = 32
        Me.Text23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text22
        '
        Me.Text22.AcceptsReturn = True
        Me.Text22.BackColor = System.Drawing.SystemColors.Window
        Me.Text22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text22.Location = New System.Drawing.Point(202, 56)
        Me.Text22.MaxLength = 0
        Me.Text22.Name = "Text22"
        Me.Text22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text22.Size = New System.Drawing.Size(49, 19)
        Me.Text22.TabIndex = 30
        Me.Text22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text21
        '
        Me.Text21.AcceptsReturn = True
        Me.Text21.BackColor = System.Drawing.SystemColors.Window
        Me.Text21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text21.Location = New System.Drawing.Point(144, 56)
        Me.Text21.MaxLength = 0
        Me.Text21.Name = "Text21"
        Me.Text21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text21.Size = New System.Drawing.Size(41, 19)
        Me.Text21.TabIndex = 29
        Me.Text21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text20
        '
        Me.Text20.AcceptsReturn = True
        Me.Text20.BackColor = System.Drawing.SystemColors.Window
        Me.Text20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text20.Location = New System.Drawing.Point(202, 40)
        Me.Text20.MaxLength = 0
        Me.Text20.Name = "Text20"
        Me.Text20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text20.Size = New System.Drawing.Size(49, 19)
        Me.Text20.TabIndex = 28
        Me.Text20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text19
        '
        Me.Text19.AcceptsReturn = True
        Me.Text19.BackColor = System.Drawing.SystemColors.Window
        Me.Text19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text19.Location = New System.Drawing.Point(144, 40)
        Me.Text19.MaxLength = 0
        Me.Text19.Name = "Text19"
        Me.Text19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text19.Size = New System.Drawing.Size(41, 19)
        Me.Text19.TabIndex = 27
        Me.Text19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(448, 24)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(41, 17)
        Me.Label40.TabIndex = 107
        Me.Label40.Text = "6か月"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(354, 25)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(41, 17)
        Me.Label38.TabIndex = 106
        Me.Label38.Text = "3か月"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.Window
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(416, 222)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(17, 17)
        Me.Label50.TabIndex = 154
        Me.Label50.Text = "E"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.SystemColors.Window
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(328, 224)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(9, 17)
        Me.Label49.TabIndex = 153
        Me.Label49.Text = "D"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(353, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(145, 14)
        Me.Label36.TabIndex = 104
        Me.Label36.Text = "トータルの削減カロリー"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(259, 11)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(81, 9)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "１週間あたりの"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(124, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(68, 10)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "単位あたりの"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(198, 10)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(63, 10)
        Me.Label35.TabIndex = 103
        Me.Label35.Text = "１回あたりの"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(192, 224)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(121, 17)
        Me.Label39.TabIndex = 145
        Me.Label39.Text = "削減カロリーの合計"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(129, 25)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(68, 17)
        Me.Label17.TabIndex = 139
        Me.Label17.Text = "摂取カロリー"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(280, 24)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(35, 13)
        Me.Label37.TabIndex = 105
        Me.Label37.Text = "回数"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(192, 25)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(78, 13)
        Me.Label34.TabIndex = 102
        Me.Label34.Text = "削減量(g;ml;枚)"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.White
        Me.Frame2.Controls.Add(Me.Text111)
        Me.Frame2.Controls.Add(Me.Text105)
        Me.Frame2.Controls.Add(Me.Text98)
        Me.Frame2.Controls.Add(Me.Text92)
        Me.Frame2.Controls.Add(Me.Text86)
        Me.Frame2.Controls.Add(Me.Text81)
        Me.Frame2.Controls.Add(Me.Text75)
        Me.Frame2.Controls.Add(Me.Text70)
        Me.Frame2.Controls.Add(Me.Text67)
        Me.Frame2.Controls.Add(Me.Text15)
        Me.Frame2.Controls.Add(Me.Text134)
        Me.Frame2.Controls.Add(Me.Text132)
        Me.Frame2.Controls.Add(Me.Text131)
        Me.Frame2.Controls.Add(Me.Text129)
        Me.Frame2.Controls.Add(Me.Text128)
        Me.Frame2.Controls.Add(Me.Text127)
        Me.Frame2.Controls.Add(Me.Text126)
        Me.Frame2.Controls.Add(Me.Text123)
        Me.Frame2.Controls.Add(Me.Text121)
        Me.Frame2.Controls.Add(Me.Text120)
        Me.Frame2.Controls.Add(Me.Text119)
        Me.Frame2.Controls.Add(Me.Text118)
        Me.Frame2.Controls.Add(Me.Text117)
        Me.Frame2.Controls.Add(Me.Text115)
        Me.Frame2.Controls.Add(Me.Text114)
        Me.Frame2.Controls.Add(Me.Text113)
        Me.Frame2.Controls.Add(Me.Text100)
        Me.Frame2.Controls.Add(Me.Text99)
        Me.Frame2.Controls.Add(Me.Text97)
        Me.Frame2.Controls.Add(Me.Text96)
        Me.Frame2.Controls.Add(Me.Text95)
        Me.Frame2.Controls.Add(Me.Text94)
        Me.Frame2.Controls.Add(Me.Text93)
        Me.Frame2.Controls.Add(Me.Text91)
        Me.Frame2.Controls.Add(Me.Text90)
        Me.Frame2.Controls.Add(Me.Text89)
        Me.Frame2.Controls.Add(Me.Text88)
        Me.Frame2.Controls.Add(Me.Text87)
        Me.Frame2.Controls.Add(Me.Text85)
        Me.Frame2.Controls.Add(Me.Text84)
        Me.Frame2.Controls.Add(Me.Text9)
        Me.Frame2.Controls.Add(Me.Text83)
        Me.Frame2.Controls.Add(Me.Text82)
        Me.Frame2.Controls.Add(Me.Text80)
        Me.Frame2.Controls.Add(Me.Text79)
        Me.Frame2.Controls.Add(Me.Text78)
        Me.Frame2.Controls.Add(Me.Text77)
        Me.Frame2.Controls.Add(Me.Text76)
        Me.Frame2.Controls.Add(Me.Text74)
        Me.Frame2.Controls.Add(Me.Text73)
        Me.Frame2.Controls.Add(Me.Text72)
        Me.Frame2.Controls.Add(Me.Text71)
        Me.Frame2.Controls.Add(Me.Text69)
        Me.Frame2.Controls.Add(Me.Text68)
        Me.Frame2.Controls.Add(Me.Text10)
        Me.Frame2.Controls.Add(Me.Text5)
        Me.Frame2.Controls.Add(Me.Text4)
        Me.Frame2.Controls.Add(Me.Text16)
        Me.Frame2.Controls.Add(Me.Text14)
        Me.Frame2.Controls.Add(Me.Text13)
        Me.Frame2.Controls.Add(Me.Text12)
        Me.Frame2.Controls.Add(Me.Text11)
        Me.Frame2.Controls.Add(Me.Label46)
        Me.Frame2.Controls.Add(Me.Label33)
        Me.Frame2.Controls.Add(Me.Label15)
        Me.Frame2.Controls.Add(Me.Label16)
        Me.Frame2.Controls.Add(Me.Label45)
        Me.Frame2.Controls.Add(Me.Label44)
        Me.Frame2.Controls.Add(Me.Label43)
        Me.Frame2.Controls.Add(Me.Label32)
        Me.Frame2.Controls.Add(Me.Label18)
        Me.Frame2.Controls.Add(Me.Label14)
        Me.Frame2.Controls.Add(Me.Label13)
        Me.Frame2.Controls.Add(Me.Label12)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(24, 128)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(529, 237)
        Me.Frame2.TabIndex = 9
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "運動"
        '
        'Text111
        '
        Me.Text111.AcceptsReturn = True
        Me.Text111.BackColor = System.Drawing.SystemColors.Window
        Me.Text111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text111.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text111.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text111.Location = New System.Drawing.Point(16, 40)
        Me.Text111.MaxLength = 20
        Me.Text111.Name = "Text111"
        Me.Text111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text111.Size = New System.Drawing.Size(107, 18)
        Me.Text111.TabIndex = 167
        Me.Text111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text105
        '
        Me.Text105.AcceptsReturn = True
        Me.Text105.BackColor = System.Drawing.SystemColors.Window
        Me.Text105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text105.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text105.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text105.Location = New System.Drawing.Point(16, 56)
        Me.Text105.MaxLength = 20
        Me.Text105.Name = "Text105"
        Me.Text105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text105.Size = New System.Drawing.Size(107, 18)
        Me.Text105.TabIndex = 166
        Me.Text105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text98
        '
        Me.Text98.AcceptsReturn = True
        Me.Text98.BackColor = System.Drawing.SystemColors.Window
        Me.Text98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text98.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text98.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text98.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text98.Location = New System.Drawing.Point(16, 72)
        Me.Text98.MaxLength = 20
        Me.Text98.Name = "Text98"
        Me.Text98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text98.Size = New System.Drawing.Size(107, 18)
        Me.Text98.TabIndex = 165
        Me.Text98.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text92
        '
        Me.Text92.AcceptsReturn = True
        Me.Text92.BackColor = System.Drawing.SystemColors.Window
        Me.Text92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text92.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text92.Location = New System.Drawing.Point(16, 88)
        Me.Text92.MaxLength = 20
        Me.Text92.Name = "Text92"
        Me.Text92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text92.Size = New System.Drawing.Size(107, 18)
        Me.Text92.TabIndex = 164
        Me.Text92.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text86
        '
        Me.Text86.AcceptsReturn = True
        Me.Text86.BackColor = System.Drawing.SystemColors.Window
        Me.Text86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text86.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text86.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text86.Location = New System.Drawing.Point(16, 104)
        Me.Text86.MaxLength = 20
        Me.Text86.Name = "Text86"
        Me.Text86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text86.Size = New System.Drawing.Size(107, 18)
        Me.Text86.TabIndex = 163
        Me.Text86.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text81
        '
        Me.Text81.AcceptsReturn = True
        Me.Text81.BackColor = System.Drawing.SystemColors.Window
        Me.Text81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text81.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text81.Location = New System.Drawing.Point(16, 120)
        Me.Text81.MaxLength = 20
        Me.Text81.Name = "Text81"
        Me.Text81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text81.Size = New System.Drawing.Size(107, 18)
        Me.Text81.TabIndex = 162
        Me.Text81.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text75
        '
        Me.Text75.AcceptsReturn = True
        Me.Text75.BackColor = System.Drawing.SystemColors.Window
        Me.Text75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text75.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text75.Location = New System.Drawing.Point(16, 136)
        Me.Text75.MaxLength = 20
        Me.Text75.Name = "Text75"
        Me.Text75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text75.Size = New System.Drawing.Size(107, 18)
        Me.Text75.TabIndex = 161
        Me.Text75.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text70
        '
        Me.Text70.AcceptsReturn = True
        Me.Text70.BackColor = System.Drawing.SystemColors.Window
        Me.Text70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text70.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text70.Location = New System.Drawing.Point(16, 152)
        Me.Text70.MaxLength = 20
        Me.Text70.Name = "Text70"
        Me.Text70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text70.Size = New System.Drawing.Size(107, 18)
        Me.Text70.TabIndex = 160
        Me.Text70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text67
        '
        Me.Text67.AcceptsReturn = True
        Me.Text67.BackColor = System.Drawing.SystemColors.Window
        Me.Text67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text67.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text67.Location = New System.Drawing.Point(16, 168)
        Me.Text67.MaxLength = 20
        Me.Text67.Name = "Text67"
        Me.Text67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text67.Size = New System.Drawing.Size(107, 18)
        Me.Text67.TabIndex = 159
        Me.Text67.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text15
        '
        Me.Text15.AcceptsReturn = True
        Me.Text15.BackColor = System.Drawing.SystemColors.Window
        Me.Text15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text15.Location = New System.Drawing.Point(16, 184)
        Me.Text15.MaxLength = 20
        Me.Text15.Name = "Text15"
        Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text15.Size = New System.Drawing.Size(107, 18)
        Me.Text15.TabIndex = 158
        Me.Text15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text134
        '
        Me.Text134.AcceptsReturn = True
        Me.Text134.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text134.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text134.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text134.Location = New System.Drawing.Point(440, 208)
        Me.Text134.MaxLength = 0
        Me.Text134.Name = "Text134"
        Me.Text134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text134.Size = New System.Drawing.Size(49, 19)
        Me.Text134.TabIndex = 134
        Me.Text134.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text132
        '
        Me.Text132.AcceptsReturn = True
        Me.Text132.BackColor = System.Drawing.SystemColors.Window
        Me.Text132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text132.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text132.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text132.Location = New System.Drawing.Point(346, 208)
        Me.Text132.MaxLength = 0
        Me.Text132.Name = "Text132"
        Me.Text132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text132.Size = New System.Drawing.Size(49, 19)
        Me.Text132.TabIndex = 133
        Me.Text132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text131
        '
        Me.Text131.AcceptsReturn = True
        Me.Text131.BackColor = System.Drawing.SystemColors.Window
        Me.Text131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text131.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text131.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text131.Location = New System.Drawing.Point(440, 184)
        Me.Text131.MaxLength = 8
        Me.Text131.Name = "Text131"
        Me.Text131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text131.Size = New System.Drawing.Size(49, 19)
        Me.Text131.TabIndex = 132
        Me.Text131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text129
        '
        Me.Text129.AcceptsReturn = True
        Me.Text129.BackColor = System.Drawing.SystemColors.Window
        Me.Text129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text129.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text129.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text129.Location = New System.Drawing.Point(346, 184)
        Me.Text129.MaxLength = 0
        Me.Text129.Name = "Text129"
        Me.Text129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text129.Size = New System.Drawing.Size(49, 19)
        Me.Text129.TabIndex = 131
        Me.Text129.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text128
        '
        Me.Text128.AcceptsReturn = True
        Me.Text128.BackColor = System.Drawing.SystemColors.Window
        Me.Text128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text128.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text128.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text128.Location = New System.Drawing.Point(280, 184)
        Me.Text128.MaxLength = 0
        Me.Text128.Name = "Text128"
        Me.Text128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text128.Size = New System.Drawing.Size(33, 19)
        Me.Text128.TabIndex = 130
        Me.Text128.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text127
        '
        Me.Text127.AcceptsReturn = True
        Me.Text127.BackColor = System.Drawing.SystemColors.Window
        Me.Text127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text127.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text127.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text127.Location = New System.Drawing.Point(202, 184)
        Me.Text127.MaxLength = 0
        Me.Text127.Name = "Text127"
        Me.Text127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text127.Size = New System.Drawing.Size(49, 19)
        Me.Text127.TabIndex = 129
        Me.Text127.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text126
        '
        Me.Text126.AcceptsReturn = True
        Me.Text126.BackColor = System.Drawing.SystemColors.Window
        Me.Text126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text126.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text126.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text126.Location = New System.Drawing.Point(144, 183)
        Me.Text126.MaxLength = 0
        Me.Text126.Name = "Text126"
        Me.Text126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text126.Size = New System.Drawing.Size(41, 19)
        Me.Text126.TabIndex = 128
        Me.Text126.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text123
        '
        Me.Text123.AcceptsReturn = True
        Me.Text123.BackColor = System.Drawing.SystemColors.Window
        Me.Text123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text123.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text123.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text123.Location = New System.Drawing.Point(440, 168)
        Me.Text123.MaxLength = 8
        Me.Text123.Name = "Text123"
        Me.Text123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text123.Size = New System.Drawing.Size(49, 19)
        Me.Text123.TabIndex = 126
        Me.Text123.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text121
        '
        Me.Text121.AcceptsReturn = True
        Me.Text121.BackColor = System.Drawing.SystemColors.Window
        Me.Text121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text121.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text121.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text121.Location = New System.Drawing.Point(346, 168)
        Me.Text121.MaxLength = 0
        Me.Text121.Name = "Text121"
        Me.Text121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text121.Size = New System.Drawing.Size(49, 19)
        Me.Text121.TabIndex = 125
        Me.Text121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text120
        '
        Me.Text120.AcceptsReturn = True
        Me.Text120.BackColor = System.Drawing.SystemColors.Window
        Me.Text120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text120.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text120.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text120.Location = New System.Drawing.Point(280, 168)
        Me.Text120.MaxLength = 0
        Me.Text120.Name = "Text120"
        Me.Text120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text120.Size = New System.Drawing.Size(33, 19)
        Me.Text120.TabIndex = 124
        Me.Text120.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text119
        '
        Me.Text119.AcceptsReturn = True
        Me.Text119.BackColor = System.Drawing.SystemColors.Window
        Me.Text119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text119.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text119.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text119.Location = New System.Drawing.Point(202, 168)
        Me.Text119.MaxLength = 0
        Me.Text119.Name = "Text119"
        Me.Text119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text119.Size = New System.Drawing.Size(49, 19)
        Me.Text119.TabIndex = 123
        Me.Text119.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text118
        '
        Me.Text118.AcceptsReturn = True
        Me.Text118.BackColor = System.Drawing.SystemColors.Window
        Me.Text118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text118.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text118.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text118.Location = New System.Drawing.Point(144, 167)
        Me.Text118.MaxLength = 0
        Me.Text118.Name = "Text118"
        Me.Text118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text118.Size = New System.Drawing.Size(41, 19)
        Me.Text118.TabIndex = 122
        Me.Text118.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text117
        '
        Me.Text117.AcceptsReturn = True
        Me.Text117.BackColor = System.Drawing.SystemColors.Window
        Me.Text117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text117.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text117.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text117.Location = New System.Drawing.Point(440, 152)
        Me.Text117.MaxLength = 8
        Me.Text117.Name = "Text117"
        Me.Text117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text117.Size = New System.Drawing.Size(49, 19)
        Me.Text117.TabIndex = 121
        Me.Text117.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text115
        '
        Me.Text115.AcceptsReturn = True
        Me.Text115.BackColor = System.Drawing.SystemColors.Window
        Me.Text115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text115.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text115.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text115.Location = New System.Drawing.Point(346, 152)
        Me.Text115.MaxLength = 0
        Me.Text115.Name = "Text115"
        Me.Text115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text115.Size = New System.Drawing.Size(49, 19)
        Me.Text115.TabIndex = 120
        Me.Text115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text114
        '
        Me.Text114.AcceptsReturn = True
        Me.Text114.BackColor = System.Drawing.SystemColors.Window
        Me.Text114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text114.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text114.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text114.Location = New System.Drawing.Point(280, 152)
        Me.Text114.MaxLength = 0
        Me.Text114.Name = "Text114"
        Me.Text114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text114.Size = New System.Drawing.Size(33, 19)
        Me.Text114.TabIndex = 119
        Me.Text114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text113
        '
        Me.Text113.AcceptsReturn = True
        Me.Text113.BackColor = System.Drawing.SystemColors.Window
        Me.Text113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text113.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text113.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text113.Location = New System.Drawing.Point(202, 152)
        Me.Text113.MaxLength = 0
        Me.Text113.Name = "Text113"
        Me.Text113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text113.Size = New System.Drawing.Size(49, 19)
        Me.Text113.TabIndex = 118
        Me.Text113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text100
        '
        Me.Text100.AcceptsReturn = True
        Me.Text100.BackColor = System.Drawing.SystemColors.Window
        Me.Text100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text100.Location = New System.Drawing.Point(144, 151)
        Me.Text100.MaxLength = 0
        Me.Text100.Name = "Text100"
        Me.Text100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text100.Size = New System.Drawing.Size(41, 19)
        Me.Text100.TabIndex = 99
        Me.Text100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text99
        '
        Me.Text99.AcceptsReturn = True
        Me.Text99.BackColor = System.Drawing.SystemColors.Window
        Me.Text99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text99.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text99.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text99.Location = New System.Drawing.Point(440, 136)
        Me.Text99.MaxLength = 8
        Me.Text99.Name = "Text99"
        Me.Text99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text99.Size = New System.Drawing.Size(49, 19)
        Me.Text99.TabIndex = 98
        Me.Text99.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text97
        '
        Me.Text97.AcceptsReturn = True
        Me.Text97.BackColor = System.Drawing.SystemColors.Window
        Me.Text97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text97.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text97.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text97.Location = New System.Drawing.Point(346, 136)
        Me.Text97.MaxLength = 0
        Me.Text97.Name = "Text97"
        Me.Text97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text97.Size = New System.Drawing.Size(49, 19)
        Me.Text97.TabIndex = 97
        Me.Text97.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text96
        '
        Me.Text96.AcceptsReturn = True
        Me.Text96.BackColor = System.Drawing.SystemColors.Window
        Me.Text96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text96.Location = New System.Drawing.Point(280, 136)
        Me.Text96.MaxLength = 0
        Me.Text96.Name = "Text96"
        Me.Text96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text96.Size = New System.Drawing.Size(33, 19)
        Me.Text96.TabIndex = 96
        Me.Text96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text95
        '
        Me.Text95.AcceptsReturn = True
        Me.Text95.BackColor = System.Drawing.SystemColors.Window
        Me.Text95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text95.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text95.Location = New System.Drawing.Point(202, 136)
        Me.Text95.MaxLength = 0
        Me.Text95.Name = "Text95"
        Me.Text95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text95.Size = New System.Drawing.Size(49, 19)
        Me.Text95.TabIndex = 95
        Me.Text95.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text94
        '
        Me.Text94.AcceptsReturn = True
        Me.Text94.BackColor = System.Drawing.SystemColors.Window
        Me.Text94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text94.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text94.Location = New System.Drawing.Point(144, 135)
        Me.Text94.MaxLength = 0
        Me.Text94.Name = "Text94"
        Me.Text94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text94.Size = New System.Drawing.Size(41, 19)
        Me.Text94.TabIndex = 94
        Me.Text94.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text93
        '
        Me.Text93.AcceptsReturn = True
        Me.Text93.BackColor = System.Drawing.SystemColors.Window
        Me.Text93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text93.Location = New System.Drawing.Point(440, 120)
        Me.Text93.MaxLength = 8
        Me.Text93.Name = "Text93"
        Me.Text93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text93.Size = New System.Drawing.Size(49, 19)
        Me.Text93.TabIndex = 93
        Me.Text93.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text91
        '
        Me.Text91.AcceptsReturn = True
        Me.Text91.BackColor = System.Drawing.SystemColors.Window
        Me.Text91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text91.Location = New System.Drawing.Point(346, 120)
        Me.Text91.MaxLength = 0
        Me.Text91.Name = "Text91"
        Me.Text91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text91.Size = New System.Drawing.Size(49, 19)
        Me.Text91.TabIndex = 92
        Me.Text91.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text90
        '
        Me.Text90.AcceptsReturn = True
        Me.Text90.BackColor = System.Drawing.SystemColors.Window
        Me.Text90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text90.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text90.Location = New System.Drawing.Point(280, 120)
        Me.Text90.MaxLength = 0
        Me.Text90.Name = "Text90"
        Me.Text90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text90.Size = New System.Drawing.Size(33, 19)
        Me.Text90.TabIndex = 91
        Me.Text90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text89
        '
        Me.Text89.AcceptsReturn = True
        Me.Text89.BackColor = System.Drawing.SystemColors.Window
        Me.Text89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text89.Location = New System.Drawing.Point(202, 120)
        Me.Text89.MaxLength = 0
        Me.Text89.Name = "Text89"
        Me.Text89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text89.Size = New System.Drawing.Size(49, 19)
        Me.Text89.TabIndex = 90
        Me.Text89.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text88
        '
        Me.Text88.AcceptsReturn = True
        Me.Text88.BackColor = System.Drawing.SystemColors.Window
        Me.Text88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text88.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text88.Location = New System.Drawing.Point(144, 119)
        Me.Text88.MaxLength = 0
        Me.Text88.Name = "Text88"
        Me.Text88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text88.Size = New System.Drawing.Size(41, 19)
        Me.Text88.TabIndex = 89
        Me.Text88.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text87
        '
        Me.Text87.AcceptsReturn = True
        Me.Text87.BackColor = System.Drawing.SystemColors.Window
        Me.Text87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text87.Location = New System.Drawing.Point(440, 104)
        Me.Text87.MaxLength = 8
        Me.Text87.Name = "Text87"
        Me.Text87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text87.Size = New System.Drawing.Size(49, 19)
        Me.Text87.TabIndex = 88
        Me.Text87.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text85
        '
        Me.Text85.AcceptsReturn = True
        Me.Text85.BackColor = System.Drawing.SystemColors.Window
        Me.Text85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text85.Location = New System.Drawing.Point(346, 104)
        Me.Text85.MaxLength = 0
        Me.Text85.Name = "Text85"
        Me.Text85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text85.Size = New System.Drawing.Size(49, 19)
        Me.Text85.TabIndex = 87
        Me.Text85.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text84
        '
        Me.Text84.AcceptsReturn = True
        Me.Text84.BackColor = System.Drawing.SystemColors.Window
        Me.Text84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text84.Location = New System.Drawing.Point(280, 104)
        Me.Text84.MaxLength = 0
        Me.Text84.Name = "Text84"
        Me.Text84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text84.Size = New System.Drawing.Size(33, 19)
        Me.Text84.TabIndex = 86
        Me.Text84.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.SystemColors.Window
        Me.Text9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.Location = New System.Drawing.Point(144, 103)
        Me.Text9.MaxLength = 0
        Me.Text9.Name = "Text9"
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text9.Size = New System.Drawing.Size(41, 19)
        Me.Text9.TabIndex = 85
        Me.Text9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text83
        '
        Me.Text83.AcceptsReturn = True
        Me.Text83.BackColor = System.Drawing.SystemColors.Window
        Me.Text83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text83.Location = New System.Drawing.Point(202, 104)
        Me.Text83.MaxLength = 0
        Me.Text83.Name = "Text83"
        Me.Text83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text83.Size = New System.Drawing.Size(49, 19)
        Me.Text83.TabIndex = 84
        Me.Text83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text82
        '
        Me.Text82.AcceptsReturn = True
        Me.Text82.BackColor = System.Drawing.SystemColors.Window
        Me.Text82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text82.Location = New System.Drawing.Point(440, 88)
        Me.Text82.MaxLength = 8
        Me.Text82.Name = "Text82"
        Me.Text82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text82.Size = New System.Drawing.Size(49, 19)
        Me.Text82.TabIndex = 83
        Me.Text82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text80
        '
        Me.Text80.AcceptsReturn = True
        Me.Text80.BackColor = System.Drawing.SystemColors.Window
        Me.Text80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text80.Location = New System.Drawing.Point(346, 88)
        Me.Text80.MaxLength = 0
        Me.Text80.Name = "Text80"
        Me.Text80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text80.Size = New System.Drawing.Size(49, 19)
        Me.Text80.TabIndex = 82
        Me.Text80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text79
        '
        Me.Text79.AcceptsReturn = True
        Me.Text79.BackColor = System.Drawing.SystemColors.Window
        Me.Text79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text79.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text79.Location = New System.Drawing.Point(280, 88)
        Me.Text79.MaxLength = 0
        Me.Text79.Name = "Text79"
        Me.Text79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text79.Size = New System.Drawing.Size(33, 19)
        Me.Text79.TabIndex = 81
        Me.Text79.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text78
        '
        Me.Text78.AcceptsReturn = True
        Me.Text78.BackColor = System.Drawing.SystemColors.Window
        Me.Text78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text78.Location = New System.Drawing.Point(202, 88)
        Me.Text78.MaxLength = 0
        Me.Text78.Name = "Text78"
        Me.Text78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text78.Size = New System.Drawing.Size(49, 19)
        Me.Text78.TabIndex = 80
        Me.Text78.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text77
        '
        Me.Text77.AcceptsReturn = True
        Me.Text77.BackColor = System.Drawing.SystemColors.Window
        Me.Text77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text77.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text77.Location = New System.Drawing.Point(144, 87)
        Me.Text77.MaxLength = 0
        Me.Text77.Name = "Text77"
        Me.Text77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text77.Size = New System.Drawing.Size(41, 19)
        Me.Text77.TabIndex = 79
        Me.Text77.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text76
        '
        Me.Text76.AcceptsReturn = True
        Me.Text76.BackColor = System.Drawing.SystemColors.Window
        Me.Text76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text76.Location = New System.Drawing.Point(440, 72)
        Me.Text76.MaxLength = 8
        Me.Text76.Name = "Text76"
        Me.Text76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text76.Size = New System.Drawing.Size(49, 19)
        Me.Text76.TabIndex = 77
        Me.Text76.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text74
        '
        Me.Text74.AcceptsReturn = True
        Me.Text74.BackColor = System.Drawing.SystemColors.Window
        Me.Text74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text74.Location = New System.Drawing.Point(346, 72)
        Me.Text74.MaxLength = 0
        Me.Text74.Name = "Text74"
        Me.Text74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text74.Size = New System.Drawing.Size(49, 19)
        Me.Text74.TabIndex = 76
        Me.Text74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text73
        '
        Me.Text73.AcceptsReturn = True
        Me.Text73.BackColor = System.Drawing.SystemColors.Window
        Me.Text73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text73.Location = New System.Drawing.Point(280, 72)
        Me.Text73.MaxLength = 0
        Me.Text73.Name = "Text73"
        Me.Text73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text73.Size = New System.Drawing.Size(33, 19)
        Me.Text73.TabIndex = 75
        Me.Text73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text72
        '
        Me.Text72.AcceptsReturn = True
        Me.Text72.BackColor = System.Drawing.SystemColors.Window
        Me.Text72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text72.Location = New System.Drawing.Point(202, 72)
        Me.Text72.MaxLength = 0
        Me.Text72.Name = "Text72"
        Me.Text72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text72.Size = New System.Drawing.Size(49, 19)
        Me.Text72.TabIndex = 74
        Me.Text72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text71
        '
        Me.Text71.AcceptsReturn = True
        Me.Text71.BackColor = System.Drawing.SystemColors.Window
        Me.Text71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text71.Location = New System.Drawing.Point(440, 56)
        Me.Text71.MaxLength = 8
        Me.Text71.Name = "Text71"
        Me.Text71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text71.Size = New System.Drawing.Size(49, 19)
        Me.Text71.TabIndex = 73
        Me.Text71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text69
        '
        Me.Text69.AcceptsReturn = True
        Me.Text69.BackColor = System.Drawing.SystemColors.Window
        Me.Text69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text69.Location = New System.Drawing.Point(346, 56)
        Me.Text69.MaxLength = 0
        Me.Text69.Name = "Text69"
        Me.Text69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text69.Size = New System.Drawing.Size(49, 19)
        Me.Text69.TabIndex = 72
        Me.Text69.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text68
        '
        Me.Text68.AcceptsReturn = True
        Me.Text68.BackColor = System.Drawing.SystemColors.Window
        Me.Text68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text68.Location = New System.Drawing.Point(280, 56)
        Me.Text68.MaxLength = 0
        Me.Text68.Name = "Text68"
        Me.Text68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text68.Size = New System.Drawing.Size(33, 19)
        Me.Text68.TabIndex = 71
        Me.Text68.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text10
        '
        Me.Text10.AcceptsReturn = True
        Me.Text10.BackColor = System.Drawing.SystemColors.Window
        Me.Text10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.Location = New System.Drawing.Point(202, 56)
        Me.Text10.MaxLength = 0
        Me.Text10.Name = "Text10"
        Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text10.Size = New System.Drawing.Size(49, 19)
        Me.Text10.TabIndex = 70
        Me.Text10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.SystemColors.Window
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(144, 71)
        Me.Text5.MaxLength = 0
        Me.Text5.Name = "Text5"
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text5.Size = New System.Drawing.Size(41, 19)
        Me.Text5.TabIndex = 69
        Me.Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(144, 55)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(41, 19)
        Me.Text4.TabIndex = 68
        Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text16
        '
        Me.Text16.AcceptsReturn = True
        Me.Text16.BackColor = System.Drawing.SystemColors.Window
        Me.Text16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text16.Location = New System.Drawing.Point(440, 40)
        Me.Text16.MaxLength = 8
        Me.Text16.Name = "Text16"
        Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text16.Size = New System.Drawing.Size(49, 19)
        Me.Text16.TabIndex = 20
        Me.Text16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text14
        '
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.SystemColors.Window
        Me.Text14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.Location = New System.Drawing.Point(346, 40)
        Me.Text14.MaxLength = 0
        Me.Text14.Name = "Text14"
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text14.Size = New System.Drawing.Size(49, 19)
        Me.Text14.TabIndex = 19
        Me.Text14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text13
        '
        Me.Text13.AcceptsReturn = True
        Me.Text13.BackColor = System.Drawing.SystemColors.Window
        Me.Text13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.Location = New System.Drawing.Point(280, 40)
        Me.Text13.MaxLength = 0
        Me.Text13.Name = "Text13"
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text13.Size = New System.Drawing.Size(33, 19)
        Me.Text13.TabIndex = 17
        Me.Text13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text12
        '
        Me.Text12.AcceptsReturn = True
        Me.Text12.BackColor = System.Drawing.SystemColors.Window
        Me.Text12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.Location = New System.Drawing.Point(202, 40)
        Me.Text12.MaxLength = 0
        Me.Text12.Name = "Text12"
        Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text12.Size = New System.Drawing.Size(49, 19)
        Me.Text12.TabIndex = 16
        Me.Text12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text11
        '
        Me.Text11.AcceptsReturn = True
        Me.Text11.BackColor = System.Drawing.SystemColors.Window
        Me.Text11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.Location = New System.Drawing.Point(144, 39)
        Me.Text11.MaxLength = 0
        Me.Text11.Name = "Text11"
        Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text11.Size = New System.Drawing.Size(41, 19)
        Me.Text11.TabIndex = 10
        Me.Text11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(422, 208)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(9, 17)
        Me.Label46.TabIndex = 152
        Me.Label46.Text = "C"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(280, 24)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(33, 11)
        Me.Label33.TabIndex = 101
        Me.Label33.Text = "回数"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(132, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(65, 11)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "消費カロリー"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(202, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(51, 17)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "時間(分)"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(323, 210)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(17, 33)
        Me.Label45.TabIndex = 149
        Me.Label45.Text = "B"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Window
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label44.Location = New System.Drawing.Point(192, 208)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(121, 17)
        Me.Label44.TabIndex = 135
        Me.Label44.Text = "消費カロリーの合計"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(124, 8)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(73, 16)
        Me.Label43.TabIndex = 127
        Me.Label43.Text = "60分あたりの"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(194, 9)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(69, 17)
        Me.Label32.TabIndex = 100
        Me.Label32.Text = "１回あたりの"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(448, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(41, 17)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "6か月"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(362, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(33, 17)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "3か月"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(360, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(129, 15)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "トータルの消費カロリー"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(259, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(85, 18)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "１週間あたりの"
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(528, 616)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(41, 25)
        Me.Command1.TabIndex = 78
        Me.Command1.Text = "C"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Text18
        '
        Me.Text18.AcceptsReturn = True
        Me.Text18.BackColor = System.Drawing.SystemColors.Window
        Me.Text18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text18.Location = New System.Drawing.Point(354, 616)
        Me.Text18.MaxLength = 0
        Me.Text18.Name = "Text18"
        Me.Text18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text18.Size = New System.Drawing.Size(65, 19)
        Me.Text18.TabIndex = 22
        '
        'Text17
        '
        Me.Text17.AcceptsReturn = True
        Me.Text17.BackColor = System.Drawing.SystemColors.Window
        Me.Text17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text17.Location = New System.Drawing.Point(192, 34)
        Me.Text17.MaxLength = 0
        Me.Text17.Name = "Text17"
        Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text17.Size = New System.Drawing.Size(126, 19)
        Me.Text17.TabIndex = 21
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.Label9)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Option2)
        Me.Frame1.Controls.Add(Me.Option1)
        Me.Frame1.Controls.Add(Me.Text7)
        Me.Frame1.Controls.Add(Me.Text6)
        Me.Frame1.Controls.Add(Me.Text2)
        Me.Frame1.Controls.Add(Me.Text1)
        Me.Frame1.Controls.Add(Me.Label31)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(24, 56)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(529, 89)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "減量目標"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(468, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 12)
        Me.Label9.TabIndex = 140
        Me.Label9.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(468, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 12)
        Me.Label8.TabIndex = 139
        Me.Label8.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(39, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(57, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "腹囲(cm)"
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Window
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Option2.Location = New System.Drawing.Point(16, 48)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(17, 17)
        Me.Option2.TabIndex = 24
        Me.Option2.TabStop = True
        Me.Option2.Text = "Option2"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Window
        Me.Option1.Checked = True
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Option1.Location = New System.Drawing.Point(16, 24)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(17, 17)
        Me.Option1.TabIndex = 23
        Me.Option1.TabStop = True
        Me.Option1.Text = "Option1"
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Location = New System.Drawing.Point(192, 48)
        Me.Text7.MaxLength = 0
        Me.Text7.Name = "Text7"
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text7.Size = New System.Drawing.Size(49, 19)
        Me.Text7.TabIndex = 4
        Me.Text7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.SystemColors.Window
        Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.Location = New System.Drawing.Point(104, 48)
        Me.Text6.MaxLength = 6
        Me.Text6.Name = "Text6"
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text6.Size = New System.Drawing.Size(49, 19)
        Me.Text6.TabIndex = 3
        Me.Text6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(192, 24)
        Me.Text2.MaxLength = 6
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(49, 19)
        Me.Text2.TabIndex = 2
        Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(104, 24)
        Me.Text1.MaxLength = 6
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(49, 19)
        Me.Text1.TabIndex = 1
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(318, 9)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(137, 17)
        Me.Label31.TabIndex = 138
        Me.Label31.Text = "A.削減すべき総カロリー"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(39, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(57, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "体重(kg)"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(200, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "目標値"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(112, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(41, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "現在値"
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.SystemColors.Window
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(456, 638)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(57, 17)
        Me.Label52.TabIndex = 157
        Me.Label52.Text = "A-(C+E)"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.Window
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(368, 638)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(49, 17)
        Me.Label51.TabIndex = 156
        Me.Label51.Text = "A-(B+D)"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(472, 31)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(81, 17)
        Me.Label48.TabIndex = 151
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(324, 36)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(25, 17)
        Me.Label47.TabIndex = 150
        Me.Label47.Text = "殿"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Window
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(208, 622)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(131, 25)
        Me.Label4.TabIndex = 148
        Me.Label4.Text = "削減すべきカロリー残                    (kCal)　　　"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 12)
        Me.Label6.TabIndex = 139
        Me.Label6.Text = "ID"
        '
        'Text141
        '
        Me.Text141.Location = New System.Drawing.Point(44, 35)
        Me.Text141.Name = "Text141"
        Me.Text141.Size = New System.Drawing.Size(97, 19)
        Me.Text141.TabIndex = 181
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(156, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 182
        Me.Label7.Text = "氏名"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(40, 660)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(409, 19)
        Me.TextBox1.TabIndex = 183
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(354, 39)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(95, 19)
        Me.TextBox2.TabIndex = 184
        Me.TextBox2.Visible = False
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(579, 690)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Text141)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Text140)
        Me.Controls.Add(Me.Text65)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Text18)
        Me.Controls.Add(Me.Text17)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(15, 58)
        Me.Name = "Form5"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Metabo check Light 2"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
