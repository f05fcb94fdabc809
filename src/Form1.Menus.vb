' Handles the main form's keyboard, text-change and menu events. Loading the form runs the New
' menu handler, so startup and New both reset the form to an empty record. Enter in Text15 or
' Textbox1 moves focus to the next field. Edits to Label4, Label7 or Label10 recompute Label13
' while Option2 is checked. Two menu items open Form6 or Form7 as separate windows.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Enter (code 13) is cleared and focus jumps to Text13. Any other key is written back
    ''' unchanged, so normal typing is unaffected.
    ''' </summary>
    Private Sub Text15_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text15.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Text13.Focus()
        End If

        ' A code of 0 is marked Handled, so the text box never receives the Enter keystroke.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Same pattern as Text15, except Enter moves focus to Text9.
    ''' </summary>
    Private Sub Textbox1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Textbox1.KeyPress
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

    Private Sub MainMenu1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MainMenu1.ItemClicked

    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '新規作成の状態で開く
        _mnuNew_0_Click(sender, e)
    End Sub
    Private Sub _mnuNew_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _mnuNew_0.Click
        'フォームを初期状態に戻す
        'コントロールアレイの値を一括して変更する
        Label30.Text = "なし"
        Label31.Text = "なし"
        Label32.Text = "なし"
        Label28.Text = "なし"
        Label34.Text = "男性"
        Option5.Checked = True
        NewData()
        TargetRec = 1 'ターゲットのレコード番号を入れておく変数に新規作成1を入れる → 新規作成フラグ
        MaxRec = 0 'レコードの総数は0
        ' Str puts a leading space before positive numbers, and Trim removes it, so the label
        ' reads "New/1".
        lblRec.Text = "New/" + Trim(Str(TargetRec))
        PathName = "" 'データファイルは指定されていない
        Text14.Text = PathName
    End Sub

    ''' <summary>
    ''' While Option2 is checked, Label13 becomes 1 if the three label values sum to at least 1, and
    ''' 0 if they sum to exactly 0. Example: 0, 2 and 0 sum to 2, giving "1". A negative sum, or
    ''' Option2 unchecked, leaves Label13 untouched. Val treats non-numeric text as 0.
    ''' </summary>
    Private Sub Label10_Textchange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.TextChanged

        If Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) >= 1 And Option2.Checked = True Then
            Label13.Text = 1
        ElseIf Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) = 0 And Option2.Checked = True Then
            Label13.Text = 0

        End If
    End Sub
    ''' <summary>
    ''' Identical logic to Label10's handler, so a change in any of the three labels refreshes
    ''' Label13.
    ''' </summary>
    Private Sub Label4_textchange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.TextChanged

        If Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) >= 1 And Option2.Checked = True Then
            Label13.Text = 1
        ElseIf Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) = 0 And Option2.Checked = True Then
            Label13.Text = 0

        End If
    End Sub
    Private Sub Label7_TextChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.TextChanged

        If Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) >= 1 And Option2.Checked = True Then
            Label13.Text = 1
        ElseIf Val(Label4.Text) + Val(Label7.Text) + Val(Label10.Text) = 0 And Option2.Checked = True Then
            Label13.Text = 0

        End If
    End Sub


    Private Sub Text15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text15.TextChanged

        ' The check runs on every text change.
        Call fTextBoxNumberCheck(Text15)

    End Sub

    Private Sub Text13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text13.TextChanged

    End Sub

    Private Sub mnuTool_Click(sender As Object, e As EventArgs) Handles mnuTool.Click

    End Sub

    Private Sub Frame4_Enter(sender As Object, e As EventArgs) Handles Frame4.Enter

    End Sub

    ''' <summary>
    ''' Each click creates and shows a new modeless Form6, so repeated clicks open several windows
    ''' while Form1 stays usable.
    ''' </summary>
    Private Sub パスワードPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles パスワードPToolStripMenuItem.Click
        Dim frm6 As Form6
        frm6 = New Form6
        frm6.Show()
    End Sub

    Private Sub アラームAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles アラームAToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Same pattern as the password item, but opens a new Form7.
    ''' </summary>
    Private Sub 施設名ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 施設名ToolStripMenuItem.Click

        Dim frm7 As Form7
        frm7 = New Form7
        frm7.Show()

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Textbox1.TextChanged

        Call fTextBoxNumberCheck(Textbox1)
    End Sub

    Private Sub Label55_Click(sender As Object, e As EventArgs) Handles Label55.Click

    End Sub
End Class
