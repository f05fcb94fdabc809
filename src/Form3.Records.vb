' Form3 steps through numbered records with four buttons, moving TargetRec back or forward by one
' or by ten within 1 to MaxRec. Command5 can also step past the last stored record onto a new
' slot. After each position change the handler calls GetData, or setData and NewData when a new
' slot is opened, then rewrites lblRec and Label52 from TargetRec and MaxRec. Every navigation
' handler then runs the same option block, which turns three radio-button pairs into flag labels
' holding 0 or 1 and totals built from the matching base labels. Command4 calls setData alone, and
' TextBox1 is passed to fTextBoxNumberCheck on each edit.
Partial Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The buttons work in three pairs: Option9/Option10 set Label44, Label47 and Label30 from
    ''' Label40; Option7/Option8 set Label43, Label46 and Label31 from Label39; Option3/Option4 set
    ''' Label42, Label45 and Label32 from Label38.
    ''' </summary>
    Public WithEvents Option3 As System.Windows.Forms.RadioButton
    Public WithEvents Option4 As System.Windows.Forms.RadioButton
    Public WithEvents Option7 As System.Windows.Forms.RadioButton
    Public WithEvents Option8 As System.Windows.Forms.RadioButton
    Public WithEvents Option9 As System.Windows.Forms.RadioButton
    Public WithEvents Option10 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Steps back ten records, stopping at the first one: from TargetRec 15 it moves to 5, and from
    ''' 7 it moves to 1. At record 1 the handler returns before any label or option update.
    ''' </summary>
    Private Sub Command8_Click_1(sender As System.Object, e As System.EventArgs) Handles Command8.Click


        If TargetRec = 1 Then Exit Sub
        If TargetRec > 10 Then
            TargetRec = TargetRec - 10
            GetData()

            ' lblRec shows position over total, e.g. "5/30"; Trim removes the leading space that
            ' Str gives non-negative numbers.
            lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = (Trim(Str(TargetRec)))
        ElseIf TargetRec <= 10 Then
            TargetRec = 1
            GetData()
            lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = (Trim(Str(TargetRec)))
        End If
        If TargetRec = MaxRec Then
            lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = (Trim(Str(TargetRec)))
        End If

        ' Each pair is tested in order, and the second button's two branches always run last, so
        ' they alone decide Label44 and Label47. With Label40 at "5", Option10 checked gives
        ' Label44 "1" and Label47 "6", while Option10 unchecked gives "0" and "5". Label30 changes
        ' only when one button of the pair is checked, so with neither checked it keeps its
        ' previous text.
        If Option9.Checked = True Then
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
        ' Same rule for the Option7/Option8 pair: Option8's branches run last and fix Label43 and
        ' Label46 from Label39, while Label31 follows whichever button is checked.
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
        '---------------------------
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
    ''' Steps back one record. At record 1 it returns at once; for any TargetRec above 1 it moves to
    ''' TargetRec - 1 and calls GetData before the option block recomputes the labels.
    ''' </summary>
    Private Sub Command6_Click_1(sender As System.Object, e As System.EventArgs) Handles Command6.Click

        If TargetRec = 1 Then Exit Sub
        If TargetRec > 1 Then
            TargetRec = TargetRec - 1
            GetData()

            lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = (Trim(Str(TargetRec)))
        End If
        If TargetRec = MaxRec Then
            lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
            Label52.Text = (Trim(Str(TargetRec)))
        End If


        If Option9.Checked = True Then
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
        '---------------------------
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
        ' Returns input focus to Text15 after the move, as Command5 does; Command8 and Command7
        ' leave focus where it was.
        Text15.Focus()
    End Sub

    ''' <summary>
    ''' Steps forward one record, and which branch runs depends on where TargetRec stands against
    ''' MaxRec before the move. With TargetRec at 4 it returns without moving.
    ''' </summary>
    Private Sub Command5_Click_1(sender As System.Object, e As System.EventArgs) Handles Command5.Click
        If TargetRec = 4 Then Exit Sub
        Select Case TargetRec
            ' Reached when TargetRec already sits on a new slot one past MaxRec. MaxRec grows by
            ' one to count that slot, setData and NewData run, and TargetRec advances to the next
            ' new slot. With MaxRec 5 and TargetRec 6, MaxRec becomes 6 and TargetRec becomes 7,
            ' shown as "New/7".
            Case MaxRec + 1
                MaxRec = MaxRec + 1
                setData()
                NewData()
                TargetRec = TargetRec + 1
                ' On a new slot lblRec shows "New/" followed by TargetRec instead of the
                ' position/total pair.
                lblRec.Text = "New/" & Trim(Str(TargetRec))
                Label52.Text = (Trim(Str(TargetRec)))
            ' On the last stored record: setData keeps its edits, then the position steps onto the
            ' new slot and NewData clears the fields.
            Case MaxRec
                setData()
                TargetRec = TargetRec + 1
                NewData()
                lblRec.Text = "New/" & Trim(Str(TargetRec))
                Label52.Text = (Trim(Str(TargetRec)))
            ' Inside the stored range the handler only moves and calls GetData: with TargetRec 3
            ' and MaxRec 5 it goes to 4 and shows "4/5".
            Case Is < MaxRec
                TargetRec = TargetRec + 1
                GetData()

                lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
                Label52.Text = (Trim(Str(TargetRec)))
        End Select
        If Option9.Checked = True Then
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
        '---------------------------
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
        Text15.Focus()

    End Sub

    ''' <summary>
    ''' Jumps forward ten records, clamped to MaxRec: with MaxRec 30, TargetRec 12 goes to 22 and
    ''' TargetRec 25 goes to 30. With TargetRec at 4 it returns without moving.
    ''' </summary>
    Private Sub Command7_Click_1(sender As System.Object, e As System.EventArgs) Handles Command7.Click

        If TargetRec = 4 Then Exit Sub
        Select Case TargetRec
            ' Only positions up to MaxRec are moved. On a new slot past MaxRec no branch matches,
            ' so TargetRec and lblRec stay unchanged while the option block below still recomputes
            ' the labels.
            Case Is <= MaxRec
                If MaxRec >= TargetRec + 10 Then
                    TargetRec = TargetRec + 10
                    GetData()

                    lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
                    Label52.Text = (Trim(Str(TargetRec)))
                Else
                    TargetRec = MaxRec
                    GetData()
                    lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(MaxRec))
                    Label52.Text = (Trim(Str(TargetRec)))
                End If
        End Select
        If Option9.Checked = True Then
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
        '--------------------------------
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
    ''' Runs setData for the current position without moving TargetRec or refreshing lblRec.
    ''' </summary>
    Private Sub Command4_Click_1(sender As System.Object, e As System.EventArgs) Handles Command4.Click
        setData()
    End Sub

    ''' <summary>
    ''' Handles the event without doing anything, as do Frame8_Enter, Label54_Click and
    ''' Label55_Click.
    ''' </summary>
    Private Sub Text13_TextChanged(sender As System.Object, e As System.EventArgs) Handles Text13.TextChanged

    End Sub

    Private Sub Frame8_Enter(sender As System.Object, e As System.EventArgs) Handles Frame8.Enter

    End Sub

    ''' <summary>
    ''' Hands TextBox1 to fTextBoxNumberCheck on every text change, including changes made from
    ''' code.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        fTextBoxNumberCheck(TextBox1)
    End Sub


    Private Sub Label54_Click(sender As System.Object, e As System.EventArgs) Handles Label54.Click

    End Sub

    Private Sub Label55_Click(sender As System.Object, e As System.EventArgs) Handles Label55.Click

    End Sub
End Class
