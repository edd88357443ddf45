''' <summary>Calculate with a bad sheet: ValidateRanks names the first fault and nothing is calculated.</summary>
Public Class ValidateTests
    ''' <summary>
    ''' Each case gives the one caption expected and the rows to enter; with no rows every rank
    ''' stays "0".
    ''' </summary>
    <Theory>
    <InlineData("No Ranking")>
    <InlineData("Zero Ranking", "120", "212")>
    <InlineData("Duplicate Ranking", "123", "132")>
    <InlineData("No Show with Rank", "123", "N12")>
    <InlineData("Unsequential Ranking", "123", "231", "345")>
    <InlineData("All Zero Rankings", "111", "000", "222")>
    <InlineData("Disqualified & No Show Contestant", "111", "NNN*")>
    Sub EachCheckShowsItsCaptionAndLeavesNoResult(caption As String, ParamArray rows() As String)
        Using f = Sheet.Open()
            Sheet.Enter(f, rows)
            Assert.Equal({caption}, Sheet.Press(f, f.CalculateBtn))
            ' All nine rows' result labels must stay empty, which Row shows as "|||".
            Assert.All(Sheet.Rows(f, 9), Sub(r) Assert.Equal("|||", r))
            Assert.False(f.PrintBtn.Enabled)
            Assert.True(f.CalculateBtn.Enabled)
        End Using
    End Sub

    <Fact>
    Sub AMendedSheetCalculatesAfterAnError()
        Using f = Sheet.Open()
            Sheet.Enter(f, "120", "212")
            Assert.Equal({"Zero Ranking"}, Sheet.Press(f, f.CalculateBtn))
            ' Entering again overwrites both rows, replacing the zero with 1, so the sums become
            ' 1+2+1 = 4 and 2+1+2 = 5.
            Sheet.Enter(f, "121", "212")
            Assert.Empty(Sheet.Press(f, f.CalculateBtn))
            Assert.Equal({"      |1st    |  4|1P-0T-M", "      |2nd    |  5|2P-0T-M"}, Sheet.Rows(f, 2))
        End Using
    End Sub
End Class
