Imports System.Drawing.Printing

Public Class PrintTests

    <Fact>
    Sub Print_ReportIsOnePageDrawnWithoutError()
        Dim f = ShowCalculated()
        ' The page goes to a preview controller rather than to paper, through the print dialog.
        Dim controller As New PreviewPrintController()
        f.PrintDocument1.PrintController = controller
        ' Answer presses the print dialog's accept button. The preview controller then keeps one
        ' page-info entry for each page drawn, so Single checks that the report fits on one page.
        Answer(Sub() f.PrintButton.PerformClick(), Sub(d) d.AcceptButton.PerformClick())
        Assert.Single(controller.GetPreviewPageInfo())
        f.Close()
    End Sub

    <Fact>
    Sub PrintPreview_DrawsTheReportPageIntoThePreview()
        Dim f = ShowForm1()
        Dim previewPages = 0
        AddHandler f.PrintDocument1.PrintPage, Sub() If f.PrintDocument1.PrintController.IsPreview Then previewPages += 1
        Answer(Sub() f.印刷プレビューToolStripBtn.PerformClick(),
               Sub(d)
                   Dim waited = Stopwatch.StartNew()
                   ' The preview draws its page while its window is open, so messages are pumped
                   ' for up to five seconds until a page is counted, and only then is the window
                   ' closed.
                   Do While previewPages = 0 AndAlso waited.Elapsed.TotalSeconds < 5
                       Application.DoEvents()
                   Loop
                   d.Close()
               End Sub)
        Assert.Equal(1, previewPages)
        f.Close()
    End Sub

End Class
