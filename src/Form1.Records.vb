' Moves through a numbered list of records by position, with TargetRec as the current position and
' MaxRec as the count, and opens Form5 prefilled from this screen. Four buttons step one or ten
' records forward or back. A step inside the stored range reloads the screen with GetData.
' Stepping off the end calls setData and NewData instead. Either way, lblRec and Label52 are then
' rewritten to show the new position. After every move, one repeated block re-derives three 0/1
' labels and their totals from the Option3/4, Option7/8 and Option9/10 pairs, and the menu handler
' fills Form5 from this form, Institute.txt and one of two default sets.
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	'Institute.txtファイルを再利用
	
	'Institute.txtでの施設名記録
	Const DataFile As String = "Institute.txt"
	
	''' <summary>
	''' Number of stored records. Here only the MaxRec + 1 branch of Command5_Click raises it,
	''' Command7_Click clamps forward jumps to it, and the n/total text of lblRec shows it as the
	''' total.
	''' </summary>
	Dim MaxRec As Short 'レコード数

#Region "Windows フォーム デザイナで生成されたコード "
    Public WithEvents Text14 As System.Windows.Forms.TextBox
    Public WithEvents Text11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Position label: it reads TargetRec/MaxRec on a stored record and New/TargetRec once the
    ''' position is past the last one.
    ''' </summary>
    Public WithEvents lblRec As System.Windows.Forms.Label
#End Region
	
	'UPGRADE_WARNING: イベント Command5.Click は Windows フォーム デザイナに指定されているハンドルを持ちます。 ClickEventHandler ハンドルは手動で追加してください。
	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		'次のレコード
		'最初に戻らない。
		
		If TargetRec = 101 Then Exit Sub
		'レコードの最後の数にによって処理を変える
		Select Case TargetRec
			' Select Case tests from the top, so this case wins when TargetRec is one past MaxRec.
			' Here, as in the Case MaxRec branch below, setData stores the screen in the current
			' record before TargetRec advances.
			Case MaxRec + 1
				' MaxRec grows first, so the page being left counts as the new last record. For
				' example, MaxRec 3 and TargetRec 4 become MaxRec 4, TargetRec 5 and New/5, and
				' the next click lands in this case again.
				MaxRec = MaxRec + 1
                setData()
                NewData()
				' From TargetRec 100 this reaches 101, and the guard at the top then stops any
				' further forward step.
				TargetRec = TargetRec + 1
				lblRec.Text = "New/" & Trim(Str(TargetRec))
                Label52.Text = Trim(Str(TargetRec))

			' Stepping from the last stored record keeps its edits, puts TargetRec at MaxRec + 1,
			' and the label shows New/ followed by that position.
			Case MaxRec
                setData()
				TargetRec = TargetRec + 1
                NewData()
                lblRec.Text = "New/" & Trim(Str(TargetRec))
                Label52.Text = Trim(Str(TargetRec))

            ' Inside the stored range the step only reloads, with no save. A TargetRec above
            ' MaxRec + 1 matches no case and does not move, but the label reset below still runs.
            Case Is < MaxRec
                TargetRec = TargetRec + 1
                GetData()
                lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
                Label52.Text = Trim(Str(TargetRec))

		End Select
		'チェック点数のオプションボタンをリセットする
		If Option9.Checked = True Then
			Label44.Text = 0
			Label47.Text = Val(Label40.Text)
			Label30.Text = "なし"
		End If
		' All four Option9/Option10 blocks run in order, so the Option10 blocks, coming last, fix
		' the final values. With Option10 checked, Label44 is 1 and Label47 is Val(Label40) + 1;
		' otherwise Label44 is 0 and Label47 is Val(Label40).
		If Option9.Checked = False Then
			Label44.Text = 1
			Label47.Text = Val(Label40.Text) & Val(Label44.Text)
		End If
		' For example, Label40 showing 5 gives Label47 6 with Option10 checked and 5 without. A
		' blank or non-numeric Label40 counts as 0 through Val, and Label30 changes only when one
		' of the two options is checked.
		If Option10.Checked = True Then
			Label44.Text = 1
			Label47.Text = Val(Label40.Text) + Val(Label44.Text)
			Label30.Text = "あり"
		End If
        If Option10.Checked = False Then
            Label44.Text = 0
            Label47.Text = Val(Label40.Text)
        End If

        ' Same pattern for Label43, Label46 and Label31, with Label39 as the base and the Option8
        ' blocks deciding the final values.
        If Option7.Checked = True Then
            Label43.Text = 0
            Label46.Text = Val(Label39.Text)
            Label31.Text = "なし"
        End If
        If Option7.Checked = False Then
            Label43.Text = 1
            Label46.Text = Val(Label39.Text) & Val(Label43.Text)
        End If
        If Option8.Checked = True Then
            Label43.Text = 1
            Label46.Text = Val(Label43.Text) + Val(Label39.Text)
            Label31.Text = "あり"
        End If
        If Option8.Checked = False Then
            Label43.Text = 0
            Label46.Text = Val(Label39.Text)
        End If

        ' Same pattern again for Label42, Label45 and Label32, with Label38 as the base and the
        ' Option4 blocks deciding.
        If Option3.Checked = True Then
            Label42.Text = 0
            Label45.Text = Val(Label38.Text)
            Label32.Text = "なし"
        End If
        If Option3.Checked = False Then
            Label42.Text = 1
            Label45.Text = Val(Label38.Text) & Val(Label42.Text)
        End If
        If Option4.Checked = True Then
            Label42.Text = 1
            Label45.Text = Val(Label38.Text) + Val(Label42.Text)
            Label32.Text = "あり"
        End If
        If Option4.Checked = False Then
            Label42.Text = 0
            Label45.Text = Val(Label38.Text)
        End If

        'テキストボックスのフォーカスをTextBox15にする
        Text15.Focus()
    End Sub
    'UPGRADE_WARNING: イベント Command6.Click は Windows フォーム デザイナに指定されているハンドルを持ちます。 ClickEventHandler ハンドルは手動で追加してください。
    Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
        '前のレコード
        If TargetRec = 1 Then Exit Sub

        ' Stepping back always reloads through GetData and never saves first. From a New page at
        ' MaxRec + 1 it lands on the last stored record, e.g. New/6 with MaxRec 5 becomes 5/5.
        If TargetRec > 1 Then
            TargetRec = TargetRec - 1
            GetData()
            lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = Trim(Str(TargetRec))
        End If

        ' When the step lands on the last stored record, this writes the same text the branch
        ' above just set.
        If TargetRec = MaxRec Then
            lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = Trim(Str(TargetRec))
        End If
        'チェック点数のオプションボタンをリセットする
        If Option9.Checked = True Then
            ' Same option-driven re-derivation as after a forward step, so the three totals follow
            ' the option buttons of the record just loaded.
            Label44.Text = 0
            Label47.Text = Val(Label40.Text)
            Label30.Text = "なし"
        End If
        If Option9.Checked = False Then
            Label44.Text = 1
            Label47.Text = Val(Label40.Text) & Val(Label44.Text)
        End If
        If Option10.Checked = True Then
            Label44.Text = 1
            Label47.Text = Val(Label40.Text) + Val(Label44.Text)
            Label30.Text = "あり"
        End If
		If Option10.Checked = False Then
			Label44.Text = 0
			Label47.Text = Val(Label40.Text)
		End If

        If Option7.Checked = True Then
            Label43.Text = 0
            Label46.Text = Val(Label39.Text)
            Label31.Text = "なし"
        End If
        If Option7.Checked = False Then
            Label43.Text = 1
            Label46.Text = Val(Label39.Text) & Val(Label43.Text)
        End If
        If Option8.Checked = True Then
            Label43.Text = 1
            Label46.Text = Val(Label43.Text) + Val(Label39.Text)
            Label31.Text = "あり"
        End If
        If Option8.Checked = False Then
            Label43.Text = 0
            Label46.Text = Val(Label39.Text)
        End If

        If Option3.Checked = True Then
            Label42.Text = 0
            Label45.Text = Val(Label38.Text)
            Label32.Text = "なし"
        End If
        If Option3.Checked = False Then
            Label42.Text = 1
            Label45.Text = Val(Label38.Text) & Val(Label42.Text)
        End If
        If Option4.Checked = True Then
            Label42.Text = 1
            Label45.Text = Val(Label38.Text) + Val(Label42.Text)
            Label32.Text = "あり"
        End If
        If Option4.Checked = False Then
            Label42.Text = 0
            Label45.Text = Val(Label38.Text)
        End If
        'テキストボックスのフォーカスをTextBox15にする
        Text15.Focus()
    End Sub

    'UPGRADE_WARNING: イベント Command7.Click は Windows フォーム デザイナに指定されているハンドルを持ちます。 ClickEventHandler ハンドルは手動で追加してください。
    Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
        '次の10レコードへ
        '最後には行きません。
        If TargetRec = 101 Then Exit Sub

        '残りのレコードが10レコードになったときの処理
        Select Case TargetRec

            ' Only positions up to MaxRec can jump. On a New page past MaxRec no case matches, the
            ' position stays, and only the label reset runs.
            Case Is <= MaxRec
                ' Jumps ten only when ten records remain ahead; otherwise it clamps to the last
                ' stored record. With MaxRec 12, position 1 goes to 11, but position 5 goes to 12
                ' because 15 exceeds 12.
                If MaxRec >= TargetRec + 10 Then
                    TargetRec = TargetRec + 10
                    GetData()
                    lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
                    Label52.Text = Trim(Str(TargetRec))
                Else
                    ' If TargetRec already equals MaxRec it stays there, and GetData reloads that
                    ' same record.
                    TargetRec = MaxRec
                    GetData()
                    lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
                    Label52.Text = Trim(Str(TargetRec))
                End If
        End Select
        'チェック点数のオプションボタンをリセットする
        If Option9.Checked = True Then
            ' Same re-derivation as the single-step handlers, though this one does not move focus
            ' to Text15 afterwards.
            Label44.Text = 0
            Label47.Text = Val(Label40.Text)
            Label30.Text = "なし"
        End If
        If Option9.Checked = False Then
            Label44.Text = 1
            Label47.Text = Val(Label40.Text) & Val(Label44.Text)
        End If
        If Option10.Checked = True Then
            Label44.Text = 1
            Label47.Text = Val(Label40.Text) + Val(Label44.Text)
            Label30.Text = "あり"
        End If
        If Option10.Checked = False Then
            Label44.Text = 0
            Label47.Text = Val(Label40.Text)
        End If

        If Option7.Checked = True Then
            Label43.Text = 0
            Label46.Text = Val(Label39.Text)
            Label31.Text = "なし"
        End If
        If Option7.Checked = False Then
            Label43.Text = 1
            Label46.Text = Val(Label39.Text) & Val(Label43.Text)
        End If
        If Option8.Checked = True Then
            Label43.Text = 1
            Label46.Text = Val(Label43.Text) + Val(Label39.Text)
            Label31.Text = "あり"
        End If
        If Option8.Checked = False Then
            Label43.Text = 0
            Label46.Text = Val(Label39.Text)
        End If

        If Option3.Checked = True Then
            Label42.Text = 0
            Label45.Text = Val(Label38.Text)
            Label32.Text = "なし"
        End If
        If Option3.Checked = False Then
            Label42.Text = 1
            Label45.Text = Val(Label38.Text) & Val(Label42.Text)
        End If
        If Option4.Checked = True Then
            Label42.Text = 1
            Label45.Text = Val(Label38.Text) + Val(Label42.Text)
            Label32.Text = "あり"
        End If
        If Option4.Checked = False Then
            Label42.Text = 0
            Label45.Text = Val(Label38.Text)
        End If
    End Sub

    'UPGRADE_WARNING: イベント Command8.Click は Windows フォーム デザイナに指定されているハンドルを持ちます。 ClickEventHandler ハンドルは手動で追加してください。
    Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
        '前の10レコードへ
        '最初には行きません。
        If TargetRec = 1 Then Exit Sub


        ' Position 14 goes to 4. A New page at MaxRec + 1 = 15 also lands on 5, without saving the
        ' page being left.
        If TargetRec > 10 Then
            TargetRec = TargetRec - 10
            GetData()
            lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = Trim(Str(TargetRec))

        ElseIf TargetRec <= 10 Then
            ' Any position of 10 or lower that passed the guard goes to the first record.
            TargetRec = 1
            GetData()
            lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = Trim(Str(TargetRec))

        End If

        ' Repeats the label text already set above when the jump lands on the last stored record.
        If TargetRec = MaxRec Then
            lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = Trim(Str(TargetRec))
        End If

        'チェック点数のオプションボタンをリセットする
        If Option9.Checked = True Then
            ' Same re-derivation as in the other navigation handlers; focus stays where it was.
            Label44.Text = 0
            Label47.Text = Val(Label40.Text)
            Label30.Text = "なし"
        End If
        If Option9.Checked = False Then
            Label44.Text = 1
            Label47.Text = Val(Label40.Text) & Val(Label44.Text)
        End If
        If Option10.Checked = True Then
            Label44.Text = 1
            Label47.Text = Val(Label40.Text) + Val(Label44.Text)
            Label30.Text = "あり"
        End If
        If Option10.Checked = False Then
            Label44.Text = 0
            Label47.Text = Val(Label40.Text)
        End If

        If Option7.Checked = True Then
            Label43.Text = 0
            Label46.Text = Val(Label39.Text)
            Label31.Text = "なし"
        End If
        If Option7.Checked = False Then
            Label43.Text = 1
            Label46.Text = Val(Label39.Text) & Val(Label43.Text)
        End If
        If Option8.Checked = True Then
            Label43.Text = 1
            Label46.Text = Val(Label43.Text) + Val(Label39.Text)
            Label31.Text = "あり"
        End If
        If Option8.Checked = False Then
            Label43.Text = 0
            Label46.Text = Val(Label39.Text)
        End If

        If Option3.Checked = True Then
            Label42.Text = 0
            Label45.Text = Val(Label38.Text)
            Label32.Text = "なし"
        End If
        If Option3.Checked = False Then
            Label42.Text = 1
            Label45.Text = Val(Label38.Text) & Val(Label42.Text)
        End If
        If Option4.Checked = True Then
            Label42.Text = 1
            Label45.Text = Val(Label38.Text) + Val(Label42.Text)
            Label32.Text = "あり"
        End If
        If Option4.Checked = False Then
            Label42.Text = 0
            Label45.Text = Val(Label38.Text)
        End If
    End Sub

    ''' <summary>
    ''' Keeps Label13 as a 0/1 flag built from the sum of Label4, Label7 and Label10, but only while
    ''' Option2 is checked.
    ''' </summary>
    Private Sub Label10_Change()
        ' For example, 0, 2 and 0 sum to 2 and give 1, and all zeros give 0. A negative sum, or
        ' Option2 unchecked, leaves Label13 as it was.
        If Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) >= 1 And Option2.Checked = True Then
            Label13.Text = 1
        ElseIf Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) = 0 And Option2.Checked = True Then
            Label13.Text = 0
        End If
    End Sub
    'UPGRADE_WARNING: イベント mnuShidou.Click は Windows フォーム デザイナに指定されているハンドルを持ちます。 ClickEventHandler ハンドルは手動で追加してください。
    Public Sub mnuShidou_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShidou.Click
        'チェック開始ボタンをクリックすることで点検実施へ進む
        'Form 値渡し　…資料編Ⅲ　フォームモジュール8.8 フォーム間の値の受け渡し

        '点検実施Formの呼び出し
        Dim fd As New Form5
        'フォーム間での受け渡し

        Dim i As Short

        ' Dir with a bare file name looks in the current directory and returns a name only when
        ' the file exists. AndAlso skips the read if it is missing or the menu item is unchecked,
        ' leaving TextBox1 with whatever Form5 starts with.
        If Dir(DataFile) <> "" AndAlso 施設名ToolStripMenuItem.Checked = True Then
            ' FreeFile supplies an unused file number, and FileClose below releases it before the
            ' form is shown.
            i = FreeFile()
            FileOpen(i, DataFile, OpenMode.Input)
            Dim st As String
            ' Only the first line of the file is used as the facility name. An empty file gives
            ' an empty name.
            If Not EOF(i) Then st = LineInput(i)
            FileClose(i)
            fd.TextBox1.Text = st

        End If

        ' Show is modeless, so execution continues. Every assignment after this line fills the
        ' form while it is already visible, and only TextBox1 is set before it appears.
        fd.Show()

        ' Five entries from this screen are copied across one to one, so Form5 starts with the
        ' same values the user typed here.
        fd.Text141.Text = Text15.Text
        fd.Text140.Text = Text14.Text
        fd.Text1.Text = Text10.Text
        fd.Text6.Text = Text12.Text
        fd.Text17.Text = Text13.Text

        ' Option5 and Option6 pick one of two default sets for eight fields, and each integer
        ' becomes text on assignment. With neither checked, those eight fields keep Form5's own
        ' values. The fields set after End If get the same numbers either way, and Text25 is
        ' cleared.
        If Option5.Checked = True Then
            'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
            fd.Text11.Text = 180
            fd.Text4.Text = 300
            fd.Text5.Text = 600
            fd.Text77.Text = 500
            fd.Text9.Text = 1000
            fd.Text88.Text = 450
            fd.Text94.Text = 320
            fd.Text100.Text = 300
        ElseIf Option6.Checked = True Then
            'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
            fd.Text11.Text = 120
            fd.Text4.Text = 200
            fd.Text5.Text = 400
            fd.Text77.Text = 300
            fd.Text9.Text = 800
            fd.Text88.Text = 300
            fd.Text94.Text = 320
            fd.Text100.Text = 200
        End If

        'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
        fd.Text19.Text = 260
        'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
        fd.Text21.Text = 130
        'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
        fd.Text31.Text = 180
        'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
        fd.Text37.Text = 550
        'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
        fd.Text43.Text = 550
        'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
        fd.Text49.Text = 350
        'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
        fd.Text55.Text = 200
        'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
        fd.Text61.Text = 50
        'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
        fd.Text101.Text = 45
        'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
        fd.Text107.Text = 110
        'UPGRADE_WARNING: TextBox のプロパティ 既定値 に変更が加えられました。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
        fd.Text25.Text = ""
    End Sub
End Class
