' Grades a health-check record on two scales and shows the results on the form. Command1 and
' Command2 read count and flag values from labels, the smoking-history flag in Label29 and the
' measurements typed into the Text boxes. They write a risk level to Label37 and a support level
' to Label15, and then recolour the measurement boxes against fixed cut-offs. Command3 resets
' every input and result, and Command4 calls setData and can show a reminder to run grading first.
' The two grading handlers share no state beyond the form's controls.
Partial Friend Class Form1
  Inherits System.Windows.Forms.Form

#Region "コントロール"

#End Region

#Region "メソッド定義"

#Region "ボタン処理など"

  ''' <summary>
  ''' Later assignments overwrite earlier ones, so the order of the blocks sets their priority:
  ''' grading first, then the Label29 overrides, then Step2, Step1 and sex messages, and the last
  ''' failing check wins. Val returns 0 for blank or non-numeric text, so an empty box counts as
  ''' zero throughout.
  ''' </summary>
  Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
    '●保健指導対象者（リスクレベル）の階層化
    'Label29=0は喫煙歴なし、Label29=1は喫煙歴あり、Label29=2は喫煙歴不明を意味する

    '2.予備群該当
    If Val(Label29.Text) = 1 And Val(Label45.Text) >= 1 And Val(Label46.Text) = 0 And Val(Label47.Text) = 0 Then Label37.Text = "2.予備群該当"
    ' Each pair such as Label38 plus Label42 counts as set when either label is nonzero; this line
    ' sets 2.予備群該当 only when the middle pair alone is set.
    If Val(Label29.Text) = 1 And Val(Label38.Text) + Val(Label42.Text) = 0 And Val(Label39.Text) + Val(Label43.Text) >= 1 And Val(Label40.Text) + Val(Label44.Text) = 0 Then Label37.Text = "2.予備群該当"
    If Val(Label29.Text) = 1 And Val(Label38.Text) + Val(Label42.Text) = 0 And Val(Label39.Text) + Val(Label43.Text) = 0 And Val(Label40.Text) + Val(Label44.Text) >= 1 Then Label37.Text = "2.予備群該当"

    '1.基準該当
    'ア）喫煙歴あり　＋　①かつ②　（高度）
    'イ）喫煙歴あり　＋　②かつ③　（高度）
    'ウ）喫煙歴あり　＋　③かつ①　（高度）
    If Val(Label29.Text) = 1 And Val(Label45.Text) >= 1 And Val(Label46.Text) >= 1 Then
      Label37.Text = "1.基準該当"
    ElseIf Val(Label29.Text) = 1 And Val(Label46.Text) >= 1 And Val(Label47.Text) >= 1 Then
      Label37.Text = "1.基準該当"
    ElseIf Val(Label29.Text) = 1 And Val(Label47.Text) >= 1 And Val(Label45.Text) >= 1 Then
      Label37.Text = "1.基準該当"
    End If

    '3.非該当
    If Val(Label29.Text) = 1 And Val(Label45.Text) + Val(Label46.Text) + Val(Label47.Text) = 0 Then Label37.Text = "3.非該当"

    '既往歴のチェック　該当かどうかだけで保険指導の有無の判定を行う

    If Val(Label42.Text) = 0 And Val(Label43.Text) = 0 And Val(Label44.Text) = 0 Then

      ''１．積極的支援
      If Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 2 Then
        ' Reached only when Label42, Label43 and Label44 are all 0; for Label29=1 the sum
        ' Label10+Label13+Label4+Label7 decides, for example 1+0+1+0=2 gives active support, 1
        ' gives motivational and 0 gives information only.
        Label15.Text = "1.積極的支援"
      ''２．動機付け支援
      ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
        Label15.Text = "2.動機付け支援"
      ''３．なしまたは情報の提供
      ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
        Label15.Text = "3.なし(情報提供)"
      End If

      ' For Label29=2 every threshold moves up by one: a sum of 3 or more is active, 1 or 2 is
      ' motivational, and 0 is information only. So a sum of 2 gives 2.動機付け支援 here but 1.積極的支援 for
      ' Label29=1.
      If Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 3 Then
        Label15.Text = "1.積極的支援"
      ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 2 Then
        Label15.Text = "2.動機付け支援"
      ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
        Label15.Text = "2.動機付け支援"
      ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
        Label15.Text = "3.なし(情報提供)"
      End If

    ElseIf Val(Label42.Text) = 1 Or Val(Label43.Text) = 1 Or Val(Label44.Text) = 1 Then
      ''既往歴がある場合は治療中と判定する

      If Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 2 Then
        ' Reached when any of Label42, Label43 or Label44 equals exactly 1, and every sum for
        ' Label29 of 1 or 2 ends at 3.なし(治療). If those labels hold other nonzero values and none
        ' equals 1, neither branch runs and Label15 keeps its previous text.
        Label15.Text = "3.なし(治療)"
      ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
        Label15.Text = "3.なし(治療)"
      ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
        Label15.Text = "3.なし(治療)"
      End If

      If Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 3 Then
        Label15.Text = "3.なし(治療)"
      ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 2 Then
        Label15.Text = "3.なし(治療)"
      ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
        Label15.Text = "3.なし(治療)"
      ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
        Label15.Text = "3.なし(治療)"
      End If
    End If

    ''喫煙歴の有無
    If Val(Label29.Text) = 0 Then Label15.Text = "3.なし"

    '喫煙歴なし、不明の場合
    If Val(Label29.Text) = 0 Then Label37.Text = "3.非該当"
    ' These overrides follow the grading, so Label29 of 0 or 2 always beats it for Label37; they
    ' precede the input checks, so a missing-input message still replaces them.
    If Val(Label29.Text) = 2 Then Label37.Text = "3.非該当"

    ''Step2が入力できていない場合
    If Val(Text4.Text) = 0 And Val(Text5.Text) = 0 Then Label37.Text = "Step2を入力してください"
    ' The glucose pair counts as missing only when both Text4 and Text5 are zero, so either one is
    ' enough, while lipids and blood pressure each need both values.
    If Val(Text6.Text) = 0 Or Val(Text7.Text) = 0 Then Label37.Text = "Step2を入力してください"
    If Val(Text1.Text) = 0 Or Val(Text2.Text) = 0 Then Label37.Text = "Step2を入力してください"

    ' The same three checks repeated for Label15, so both result labels carry the same Step2
    ' message.
    If Val(Text4.Text) = 0 And Val(Text5.Text) = 0 Then Label15.Text = "Step2を入力してください"
    If Val(Text6.Text) = 0 Or Val(Text7.Text) = 0 Then Label15.Text = "Step2を入力してください"
    If Val(Text1.Text) = 0 Or Val(Text2.Text) = 0 Then Label15.Text = "Step2を入力してください"

    'Step1が入力できていない場合
    If Val(Text9.Text) = 0 Or Val(Text10.Text) = 0 Or Val(Text3.Text) = 0 Or Val(Text12.Text) = 0 Then Label15.Text = "Step1を入力してください" : Label37.Text = "Step1を入力してください"

    ' Last of the checks, so a missing sex choice replaces any Step1 or Step2 message in both
    ' labels.
    If Option5.Checked = False And Option6.Checked = False Then Label15.Text = "性別を入力してください" : Label37.Text = "性別を入力してください"
    ''(Text1.Text) 収縮期血圧　Text1       (Text2.Text) 拡張期血圧　Text2
    If Val(Text1.Text) >= 130 Then Text1.ForeColor = Color.Red Else Text1.ForeColor = Color.Black
    If Val(Text2.Text) >= 85 Then Text2.ForeColor = Color.Red Else Text2.ForeColor = Color.Black
    '(Text6.Text) 中性脂肪　Text6   (Text7.Text) 善玉コレステロール　Text7
    '(Text4.Text) 空腹時血糖Text4  (Text5).Text　HbA1c
    If Val(Text6.Text) >= 150 Then Text6.ForeColor = Color.Red Else Text6.ForeColor = Color.Black
    ' The colouring runs whatever the validation result; Text7 is flagged blue when low, so an
    ' empty Text7 (Val gives 0) also turns blue.
    If Val(Text7.Text) < 40 Then Text7.ForeColor = Color.Blue Else Text7.ForeColor = Color.Black

    ' The higher tier is tested first, so the ElseIf only sees values under 110; for example 105
    ' turns red, 110 magenta and 99 black.
    If Val(Text4.Text) >= 110 Then
      Text4.ForeColor = Color.Magenta
    ElseIf Val(Text4.Text) >= 100 Then
      Text4.ForeColor = Color.Red
    Else
      Text4.ForeColor = Color.Black
    End If

    ' Same two-tier scheme as Text4: 5.8 turns red, 6.0 magenta and 5.5 black; Val always reads a
    ' period as the decimal point.
    If Val(Text5.Text) >= 6.0 Then
      Text5.ForeColor = Color.Magenta
    ElseIf Val(Text5.Text) >= 5.6 Then
      Text5.ForeColor = Color.Red
    Else
      Text5.ForeColor = Color.Black
    End If

    ' A single tier: 25 or more turns red, otherwise black.
    If Val(Text3.Text) >= 25 Then Text3.ForeColor = Color.Red Else Text3.ForeColor = Color.Black

    ' The Text12 cut-off depends on the selected option, 85 under Option5 and 90 under Option6.
    ' For example 87 is red under Option5 and black under Option6. With neither option checked,
    ' the colour is left unchanged.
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
  ''' Identical to Command1_Click except in the no-history branch, where the top support result is
  ''' 2.動機付け支援, so this handler never writes 1.積極的支援. Every other check and colour rule is
  ''' duplicated and must be kept in step with Command1_Click.
  ''' </summary>
  Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
    '●保健指導対象者（リスクレベル）の階層化
    'Label29=0は喫煙歴なし、Label29=1は喫煙歴あり、Label29=2は喫煙歴不明を意味する

    '2.予備群該当
    If Val(Label29.Text) = 1 And Val(Label45.Text) >= 1 And Val(Label46.Text) = 0 And Val(Label47.Text) = 0 Then Label37.Text = "2.予備群該当"
    If Val(Label29.Text) = 1 And Val(Label38.Text) + Val(Label42.Text) = 0 And Val(Label39.Text) + Val(Label43.Text) >= 1 And Val(Label40.Text) + Val(Label44.Text) = 0 Then Label37.Text = "2.予備群該当"
    If Val(Label29.Text) = 1 And Val(Label38.Text) + Val(Label42.Text) = 0 And Val(Label39.Text) + Val(Label43.Text) = 0 And Val(Label40.Text) + Val(Label44.Text) >= 1 Then Label37.Text = "2.予備群該当"

    '1.基準該当
    'ア）喫煙歴あり　＋　①かつ②　（高度）
    'イ）喫煙歴あり　＋　②かつ③　（高度）
    'ウ）喫煙歴あり　＋　③かつ①　（高度）
    If Val(Label29.Text) = 1 And Val(Label45.Text) >= 1 And Val(Label46.Text) >= 1 Then
      Label37.Text = "1.基準該当"
    ElseIf Val(Label29.Text) = 1 And Val(Label46.Text) >= 1 And Val(Label47.Text) >= 1 Then
      Label37.Text = "1.基準該当"
    ElseIf Val(Label29.Text) = 1 And Val(Label47.Text) >= 1 And Val(Label45.Text) >= 1 Then
      Label37.Text = "1.基準該当"
    End If

    '3.非該当
    If Val(Label29.Text) = 1 And Val(Label45.Text) + Val(Label46.Text) + Val(Label47.Text) = 0 Then Label37.Text = "3.非該当"

    '既往歴のチェック　該当かどうかだけで保険指導の有無の判定を行う

    If Val(Label42.Text) = 0 And Val(Label43.Text) = 0 And Val(Label44.Text) = 0 Then

      If Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 2 Then
        ' A sum of 2 or more for a smoker gives motivational support here, where Command1_Click
        ' gives active support.
        Label15.Text = "2.動機付け支援"
      ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
        Label15.Text = "2.動機付け支援"
      ''情報の提供
      ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
        Label15.Text = "3.なし(情報提供)"
      End If

      ' For Label29=2 any sum from 1 up gives 2.動機付け支援, and only 0 gives information.
      If Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 3 Then
        Label15.Text = "2.動機付け支援"
      ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 2 Then
        Label15.Text = "2.動機付け支援"
      ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
        Label15.Text = "2.動機付け支援"
      ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
        Label15.Text = "3.なし(情報提供)"
      End If

    ElseIf Val(Label42.Text) = 1 Or Val(Label43.Text) = 1 Or Val(Label44.Text) = 1 Then
      ''既往歴がある場合は治療中と判定する

      If Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 2 Then
        Label15.Text = "3.なし(治療)"
      ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
        Label15.Text = "3.なし(治療)"
      ElseIf Val(Label29.Text) = 1 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
        Label15.Text = "3.なし(治療)"
      End If

      If Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) >= 3 Then
        Label15.Text = "3.なし(治療)"
      ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 2 Then
        Label15.Text = "3.なし(治療)"
      ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 1 Then
        Label15.Text = "3.なし(治療)"
      ElseIf Val(Label29.Text) = 2 And Val(Label10.Text) + Val(Label13.Text) + Val(Label4.Text) + Val(Label7.Text) = 0 Then
        Label15.Text = "3.なし(治療)"
      End If
    End If

    ''喫煙歴の有無
    If Val(Label29.Text) = 0 Then Label15.Text = "3.なし"

    '喫煙歴なし、不明の場合
    If Val(Label29.Text) = 0 Then Label37.Text = "3.非該当"
    If Val(Label29.Text) = 2 Then Label37.Text = "3.非該当"

    ''Step2が入力できていない場合
    If Val(Text4.Text) = 0 And Val(Text5.Text) = 0 Then Label37.Text = "Step2を入力してください"
    If Val(Text6.Text) = 0 Or Val(Text7.Text) = 0 Then Label37.Text = "Step2を入力してください"
    If Val(Text1.Text) = 0 Or Val(Text2.Text) = 0 Then Label37.Text = "Step2を入力してください"

    If Val(Text4.Text) = 0 And Val(Text5.Text) = 0 Then Label15.Text = "Step2を入力してください"
    If Val(Text6.Text) = 0 Or Val(Text7.Text) = 0 Then Label15.Text = "Step2を入力してください"
    If Val(Text1.Text) = 0 Or Val(Text2.Text) = 0 Then Label15.Text = "Step2を入力してください"

    'Step1が入力できていない場合
    If Val(Text9.Text) = 0 Or Val(Text10.Text) = 0 Or Val(Text3.Text) = 0 Or Val(Text12.Text) = 0 Then Label15.Text = "Step1を入力してください" : Label37.Text = "Step1を入力してください"

    If Option5.Checked = False And Option6.Checked = False Then Label15.Text = "性別を入力してください" : Label37.Text = "性別を入力してください"
    ''(Text1.Text) 収縮期血圧　Text1       (Text2.Text) 拡張期血圧　Text2
    If Val(Text1.Text) >= 130 Then Text1.ForeColor = Color.Red Else Text1.ForeColor = Color.Black
    If Val(Text2.Text) >= 85 Then Text2.ForeColor = Color.Red Else Text2.ForeColor = Color.Black
    '(Text6.Text) 中性脂肪　Text6   (Text7.Text) 善玉コレステロール　Text7
    '(Text4.Text) 空腹時血糖Text4  (Text5).Text　HbA1c
    If Val(Text6.Text) >= 150 Then Text6.ForeColor = Color.Red Else Text6.ForeColor = Color.Black
    If Val(Text7.Text) < 40 Then Text7.ForeColor = Color.Blue Else Text7.ForeColor = Color.Black

    If Val(Text4.Text) >= 110 Then
      Text4.ForeColor = Color.Magenta
    ElseIf Val(Text4.Text) >= 100 Then
      Text4.ForeColor = Color.Red
    Else
      Text4.ForeColor = Color.Black
    End If

    If Val(Text5.Text) >= 6.0 Then
      Text5.ForeColor = Color.Magenta
    ElseIf Val(Text5.Text) >= 5.6 Then
      Text5.ForeColor = Color.Red
    Else
      Text5.ForeColor = Color.Black
    End If

    If Val(Text3.Text) >= 25 Then Text3.ForeColor = Color.Red Else Text3.ForeColor = Color.Black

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
  ''' Clears every measurement box and all three result labels, along with Label30, Label52,
  ''' Textbox1, Text13 and Combo1.
  ''' </summary>
  Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
    '全件消去
    Text1.Text = ""
    Text2.Text = ""
    Text3.Text = ""
    Textbox1.Text = ""
    Text4.Text = ""
    Text5.Text = ""
    Text6.Text = ""
    Text7.Text = ""
    Text9.Text = ""
    Text10.Text = ""
    Text12.Text = ""
    Text13.Text = ""
    Label30.Text = ""
    Label37.Text = ""
    Label15.Text = ""
    ' Resets each option group to a default choice; because Option5 ends up checked, the sex check
    ' in the grading handlers does not fire after a clear until the choice is changed.
    Option1.Checked = True
    Option5.Checked = True
    Option9.Checked = True
    Option7.Checked = True
    Option3.Checked = True
    Combo1.Text = ""
    Label52.Text = ""
  End Sub

  Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
    ' setData runs first, so the reminder below appears after it and cannot stop it.
    setData()
    ' The reminder is shown only while this menu item is in its checked state.
    If アラームAToolStripMenuItem.Checked = True Then
      MsgBox("Add/Renewの前に判定ボタンを押しましたか？")
    End If
  End Sub

#End Region

#End Region

End Class
