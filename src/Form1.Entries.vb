' Reacts to input in the form's number boxes and option buttons by recomputing flag values (0, 1
' or 2) into labels and recoloring boxes whose values cross fixed thresholds. Each box pair
' (Text1/Text2, Text4/Text5, Text6/Text7) feeds one flag label and a second label (Label40,
' Label38, Label39), which is combined with an option-driven label (Label44, Label42, Label43)
' into a sum label (Label47, Label45, Label46). Text9 and Text10 derive Text3, which together with
' Text12 and the Option5/Option6 choice sets Label29. Enter handlers select the whole text, and
' KeyPress handlers move focus on the Enter key, giving a fixed entry order. Labels hold numbers
' as text and are read back through Val, so empty text, or text with no leading number, counts as
' 0.
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
		' eventSender is typed Object, so .Checked is resolved at run time. CheckedChanged fires
		' both for the button being turned on and for the one being turned off, and this guard
		' limits the work to the button that has just become checked.
		If eventSender.Checked Then
			If Option4.Checked Then
				Label42.Text = 1
				' The sum is the Text4/Text5 flag plus this option's 1. For example, Label38 "1"
				' gives Label45 "2", and Label38 "0" gives "1".
				Label45.Text = Val(Label38.Text) + Val(Label42.Text)
				Label32.Text = "あり"
			End If
            If Option4.Checked = False Then
				Label42.Text = 0
				Label45.Text = Val(Label38.Text)
			End If
		End If
	End Sub

	''' <summary>
	''' Option5 and Option6 form a pair. Checking one re-evaluates Label29 with that option's Text12
	''' limit and stores 1 or 2 in Label25.
	''' </summary>
	Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged

		If eventSender.Checked Then

			' Text12 at or above the limit wins and gives 1. Below the limit, Text3 decides
			' between 2 (25 or more) and 0. For example, Text12 80 with Text3 26.3 gives 2, and
			' Text12 88 gives 1 whatever Text3 holds.
			If Option5.Checked And Val(Text12.Text) >= 85 Then
				Label29.Text = 1
				Text12.ForeColor = System.Drawing.Color.Red

			ElseIf Option5.Checked And Val(Text12.Text) < 85 And Val(Text3.Text) < 25 Then
				Label29.Text = 0
				Text12.ForeColor = System.Drawing.Color.Black
			ElseIf Option5.Checked And Val(Text12.Text) < 85 And Val(Text3.Text) >= 25 Then
				Label29.Text = 2
				Text12.ForeColor = System.Drawing.Color.Black
			End If


			If Option5.Checked Then
				Label25.Text = 1
				Label34.Text = "男性"

			End If
            If Option5.Checked = False Then
				Label29.Text = ""

			End If
		End If
	End Sub

	''' <summary>
	''' Mirrors Option5, but the Text12 limit is 90 instead of 85, and Label25 becomes 2.
	''' </summary>
	Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged

		If eventSender.Checked Then

			If Option6.Checked And Val(Text12.Text) >= 90 Then
				Label29.Text = 1
				Text12.ForeColor = System.Drawing.Color.Red

			ElseIf Option6.Checked And Val(Text12.Text) < 90 And Val(Text3.Text) < 25 Then
				Label29.Text = 0
				Text12.ForeColor = System.Drawing.Color.Black
			ElseIf Option6.Checked And Val(Text12.Text) < 90 And Val(Text3.Text) >= 25 Then
				Label29.Text = 2
				Text12.ForeColor = System.Drawing.Color.Black
			End If

			If Option6.Checked Then
				Label25.Text = 2
				Label34.Text = "女性"

			End If
            If Option6.Checked = False Then
				Label29.Text = ""

			End If
		End If
	End Sub

	''' <summary>
	''' Clears the Label43 contribution, so Label46 falls back to the Text6/Text7 value in Label39
	''' alone.
	''' </summary>
	Private Sub Option7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option7.CheckedChanged
		If eventSender.Checked Then
			If Option7.Checked Then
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
			If Option8.Checked Then
				Label43.Text = 1
				' Label43 is set first so that Val reads the new 1. With Label39 at 1, Label46
				' becomes 2.
				Label46.Text = Val(Label43.Text) + Val(Label39.Text)
				Label31.Text = "あり"
			End If
            If Option8.Checked = False Then
				Label43.Text = 0
				Label46.Text = Val(Label39.Text)
			End If
		End If
	End Sub

	''' <summary>
	''' Zeroes the Label44 part, so Label47 equals the Text1/Text2 value in Label40.
	''' </summary>
	Private Sub Option9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option9.CheckedChanged
		If eventSender.Checked Then
			If Option9.Checked Then
				Label44.Text = 0
				Label47.Text = Val(Label40.Text)
				Label30.Text = "なし"
			End If
            If Option9.Checked = False Then
				Label44.Text = 1
				Label47.Text = Val(Label40.Text) & Val(Label44.Text)
			End If
		End If
	End Sub

	''' <summary>
	''' Text1 and Text2 run the same flag logic, so a change in either box keeps Label4, Label40 and
	''' Label47 current.
	''' </summary>
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged

        ' The result is 0 only when both boxes are under their limits, so one value at the limit
        ' is enough. Text1 130 with Text2 70 gives 1, and 129 with 84 gives 0.
        If Val(Text1.Text) < 130 And Val(Text2.Text) < 85 Then
            Label4.Text = 0
        Else
            Label4.Text = 1
        End If

        ' Label47 is the flag plus the medication flag Label44, as Option9 and Option10 set it.
        If Val(Text1.Text) < 130 And Val(Text2.Text) < 85 Then
            Label40.Text = 0
            Label47.Text = Val(Label44.Text)
        Else
            Label40.Text = 1
            Label47.Text = 1 + Val(Label44.Text)
        End If

		' The color depends on this box alone, so a box can stay black while the shared flag is 1
		' because of the other box.
		If Val(Text1.Text) >= 130 Then
			Text1.ForeColor = System.Drawing.Color.Red
		Else
			Text1.ForeColor = System.Drawing.Color.Black
		End If
        ' Runs after the flags have been computed from the current text.
        fTextBoxNumberCheck(Text1)
	End Sub

    Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged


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


        ' Text2 turns red at 85 or more, matching its limit in the flag test above.
        If Val(Text2.Text) >= 85 Then
            Text2.ForeColor = System.Drawing.Color.Red
        Else
            Text2.ForeColor = System.Drawing.Color.Black
        End If
        fTextBoxNumberCheck(Text2)
    End Sub

    ''' <summary>
    ''' Text10 and Text9 are the two inputs to Text3, so each handler recomputes Text3 and then
    ''' Label29 from it.
    ''' </summary>
    Private Sub Text10_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text10.TextChanged


        ' With Text9 empty or 0, the division is skipped and Text3 keeps its previous value.
        If Val(Text9.Text) > 0 Then

            ' Text10 divided by Text9 squared, times 10000, with one decimal. For example, 65 and
            ' 170 give 65 / 28900 * 10000 = 22.49, shown as "22.5". Label29 below reads this
            ' rounded text.
            Text3.Text = Format(Val(Text10.Text) / (Val(Text9.Text) * Val(Text9.Text)) * 10000, "0.0")

        End If


        ' Repeats the Option5 and Option6 rules, so Label29 follows the new Text3 without the user
        ' reselecting an option.
        If Option5.Checked And Val(Text12.Text) >= 85 Then
            Label29.Text = 1

        ElseIf Option5.Checked And Val(Text12.Text) < 85 And Val(Text3.Text) >= 25 Then
            Label29.Text = 2
        ElseIf Option5.Checked And Val(Text12.Text) < 85 And Val(Text3.Text) < 25 Then
            Label29.Text = 0
        End If

        If Option6.Checked And Val(Text12.Text) >= 90 Then
            Label29.Text = 1

        ElseIf Option6.Checked And Val(Text12.Text) < 90 And Val(Text3.Text) >= 25 Then
            Label29.Text = 2
        ElseIf Option6.Checked And Val(Text12.Text) < 90 And Val(Text3.Text) < 25 Then
            Label29.Text = 0

        End If

        ' With neither option checked, no limit applies and Label29 is forced to 0.
        If Option5.Checked = False And Option6.Checked = False Then
            Label29.Text = 0

        End If


        fTextBoxNumberCheck(Text10)
    End Sub

    ''' <summary>
    ''' A Text12 edit applies the same Label29 rules and also recolors Text12 against the limit of
    ''' whichever option is checked. With no option checked, the color is left as it is.
    ''' </summary>
    Private Sub Text12_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text12.TextChanged

        If Option5.Checked And Val(Text12.Text) >= 85 Then
            Label29.Text = 1

        ElseIf Option5.Checked And Val(Text12.Text) < 85 And Val(Text3.Text) >= 25 Then
            Label29.Text = 2
        ElseIf Option5.Checked And Val(Text12.Text) < 85 And Val(Text3.Text) < 25 Then
            Label29.Text = 0
        End If

        If Option6.Checked And Val(Text12.Text) >= 90 Then
            Label29.Text = 1

        ElseIf Option6.Checked And Val(Text12.Text) < 90 And Val(Text3.Text) >= 25 Then
            Label29.Text = 2
        ElseIf Option6.Checked And Val(Text12.Text) < 90 And Val(Text3.Text) < 25 Then
            Label29.Text = 0

        End If

        If Option5.Checked = False And Option6.Checked = False Then
            Label29.Text = 0

        End If


        ' Red marks Text12 at or above 85 under Option5. The Option6 block below uses 90.
        If Option5.Checked And Val(Text12.Text) >= 85 Then
            Text12.ForeColor = System.Drawing.Color.Red

        ElseIf Option5.Checked And Val(Text12.Text) < 85 Then
            Text12.ForeColor = System.Drawing.Color.Black
        End If


        If Option6.Checked And Val(Text12.Text) >= 90 Then
            Text12.ForeColor = System.Drawing.Color.Red
        ElseIf Option6.Checked And Val(Text12.Text) < 90 Then
            Text12.ForeColor = System.Drawing.Color.Black
        End If

        fTextBoxNumberCheck(Text12)


    End Sub

    ''' <summary>
    ''' Text4 and Text5 drive two flags with different limits. Label7 uses 100 and 5.6, while
    ''' Label38 and Label45 use the stricter 110 and 6.0, so values between the two limits set only
    ''' Label7.
    ''' </summary>
    Private Sub Text4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged
        If Val(Text4.Text) < 100 And Val(Text5.Text) < 5.6 Then
            Label7.Text = 0
        Else
            Label7.Text = 1
        End If

        If Val(Text4.Text) < 110 And Val(Text5.Text) < 6.0 Then
            Label38.Text = 0
            ' Label45 is written directly here rather than as Label38 plus Label42.
            Label45.Text = 0
        Else
            Label38.Text = 1
            Label45.Text = 1
        End If

        ' Three color tiers. For example, 115 is magenta, 105 is red and 95 is black. Magenta is
        ' tested first because every value at 110 or more is also at 100 or more.
        If Val(Text4.Text) >= 110 Then
            Text4.ForeColor = System.Drawing.Color.Magenta
        ElseIf Val(Text4.Text) >= 100 Then
            Text4.ForeColor = System.Drawing.Color.Red
        Else
            Text4.ForeColor = System.Drawing.Color.Black
        End If

        fTextBoxNumberCheck(Text4)
    End Sub

    ''' <summary>
    ''' Same flag logic as Text4, so either box can change Label7, Label38 and Label45.
    ''' </summary>
    Private Sub Text5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.TextChanged
        If Val(Text4.Text) < 100 And Val(Text5.Text) < 5.6 Then
            Label7.Text = 0
        Else
            Label7.Text = 1
        End If

        If Val(Text4.Text) < 110 And Val(Text5.Text) < 6.0 Then
            Label38.Text = 0
            Label45.Text = 0
        Else
            Label38.Text = 1
            Label45.Text = 1
        End If

        ' Magenta at 6.0 or more and red from 5.6, so for example 5.8 shows red.
        If Val(Text5.Text) >= 6.0 Then
            Text5.ForeColor = System.Drawing.Color.Magenta
        ElseIf Val(Text5.Text) >= 5.6 Then
            Text5.ForeColor = System.Drawing.Color.Red
        Else
            Text5.ForeColor = System.Drawing.Color.Black
        End If

        fTextBoxNumberCheck(Text5)
    End Sub

    ''' <summary>
    ''' Text6 and Text7 share Label10, Label39 and Label46. The result is 0 when Text6 is under 150
    ''' and Text7 is either 40 or more or exactly 0.
    ''' </summary>
    Private Sub Text6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.TextChanged
        If Val(Text6.Text) < 150 And Val(Text7.Text) >= 40 Then
            Label10.Text = 0
        ElseIf Val(Text6.Text) < 150 And Val(Text7.Text) = 0 Then
            Label10.Text = 0
        Else
            Label10.Text = 1
        End If

        If Val(Text6.Text) < 150 And Val(Text7.Text) >= 40 Then
            Label39.Text = 0
            Label46.Text = 0
        ElseIf Val(Text6.Text) < 150 And Val(Text7.Text) = 0 Then
            Label39.Text = 0
            Label46.Text = 0
        Else
            Label39.Text = 1
            Label46.Text = 1
        End If

        ' Only Text6 at 150 or more turns red.
        If Val(Text6.Text) >= 150 Then
            Text6.ForeColor = System.Drawing.Color.Red
        Else
            Text6.ForeColor = System.Drawing.Color.Black
        End If

        fTextBoxNumberCheck(Text6)
    End Sub

    ''' <summary>
    ''' Identical flag logic to Text6, so edits to either box keep the shared labels in sync.
    ''' </summary>
    Private Sub Text7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text7.TextChanged
        If Val(Text6.Text) < 150 And Val(Text7.Text) >= 40 Then
            Label10.Text = 0
        ElseIf Val(Text6.Text) < 150 And Val(Text7.Text) = 0 Then
            Label10.Text = 0
        Else
            Label10.Text = 1
        End If

        If Val(Text6.Text) < 150 And Val(Text7.Text) >= 40 Then
            Label39.Text = 0
            Label46.Text = 0
        ElseIf Val(Text6.Text) < 150 And Val(Text7.Text) = 0 Then
            Label39.Text = 0
            Label46.Text = 0
        Else
            Label39.Text = 1
            Label46.Text = 1
        End If

        ' Blue marks values below 40, which includes an empty box since Val gives 0.
        If Val(Text7.Text) < 40 Then
            Text7.ForeColor = System.Drawing.Color.Blue
        Else
            Text7.ForeColor = System.Drawing.Color.Black
        End If

        fTextBoxNumberCheck(Text7)
    End Sub

    ''' <summary>
    ''' Same computation as the Text10 handler, so Text3 and Label29 update whichever of the two
    ''' boxes changes.
    ''' </summary>
    Private Sub Text9_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text9.TextChanged

        If Val(Text9.Text) > 0 Then

            ' The Text9 > 0 guard above prevents division by zero while the box is empty or being
            ' cleared.
            Text3.Text = Format(Val(Text10.Text) / (Val(Text9.Text) * Val(Text9.Text)) * 10000, "0.0")

        End If


        If Option5.Checked And Val(Text12.Text) >= 85 Then
            Label29.Text = 1

        ElseIf Option5.Checked And Val(Text12.Text) < 85 And Val(Text3.Text) >= 25 Then
            Label29.Text = 2
        ElseIf Option5.Checked And Val(Text12.Text) < 85 And Val(Text3.Text) < 25 Then
            Label29.Text = 0
        End If

        If Option6.Checked And Val(Text12.Text) >= 90 Then
            Label29.Text = 1

        ElseIf Option6.Checked And Val(Text12.Text) < 90 And Val(Text3.Text) >= 25 Then
            Label29.Text = 2
        ElseIf Option6.Checked And Val(Text12.Text) < 90 And Val(Text3.Text) < 25 Then
            Label29.Text = 0

        End If

        If Option5.Checked = False And Option6.Checked = False Then
            Label29.Text = 0

        End If


        fTextBoxNumberCheck(Text9)
    End Sub

    ''' <summary>
    ''' Selecting the whole text on entry lets the next keystroke replace the old value instead of
    ''' appending to it. The other Enter handlers below do the same for their boxes.
    ''' </summary>
    Private Sub Text1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Enter
        With Text1
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Private Sub Text2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.Enter
        With Text2
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Private Sub Text4_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.Enter
        With Text4
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Private Sub Text5_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.Enter
        With Text5
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Private Sub Text6_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.Enter
        With Text6
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Private Sub Text7_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text7.Enter
        With Text7
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Private Sub Text8_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text8.Enter
        With Text8
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Private Sub Text9_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text9.Enter
        With Text9
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Private Sub Text10_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text10.Enter
        With Text10
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Private Sub Text11_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text11.Enter
        With Text11
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Private Sub Text12_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text12.Enter
        With Text12
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' Pressing Enter (code 13) moves focus to the next box. Any other key is written back
    ''' unchanged.
    ''' </summary>
    Private Sub Text9_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text9.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Text10.Focus()
        End If

        ' A key zeroed above is reported as handled, so the Enter character is not passed on to
        ' the text box.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    Private Sub Text10_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text10.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Text12.Focus()
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Text12 wraps to Text1, so the Enter key walks Text9, Text10, Text12, Text1, Text2, Text6,
    ''' Text7, Text4 and Text5.
    ''' </summary>
    Private Sub Text12_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text12.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Text1.Focus()
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Text2.Focus()
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    Private Sub Text2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            ' Focus jumps from the Text1/Text2 pair to Text6 rather than to a neighboring number.
            Text6.Focus()
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Text6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text6.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Text7.Focus()
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    Private Sub Text7_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text7.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Text4.Focus()
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Text4 passes focus to Text5. No KeyPress handler for Text5 is defined here, so the chain
    ''' stops there.
    ''' </summary>
    Private Sub Text4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Text5.Focus()
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

	''' <summary>
	''' Text13 is outside the main chain and sends focus to Textbox1 on Enter.
	''' </summary>
	Private Sub Text13_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text13.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		If KeyAscii = 13 Then
			KeyAscii = 0
			Textbox1.Focus()
		End If

		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If

	End Sub

End Class
