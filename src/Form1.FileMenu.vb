' Handles the File menu of Form1 and keeps several on-screen labels and option buttons in step
' with each other. The save paths share one sequence: choose or reuse PathName, call setData, fill
' row 0 of DataTable with column headings when a new file is named, then write rows 0 to MaxRec to
' a CSV file through a FreeFile channel. Exit and Close prompt only when Label52 holds 1 or more.
' They choose between a save dialog and an overwrite by whether Text14 is empty, and Text14's
' TextChanged handler pins it to PathName. Print opens the saved file in Excel for a print
' preview.
Imports System.Windows.Forms
Imports System.Math
Imports Microsoft.VisualBasic.Strings
Imports Microsoft.VisualBasic.PowerPacks

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path of the current CSV file; empty until a save dialog sets it, and cleared again by Close.
    ''' Text14 displays it.
    ''' </summary>
    Dim PathName As String
    ''' <summary>
    ''' Save-dialog filter in the description|pattern form, limiting the dialog's list to .csv
    ''' files.
    ''' </summary>
    Const FileFilter As String = "csvファイル(*.csv)|*.csv"

    ''' <summary>
    ''' Ends the application, first offering to save: with no current path it asks and shows a save
    ''' dialog, with a path it offers to overwrite. A cancelled dialog or a failed save keeps the
    ''' program open; the other outcomes end it.
    ''' </summary>
    Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click

        Dim Answer As MsgBoxResult
        Dim I, ChannelNo As Short

        ' Text14 empty means no file has been named yet; Label52 below 1 (empty text reads as 0
        ' through Val) means there is nothing to save, so the program ends at once.
        If Text14.Text = "" And Val(Label52.Text) >= 1 Then
            Answer = MsgBox("保存して終了しますか？", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
            Select Case Answer
                Case MsgBoxResult.Yes

                    SaveFileDialog1.InitialDirectory = "c:\Metabo Check"
                    SaveFileDialog1.Filter = FileFilter

                    Dim btn As System.Windows.Forms.DialogResult = SaveFileDialog1.ShowDialog
                    If btn <> System.Windows.Forms.DialogResult.OK Then
                        ' Cancelling the dialog saves nothing and keeps the program open.
                        Exit Sub
                    End If

                    PathName = SaveFileDialog1.FileName


                    ' From here on any error in setData, opening or writing jumps to ErrHandle,
                    ' which tells the user and keeps the program open.
                    On Error GoTo ErrHandle

                    'データ設定
                    setData()

                    '凡例設定
                    DataTable(1, 0) = "番号"
                    ' Row 0 is the header row: each DataTable(c, 0) labels column c, matching the
                    ' 22 columns written on every line below.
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

                    '空いているファイル番号を取得
                    ChannelNo = FreeFile()


                    ' Output mode creates the file or truncates an existing one, so the whole
                    ' table is rewritten on each save.
                    FileOpen(ChannelNo, PathName, OpenMode.Output)

                    ' Writes row 0 and then each record row; with MaxRec = 3 this gives four
                    ' lines. WriteLine separates the 22 values with commas and puts string values
                    ' in quotes.
                    For I = 0 To MaxRec
                        WriteLine(ChannelNo, DataTable(1, I), DataTable(2, I), DataTable(3, I), DataTable(4, I), DataTable(5, I), DataTable(6, I), DataTable(7, I), DataTable(8, I), DataTable(9, I), DataTable(10, I), DataTable(11, I), DataTable(12, I), DataTable(13, I), DataTable(14, I), DataTable(15, I), DataTable(16, I), DataTable(17, I), DataTable(18, I), DataTable(19, I), DataTable(20, I), DataTable(21, I), DataTable(22, I))
                    Next I

                    FileClose(ChannelNo)


                    End

                ' No ends the program without writing anything.
                Case MsgBoxResult.No


                    End

            End Select
        ElseIf Text14.Text = "" And Val(Label52.Text) < 1 Then
            End
        End If

        ' This branch writes only after Yes. setData first stores the record on screen and the
        ' header row.
        If Text14.Text <> "" And Val(Label52.Text) >= 1 Then
            Answer = MsgBox("上書きして保存しますか？", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)

            ' No skips the write but still falls through to End below, so the program closes
            ' without saving.
            If Answer = MsgBoxResult.Yes Then
                '空いているファイル番号を取得
                ChannelNo = FreeFile()

                setData()

                FileOpen(ChannelNo, PathName, OpenMode.Output)

                For I = 0 To MaxRec
                    WriteLine(ChannelNo, DataTable(1, I), DataTable(2, I), DataTable(3, I), DataTable(4, I), DataTable(5, I), DataTable(6, I), DataTable(7, I), DataTable(8, I), DataTable(9, I), DataTable(10, I), DataTable(11, I), DataTable(12, I), DataTable(13, I), DataTable(14, I), DataTable(15, I), DataTable(16, I), DataTable(17, I), DataTable(18, I), DataTable(19, I), DataTable(20, I), DataTable(21, I), DataTable(22, I))
                Next I

                FileClose(ChannelNo)
            End If

        End If

' Both errors and normal fall-through land here. A failed save is told and the program stays
' open; every other path ends the application.
ErrHandle:
        ' Err.Number is 0 on the normal path, so only a real error closes the channel, reports and
        ' returns.
        If Err.Number <> 0 Then
            FileClose(ChannelNo)
            MsgBox("保存できませんでした。")
            Exit Sub
        End If
        End
    End Sub

    ''' <summary>
    ''' Opens the file at PathName in Excel through late binding, makes Excel visible and opens a
    ''' print preview of the active sheet. Nothing happens when Label52 is empty.
    ''' </summary>
    Public Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrint.Click
        Dim xlApp, xlBook As Object

        ' A missing Excel, an unreadable file or any other failure jumps to the end, quits the
        ' Excel already started and returns without a message.
        On Error GoTo ErrHandle

        ' In Visual Basic, comparing a String with Nothing also matches an empty string, so an
        ' empty Label52 returns here.
        If Label52.Text = Nothing Then
            Exit Sub
        End If


        ' Text14 is pinned to PathName by its TextChanged handler, so the workbook opened is the
        ' one at PathName.
        Text14.Text = PathName
        'Excel.Applicationオブジェクトを作成
        xlApp = CreateObject("Excel.Application")
        'ブックを開く
        xlBook = xlApp.Workbooks.Open(Text14.Text)

        'ブックを表示
        xlApp.Application.Visible = True

        'Excel印刷プレビュー2010/09/21
        xlBook.ActiveSheet.PrintPreview()


        xlApp.Application.Visible = True

        'オブジェクト参照をクリアする
        xlBook = Nothing
        ' With xlApp cleared, the Quit at the label below is skipped, so on success Excel stays
        ' open with the workbook; after an earlier error xlApp is still set and Excel is quit.
        xlApp = Nothing


ErrHandle:
        '開けなかったときは Excel を終了する
        If Not xlApp Is Nothing Then xlApp.Quit()

    End Sub
    ''' <summary>
    ''' Any change to Text14 is replaced by PathName, so whatever code assigns to it, the box ends
    ''' up showing the current path. The inner assignment raises the event again only when the text
    ''' differs, and that second run sets the same value, so it stops there.
    ''' </summary>
    Private Sub Text14_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text14.TextChanged

        Text14.Text = PathName

    End Sub
    ''' <summary>
    ''' Turns Text3 red when its numeric value is 25 or more, e.g. "25" or "31.2"; "24.9", empty or
    ''' non-numeric text (Val gives 0) stays black.
    ''' </summary>
    Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged
        If Val(Text3.Text) >= 25 Then
            Text3.ForeColor = Color.Red
        Else
            Text3.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Maps a code of 1 or 2 in Label25 to the Option5 or Option6 button and the matching text in
    ''' Label34; any other value leaves both as they are.
    ''' </summary>
    Private Sub Label25_Change()

        If Val(Label25.Text) = 1 Then
            Option5.Checked = True
            Label34.Text = "男性"
        ElseIf Val(Label25.Text) = 2 Then
            Option6.Checked = True
            Label34.Text = "女性"
        End If

    End Sub

    ''' <summary>
    ''' Keeps Option5 in step with Label34: checked for the text 男性, unchecked for any other text.
    ''' </summary>
    Private Sub Label34_Change()

        If Label34.Text = "男性" Then
            Option5.Checked = True
        Else
            Option5.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Sets Label13 from the sum of Label4, Label7 and Label10, but only while Option2 is checked.
    ''' A sum of 1 or more gives 1 and exactly 0 gives 0; a sum such as 0.5 or a negative one leaves
    ''' Label13 unchanged.
    ''' </summary>
    Private Sub Label4_textchange() Handles Label4.TextChanged


        If Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) >= 1 And Option2.Checked = True Then
            Label13.Text = 1
        ElseIf Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) = 0 And Option2.Checked = True Then
            Label13.Text = 0
        End If

    End Sub


    ''' <summary>
    ''' Same rule as Label4_textchange, applied to a change of Label7.
    ''' </summary>
    Private Sub Label7_Change()


        If Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) >= 1 And Option2.Checked = True Then
            Label13.Text = 1
        ElseIf Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) = 0 And Option2.Checked = True Then

            Label13.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Offers to save the current records, then clears the form and record counters for a new
    ''' session. A cancelled or failed save keeps the form as it is.
    ''' </summary>
    Public Sub mnuClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuClose.Click

        Dim Answer As MsgBoxResult
        Dim I, ChannelNo As Short

        SaveFileDialog1.InitialDirectory = "C:\Metabo Check"
        SaveFileDialog1.Filter = FileFilter

        ' Same prompt as on exit, but answering No or finishing the save keeps the program running
        ' and goes on to reset the form.
        If Text14.Text = "" And Val(Label52.Text) >= 1 Then
            Answer = MsgBox("保存しますか？", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
            Select Case Answer
                Case MsgBoxResult.Yes

                    Dim btn As System.Windows.Forms.DialogResult = SaveFileDialog1.ShowDialog
                    If btn <> System.Windows.Forms.DialogResult.OK Then
                        ' Cancelling the dialog neither saves nor clears the form.
                        Exit Sub
                    End If

                    PathName = SaveFileDialog1.FileName


                    ' From here on an error skips the rest of the save and goes straight to
                    ' ErrHandle, which tells the user and keeps the form.
                    On Error GoTo ErrHandle


                    'データ設定
                    setData()

                    '凡例設定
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
                    '空いているファイル番号を取得
                    ChannelNo = FreeFile()


                    FileOpen(ChannelNo, PathName, OpenMode.Output)


                    For I = 0 To MaxRec
                        WriteLine(ChannelNo, DataTable(1, I), DataTable(2, I), DataTable(3, I), DataTable(4, I), DataTable(5, I), DataTable(6, I), DataTable(7, I), DataTable(8, I), DataTable(9, I), DataTable(10, I), DataTable(11, I), DataTable(12, I), DataTable(13, I), DataTable(14, I), DataTable(15, I), DataTable(16, I), DataTable(17, I), DataTable(18, I), DataTable(19, I), DataTable(20, I), DataTable(21, I), DataTable(22, I))
                    Next I

                    FileClose(ChannelNo)


                ' No skips saving; the form is still reset below.
                Case MsgBoxResult.No

            End Select
        End If

        ' Also reached after the branch above; it prompts only when Text14 already shows a path.
        If Text14.Text <> "" And Val(Label52.Text) >= 1 Then
            Answer = MsgBox("上書きして保存しますか？", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)

            If Answer = MsgBoxResult.Yes Then
                '空いているファイル番号を取得
                ChannelNo = FreeFile()

                setData()

                FileOpen(ChannelNo, PathName, OpenMode.Output)


                For I = 0 To MaxRec
                    WriteLine(ChannelNo, DataTable(1, I), DataTable(2, I), DataTable(3, I), DataTable(4, I), DataTable(5, I), DataTable(6, I), DataTable(7, I), DataTable(8, I), DataTable(9, I), DataTable(10, I), DataTable(11, I), DataTable(12, I), DataTable(13, I), DataTable(14, I), DataTable(15, I), DataTable(16, I), DataTable(17, I), DataTable(18, I), DataTable(19, I), DataTable(20, I), DataTable(21, I), DataTable(22, I))
                Next I

                FileClose(ChannelNo)
            End If


        End If

' Both errors and normal fall-through reach this label. After a failed save the user is told
' and the form is kept; otherwise it is reset for a new session.
ErrHandle:
        ' Err.Number is 0 unless a save step failed, so a failed save returns before any reset.
        If Err.Number <> 0 Then
            FileClose(ChannelNo)
            MsgBox("保存できませんでした。")
            Exit Sub
        End If

        Label30.Text = "なし"
        Label31.Text = "なし"
        Label32.Text = "なし"
        Label28.Text = "なし"
        Label34.Text = "男性"

        Option5.Checked = True

        NewData()

        ' With MaxRec at 0 a save loop writes only row 0 until records are added.
        TargetRec = 1
        MaxRec = 0

        ' Str puts a leading space before positive numbers (Str(1) is " 1"), so Trim is needed to
        ' show "New/1".
        lblRec.Text = "New/" & Trim(Str(TargetRec))

        ' Clearing PathName and Text14 makes the next Exit or Close treat the data as never saved
        ' and show the save dialog.
        PathName = ""

        Text14.Text = PathName

    End Sub
    ''' <summary>
    ''' Saves to the current PathName without showing a dialog. When no path is set it writes
    ''' nothing and shows no message.
    ''' </summary>
    Public Sub mnuSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSave.Click

        Dim Answer As MsgBoxResult
        Dim I, ChannelNo As Short

        SaveFileDialog1.InitialDirectory = "c:\Metabo Check"
        SaveFileDialog1.CreatePrompt = True

        ' The TextChanged handler replaces this value with PathName, so the test below checks
        ' whether PathName is set, not the open dialog's file name.
        Text14.Text = OpenFileDialog1.FileName
        On Error GoTo ErrHandle

        If Text14.Text <> "" Then
            ' Answer starts at 0, which is neither Yes nor No, so with the アラームA item unchecked no
            ' question is asked and the save goes ahead.
            If アラームAToolStripMenuItem.Checked Then Answer = MsgBox("上書きして保存しますか？", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
            If Answer = MsgBoxResult.No Then Exit Sub

            ChannelNo = FreeFile()

            ' setData stores the record on screen and the header row, then PathName is
            ' overwritten with DataTable.
            setData()
            ' Uses PathName directly; the file is truncated and rewritten with rows 0 to MaxRec.
            FileOpen(ChannelNo, PathName, OpenMode.Output)

            For I = 0 To MaxRec
                WriteLine(ChannelNo, DataTable(1, I), DataTable(2, I), DataTable(3, I), DataTable(4, I), DataTable(5, I), DataTable(6, I), DataTable(7, I), DataTable(8, I), DataTable(9, I), DataTable(10, I), DataTable(11, I), DataTable(12, I), DataTable(13, I), DataTable(14, I), DataTable(15, I), DataTable(16, I), DataTable(17, I), DataTable(18, I), DataTable(19, I), DataTable(20, I), DataTable(21, I), DataTable(22, I))
            Next I

            FileClose(ChannelNo)

        End If

' Unlike Exit and Close, an error here is only reported; the form is left as it is.
ErrHandle:
        If Err.Number <> 0 Then
            FileClose(ChannelNo)
            MsgBox("保存できませんでした。")
        End If

    End Sub
    ''' <summary>
    ''' Asks for a file name on every save, stores it in PathName and writes the header row and the
    ''' records there. The error handler is set first, so a failure in the dialog, setData or the
    ''' write is reported.
    ''' </summary>
    Public Sub mnuSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveAs.Click

        Dim I, ChannelNo As Short

        On Error GoTo ErrHandle

        SaveFileDialog1.InitialDirectory = "C:\Metabo Check"
        SaveFileDialog1.Filter = FileFilter

        ' An empty Label52 (equal to Nothing in Visual Basic string comparison) means there is
        ' nothing to save.
        If Label52.Text = Nothing Then
            Exit Sub
        End If

        Dim btn As System.Windows.Forms.DialogResult = SaveFileDialog1.ShowDialog
        If btn <> System.Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ' PathName is replaced before writing, so later Save and Print use this file.
        PathName = SaveFileDialog1.FileName
        'データ設定
        setData()

        '凡例設定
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

        '空いているファイル番号を取得
        ChannelNo = FreeFile()

        FileOpen(ChannelNo, PathName, OpenMode.Output)

        For I = 0 To MaxRec
            WriteLine(ChannelNo, DataTable(1, I), DataTable(2, I), DataTable(3, I), DataTable(4, I), DataTable(5, I), DataTable(6, I), DataTable(7, I), DataTable(8, I), DataTable(9, I), DataTable(10, I), DataTable(11, I), DataTable(12, I), DataTable(13, I), DataTable(14, I), DataTable(15, I), DataTable(16, I), DataTable(17, I), DataTable(18, I), DataTable(19, I), DataTable(20, I), DataTable(21, I), DataTable(22, I))
        Next I

        FileClose(ChannelNo)

