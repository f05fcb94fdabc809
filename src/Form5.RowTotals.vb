' Saves a fixed-layout table to a text file and keeps many groups of read-only totals in step with
' their input boxes. The save path is: the user picks a file, setData is called, then DataTable is
' written line by line through file number 1. All errors after the dialog setup go to one handler.
' Each input group has three boxes feeding two result boxes. Every handler for a group repeats the
' same formula, writes both results, and only then calls fTextBoxNumberCheck on the box that
' changed.
Option Strict Off
Option Explicit On
Partial Friend Class Form5
  Inherits System.Windows.Forms.Form

  Public Sub mnuSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveAs.Click
    SaveFileDialog1.InitialDirectory = "C:\Metabo Check"
    ' From here on, any error jumps to the end of the sub, which closes the file and tells the
    ' user. The InitialDirectory line above runs before this and is not covered by it.
    On Error GoTo ErrHandler
    SaveFileDialog1.Filter = FileFilter
    ' Cancelling the dialog leaves before setData runs and before any file is touched, so PathName
    ' keeps its previous value.
    If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
    ' The save path is read from FileName after the dialog returned OK.
    PathName = SaveFileDialog1.FileName
    ' setData runs only after a path has been chosen and before the file is opened. An error
    ' raised inside it also lands at ErrHandler, which shows the failure message.
    setData()
    ' OpenMode.Output creates the file or truncates an existing one. File number 1 is hard-coded,
    ' so opening fails into ErrHandler if that number is already open.
    FileOpen(1, PathName, OpenMode.Output)

    ' WriteLine separates values with commas, quotes strings and ends each call with a newline.
    ' Rows 1 to 21 go out as four-value lines of columns 0 to 3, so row 0 is never saved. Any
    ' reader must consume the 25 lines in exactly this order.
    WriteLine(1, DataTable(1, 0), DataTable(1, 1), DataTable(1, 2), DataTable(1, 3))
    WriteLine(1, DataTable(2, 0), DataTable(2, 1), DataTable(2, 2), DataTable(2, 3))
    WriteLine(1, DataTable(3, 0), DataTable(3, 1), DataTable(3, 2), DataTable(3, 3))
    WriteLine(1, DataTable(4, 0), DataTable(4, 1), DataTable(4, 2), DataTable(4, 3))
    WriteLine(1, DataTable(5, 0), DataTable(5, 1), DataTable(5, 2), DataTable(5, 3))
    WriteLine(1, DataTable(6, 0), DataTable(6, 1), DataTable(6, 2), DataTable(6, 3))
    WriteLine(1, DataTable(7, 0), DataTable(7, 1), DataTable(7, 2), DataTable(7, 3))
    WriteLine(1, DataTable(8, 0), DataTable(8, 1), DataTable(8, 2), DataTable(8, 3))
    WriteLine(1, DataTable(9, 0), DataTable(9, 1), DataTable(9, 2), DataTable(9, 3))
    WriteLine(1, DataTable(10, 0), DataTable(10, 1), DataTable(10, 2), DataTable(10, 3))
    WriteLine(1, DataTable(11, 0), DataTable(11, 1), DataTable(11, 2), DataTable(11, 3))
    WriteLine(1, DataTable(12, 0), DataTable(12, 1), DataTable(12, 2), DataTable(12, 3))
    WriteLine(1, DataTable(13, 0), DataTable(13, 1), DataTable(13, 2), DataTable(13, 3))
    WriteLine(1, DataTable(14, 0), DataTable(14, 1), DataTable(14, 2), DataTable(14, 3))
    WriteLine(1, DataTable(15, 0), DataTable(15, 1), DataTable(15, 2), DataTable(15, 3))
    WriteLine(1, DataTable(16, 0), DataTable(16, 1), DataTable(16, 2), DataTable(16, 3))
    WriteLine(1, DataTable(17, 0), DataTable(17, 1), DataTable(17, 2), DataTable(17, 3))
    WriteLine(1, DataTable(18, 0), DataTable(18, 1), DataTable(18, 2), DataTable(18, 3))
    WriteLine(1, DataTable(19, 0), DataTable(19, 1), DataTable(19, 2), DataTable(19, 3))
    WriteLine(1, DataTable(20, 0), DataTable(20, 1), DataTable(20, 2), DataTable(20, 3))
    WriteLine(1, DataTable(21, 0), DataTable(21, 1), DataTable(21, 2), DataTable(21, 3))
    ' After the 21 row lines, the remaining columns are written across rows instead. This line
    ' holds column 4 for rows 1 to 4, and the next two lines hold columns 5 and 6 for rows 1 and
    ' 2.
    WriteLine(1, DataTable(1, 4), DataTable(2, 4), DataTable(3, 4), DataTable(4, 4))
    WriteLine(1, DataTable(1, 5), DataTable(2, 5))
    WriteLine(1, DataTable(1, 6), DataTable(2, 6))
    ' The file ends with a single value, row 1 column 7, giving 21 + 1 + 2 + 1 = 25 lines in all.
    WriteLine(1, DataTable(1, 7))
    ' On success, execution falls through into ErrHandler. Err.Number is 0 there, so the file is
    ' not closed a second time and no message appears.
    FileClose(1)
