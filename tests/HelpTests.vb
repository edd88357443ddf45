''' <summary>
''' Checks that each Help menu item opens a page whose only text box holds an expected phrase, and
''' that the page's only button closes it with OK. Sheet.WhileModal clicks the item while its timer
''' hands the shown page to a handler that records it, reads its text and presses its button.
''' </summary>
Public Class HelpTests
    <Fact>
    Sub EachHelpItemOpensItsPageAndOKClosesIt()
        ' Entries come in pairs, menu item text then a phrase its page must contain, and the Step
        ' 2 loop reads each pair; Single matches text exactly.
        Dim pages = {"Introduction", "Check if Disqualified", "Validate ", "Unsequential Ranking", "Calculate", "decision values", "Diagnostics", "0T-S"}
        Using f = Sheet.Open()
            For i = 0 To pages.Length - 1 Step 2
                Dim name = pages(i)
                Dim item = f.HelpToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().Single(Function(x) x.Text = name)
                Dim shown As Form = Nothing, text As String = Nothing
                Sheet.WhileModal(f, AddressOf item.PerformClick, Sub(page)
                                                                     shown = page
                                                                     text = page.Controls.OfType(Of TextBox)().Single().Text
                                                                     page.Controls.OfType(Of Button)().Single().PerformClick()
                                                                 End Sub)
                Assert.Contains(pages(i + 1), text)
                Assert.Equal(DialogResult.OK, shown.DialogResult)
                Assert.False(shown.Visible)
            Next
        End Using
    End Sub
End Class
