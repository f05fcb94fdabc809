' Runs a metabolic-syndrome check form: typed values and radio-button choices are turned into 0, 1
' or 2 flags held as label text, and values over a threshold are shown in red. The menu handlers
' call setData to fill the shared DataTable array, then write rows 0 to MaxRec, columns 1 to 22,
' to a comma-delimited text file through FreeFile, FileOpen, WriteLine and FileClose. The shared
' field PathName holds the target file, and Text14 shows it. Label52 being 1 or more is taken to
' mean records exist. Closing can save, then resets the form and counters for a new examinee.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form3
    Inherits System.Windows.Forms.Form

#Region "イベント(変更)処理"

    '   BMI
    Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged
        ' A BMI of 25 or more turns red. Val reads only the leading number, so empty or
        ' non-numeric text counts as 0 and stays black; for example "24.9" stays black and "25"
        ' turns red.
        If Val(Text3.Text) >= 25 Then
            Text3.ForeColor = Color.Red
        Else
            Text3.ForeColor = Color.Black
        End If
    End Sub

    '   性別コード (Label25に入る値にあわせてラジオボタンをチェックする)
    Private Sub Label25_Change()
        ' Label25 holds the sex code. Only 1 and 2 change anything; any other value, including
        ' empty text (Val gives 0), leaves the buttons and Label34 as they are.
        If Val(Label25.Text) = 1 Then
            Option5.Checked = True
            Label34.Text = "男性"
        ElseIf Val(Label25.Text) = 2 Then
            Option6.Checked = True
            Label34.Text = "女性"
        End If
    End Sub

    '   性別　（Label34（性別）に入る値にあわせてラジオボタンをチェックする）
    Private Sub Label34_Change()
        ' Only the exact text 男性 checks Option5. Setting Option5 to False does not check Option6,
        ' so both buttons can end up clear.
        If Label34.Text = "男性" Then
            Option5.Checked = True
        Else
            Option5.Checked = False
        End If
    End Sub
#End Region

#Region "肥満(メタボリック症候群に該当しやすい状態)のイベント処理"
    '   血圧（Label4（血圧）の値に応じてLabel13（肥満）の変更）
    Private Sub Label4_Change()
        ' Label4, Label7 and Label10 hold 0/1 flags. With Option2 (smoker) checked, Label13 is 1
        ' when any flag is set and 0 when all are 0; for example 1+0+0 gives 1. Without Option2,
        ' Label13 keeps its old value.
        If Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) >= 1 And Option2.Checked = True Then
            Label13.Text = 1
        ElseIf Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) = 0 And Option2.Checked = True Then
            Label13.Text = 0
        End If
    End Sub

    '   脂質代謝（Label7（脂質代謝）の値に応じてLabel13（肥満）の変更）
    Private Sub Label7_Change()
        ' Same rule as the blood-pressure handler, so a change to either flag recomputes Label13
        ' the same way.
        If Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) >= 1 And Option2.Checked = True Then
            Label13.Text = 1
        ElseIf Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) = 0 And Option2.Checked = True Then
            Label13.Text = 0
        End If
    End Sub

#End Region

