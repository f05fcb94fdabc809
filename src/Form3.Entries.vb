' Gives live feedback while a record's numbers are typed in. On each edit, the TextChanged
' handlers recompute a derived ratio, set 0/1/2 flag labels against fixed limits and recolour the
' edited field. The flags cascade: writing Label4, Label7 or Label10 raises those labels' own
' TextChanged handlers, which fold them into Label13 while Option2 is checked. Enter handlers
' select a field's whole text, and KeyPress handlers turn Return into a jump to the next field in
' a fixed order. The New menu item, also run on Load, resets the record counters and path, and
' another menu item opens a Form5 prefilled from this form.
Option Strict Off
Option Explicit On
Partial Friend Class Form3
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path of the current file. New empties it and copies it into Text14, so the two show the same
    ''' value.
    ''' </summary>
    Dim PathName As String
	''' <summary>
	''' Number of the record being shown. New sets it to 1, and lblRec then reads "New/1".
	''' </summary>
	Dim TargetRec As Short
	''' <summary>
	''' Count of stored records. New resets it to 0, so a fresh form has TargetRec 1 and MaxRec 0.
	''' </summary>
	Dim MaxRec As Short
	''' <summary>
	''' Visual Basic array bounds are inclusive, so this holds 23 rows by 5 columns (indexes 0 to 22
	''' and 0 to 4).
	''' </summary>
	Dim DataTable(22, 4) As String '試用版は 3 件まで。> と >> はレコード 4 で止まる
	''' <summary>
	''' Uses the FileDialog.Filter form: display text, a pipe, then the pattern, so only .csv files
	''' are listed.
	''' </summary>
	Const FileFilter As String = "csvファイル(*.csv)|*.csv"

    Public WithEvents Text13 As System.Windows.Forms.TextBox
    Public WithEvents Text14 As System.Windows.Forms.TextBox
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Text8 As System.Windows.Forms.TextBox
    Public WithEvents Text11 As System.Windows.Forms.TextBox
    Public WithEvents Text4 As System.Windows.Forms.TextBox
    Public WithEvents Text5 As System.Windows.Forms.TextBox
    Public WithEvents Text7 As System.Windows.Forms.TextBox
    Public WithEvents Text6 As System.Windows.Forms.TextBox
    Public WithEvents Text10 As System.Windows.Forms.TextBox
    Public WithEvents Text9 As System.Windows.Forms.TextBox
    Public WithEvents Text12 As System.Windows.Forms.TextBox
    Public WithEvents Option5 As System.Windows.Forms.RadioButton
    Public WithEvents Option6 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Receives the ratio computed from Text10 and Text9, formatted to one decimal place.
    ''' </summary>
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Set to 0, 1 or 2 by the Text9, Text10 and Text12 handlers.
    ''' </summary>
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label13 is a 0/1 summary of Label4, Label7 and Label10, written only while Option2 is
    ''' checked.
    ''' </summary>
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents lblRec As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label

    Private Sub Text10_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text10.TextChanged
        ' Text3 is recomputed first so the flag checks below read the new value. Example: Text10
        ' 70 and Text9 170 give 70 / 28900 * 10000 = 24.22, shown as "24.2". The > 0 test skips
        ' the division when Text9 is empty, zero or negative, and Text3 then keeps its old value.
        If Val(Text9.Text) > 0 Then
            Text3.Text = Format(Val(Text10.Text) / (Val(Text9.Text) * Val(Text9.Text)) * 10000.0#, "0.0")
        End If
        ' Option5 uses a limit of 85 on Text12 and Option6 uses 90. At or above the limit gives 1;
        ' otherwise Text3 >= 25 gives 2, and anything lower gives 0. Example with Option5: Text12
        ' 80 and Text3 26.0 give 2. Val reads empty text as 0, so an empty Text12 falls through to
        ' the Text3 test.
        If Option5.Checked And Val(Text12.Text) >= 85 Then
            ' Option Strict Off lets the integer convert to the label text "1".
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
        ' With neither option checked, both blocks above leave Label29 untouched, so this forces
        ' 0.
        If Option5.Checked = False And Option6.Checked = False Then
            Label29.Text = 0
        End If
        ' Runs after the derived values are updated, so those values are computed from the text
        ' exactly as typed.
        fTextBoxNumberCheck(Text10)

    End Sub

    Private Sub Text12_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text12.TextChanged
        ' Uses the same Label29 rules as Text10_TextChanged, but Text3 is not recomputed here. It
        ' uses whatever ratio the Text9 or Text10 handler last wrote.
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
        ' Red marks Text12 at or above the checked option's limit. With neither option checked,
        ' the colour stays as it was.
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

    Private Sub Text4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged
        ' Label7 is 0 only when Text4 is under 100 and Text5 is under 5.6; either value reaching
        ' its limit gives 1. Example: Text4 105 and Text5 5.0 give Label7 1, but Label38 and
        ' Label45 stay 0 because their limits are 110 and 6.0. Writing Label7 also raises
        ' Label7_TextChange, which refreshes Label13.
        If Val(Text4.Text) < 100.0# And Val(Text5.Text) < 5.6# Then
            Label7.Text = 0
        Else
            Label7.Text = 1
        End If
        If Val(Text4.Text) < 110.0# And Val(Text5.Text) < 6.0# Then
            Label38.Text = 0
            Label45.Text = 0
        Else
            Label38.Text = 1
            Label45.Text = 1
        End If
        ' Three colour bands: Magenta from 110, Red from 100, Black below. Testing the higher
        ' limit first keeps 110 out of the Red band.
        If Val(Text4.Text) >= 110 Then
            Text4.ForeColor = System.Drawing.Color.Magenta
        ElseIf Val(Text4.Text) >= 100 Then
            Text4.ForeColor = System.Drawing.Color.Red
        Else
            Text4.ForeColor = System.Drawing.Color.Black
        End If
        fTextBoxNumberCheck(Text4)
    End Sub

    Private Sub Text5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.TextChanged
        ' Repeats the Text4 handler's flag rules, so the flags stay correct whichever of the two
        ' fields is edited last.
        If Val(Text4.Text) < 100.0# And Val(Text5.Text) < 5.6# Then
            Label7.Text = 0
        Else
            Label7.Text = 1
        End If
        If Val(Text4.Text) < 110.0# And Val(Text5.Text) < 6.0# Then
            Label38.Text = 0
            Label45.Text = 0
        Else
            Label38.Text = 1
            Label45.Text = 1
        End If
        ' Text5's colour bands are 6.0 and 5.6, the same limits the flags above use.
        If Val(Text5.Text) >= 6.0# Then
            Text5.ForeColor = System.Drawing.Color.Magenta
        ElseIf Val(Text5.Text) >= 5.6# Then
            Text5.ForeColor = System.Drawing.Color.Red
        Else
            Text5.ForeColor = System.Drawing.Color.Black
        End If
        fTextBoxNumberCheck(Text5)
    End Sub

    Private Sub Text6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.TextChanged
        ' Label10 is 0 when Text6 is under 150 and Text7 is either at least 40 or exactly 0. Val
        ' gives 0 for empty text, so an empty Text7 counts as clear. Example: Text6 140 gives 1
        ' with Text7 35 and 0 with Text7 45; Text6 150 gives 1 whatever Text7 holds.
        If Val(Text6.Text) < 150 And Val(Text7.Text) >= 40 Then
            Label10.Text = 0
        ElseIf Val(Text6.Text) < 150 And Val(Text7.Text) = 0 Then
            Label10.Text = 0
        Else
            Label10.Text = 1
        End If
        ' Label39 and Label46 follow the same rule as Label10.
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
        If Val(Text6.Text) >= 150 Then
            Text6.ForeColor = System.Drawing.Color.Red
        Else
            Text6.ForeColor = System.Drawing.Color.Black
        End If
        fTextBoxNumberCheck(Text6)
    End Sub

    Private Sub Text7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text7.TextChanged
        ' Same rules as Text6_TextChanged, repeated so that editing either field refreshes the
        ' flags.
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
        ' Blue marks a value under 40. That includes an empty field, since Val returns 0 for it.
        If Val(Text7.Text) < 40 Then
            Text7.ForeColor = System.Drawing.Color.Blue
        Else
            Text7.ForeColor = System.Drawing.Color.Black
        End If
        fTextBoxNumberCheck(Text7)
    End Sub

    Private Sub Text9_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text9.TextChanged
        ' Mirrors Text10_TextChanged. Text9 is squared in the divisor, so the guard prevents
        ' dividing by zero while the field is empty or 0.
        If Val(Text9.Text) > 0 Then
            Text3.Text = Format(Val(Text10.Text) / (Val(Text9.Text) * Val(Text9.Text)) * 10000.0#, "0.0")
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

    Private Sub Text1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Enter
        With Text1
            ' Selecting from 0 for the full length lets typing replace the old value. Each Enter
            ' handler below does the same for its own field.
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

    Private Sub Text9_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text9.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Return (13) moves focus to Text10. The key is changed to Chr(0) and marked Handled so
        ' the TextBox does not process it; other keys pass through unchanged.
        If KeyAscii = 13 Then
            KeyAscii = 0
            Text10.Focus()
        End If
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

    ''' <summary>
    ''' Across these handlers, Return moves focus in this order: Text15, Text13, TextBox1, Text9,
    ''' Text10, Text12, Text1, Text2, Text6, Text7, Text4, Text5.
    ''' </summary>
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

    Private Sub Text13_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text13.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            TextBox1.Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Text15_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text15.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Text13.Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox1 hands Return on to Text9, joining the Text15 group of fields to the Text9 group.
    ''' </summary>
    Private Sub Textbox1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Text9.Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Frame2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frame2.Enter

    End Sub

    Private Sub MainMenu1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MainMenu1.ItemClicked

    End Sub

    Private Sub _mnuNew_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _mnuNew_0.Click
        ' Puts the display labels and Option5 back to their starting values before NewData runs.
        Label30.Text = "なし"
        Label31.Text = "なし"
        Label32.Text = "なし"
        Label28.Text = "なし"
        Label34.Text = "男性"
        Option5.Checked = True
        NewData()
        ' A new record starts as record 1 with a record count of 0.
        TargetRec = 1
        MaxRec = 0
        ' Str puts a leading space before positive numbers; Trim removes it, giving "New/1".
        lblRec.Text = "New/" & Trim(Str(TargetRec))
        PathName = ""
        Text14.Text = PathName
    End Sub

    Private Sub mnuShidou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShidou.Click
        ' Each click opens a separate Form5 instance. Show runs before any field is filled, so the
        ' values below are written into a form that is already displayed.
        Dim Form5New As New Form5
        Form5New.Show()
        ' Copies Text15, Text14, Text10, Text12 and Text13 across as text.
        Form5New.Text141.Text = Text15.Text
        Form5New.Text140.Text = Text14.Text
        Form5New.Text1.Text = Text10.Text
        Form5New.Text6.Text = Text12.Text
        Form5New.Text17.Text = Text13.Text
        ' Option5 and Option6 choose between two preset sets for the same eight fields. With
        ' neither option checked, those fields are left as Form5 has them.
        If Option5.Checked Then
            Form5New.Text11.Text = 180 '歩数
            Form5New.Text4.Text = 300
            Form5New.Text5.Text = 600
            Form5New.Text77.Text = 500
            Form5New.Text9.Text = 1000
            Form5New.Text88.Text = 450 'ジュール
            Form5New.Text94.Text = 320
            Form5New.Text100.Text = 300
        ElseIf Option6.Checked Then
            Form5New.Text11.Text = 120 '歩数
            Form5New.Text4.Text = 200
            Form5New.Text5.Text = 400
            Form5New.Text77.Text = 300
            Form5New.Text9.Text = 700
            Form5New.Text88.Text = 300 '低
            Form5New.Text94.Text = 320 '中等度
            Form5New.Text100.Text = 200 'ジュール
        End If
        ' These presets are written for either option. Option Strict Off converts each integer to
        ' text.
        Form5New.Text19.Text = 260
        Form5New.Text21.Text = 130
        Form5New.Text31.Text = 180
        Form5New.Text37.Text = 550 '正常
        Form5New.Text43.Text = 550 '肥満1度(軽度）
        Form5New.Text49.Text = 350 '肥満2度(中等度）
        Form5New.Text55.Text = 200 '肥満3度(高度）
        Form5New.Text61.Text = 50
        Form5New.Text101.Text = 45 '脂質
        Form5New.Text107.Text = 110
        Form5New.Text25.Text = ""
    End Sub

    Private Sub Label10_Textchange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.TextChanged
        ' Label13 becomes 1 if the sum of Label4, Label7 and Label10 is at least 1, and 0 if the
        ' sum is 0. With Option2 unchecked it is left as it was. Example: Label7 1 and the other
        ' two 0 give 1.
        If Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) >= 1 And Option2.Checked Then
            Label13.Text = 1
        ElseIf Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) = 0 And Option2.Checked Then
            Label13.Text = 0
        End If
    End Sub

    Private Sub Label4_TextChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.TextChanged
        ' Same test as Label10_Textchange, so Label13 follows whichever of the three labels
        ' changes.
        If Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) >= 1 And Option2.Checked Then
            Label13.Text = 1
        ElseIf Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) = 0 And Option2.Checked Then
            Label13.Text = 0
        End If
    End Sub

    Private Sub Label7_TextChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.TextChanged
        ' Label7 is written by the Text4 and Text5 handlers, so this handler links those fields to
        ' Label13.
        If Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) >= 1 And Option2.Checked Then
            Label13.Text = 1
        ElseIf Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) = 0 And Option2.Checked Then
            Label13.Text = 0
        End If
    End Sub

    Private Sub Text15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text15.TextChanged
        ' Text15 has no derived values, so only the number check runs here.
        fTextBoxNumberCheck(Text15)
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '新規作成の状態で開く
        _mnuNew_0_Click(sender, e)

    End Sub

    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click

    End Sub
End Class
