'Form1: 製品版の画面。キーの確認のあとに開く Form1 を直接作る。
Public Class Form1Tests

    '基準該当で積極的支援になる人: 男性、腹囲 90、血圧 140/90、中性脂肪 160、HDL 35
    Friend Shared Sub Fill(f As Form1)
        f.Option5.Checked = True
        f.Text15.Text = "1001"
        f.Text13.Text = "山田"
        f.Textbox1.Text = "50"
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

    ''' <summary>
    ''' Show raises Load before any test input is entered; each test disposes the form itself at the
    ''' end.
    ''' </summary>
    Private Shared Function Open() As Form1
        Ui.Folder()
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub EntryGivesBmiColoursAndMovesOnEnter()
        Dim f = Open()
        ' Letters typed into the height are removed, so "17a0" is left as "170".
        f.Text9.Text = "17a0"
        Assert.Equal("170", f.Text9.Text)
        f.Text10.Text = "65"
        ' BMI from 65 and 170: 65 / 1.70² = 22.49, shown rounded to one decimal as 22.5.
        Assert.Equal("22.5", f.Text3.Text)
        ' Colour thresholds as these asserts fix them: 130 in Text1 turns red, 39 in Text7 turns
        ' blue, and Text4 goes red at 105 and magenta at 110.
        f.Text1.Text = "130"
        Assert.Equal(Color.Red, f.Text1.ForeColor)
        f.Text7.Text = "39"
        Assert.Equal(Color.Blue, f.Text7.ForeColor)
        f.Text4.Text = "105"
        Assert.Equal(Color.Red, f.Text4.ForeColor)
        f.Text4.Text = "110"
        Assert.Equal(Color.Magenta, f.Text4.ForeColor)
        f.Text9.Focus()
        ' OnKeyPress is protected, so reflection calls it on Text9 with a carriage return to act
        ' as Enter; focus must then move on to Text10.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Text9, {New KeyPressEventArgs(ChrW(13))})
        Assert.Same(f.Text10, f.ActiveControl)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub GradeGivesSyndromeAndGuidance()
        Dim f = Open()
        ' New/n marks an unstored screen that would become record n, one more than the number of
        ' stored records.
        Assert.Equal("New/1", f.lblRec.Text)
        Fill(f)
        f.Command1.PerformClick()
        Assert.Equal("1.基準該当", f.Label37.Text)
        Assert.Equal("1.積極的支援", f.Label15.Text)
        ' Command2 keeps the syndrome result but gives a different guidance level for the same
        ' input, so both buttons are checked on one fill.
        f.Command2.PerformClick()
        Assert.Equal("1.基準該当", f.Label37.Text)
        Assert.Equal("2.動機付け支援", f.Label15.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub GradeAsksForMissingInput()
        Dim f = Open()
        Fill(f)
        ' Removing inputs from the later step backwards shows the check order: with several gaps,
        ' sex is reported before Step1, and Step1 before Step2.
        f.Text6.Text = ""
        f.Command1.PerformClick()
        Assert.Equal("Step2を入力してください", f.Label15.Text)
        f.Text12.Text = ""
        f.Command1.PerformClick()
        Assert.Equal("Step1を入力してください", f.Label37.Text)
        f.Option5.Checked = False
        f.Command1.PerformClick()
        Assert.Equal("性別を入力してください", f.Label15.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesEntries()
        Dim f = Open()
        Fill(f)
        f.Command1.PerformClick()
        f.Command3.PerformClick()
        Assert.Equal("", f.Text13.Text)
        Assert.Equal("", f.Text9.Text)
        Assert.Equal("", f.Label15.Text)
        Assert.True(f.Option5.Checked)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub AddRenewStoresScreenInCurrentRecord()
        Dim f = Open()
        Fill(f)
        ' Command5 stores the screen as a new record and clears it. Command8 steps back ten
        ' records, clamped to the first, so from New/3 it reaches record 1.
        f.Command5.PerformClick()
        f.Text13.Text = "佐藤"
        f.Command5.PerformClick()
        f.Command8.PerformClick()
        f.Text13.Text = "山田太郎"
        ' After this menu item is clicked, Command4 shows a reminder to grade first, and the OK
        ' answer lets it go on to store the screen in record 1.
        f.アラームAToolStripMenuItem.PerformClick()
        Ui.Answer(Ui.Press("OK"))
        f.Command4.PerformClick()
        Ui.Done()
        Assert.Equal("Add/Renewの前に判定ボタンを押しましたか？", Ui.Messages(0))
        ' From record 1, Command5 moves forward to 佐藤 in record 2, and Command6 goes back to
        ' record 1, which now holds the renewed name.
        f.Command5.PerformClick()
        Assert.Equal("佐藤", f.Text13.Text)
        f.Command6.PerformClick()
        Assert.Equal("山田太郎", f.Text13.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RecordsMoveAndStopAt101()
        Dim f = Open()
        Fill(f)
        f.Command5.PerformClick()
        Assert.Equal("New/2", f.lblRec.Text)
        Assert.Equal("", f.Text13.Text)
        f.Command6.PerformClick()
        Assert.Equal("1/1", f.lblRec.Text)
        Assert.Equal("山田", f.Text13.Text)
        ' Editing record 1 and pressing Command5 stores the edit before moving on, as Command6
        ' shows when it returns to that record.
        f.Text13.Text = "山田太郎"
        f.Command5.PerformClick()
        f.Command6.PerformClick()
        Assert.Equal("山田太郎", f.Text13.Text)
        ' From 1/1, the first press moves to New/2 and the other 13 add records 2 to 14, leaving
        ' New/15; ten back from 15 is then 5/14.
        For i = 1 To 14
            f.Command5.PerformClick()
        Next
        f.Command8.PerformClick()
        Assert.Equal("5/14", f.lblRec.Text)
        ' Command7 reaches 14/14 from 5/14. Two Command8 presses then give 4/14 and 1/14, since
        ' ten back from 4 stops at 1.
        f.Command7.PerformClick()
        Assert.Equal("14/14", f.lblRec.Text)
        f.Command8.PerformClick()
        f.Command8.PerformClick()
        Assert.Equal("1/14", f.lblRec.Text)
        ' From 1/14, 13 presses reach 14/14, one more gives New/15, and 86 add records 15 to 100.
        ' The last 10 presses leave New/101, so storage stops at 100 records.
        For i = 1 To 110
            f.Command5.PerformClick()
        Next
        Assert.Equal("New/101", f.lblRec.Text)
        ' Command4 on the New/101 screen must not throw.
        f.Command4.PerformClick()
        f.Dispose()
    End Sub

    <Fact>
    Public Sub NewResetsAndCloseOffersToSave()
        Dim f = Open()
        Fill(f)
        f.Command5.PerformClick()
        ' This menu item drops all records: the counter returns to New/1, and Text14, which holds
        ' the saved file's path, is emptied.
        f._mnuNew_0.PerformClick()
        Assert.Equal("New/1", f.lblRec.Text)
        Assert.Equal("", f.Text14.Text)
        Fill(f)
        f.Command5.PerformClick()
        Dim file = Path.GetFullPath("close.csv")
        Ui.Answer(Ui.Press("Yes"), Ui.Choose(file))
        f.mnuClose.PerformClick()
        Ui.Done()
        Assert.Equal("保存しますか？", Ui.Messages(0))
        ' Two lines, a header and one record, show that the records from before New were not kept.
        Assert.Equal(2, IO.File.ReadAllLines(file).Length)
        Assert.Equal("New/1", f.lblRec.Text)
        Assert.Equal("", f.Text13.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub CloseKeepsFormOnCancelAndFileOnNo()
        Dim f = Open()
        Fill(f)
        f.Command5.PerformClick()
        ' Answering Yes to saving but cancelling the file choice leaves the form and its record
        ' counter as they were.
        Ui.Answer(Ui.Press("Yes"), Ui.Cancel())
        f.mnuClose.PerformClick()
        Ui.Done()
        Assert.Equal("New/2", f.lblRec.Text)
        Dim file = Path.GetFullPath("close.csv")
        Ui.Answer(Ui.Choose(file))
        f.mnuSaveAs.PerformClick()
        Ui.Done()
        ' The file written by Save As and Save is read as the state that refusing the overwrite at
        ' close must leave unchanged.
        f.mnuSave.PerformClick()
        Dim saved = IO.File.ReadAllText(file)
        f.Command6.PerformClick()
        f.Text13.Text = "佐藤"
        ' The edit stored with Command4 gives the saved file pending changes, so close asks to
        ' overwrite; answering No still closes and resets to New/1.
        f.Command4.PerformClick()
        Ui.Answer(Ui.Press("No"))
        f.mnuClose.PerformClick()
        Ui.Done()
        Assert.Equal("上書きして保存しますか？", Ui.Messages(0))
        Assert.Equal(saved, IO.File.ReadAllText(file))
        Assert.Equal("New/1", f.lblRec.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SaveAsWritesCsvAndSaveRewritesIt()
        Dim f = Open()
        Fill(f)
        f.Command5.PerformClick()
        f.Text13.Text = "佐藤"
        f.Command5.PerformClick()
        Dim file = Path.GetFullPath("people.csv")
        Ui.Answer(Ui.Choose(file))
        f.mnuSaveAs.PerformClick()
        Ui.Done()
        Dim lines = IO.File.ReadAllLines(file)
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("""番号"",""ID"",""氏名"",""性別"",""年齢"",""身長"",""体重"",""BMI"",""腹囲""", lines(0))
        Assert.EndsWith(",""メタボリックシンドローム"",""保健指導"",""医師の診断""", lines(0))
        ' 番号 is written as an empty field, and 27.7 is the BMI 80 / 1.70² = 27.68 rounded to one
        ' decimal.
        Assert.StartsWith(""""",""1001"",""山田"",""男性"",""50"",""170"",""80"",""27.7"",""90"",""140""", lines(1))
        ' Splitting on commas gives 22 fields, which holds only while no value contains a comma.
        Assert.Equal(22, lines(2).Split(","c).Length)
        Assert.Contains("""佐藤""", lines(2))

        f.Command8.PerformClick()
        f.Text13.Text = "山田太郎"
        f.Command4.PerformClick()
        ' Here mnuSave rewrites the file at the path kept in Text14 with no question; the next
        ' test clicks the alarm menu item first and then has to answer one.
        f.mnuSave.PerformClick()
        Assert.Equal(file, f.Text14.Text)
        Assert.Contains("""山田太郎""", IO.File.ReadAllLines(file)(1))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SaveKeepsFileOnCancelOrNoAndStoresScreenOnYes()
        Dim f = Open()
        Fill(f)
        f.Command5.PerformClick()
        Dim file = Path.GetFullPath("people.csv")
        Ui.Answer(Ui.Choose(file))
        f.mnuSaveAs.PerformClick()
        Ui.Done()
        Dim saved = IO.File.ReadAllText(file)
        f.Command6.PerformClick()
        f.Text13.Text = "山田太郎"
        Ui.Answer(Ui.Cancel())
        f.mnuSaveAs.PerformClick()
        Ui.Done()
        Assert.Equal(saved, IO.File.ReadAllText(file))
        f.アラームAToolStripMenuItem.PerformClick()
        Ui.Answer(Ui.Press("No"))
        f.mnuSave.PerformClick()
        Ui.Done()
        Assert.Equal(saved, IO.File.ReadAllText(file))
        ' The new name was never stored with Command4, so answering Yes must copy the screen into
        ' record 1 before writing, as the first record in the file shows.
        Ui.Answer(Ui.Press("Yes"))
        f.mnuSave.PerformClick()
        Ui.Done()
        Assert.Contains("""山田太郎""", IO.File.ReadAllLines(file)(1))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub FailedSaveIsShown()
        Dim f = Open()
        Fill(f)
        f.Command5.PerformClick()
        Dim file = Path.GetFullPath("locked.csv")
        ' With FileShare.None, the open stream makes every write to this file fail until the Using
        ' block ends.
        Using New FileStream(file, FileMode.Create, FileAccess.ReadWrite, FileShare.None)
            Ui.Answer(Ui.Choose(file), Ui.Press("OK"), Ui.Press("OK"))
            f.mnuSaveAs.PerformClick()
            Ui.Done()
            ' Save As shows other dialogs before the failure message, so that message is checked
            ' as the last one; mnuSave shows it as its first.
            Assert.Equal("保存できませんでした。", Ui.Messages.Last())
            Ui.Answer(Ui.Press("OK"))
            f.mnuSave.PerformClick()
            Ui.Done()
            Assert.Equal("保存できませんでした。", Ui.Messages(0))
        End Using
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ExitOffersToSaveWritesAndEnds()
        Ui.Folder()
        ' Exit ends the process with End, so it runs in a child process; "kept New/2" shows that
        ' the cancelled exit left the form open.
        Dim output = Child.Run("Form1Exit")
        Assert.Contains("保存して終了しますか？", output)
        Assert.Contains("kept New/2", output)
        Assert.DoesNotContain("not ended", output)
        Dim lines = IO.File.ReadAllLines("exit.csv")
        Assert.Equal(2, lines.Length)
        Assert.Contains("""山田""", lines(1))
    End Sub

    <Fact>
    Public Sub ExitKeepsFileWhenOverwriteIsRefused()
        Ui.Folder()
        ' Refusing to overwrite on exit still ends the process and leaves the saved 山田 record in
        ' the file.
        Dim output = Child.Run("Form1ExitNo")
        Assert.Contains("上書きして保存しますか？", output)
        Assert.DoesNotContain("not ended", output)
        Assert.Contains("""山田""", IO.File.ReadAllLines("exit.csv")(1))
    End Sub

    <Fact>
    Public Sub PrintPreviewsSavedFileInExcel()
        Dim f = Open()
        Fill(f)
        f.Command5.PerformClick()
        Dim preview As New StringWriter
        Dim console = System.Console.Out
        ' Standard output is captured because printing is expected to write the saved CSV text
        ' there; before any save, it must write nothing.
        System.Console.SetOut(preview)
        Try
            f.mnuPrint.PerformClick()
            Assert.Equal("", preview.ToString())
            Dim file = Path.GetFullPath("print.csv")
            Ui.Answer(Ui.Choose(file))
            f.mnuSaveAs.PerformClick()
            Ui.Done()
            f.mnuPrint.PerformClick()
        Finally
            System.Console.SetOut(console)
        End Try
        ' Line endings are made the same so that only the text is compared.
        Assert.Equal(IO.File.ReadAllText(Path.GetFullPath("print.csv")).Replace(vbCrLf, vbLf), preview.ToString().Replace(vbCrLf, vbLf))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub GuidanceOpensPlanWithPersonAndTargets()
        Dim f = Open()
        IO.File.WriteAllText("Institute.txt", "市民病院" & vbCrLf)
        Fill(f)
        f.Option6.Checked = True
        ' The facility form is opened and closed before guidance, and the plan then shows the
        ' facility name from Institute.txt.
        f.施設名ToolStripMenuItem.PerformClick()
        Application.OpenForms.OfType(Of Form7)().Last().Close()
        f.mnuShidou.PerformClick()
        ' The plan carries over the ID, the name, Text10's 80 and Text12's 90, and gets the
        ' targets 120 and 800 (Form3 gives 700 for the same input).
        Dim plan = Application.OpenForms.OfType(Of Form5)().Last()
        Assert.Equal("1001", plan.Text141.Text)
        Assert.Equal("山田", plan.Text17.Text)
        Assert.Equal("80", plan.Text1.Text)
        Assert.Equal("90", plan.Text6.Text)
        Assert.Equal("120", plan.Text11.Text)
        Assert.Equal("800", plan.Text9.Text)
        Assert.Equal("市民病院", plan.TextBox1.Text)
        plan.Dispose()
        f.Dispose()
    End Sub
End Class