ErrHandler:
    If Err.Number <> 0 Then
      FileClose(1)
      MsgBox("保存できませんでした。")
    End If
  End Sub

  Private Sub Text10_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text10.TextChanged
    ' Val reads the leading number of each box and treats empty or non-numeric text as 0. Any
    ' blank input therefore shows 0 in both results rather than clearing them. Math.Round on a
    ' Double rounds halves to even, and the result becomes text under Option Strict Off. Example:
    ' Text4=100, Text10=30, Text68=2 gives 100 × 0.5 × 2 = 100, so Text69 shows 1200 and Text71
    ' shows 2400.
    Text69.Text() = Math.Round(Val(Text4.Text()) * (Val(Text10.Text()) / 60) * Val(Text68.Text()) * 12)
    Text71.Text() = Math.Round(Val(Text4.Text()) * (Val(Text10.Text()) / 60) * Val(Text68.Text()) * 24)
    ' The check runs after both results are written, so they are computed from the text as typed,
    ' before the check sees it.
    fTextBoxNumberCheck(Text10)
  End Sub

  Private Sub Text100_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text100.TextChanged
    ' Text100, Text113 and Text114 feed Text115 (× 12) and Text117 (× 24), with the middle box
    ' divided by 60. Example: 60, 30, 1 gives 30, so the results are 360 and 720.
    Text115.Text() = Math.Round(Val(Text100.Text()) * (Val(Text113.Text()) / 60) * Val(Text114.Text()) * 12)
    Text117.Text() = Math.Round(Val(Text100.Text()) * (Val(Text113.Text()) / 60) * Val(Text114.Text()) * 24)
    fTextBoxNumberCheck(Text100)
  End Sub

  Private Sub Text101_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text101.TextChanged
    ' This group divides the middle box by 100 and writes the × 24 result first. Example:
    ' Text101=50, Text102=20, Text103=3 gives 50 × 0.2 × 3 = 30, so Text106 shows 720 and Text104
    ' shows 360.
    Text106.Text() = Math.Round(Val(Text101.Text()) * (Val(Text102.Text()) / 100) * Val(Text103.Text()) * 24)
    Text104.Text() = Math.Round(Val(Text101.Text()) * (Val(Text102.Text()) / 100) * Val(Text103.Text()) * 12)
    fTextBoxNumberCheck(Text101)
  End Sub

  Private Sub Text102_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text102.TextChanged
    ' This is the same formula as in the Text101 handler. Each of the three inputs carries its own
    ' copy, so a formula change must be made in all three handlers or the results will depend on
    ' which box was edited last.
    Text106.Text() = Math.Round(Val(Text101.Text()) * (Val(Text102.Text()) / 100) * Val(Text103.Text()) * 24)
    Text104.Text() = Math.Round(Val(Text101.Text()) * (Val(Text102.Text()) / 100) * Val(Text103.Text()) * 12)
    fTextBoxNumberCheck(Text102)
  End Sub

  Private Sub Text103_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text103.TextChanged
    Text106.Text() = Math.Round(Val(Text101.Text()) * (Val(Text102.Text()) / 100) * Val(Text103.Text()) * 24)
    Text104.Text() = Math.Round(Val(Text101.Text()) * (Val(Text102.Text()) / 100) * Val(Text103.Text()) * 12)
    fTextBoxNumberCheck(Text103)
  End Sub

  Private Sub Text107_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text107.TextChanged
    ' Text107, Text108 and Text109 use the same divide-by-100 shape, writing Text112 (× 24) and
    ' then Text110 (× 12). Example: 10, 50, 2 gives 10, so the results are 240 and 120.
    Text112.Text() = Math.Round(Val(Text107.Text()) * (Val(Text108.Text()) / 100) * Val(Text109.Text()) * 24)
    Text110.Text() = Math.Round(Val(Text107.Text()) * (Val(Text108.Text()) / 100) * Val(Text109.Text()) * 12)
    fTextBoxNumberCheck(Text107)
  End Sub

  Private Sub Text108_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text108.TextChanged
    Text112.Text() = Math.Round(Val(Text107.Text()) * (Val(Text108.Text()) / 100) * Val(Text109.Text()) * 24)
    Text110.Text() = Math.Round(Val(Text107.Text()) * (Val(Text108.Text()) / 100) * Val(Text109.Text()) * 12)
    fTextBoxNumberCheck(Text108)
  End Sub

  Private Sub Text109_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text109.TextChanged
    Text112.Text() = Math.Round(Val(Text107.Text()) * (Val(Text108.Text()) / 100) * Val(Text109.Text()) * 24)
    Text110.Text() = Math.Round(Val(Text107.Text()) * (Val(Text108.Text()) / 100) * Val(Text109.Text()) * 12)
    fTextBoxNumberCheck(Text109)
  End Sub

  Private Sub Text11_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text11.TextChanged
    ' Here the middle box is divided by 60 and the × 24 result goes to Text16 first. Example:
    ' Text11=4, Text12=15, Text13=2 gives 4 × 0.25 × 2 = 2, so Text16 shows 48 and Text14 shows
    ' 24.
    Text16.Text() = Math.Round(Val(Text11.Text()) * (Val(Text12.Text()) / 60) * Val(Text13.Text()) * 24)
    Text14.Text() = Math.Round(Val(Text11.Text()) * (Val(Text12.Text()) / 60) * Val(Text13.Text()) * 12)
    fTextBoxNumberCheck(Text11)
  End Sub

  Private Sub Text113_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text113.TextChanged
    ' This is a copy of the Text100 formula, kept identical so that editing any of the three boxes
    ' yields the same Text115 and Text117.
    Text115.Text() = Math.Round(Val(Text100.Text()) * (Val(Text113.Text()) / 60) * Val(Text114.Text()) * 12)
    Text117.Text() = Math.Round(Val(Text100.Text()) * (Val(Text113.Text()) / 60) * Val(Text114.Text()) * 24)
    fTextBoxNumberCheck(Text113)
  End Sub

  Private Sub Text114_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text114.TextChanged
    Text115.Text() = Math.Round(Val(Text100.Text()) * (Val(Text113.Text()) / 60) * Val(Text114.Text()) * 12)
    Text117.Text() = Math.Round(Val(Text100.Text()) * (Val(Text113.Text()) / 60) * Val(Text114.Text()) * 24)
    fTextBoxNumberCheck(Text114)
  End Sub

  Private Sub Text118_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text118.TextChanged
    ' Text118, Text119 and Text120 form another divide-by-60 group, writing Text121 (× 12) before
    ' Text123 (× 24). Example: 20, 90, 1 gives 30, so the results are 360 and 720.
    Text121.Text() = Math.Round(Val(Text118.Text()) * (Val(Text119.Text()) / 60) * Val(Text120.Text()) * 12)
    Text123.Text() = Math.Round(Val(Text118.Text()) * (Val(Text119.Text()) / 60) * Val(Text120.Text()) * 24)
    fTextBoxNumberCheck(Text118)
  End Sub

  Private Sub Text119_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text119.TextChanged
    Text121.Text() = Math.Round(Val(Text118.Text()) * (Val(Text119.Text()) / 60) * Val(Text120.Text()) * 12)
    Text123.Text() = Math.Round(Val(Text118.Text()) * (Val(Text119.Text()) / 60) * Val(Text120.Text()) * 24)
    fTextBoxNumberCheck(Text119)
  End Sub

  Private Sub Text12_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text12.TextChanged
    Text16.Text() = Math.Round(Val(Text11.Text()) * (Val(Text12.Text()) / 60) * Val(Text13.Text()) * 24)
    Text14.Text() = Math.Round(Val(Text11.Text()) * (Val(Text12.Text()) / 60) * Val(Text13.Text()) * 12)
    fTextBoxNumberCheck(Text12)
  End Sub

  Private Sub Text120_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text120.TextChanged
    Text121.Text() = Math.Round(Val(Text118.Text()) * (Val(Text119.Text()) / 60) * Val(Text120.Text()) * 12)
    Text123.Text() = Math.Round(Val(Text118.Text()) * (Val(Text119.Text()) / 60) * Val(Text120.Text()) * 24)
    fTextBoxNumberCheck(Text120)
  End Sub

  Private Sub Text126_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text126.TextChanged
    ' Text126, Text127 and Text128 repeat the divide-by-60 group shape for Text129 and Text131.
    ' Rounding happens once per result, after the multiplier is applied.
    Text129.Text() = Math.Round(Val(Text126.Text()) * (Val(Text127.Text()) / 60) * Val(Text128.Text()) * 12)
    Text131.Text() = Math.Round(Val(Text126.Text()) * (Val(Text127.Text()) / 60) * Val(Text128.Text()) * 24)
    fTextBoxNumberCheck(Text126)
  End Sub

  Private Sub Text127_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text127.TextChanged
    Text129.Text() = Math.Round(Val(Text126.Text()) * (Val(Text127.Text()) / 60) * Val(Text128.Text()) * 12)
    Text131.Text() = Math.Round(Val(Text126.Text()) * (Val(Text127.Text()) / 60) * Val(Text128.Text()) * 24)
    fTextBoxNumberCheck(Text127)
  End Sub

  Private Sub Text128_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text128.TextChanged
    Text129.Text() = Math.Round(Val(Text126.Text()) * (Val(Text127.Text()) / 60) * Val(Text128.Text()) * 12)
    Text131.Text() = Math.Round(Val(Text126.Text()) * (Val(Text127.Text()) / 60) * Val(Text128.Text()) * 24)
    fTextBoxNumberCheck(Text128)
  End Sub

  Private Sub Text13_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text13.TextChanged
    Text16.Text() = Math.Round(Val(Text11.Text()) * (Val(Text12.Text()) / 60) * Val(Text13.Text()) * 24)
    Text14.Text() = Math.Round(Val(Text11.Text()) * (Val(Text12.Text()) / 60) * Val(Text13.Text()) * 12)
    fTextBoxNumberCheck(Text13)
  End Sub

  Private Sub Text19_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text19.TextChanged
    ' This group divides the middle box by 180 and takes its third factor from Text23, not from a
    ' neighbouring number. Example: Text19=90, Text20=90, Text23=2 gives 90 × 0.5 × 2 = 90, so
    ' Text26 shows 2160 and Text24 shows 1080.
    Text26.Text() = Math.Round(Val(Text19.Text()) * (Val(Text20.Text()) / 180) * Val(Text23.Text()) * 24)
    Text24.Text() = Math.Round(Val(Text19.Text()) * (Val(Text20.Text()) / 180) * Val(Text23.Text()) * 12)
    fTextBoxNumberCheck(Text19)
  End Sub

  Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
    ' The difference times 7000 is not rounded, and it goes negative when Text2 is greater than
    ' Text1. For example, 180 and 175 give 5 x 7000 = 35000. Both branches run
    ' fTextBoxNumberCheck before they exit.
    If Val(Text2.Text()) <> 0 Then Text3.Text() = (Val(Text1.Text()) - Val(Text2.Text())) * 7000 : fTextBoxNumberCheck(Text2) : Exit Sub
    ' Empty, "0" and non-numeric text all read as 0 and clear Text3.
    If Val(Text2.Text()) = 0 Then Text3.Text() = vbNullString : fTextBoxNumberCheck(Text2) : Exit Sub
  End Sub

  Private Sub Text20_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text20.TextChanged
    Text26.Text() = Math.Round(Val(Text19.Text()) * (Val(Text20.Text()) / 180) * Val(Text23.Text()) * 24)
    Text24.Text() = Math.Round(Val(Text19.Text()) * (Val(Text20.Text()) / 180) * Val(Text23.Text()) * 12)
    fTextBoxNumberCheck(Text20)
  End Sub

  Private Sub Text21_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text21.TextChanged
    ' There is no divisor here: the three values are multiplied directly, with Text27 as the third
    ' factor. Example: Text21=2, Text22=3, Text27=4 gives 24, so Text30 shows 576 and Text28 shows
    ' 288.
    Text30.Text() = Math.Round(Val(Text21.Text()) * Val(Text22.Text()) * Val(Text27.Text()) * 24)
    Text28.Text() = Math.Round(Val(Text21.Text()) * Val(Text22.Text()) * Val(Text27.Text()) * 12)
    fTextBoxNumberCheck(Text21)
  End Sub

  Private Sub Text22_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text22.TextChanged
    Text30.Text() = Math.Round(Val(Text21.Text()) * Val(Text22.Text()) * Val(Text27.Text()) * 24)
    Text28.Text() = Math.Round(Val(Text21.Text()) * Val(Text22.Text()) * Val(Text27.Text()) * 12)
    fTextBoxNumberCheck(Text22)
  End Sub

  Private Sub Text23_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text23.TextChanged
    Text26.Text() = Math.Round(Val(Text19.Text()) * (Val(Text20.Text()) / 180) * Val(Text23.Text()) * 24)
    Text24.Text() = Math.Round(Val(Text19.Text()) * (Val(Text20.Text()) / 180) * Val(Text23.Text()) * 12)
    fTextBoxNumberCheck(Text23)
  End Sub

  Private Sub Text25_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text25.TextChanged
    ' Text25, Text29 and Text35 feed Text47 (× 24) and Text41 (× 12), with Text29 divided by 100.
    ' Example: 200, 25, 1 gives 50, so the results are 1200 and 600.
    Text47.Text() = Math.Round(Val(Text25.Text()) * (Val(Text29.Text()) / 100) * Val(Text35.Text()) * 24)
    Text41.Text() = Math.Round(Val(Text25.Text()) * (Val(Text29.Text()) / 100) * Val(Text35.Text()) * 12)
    fTextBoxNumberCheck(Text25)
  End Sub

  Private Sub Text27_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text27.TextChanged
    Text30.Text() = Math.Round(Val(Text21.Text()) * Val(Text22.Text()) * Val(Text27.Text()) * 24)
    Text28.Text() = Math.Round(Val(Text21.Text()) * Val(Text22.Text()) * Val(Text27.Text()) * 12)
    fTextBoxNumberCheck(Text27)
  End Sub

  Private Sub Text29_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text29.TextChanged
    Text47.Text() = Math.Round(Val(Text25.Text()) * (Val(Text29.Text()) / 100) * Val(Text35.Text()) * 24)
    Text41.Text() = Math.Round(Val(Text25.Text()) * (Val(Text29.Text()) / 100) * Val(Text35.Text()) * 12)
    fTextBoxNumberCheck(Text29)
  End Sub

  Private Sub Text31_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text31.TextChanged
    ' This is a straight product with no divisor, like the Text21 group, writing Text36 (× 24)
    ' then Text34 (× 12). A zero or blank in any of the three boxes makes both results 0.
    Text36.Text() = Math.Round(Val(Text31.Text()) * Val(Text32.Text()) * Val(Text33.Text()) * 24)
    Text34.Text() = Math.Round(Val(Text31.Text()) * Val(Text32.Text()) * Val(Text33.Text()) * 12)
    fTextBoxNumberCheck(Text31)
  End Sub

End Class
