'スタブ: Excel.Application の代わり (この環境には Excel も COM もない)。
'CreateObject("Excel.Application") がこのクラスを作る。mnuPrint が呼ぶメンバーだけを持ち、
'開いたファイルを読み、印刷プレビューとしてシートの行を標準出力に書く。
Namespace Excel

    <ProgId("Excel.Application")> _
    Public Class ExcelApplication
        Public ReadOnly Property Workbooks As New Workbooks
        Public Property Visible As Boolean

        Public ReadOnly Property Application As ExcelApplication
            Get
                Return Me
            End Get
        End Property

        '印刷が失敗したときに呼ばれる。プロセスを持たないので、閉じて見えなくするだけ
        Public Sub Quit()
            Visible = False
        End Sub
    End Class

    Public Class Workbooks
        'ファイルがなければ Excel と同じく失敗する
        Public Function Open(ByVal FileName As String) As Workbook
            Return New Workbook(System.IO.File.ReadAllLines(FileName))
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property ActiveSheet As Worksheet

        Public Sub New(ByVal Rows As String())
            ActiveSheet = New Worksheet(Rows)
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly Rows As String()

        Public Sub New(ByVal Rows As String())
            Me.Rows = Rows
        End Sub

        Public Sub PrintPreview()
            ' Each file line stays one unsplit string here, written to the console, whereas Excel
            ' would open its own preview window.
            For Each Row As String In Rows
                System.Console.WriteLine(Row)
            Next
        End Sub
    End Class

End Namespace
