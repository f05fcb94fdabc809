'Form6 (パスワード) と Form7 (施設名): Form1 の設定メニューから開く。
Public Class Form6Form7Tests

    ''' <summary>
    ''' Returns the last open form of the given type, which is the one the menu click just opened.
    ''' </summary>
    Private Shared Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    <Fact>
    Public Sub FacilityNameIsShownAndSaved()
        Ui.Folder()
        File.WriteAllText("Institute.txt", "市民病院" & vbCrLf)
        Dim f As New Form1
        f.Show()
        f.施設名ToolStripMenuItem.PerformClick()
        Dim facility = Opened(Of Form7)()
        Assert.Equal("市民病院", facility.Text1.Text)
        facility.Text1.Text = "中央クリニック"
        ' Command1 writes the edited name as the first line of Institute.txt and closes the form.
        facility.Command1.PerformClick()
        Assert.True(facility.IsDisposed)
        Assert.Equal("中央クリニック", File.ReadAllLines("Institute.txt")(0))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub WrongPasswordWritesNothingAndStaysOpen()
        Ui.Folder()
        Dim f As New Form1
        f.Show()
        f.パスワードPToolStripMenuItem.PerformClick()
        Dim password = Opened(Of Form6)()
        ' A wrong password shows a message, creates no ads file and leaves the password form open.
        password.Text1.Text = "metabox"
        Ui.Answer(Ui.Press("OK"))
        password.Command1.PerformClick()
        Ui.Done()
        Assert.Equal("パスワードが違います。", Ui.Messages(0))
        Assert.False(File.Exists("ads"))
        Assert.False(password.IsDisposed)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RightPasswordStartsFullEditionAtOnce()
        Ui.Folder()
        Dim f As New Form1
        f.Show()
        f.パスワードPToolStripMenuItem.PerformClick()
        Dim password = Opened(Of Form6)()
        password.Text1.Text = "metabo"
        Ui.Answer(Ui.Press("OK"))
        password.Command1.PerformClick()
        Ui.Done()
        ' The correct password creates the ads file and closes the form. With that file present, a
        ' new Form4 goes straight to Form1 and disposes itself.
        Assert.True(File.Exists("ads"))
        Assert.True(password.IsDisposed)
        f.Dispose()

        Dim full As Form1 = Nothing
        Ui.Answer(Ui.OnForm(Of Form1)(Sub(t)
                                          full = t
                                          t.Close()
                                      End Sub))
        Dim start As New Form4
        start.Show()
        Ui.Done()
        Assert.NotNull(full)
        Assert.True(start.IsDisposed)
    End Sub
End Class
