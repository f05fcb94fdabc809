''' <summary>
''' Checks the typed text against a fixed constant. On a match it writes today's date as the file's
''' only line, in the working folder, and closes the form. On a mismatch it shows a message and
''' writes nothing.
''' </summary>
Friend Class Form6

    Dim FileName As String = "ads"  '隠しファイル
    Const Password As String = "metabo"  '製品版のキーのあとに Form4 が知らせるパスワード

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim nFile As Short

        If Text1.Text <> Password Then
            MsgBox("パスワードが違います。")
            Exit Sub
        End If

        '登録の印を書く。次回から Form4 は製品版をすぐに開く
        nFile = FreeFile()
        FileOpen(nFile, FileName, OpenMode.Output)
        PrintLine(nFile, System.DateTime.Today)
        FileClose(nFile)

        MsgBox("登録しました。次回から製品版として起動します。")
        Me.Close()
    End Sub
End Class
