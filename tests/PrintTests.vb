Imports System.Drawing
Imports System.Drawing.Printing

''' <summary>
''' Print sends both ballots to a preview; its pages are bitmaps in hundredths of an inch, the units the
''' ballots are drawn in. Mono's preview still asks for an installed print queue (stubs/pdf-printer.sh).
''' </summary>
Public Class PrintTests
    <Fact>
    Sub PrintDrawsOnePageOfEachBallotWithTheDqLegend()
        Dim pages = PrintedPages(Sheet.Calculate("112", "231*", "323"))
        Assert.Equal({True, True, True}, {850, 880, 910}.Select(Function(y) Inked(pages.Item1, y)))
        Assert.Equal({False, False, True}, {850, 880, 910}.Select(Function(y) Inked(pages.Item2, y)))
    End Sub

    <Fact>
    Sub WithoutADisqualificationNoLegendIsDrawn()
        Dim pages = PrintedPages(Sheet.Calculate("112", "231", "323"))
        For Each page In {pages.Item1, pages.Item2}
            Assert.True(Inked(page, 380))
            Assert.False({850, 880, 910}.Any(Function(y) Inked(page, y)))
        Next
    End Sub

    ''' <summary>Presses Print on a calculated sheet and returns the one page of the record and of the posting ballot.</summary>
    Private Function PrintedPages(f As Talktab30.MainForm) As Tuple(Of Image, Image)
        Using f
            Dim record As New PreviewPrintController(), posting As New PreviewPrintController()
            f.PrintDocumentRecord.PrintController = record
            f.PrintDocumentPosting.PrintController = posting
            f.PrintBtn.PerformClick()
            Return Tuple.Create(Assert.Single(record.GetPreviewPageInfo()).Image, Assert.Single(posting.GetPreviewPageInfo()).Image)
        End Using
    End Function

    ''' <summary>Whether anything dark was drawn in the line of text that starts at y.</summary>
    Private Function Inked(page As Image, y As Integer) As Boolean
        Dim bitmap = CType(page, Bitmap)
        Return Enumerable.Range(y, 25).Any(Function(row) Enumerable.Range(0, bitmap.Width).Any(Function(x) bitmap.GetPixel(x, row).GetBrightness() < 0.5))
    End Function
End Class
