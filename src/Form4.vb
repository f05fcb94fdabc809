' Runs a trial-period check at startup. On load it writes today's date to a "service" file if that
' file is missing, or reads the file's first line into TextBox4, and opens Form1 at once when an
' "ads" file exists. TextBox1 is filtered to letters and digits. Command1 then derives a letter
' sum (Text3), a digit string (Text4) and their total (Text9), and TextChanged handlers cascade
' Text2→Text5, Text4→Text6/Text8/Text9 and Text6→Text7. Text9 = 145 with Text4 = 48 opens Form1;
' otherwise days elapsed decide between Form3 and ending the program.
Option Explicit On

Friend Class Form4

    ''' <summary>
    ''' These names are relative, so Dir and FileOpen resolve them against the process's current
    ''' directory.
    ''' </summary>
    Dim FileName As String = "ads"  '隠しファイル
    Dim decryptoFilePath As String = "service"
    Dim encryptoFilePath As String = "integrity"
    Private _hdd As String

    Private Declare Function Getusername Lib "advapi32.dll" Alias "GetUserNameA" _
 (ByVal lpBuffer As String, ByRef nSize As Integer) As Integer

    Private vbKeyBack As Object
    Private vbKeyDecimal As Object

    ''' <summary>
    ''' The setter both stores the value and mirrors it into Text5.
    ''' </summary>
    Private Property hdd(ByVal key As String) As String
        Get
            Return _hdd
        End Get
        Set(ByVal value As String)
            _hdd = value
            Text5.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Passes a 255-space buffer to GetUserNameA and keeps only the text before the first Chr(0),
    ''' so it relies on the API writing a null terminator.
    ''' </summary>
    Private Function UserName() As String
        Dim UN As String
        Dim UL As Integer
        Dim USER As String
        UN = Space(255)
        UL = Len(UN)
        Call Getusername(UN, UL)
        USER = Strings.Left(UN, InStr(1, UN, Chr(0)) - 1)
        UserName = USER
        Return UserName
    End Function
    Private Sub Form4_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim dateFormat As String
        Dim dateFormat1 As String
        Dim Expire1 As String
        Dim nFile As Short
        Dim FilenameA As String
        Dim TextLine As String
        Dim nFile1 As Integer
        Text13.Text = "metabo"

        'Start
        If Dir(decryptoFilePath, FileAttribute.Normal) = vbNullString Then '復号化ファイルが存在しないとき
            'まず暗号化ファイルを作る
            dateFormat1 = GetSetting("HOGE", "SERIAL", "DATE", "")   ' hogeアプリケーションのserialセクションのデータを読み込む
            ' Each load overwrites the registry DATE with today and clears NO, so the value read
            ' just before is never used afterwards.
            SaveSetting("HOGE", "SERIAL", "DATE", System.DateTime.Today)
            SaveSetting("HOGE", "SERIAL", "NO", "")
            dateFormat1 = System.DateTime.Today
            Expire1 = System.DateTime.Today
            TextBox2.Text = Expire1  '暗号化ファイルの内容
            TextBox4.Text = TextBox2.Text
            nFile = FreeFile()
            ' On first run the file holds today's date, which later becomes the start of the
            ' 30-day count.
            FileOpen(nFile, decryptoFilePath, OpenMode.Output) '暗号化ファイルのパス
            PrintLine(nFile, TextBox4.Text)
            FileClose(nFile)
        ElseIf Dir(decryptoFilePath, FileAttribute.Normal) <> vbNullString Then '暗号化ファイルを読み込む
            dateFormat = GetSetting("HOGE", "SERIAL", "DATE", "")   ' hogeアプリケーションのserialセクションのデータを読み込む
            SaveSetting("HOGE", "SERIAL", "DATE", System.DateTime.Today)
            SaveSetting("HOGE", "SERIAL", "NO", "")
            dateFormat = System.DateTime.Today

            nFile1 = FreeFile()
            FileOpen(nFile1, decryptoFilePath, OpenMode.Input) '暗号化ファイルのパス
            ' Only the first line of the file is read.
            TextLine = LineInput(nFile1)   '暗号化ファイルのデータを取得
            FilenameA = TextLine
            FileClose(nFile1)
            If FilenameA <> "" Then
                TextBox4.Text = FilenameA
            ElseIf FilenameA = "" Then
                ' An empty first line falls back to this fixed date, so the trial is then measured
                ' from it.
                TextBox4.Text = "2010-06-05"
            End If
        End If
        ' When the "ads" file exists, Form1 opens at once and this form is disposed after it
        ' closes.
        If Dir(FileName, FileAttribute.Normal) <> "" Then
            Dim F = New Form1
            Try
                F.ShowDialog()                              ' 追加ダイアログ表示
                ' Runs only after Form1's modal dialog returns.
                Me.Dispose()                                ' 開始フォームを閉じる
            Finally
                If Not F Is Nothing Then
                    DirectCast(F, IDisposable).Dispose()
                End If
            End Try
        End If
    End Sub
    Public Function NumtoAlpha(ByVal n As Integer) As String '数字をアルファベットに変換
        Dim arrResult(51) As Integer
        Dim i As Short
        For i = 1 To Len(Text2.Text)

            arrResult(51) = arrResult(51) + Asc(Mid(Text2.Text, i, 1)) - 64
            Text3.Text = CStr(arrResult(51))

        Next

    End Function
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        '未整形のメータ番号をチェック用のフォームに送る

        Dim i As Short
        Dim ss As String
        Dim arrResult(51) As Integer

        Dim s As String
        Dim s0 As String
        Dim sTmp As String
        Dim sNum As String

        ' Keeps only ASCII letters; a lowercase one uppercases the whole accumulated string, so
        ' "ab1C" gives "ABC".
        For i = 1 To Len(TextBox1.Text)
            sTmp = Mid(TextBox1.Text, i, 1)
            If Asc(sTmp) >= Asc("A") And Asc(sTmp) <= Asc("Z") Then
                s0 = s0 & sTmp
            ElseIf Asc(sTmp) >= Asc("a") And Asc(sTmp) <= Asc("z") Then
                s0 = UCase(s0 & sTmp)
            End If
        Next
        s = s0

        ' Assigning Text2 fires Text2_TextChanged, which updates Text5.
        Text2.Text = s
        'ここまでで2を求める
        For i = 1 To Len(Text2.Text)
            ' Sums letter positions with A=1, so "ABC" gives 1+2+3 = 6 in Text3.
            arrResult(51) = arrResult(51) + Asc(Mid(Text2.Text, i, 1)) - 64
            Text3.Text = CStr(arrResult(51))

        Next
        'ここまでで3を求める

        For i = 1 To Len(TextBox1.Text)

            ss = Mid(TextBox1.Text, i, 1)
            If ss Like "[0-9]" Then
                sNum = sNum & ss
                ' Text4 changes once per digit, so Text4_TextChanged recomputes Text9 for each
                ' partial string; with "AB48", Text9 goes 3+4 = 7, then 3+48 = 51.
                Text4.Text = sNum 'メータ番号から大文字、小文字を削除
            End If

        Next '4を求める
        Dim s2
        If IsNumeric(sNum) Then
            s2 = CDbl(sNum) * 1

        Else
            s2 = ""
        End If
        ' The Or means a mismatch in either value takes the trial branch.
        If Val(Text9.Text) <> 145 Or Val(Text4.Text) <> 48 Then 'パスワードのチェック

            If TextBox4.Text <> "" Then
                Me.Visible = False

                Try
                    Dim D As Date
                    Dim Expire1 As Date
                    Dim tDiff As Long

                    ' Unparseable text jumps to the Catch, which shows the error and still
                    ' continues to Form3.
                    D = CDate(TextBox4.Text)
                    Expire1 = System.DateTime.Today
                    ' Days from the stored date to today; a date stored 10 days ago gives tDiff 10
                    ' and reports 20 days left.
                    tDiff = DateDiff(DateInterval.Day, D, Expire1) 'Expire1が大きいほど、tDiffが大きくなる
                    Select Case tDiff
                        Case 0 To 30
                            MessageBox.Show("試用期間はあと" & (30 - CDbl(tDiff.ToString)) & "日です。")
                        ' End terminates the whole process, so Form3 never opens; a stored date in
                        ' the future ends it silently.
                        Case Is > 30
                            MessageBox.Show(" 試用期間が終了しました。")
                            End
                        Case Is < 0
                            End
                    End Select
                Catch ex As Exception
                    MessageBox.Show("Invalid Date: " & ex.Message)
                End Try

                Dim F = New Form3
                Try
                    F.ShowDialog()
                Finally
                    If Not F Is Nothing Then
                        DirectCast(F, IDisposable).Dispose()
                    End If
                End Try

                Me.Dispose()
                Me.Visible = False
            End If
        ElseIf Val(Text9.Text) = 145 And Val(Text4.Text) = 48 Then
            Me.Visible = False

            If TextBox4.Text <> "" Then
                Dim nFile As Short
                nFile = FreeFile()
                ' Rewrites the file with the date already held in TextBox4, not with today.
                FileOpen(nFile, decryptoFilePath, OpenMode.Output) '暗号化ファイルのパス
                PrintLine(nFile, TextBox4.Text)
                FileClose(nFile)

                MsgBox("  パスワードは" & Text13.Text & " です。記録してください。")

                Dim ff = New Form1
                Try
                    ff.ShowDialog()
                    ' Set after ShowDialog returns, that is, after Form1 has closed.
                    ff.TextBox7.Text = TextBox4.Text
                Finally
                    If Not ff Is Nothing Then
                        DirectCast(ff, IDisposable).Dispose()
                    End If
                End Try
                Me.Dispose()
            End If
        End If
    End Sub
    Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
        '一応英語はアスキーコード順に小さいほうを重み付けしている
        'アルファベットのA=1 B=2 とみたててa=0 A=1で計算

        Dim i As Integer, r As Integer
        Dim s As String, temp As String, ss As String
        Dim tmp As Integer
        Dim current As Integer
        Dim result As Integer

        '大文字に変換、半角文字に変換
        If False Then
            On Error GoTo out_
            s = StrConv(s, vbUpperCase + vbNarrow)

            '文字走査し、小文字を排除、大文字を残す
            For i = 1 To Len(s)
                ss = Mid(s, i, 1)
                If InStr(1, "ABCDEFGHIJKLMNOPQRSTUVWXYZ", ss, vbBinaryCompare) > 0 Then
                    temp = temp & ss
                End If
            Next
            s = temp
        End If
        ' The uppercase-only loop above is inside If False and never runs, so Text2 is used as it
        ' stands.
        r = Len(Text2.Text)
        On Error GoTo out_' オーバーフローのエラー
        For i = 1 To r
            ' Reads Text2 as a base-26 number with A=1..Z=26 and the first letter most
            ' significant; "AB" gives 1×26 + 2 = 28, and characters outside A–Z add 0.
            tmp = tmp + InStr(1, "ABCDEFGHIJKLMNOPQRSTUVWXYZ", Mid(Text2.Text, i, 1), vbBinaryCompare) * 26 ^ (r - i)
        Next

        current = Val(Text5.Text)
        result = tmp

        Text5.Text = CStr(result)
        Exit Sub

' Integer overflow lands here, e.g. eight letters make the first term at least 26^7, and Text5
' then keeps its old value.
out_:
        result = -1
    End Sub
    Private Sub Text4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged
        ' Only a positive digit value is used, so the divisions below never divide by zero.
        If Val(Text4.Text) > 0 Then
            On Error GoTo out_' ゼロ除算のエラー
            ' With Text3 = 6 and Text4 = 48, Text6 becomes 0.125 (firing Text6_TextChanged) and
            ' Text9 becomes 54; a non-numeric Text3 or Text5 jumps to out_ and skips the remaining
            ' assignments.
            Text6.Text = CStr(CDbl(Text3.Text) / CDbl(Text4.Text))
            Text8.Text = CStr(CDbl(Text5.Text) / (CDbl(Text4.Text) * 1000))
            Text9.Text = CStr(Val(Text3.Text) + Val(Text4.Text))
        End If
        Exit Sub
out_:
    End Sub
    ''' <summary>
    ''' Rounds half up to iDigits decimals for positive values and returns 0 otherwise; 0.125 with 2
    ''' gives Int(12.5 + 0.5)/100 = 0.13.
    ''' </summary>
    Public Function ToHalfAdjust(ByVal dValue As Double, ByVal iDigits As Short) As Double
        Dim iRound As Double
        iRound = 10 ^ iDigits

        If dValue > 0 Then
            ToHalfAdjust = Int(dValue * iRound + 0.5) / iRound
        Else
            ToHalfAdjust = 0
        End If
    End Function

    Private Sub Text6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.TextChanged
        Dim d As Double

        d = ToHalfAdjust(CDbl(Text6.Text), 2)
        Text7.Text = CStr(d)
    End Sub
    ''' <summary>
    ''' Set just before writing the filtered text back, so the TextChanged call that this write
    ''' triggers returns at once instead of filtering again.
    ''' </summary>
    Dim flag As Boolean
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If flag Then
            flag = False
            Exit Sub
        End If

        Dim i As Long
        Dim s As String
        Dim ss As String
        For i = 1 To Len(TextBox1.Text)
            ss = Mid(TextBox1.Text, i, 1)
            ' Keeps only ASCII digits and letters, so "a-1 B" becomes "a1B".
            If ss >= "0" And ss <= "9" _
                      Or ss >= "a" And ss <= "z" _
                      Or ss >= "A" And ss <= "Z" Then
                s = s + ss
            End If
        Next
        If TextBox1.Text <> s Then
            flag = True
            TextBox1.Text = s
        End If
    End Sub
End Class
