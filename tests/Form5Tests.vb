'Form5: カロリーの計画。Form1 の保健指導が開くとおりに開く。
Public Class Form5Tests

    ''' <summary>
    ''' The plan is opened through Form1's guidance menu with Form1Tests.Fill's person, so Text1
    ''' starts at weight 80 and Text6 at waist 90.
    ''' </summary>
    Private Shared Function OpenPlan() As Form5
        Ui.Folder()
        Dim f As New Form1
        f.Show()
        Form1Tests.Fill(f)
        f.mnuShidou.PerformClick()
        Return Application.OpenForms.OfType(Of Form5)().Last()
    End Function

    <Fact>
    Public Sub LoadDatesThePlanAndRowsGiveTotals()
        Dim plan = OpenPlan()
        Assert.Equal(Format(Today, "yyyy/MM/dd"), plan.Label48.Text)
        ' Text3 is 7000 per unit between Text1 and Text2: (80 − 75) × 7000 = 35000, then (81 − 75)
        ' × 7000 = 42000. Text8 works the same way from Text6: (90 − 85) × 7000 = 35000.
        plan.Text2.Text = "75"
        Assert.Equal("35000", plan.Text3.Text)
        plan.Text1.Text = "81"
        Assert.Equal("42000", plan.Text3.Text)
        plan.Text7.Text = "85"
        Assert.Equal("35000", plan.Text8.Text)
        plan.Text12.Text = "30"
        plan.Text13.Text = "3"
        ' With these inputs, Text16 is twice Text14: 6480 = 2 × 3240.
        Assert.Equal("3240", plan.Text14.Text)
        Assert.Equal("6480", plan.Text16.Text)
        plan.Dispose()
    End Sub

    <Fact>
    Public Sub CButtonAndOptionsGiveRemainders()
        Dim plan = OpenPlan()
        plan.Text2.Text = "78"
        plan.Text7.Text = "80"
        plan.Text12.Text = "30"
        plan.Text13.Text = "3"
        plan.Text22.Text = "1"
        plan.Text27.Text = "2"
        ' Text132 and Text134 repeat the row totals. The remainders are Text18 = (80 − 78) × 7000
        ' − (3240 + 3120) = 7640 and Text65 = 14000 − (6480 + 6240) = 1280.
        plan.Command1.PerformClick()
        Assert.Equal("3240", plan.Text132.Text)
        Assert.Equal("6480", plan.Text134.Text)
        Assert.Equal("3120", plan.Text53.Text)
        Assert.Equal("6240", plan.Text59.Text)
        Assert.Equal("7640", plan.Text18.Text)
        Assert.Equal("1280", plan.Text65.Text)
        ' Option2 switches the base to Text8, (90 − 80) × 7000 = 70000, giving 70000 − 6360 =
        ' 63640 and 70000 − 12720 = 57280.
        plan.Option2.Checked = True
        Assert.Equal("63640", plan.Text18.Text)
        Assert.Equal("57280", plan.Text65.Text)
        plan.Dispose()
    End Sub

    <Fact>
    Public Sub SaveAsThenOpenReadsThePlanBack()
        Dim plan = OpenPlan()
        plan.Text111.Text = "ウォーキング"
        plan.Text12.Text = "30"
        plan.Text13.Text = "3"
        plan.Text116.Text = "ケーキ"
        plan.Text25.Text = "300"
        plan.Text29.Text = "100"
        plan.Text35.Text = "1"
        plan.Text2.Text = "75"
        plan.Option2.Checked = True
        plan.TextBox1.Text = "市民病院"
        Dim file = Path.GetFullPath("plan.txt")
        Ui.Answer(Ui.Choose(file))
        plan.mnuSaveAs.PerformClick()
        Ui.Done()
        ' Of the 25 quoted lines, index 0 is the walking row, 20 the Text116 row, 21 Text1, Text2,
        ' Text6 and an empty Text7, 22 the ID and name, and 24 the facility.
        Dim lines = IO.File.ReadAllLines(file)
        Assert.Equal(25, lines.Length)
        Assert.Equal("""ウォーキング"",""180"",""30"",""3""", lines(0))
        Assert.Equal("""ケーキ"",""300"",""100"",""1""", lines(20))
        Assert.Equal("""80"",""75"",""90"",""""", lines(21))
        Assert.Equal("""1001"",""山田""", lines(22))
        Assert.Equal("""市民病院""", lines(24))
        plan.Text2.Text = "70"
        ' A cancelled Save As leaves the file as it was, even after Text2 changed.
        Ui.Answer(Ui.Cancel())
        plan.mnuSaveAs.PerformClick()
        Ui.Done()
        Assert.Equal(lines, IO.File.ReadAllLines(file))

        plan.mnuNew.PerformClick()
        Assert.Equal("", plan.Text111.Text)
        Assert.Equal("", plan.Text11.Text)
        Assert.Equal("", plan.Text1.Text)
        Assert.Equal("", plan.Text3.Text)

        Ui.Answer(Ui.Choose(file))
        ' Opening the file restores the entries and recomputes the totals: 3240 for the walking
        ' row, 3600 for the cake row, and 35000 from 80 and 75.
        plan.mnuOpen.PerformClick()
        Ui.Done()
        Assert.Equal("ウォーキング", plan.Text111.Text)
        Assert.Equal("3240", plan.Text14.Text)
        Assert.Equal("ケーキ", plan.Text116.Text)
        Assert.Equal("3600", plan.Text41.Text)
        Assert.Equal("35000", plan.Text3.Text)
        Assert.True(plan.Option2.Checked)
        Assert.Equal("市民病院", plan.TextBox1.Text)
        plan.mnuExit.PerformClick()
        Assert.True(plan.IsDisposed)
    End Sub

    <Fact>
    Public Sub FailedSaveIsShown()
        Dim plan = OpenPlan()
        Dim file = Path.GetFullPath("locked.txt")
        ' The open FileStream with FileShare.None makes the write fail, and the failure message is
        ' the last dialog shown.
        Using New FileStream(file, FileMode.Create, FileAccess.ReadWrite, FileShare.None)
            Ui.Answer(Ui.Choose(file), Ui.Press("OK"), Ui.Press("OK"))
            plan.mnuSaveAs.PerformClick()
            Ui.Done()
        End Using
        Assert.Equal("保存できませんでした。", Ui.Messages.Last())
        plan.Dispose()
    End Sub

    <Fact>
    Public Sub PrintPrintsTheSheet()
        Dim plan = OpenPlan()
        ' A new file in the PDF folder under the user profile counts as the printed page; the test
        ' waits up to 30 seconds for it, in 500 ms steps.
        Dim pdf = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(pdf)
        Dim before = Directory.GetFiles(pdf).Length
        plan.mnuPrint.PerformClick()
        Dim waited = 0
        While Directory.GetFiles(pdf).Length = before AndAlso waited < 30000
            Threading.Thread.Sleep(500)
            waited += 500
        End While
        Assert.True(Directory.GetFiles(pdf).Length > before)
        ' One more second lets the file finish writing before the newest one is checked to be over
        ' 10000 bytes.
        Threading.Thread.Sleep(1000)
        Dim page = Directory.GetFiles(pdf).OrderBy(Function(p) File.GetLastWriteTime(p)).Last()
        Assert.True(New FileInfo(page).Length > 10000)
        plan.Dispose()
    End Sub
End Class
