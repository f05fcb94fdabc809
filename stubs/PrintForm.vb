'スタブ: Visual Basic PowerPacks の PrintForm の代わり (PowerPacks はこの環境のどのレジストリにもない)。
'Form5 が使うメンバーだけを持ち、フォームを DrawToBitmap で描いて PrintDocument で 1 ページ印刷する。

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Property DocumentName As String = "document"
        Public Property Form As Form
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        'フォームの画像を 1 ページとして、PrintAction のとおりに印刷・プレビュー・ファイル出力する
        Public Sub Print()
            Dim image As New Bitmap(Form.Width, Form.Height)
            Form.DrawToBitmap(image, New Rectangle(0, 0, Form.Width, Form.Height))
            Dim doc As New PrintDocument
            doc.DocumentName = DocumentName
            If Not PrinterSettings Is Nothing Then doc.PrinterSettings = PrinterSettings
            AddHandler doc.PrintPage, Sub(sender As Object, e As PrintPageEventArgs) e.Graphics.DrawImage(image, e.MarginBounds.Location)
            Select Case PrintAction
                Case PrintAction.PrintToPreview
                    Using preview As New PrintPreviewDialog
                        preview.Document = doc
                        preview.ShowDialog()
                    End Using
                Case PrintAction.PrintToFile
                    doc.PrinterSettings.PrintToFile = True
                    doc.PrinterSettings.PrintFileName = PrintFileName
                    doc.Print()
                Case Else
                    doc.Print()
            End Select
            image.Dispose()
        End Sub
    End Class

End Namespace