#Region "メニューバー"

    '閉じる
    Public Sub mnuClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuClose.Click
        ' Three cases, chosen by whether a file path is shown in Text14 and whether Label52 counts
        ' any records: a new unsaved set, no data, or an opened file that was edited.
        Dim C As MsgBoxResult
        Dim T, Tt As Short
        Dim MyResult As DialogResult
        SaveFileDialog1.InitialDirectory = "C:\Metabo Check"    'SaveFileDialogコントロールの初期表示位置指定

        ' FileFilter is a shared value set elsewhere; it limits which extensions the dialog lists.
        SaveFileDialog1.Filter = FileFilter '検索拡張子を限定
        ' No file was opened but records were added, so the user is offered Save As before the
        ' form is cleared.
        If Text14.Text = "" And Val(Label52.Text) >= 1 Then '   オープンせずに追加されたデータの存在チェック

            C = MsgBox("保存しますか？", MsgBoxStyle.Question + MsgBoxStyle.YesNo)  'メッセージボックスの作成
            Select Case C
                Case vbYes  'はい
                    '   名前を付けて保存
                    MyResult = SaveFileDialog1.ShowDialog
                    If MyResult <> DialogResult.OK Then
                        Exit Sub    'キャンセルでは保存もリセットもしない
                    End If
                    ' PathName now names this file, and the other save handlers write to it as
                    ' well.
                    PathName = SaveFileDialog1.FileName '指定されたﾌｧｲﾙ名を取得
                    ' From here any error, including a failed write, jumps to ErrHandle, which tells
                    ' the user and keeps the form instead of stopping with an exception.
                    On Error GoTo ErrHandle
                    ' Row 0 is filled with column names after setData, so the header row holds
                    ' these names whatever setData put in row 0.
                    Call setData()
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
                    ' FreeFile returns an unused file number. T is kept so that ErrHandle can
                    ' close the same file.
                    T = FreeFile()
                    FileOpen(T, PathName, OpenMode.Output)  'ファイルを開く
                    ' Writes MaxRec+1 lines, the header row plus records 1 to MaxRec; for example,
                    ' MaxRec 3 gives 4 lines. WriteLine separates fields with commas and puts
                    ' strings in quotes.
                    For Tt = 0 To MaxRec Step 1
                        WriteLine(T, DataTable(1, Tt), DataTable(2, Tt), DataTable(3, Tt), DataTable(4, Tt), DataTable(5, Tt), DataTable(6, Tt), DataTable(7, Tt), DataTable(8, Tt), DataTable(9, Tt), DataTable(10, Tt), DataTable(11, Tt), DataTable(12, Tt), DataTable(13, Tt), DataTable(14, Tt), DataTable(15, Tt), DataTable(16, Tt), DataTable(17, Tt), DataTable(18, Tt), DataTable(19, Tt), DataTable(20, Tt), DataTable(21, Tt), DataTable(22, Tt))  'ファイルにデータを出力
                    Next Tt
                    FileClose(T)    'ファイルを閉じる
                    ' After a successful Save As the sub returns here, so the reset below runs
                    ' only for No or in the other branches.
                    Exit Sub
                ' No falls through to ErrHandle and clears the form without saving.
                Case vbNo

                ' Any other result leaves the data and the form untouched.
                Case Else

                    Exit Sub
            End Select


        ElseIf Text14.Text = "" And Val(Label52.Text) < 1 Then  '   データが存在しない場合
        ElseIf Text14.Text <> "" And Val(Label52.Text) >= 1 Then    '   オープンして編集を行った場合

            ' An opened file was edited. Yes rewrites PathName in place without setting the header
            ' names again; No skips the write. In both cases the form is reset below.
            C = MsgBox("上書きして保存しますか？", MsgBoxStyle.Question + MsgBoxStyle.YesNo)  'メッセージボックスの作成
            If C = vbYes Then
                T = FreeFile()
                Call setData()
                FileOpen(T, PathName, OpenMode.Output)  'ファイルを開く
                For Tt = 0 To MaxRec Step 1
                    WriteLine(T, DataTable(1, Tt), DataTable(2, Tt), DataTable(3, Tt), DataTable(4, Tt), DataTable(5, Tt), DataTable(6, Tt), DataTable(7, Tt), DataTable(8, Tt), DataTable(9, Tt), DataTable(10, Tt), DataTable(11, Tt), DataTable(12, Tt), DataTable(13, Tt), DataTable(14, Tt), DataTable(15, Tt), DataTable(16, Tt), DataTable(17, Tt), DataTable(18, Tt), DataTable(19, Tt), DataTable(20, Tt), DataTable(21, Tt), DataTable(22, Tt))  'ファイルにデータを出力
                Next Tt
                FileClose(T)    'ファイルを閉じる
            End If
        End If
