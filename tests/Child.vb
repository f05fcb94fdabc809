'子プロセス: End でプロセスごと終わる仕事をここで動かす。親のテストが Run で起こす。
Friend Module Child

    ''' <summary>
    ''' args(0) picks the scenario, and each scenario ends with a click that should end the whole
    ''' process. Reaching the final WriteLine therefore means the process did not end, and the
    ''' parent tests assert that "not ended" is absent.
    ''' </summary>
    Sub Main(args As String())
        Select Case args(0)
            Case "Form4Expired"
                ' A start date 31 days back is past the trial, which Form4Tests shows to be 30
                ' days long (10 days back leaves 20).
                File.WriteAllText("service", CStr(Today.AddDays(-31)) & vbCrLf)
                Dim f As New Form4
                f.Show()
                Ui.Find(Of TextBox)(f, "TextBox1").Text = "abc"
                Ui.Answer(Ui.Press("OK"), Ui.OnForm(Of Form3)(Sub(t) t.Close()))
                f.Command1.PerformClick()
            Case "Form1Exit"
                Dim f As New Form1
                f.Show()
                Form1Tests.Fill(f)
                f.Command5.PerformClick()
                Ui.Answer(Ui.Press("Yes"), Ui.Cancel())
                f.mnuExit.PerformClick()
                ' Lets the parent check that the exit whose file choice was cancelled left the
                ' form open at New/2.
                Console.WriteLine("kept " & f.lblRec.Text)
                Ui.Answer(Ui.Press("Yes"), Ui.Choose(Path.GetFullPath("exit.csv")))
                f.mnuExit.PerformClick()
            Case "Form1ExitNo"
                '保存したファイルを開いたまま直し、終了で上書きを断る
                Dim f As New Form1
                f.Show()
                Form1Tests.Fill(f)
                f.Command5.PerformClick()
                Ui.Answer(Ui.Choose(Path.GetFullPath("exit.csv")))
                f.mnuSaveAs.PerformClick()
                f.mnuSave.PerformClick()
                f.Command6.PerformClick()
                ' Renaming record 1 and storing it with Command4 after the save gives the open
                ' file unsaved changes, so exit asks to overwrite; the parent checks the file
                ' still holds 山田.
                f.Text13.Text = "佐藤"
                f.Command4.PerformClick()
                Ui.Answer(Ui.Press("No"))
                f.mnuExit.PerformClick()
            Case "Form3Exit"
                Dim f As New Form3
                f.Show()
                Form3Tests.Fill(f)
                f.Command5.PerformClick()
                Ui.Answer(Ui.Press("Yes"), Ui.Cancel())
                f.mnuExit.PerformClick()
                Console.WriteLine("kept " & f.lblRec.Text)
                Ui.Answer(Ui.Press("Yes"), Ui.Choose(Path.GetFullPath("exit.csv")))
                f.mnuExit.PerformClick()
            Case "Form3ExitYes"
                '保存したファイルを開いたまま直し、終了で上書きする
                Dim f As New Form3
                f.Show()
                Form3Tests.Fill(f)
                f.Command5.PerformClick()
                Ui.Answer(Ui.Choose(Path.GetFullPath("exit.csv")), Ui.Press("Yes"))
                f.mnuSaveAs.PerformClick()
                f.mnuSave.PerformClick()
                f.Command6.PerformClick()
                ' This name is not stored with Command4, yet the parent expects it in exit.csv, so
                ' overwriting on exit takes the screen as it stands.
                f.Text13.Text = "山田太郎"
                Ui.Answer(Ui.Press("Yes"))
                f.mnuExit.PerformClick()
        End Select
        Console.WriteLine("not ended")
    End Sub

    '子プロセスをカレントフォルダで動かし、その出力を返す
    Function Run(scenario As String) As String
        ' Runs this same assembly under mono with the scenario as its argument, in the current
        ' folder so both processes share the test's files.
        Dim info As New ProcessStartInfo("mono", """" & GetType(Child).Assembly.Location & """ " & scenario)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.WorkingDirectory = CurDir()
        Using p = Process.Start(info)
            ' Reading all output before waiting keeps the child from blocking on a full pipe; the
            ' child then has 60 seconds to exit with code 0.
            Dim output = p.StandardOutput.ReadToEnd()
            Assert.True(p.WaitForExit(60000))
            Assert.Equal(0, p.ExitCode)
            Return output
        End Using
    End Function
End Module
