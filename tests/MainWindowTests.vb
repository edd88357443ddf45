''' <summary>
''' Checks the main window's start state, Reset after a calculation, and Exit, using Sheet's helpers
''' that open a shown form and drive its controls.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Sub StartShowsABlankSheetDatedToday()
        Using f = Sheet.Open()
            Sheet.AssertBlank(f)
            Assert.Equal(Date.Now.ToString("D"), f.UILDateNowLbl.Text)
        End Using
    End Sub

    <Fact>
    Sub ResetAfterACalculationGivesABlankEditableSheet()
        ' The "*" ticks row one's Dq box, so the blank check also proves Reset clears it.
        Using f = Sheet.Calculate("112*", "231", "323")
            f.ResetBtn.PerformClick()
            Sheet.AssertBlank(f)
            Sheet.Enter(f, "112", "231", "323")
            Assert.Empty(Sheet.Press(f, f.CalculateBtn))
            ' Sums come from the entered ranks, e.g. "112" gives 1+1+2 = 4 and first place.
            Assert.Equal({"      |1st    |  4|1P-0T-M", "      |2nd    |  6|2P-0T-M", "      |3rd    |  8|3P-0T-M"}, Sheet.Rows(f, 3))
        End Using
    End Sub

    ''' <summary>Application.Exit ends the message loop and closes every form, so it runs in a domain of its own.</summary>
    <Fact>
    Sub ExitClosesTheMainWindow()
        Dim domain = AppDomain.CreateDomain("Exit", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Try
            domain.DoCallBack(AddressOf ClickExit)
            Assert.Equal("closed", domain.GetData("main window"))
        Finally
            AppDomain.Unload(domain)
        End Try
    End Sub

    Shared Sub ClickExit()
        Dim f = Sheet.Open()
        f.ExitToolStripMenuItem.PerformClick()
        ' The result goes back as domain data that the caller reads with GetData; a still-visible
        ' form or any open form counts as open.
        AppDomain.CurrentDomain.SetData("main window", If(f.Visible OrElse Application.OpenForms.Count > 0, "open", "closed"))
    End Sub
End Class