' Reset for the next examinee, but after a failed save the user is told and the form is kept.
' Checking Option5 also runs Option5_CheckedChanged, which sets Label25 to 1 and recomputes
' Label29 from the current waist and BMI text.
ErrHandle:
        If Err.Number <> 0 Then
            FileClose(T)
            MsgBox("保存できませんでした。")
            Exit Sub
        End If

        ' Reached after No, when there is no data, after the overwrite prompt, and when a file is
        ' open but Label52 is below 1. In each of these cases the form is cleared.
        Label30.Text = "なし"
        Label31.Text = "なし"
        Label32.Text = "なし"
        Label28.Text = "なし"
        Label34.Text = "男性"
        Option5.Checked = True
        ' NewData is called after the sex buttons are set, and TargetRec and MaxRec are set after
        ' it, so the counters below are the last thing written.
        Call NewData()
        ' The new set starts at record 1 with no stored records.
        TargetRec = 1
        MaxRec = 0
        ' Str gives positive numbers a leading space, which Trim removes: Str(1) is " 1", so the
        ' label reads "New/1".
        lblRec.Text = "New/" & Trim(Str(TargetRec))
        ' Clearing PathName and Text14 makes the next close treat the data as a new, unsaved set.
        PathName = ""
        Text14.Text = PathName

    End Sub

    '上書き保存
    Public Sub mnuSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSave.Click
        SaveFileDialog1.InitialDirectory = "C:\Metabo Check"    'SaveFileDialogコントロールの初期表示位置指定
        SaveFileDialog1.CreatePrompt = True
        Dim C As MsgBoxResult
        Dim T, Tt As Short
        ' The prompt depends on the file chosen in OpenFileDialog1, but the write goes to
        ' PathName. Text14 is overwritten with that dialog's file name every time this runs.
        Text14.Text = OpenFileDialog1.FileName
        On Error GoTo ErrHandle
        If Text14.Text <> "" Then
            C = MsgBox("上書きして保存しますか？", MsgBoxStyle.Question + MsgBoxStyle.YesNo)  'メッセージボックスの作成 
            If C = vbYes Then
                T = FreeFile()
                Call setData()
                ' This handler does not set the header names, so row 0 is written as DataTable
                ' holds it after setData.
                FileOpen(T, PathName, OpenMode.Output)  'ファイルを開く
                For Tt = 0 To MaxRec Step 1
                    WriteLine(T, DataTable(1, Tt), DataTable(2, Tt), DataTable(3, Tt), DataTable(4, Tt), DataTable(5, Tt), DataTable(6, Tt), DataTable(7, Tt), DataTable(8, Tt), DataTable(9, Tt), DataTable(10, Tt), DataTable(11, Tt), DataTable(12, Tt), DataTable(13, Tt), DataTable(14, Tt), DataTable(15, Tt), DataTable(16, Tt), DataTable(17, Tt), DataTable(18, Tt), DataTable(19, Tt), DataTable(20, Tt), DataTable(21, Tt), DataTable(22, Tt))  'ファイルにデータを出力
                Next Tt
                FileClose(T)    'ファイルを閉じる
            End If
        End If
ErrHandle:
        ' Err.Number is 0 when the code arrives here without an error, so the message shows only
        ' after a failure. The form is kept as it is in both cases.
        If Err.Number <> 0 Then
            FileClose(T)
            MsgBox("保存できませんでした。")
        End If
    End Sub

    '名前を付けて保存
    Public Sub mnuSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveAs.Click
        ' The handler is set first, so a failure anywhere, including in the dialog, jumps to
        ' ErrHandle.
        On Error GoTo ErrHandle
        SaveFileDialog1.InitialDirectory = "C:\Metabo Check"    'SaveFileDialogコントロールの初期表示位置指定

        SaveFileDialog1.Filter = FileFilter '検索拡張子を限定
        Dim T, Tt As Short
        ' VB treats Nothing as an empty string in this comparison, so this is true whenever the
        ' label has any text, even "0".
        If Label52.Text <> Nothing Then  '  データが存在する場合
            Dim MyResult As DialogResult

            MyResult = SaveFileDialog1.ShowDialog
            If MyResult <> DialogResult.OK Then
                Exit Sub    'キャンセルでは前のファイル名を残す
            End If
            ' From here on, mnuSave and the overwrite branch of mnuClose write to this file.
            PathName = SaveFileDialog1.FileName '指定されたﾌｧｲﾙ名を取得
            ' As in mnuClose, the header names go into row 0 after setData, so the saved file
            ' starts with the column titles.
            Call setData()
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
            T = FreeFile()
            FileOpen(T, PathName, OpenMode.Output)  'ファイルを開く
            For Tt = 0 To MaxRec Step 1
                WriteLine(T, DataTable(1, Tt), DataTable(2, Tt), DataTable(3, Tt), DataTable(4, Tt), DataTable(5, Tt), DataTable(6, Tt), DataTable(7, Tt), DataTable(8, Tt), DataTable(9, Tt), DataTable(10, Tt), DataTable(11, Tt), DataTable(12, Tt), DataTable(13, Tt), DataTable(14, Tt), DataTable(15, Tt), DataTable(16, Tt), DataTable(17, Tt), DataTable(18, Tt), DataTable(19, Tt), DataTable(20, Tt), DataTable(21, Tt), DataTable(22, Tt))  'ファイルにデータを出力
            Next Tt
            FileClose(T)    'ファイルを閉じる

        End If
