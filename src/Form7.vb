''' <summary>
''' Keeps one line of text in a file in the working folder. Loading the form shows the file's first
''' line if the file exists. The button overwrites the file with the box's text and closes the form.
''' </summary>
Friend Class Form7

    'Institute.txtでの施設名記録
    Const DataFile As String = "Institute.txt"

    Private Sub Form7_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim nFile As Short

        If Dir(DataFile) <> "" Then
            nFile = FreeFile()
            FileOpen(nFile, DataFile, OpenMode.Input)
            ' EOF is checked first, so an empty file leaves Text1 with its designer text instead
            ' of failing on LineInput.
            If Not EOF(nFile) Then Text1.Text = LineInput(nFile)
            FileClose(nFile)
        End If
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim nFile As Short

        '施設名を 1 行目に書く
        nFile = FreeFile()
        FileOpen(nFile, DataFile, OpenMode.Output)
        PrintLine(nFile, Text1.Text)
        FileClose(nFile)
        Me.Close()
    End Sub
End Class
