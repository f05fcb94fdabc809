'Form3: 試用版の画面 (3 件まで)。Form4 が開くのと同じく Form3 を作る。
Public Class Form3Tests

    '基準該当で積極的支援になる人: 男性、腹囲 90、血圧 140/90、中性脂肪 160、HDL 35
    Friend Shared Sub Fill(f As Form3)
        f.Option5.Checked = True
        f.Text15.Text = "1001"
        f.Text13.Text = "山田"
        f.TextBox1.Text = "50"
        f.Text9.Text = "170"
        f.Text10.Text = "80"
        f.Text12.Text = "90"
        f.Text1.Text = "140"
        f.Text2.Text = "90"
        f.Text6.Text = "160"
        f.Text7.Text = "35"
        f.Text4.Text = "95"
        f.Text5.Text = "5.0"
    End Sub

    Private Shared Function Open() As Form3
        Ui.Folder()
        Dim f As New Form3
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub EntryGivesBmiColoursAndMovesOnEnter()
        Dim f = Open()
        ' The same entry rules as in Form1 apply (170 height, BMI 22.5), but the colour checks
        ' here use Text2, red at 85, and Text5, red at 5.8 and magenta at 6.0.
        f.Text9.Text = "17a0"
        Assert.Equal("170", f.Text9.Text)
        f.Text10.Text = "65"
        Assert.Equal("22.5", f.Text3.Text)
        f.Text2.Text = "85"
        Assert.Equal(Color.Red, f.Text2.ForeColor)
        f.Text7.Text = "39"
        Assert.Equal(Color.Blue, f.Text7.ForeColor)
        f.Text5.Text = "5.8"
        Assert.Equal(Color.Red, f.Text5.ForeColor)
        f.Text5.Text = "6.0"
        Assert.Equal(Color.Magenta, f.Text5.ForeColor)
        f.Text12.Focus()
        ' Enter on Text12 must move focus to Text1; OnKeyPress is protected, so reflection raises
        ' it.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Text12, {New KeyPressEventArgs(ChrW(13))})
        Assert.Same(f.Text1, f.ActiveControl)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub GradeGivesSyndromeAndGuidanceOrAsksForInput()
        Dim f = Open()
        Assert.Equal("New/1", f.lblRec.Text)
        Fill(f)
        f.Command1.PerformClick()
        Assert.Equal("1.基準該当", f.Label37.Text)
        Assert.Equal("1.積極的支援", f.Label15.Text)
        ' Command2 changes only the guidance level for the same data.
        f.Command2.PerformClick()
        Assert.Equal("2.動機付け支援", f.Label15.Text)
        ' Here the missing-input messages go to Label37 after Command1 and to Label15 after
        ' Command2, unlike Form1, where Step2 and sex are shown in Label15.
        f.Text4.Text = ""
        f.Text5.Text = ""
        f.Command1.PerformClick()
        Assert.Equal("Step2を入力してください", f.Label37.Text)
        ' With Step2 still empty, emptying the weight makes Step1 the one reported, and unchecking
        ' the sex option puts sex before both.
        f.Text10.Text = ""
        f.Command2.PerformClick()
        Assert.Equal("Step1を入力してください", f.Label15.Text)
        f.Option5.Checked = False
        f.Command1.PerformClick()
        Assert.Equal("性別を入力してください", f.Label37.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ClearAllAndAddRenew()
        Dim f = Open()
        Fill(f)
        ' Record 1 is 山田 and record 2 is 佐藤. Command8 from New/3 goes back to record 1, where
        ' Command4 stores the new name.
        f.Command5.PerformClick()
        f.Text13.Text = "佐藤"
        f.Command5.PerformClick()
        f.Command8.PerformClick()
        f.Text13.Text = "山田太郎"
        f.Command4.PerformClick()
        ' Clearing the screen with Command3 does not touch stored records: afterwards, Command5
        ' and Command6 still find 山田太郎 in record 1.
        f.Command3.PerformClick()
        Assert.Equal("", f.Text13.Text)
        Assert.Equal("", f.Text12.Text)
        f.Command5.PerformClick()
        f.Command6.PerformClick()
        Assert.Equal("山田太郎", f.Text13.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RecordsStopAtFour()
        Dim f = Open()
        Fill(f)
        f.Command5.PerformClick()
        f.Text13.Text = "佐藤"
        f.Command5.PerformClick()
        ' The third press stores record 3 and reaches the trial limit of three, so a fourth press
        ' leaves the counter at New/4.
        f.Command5.PerformClick()
        Assert.Equal("New/4", f.lblRec.Text)
        f.Command5.PerformClick()
        ' Command7 on New/4 stays there. Command8 goes back ten, clamped to 1/3, and Command7 from
        ' there reaches the last record, 3/3.
        f.Command7.PerformClick()
        Assert.Equal("New/4", f.lblRec.Text)
        f.Command8.PerformClick()
        Assert.Equal("1/3", f.lblRec.Text)
        Assert.Equal("山田", f.Text13.Text)
        f.Command7.PerformClick()
        Assert.Equal("3/3", f.lblRec.Text)
        f.Command6.PerformClick()
        Assert.Equal("佐藤", f.Text13.Text)
        ' Command6 from 3/3 reached 佐藤 in record 2. Command7 returns to record 3, and Command5 at
        ' the limit still stores the edit there.
        f.Command7.PerformClick()
        f.Text13.Text = "鈴木"
        f.Command5.PerformClick()
        f.Command6.PerformClick()
        Assert.Equal("鈴木", f.Text13.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub NewResetsAndCloseOffersToSave()
        Dim f = Open()
        Fill(f)
        f.Command5.PerformClick()
        f._mnuNew_0.PerformClick()
        Assert.Equal("New/1", f.lblRec.Text)
        Fill(f)
        f.Command5.PerformClick()
        ' Answering Yes with a cancelled file choice keeps New/2; answering No discards the
        ' records and resets to New/1.
        Ui.Answer(Ui.Press("Yes"), Ui.Cancel())
        f.mnuClose.PerformClick()
        Ui.Done()
        Assert.Equal("New/2", f.lblRec.Text)
        Ui.Answer(Ui.Press("No"))
        f.mnuClose.PerformClick()
        Ui.Done()
        Assert.Equal("保存しますか？", Ui.Messages(0))
        Assert.Equal("New/1", f.lblRec.Text)
        Assert.Equal("", f.Text13.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SaveAsWritesCsvAndSaveRewritesIt()
        Dim f = Open()
        Fill(f)
        f.Command5.PerformClick()
        ' Three presses fill all three trial records, so the CSV has a header and three rows.
        f.Command5.PerformClick()
        f.Command5.PerformClick()
        Dim file = Path.GetFullPath("trial.csv")
        Ui.Answer(Ui.Choose(file))
        f.mnuSaveAs.PerformClick()
        Ui.Done()
        Dim lines = IO.File.ReadAllLines(file)
        Assert.Equal(4, lines.Length)
        Assert.StartsWith("""番号"",""ID"",""氏名""", lines(0))
        Assert.StartsWith(""""",""1001"",""山田"",""男性"",""50"",""170"",""80"",""27.7""", lines(1))

        f.Command8.PerformClick()
        f.Text13.Text = "山田太郎"
        f.Command4.PerformClick()
        ' Unlike Form1 without the alarm item, Form3's mnuSave asks before overwriting, and
        ' answering Yes writes the renewed name.
        Ui.Answer(Ui.Press("Yes"))
        f.mnuSave.PerformClick()
        Ui.Done()
        Assert.Equal("上書きして保存しますか？", Ui.Messages(0))
        Assert.Contains("""山田太郎""", IO.File.ReadAllLines(file)(1))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ExitOffersToSaveWritesAndEnds()
        Ui.Folder()
        ' Exit ends the process with End, so it runs in a child process; the first exit, with its
        ' cancelled file choice, must leave the form at New/2.
        Dim output = Child.Run("Form3Exit")
        Assert.Contains("保存して終了しますか？", output)
        Assert.Contains("kept New/2", output)
        Assert.DoesNotContain("not ended", output)
        Dim lines = IO.File.ReadAllLines("exit.csv")
        Assert.Equal(2, lines.Length)
        Assert.Contains("""山田""", lines(1))
    End Sub

    <Fact>
    Public Sub ExitOverwriteStoresTheScreen()
        Ui.Folder()
        ' The name changed in the child was never stored with Command4, yet overwriting on exit
        ' writes it to exit.csv.
        Dim output = Child.Run("Form3ExitYes")
        Assert.DoesNotContain("not ended", output)
        Assert.Contains("""山田太郎""", IO.File.ReadAllLines("exit.csv")(1))
    End Sub

    <Fact>
    Public Sub PrintPreviewsSavedFileInExcel()
        Dim f = Open()
        Fill(f)
        f.Command5.PerformClick()
        Dim file = Path.GetFullPath("print.csv")
        Ui.Answer(Ui.Choose(file))
        f.mnuSaveAs.PerformClick()
        Ui.Done()
        Dim preview As New StringWriter
        Dim console = System.Console.Out
        ' Printing is expected to write the saved CSV text to standard output, which is captured
        ' and compared with line endings made the same.
        System.Console.SetOut(preview)
        Try
            f.mnuPrint.PerformClick()
        Finally
            System.Console.SetOut(console)
        End Try
        Assert.Equal(IO.File.ReadAllText(file).Replace(vbCrLf, vbLf), preview.ToString().Replace(vbCrLf, vbLf))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub GuidanceOpensPlanWithPersonAndTargets()
        Dim f = Open()
        Fill(f)
        f.Option6.Checked = True
        f.mnuShidou.PerformClick()
        Dim plan = Application.OpenForms.OfType(Of Form5)().Last()
        Assert.Equal("1001", plan.Text141.Text)
        Assert.Equal("山田", plan.Text17.Text)
        Assert.Equal("80", plan.Text1.Text)
        Assert.Equal("90", plan.Text6.Text)
        Assert.Equal("120", plan.Text11.Text)
        ' With the same data and Option6, Form3's plan target is 700 against Form1's 800, and no
        ' facility name is checked here.
        Assert.Equal("700", plan.Text9.Text)
        plan.Dispose()
        f.Dispose()
    End Sub
End Class
