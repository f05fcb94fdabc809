'スタブ: Visual Basic PowerPacks の PrintForm の代わり (PowerPacks はこの環境のどのレジストリにもない)。
'Form5 が使うメンバーだけを持ち、画面に出ているフォームを写し取って PrintDocument で 1 ページ印刷する。
'(Mono の DrawToBitmap は子コントロールを描かず、白紙になる。)

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    ''' <summary>
    ''' Only the parameterless Print exists in this stub, while the PowerPacks class also has Print
    ''' overloads that take a form and a PrintOption.
    ''' </summary>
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
            Application.DoEvents() 'メニューを閉じ、フォームを描き終えてから写す
            Dim area As Rectangle = Form.RectangleToScreen(Form.ClientRectangle)
            area.Intersect(Screen.GetBounds(area)) '画面の外にはみ出た部分は写せない
            Dim image As New Bitmap(area.Width, area.Height)
            Using g As Graphics = Graphics.FromImage(image)
                g.CopyFromScreen(area.Location, Point.Empty, area.Size)
            End Using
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
