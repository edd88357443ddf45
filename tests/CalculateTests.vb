''' <summary>Calculate with a good sheet; every expected row is worked out by hand from the rules.</summary>
Public Class CalculateTests
    ''' <summary>
    ''' Six spaces make the empty tie column. A tied row shows " TIE  " here instead, as the cycle
    ''' test further down expects.
    ''' </summary>
    Private Const None As String = "      "

    <Fact>
    Sub MajorityPlacesEachInTurnAndLocksTheSheet()
        ' Each string holds the ranks from Judges A, B and C in that order, so "112" is ranked 1,
        ' 1 and 2.
        Using f = Sheet.Calculate("112", "231", "323", "444")
            ' The sum column is the total of the three ranks, right aligned in three characters.
            ' For example, 1+1+2 gives 4 and 4+4+4 gives 12.
            Assert.Equal({None & "|1st    |  4|1P-0T-M", None & "|2nd    |  6|2P-0T-M", None & "|3rd    |  8|3P-0T-M", None & "|4th    | 12|4P-0T-M"}, Sheet.Rows(f, 4))
            ' Unused rows stay blank. Their note is a single space because DisplayPlaces turns any
            ' note shorter than 4 characters into one space.
            Assert.All(Sheet.Rows(f, 9).Skip(4), Sub(r) Assert.Equal(None & "|       |   | ", r))
            ' Once results are shown, printing is enabled and calculating again, the rank boxes
            ' and the disqualification boxes are all turned off.
            Assert.True(f.PrintBtn.Enabled)
            Assert.False(f.CalculateBtn.Enabled)
            Assert.False(f.JudA1Box.Enabled)
            Assert.False(f.DqCkBox1.Enabled)
            Assert.False(f.DrawLbl.Visible)
        End Using
    End Sub

    <Fact>
    Sub SumsPlaceWhereNoMajorityOrSeveral()
        Using f = Sheet.Calculate("122", "213", "331")
            Assert.Equal({None & "|1st    |  5|1P-0T-S", None & "|2nd    |  6|2P-0T-M", None & "|3rd    |  7|3P-0T-M"}, Sheet.Rows(f, 3))
        End Using
        Using f = Sheet.Calculate("114", "231", "322", "443")
            ' The second and third rows have sums of 6 and 7 but share the same note.
            Assert.Equal({None & "|1st    |  6|1P-0T-M", None & "|2nd    |  6|2P-2T-MS", None & "|3rd    |  7|2P-2T-MS", None & "|4th    | 11|4P-0T-M"}, Sheet.Rows(f, 4))
        End Using
    End Sub

    <Fact>
    Sub TwoWayTieGoesToTheMajorityOfJudges()
        Using f = Sheet.Calculate("123", "231", "314", "442")
            ' The rows "123" and "231" both sum to 6, so their order is settled between the two of
            ' them rather than by the sum.
            Assert.Equal({None & "|1st    |  6|1P-2T-J", None & "|2nd    |  6|1P-2T-J", None & "|3rd    |  8|3P-0T-M", None & "|4th    | 10|4P-0T-M"}, Sheet.Rows(f, 4))
        End Using
    End Sub

    <Fact>
    Sub ThreeWayTieGoesToPlusCountThenDecisionValues()
        Using f = Sheet.Calculate("125", "233", "341", "414", "552")
            Assert.Equal({None & "|1st    |  8|1P-3T-J", None & "|2nd    |  8|1P-3T-J", None & "|3rd    |  8|1P-3T-J", None & "|4th    |  9|4P-0T-M", None & "|5th    | 12|5P-0T-M"}, Sheet.Rows(f, 5))
        End Using
        Using f = Sheet.Calculate("124", "232", "313", "441")
            ' The decimal figures come from FindDecValue. For example, "124" gives 100+50+25=175,
            ' so 1.75, and "232" gives 50+33+50=133, so 1.33. A higher figure wins the higher
            ' place.
            Assert.Equal({None & "|1st    |  7|1P-3T-1.75D", None & "|3rd    |  7|1P-3T-1.33D", None & "|2nd    |  7|1P-3T-1.66D", None & "|4th    |  9|4P-0T-M"}, Sheet.Rows(f, 4))
        End Using
    End Sub

    <Fact>
    Sub ThreeWayCycleIsATie()
        Using f = Sheet.Calculate("123", "231", "312")
            ' Each row gives 100+50+33=183, so all three stay at 1st and are marked TIE. That draw
            ' also makes DisplayPlaces show DrawLbl.
            Assert.Equal(Enumerable.Repeat(" TIE  |1st    |  6|1P-3T-1.83B", 3), Sheet.Rows(f, 3))
            Assert.True(f.DrawLbl.Visible)
        End Using
    End Sub

    <Fact>
    Sub FourWayTieGoesToWinnerLoserOrPairs()
        Using f = Sheet.Calculate("113", "235", "424", "541", "352")
            Assert.Equal({None & "|1st    |  5|1P-0T-M", None & "|3rd    | 10|2P-4T-J", None & "|2nd    | 10|2P-4T-J", None & "|4th    | 10|2P-4T-J", None & "|5th    | 10|2P-4T-J"}, Sheet.Rows(f, 5))
        End Using
        ' One beats the other three: it takes the place and the rest are three tied.
        Using f = Sheet.Calculate("126", "243", "351", "432", "514", "665")
            Assert.Equal({None & "|1st    |  9|1P-4T-J", None & "|4th    |  9|1P-4T-1.08J", None & "|2nd    |  9|1P-4T-1.53D", None & "|3rd    |  9|1P-4T-1.08J", None & "|5th    | 10|5P-0T-M", None & "|6th    | 17|6P-0T-M"}, Sheet.Rows(f, 6))
        End Using
        ' One beats none: it waits while the other three are placed.
        Using f = Sheet.Calculate("126", "234", "315", "441", "552", "663")
            Assert.Equal({None & "|1st    |  9|1P-4T-1.67D", None & "|3rd    |  9|1P-4T-1.08D", None & "|2nd    |  9|1P-4T-1.53D", None & "|4th    |  9|1P-4T-0T-M", None & "|5th    | 12|5P-0T-M", None & "|6th    | 15|6P-0T-M"}, Sheet.Rows(f, 6))
        End Using
    End Sub

    <Fact>
    Sub FiveWayTieHasNoSolutionAndClearsTheSheet()
        Using f = Sheet.Open()
            Sheet.Enter(f, "135", "243", "351", "414", "522")
            ' Calculate shows only this message, and the sheet is then back in its blank entry
            ' state.
            Assert.Equal({"No Solution - Go to Help menu for instructions."}, Sheet.Press(f, f.CalculateBtn))
            Sheet.AssertBlank(f)
        End Using
    End Sub

    <Fact>
    Sub NoShowHasNoSumAndNoPlace()
        Using f = Sheet.Calculate("112", "231", "NNN", "323")
            ' A row of N has no sum and gets the No Show place. The contestant after it still
            ' takes 3rd.
            Assert.Equal({None & "|1st    |  4|1P-0T-M", None & "|2nd    |  6|2P-0T-M", None & "|No Show|   | ", None & "|3rd    |  8|3P-0T-M"}, Sheet.Rows(f, 4))
        End Using
    End Sub

    <Fact>
    Sub DisqualificationMovesThePlacesBelowUp()
        Using f = Sheet.Calculate("112", "231*", "323", "444")
            ' A disqualification switches the place text to two columns. The disqualified row
            ' shows Dq, and each later place moves up one.
            Assert.Equal({None & "|1st  1st|  4|1P-0T-M", None & "|2nd  Dq|  6|2P-0T-M", None & "|3rd  2nd|  8|3P-0T-M", None & "|4th  3rd| 12|4P-0T-M"}, Sheet.Rows(f, 4))
        End Using
        ' Two of three tied contestants disqualified: the one left is no longer tied.
        Using f = Sheet.Calculate("123*", "231*", "312")
            ' Only one tied contestant is left eligible, so none of the rows shows the TIE column.
            Assert.Equal({None & "|1st  Dq|  6|1P-3T-1.83B", None & "|1st  Dq|  6|1P-3T-1.83B", None & "|1st  1st|  6|1P-3T-1.83B"}, Sheet.Rows(f, 3))
            Assert.False(f.DrawLbl.Visible)
        End Using
    End Sub
End Class
