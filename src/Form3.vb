' Edits one health-checkup record at a time, backed by the two-dimensional DataTable, whose first
' index is the field (1 to 22) and second the record, with row 0 holding the column captions.
' setData copies the controls into record TargetRec and GetData copies that record back, so the
' navigation handlers change TargetRec and MaxRec and call these two in a fixed order. NewData
' blanks the form for a fresh record. On exit, records 0 to MaxRec are written as a
' comma-separated file to PathName, and the print menu opens PathName in Excel for preview.
Option Strict Off
Option Explicit On
Partial Friend Class Form3
	Inherits System.Windows.Forms.Form
	Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
	Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
	Friend WithEvents Text15 As System.Windows.Forms.TextBox
	Public WithEvents Label51 As System.Windows.Forms.Label
	''' <summary>
	''' Label52 shows the current record number as text; mnuExit and mnuPrint read it to decide
	''' whether there is anything to save or print.
	''' </summary>
	Public WithEvents Label52 As System.Windows.Forms.Label
	Friend WithEvents Label53 As System.Windows.Forms.Label
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents Label54 As System.Windows.Forms.Label
	Friend WithEvents Label55 As System.Windows.Forms.Label
	Friend WithEvents Label56 As System.Windows.Forms.Label
	Friend WithEvents Label57 As System.Windows.Forms.Label
	Friend WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Frame9 As System.Windows.Forms.Panel

	''' <summary>
	''' Row 0 is rewritten with the captions on every call, so the header line of the saved file is
	''' correct even if nothing else filled it.
	''' </summary>
	Sub setData()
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
		
		' Sex and the four yes/no fields (16 to 19) are taken from label text here, while GetData
		' restores them through option buttons, so those labels must hold exactly "男性"/"女性" or
		' "なし"/"あり" for a round trip to work.
		DataTable(1, TargetRec) = Label52.Text
		DataTable(2, TargetRec) = Text15.Text
		DataTable(3, TargetRec) = Text13.Text
        DataTable(4, TargetRec) = Label34.Text
		DataTable(5, TargetRec) = TextBox1.Text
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
        DataTable(16, TargetRec) = Label30.Text
		DataTable(17, TargetRec) = Label31.Text
		DataTable(18, TargetRec) = Label32.Text
		DataTable(19, TargetRec) = Label28.Text
		DataTable(20, TargetRec) = Label37.Text
		DataTable(21, TargetRec) = Label15.Text
		DataTable(22, TargetRec) = Combo1.Text
		
	End Sub
	
	''' <summary>
	''' Overwrites every field control with record TargetRec without storing the form first, so
	''' callers that want to keep edits must call setData before moving TargetRec.
	''' </summary>
	Sub GetData()
		Label52.Text = DataTable(1, TargetRec)
		Text15.Text = DataTable(2, TargetRec)
		Text13.Text = DataTable(3, TargetRec)
        ' Each paired option button is set independently from an exact text match, so any other
        ' stored value, including an empty string, leaves both buttons of the pair unchecked.
        If DataTable(4, TargetRec) = "男性" Then
            Option5.Checked = True
        Else
            Option5.Checked = False
        End If
        If DataTable(4, TargetRec) = "女性" Then
            Option6.Checked = True
        Else
            Option6.Checked = False
        End If
		TextBox1.Text = DataTable(5, TargetRec)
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

        If DataTable(16, TargetRec) = "なし" Then
			Option9.Checked = True
		Else
			Option9.Checked = False
		End If
		If DataTable(16, TargetRec) = "あり" Then
			Option10.Checked = True
		Else
			Option10.Checked = False
		End If
		If DataTable(17, TargetRec) = "なし" Then
			Option7.Checked = True
		Else
			Option7.Checked = False
		End If
		If DataTable(17, TargetRec) = "あり" Then
			Option8.Checked = True
		Else
			Option8.Checked = False
		End If
		If DataTable(18, TargetRec) = "なし" Then
			Option3.Checked = True
		Else
			Option3.Checked = False
		End If
		If DataTable(18, TargetRec) = "あり" Then
			Option4.Checked = True
		Else
			Option4.Checked = False
		End If
        If DataTable(19, TargetRec) = "なし" Then
            Option1.Checked = True
        Else
            Option1.Checked = False
        End If
        If DataTable(19, TargetRec) = "あり" Then
            Option2.Checked = True
        Else
            Option2.Checked = False
        End If
		Label37.Text = DataTable(20, TargetRec)
		Label15.Text = DataTable(21, TargetRec)
		Combo1.Text = DataTable(22, TargetRec)
		
	End Sub
	
	''' <summary>
	''' Blanks the inputs and selects the first button of each pair: Option5 (the one GetData maps
	''' to "男性") and the "なし" buttons. The labels 30 to 32 and 28 that setData reads are not touched
	''' here.
	''' </summary>
	Sub  NewData()
		Option5.Checked = True
        Option6.Checked = False
		Text15.Text = ""
		Text13.Text = ""
        Text9.Text = ""
		TextBox1.Text = ""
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
	''' Removes at most one bad character per call, the first one found, then beeps, moves the caret
	''' to the end and returns True; with nothing bad it returns False and leaves the text alone.
	''' For "12a3" the loop reaches "a" at i = 3, which ranks above "9", so the text becomes "123".
	''' </summary>
	Private Function fTextBoxNumberCheck(ByVal MyTextBox As TextBox) As Boolean
		Dim i As Integer
		
		fTextBoxNumberCheck = False
		For i = 1 To Len(MyTextBox.Text)
			If Mid(MyTextBox.Text, i, 1) = "-" And i >= 1 Then
				fTextBoxNumberCheck = True
				MyTextBox.Text = Mid(MyTextBox.Text, 1, i - 1) & Mid(MyTextBox.Text, i + 1, Len(MyTextBox.Text) - i)
				Beep()
				MyTextBox.SelectionStart = Len(MyTextBox.Text)
				MyTextBox.Focus()
				Exit For
			ElseIf Mid(MyTextBox.Text, i, 1) >= " " And Mid(MyTextBox.Text, i, 1) < "-" Or Mid(MyTextBox.Text, i, 1) > "9" Or Mid(MyTextBox.Text, i, 1) = "/" Then 
				fTextBoxNumberCheck = True
				MyTextBox.Text = Mid(MyTextBox.Text, 1, i - 1) & Mid(MyTextBox.Text, i + 1, Len(MyTextBox.Text) - i)
				Beep()
				MyTextBox.SelectionStart = Len(MyTextBox.Text)
				MyTextBox.Focus()
				Exit For
				
			End If
		Next i
		
	End Function
	
    ''' <summary>
    ''' Clears the inputs back to the NewData defaults; unlike NewData it leaves Text15 unchanged
    ''' and also clears Label30.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        Text1.Text = Nothing
        Text2.Text = Nothing
        Text3.Text = Nothing
        TextBox1.Text = Nothing
        Text4.Text = Nothing
        Text5.Text = Nothing
        Text6.Text = Nothing
        Text7.Text = Nothing
        Text9.Text = Nothing
        Text10.Text = Nothing
        Text12.Text = Nothing
        Text13.Text = Nothing
        Label30.Text = Nothing
        Label37.Text = Nothing
        Label15.Text = Nothing
        Option1.Checked = True
        Option5.Checked = True
        Option9.Checked = True
        Option7.Checked = True
        Option3.Checked = True

        Combo1.Text = Nothing
        Label52.Text = Nothing

    End Sub

    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        setData()


    End Sub


    ''' <summary>
    ''' A TargetRec one past MaxRec is the unsaved "New/" record; the first two cases both store the
    ''' form before clearing it, so forward movement off the last or new record never loses edits.
    ''' </summary>
    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        If TargetRec = 4 Then
            Exit Sub
        End If

        Select Case TargetRec
            ' From the new record, MaxRec grows to count it before storing. With MaxRec = 5 and
            ' TargetRec = 6, record 6 is stored, MaxRec becomes 6, and the form shows "New/7".
            Case MaxRec + 1
                MaxRec = MaxRec + 1
                setData()
                NewData()
                TargetRec = TargetRec + 1
                Me.lblRec.Text = "New/" & Trim(Str(TargetRec))
                Label52.Text = Trim(Str(TargetRec))

            ' Stores the last record and moves to MaxRec + 1 without raising MaxRec, so the next
            ' press takes the case above. With MaxRec = 5 at record 5, the label becomes "New/6".
            Case MaxRec
                setData()
                TargetRec = TargetRec + 1
                NewData()
                Me.lblRec.Text = "New/" & Trim(Str(TargetRec))
                Label52.Text = Trim(Str(TargetRec))

            ' Moving forward among existing records does not call setData, so edits to the record
            ' being left are dropped.
            Case Is < MaxRec
                TargetRec = TargetRec + 1
                GetData()
                Me.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
                Label52.Text = Trim(Str(TargetRec))
        End Select

        Text13.Focus()

    End Sub

    ''' <summary>
    ''' Steps back one record without storing the form first. From the new record (MaxRec + 1) it
    ''' shows MaxRec.
    ''' </summary>
    Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        If TargetRec = 1 Then
            Exit Sub
        End If

        If TargetRec > 1 Then
            TargetRec = TargetRec - 1
            GetData()
            Me.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = Trim(Str(TargetRec))
        End If
        If TargetRec = MaxRec Then
            Me.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = Trim(Str(TargetRec))
        End If

        Text13.Focus()

    End Sub



    ''' <summary>
    ''' Jumps ahead ten records but never past MaxRec: from 3 with MaxRec 20 it goes to 13, and with
    ''' MaxRec 8 to 8. From the new record, TargetRec exceeds MaxRec, so no case matches and nothing
    ''' happens.
    ''' </summary>
    Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        If TargetRec = 101 Then
            Exit Sub
        End If

        Select Case TargetRec
            Case Is <= MaxRec
                If MaxRec >= (TargetRec + 10) Then
                    TargetRec = TargetRec + 10
                    GetData()
                    Me.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
                    Label52.Text = Trim(Str(TargetRec))
                Else
                    TargetRec = MaxRec
                    GetData()
                    Me.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
                    Label52.Text = Trim(Str(TargetRec))
                End If
        End Select


    End Sub

    ''' <summary>
    ''' Jumps back ten records with a floor of 1: from 15 it goes to 5, and from 7 to 1. As with
    ''' Command6, the current form is not stored.
    ''' </summary>
    Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        If TargetRec = 1 Then
            Exit Sub
        End If

        If TargetRec > 10 Then
            TargetRec = TargetRec - 10

            GetData()
            Me.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = Trim(Str(TargetRec))
        ElseIf TargetRec <= 10 Then
            TargetRec = 1
            GetData()
            Me.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = Trim(Str(TargetRec))
        End If
        If TargetRec = MaxRec Then
            Me.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = Trim(Str(TargetRec))
        End If

    End Sub

    ''' <summary>
    ''' Sets Label13 from the three labels only while Option2 is checked; Val turns empty or
    ''' non-numeric text into 0, so a sum of 0 gives 0 and any sum of 1 or more gives 1. With
    ''' Option2 unchecked, Label13 keeps its old value.
    ''' </summary>
    Private Sub Label10_Change()
        If Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) >= 1 And Option2.Checked = True Then
            Label13.Text = 1
            Exit Sub
        ElseIf Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) = 0 And Option2.Checked = True Then
            Label13.Text = 0
            Exit Sub
        End If

    End Sub

	
    Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
		Dim yn As MsgBoxResult
		Dim NewFile As Short
		Dim j As Short
		' An empty Text14 means no file path has been shown yet, so the data is saved through a
		' Save As dialog; a Label52 below 1 means no record number, so the program just ends.
		If Text14.Text = "" And Val(Label52.Text) >= 1 Then
			yn = MsgBox("保存して終了しますか？", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
			Select Case yn
				Case MsgBoxResult.Yes
					SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
					
					'ファイルの種類を設定します
					SaveFileDialog1.Filter = FileFilter
                    Dim RESULT As DialogResult = SaveFileDialog1.ShowDialog()
					If RESULT <> System.Windows.Forms.DialogResult.OK Then
						Exit Sub    'キャンセルでは保存も終了もしない
					End If
					PathName = SaveFileDialog1.FileName
					setData()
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
					NewFile = FreeFile
					' OpenMode.Output truncates any existing file, and WriteLine writes the 22
					' fields of each record separated by commas, with strings in quotes.
					FileOpen(NewFile, PathName, OpenMode.Output)
					For j = 0 To MaxRec
						WriteLine(NewFile, DataTable(1, j), DataTable(2, j), DataTable(3, j), DataTable(4, j), DataTable(5, j), DataTable(6, j), DataTable(7, j), DataTable(8, j), DataTable(9, j), DataTable(10, j), DataTable(11, j), DataTable(12, j), DataTable(13, j), DataTable(14, j), DataTable(15, j), DataTable(16, j), DataTable(17, j), DataTable(18, j), DataTable(19, j), DataTable(20, j), DataTable(21, j), DataTable(22, j))
					Next j
					FileClose(NewFile)
					
					End
				Case MsgBoxResult.No
					End
			End Select
		End If
		If Text14.Text = "" And Val(Label52.Text) < 1 Then
			End
		End If
		If Text14.Text <> "" And Val(Label52.Text) >= 1 Then
			' This branch stores the visible form with setData, then writes DataTable to PathName.
			yn = MsgBox("上書きして保存しますか？", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
			If yn = MsgBoxResult.Yes Then
				NewFile = FreeFile
				setData()
				FileOpen(NewFile, PathName, OpenMode.Output)
				For j = 0 To MaxRec
					WriteLine(NewFile, DataTable(1, j), DataTable(2, j), DataTable(3, j), DataTable(4, j), DataTable(5, j), DataTable(6, j), DataTable(7, j), DataTable(8, j), DataTable(9, j), DataTable(10, j), DataTable(11, j), DataTable(12, j), DataTable(13, j), DataTable(14, j), DataTable(15, j), DataTable(16, j), DataTable(17, j), DataTable(18, j), DataTable(19, j), DataTable(20, j), DataTable(21, j), DataTable(22, j))
				Next j
				FileClose(NewFile)
			End If
			
			End
		End If
		
		End 
	End Sub
	
	''' <summary>
	''' Opens the file at PathName, not the in-memory records, so the preview shows only what was
	''' last saved.
	''' </summary>
	Public Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrint.Click
		Dim Workbook1 As Object
		Dim App1 As Object
		
		' Every failure, such as Excel not being installed or an empty PathName, jumps to
		' ErrHandler, which quits the Excel already started, and is dropped without a message.
		On Error GoTo ErrHandler
		
		If Label52.Text <> "" Then
			Text14.Text = PathName
			
			App1 = CreateObject("Excel.Application")
			
			Workbook1 = App1.Workbooks.Open(Text14.Text)
			
			App1.Application.Visible = True
			
			Workbook1.ActiveSheet.PrintPreview()
			
			App1.Application.Visible = True

			' Both references are cleared before falling into ErrHandler, so on success the Quit
			' check sees Nothing and Excel stays open with the preview.
			Workbook1 = Nothing
			App1 = Nothing
		End If
ErrHandler: 
		If Not App1 Is Nothing Then App1.Quit()
	End Sub
	
	''' <summary>
	''' Any edit to Text14 is replaced by PathName, so the box only mirrors the current path, and
	''' mnuExit uses it to choose between Save As and overwrite.
	''' </summary>
	Private Sub Text14_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text14.TextChanged
		
		Text14.Text = PathName
		
	End Sub
End Class
