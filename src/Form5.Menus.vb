Option Strict Off
Option Explicit On
Partial Friend Class Form5
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each input of a group recomputes both totals of its group from all of the group's fields.
    ''' Val reads only the leading number and uses a period as the decimal point whatever the
    ''' culture, so "12abc" counts as 12 and "1,5" counts as 1. A blank field counts as 0 and makes
    ''' both totals 0 rather than raising an error.
    ''' </summary>
    Private Sub Text32_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text32.TextChanged
        ' Math.Round on a Double rounds halves to even, so the two totals are rounded separately
        ' and need not be in a 2:1 ratio. A product of 0.125 gives 0.125 * 12 = 1.5, which rounds
        ' to 2, while 0.125 * 24 = 3. Example with no half: 2 * 3 * 4 = 24, giving 576 for 24
        ' hours and 288 for 12 hours.
        Text36.Text = CStr(System.Math.Round(Val(Text31.Text) * Val(Text32.Text) * Val(Text33.Text) * 24))
        ' Text34 receives the 12-hour total and Text36 the 24-hour one; Command1 later adds Text34
        ' into the 12-hour sum in Text53 and Text36 into Text59.
        Text34.Text = CStr(System.Math.Round(Val(Text31.Text) * Val(Text32.Text) * Val(Text33.Text) * 12))
        ' The totals are written before the check, so they always come from the text as it stood
        ' when the event fired.
        fTextBoxNumberCheck(Text32)


    End Sub
    ''' <summary>
    ''' Editing the third factor runs the same formula as the Text32 handler, so whichever field of
    ''' the group changes last leaves both totals matching all three current values.
    ''' </summary>
    Private Sub Text33_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text33.TextChanged
        Text36.Text = CStr(System.Math.Round(Val(Text31.Text) * Val(Text32.Text) * Val(Text33.Text) * 24))
        Text34.Text = CStr(System.Math.Round(Val(Text31.Text) * Val(Text32.Text) * Val(Text33.Text) * 12))
        ' When the check strips a character, writing Text33.Text fires this handler again, so the
        ' totals are recomputed from the cleaned text before control returns here.
        fTextBoxNumberCheck(Text33)

    End Sub
    ''' <summary>
    ''' This percentage group is made of Text25, Text29 and Text35, the last row of PlanRow. Its
    ''' 24-hour total goes to Text47 and its 12-hour total to Text41.
    ''' </summary>
    Private Sub Text35_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text35.TextChanged
        ' The middle factor is a percentage, divided by 100 before multiplying. For example 70 *
        ' (50 / 100) * 2 = 70, giving 1680 for 24 hours and 840 for 12 hours.
        Text47.Text = CStr(System.Math.Round(Val(Text25.Text) * (Val(Text29.Text) / 100) * Val(Text35.Text) * 24))
        ' Command1 adds Text41 into the 12-hour sum in Text53 and Text47 into the 24-hour sum in
        ' Text59, the same two sums as the other percentage groups.
        Text41.Text = CStr(System.Math.Round(Val(Text25.Text) * (Val(Text29.Text) / 100) * Val(Text35.Text) * 12))
        fTextBoxNumberCheck(Text35)


    End Sub
    Private Sub Text37_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text37.TextChanged
        ' This group uses the same percentage formula, with 24 hours in Text42 and 12 hours in
        ' Text40.
        Text42.Text = CStr(System.Math.Round(Val(Text37.Text) * (Val(Text38.Text) / 100) * Val(Text39.Text) * 24))
        ' Rounding comes after the division, so a small product still gives whole numbers. For
        ' example 3 * (5 / 100) * 1 = 0.15 gives 1.8, rounded to 2, for 12 hours and 3.6, rounded
        ' to 4, for 24 hours.
        Text40.Text = CStr(System.Math.Round(Val(Text37.Text) * (Val(Text38.Text) / 100) * Val(Text39.Text) * 12))
        fTextBoxNumberCheck(Text37)

    End Sub
    Private Sub Text38_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text38.TextChanged
        Text42.Text = CStr(System.Math.Round(Val(Text37.Text) * (Val(Text38.Text) / 100) * Val(Text39.Text) * 24))
        Text40.Text = CStr(System.Math.Round(Val(Text37.Text) * (Val(Text38.Text) / 100) * Val(Text39.Text) * 12))
        fTextBoxNumberCheck(Text38)

    End Sub
    Private Sub Text39_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text39.TextChanged
        Text42.Text = CStr(System.Math.Round(Val(Text37.Text) * (Val(Text38.Text) / 100) * Val(Text39.Text) * 24))
        Text40.Text = CStr(System.Math.Round(Val(Text37.Text) * (Val(Text38.Text) / 100) * Val(Text39.Text) * 12))
        fTextBoxNumberCheck(Text39)

    End Sub
    Private Sub Text4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged
        ' The middle factor is in minutes, divided by 60 to get hours. For example 10 * (30 / 60)
        ' * 4 = 20, giving 240 for 12 hours and 480 for 24 hours. In the minute groups the 12-hour
        ' total is assigned first, while the percentage groups assign the 24-hour total first.
        Text69.Text = CStr(System.Math.Round(Val(Text4.Text) * (Val(Text10.Text) / 60) * Val(Text68.Text) * 12))
        Text71.Text = CStr(System.Math.Round(Val(Text4.Text) * (Val(Text10.Text) / 60) * Val(Text68.Text) * 24))
        fTextBoxNumberCheck(Text4)


    End Sub
    ''' <summary>
    ''' The group of Text43, Text44 and Text45 uses the percentage formula. Text48 holds the 24-hour
    ''' total and Text46 the 12-hour total, and each of the three handlers writes both.
    ''' </summary>
    Private Sub Text43_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text43.TextChanged
        Text48.Text = CStr(System.Math.Round(Val(Text43.Text) * (Val(Text44.Text) / 100) * Val(Text45.Text) * 24))
        Text46.Text = CStr(System.Math.Round(Val(Text43.Text) * (Val(Text44.Text) / 100) * Val(Text45.Text) * 12))
        fTextBoxNumberCheck(Text43)

    End Sub
    Private Sub Text44_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text44.TextChanged
        Text48.Text = CStr(System.Math.Round(Val(Text43.Text) * (Val(Text44.Text) / 100) * Val(Text45.Text) * 24))
        Text46.Text = CStr(System.Math.Round(Val(Text43.Text) * (Val(Text44.Text) / 100) * Val(Text45.Text) * 12))
        fTextBoxNumberCheck(Text44)

    End Sub
    Private Sub Text45_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text45.TextChanged
        Text48.Text = CStr(System.Math.Round(Val(Text43.Text) * (Val(Text44.Text) / 100) * Val(Text45.Text) * 24))
        Text46.Text = CStr(System.Math.Round(Val(Text43.Text) * (Val(Text44.Text) / 100) * Val(Text45.Text) * 12))
        fTextBoxNumberCheck(Text45)

    End Sub
    ''' <summary>
    ''' Text49, Text50 and Text51 form another percentage group, with Text54 for 24 hours and Text52
    ''' for 12 hours.
    ''' </summary>
    Private Sub Text49_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text49.TextChanged
        Text54.Text = CStr(System.Math.Round(Val(Text49.Text) * (Val(Text50.Text) / 100) * Val(Text51.Text) * 24))
        Text52.Text = CStr(System.Math.Round(Val(Text49.Text) * (Val(Text50.Text) / 100) * Val(Text51.Text) * 12))
        fTextBoxNumberCheck(Text49)

    End Sub
    ''' <summary>
    ''' This minute group of Text5, Text72 and Text73 writes Text74 for 12 hours and Text76 for 24
    ''' hours. Command1 sums them into Text132 and Text134 respectively.
    ''' </summary>
    Private Sub Text5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.TextChanged
        Text74.Text = CStr(System.Math.Round(Val(Text5.Text) * (Val(Text72.Text) / 60) * Val(Text73.Text) * 12))
        Text76.Text = CStr(System.Math.Round(Val(Text5.Text) * (Val(Text72.Text) / 60) * Val(Text73.Text) * 24))
        fTextBoxNumberCheck(Text5)


    End Sub
    Private Sub Text50_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text50.TextChanged
        Text54.Text = CStr(System.Math.Round(Val(Text49.Text) * (Val(Text50.Text) / 100) * Val(Text51.Text) * 24))
        Text52.Text = CStr(System.Math.Round(Val(Text49.Text) * (Val(Text50.Text) / 100) * Val(Text51.Text) * 12))
        fTextBoxNumberCheck(Text50)

    End Sub
    Private Sub Text51_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text51.TextChanged
        Text54.Text = CStr(System.Math.Round(Val(Text49.Text) * (Val(Text50.Text) / 100) * Val(Text51.Text) * 24))
        Text52.Text = CStr(System.Math.Round(Val(Text49.Text) * (Val(Text50.Text) / 100) * Val(Text51.Text) * 12))
        fTextBoxNumberCheck(Text51)

    End Sub
    ''' <summary>
    ''' This percentage group of Text55, Text56 and Text57 writes Text60 for 24 hours and Text58 for
    ''' 12 hours.
    ''' </summary>
    Private Sub Text55_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text55.TextChanged
        Text60.Text = CStr(System.Math.Round(Val(Text55.Text) * (Val(Text56.Text) / 100) * Val(Text57.Text) * 24))
        Text58.Text = CStr(System.Math.Round(Val(Text55.Text) * (Val(Text56.Text) / 100) * Val(Text57.Text) * 12))
        fTextBoxNumberCheck(Text55)

    End Sub
    Private Sub Text56_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text56.TextChanged
        Text60.Text = CStr(System.Math.Round(Val(Text55.Text) * (Val(Text56.Text) / 100) * Val(Text57.Text) * 24))
        Text58.Text = CStr(System.Math.Round(Val(Text55.Text) * (Val(Text56.Text) / 100) * Val(Text57.Text) * 12))
        fTextBoxNumberCheck(Text56)

    End Sub
    Private Sub Text57_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text57.TextChanged
        Text60.Text = CStr(System.Math.Round(Val(Text55.Text) * (Val(Text56.Text) / 100) * Val(Text57.Text) * 24))
        Text58.Text = CStr(System.Math.Round(Val(Text55.Text) * (Val(Text56.Text) / 100) * Val(Text57.Text) * 12))
        fTextBoxNumberCheck(Text57)

    End Sub
    ''' <summary>
    ''' This percentage group of Text61, Text62 and Text63 writes Text66 for 24 hours and Text64 for
    ''' 12 hours.
    ''' </summary>
    Private Sub Text61_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text61.TextChanged
        Text66.Text = CStr(System.Math.Round(Val(Text61.Text) * (Val(Text62.Text) / 100) * Val(Text63.Text) * 24))
        Text64.Text = CStr(System.Math.Round(Val(Text61.Text) * (Val(Text62.Text) / 100) * Val(Text63.Text) * 12))
        fTextBoxNumberCheck(Text61)

    End Sub
    Private Sub Text62_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text62.TextChanged
        Text66.Text = CStr(System.Math.Round(Val(Text61.Text) * (Val(Text62.Text) / 100) * Val(Text63.Text) * 24))
        Text64.Text = CStr(System.Math.Round(Val(Text61.Text) * (Val(Text62.Text) / 100) * Val(Text63.Text) * 12))
        fTextBoxNumberCheck(Text62)

    End Sub
    Private Sub Text63_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text63.TextChanged
        Text66.Text = CStr(System.Math.Round(Val(Text61.Text) * (Val(Text62.Text) / 100) * Val(Text63.Text) * 24))
        Text64.Text = CStr(System.Math.Round(Val(Text61.Text) * (Val(Text62.Text) / 100) * Val(Text63.Text) * 12))
        fTextBoxNumberCheck(Text63)

    End Sub
    ''' <summary>
    ''' Third factor of the Text4 group. It repeats that handler's formula, so Text69 and Text71
    ''' follow whichever of the group's fields changed last.
    ''' </summary>
    Private Sub Text68_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text68.TextChanged
        Text69.Text = CStr(System.Math.Round(Val(Text4.Text) * (Val(Text10.Text) / 60) * Val(Text68.Text) * 12))
        Text71.Text = CStr(System.Math.Round(Val(Text4.Text) * (Val(Text10.Text) / 60) * Val(Text68.Text) * 24))
        fTextBoxNumberCheck(Text68)

    End Sub
    Private Sub Text7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text7.TextChanged
        ' The number check on Text7 runs in both branches.
        If Val(Text7.Text) <> 0 Then
            ' The difference is not rounded, unlike the totals elsewhere on this form. Binary
            ' doubles can leave long fractions: 70.1 minus 70 is not exactly 0.1, so the text can
            ' end in a run of 9s instead of showing 700. If Text6 is below Text7 the result is
            ' negative, for example (68 - 70) * 7000 = -14000.
            Text8.Text = CStr((Val(Text6.Text) - Val(Text7.Text)) * 7000)
            ' If the check removes a character, the rewrite of Text7 fires this handler again, so
            ' Text8 is recomputed from the cleaned value.
            fTextBoxNumberCheck(Text7)
        ElseIf Val(Text7.Text) = 0 Then
            ' A second weight that is blank, zero or non-numeric clears the result instead of
            ' showing Text6 * 7000.
            Text8.Text = vbNullString
            fTextBoxNumberCheck(Text7)

        End If
    End Sub
    Private Sub Text72_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text72.TextChanged
        Text74.Text = CStr(System.Math.Round(Val(Text5.Text) * (Val(Text72.Text) / 60) * Val(Text73.Text) * 12))
        Text76.Text = CStr(System.Math.Round(Val(Text5.Text) * (Val(Text72.Text) / 60) * Val(Text73.Text) * 24))
        fTextBoxNumberCheck(Text72)

    End Sub
    Private Sub Text73_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text73.TextChanged
        Text74.Text = CStr(System.Math.Round(Val(Text5.Text) * (Val(Text72.Text) / 60) * Val(Text73.Text) * 12))
        Text76.Text = CStr(System.Math.Round(Val(Text5.Text) * (Val(Text72.Text) / 60) * Val(Text73.Text) * 24))
        fTextBoxNumberCheck(Text73)

    End Sub
    ''' <summary>
    ''' This minute group of Text77, Text78 and Text79 writes Text80 for 12 hours and Text82 for 24
    ''' hours.
    ''' </summary>
    Private Sub Text77_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text77.TextChanged
        Text80.Text = CStr(System.Math.Round(Val(Text77.Text) * (Val(Text78.Text) / 60) * Val(Text79.Text) * 12))
        Text82.Text = CStr(System.Math.Round(Val(Text77.Text) * (Val(Text78.Text) / 60) * Val(Text79.Text) * 24))
        fTextBoxNumberCheck(Text77)

    End Sub
    Private Sub Text78_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text78.TextChanged
        Text80.Text = CStr(System.Math.Round(Val(Text77.Text) * (Val(Text78.Text) / 60) * Val(Text79.Text) * 12))
        Text82.Text = CStr(System.Math.Round(Val(Text77.Text) * (Val(Text78.Text) / 60) * Val(Text79.Text) * 24))
        fTextBoxNumberCheck(Text78)

    End Sub
    Private Sub Text79_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text79.TextChanged
        Text80.Text = CStr(System.Math.Round(Val(Text77.Text) * (Val(Text78.Text) / 60) * Val(Text79.Text) * 12))
        Text82.Text = CStr(System.Math.Round(Val(Text77.Text) * (Val(Text78.Text) / 60) * Val(Text79.Text) * 24))
        fTextBoxNumberCheck(Text79)

    End Sub
    Private Sub Text83_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text83.TextChanged
        ' Text9 is the first factor in this group even though its handler is further down. Text83
        ' holds the minutes and Text84 the third factor.
        Text85.Text = CStr(System.Math.Round(Val(Text9.Text) * (Val(Text83.Text) / 60) * Val(Text84.Text) * 12))
        Text87.Text = CStr(System.Math.Round(Val(Text9.Text) * (Val(Text83.Text) / 60) * Val(Text84.Text) * 24))
        fTextBoxNumberCheck(Text83)


    End Sub
    Private Sub Text84_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text84.TextChanged
        Text85.Text = CStr(System.Math.Round(Val(Text9.Text) * (Val(Text83.Text) / 60) * Val(Text84.Text) * 12))
        Text87.Text = CStr(System.Math.Round(Val(Text9.Text) * (Val(Text83.Text) / 60) * Val(Text84.Text) * 24))
        fTextBoxNumberCheck(Text84)


    End Sub
    ''' <summary>
    ''' This minute group of Text88, Text89 and Text90 writes Text91 for 12 hours and Text93 for 24
    ''' hours.
    ''' </summary>
    Private Sub Text88_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text88.TextChanged
        Text91.Text = CStr(System.Math.Round(Val(Text88.Text) * (Val(Text89.Text) / 60) * Val(Text90.Text) * 12))
        Text93.Text = CStr(System.Math.Round(Val(Text88.Text) * (Val(Text89.Text) / 60) * Val(Text90.Text) * 24))
        fTextBoxNumberCheck(Text88)


    End Sub
    Private Sub Text89_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text89.TextChanged
        Text91.Text = CStr(System.Math.Round(Val(Text88.Text) * (Val(Text89.Text) / 60) * Val(Text90.Text) * 12))
        Text93.Text = CStr(System.Math.Round(Val(Text88.Text) * (Val(Text89.Text) / 60) * Val(Text90.Text) * 24))
        fTextBoxNumberCheck(Text89)


    End Sub
    Private Sub Text9_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text9.TextChanged
        Text85.Text = CStr(System.Math.Round(Val(Text9.Text) * (Val(Text83.Text) / 60) * Val(Text84.Text) * 12))
        Text87.Text = CStr(System.Math.Round(Val(Text9.Text) * (Val(Text83.Text) / 60) * Val(Text84.Text) * 24))
        fTextBoxNumberCheck(Text9)

    End Sub
    Private Sub Text90_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text90.TextChanged
        Text91.Text = CStr(System.Math.Round(Val(Text88.Text) * (Val(Text89.Text) / 60) * Val(Text90.Text) * 12))
        Text93.Text = CStr(System.Math.Round(Val(Text88.Text) * (Val(Text89.Text) / 60) * Val(Text90.Text) * 24))
        fTextBoxNumberCheck(Text90)

    End Sub
    ''' <summary>
    ''' This minute group of Text94, Text95 and Text96 writes Text97 for 12 hours and Text99 for 24
    ''' hours.
    ''' </summary>
    Private Sub Text94_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text94.TextChanged
        Text97.Text = CStr(System.Math.Round(Val(Text94.Text) * (Val(Text95.Text) / 60) * Val(Text96.Text) * 12))
        Text99.Text = CStr(System.Math.Round(Val(Text94.Text) * (Val(Text95.Text) / 60) * Val(Text96.Text) * 24))
        fTextBoxNumberCheck(Text94)


    End Sub
    Private Sub Text95_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text95.TextChanged
        Text97.Text = CStr(System.Math.Round(Val(Text94.Text) * (Val(Text95.Text) / 60) * Val(Text96.Text) * 12))
        Text99.Text = CStr(System.Math.Round(Val(Text94.Text) * (Val(Text95.Text) / 60) * Val(Text96.Text) * 24))
        fTextBoxNumberCheck(Text95)


    End Sub
    Private Sub Text96_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text96.TextChanged
        Text97.Text = CStr(System.Math.Round(Val(Text94.Text) * (Val(Text95.Text) / 60) * Val(Text96.Text) * 12))
        Text99.Text = CStr(System.Math.Round(Val(Text94.Text) * (Val(Text95.Text) / 60) * Val(Text96.Text) * 24))
        fTextBoxNumberCheck(Text96)


    End Sub
    Private Sub Text17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text17.TextChanged
    End Sub
    Private Sub Frame1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frame1.Enter
    End Sub
    ''' <summary>
    ''' Without a Handles clause, this method is not attached to any event by its declaration,
    ''' unlike the empty handlers around it.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Text116_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Frame3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frame3.Enter
    End Sub
    Private Sub Text136_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Label48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label48.Click

    End Sub

    ''' <summary>
    ''' Unlike the Text7 handler, neither branch calls fTextBoxNumberCheck, so Text1 can keep
    ''' letters or a minus sign; Val still takes only its leading number.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        If Val(Text2.Text) <> 0 Then
            ' As in the Text2 handler, the target weight must be set. The product is 7000 per unit
            ' of difference, for example (80 - 78) * 7000 = 14000. The same unrounded
            ' floating-point output applies as for Text8.
            Text3.Text = CStr((Val(Text1.Text) - Val(Text2.Text)) * 7000)
        ElseIf Val(Text2.Text) = 0 Then
            ' If Text2 is blank or zero, Text3 is emptied whatever Text1 holds.
            Text3.Text = vbNullString
        End If
    End Sub
    Private Sub Text6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text6.TextChanged
        ' This repeats the Text7 handler so that editing either weight refreshes Text8. Unlike
        ' that handler, it never calls fTextBoxNumberCheck.
        If Val(Text7.Text) <> 0 Then
            Text8.Text = CStr((Val(Text6.Text) - Val(Text7.Text)) * 7000)
        ElseIf Val(Text7.Text) = 0 Then
            Text8.Text = vbNullString
        End If
    End Sub
    ''' <summary>
    ''' Like TextBox1_TextChanged above, this has no Handles clause.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click

    End Sub

    ''' <summary>
    ''' Label48 gets today's date once, when the form loads. In .NET custom date formats "/" stands
    ''' for the current culture's date separator, so the slashes may show as another character.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '作成日
        Label48.Text = Format(Today, "yyyy/MM/dd")
    End Sub

    ''' <summary>
    ''' Gathers the group totals into four sums and subtracts them from the amount chosen by Option1
    ''' or Option2. Every term is read back through Val, so a total that is empty counts as 0.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' A stays 0 when neither option is checked, and then both remainders are just the negated
        ' sums.
        Dim A As Double
        '消費カロリーの合計 B(3か月) C(6か月)
        Text132.Text = CStr(Val(Text14.Text) + Val(Text69.Text) + Val(Text74.Text) + Val(Text80.Text) + Val(Text85.Text) + Val(Text91.Text) + Val(Text97.Text) + Val(Text115.Text) + Val(Text121.Text) + Val(Text129.Text))
        ' Text132 above added the 12-hour exercise totals such as Text69, Text74 and Text80. This
        ' line adds their 24-hour partners, Text71, Text76 and Text82, from the same groups.
        Text134.Text = CStr(Val(Text16.Text) + Val(Text71.Text) + Val(Text76.Text) + Val(Text82.Text) + Val(Text87.Text) + Val(Text93.Text) + Val(Text99.Text) + Val(Text117.Text) + Val(Text123.Text) + Val(Text131.Text))
        '削減カロリーの合計 D(3か月) E(6か月)
        Text53.Text = CStr(Val(Text24.Text) + Val(Text28.Text) + Val(Text34.Text) + Val(Text40.Text) + Val(Text46.Text) + Val(Text52.Text) + Val(Text58.Text) + Val(Text64.Text) + Val(Text104.Text) + Val(Text110.Text) + Val(Text41.Text))
        ' Likewise, Text53 above took the 12-hour food totals such as Text34, Text40 and Text41.
        ' Text59 takes the 24-hour ones, such as Text36, Text42 and Text47.
        Text59.Text = CStr(Val(Text26.Text) + Val(Text30.Text) + Val(Text36.Text) + Val(Text42.Text) + Val(Text48.Text) + Val(Text54.Text) + Val(Text60.Text) + Val(Text66.Text) + Val(Text106.Text) + Val(Text112.Text) + Val(Text47.Text))
        'A: 体重(Option1)または腹囲(Option2)から削減すべき総カロリー
        If Option1.Checked Then A = Val(Text3.Text)
        ' Text3 and Text8 are read as their handlers last left them. A cleared result reads as 0
        ' through Val, which gives A = 0.
        If Option2.Checked Then A = Val(Text8.Text)
        '削減すべきカロリー残
        Text18.Text = CStr(A - (Val(Text132.Text) + Val(Text53.Text)))
        ' Each remainder pairs the sums of the same period. With A = 14000, Text132 = 3000 and
        ' Text53 = 2000, Text18 shows 9000; with Text134 = 6000 and Text59 = 4000, Text65 shows
        ' 4000. A plan larger than A gives a negative remainder.
        Text65.Text = CStr(A - (Val(Text134.Text) + Val(Text59.Text)))
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both on the button that loses the check and on the one that gains it,
    ''' so only the newly checked one recalculates. eventSender.Checked is resolved at run time
    ''' because Option Strict is Off.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        If eventSender.Checked Then Command1_Click(Command1, New System.EventArgs())
    End Sub

    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        If eventSender.Checked Then Command1_Click(Command1, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Copies the plan into DataTable in the order mnuSaveAs writes it: rows 1 to 21 are the
    ''' exercise and food rows top to bottom (name, kcal, minutes or amount, times a week), then
    ''' the weight and waist values, the ID and name, the two options and the facility name.
    ''' </summary>
    Sub setData()
        Dim I, J As Short
        ' Rows 1 to 21 and columns 0 to 3 mirror PlanRow exactly, so DataTable(13, 2) holds
        ' Text32's text.
        For I = 1 To 21
            For J = 0 To 3
                DataTable(I, J) = PlanRow(I, J).Text
            Next
        Next
        ' The cells outside the plan grid use columns 4 to 7: the weights in column 4 of rows 1 to
        ' 4, two texts in column 5, the option states in column 6 and TextBox1 in column 7.
        ' mnuOpen reads them in this same order.
        DataTable(1, 4) = Text1.Text
        DataTable(2, 4) = Text2.Text
        DataTable(3, 4) = Text6.Text
        DataTable(4, 4) = Text7.Text
        DataTable(1, 5) = Text141.Text
        DataTable(2, 5) = Text17.Text
        ' The check states go in as Boolean values. GetData assigns the cell straight back to
        ' Checked, relying on Option Strict Off for any conversion.
        DataTable(1, 6) = Option1.Checked
        DataTable(2, 6) = Option2.Checked
        DataTable(1, 7) = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Reverse of setData. The row totals follow through the TextChanged handlers.
    ''' </summary>
    Sub GetData()
        Dim I, J As Short
        ' Setting each Text fires that box's TextChanged handler, so group totals and number
        ' checks run as the grid fills. Each handler reads its whole group, so the last one to
        ' fire in a row sees all of the new values.
        For I = 1 To 21
            For J = 0 To 3
                PlanRow(I, J).Text = DataTable(I, J)
            Next
        Next
        Text1.Text = DataTable(1, 4)
        Text2.Text = DataTable(2, 4)
        ' Text6 is set while Text7 still holds the previous value, so its handler briefly computes
        ' Text8 from a mix. Setting Text7 next fires its handler with both new values; if Text7
        ' does not change, no event fires, but then the earlier computation already used the right
        ' value.
        Text6.Text = DataTable(3, 4)
        Text7.Text = DataTable(4, 4)
        Text141.Text = DataTable(1, 5)
        Text17.Text = DataTable(2, 5)
        ' The options come after the weights because checking one runs Command1_Click through
        ' CheckedChanged, and that reads Text3 or Text8. If a stored state equals the current one,
        ' no event fires and Text18 and Text65 keep their earlier values.
        Option1.Checked = DataTable(1, 6)
        Option2.Checked = DataTable(2, 6)
        TextBox1.Text = DataTable(1, 7)
    End Sub

    '行 1 から 10 は運動、11 から 21 は減らす飲食品。列は名前、カロリー、時間または量、回数
    Private Function PlanRow(ByVal I As Short, ByVal J As Short) As System.Windows.Forms.TextBox
        ' The table is rebuilt on each call, so one setData or GetData pass builds it 84 times. In
        ' each inner row the name box comes first; in the rows whose handlers appear here, columns
        ' 1 to 3 are the three factors that get multiplied.
        Dim Rows(,) As System.Windows.Forms.TextBox = { _
            {Text111, Text11, Text12, Text13}, {Text105, Text4, Text10, Text68}, {Text98, Text5, Text72, Text73}, _
            {Text92, Text77, Text78, Text79}, {Text86, Text9, Text83, Text84}, {Text81, Text88, Text89, Text90}, _
            {Text75, Text94, Text95, Text96}, {Text70, Text100, Text113, Text114}, {Text67, Text118, Text119, Text120}, _
            {Text15, Text126, Text127, Text128}, _
            {Text139, Text19, Text20, Text23}, {Text138, Text21, Text22, Text27}, {Text137, Text31, Text32, Text33}, _
            {Text136, Text37, Text38, Text39}, {Text135, Text43, Text44, Text45}, {Text133, Text49, Text50, Text51}, _
            {Text130, Text55, Text56, Text57}, {Text125, Text61, Text62, Text63}, {Text124, Text101, Text102, Text103}, _
            {Text122, Text107, Text108, Text109}, {Text116, Text25, Text29, Text35}}
        ' Rows is zero-based while callers count rows from 1, hence I - 1. PlanRow(13, 2) reads
        ' Rows(12, 2), which is Text32. An index outside 1 to 21 or 0 to 3 raises
        ' IndexOutOfRangeException.
        PlanRow = Rows(I - 1, J)
    End Function

    Public Sub mnuOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOpen.Click
        Dim I, J As Short
        OpenFileDialog1.InitialDirectory = "C:\Metabo Check"
        ' From here on, any runtime error jumps to ErrHandler; the start folder set above lies
        ' outside that cover, and the dialog can still browse elsewhere.
        On Error GoTo ErrHandler
        OpenFileDialog1.Filter = FileFilter
        ' Cancelling leaves DataTable and the screen untouched.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        PathName = OpenFileDialog1.FileName
        '名前を付けて保存と同じ順に読む
        FileOpen(1, PathName, OpenMode.Input)
        For I = 1 To 21
            For J = 0 To 3
                ' Input reads comma- or line-separated fields in file order. The file must
                ' therefore list the 84 grid cells row by row, four per row, before the nine other
                ' values.
                Input(1, DataTable(I, J))
            Next
        Next
        ' The four weight values sit in column 4 of rows 1 to 4, the same cells that setData fills
        ' from Text1, Text2, Text6 and Text7.
        For I = 1 To 4
            Input(1, DataTable(I, 4))
        Next
        Input(1, DataTable(1, 5))
        Input(1, DataTable(2, 5))
        Input(1, DataTable(1, 6))
        Input(1, DataTable(2, 6))
        Input(1, DataTable(1, 7))
        FileClose(1)
        ' The form is filled only after the whole file has been read and closed, so a file that
        ' ends early never reaches the screen.
        GetData()
        Exit Sub
ErrHandler:
        ' Any failure while reading lands here. The file is closed and nothing is shown, but
        ' DataTable keeps the cells read before the error, so a later GetData would show that mix.
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Clears every plan grid box, the four weights and the six summary boxes. Text141, Text17,
    ''' TextBox1, the options and DataTable are left as they are.
    ''' </summary>
    Public Sub mnuNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuNew.Click
        '計画の入力欄を空にする
        Dim I, J As Short
        For I = 1 To 21
            For J = 0 To 3
                ' Clearing fires the TextChanged handlers, so the totals of the groups handled in
                ' this form are rewritten as "0", the rounded product of zeros, rather than left
                ' empty.
                PlanRow(I, J).Text = ""
            Next
        Next
        ' Text1 is cleared while Text2 still holds its value, so at that moment its handler writes
        ' (0 - Text2) * 7000 into Text3. For example, Text2 at 78 gives -546000.
        Text1.Text = ""
        Text2.Text = ""
        ' Likewise, Text6 is cleared first and briefly gives Text8 = (0 - Text7) * 7000; clearing
        ' Text7 next makes Text8 empty.
        Text6.Text = ""
        Text7.Text = ""
        ' The sums and remainders are emptied here so that no figure from the previous plan stays
        ' beside the cleared grid.
        Text132.Text = ""
        Text134.Text = ""
        Text53.Text = ""
        Text59.Text = ""
        Text18.Text = ""
        Text65.Text = ""
    End Sub

    Public Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrint.Click
        ' Printing goes through the PrintForm1 component. The sums printed are whatever Command1
        ' last wrote, since nothing here recalculates first.
        PrintForm1.Print()
    End Sub

    Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        ' Close raises the form's closing events before the form goes away.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Removes at most one rejected character per call, the first one found, and returns True if
    ''' it removed one. Only digits, "." and characters below the space are kept.
    ''' </summary>
    Private Function fTextBoxNumberCheck(ByVal MyTextBox As System.Windows.Forms.TextBox) As Boolean
        Dim I As Integer
        fTextBoxNumberCheck = False
        ' Len(MyTextBox.Text) is evaluated once, when the loop starts. The loop therefore exits
        ' right after it changes the text instead of going on over the shorter string.
        For I = 1 To Len(MyTextBox.Text)
            If (Mid(MyTextBox.Text, I, 1) = "-" And I >= 1) Then
                fTextBoxNumberCheck = True
                MyTextBox.Text = Mid(MyTextBox.Text, 1, I - 1) & Mid(MyTextBox.Text, I + 1, (Len(MyTextBox.Text) - (I)))
                Beep()
                ' Moving the caret to the end means a bad character typed in the middle of a
                ' number sends the caret to the end. Focus moves focus to this box even when code
                ' changed the text, as happens in GetData.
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