ErrHandle:
        ' A failed open or write is reported. The FileClose call closes the file number if it is
        ' still open.
        If Err.Number <> 0 Then
            FileClose(T)
            MsgBox("保存できませんでした。")
        End If
    End Sub

#End Region

#Region "喫煙のイベント処理"

    '   喫煙　（Option１（喫煙なし）がクリックされた時のイベント処理）
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        ' CheckedChanged fires both for the button that gains the check and for the one that loses
        ' it, so the late-bound Checked test (allowed by Option Strict Off) acts only for the
        ' newly checked button. A non-smoker sets Label13 to 0 whatever the other flags are.
        If eventSender.Checked Then
            Label13.Text = 0
            Label28.Text = "なし"
        End If
    End Sub

    '   喫煙　（Option２（喫煙あり）がクリックされた時のイベント処理）
    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        If eventSender.Checked Then
            Label28.Text = "あり"
            ' Label13 becomes 0 when the three flags add up to less than 1, and 1 when any one of
            ' them is positive; for example, Label10 0, Label4 1 and Label7 0 gives 1.
            If Option2.Checked = True And Val(Label10.Text) + Val(Label4.Text) + Val(Label7.Text) < 1 Then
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

#End Region

#Region "オプションのイベント処理"

    Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
        If eventSender.Checked Then
            If Option3.Checked = True Then
                ' Choosing "none" sets the Label42 flag to 0, so the Label45 total equals Label38
                ' alone and Label32 shows なし.
                Label42.Text = 0
                Label45.Text = Val(Label38.Text)
                Label32.Text = "なし"
            End If
            If Option3.Checked = False Then
                Label42.Text = 1
                Label45.Text = Val(Label38.Text) & Val(Label42.Text)
            End If
        End If
    End Sub

    Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
        If eventSender.Checked Then
            If Option4.Checked = True Then
                Label42.Text = 1
                ' Choosing "yes" adds the flag to Label38; for example, Label38 1 makes Label45 2.
                ' Label32 mirrors the choice for the reset in mnuClose.
                Label45.Text = Val(Label38.Text) + Val(Label42.Text)
                Label32.Text = "あり"
            End If
            If Option4.Checked = False Then
                Label42.Text = 0
                Label45.Text = Val(Label38.Text)
            End If
        End If
    End Sub

    Private Sub Option7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option7.CheckedChanged
        If eventSender.Checked Then
            If Option7.Checked = True Then
                ' Same pattern as Option3 and Option4, using flag Label43, base Label39, total
                ' Label46 and display Label31.
                Label43.Text = 0
                Label46.Text = Val(Label39.Text)
                Label31.Text = "なし"
            End If
            If Option7.Checked = False Then
                Label43.Text = 1
                Label46.Text = Val(Label39.Text) & Val(Label43.Text)
            End If
        End If
    End Sub

    Private Sub Option8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option8.CheckedChanged
        If eventSender.Checked Then
            If Option8.Checked = True Then
                Label43.Text = 1
                ' Label46 is Label39 plus 1; for example, Label39 0 gives 1.
                Label46.Text = Val(Label43.Text) + Val(Label39.Text)
                Label31.Text = "あり"
            End If
            If Option8.Checked = False Then
                Label43.Text = 0
                Label46.Text = Val(Label39.Text)
            End If
        End If
    End Sub

#End Region

