<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
	'Controls that the other Form1 files do not declare.
	Friend WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents _mnuNew_0 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuTool As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuShidou As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Frame4 As System.Windows.Forms.Panel
	Public WithEvents Frame5 As System.Windows.Forms.Panel
	Public WithEvents Frame6 As System.Windows.Forms.Panel
	Public WithEvents Frame7 As System.Windows.Forms.Panel
	Public WithEvents Label60 As System.Windows.Forms.Label
	Public WithEvents Label61 As System.Windows.Forms.Label
	Public WithEvents Label62 As System.Windows.Forms.Label
	Public WithEvents Label63 As System.Windows.Forms.Label
	Public WithEvents Label64 As System.Windows.Forms.Label
	Public WithEvents Label65 As System.Windows.Forms.Label
	Public WithEvents Label66 As System.Windows.Forms.Label
	Public WithEvents Label67 As System.Windows.Forms.Label
	Public WithEvents Label68 As System.Windows.Forms.Label
	Public WithEvents Label69 As System.Windows.Forms.Label
	Public WithEvents Label70 As System.Windows.Forms.Label
	Public WithEvents Label71 As System.Windows.Forms.Label
	Public WithEvents Label72 As System.Windows.Forms.Label
	Public WithEvents Label73 As System.Windows.Forms.Label
	Public WithEvents Label74 As System.Windows.Forms.Label
	Public WithEvents Label75 As System.Windows.Forms.Label
	Public WithEvents Label76 As System.Windows.Forms.Label
	Public WithEvents Label77 As System.Windows.Forms.Label
	Public WithEvents Label78 As System.Windows.Forms.Label
	Public WithEvents Label79 As System.Windows.Forms.Label
	Public WithEvents Label80 As System.Windows.Forms.Label
	Public WithEvents Label81 As System.Windows.Forms.Label
	Public WithEvents Label82 As System.Windows.Forms.Label
	Public WithEvents Label83 As System.Windows.Forms.Label
	Public WithEvents Label84 As System.Windows.Forms.Label
	Public WithEvents Label85 As System.Windows.Forms.Label
	Public WithEvents Label86 As System.Windows.Forms.Label
	Public WithEvents Label87 As System.Windows.Forms.Label
	Public WithEvents Label88 As System.Windows.Forms.Label
	Public WithEvents Label89 As System.Windows.Forms.Label
	Public WithEvents Label90 As System.Windows.Forms.Label
	Public WithEvents Label91 As System.Windows.Forms.Label
	Public WithEvents Label92 As System.Windows.Forms.Label
	Public WithEvents Label93 As System.Windows.Forms.Label
	Public WithEvents Label94 As System.Windows.Forms.Label
	Public WithEvents Label95 As System.Windows.Forms.Label
	Public WithEvents Text8 As System.Windows.Forms.TextBox
	Public WithEvents TextBox7 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command5 As System.Windows.Forms.Button
	Public WithEvents Command6 As System.Windows.Forms.Button
	Public WithEvents Command7 As System.Windows.Forms.Button
	Public WithEvents Command8 As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
		Me._mnuNew_0 = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuTool = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuShidou = New System.Windows.Forms.ToolStripMenuItem
		Me.設定SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.パスワードPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.アラームAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.施設名ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.Frame4 = New System.Windows.Forms.Panel
		Me.Frame5 = New System.Windows.Forms.Panel
		Me.Frame6 = New System.Windows.Forms.Panel
		Me.Frame7 = New System.Windows.Forms.Panel
		Me.Frame9 = New System.Windows.Forms.Panel
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me.Label51 = New System.Windows.Forms.Label
		Me.Label52 = New System.Windows.Forms.Label
		Me.Label53 = New System.Windows.Forms.Label
		Me.Label54 = New System.Windows.Forms.Label
		Me.Label55 = New System.Windows.Forms.Label
		Me.Label56 = New System.Windows.Forms.Label
		Me.Label57 = New System.Windows.Forms.Label
		Me.Label58 = New System.Windows.Forms.Label
		Me.Label60 = New System.Windows.Forms.Label
		Me.Label61 = New System.Windows.Forms.Label
		Me.Label62 = New System.Windows.Forms.Label
		Me.Label63 = New System.Windows.Forms.Label
		Me.Label64 = New System.Windows.Forms.Label
		Me.Label65 = New System.Windows.Forms.Label
		Me.Label66 = New System.Windows.Forms.Label
		Me.Label67 = New System.Windows.Forms.Label
		Me.Label68 = New System.Windows.Forms.Label
		Me.Label69 = New System.Windows.Forms.Label
		Me.Label70 = New System.Windows.Forms.Label
		Me.Label71 = New System.Windows.Forms.Label
		Me.Label72 = New System.Windows.Forms.Label
		Me.Label73 = New System.Windows.Forms.Label
		Me.Label74 = New System.Windows.Forms.Label
		Me.Label75 = New System.Windows.Forms.Label
		Me.Label76 = New System.Windows.Forms.Label
		Me.Label77 = New System.Windows.Forms.Label
		Me.Label78 = New System.Windows.Forms.Label
		Me.Label79 = New System.Windows.Forms.Label
		Me.Label80 = New System.Windows.Forms.Label
		Me.Label81 = New System.Windows.Forms.Label
		Me.Label82 = New System.Windows.Forms.Label
		Me.Label83 = New System.Windows.Forms.Label
		Me.Label84 = New System.Windows.Forms.Label
		Me.Label85 = New System.Windows.Forms.Label
		Me.Label86 = New System.Windows.Forms.Label
		Me.Label87 = New System.Windows.Forms.Label
		Me.Label88 = New System.Windows.Forms.Label
		Me.Label89 = New System.Windows.Forms.Label
		Me.Label90 = New System.Windows.Forms.Label
		Me.Label91 = New System.Windows.Forms.Label
		Me.Label92 = New System.Windows.Forms.Label
		Me.Label93 = New System.Windows.Forms.Label
		Me.Label94 = New System.Windows.Forms.Label
		Me.Label95 = New System.Windows.Forms.Label
		Me.lblRec = New System.Windows.Forms.Label
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.Text3 = New System.Windows.Forms.TextBox
		Me.Text4 = New System.Windows.Forms.TextBox
		Me.Text5 = New System.Windows.Forms.TextBox
		Me.Text6 = New System.Windows.Forms.TextBox
		Me.Text7 = New System.Windows.Forms.TextBox
		Me.Text8 = New System.Windows.Forms.TextBox
		Me.Text9 = New System.Windows.Forms.TextBox
		Me.Text10 = New System.Windows.Forms.TextBox
		Me.Text11 = New System.Windows.Forms.TextBox
		Me.Text12 = New System.Windows.Forms.TextBox
		Me.Text13 = New System.Windows.Forms.TextBox
		Me.Text14 = New System.Windows.Forms.TextBox
		Me.Text15 = New System.Windows.Forms.TextBox
		Me.Textbox1 = New System.Windows.Forms.TextBox
		Me.TextBox7 = New System.Windows.Forms.TextBox
		Me.Option1 = New System.Windows.Forms.RadioButton
		Me.Option2 = New System.Windows.Forms.RadioButton
		Me.Option3 = New System.Windows.Forms.RadioButton
		Me.Option4 = New System.Windows.Forms.RadioButton
		Me.Option5 = New System.Windows.Forms.RadioButton
		Me.Option6 = New System.Windows.Forms.RadioButton
		Me.Option7 = New System.Windows.Forms.RadioButton
		Me.Option8 = New System.Windows.Forms.RadioButton
		Me.Option9 = New System.Windows.Forms.RadioButton
		Me.Option10 = New System.Windows.Forms.RadioButton
		Me.Combo1 = New System.Windows.Forms.ComboBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command4 = New System.Windows.Forms.Button
		Me.Command5 = New System.Windows.Forms.Button
		Me.Command6 = New System.Windows.Forms.Button
		Me.Command7 = New System.Windows.Forms.Button
		Me.Command8 = New System.Windows.Forms.Button
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.OpenFileDialog1.FileName = "OpenFileDialog1"
		Me.MainMenu1.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.Frame9.SuspendLayout()
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuTool, Me.設定SToolStripMenuItem})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(816, 24)
		Me.MainMenu1.TabIndex = 39
		'
		'mnuFile
		'
		Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._mnuNew_0, Me.mnuClose, Me.mnuSave, Me.mnuSaveAs, Me.mnuPrint, Me.ToolStripSeparator1, Me.mnuExit})
		Me.mnuFile.Name = "mnuFile"
		Me.mnuFile.Text = "ファイル"
		'
		'_mnuNew_0
		'
		Me._mnuNew_0.Name = "_mnuNew_0"
		Me._mnuNew_0.Text = "新規作成"
		'
		'mnuClose
		'
		Me.mnuClose.Name = "mnuClose"
		Me.mnuClose.Text = "閉じる"
		'
		'mnuSave
		'
		Me.mnuSave.Name = "mnuSave"
		Me.mnuSave.Text = "上書き保存"
		'
		'mnuSaveAs
		'
		Me.mnuSaveAs.Name = "mnuSaveAs"
		Me.mnuSaveAs.Text = "名前を付けて保存"
		'
		'mnuPrint
		'
		Me.mnuPrint.Name = "mnuPrint"
		Me.mnuPrint.Text = "印刷"
		'
		'ToolStripSeparator1
		'
		Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
		'
		'mnuExit
		'
		Me.mnuExit.Name = "mnuExit"
		Me.mnuExit.Text = "終了"
		'
		'mnuTool
		'
		Me.mnuTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShidou})
		Me.mnuTool.Name = "mnuTool"
		Me.mnuTool.Text = "ツール"
		'
		'mnuShidou
		'
		Me.mnuShidou.Name = "mnuShidou"
		Me.mnuShidou.Text = "保健指導"
		'
		'設定SToolStripMenuItem
		'
		Me.設定SToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.パスワードPToolStripMenuItem, Me.アラームAToolStripMenuItem, Me.施設名ToolStripMenuItem})
		Me.設定SToolStripMenuItem.Name = "設定SToolStripMenuItem"
		Me.設定SToolStripMenuItem.Text = "設定"
		'
		'パスワードPToolStripMenuItem
		'
		Me.パスワードPToolStripMenuItem.Name = "パスワードPToolStripMenuItem"
		Me.パスワードPToolStripMenuItem.Text = "パスワード"
		'
		'アラームAToolStripMenuItem
		'
		Me.アラームAToolStripMenuItem.Name = "アラームAToolStripMenuItem"
		Me.アラームAToolStripMenuItem.CheckOnClick = True
		Me.アラームAToolStripMenuItem.Text = "アラーム"
		'
		'施設名ToolStripMenuItem
		'
		Me.施設名ToolStripMenuItem.Name = "施設名ToolStripMenuItem"
		Me.施設名ToolStripMenuItem.CheckOnClick = True
		Me.施設名ToolStripMenuItem.Text = "施設名"
		'
		'Label60
		'
		Me.Label60.Location = New System.Drawing.Point(16, 40)
		Me.Label60.Name = "Label60"
		Me.Label60.Size = New System.Drawing.Size(92, 19)
		Me.Label60.TabIndex = 40
		Me.Label60.Text = "番号"
		Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label52
		'
		Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label52.Location = New System.Drawing.Point(112, 40)
		Me.Label52.Name = "Label52"
		Me.Label52.Size = New System.Drawing.Size(64, 19)
		Me.Label52.TabIndex = 41
		Me.Label52.Text = ""
		Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label61
		'
		Me.Label61.Location = New System.Drawing.Point(16, 68)
		Me.Label61.Name = "Label61"
		Me.Label61.Size = New System.Drawing.Size(92, 19)
		Me.Label61.TabIndex = 42
		Me.Label61.Text = "ID"
		Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text15
		'
		Me.Text15.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text15.Location = New System.Drawing.Point(112, 68)
		Me.Text15.Name = "Text15"
		Me.Text15.Size = New System.Drawing.Size(120, 19)
		Me.Text15.TabIndex = 0
		'
		'Label62
		'
		Me.Label62.Location = New System.Drawing.Point(16, 96)
		Me.Label62.Name = "Label62"
		Me.Label62.Size = New System.Drawing.Size(92, 19)
		Me.Label62.TabIndex = 43
		Me.Label62.Text = "氏名"
		Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text13
		'
		Me.Text13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.Text13.Location = New System.Drawing.Point(112, 96)
		Me.Text13.Name = "Text13"
		Me.Text13.Size = New System.Drawing.Size(180, 19)
		Me.Text13.TabIndex = 1
		'
		'Label63
		'
		Me.Label63.Location = New System.Drawing.Point(16, 124)
		Me.Label63.Name = "Label63"
		Me.Label63.Size = New System.Drawing.Size(92, 19)
		Me.Label63.TabIndex = 44
		Me.Label63.Text = "年齢"
		Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Textbox1
		'
		Me.Textbox1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Textbox1.Location = New System.Drawing.Point(112, 124)
		Me.Textbox1.Name = "Textbox1"
		Me.Textbox1.Size = New System.Drawing.Size(48, 19)
		Me.Textbox1.TabIndex = 2
		Me.Textbox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label85
		'
		Me.Label85.Location = New System.Drawing.Point(164, 124)
		Me.Label85.Name = "Label85"
		Me.Label85.Size = New System.Drawing.Size(44, 19)
		Me.Label85.TabIndex = 45
		Me.Label85.Text = "歳"
		Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label64
		'
		Me.Label64.Location = New System.Drawing.Point(16, 152)
		Me.Label64.Name = "Label64"
		Me.Label64.Size = New System.Drawing.Size(92, 19)
		Me.Label64.TabIndex = 46
		Me.Label64.Text = "性別"
		Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Frame4
		'
		Me.Frame4.Controls.Add(Me.Option6)
		Me.Frame4.Controls.Add(Me.Option5)
		Me.Frame4.Location = New System.Drawing.Point(112, 150)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.Size = New System.Drawing.Size(124, 23)
		Me.Frame4.TabIndex = 12
		'
		'Option5
		'
		Me.Option5.Checked = True
		Me.Option5.Location = New System.Drawing.Point(3, 2)
		Me.Option5.Name = "Option5"
		Me.Option5.Size = New System.Drawing.Size(56, 19)
		Me.Option5.TabIndex = 0
		Me.Option5.Text = "男性"
		'
		'Option6
		'
		Me.Option6.Location = New System.Drawing.Point(63, 2)
		Me.Option6.Name = "Option6"
		Me.Option6.Size = New System.Drawing.Size(56, 19)
		Me.Option6.TabIndex = 1
		Me.Option6.Text = "女性"
		'
		'Label82
		'
		Me.Label82.Font = New System.Drawing.Font(Me.Font, System.Drawing.FontStyle.Bold)
		Me.Label82.Location = New System.Drawing.Point(16, 184)
		Me.Label82.Name = "Label82"
		Me.Label82.Size = New System.Drawing.Size(200, 19)
		Me.Label82.TabIndex = 47
		Me.Label82.Text = "Step1"
		Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label65
		'
		Me.Label65.Location = New System.Drawing.Point(16, 208)
		Me.Label65.Name = "Label65"
		Me.Label65.Size = New System.Drawing.Size(92, 19)
		Me.Label65.TabIndex = 48
		Me.Label65.Text = "身長"
		Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text9
		'
		Me.Text9.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text9.Location = New System.Drawing.Point(112, 208)
		Me.Text9.Name = "Text9"
		Me.Text9.Size = New System.Drawing.Size(60, 19)
		Me.Text9.TabIndex = 3
		Me.Text9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label86
		'
		Me.Label86.Location = New System.Drawing.Point(176, 208)
		Me.Label86.Name = "Label86"
		Me.Label86.Size = New System.Drawing.Size(44, 19)
		Me.Label86.TabIndex = 49
		Me.Label86.Text = "cm"
		Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label66
		'
		Me.Label66.Location = New System.Drawing.Point(16, 236)
		Me.Label66.Name = "Label66"
		Me.Label66.Size = New System.Drawing.Size(92, 19)
		Me.Label66.TabIndex = 50
		Me.Label66.Text = "体重"
		Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text10
		'
		Me.Text10.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text10.Location = New System.Drawing.Point(112, 236)
		Me.Text10.Name = "Text10"
		Me.Text10.Size = New System.Drawing.Size(60, 19)
		Me.Text10.TabIndex = 4
		Me.Text10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label87
		'
		Me.Label87.Location = New System.Drawing.Point(176, 236)
		Me.Label87.Name = "Label87"
		Me.Label87.Size = New System.Drawing.Size(44, 19)
		Me.Label87.TabIndex = 51
		Me.Label87.Text = "kg"
		Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label67
		'
		Me.Label67.Location = New System.Drawing.Point(16, 264)
		Me.Label67.Name = "Label67"
		Me.Label67.Size = New System.Drawing.Size(92, 19)
		Me.Label67.TabIndex = 52
		Me.Label67.Text = "BMI"
		Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text3
		'
		Me.Text3.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text3.Location = New System.Drawing.Point(112, 264)
		Me.Text3.Name = "Text3"
		Me.Text3.Size = New System.Drawing.Size(60, 19)
		Me.Text3.TabIndex = 26
		Me.Text3.TabStop = False
		Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label68
		'
		Me.Label68.Location = New System.Drawing.Point(16, 292)
		Me.Label68.Name = "Label68"
		Me.Label68.Size = New System.Drawing.Size(92, 19)
		Me.Label68.TabIndex = 53
		Me.Label68.Text = "腹囲"
		Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text12
		'
		Me.Text12.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text12.Location = New System.Drawing.Point(112, 292)
		Me.Text12.Name = "Text12"
		Me.Text12.Size = New System.Drawing.Size(60, 19)
		Me.Text12.TabIndex = 5
		Me.Text12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label88
		'
		Me.Label88.Location = New System.Drawing.Point(176, 292)
		Me.Label88.Name = "Label88"
		Me.Label88.Size = New System.Drawing.Size(44, 19)
		Me.Label88.TabIndex = 54
		Me.Label88.Text = "cm"
		Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label83
		'
		Me.Label83.Font = New System.Drawing.Font(Me.Font, System.Drawing.FontStyle.Bold)
		Me.Label83.Location = New System.Drawing.Point(320, 40)
		Me.Label83.Name = "Label83"
		Me.Label83.Size = New System.Drawing.Size(200, 19)
		Me.Label83.TabIndex = 55
		Me.Label83.Text = "Step2"
		Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label69
		'
		Me.Label69.Location = New System.Drawing.Point(320, 68)
		Me.Label69.Name = "Label69"
		Me.Label69.Size = New System.Drawing.Size(92, 19)
		Me.Label69.TabIndex = 56
		Me.Label69.Text = "最高血圧"
		Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text1
		'
		Me.Text1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text1.Location = New System.Drawing.Point(416, 68)
		Me.Text1.Name = "Text1"
		Me.Text1.Size = New System.Drawing.Size(60, 19)
		Me.Text1.TabIndex = 6
		Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label89
		'
		Me.Label89.Location = New System.Drawing.Point(480, 68)
		Me.Label89.Name = "Label89"
		Me.Label89.Size = New System.Drawing.Size(44, 19)
		Me.Label89.TabIndex = 57
		Me.Label89.Text = "mmHg"
		Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label70
		'
		Me.Label70.Location = New System.Drawing.Point(320, 96)
		Me.Label70.Name = "Label70"
		Me.Label70.Size = New System.Drawing.Size(92, 19)
		Me.Label70.TabIndex = 58
		Me.Label70.Text = "最低血圧"
		Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text2
		'
		Me.Text2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text2.Location = New System.Drawing.Point(416, 96)
		Me.Text2.Name = "Text2"
		Me.Text2.Size = New System.Drawing.Size(60, 19)
		Me.Text2.TabIndex = 7
		Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label90
		'
		Me.Label90.Location = New System.Drawing.Point(480, 96)
		Me.Label90.Name = "Label90"
		Me.Label90.Size = New System.Drawing.Size(44, 19)
		Me.Label90.TabIndex = 59
		Me.Label90.Text = "mmHg"
		Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label71
		'
		Me.Label71.Location = New System.Drawing.Point(320, 124)
		Me.Label71.Name = "Label71"
		Me.Label71.Size = New System.Drawing.Size(92, 19)
		Me.Label71.TabIndex = 60
		Me.Label71.Text = "中性脂肪"
		Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text6
		'
		Me.Text6.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text6.Location = New System.Drawing.Point(416, 124)
		Me.Text6.Name = "Text6"
		Me.Text6.Size = New System.Drawing.Size(60, 19)
		Me.Text6.TabIndex = 8
		Me.Text6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label91
		'
		Me.Label91.Location = New System.Drawing.Point(480, 124)
		Me.Label91.Name = "Label91"
		Me.Label91.Size = New System.Drawing.Size(44, 19)
		Me.Label91.TabIndex = 61
		Me.Label91.Text = "mg/dL"
		Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label72
		'
		Me.Label72.Location = New System.Drawing.Point(320, 152)
		Me.Label72.Name = "Label72"
		Me.Label72.Size = New System.Drawing.Size(92, 19)
		Me.Label72.TabIndex = 62
		Me.Label72.Text = "HDLCHO"
		Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text7
		'
		Me.Text7.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text7.Location = New System.Drawing.Point(416, 152)
		Me.Text7.Name = "Text7"
		Me.Text7.Size = New System.Drawing.Size(60, 19)
		Me.Text7.TabIndex = 9
		Me.Text7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label92
		'
		Me.Label92.Location = New System.Drawing.Point(480, 152)
		Me.Label92.Name = "Label92"
		Me.Label92.Size = New System.Drawing.Size(44, 19)
		Me.Label92.TabIndex = 63
		Me.Label92.Text = "mg/dL"
		Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label73
		'
		Me.Label73.Location = New System.Drawing.Point(320, 180)
		Me.Label73.Name = "Label73"
		Me.Label73.Size = New System.Drawing.Size(92, 19)
		Me.Label73.TabIndex = 64
		Me.Label73.Text = "空腹時血糖"
		Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text4
		'
		Me.Text4.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text4.Location = New System.Drawing.Point(416, 180)
		Me.Text4.Name = "Text4"
		Me.Text4.Size = New System.Drawing.Size(60, 19)
		Me.Text4.TabIndex = 10
		Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label93
		'
		Me.Label93.Location = New System.Drawing.Point(480, 180)
		Me.Label93.Name = "Label93"
		Me.Label93.Size = New System.Drawing.Size(44, 19)
		Me.Label93.TabIndex = 65
		Me.Label93.Text = "mg/dL"
		Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label74
		'
		Me.Label74.Location = New System.Drawing.Point(320, 208)
		Me.Label74.Name = "Label74"
		Me.Label74.Size = New System.Drawing.Size(92, 19)
		Me.Label74.TabIndex = 66
		Me.Label74.Text = "HbA1c"
		Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text5
		'
		Me.Text5.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text5.Location = New System.Drawing.Point(416, 208)
		Me.Text5.Name = "Text5"
		Me.Text5.Size = New System.Drawing.Size(60, 19)
		Me.Text5.TabIndex = 11
		Me.Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label94
		'
		Me.Label94.Location = New System.Drawing.Point(480, 208)
		Me.Label94.Name = "Label94"
		Me.Label94.Size = New System.Drawing.Size(44, 19)
		Me.Label94.TabIndex = 67
		Me.Label94.Text = "%"
		Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label84
		'
		Me.Label84.Font = New System.Drawing.Font(Me.Font, System.Drawing.FontStyle.Bold)
		Me.Label84.Location = New System.Drawing.Point(560, 40)
		Me.Label84.Name = "Label84"
		Me.Label84.Size = New System.Drawing.Size(200, 19)
		Me.Label84.TabIndex = 68
		Me.Label84.Text = "服薬・喫煙"
		Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label75
		'
		Me.Label75.Location = New System.Drawing.Point(560, 68)
		Me.Label75.Name = "Label75"
		Me.Label75.Size = New System.Drawing.Size(92, 19)
		Me.Label75.TabIndex = 69
		Me.Label75.Text = "降圧薬"
		Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Frame5
		'
		Me.Frame5.Controls.Add(Me.Option10)
		Me.Frame5.Controls.Add(Me.Option9)
		Me.Frame5.Location = New System.Drawing.Point(652, 66)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.Size = New System.Drawing.Size(124, 23)
		Me.Frame5.TabIndex = 13
		'
		'Option9
		'
		Me.Option9.Checked = True
		Me.Option9.Location = New System.Drawing.Point(3, 2)
		Me.Option9.Name = "Option9"
		Me.Option9.Size = New System.Drawing.Size(56, 19)
		Me.Option9.TabIndex = 0
		Me.Option9.Text = "なし"
		'
		'Option10
		'
		Me.Option10.Location = New System.Drawing.Point(63, 2)
		Me.Option10.Name = "Option10"
		Me.Option10.Size = New System.Drawing.Size(56, 19)
		Me.Option10.TabIndex = 1
		Me.Option10.Text = "あり"
		'
		'Label76
		'
		Me.Label76.Location = New System.Drawing.Point(560, 96)
		Me.Label76.Name = "Label76"
		Me.Label76.Size = New System.Drawing.Size(92, 19)
		Me.Label76.TabIndex = 70
		Me.Label76.Text = "高脂血症薬"
		Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Frame6
		'
		Me.Frame6.Controls.Add(Me.Option8)
		Me.Frame6.Controls.Add(Me.Option7)
		Me.Frame6.Location = New System.Drawing.Point(652, 94)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.Size = New System.Drawing.Size(124, 23)
		Me.Frame6.TabIndex = 14
		'
		'Option7
		'
		Me.Option7.Checked = True
		Me.Option7.Location = New System.Drawing.Point(3, 2)
		Me.Option7.Name = "Option7"
		Me.Option7.Size = New System.Drawing.Size(56, 19)
		Me.Option7.TabIndex = 0
		Me.Option7.Text = "なし"
		'
		'Option8
		'
		Me.Option8.Location = New System.Drawing.Point(63, 2)
		Me.Option8.Name = "Option8"
		Me.Option8.Size = New System.Drawing.Size(56, 19)
		Me.Option8.TabIndex = 1
		Me.Option8.Text = "あり"
		'
		'Label77
		'
		Me.Label77.Location = New System.Drawing.Point(560, 124)
		Me.Label77.Name = "Label77"
		Me.Label77.Size = New System.Drawing.Size(92, 19)
		Me.Label77.TabIndex = 71
		Me.Label77.Text = "糖尿病薬"
		Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Frame7
		'
		Me.Frame7.Controls.Add(Me.Option4)
		Me.Frame7.Controls.Add(Me.Option3)
		Me.Frame7.Location = New System.Drawing.Point(652, 122)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.Size = New System.Drawing.Size(124, 23)
		Me.Frame7.TabIndex = 15
		'
		'Option3
		'
		Me.Option3.Checked = True
		Me.Option3.Location = New System.Drawing.Point(3, 2)
		Me.Option3.Name = "Option3"
		Me.Option3.Size = New System.Drawing.Size(56, 19)
		Me.Option3.TabIndex = 0
		Me.Option3.Text = "なし"
		'
		'Option4
		'
		Me.Option4.Location = New System.Drawing.Point(63, 2)
		Me.Option4.Name = "Option4"
		Me.Option4.Size = New System.Drawing.Size(56, 19)
		Me.Option4.TabIndex = 1
		Me.Option4.Text = "あり"
		'
		'Label78
		'
		Me.Label78.Location = New System.Drawing.Point(560, 152)
		Me.Label78.Name = "Label78"
		Me.Label78.Size = New System.Drawing.Size(92, 19)
		Me.Label78.TabIndex = 72
		Me.Label78.Text = "喫煙"
		Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Frame9
		'
		Me.Frame9.Controls.Add(Me.Option2)
		Me.Frame9.Controls.Add(Me.Option1)
		Me.Frame9.Location = New System.Drawing.Point(652, 150)
		Me.Frame9.Name = "Frame9"
		Me.Frame9.Size = New System.Drawing.Size(124, 23)
		Me.Frame9.TabIndex = 16
		'
		'Option1
		'
		Me.Option1.Checked = True
		Me.Option1.Location = New System.Drawing.Point(3, 2)
		Me.Option1.Name = "Option1"
		Me.Option1.Size = New System.Drawing.Size(56, 19)
		Me.Option1.TabIndex = 0
		Me.Option1.Text = "なし"
		'
		'Option2
		'
		Me.Option2.Location = New System.Drawing.Point(63, 2)
		Me.Option2.Name = "Option2"
		Me.Option2.Size = New System.Drawing.Size(56, 19)
		Me.Option2.TabIndex = 1
		Me.Option2.Text = "あり"
		'
		'Label79
		'
		Me.Label79.Location = New System.Drawing.Point(320, 236)
		Me.Label79.Name = "Label79"
		Me.Label79.Size = New System.Drawing.Size(160, 19)
		Me.Label79.TabIndex = 73
		Me.Label79.Text = "メタボリックシンドローム"
		Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label37
		'
		Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label37.Location = New System.Drawing.Point(484, 235)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(292, 21)
		Me.Label37.TabIndex = 74
		Me.Label37.Text = ""
		Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label80
		'
		Me.Label80.Location = New System.Drawing.Point(320, 264)
		Me.Label80.Name = "Label80"
		Me.Label80.Size = New System.Drawing.Size(160, 19)
		Me.Label80.TabIndex = 75
		Me.Label80.Text = "保健指導"
		Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label15
		'
		Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label15.Location = New System.Drawing.Point(484, 263)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(292, 21)
		Me.Label15.TabIndex = 76
		Me.Label15.Text = ""
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label81
		'
		Me.Label81.Location = New System.Drawing.Point(320, 292)
		Me.Label81.Name = "Label81"
		Me.Label81.Size = New System.Drawing.Size(160, 19)
		Me.Label81.TabIndex = 77
		Me.Label81.Text = "医師の診断"
		Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Combo1
		'
		Me.Combo1.Location = New System.Drawing.Point(484, 291)
		Me.Combo1.Name = "Combo1"
		Me.Combo1.Size = New System.Drawing.Size(292, 20)
		Me.Combo1.TabIndex = 17
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(16, 332)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(96, 27)
		Me.Command1.TabIndex = 18
		Me.Command1.Text = "判定"
		Me.Command1.UseVisualStyleBackColor = True
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(118, 332)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(124, 27)
		Me.Command2.TabIndex = 19
		Me.Command2.Text = "判定(65歳以上)"
		Me.Command2.UseVisualStyleBackColor = True
		'
		'Command3
		'
		Me.Command3.Location = New System.Drawing.Point(248, 332)
		Me.Command3.Name = "Command3"
		Me.Command3.Size = New System.Drawing.Size(96, 27)
		Me.Command3.TabIndex = 20
		Me.Command3.Text = "全件消去"
		Me.Command3.UseVisualStyleBackColor = True
		'
		'Command4
		'
		Me.Command4.Location = New System.Drawing.Point(350, 332)
		Me.Command4.Name = "Command4"
		Me.Command4.Size = New System.Drawing.Size(96, 27)
		Me.Command4.TabIndex = 21
		Me.Command4.Text = "Add/Renew"
		Me.Command4.UseVisualStyleBackColor = True
		'
		'Command8
		'
		Me.Command8.Location = New System.Drawing.Point(560, 332)
		Me.Command8.Name = "Command8"
		Me.Command8.Size = New System.Drawing.Size(40, 27)
		Me.Command8.TabIndex = 22
		Me.Command8.Text = "<<"
		Me.Command8.UseVisualStyleBackColor = True
		'
		'Command6
		'
		Me.Command6.Location = New System.Drawing.Point(602, 332)
		Me.Command6.Name = "Command6"
		Me.Command6.Size = New System.Drawing.Size(40, 27)
		Me.Command6.TabIndex = 23
		Me.Command6.Text = "<"
		Me.Command6.UseVisualStyleBackColor = True
		'
		'Command5
		'
		Me.Command5.Location = New System.Drawing.Point(718, 332)
		Me.Command5.Name = "Command5"
		Me.Command5.Size = New System.Drawing.Size(40, 27)
		Me.Command5.TabIndex = 24
		Me.Command5.Text = ">"
		Me.Command5.UseVisualStyleBackColor = True
		'
		'Command7
		'
		Me.Command7.Location = New System.Drawing.Point(760, 332)
		Me.Command7.Name = "Command7"
		Me.Command7.Size = New System.Drawing.Size(40, 27)
		Me.Command7.TabIndex = 25
		Me.Command7.Text = ">>"
		Me.Command7.UseVisualStyleBackColor = True
		'
		'lblRec
		'
		Me.lblRec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblRec.Location = New System.Drawing.Point(646, 335)
		Me.lblRec.Name = "lblRec"
		Me.lblRec.Size = New System.Drawing.Size(68, 21)
		Me.lblRec.TabIndex = 78
		Me.lblRec.Text = ""
		Me.lblRec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label95
		'
		Me.Label95.Location = New System.Drawing.Point(16, 374)
		Me.Label95.Name = "Label95"
		Me.Label95.Size = New System.Drawing.Size(92, 19)
		Me.Label95.TabIndex = 79
		Me.Label95.Text = "ファイル"
		Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Text14
		'
		Me.Text14.Location = New System.Drawing.Point(112, 374)
		Me.Text14.Name = "Text14"
		Me.Text14.ReadOnly = True
		Me.Text14.Size = New System.Drawing.Size(688, 19)
		Me.Text14.TabIndex = 27
		Me.Text14.TabStop = False
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(560, 178)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(30, 12)
		Me.Label4.TabIndex = 80
		Me.Label4.Text = "0"
		Me.Label4.Visible = False
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(593, 178)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(30, 12)
		Me.Label7.TabIndex = 81
		Me.Label7.Text = "0"
		Me.Label7.Visible = False
		'
		'Label10
		'
		Me.Label10.Location = New System.Drawing.Point(626, 178)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(30, 12)
		Me.Label10.TabIndex = 82
		Me.Label10.Text = "0"
		Me.Label10.Visible = False
		'
		'Label13
		'
		Me.Label13.Location = New System.Drawing.Point(659, 178)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(30, 12)
		Me.Label13.TabIndex = 83
		Me.Label13.Text = "0"
		Me.Label13.Visible = False
		'
		'Label25
		'
		Me.Label25.Location = New System.Drawing.Point(692, 178)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(30, 12)
		Me.Label25.TabIndex = 84
		Me.Label25.Text = "1"
		Me.Label25.Visible = False
		'
		'Label28
		'
		Me.Label28.Location = New System.Drawing.Point(725, 178)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(30, 12)
		Me.Label28.TabIndex = 85
		Me.Label28.Text = "なし"
		Me.Label28.Visible = False
		'
		'Label29
		'
		Me.Label29.Location = New System.Drawing.Point(758, 178)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(30, 12)
		Me.Label29.TabIndex = 86
		Me.Label29.Text = "0"
		Me.Label29.Visible = False
		'
		'Label30
		'
		Me.Label30.Location = New System.Drawing.Point(560, 191)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(30, 12)
		Me.Label30.TabIndex = 87
		Me.Label30.Text = "なし"
		Me.Label30.Visible = False
		'
		'Label31
		'
		Me.Label31.Location = New System.Drawing.Point(593, 191)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(30, 12)
		Me.Label31.TabIndex = 88
		Me.Label31.Text = "なし"
		Me.Label31.Visible = False
		'
		'Label32
		'
		Me.Label32.Location = New System.Drawing.Point(626, 191)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(30, 12)
		Me.Label32.TabIndex = 89
		Me.Label32.Text = "なし"
		Me.Label32.Visible = False
		'
		'Label34
		'
		Me.Label34.Location = New System.Drawing.Point(659, 191)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(30, 12)
		Me.Label34.TabIndex = 90
		Me.Label34.Text = "男性"
		Me.Label34.Visible = False
		'
		'Label38
		'
		Me.Label38.Location = New System.Drawing.Point(692, 191)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(30, 12)
		Me.Label38.TabIndex = 91
		Me.Label38.Text = "0"
		Me.Label38.Visible = False
		'
		'Label39
		'
		Me.Label39.Location = New System.Drawing.Point(725, 191)
		Me.Label39.Name = "Label39"
		Me.Label39.Size = New System.Drawing.Size(30, 12)
		Me.Label39.TabIndex = 92
		Me.Label39.Text = "0"
		Me.Label39.Visible = False
		'
		'Label40
		'
		Me.Label40.Location = New System.Drawing.Point(758, 191)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(30, 12)
		Me.Label40.TabIndex = 93
		Me.Label40.Text = "0"
		Me.Label40.Visible = False
		'
		'Label42
		'
		Me.Label42.Location = New System.Drawing.Point(560, 204)
		Me.Label42.Name = "Label42"
		Me.Label42.Size = New System.Drawing.Size(30, 12)
		Me.Label42.TabIndex = 94
		Me.Label42.Text = "0"
		Me.Label42.Visible = False
		'
		'Label43
		'
		Me.Label43.Location = New System.Drawing.Point(593, 204)
		Me.Label43.Name = "Label43"
		Me.Label43.Size = New System.Drawing.Size(30, 12)
		Me.Label43.TabIndex = 95
		Me.Label43.Text = "0"
		Me.Label43.Visible = False
		'
		'Label44
		'
		Me.Label44.Location = New System.Drawing.Point(626, 204)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(30, 12)
		Me.Label44.TabIndex = 96
		Me.Label44.Text = "0"
		Me.Label44.Visible = False
		'
		'Label45
		'
		Me.Label45.Location = New System.Drawing.Point(659, 204)
		Me.Label45.Name = "Label45"
		Me.Label45.Size = New System.Drawing.Size(30, 12)
		Me.Label45.TabIndex = 97
		Me.Label45.Text = "0"
		Me.Label45.Visible = False
		'
		'Label46
		'
		Me.Label46.Location = New System.Drawing.Point(692, 204)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(30, 12)
		Me.Label46.TabIndex = 98
		Me.Label46.Text = "0"
		Me.Label46.Visible = False
		'
		'Label47
		'
		Me.Label47.Location = New System.Drawing.Point(725, 204)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(30, 12)
		Me.Label47.TabIndex = 99
		Me.Label47.Text = "0"
		Me.Label47.Visible = False
		'
		'Label51
		'
		Me.Label51.Location = New System.Drawing.Point(758, 204)
		Me.Label51.Name = "Label51"
		Me.Label51.Size = New System.Drawing.Size(30, 12)
		Me.Label51.TabIndex = 100
		Me.Label51.Text = ""
		Me.Label51.Visible = False
		'
		'Label53
		'
		Me.Label53.Location = New System.Drawing.Point(560, 217)
		Me.Label53.Name = "Label53"
		Me.Label53.Size = New System.Drawing.Size(30, 12)
		Me.Label53.TabIndex = 101
		Me.Label53.Text = ""
		Me.Label53.Visible = False
		'
		'Label54
		'
		Me.Label54.Location = New System.Drawing.Point(593, 217)
		Me.Label54.Name = "Label54"
		Me.Label54.Size = New System.Drawing.Size(30, 12)
		Me.Label54.TabIndex = 102
		Me.Label54.Text = ""
		Me.Label54.Visible = False
		'
		'Label55
		'
		Me.Label55.Location = New System.Drawing.Point(626, 217)
		Me.Label55.Name = "Label55"
		Me.Label55.Size = New System.Drawing.Size(30, 12)
		Me.Label55.TabIndex = 103
		Me.Label55.Text = ""
		Me.Label55.Visible = False
		'
		'Label56
		'
		Me.Label56.Location = New System.Drawing.Point(659, 217)
		Me.Label56.Name = "Label56"
		Me.Label56.Size = New System.Drawing.Size(30, 12)
		Me.Label56.TabIndex = 104
		Me.Label56.Text = ""
		Me.Label56.Visible = False
		'
		'Label57
		'
		Me.Label57.Location = New System.Drawing.Point(692, 217)
		Me.Label57.Name = "Label57"
		Me.Label57.Size = New System.Drawing.Size(30, 12)
		Me.Label57.TabIndex = 105
		Me.Label57.Text = ""
		Me.Label57.Visible = False
		'
		'Label58
		'
		Me.Label58.Location = New System.Drawing.Point(725, 217)
		Me.Label58.Name = "Label58"
		Me.Label58.Size = New System.Drawing.Size(30, 12)
		Me.Label58.TabIndex = 106
		Me.Label58.Text = ""
		Me.Label58.Visible = False
		'
		'Text8
		'
		Me.Text8.Location = New System.Drawing.Point(450, 336)
		Me.Text8.Name = "Text8"
		Me.Text8.Size = New System.Drawing.Size(34, 19)
		Me.Text8.TabIndex = 28
		Me.Text8.TabStop = False
		Me.Text8.Visible = False
		'
		'Text11
		'
		Me.Text11.Location = New System.Drawing.Point(486, 336)
		Me.Text11.Name = "Text11"
		Me.Text11.Size = New System.Drawing.Size(34, 19)
		Me.Text11.TabIndex = 29
		Me.Text11.TabStop = False
		Me.Text11.Visible = False
		'
		'TextBox7
		'
		Me.TextBox7.Location = New System.Drawing.Point(522, 336)
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.Size = New System.Drawing.Size(34, 19)
		Me.TextBox7.TabIndex = 30
		Me.TextBox7.TabStop = False
		Me.TextBox7.Visible = False
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(816, 400)
		Me.Controls.Add(Me.TextBox7)
		Me.Controls.Add(Me.Text11)
		Me.Controls.Add(Me.Text8)
		Me.Controls.Add(Me.Label58)
		Me.Controls.Add(Me.Label57)
		Me.Controls.Add(Me.Label56)
		Me.Controls.Add(Me.Label55)
		Me.Controls.Add(Me.Label54)
		Me.Controls.Add(Me.Label53)
		Me.Controls.Add(Me.Label51)
		Me.Controls.Add(Me.Label47)
		Me.Controls.Add(Me.Label46)
		Me.Controls.Add(Me.Label45)
		Me.Controls.Add(Me.Label44)
		Me.Controls.Add(Me.Label43)
		Me.Controls.Add(Me.Label42)
		Me.Controls.Add(Me.Label40)
		Me.Controls.Add(Me.Label39)
		Me.Controls.Add(Me.Label38)
		Me.Controls.Add(Me.Label34)
		Me.Controls.Add(Me.Label32)
		Me.Controls.Add(Me.Label31)
		Me.Controls.Add(Me.Label30)
		Me.Controls.Add(Me.Label29)
		Me.Controls.Add(Me.Label28)
		Me.Controls.Add(Me.Label25)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Text14)
		Me.Controls.Add(Me.Label95)
		Me.Controls.Add(Me.lblRec)
		Me.Controls.Add(Me.Command7)
		Me.Controls.Add(Me.Command5)
		Me.Controls.Add(Me.Command6)
		Me.Controls.Add(Me.Command8)
		Me.Controls.Add(Me.Command4)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Combo1)
		Me.Controls.Add(Me.Label81)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label80)
		Me.Controls.Add(Me.Label37)
		Me.Controls.Add(Me.Label79)
		Me.Controls.Add(Me.Frame9)
		Me.Controls.Add(Me.Label78)
		Me.Controls.Add(Me.Frame7)
		Me.Controls.Add(Me.Label77)
		Me.Controls.Add(Me.Frame6)
		Me.Controls.Add(Me.Label76)
		Me.Controls.Add(Me.Frame5)
		Me.Controls.Add(Me.Label75)
		Me.Controls.Add(Me.Label84)
		Me.Controls.Add(Me.Label94)
		Me.Controls.Add(Me.Text5)
		Me.Controls.Add(Me.Label74)
		Me.Controls.Add(Me.Label93)
		Me.Controls.Add(Me.Text4)
		Me.Controls.Add(Me.Label73)
		Me.Controls.Add(Me.Label92)
		Me.Controls.Add(Me.Text7)
		Me.Controls.Add(Me.Label72)
		Me.Controls.Add(Me.Label91)
		Me.Controls.Add(Me.Text6)
		Me.Controls.Add(Me.Label71)
		Me.Controls.Add(Me.Label90)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Label70)
		Me.Controls.Add(Me.Label89)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Label69)
		Me.Controls.Add(Me.Label83)
		Me.Controls.Add(Me.Label88)
		Me.Controls.Add(Me.Text12)
		Me.Controls.Add(Me.Label68)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.Label67)
		Me.Controls.Add(Me.Label87)
		Me.Controls.Add(Me.Text10)
		Me.Controls.Add(Me.Label66)
		Me.Controls.Add(Me.Label86)
		Me.Controls.Add(Me.Text9)
		Me.Controls.Add(Me.Label65)
		Me.Controls.Add(Me.Label82)
		Me.Controls.Add(Me.Frame4)
		Me.Controls.Add(Me.Label64)
		Me.Controls.Add(Me.Label85)
		Me.Controls.Add(Me.Textbox1)
		Me.Controls.Add(Me.Label63)
		Me.Controls.Add(Me.Text13)
		Me.Controls.Add(Me.Label62)
		Me.Controls.Add(Me.Text15)
		Me.Controls.Add(Me.Label61)
		Me.Controls.Add(Me.Label52)
		Me.Controls.Add(Me.Label60)
		Me.Controls.Add(Me.MainMenu1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MainMenuStrip = Me.MainMenu1
		Me.MaximizeBox = False
		Me.Name = "Form1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Metabo Check Light 2"
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me.Frame4.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.Frame6.ResumeLayout(False)
		Me.Frame7.ResumeLayout(False)
		Me.Frame9.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
