' Two button handlers grade numbers read from other controls of the form into Label37 and Label15,
' then color the numeric text boxes by threshold. Each handler reads label and text box text
' through Val, so text Val cannot read as a number counts as 0. The labels are written by a run of
' independent If blocks in which a later match overwrites an earlier one, so the order sets
' priority: first the computed grades, then the Label29 overrides, then the Step2, Step1 and
' sex-selection prompts, with the sex prompt winning over all. Neither label is cleared first, so
' a label that no branch writes keeps its text from before the click. The two handlers differ only
' where Label42, Label43 and Label44 are all 0: there Command1 can give 1.積極的支援 but Command2 gives
' 2.動機付け支援 instead.
Partial Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both handlers write the Label37 grade or an input prompt here, and the Label15 grade or a
    ''' prompt into the next field.
    ''' </summary>
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label42, Label43 and Label44 act as 0/1 flags. All three 0 selects the support grading for
    ''' Label15, and a 1 in any of them selects 3.なし(治療). Each flag is also added to Label38,
    ''' Label39 or Label40 in the 予備群 sums.
    ''' </summary>
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label

    ''' <summary>
    ''' Example: Label29 = 1, Label45 = 1, Label46 = 0 and Label47 = 0 gives 2.予備群該当 from the first
    ''' block. No later Label37 block matches, since only one count is 1 or more and their sum is
    ''' not 0. If Label42–44 are 0 and Label10+Label13+Label4+Label7 = 2, Label15 becomes 1.積極的支援
    ''' here.
    ''' </summary>
    Private Sub Command1_Click(ByVal sender As System.Object,
            ByVal e As System.EventArgs) Handles Command1.Click

        ' The three 予備群 checks all need Label29 = 1. They run before the 基準 check so that it can
        ' overwrite them.
        If Val(Label29.Text) = 1 And Val(Label45.Text) >= 1 And Val(Label46.Text) = 0 And Val(Label47.Text) = 0 Then
            Label37.Text = ("2.予備群該当")
        End If
        ' These two checks use paired sums, so a flag of 1 in Label42–44 counts like its partner
        ' value. One sum of 1 or more with the other two 0 sets the same text.
        If Val(Label29.Text) = 1 And Val(Label38.Text) + Val(Label42.Text) = 0 And Val(Label39.Text) + Val(Label43.Text) >= 1 And Val(Label40.Text) + Val(Label44.Text) = 0 Then
            Label37.Text = ("2.予備群該当")
        End If
        If Val(Label29.Text) = 1 And Val(Label38.Text) + Val(Label42.Text) = 0 And Val(Label39.Text) + Val(Label43.Text) = 0 And Val(Label40.Text) + Val(Label44.Text) >= 1 Then
            Label37.Text = ("2.予備群該当")
        End If
        ' The three branches set the same text, so together they mean that at least two of
        ' Label45, Label46 and Label47 are 1 or more. For example 0, 2, 1 matches the second
        ' branch.
        If Val(Label29.Text) = 1 And Val(Label45.Text) >= 1 And Val(Label46.Text) >= 1 Then
            Label37.Text = ("1.基準該当")
        ElseIf Val(Label29.Text) = 1 And Val(Label46.Text) >= 1 And Val(Label47.Text) >= 1 Then
            Label37.Text = ("1.基準該当")
        ElseIf Val(Label29.Text) = 1 And Val(Label47.Text) >= 1 And Val(Label45.Text) >= 1 Then
            Label37.Text = ("1.基準該当")
        End If
        ' A zero total overrides 予備群 text set from the paired sums. For example, Label45–47 all 0
        ' with Label39 = 1 ends as 3.非該当.
        If Val(Label29.Text) = 1 And Val(Label45.Text) + Val(Label46.Text) + Val(Label47.Text) = 0 Then
            Label37.Text = ("3.非該当")
        End If
        ' The ElseIf below enters only when a flag equals exactly 1. Other nonzero values skip
        ' both branches and leave Label15 as it was.
        If Val(Label42.Text) = 0 And Val(Label43.Text) = 0 And Val(Label44.Text) = 0 Then
            ' For Label29 = 1 a count of 2 or more gives 1.積極的支援, a count of 1 gives 2.動機付け支援, and
            ' 0 gives 3.なし(情報提供).
            If Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 2 Then
                Label15.Text = ("1.積極的支援")
            ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
                Label15.Text = ("2.動機付け支援")
            ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
                Label15.Text = ("3.なし(情報提供)")
            End If
            ' For Label29 = 2 the bar is one higher: 3 or more gives 1.積極的支援, while counts of 1
            ' and 2 both give 2.動機付け支援. A count of 2 therefore grades differently for Label29 = 1
            ' and Label29 = 2.
            If Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 3 Then
                Label15.Text = ("1.積極的支援")
            ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 2 Then
                Label15.Text = ("2.動機付け支援")
            ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
                Label15.Text = ("2.動機付け支援")
            ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
                Label15.Text = ("3.なし(情報提供)")
            End If
        ElseIf Val(Label42.Text) = 1 Or Val(Label43.Text) = 1 Or Val(Label44.Text) = 1 Then
            ' Every branch here sets 3.なし(治療), so any count of 0 or more gives that text when
            ' Label29 is 1 or 2.
            If Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 2 Then
                Label15.Text = ("3.なし(治療)")
            ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
                Label15.Text = ("3.なし(治療)")
            ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
                Label15.Text = ("3.なし(治療)")
            End If
            If Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 3 Then
                Label15.Text = ("3.なし(治療)")
            ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 2 Then
                Label15.Text = ("3.なし(治療)")
            ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
                Label15.Text = ("3.なし(治療)")
            ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
                Label15.Text = ("3.なし(治療)")
            End If
        End If
        ' Label29 = 0 overrides either Label15 branch. A Label29 value other than 0, 1 or 2 gets
        ' no grade from any block above.
        If Val(Label29.Text) = 0 Then
            Label15.Text = ("3.なし")
        End If


        ' Label37 is forced to 3.非該当 for Label29 = 0 or 2, so 基準 and 予備群 results appear only when
        ' Label29 = 1.
        If Val(Label29.Text) = 0 Then
            Label37.Text = ("3.非該当")
        End If
        If Val(Label29.Text) = 2 Then
            Label37.Text = ("3.非該当")
        End If


        ' Prompts come after grading so they replace it. Step2 counts as missing when Text4 and
        ' Text5 are both 0 (one of them is enough), or when any of Text6, Text7, Text1 and Text2
        ' is 0.
        If Val(Text4.Text) = 0 And Val(Text5.Text) = 0 Then
            Label37.Text = ("Step2を入力してください")
        End If
        If Val(Text6.Text) = 0 Or Val(Text7.Text) = 0 Then
            Label37.Text = ("Step2を入力してください")
        End If
        If Val(Text1.Text) = 0 Or Val(Text2.Text) = 0 Then
            Label37.Text = ("Step2を入力してください")
        End If


        ' The same conditions repeat for Label15, so both labels show the prompt together.
        If Val(Text4.Text) = 0 And Val(Text5.Text) = 0 Then
            Label15.Text = ("Step2を入力してください")
        End If
        If Val(Text6.Text) = 0 Or Val(Text7.Text) = 0 Then
            Label15.Text = ("Step2を入力してください")
        End If
        If Val(Text1.Text) = 0 Or Val(Text2.Text) = 0 Then
            Label15.Text = ("Step2を入力してください")
        End If


        ' A zero in any of these four boxes replaces a Step2 prompt with the Step1 prompt.
        If Val(Text9.Text) = 0 Or Val(Text10.Text) = 0 Or Val(Text3.Text) = 0 Or Val(Text12.Text) = 0 Then
            Label15.Text = ("Step1を入力してください")
            Label37.Text = ("Step1を入力してください")
        End If

        ' This check comes last, so a missing Option5/Option6 choice shows this prompt even when
        ' Step1 and Step2 are also missing.
        If Option5.Checked = False And Option6.Checked = False Then
            Label15.Text = ("性別を入力してください")
            Label37.Text = ("性別を入力してください")
        End If

        ' Coloring runs on every click, whatever the prompts. Each box returns to black below its
        ' threshold, so a corrected value loses its highlight.
        If Val(Text1.Text) >= 130 Then
            Text1.ForeColor = Color.Red
        Else : Text1.ForeColor = Color.Black
        End If
        If Val(Text2.Text) >= 85 Then
            Text2.ForeColor = Color.Red
        Else : Text2.ForeColor = Color.Black
        End If
        If Val(Text6.Text) >= 150 Then
            Text6.ForeColor = Color.Red
        Else : Text6.ForeColor = Color.Black
        End If
        ' Text7 is the only box flagged for a low value, turning blue below 40.
        If Val(Text7.Text) < 40 Then
            Text7.ForeColor = Color.Blue
        Else : Text7.ForeColor = Color.Black
        End If
        ' The magenta test must come first, or the red test would also catch 110 and above. For
        ' example, 105 shows red.
        If Val(Text4.Text) >= 110 Then
            Text4.ForeColor = Color.Magenta
        ElseIf Val(Text4.Text) >= 100 Then
            Text4.ForeColor = Color.Red
        Else : Text4.ForeColor = Color.Black
        End If
        ' With decimal bounds, 5.8 shows red and 6 shows magenta. Val always reads "." as the
        ' decimal point.
        If Val(Text5.Text) >= 6 Then
            Text5.ForeColor = Color.Magenta
        ElseIf Val(Text5.Text) >= 5.6 Then
            Text5.ForeColor = Color.Red
        Else : Text5.ForeColor = Color.Black
        End If
        If Val(Text3.Text) >= 25 Then
            Text3.ForeColor = Color.Red
        Else : Text3.ForeColor = Color.Black
        End If
        ' The Text12 threshold follows the checked option: 87 is red under Option5 but black under
        ' Option6. With neither option checked, both Ifs fail and the color stays as it was.
        If Option5.Checked = True And Val(Text12.Text) >= 85 Then
            Text12.ForeColor = Color.Red
        ElseIf Option5.Checked = True And Val(Text12.Text) < 85 Then
            Text12.ForeColor = Color.Black
        End If
        If Option6.Checked = True And Val(Text12.Text) >= 90 Then
            Text12.ForeColor = Color.Red
        ElseIf Option6.Checked = True And Val(Text12.Text) < 90 Then
            Text12.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Repeats Command1 step for step, except in the branch where Label42–44 are all 0, where it
    ''' never assigns 1.積極的支援. Its Label37 text is therefore the same as Command1's for the same
    ''' inputs.
    ''' </summary>
    Private Sub Command2_Click(ByVal sender As System.Object,
            ByVal e As System.EventArgs) Handles Command2.Click

        If Val(Label29.Text) = 1 And Val(Label45.Text) >= 1 And Val(Label46.Text) = 0 And Val(Label47.Text) = 0 Then
            Label37.Text = ("2.予備群該当")
        End If
        If Val(Label29.Text) = 1 And Val(Label38.Text) + Val(Label42.Text) = 0 And Val(Label39.Text) + Val(Label43.Text) >= 1 And Val(Label40.Text) + Val(Label44.Text) = 0 Then
            Label37.Text = ("2.予備群該当")
        End If
        If Val(Label29.Text) = 1 And Val(Label38.Text) + Val(Label42.Text) = 0 And Val(Label39.Text) + Val(Label43.Text) = 0 And Val(Label40.Text) + Val(Label44.Text) >= 1 Then
            Label37.Text = ("2.予備群該当")
        End If
        If Val(Label29.Text) = 1 And Val(Label45.Text) >= 1 And Val(Label46.Text) >= 1 Then
            Label37.Text = ("1.基準該当")
        ElseIf Val(Label29.Text) = 1 And Val(Label46.Text) >= 1 And Val(Label47.Text) >= 1 Then
            Label37.Text = ("1.基準該当")
        ElseIf Val(Label29.Text) = 1 And Val(Label47.Text) >= 1 And Val(Label45.Text) >= 1 Then
            Label37.Text = ("1.基準該当")
        End If
        If Val(Label29.Text) = 1 And Val(Label45.Text) + Val(Label46.Text) + Val(Label47.Text) = 0 Then
            Label37.Text = ("3.非該当")
        End If
        If Val(Label42.Text) = 0 And Val(Label43.Text) = 0 And Val(Label44.Text) = 0 Then
            ' Here Label29 = 1 gives 2.動機付け支援 for any count of 1 or more and 3.なし(情報提供) for 0.
            If Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 2 Then
                Label15.Text = ("2.動機付け支援")
            ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
                Label15.Text = ("2.動機付け支援")
            ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
                Label15.Text = ("3.なし(情報提供)")
            End If
            ' Likewise for Label29 = 2, every count of 1 or more gives 2.動機付け支援.
            If Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 3 Then
                Label15.Text = ("2.動機付け支援")
            ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 2 Then
                Label15.Text = ("2.動機付け支援")
            ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
                Label15.Text = ("2.動機付け支援")
            ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
                Label15.Text = ("3.なし(情報提供)")
            End If
        ElseIf Val(Label42.Text) = 1 Or Val(Label43.Text) = 1 Or Val(Label44.Text) = 1 Then
            ' As in Command1, every treatment branch gives 3.なし(治療).
            If Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 2 Then
                Label15.Text = ("3.なし(治療)")
            ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
                Label15.Text = ("3.なし(治療)")
            ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
                Label15.Text = ("3.なし(治療)")
            End If
            If Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 3 Then
                Label15.Text = ("3.なし(治療)")
            ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 2 Then
                Label15.Text = ("3.なし(治療)")
            ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
                Label15.Text = ("3.なし(治療)")
            ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
                Label15.Text = ("3.なし(治療)")
            End If
        End If
        ' The Label29 overrides and the prompt priority below match Command1, so the sex prompt
        ' still ends up winning.
        If Val(Label29.Text) = 0 Then
            Label15.Text = ("3.なし")
        End If


        If Val(Label29.Text) = 0 Then
            Label37.Text = ("3.非該当")
        End If
        If Val(Label29.Text) = 2 Then
            Label37.Text = ("3.非該当")
        End If


        If Val(Text4.Text) = 0 And Val(Text5.Text) = 0 Then
            Label37.Text = ("Step2を入力してください")
        End If
        If Val(Text6.Text) = 0 Or Val(Text7.Text) = 0 Then
            Label37.Text = ("Step2を入力してください")
        End If
        If Val(Text1.Text) = 0 Or Val(Text2.Text) = 0 Then
            Label37.Text = ("Step2を入力してください")
        End If


        If Val(Text4.Text) = 0 And Val(Text5.Text) = 0 Then
            Label15.Text = ("Step2を入力してください")
        End If
        If Val(Text6.Text) = 0 Or Val(Text7.Text) = 0 Then
            Label15.Text = ("Step2を入力してください")
        End If
        If Val(Text1.Text) = 0 Or Val(Text2.Text) = 0 Then
            Label15.Text = ("Step2を入力してください")
        End If


        If Val(Text9.Text) = 0 Or Val(Text10.Text) = 0 Or Val(Text3.Text) = 0 Or Val(Text12.Text) = 0 Then
            Label15.Text = ("Step1を入力してください")
            Label37.Text = ("Step1を入力してください")
        End If

        If Option5.Checked = False And Option6.Checked = False Then
            Label15.Text = ("性別を入力してください")
            Label37.Text = ("性別を入力してください")
        End If

        ' The thresholds match Command1. For example, Text4 = 100 turns red and 110 turns magenta.
        If Val(Text1.Text) >= 130 Then
            Text1.ForeColor = Color.Red
        Else : Text1.ForeColor = Color.Black
        End If
        If Val(Text2.Text) >= 85 Then
            Text2.ForeColor = Color.Red
        Else : Text2.ForeColor = Color.Black
        End If
        If Val(Text6.Text) >= 150 Then
            Text6.ForeColor = Color.Red
        Else : Text6.ForeColor = Color.Black
        End If
        If Val(Text7.Text) < 40 Then
            Text7.ForeColor = Color.Blue
        Else : Text7.ForeColor = Color.Black
        End If
        If Val(Text4.Text) >= 110 Then
            Text4.ForeColor = Color.Magenta
        ElseIf Val(Text4.Text) >= 100 Then
            Text4.ForeColor = Color.Red
        Else : Text4.ForeColor = Color.Black
        End If
        If Val(Text5.Text) >= 6 Then
            Text5.ForeColor = Color.Magenta
        ElseIf Val(Text5.Text) >= 5.6 Then
            Text5.ForeColor = Color.Red
        Else : Text5.ForeColor = Color.Black
        End If
        If Val(Text3.Text) >= 25 Then
            Text3.ForeColor = Color.Red
        Else : Text3.ForeColor = Color.Black
        End If
        ' With Option5 checked, Text12 = 85 turns red. With Option6 checked, 89 stays black and 90
        ' turns red.
        If Option5.Checked = True And Val(Text12.Text) >= 85 Then
            Text12.ForeColor = Color.Red
        ElseIf Option5.Checked = True And Val(Text12.Text) < 85 Then
            Text12.ForeColor = Color.Black
        End If
        If Option6.Checked = True And Val(Text12.Text) >= 90 Then
            Text12.ForeColor = Color.Red
        ElseIf Option6.Checked = True And Val(Text12.Text) < 90 Then
            Text12.ForeColor = Color.Black
        End If
    End Sub

End Class