ErrHandle:
        If Err.Number <> 0 Then
            FileClose(ChannelNo)
            MsgBox("保存できませんでした。")
        End If

    End Sub
    ''' <summary>
    ''' When Option1 becomes checked, Label13 is forced to 0 and Label28 shows なし; unchecking it
    ''' changes nothing here.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        If eventSender.Checked Then



            Label13.Text = 0
            Label28.Text = "なし"

        End If
    End Sub
    ''' <summary>
    ''' When Option10 becomes checked, Label44 becomes 1 and Label47 becomes Label40 plus 1, e.g.
    ''' Label40 = 2 gives 3; Label30 is set to あり.
    ''' </summary>
    Private Sub Option10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option10.CheckedChanged
        If eventSender.Checked Then

            If Option10.Checked Then
                Label44.Text = 1
                Label47.Text = Val(Label40.Text) + Val(Label44.Text)
                Label30.Text = "あり"
            End If

            If Option10.Checked = False Then
                Label44.Text = 0
                Label47.Text = Val(Label40.Text)
            End If

        End If
    End Sub
    ''' <summary>
    ''' When Option2 becomes checked, Label28 shows あり and Label13 is set from Label4, Label7 and
    ''' Label10: 0 if their sum is below 1, otherwise 1 if any one of them is positive.
    ''' </summary>
    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged

        If eventSender.Checked Then

            Label28.Text = "あり"

            ' Example: 0, 0 and 0.5 sum to 0.5, giving 0; 3, 0 and -1 sum to 2 and Label4 is
            ' positive, giving 1.
            If Option2.Checked = True And (Val(Label10.Text) + Val(Label4.Text) + Val(Label7.Text)) < 1 Then
                Label13.Text = 0
            ElseIf Option2.Checked = True And Val(Label10.Text) > 0 Then
                Label13.Text = 1
            ElseIf Option2.Checked = True And Val(Label4.Text) > 0 Then
                Label13.Text = 1
            ElseIf Option2.Checked = True And Val(Label7.Text) > 0 Then
                Label13.Text = 1
            End If

        End If
    End Sub
    ''' <summary>
    ''' Runs on both checking and unchecking. Checked sets Label42 to 0 and Label45 to Label38;
    ''' unchecked sets Label42 to 1 and Label45 to Label38 plus 1. With Label38 = 2, Label45 is 2 or
    ''' 3. Label32 becomes なし only on checking.
    ''' </summary>
    Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged

        If Option3.Checked Then
            Label42.Text = 0
            Label45.Text = Val(Label38.Text)
            Label32.Text = "なし"
        End If

        If Option3.Checked = False Then
            Label42.Text = 1
            Label45.Text = Val(Label38.Text) + Val(Label42.Text)
        End If

    End Sub
End Class