#Region "性別のイベント処理"

    '   性別　（Option5（男性）がクリックされた時のイベント処理）
    Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
        If eventSender.Checked Then
            ' For a man, a waist of 85 or more sets Label29 to 1 and shows red. Below 85, Label29
            ' is 0 when BMI is under 25 and 2 when it is 25 or more; for example, waist 80 with
            ' BMI 26 gives 2.
            If Option5.Checked = True And Val(Text12.Text) >= 85 Then
                Label29.Text = 1
                Text12.ForeColor = Color.Red
            ElseIf Option5.Checked = True And Val(Text12.Text) < 85 And Val(Text3.Text) < 25 Then
                Label29.Text = 0
                Text12.ForeColor = Color.Black
            ElseIf Option5.Checked = True And Val(Text12.Text) < 85 And Val(Text3.Text) >= 25 Then
                Label29.Text = 2
                Text12.ForeColor = Color.Black
            End If
            If Option5.Checked = True Then
                ' Label25 and Label34 are kept in step with the button, and Label25_Change maps
                ' the code back the other way.
                Label25.Text = 1
                Label34.Text = "男性"
            End If
            If Option5.Checked = False Then
                Label29.Text = ""
            End If
        End If
    End Sub

    '   性別　（Option6（女性）がクリックされた時のイベント処理）
    Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
        If eventSender.Checked Then
            ' Same rule as Option5, with the waist threshold at 90; for example, waist 88 with BMI
            ' 24 gives 0.
            If Option6.Checked = True And Val(Text12.Text) >= 90 Then
                Label29.Text = 1
                Text12.ForeColor = Color.Red
            ElseIf Option6.Checked = True And Val(Text12.Text) < 90 And Val(Text3.Text) < 25 Then
                Label29.Text = 0
                Text12.ForeColor = Color.Black
            ElseIf Option6.Checked = True And Val(Text12.Text) < 90 And Val(Text3.Text) >= 25 Then
                Label29.Text = 2
                Text12.ForeColor = Color.Black
            End If
            If Option6.Checked = True Then
                ' Code 2 marks a woman, matching the mapping in Label25_Change.
                Label25.Text = 2
                Label34.Text = "女性"
            End If
            If Option6.Checked = False Then
                Label29.Text = ""
            End If
        End If
    End Sub

#End Region

#Region "保険指導のイベント処理"
    Private Sub Option9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option9.CheckedChanged
        If eventSender.Checked Then
            If Option9.Checked = True Then
                ' Label44 is the flag added to Label40, so with "none" Label47 equals Label40 and
                ' Label30 shows なし.
                Label44.Text = 0
                Label47.Text = Val(Label40.Text)
                Label30.Text = "なし"
            End If
            If Option9.Checked = False Then   'Option9がオフのとき
                Label44.Text = 1
                Label47.Text = Val(Label40.Text) & Val(Label44.Text)
            End If
        End If
    End Sub

    Private Sub Option10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option10.CheckedChanged
        If eventSender.Checked Then
            If Option10.Checked = True Then
                Label44.Text = 1
                ' Label47 is Label40 plus 1; for example, Label40 1 gives 2. This is the same
                ' total that the blood-pressure handlers write.
                Label47.Text = Val(Label40.Text) + Val(Label44.Text)
                Label30.Text = "あり"
            End If
            If Option10.Checked = False Then   'Option10がオフのとき
                Label44.Text = 0
                Label47.Text = Val(Label40.Text)
            End If

        End If
    End Sub


#End Region

#Region "キー"

    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        ' The blood-pressure flag Label4 is 1 when either value is over its limit; for example,
        ' 120 over 90 gives 1, and two empty boxes give 0.
        If Val(Text1.Text) < 130 And Val(Text2.Text) < 85 Then
            Label4.Text = 0
        Else
            Label4.Text = 1
        End If

        ' Label47 is Label40 plus Label44, as Option9 and Option10 write it.
        If Val(Text1.Text) < 130 And Val(Text2.Text) < 85 Then
            Label40.Text = 0
            Label47.Text = Val(Label44.Text)
        Else
            Label40.Text = 1
            ' Label40 is the blood-pressure flag, so Label47 becomes 1 plus the Label44 flag; for
            ' example, Label44 1 gives 2.
            Label47.Text = 1 + Val(Label44.Text)
        End If
        ' Only the systolic value is colored here, against its own limit of 130; Text2 colors the
        ' diastolic value.
        If Val(Text1.Text) >= 130 Then
            Text1.ForeColor = Color.Red
        Else
            Text1.ForeColor = Color.Black
        End If
        ' The check runs after the flags above have been computed from the text as entered.
        Call fTextBoxNumberCheck(Text1)
    End Sub

    Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
        ' The same rule as in Text1, so a change to either box updates both Label4 and Label40 and
        ' Label47.
        If Val(Text1.Text) < 130 And Val(Text2.Text) < 85 Then
            Label4.Text = 0
        Else
            Label4.Text = 1
        End If

        If Val(Text1.Text) < 130 And Val(Text2.Text) < 85 Then
            Label40.Text = 0
            Label47.Text = Val(Label44.Text)
        Else
            Label40.Text = 1
            Label47.Text = 1 + Val(Label44.Text)
        End If

        ' Only the diastolic value is colored here, against its limit of 85.
        If Val(Text2.Text) >= 85 Then
            Text2.ForeColor = Color.Red
        Else
            Text2.ForeColor = Color.Black
        End If
        Call fTextBoxNumberCheck(Text2)

    End Sub

#End Region

End Class
