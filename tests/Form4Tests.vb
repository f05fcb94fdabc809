'Form4: アクセスキーの画面。プログラムが始めるとおりに Form4 を開く。
Public Class Form4Tests

    <Fact>
    Public Sub FirstStartWritesTrialStartAndLaterStartReadsIt()
        Ui.Folder()
        Dim first As New Form4
        first.Show()
        ' The first start writes today's date as the first line of the service file; a later start
        ' shows the stored date in TextBox4.
        Assert.Equal(CStr(Today), File.ReadAllLines("service")(0))
        first.Dispose()

        File.WriteAllText("service", CStr(Today.AddDays(-5)) & vbCrLf)
        Dim later As New Form4
        later.Show()
        Assert.Equal(CStr(Today.AddDays(-5)), Ui.Find(Of TextBox)(later, "TextBox4").Text)
        later.Dispose()
    End Sub

    <Fact>
    Public Sub TrialKeyTellsDaysLeftAndOpensTrialEdition()
        Ui.Folder()
        ' Ten days into a 30-day trial, the key press reports 20 days left, opens Form3 and
        ' disposes Form4.
        File.WriteAllText("service", CStr(Today.AddDays(-10)) & vbCrLf)
        Dim f As New Form4
        f.Show()
        Ui.Find(Of TextBox)(f, "TextBox1").Text = "abc12"
        Dim trial As Form3 = Nothing
        Ui.Answer(Ui.Press("OK"), Ui.OnForm(Of Form3)(Sub(t)
                                                           trial = t
                                                           t.Close()
                                                       End Sub))
        f.Command1.PerformClick()
        Ui.Done()
        Assert.Equal("試用期間はあと20日です。", Ui.Messages(0))
        Assert.NotNull(trial)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExpiredTrialEndsWithoutTrialEdition()
        Ui.Folder()
        ' An expired trial ends the process with End, so it runs in a child process, and Form3
        ' must not appear in its output.
        Dim output = Child.Run("Form4Expired")
        Assert.Contains("試用期間が終了しました。", output)
        Assert.DoesNotContain("Form3", output)
        Assert.DoesNotContain("not ended", output)
    End Sub
End Class
