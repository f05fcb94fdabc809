' Lets the user edit one health-checkup record at a time by moving field values between the form's
' controls and an in-memory string table indexed by field and record. setData copies the controls
' into the table column chosen by TargetRec, and GetData copies that column back into the
' controls; both depend on TargetRec being set beforehand by other code. NewData blanks the
' controls for a new entry without touching the table. The sex and yes/no fields are saved from
' labels but restored by checking radio buttons. fTextBoxNumberCheck strips the first non-numeric
' character from a text box.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Text15 As System.Windows.Forms.TextBox
    Public WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents 設定SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents パスワードPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アラームAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 施設名ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Textbox1 As System.Windows.Forms.TextBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Frame9 As System.Windows.Forms.Panel

    Public WithEvents Combo1 As System.Windows.Forms.ComboBox
    Public WithEvents Text13 As System.Windows.Forms.TextBox
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Text6 As System.Windows.Forms.TextBox
    Public WithEvents Text7 As System.Windows.Forms.TextBox
    Public WithEvents Text5 As System.Windows.Forms.TextBox
    Public WithEvents Text4 As System.Windows.Forms.TextBox
    Public WithEvents Option10 As System.Windows.Forms.RadioButton
    Public WithEvents Option9 As System.Windows.Forms.RadioButton
    Public WithEvents Option8 As System.Windows.Forms.RadioButton
    Public WithEvents Option7 As System.Windows.Forms.RadioButton
    Public WithEvents Option4 As System.Windows.Forms.RadioButton
    Public WithEvents Option3 As System.Windows.Forms.RadioButton
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public WithEvents Option6 As System.Windows.Forms.RadioButton
    Public WithEvents Option5 As System.Windows.Forms.RadioButton
    Public WithEvents Text12 As System.Windows.Forms.TextBox
    Public WithEvents Text9 As System.Windows.Forms.TextBox
    Public WithEvents Text10 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' First index is the field (1 to 22; 0 is not used). Second index is the record, with record 0
    ''' holding the column captions. Records run from 1 to 101, the last that > and >> reach.
    ''' </summary>
    Private DataTable(22, 101) As String
    ''' <summary>
    ''' Index of the record column that setData and GetData read and write. As a field it starts at
    ''' 0, the caption column, and any value below 0 or above 101 makes the array access throw
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private TargetRec As Short

    ''' <summary>
    ''' Rewrites the 22 captions in column 0 on every call, then copies the current control values
    ''' into column TargetRec, overwriting whatever was stored there. Fields 4 and 16 to 21 come
    ''' from labels rather than from the radio buttons, so they store whatever text those labels
    ''' hold at the moment of the call.
    ''' </summary>
    Public Sub setData()
        DataTable(1, 0) = "番号"
        DataTable(2, 0) = "ID"
        DataTable(3, 0) = "氏名"
        DataTable(4, 0) = "性別"
        DataTable(5, 0) = "年齢"
        DataTable(6, 0) = "身長"
        DataTable(7, 0) = "体重"
        DataTable(8, 0) = "BMI"
        DataTable(9, 0) = "腹囲"
        DataTable(10, 0) = "最高血圧"
        DataTable(11, 0) = "最低血圧"
        DataTable(12, 0) = "中性脂肪"
        DataTable(13, 0) = "HDLCHO"
        DataTable(14, 0) = "空腹時血糖"
        DataTable(15, 0) = "HbA1c"
        DataTable(16, 0) = "降圧薬"
        DataTable(17, 0) = "高脂血症薬"
        DataTable(18, 0) = "糖尿病薬"
        DataTable(19, 0) = "喫煙"
        DataTable(20, 0) = "メタボリックシンドローム"
        DataTable(21, 0) = "保健指導"
        DataTable(22, 0) = "医師の診断"

        ' The field-to-control order here must match GetData field by field; for example, field 6
        ' is written from Text9 and GetData restores it to Text9.
        DataTable(1, TargetRec) = Label52.Text
        DataTable(2, TargetRec) = Text15.Text
        DataTable(3, TargetRec) = Text13.Text
        DataTable(4, TargetRec) = Label34.Text
        DataTable(5, TargetRec) = Textbox1.Text
        DataTable(6, TargetRec) = Text9.Text
        DataTable(7, TargetRec) = Text10.Text
        DataTable(8, TargetRec) = Text3.Text
        DataTable(9, TargetRec) = Text12.Text
        DataTable(10, TargetRec) = Text1.Text
        DataTable(11, TargetRec) = Text2.Text
        DataTable(12, TargetRec) = Text6.Text
        DataTable(13, TargetRec) = Text7.Text
        DataTable(14, TargetRec) = Text4.Text
        DataTable(15, TargetRec) = Text5.Text
        DataTable(16, TargetRec) = Label30.Text 'label
        DataTable(17, TargetRec) = Label31.Text 'label
        DataTable(18, TargetRec) = Label32.Text 'label
        DataTable(19, TargetRec) = Label28.Text 'label
        DataTable(20, TargetRec) = Label37.Text 'label
        DataTable(21, TargetRec) = Label15.Text 'label
        DataTable(22, TargetRec) = Combo1.Text
    End Sub
    ''' <summary>
    ''' Fills the controls from column TargetRec, reversing setData. Entries never written are
    ''' Nothing, so an unused record shows empty text boxes and leaves every radio pair unchecked.
    ''' </summary>
    Public Sub GetData()
        Label52.Text = DataTable(1, TargetRec)
        Text15.Text = DataTable(2, TargetRec)
        Text13.Text = DataTable(3, TargetRec)
        ' Each radio pair compares the stored text with one literal per button. A value matching
        ' neither literal, including an empty one, leaves both buttons unchecked.
        If DataTable(4, TargetRec) = "男性" Then Option5.Checked = True Else Option5.Checked = False
        If DataTable(4, TargetRec) = "女性" Then Option6.Checked = True Else Option6.Checked = False
        Textbox1.Text = DataTable(5, TargetRec)
        Text9.Text = DataTable(6, TargetRec)
        Text10.Text = DataTable(7, TargetRec)
        Text3.Text = DataTable(8, TargetRec)
        Text12.Text = DataTable(9, TargetRec)
        Text1.Text = DataTable(10, TargetRec)
        Text2.Text = DataTable(11, TargetRec)
        Text6.Text = DataTable(12, TargetRec)
        Text7.Text = DataTable(13, TargetRec)
        Text4.Text = DataTable(14, TargetRec)
        Text5.Text = DataTable(15, TargetRec)
        ' Fields 16 to 19 are restored only through their radio pairs (Option9/10, Option7/8,
        ' Option3/4, Option1/2). Label30, Label31, Label32 and Label28, which setData reads these
        ' fields from, are not updated here.
        If DataTable(16, TargetRec) = "なし" Then Option9.Checked = True Else Option9.Checked = False
        If DataTable(16, TargetRec) = "あり" Then Option10.Checked = True Else Option10.Checked = False
        If DataTable(17, TargetRec) = "なし" Then Option7.Checked = True Else Option7.Checked = False
        If DataTable(17, TargetRec) = "あり" Then Option8.Checked = True Else Option8.Checked = False
        If DataTable(18, TargetRec) = "なし" Then Option3.Checked = True Else Option3.Checked = False
        If DataTable(18, TargetRec) = "あり" Then Option4.Checked = True Else Option4.Checked = False
        If DataTable(19, TargetRec) = "なし" Then Option1.Checked = True Else Option1.Checked = False
        If DataTable(19, TargetRec) = "あり" Then Option2.Checked = True Else Option2.Checked = False
        ' Fields 20 and 21 go back into labels directly, unlike the other fields that setData
        ' takes from labels.
        Label37.Text = DataTable(20, TargetRec)
        Label15.Text = DataTable(21, TargetRec)
        Combo1.Text = DataTable(22, TargetRec)
    End Sub
    ''' <summary>
    ''' Clears the controls for a fresh entry but leaves DataTable and TargetRec unchanged, so the
    ''' table only changes when setData runs. Each radio pair is reset to the button that GetData
    ''' checks for the first literal of that pair: Option5, Option9, Option7, Option3 and Option1.
    ''' </summary>
    Public Sub NewData()
        Option5.Checked = True
        Option6.Checked = False
        Text15.Text = ""
        Text13.Text = ""
        Text9.Text = ""
        Textbox1.Text = ""
        Text10.Text = ""
        Text3.Text = ""
        Text12.Text = ""
        Text1.Text = ""
        Text2.Text = ""
        Text6.Text = ""
        Text7.Text = ""
        Text4.Text = ""
        Text5.Text = ""
        Option9.Checked = True
        Option7.Checked = True
        Option3.Checked = True
        Option1.Checked = True
        Label37.Text = ""
        Label15.Text = ""
        Combo1.Text = ""
        Label52.Text = ""
    End Sub
    ''' <summary>
    ''' Returns True after removing the first character it rejects, and False when it finds none.
    ''' Among printable ASCII characters, only digits and "." pass; "-", "/", space through ",", and
    ''' anything above "9" are rejected. Only one character is removed per call. For example, "1a2b"
    ''' becomes "12b" and the function returns True, so a second call is needed to remove the "b".
    ''' </summary>
    Private Function fTextBoxNumberCheck(ByVal MyTextBox As System.Windows.Forms.TextBox) As Boolean
        Dim I As Integer
        fTextBoxNumberCheck = False
        For I = 1 To Len(MyTextBox.Text)
            ' The I >= 1 test always holds inside the loop, so any minus sign is removed.
            If (Mid(MyTextBox.Text, I, 1) = "-" And I >= 1) Then
                fTextBoxNumberCheck = True
                MyTextBox.Text = Mid(MyTextBox.Text, 1, I - 1) & Mid(MyTextBox.Text, I + 1, (Len(MyTextBox.Text) - (I)))
                Beep()
                MyTextBox.SelectionStart = Len(MyTextBox.Text)
                MyTextBox.Focus()
                Exit For
            ElseIf (Mid(MyTextBox.Text, I, 1) >= " " And Mid(MyTextBox.Text, I, 1) < "-") Or Mid(MyTextBox.Text, I, 1) > "9" Or Mid(MyTextBox.Text, I, 1) = "/" Then
                fTextBoxNumberCheck = True
                MyTextBox.Text = Mid(MyTextBox.Text, 1, I - 1) & Mid(MyTextBox.Text, I + 1, (Len(MyTextBox.Text) - (I)))
                Beep()
                MyTextBox.SelectionStart = Len(MyTextBox.Text)
                MyTextBox.Focus()
                Exit For
            End If
        Next

    End Function


End Class
