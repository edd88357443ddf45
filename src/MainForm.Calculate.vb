' Ranks contestants from three judges' rank entries held in shared arrays indexed by contestant.
' The combo box and check box handlers copy each judge's chosen rank and each disqualification
' state into those arrays. The Calculate button validates, then calls CalculateRanks, which builds
' totals and status codes and assigns places 1 to CR in order. For each place it collects
' contestants holding a majority (two of three judges) at or better than that place. It then picks
' the lowest total among them in PlaceByMajRanks, or among all unplaced contestants in
' PlaceBySumRanks when nobody holds a majority, and both hand the resulting group in TIE and FT to
' TieBreaker. Index 10 serves as the "none" marker in MIN, TIE and MAJ.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts on the group left in TIE(1..FT) by the caller. A lone candidate gets place P directly,
    ''' and groups of two to four are tagged and handed to the matching tie routine. A group of five
    ''' or more is left unplaced so the caller can stop and show the five-way tie. FM tells which
    ''' path built the group, 0 meaning PlaceBySumRanks.
    ''' </summary>
    Public Sub TieBreaker()
        FLAGFTH = 0
        ' The tag for a lone candidate records how it won: "0T-S" from sums alone, "0T-M" as the
        ' only majority holder, and "nT-MS" when n majority holders existed and this one had the
        ' lowest total. For example, FM=3 with FT=1 appends "3T-MS".
        If FT = 1 Then
            PL(TIE(1)) = P
            Select Case FM
                Case 0
                    Diag(TIE(1)) = Diag(TIE(1)) & "0T-S"   'awarded solo place
                Case 1
                    Diag(TIE(1)) = Diag(TIE(1)) & "0T-M" 'awarded solo place
                Case 2
                    Diag(TIE(1)) = Diag(TIE(1)) & "2T-MS" 'obviated
                Case 3
                    Diag(TIE(1)) = Diag(TIE(1)) & "3T-MS" 'obviated
                Case 4
                    Diag(TIE(1)) = Diag(TIE(1)) & "4T-MS" 'obviated
                Case 5
                    Diag(TIE(1)) = Diag(TIE(1)) & "5T-MS" 'obviated
                Case 6
                    Diag(TIE(1)) = Diag(TIE(1)) & "6T-MS" 'obviated
                Case 7
                    Diag(TIE(1)) = Diag(TIE(1)) & "7T-MS" 'obviated
                Case 8
                    Diag(TIE(1)) = Diag(TIE(1)) & "8T-MS" 'obviated
                Case 9
                    Diag(TIE(1)) = Diag(TIE(1)) & "9T-MS" 'obviated
            End Select
        ElseIf FT = 2 Then
            ' Cases start at the group size because in the majority path FT counts members of MAJ
            ' and so cannot exceed FM, while FM 0 means the sum path.
            Select Case FM
                Case 0
                    Diag(TIE(1)) = Diag(TIE(1)) & "2T-" 'going to tiebeaker
                    Diag(TIE(2)) = Diag(TIE(2)) & "2T-" 'going to tiebreaker
                Case 2, 3, 4, 5, 6, 7, 8, 9
                    Diag(TIE(1)) = Diag(TIE(1)) & "2T-M" 'going to tiebeaker
                    Diag(TIE(2)) = Diag(TIE(2)) & "2T-M" 'going to tiebreaker
            End Select
            TwoWayTie()
        ElseIf FT = 3 Then
            Select Case FM
                Case 0
                    Diag(TIE(1)) = Diag(TIE(1)) & "3T-" 'going to tiebeaker
                    Diag(TIE(2)) = Diag(TIE(2)) & "3T-" 'going to tiebreaker
                    Diag(TIE(3)) = Diag(TIE(3)) & "3T-" 'going to tiebreaker
                Case 3, 4, 5, 6, 7, 8, 9
                    Diag(TIE(1)) = Diag(TIE(1)) & "3T-M" 'going to tiebeaker
                    Diag(TIE(2)) = Diag(TIE(2)) & "3T-M" 'going to tiebreaker
                    Diag(TIE(3)) = Diag(TIE(3)) & "3T-M" 'going to tiebreaker
            End Select
            ThreeWayTie()
        ElseIf FT = 4 Then
            Select Case FM
                Case 0
                    Diag(TIE(1)) = Diag(TIE(1)) & "4T-" 'going to tiebeaker
                    Diag(TIE(2)) = Diag(TIE(2)) & "4T-" 'going to tiebreaker
                    Diag(TIE(3)) = Diag(TIE(3)) & "4T-" 'going to tiebreaker
                    Diag(TIE(4)) = Diag(TIE(4)) & "4T-" 'going to tiebreaker
                Case 4, 5, 6, 7, 8, 9
                    Diag(TIE(1)) = Diag(TIE(1)) & "4T-M" 'going to tiebeaker
                    Diag(TIE(2)) = Diag(TIE(2)) & "4T-M" 'going to tiebreaker
                    Diag(TIE(3)) = Diag(TIE(3)) & "4T-M" 'going to tiebreaker
                    Diag(TIE(4)) = Diag(TIE(4)) & "4T-M" 'going to tiebreaker
            End Select
            FourWayTie()
            Return
        ElseIf FT = 5 Then
            ' Five tied candidates get no place and no tag here, and FT above 5 matches no branch
            ' at all; CalculateRanks reacts to FT >= 5 after the call.
            Return
        End If
    End Sub

    ''' <summary>
    ''' Used when no unplaced contestant holds a majority at place P. Scans totals upward and takes
    ''' the lowest-numbered unplaced contestant with the smallest total, leaving MIN at 10 if none
    ''' qualifies. It then gathers every unplaced contestant sharing that total into TIE, with FT as
    ''' their count. Example: unplaced totals 7, 5, 5 for contestants 1 to 3 give MIN=2, TIE = 2, 3
    ''' and FT=2, which TieBreaker sends to TwoWayTie.
    ''' </summary>
    Public Sub PlaceBySumRanks()
        MIN = 10
        Dim Y As Integer
        Dim D As Integer
        ' Totals below 3 or above 27 are never selected.
        For Y = 3 To 27
            For D = 1 To CT
                If Tot(D) = Y And PL(D) = 0 Then
                    MIN = D
                    Exit For
                End If
            Next D
            If MIN <> 10 Then Exit For
        Next Y
        ' Refilling TIE with 10 clears candidates left from the previous group, so only the first
        ' FT entries mean anything.
        For Y = 1 To MaxFoes
            TIE(Y) = 10
        Next Y
        FT = 0
        For D = 1 To CT
            ' The scan restarts at contestant 1, so TIE lists the tied contestants in index order,
            ' including MIN itself.
            If Tot(MIN) = Tot(D) And PL(D) = 0 Then
                FT = FT + 1
                TIE(FT) = D
            End If
        Next D
        TieBreaker()
        Return
    End Sub

    ''' <summary>
    ''' Places the majority holders in MAJ(1..FM) one group per pass. Each pass picks the unplaced
    ''' holder with the lowest total, taking the first in MAJ order on equal totals. It then gathers
    ''' every unplaced holder with that same total into TIE. Holders placed by an earlier pass are
    ''' skipped through PL, and a pass that finds none left is skipped.
    ''' </summary>
    Public Sub PlaceByMajRanks()
        Dim M As Integer
        Dim Y As Integer
        Dim D As Integer
        For M = 1 To FM
            MIN = 10
            For Y = 3 To 27
                For D = 1 To FM
                    ' Only MAJ members are searched, so a contestant without a majority is never
                    ' placed here even with a lower total.
                    If Tot(MAJ(D)) = Y And PL(MAJ(D)) = 0 Then
                        MIN = MAJ(D)
                        Exit For
                    End If
                Next D
                If MIN <> 10 Then Exit For
            Next Y
            If MIN = 10 Then Continue For
            For Y = 1 To MaxFoes
                TIE(Y) = 10
            Next Y
            ' Every group after the first takes the next place. P is the loop counter of
            ' CalculateRanks, so that loop resumes after the last place given. Example: at P=2
            ' with holders totalling 6 and 8, the first gets place 2, then P becomes 3 for the
            ' second.
            If M > 1 Then P = P + 1
            FT = 0
            For D = 1 To FM
                If Tot(MIN) = Tot(MAJ(D)) And PL(MAJ(D)) = 0 Then
                    FT = FT + 1
                    TIE(FT) = MAJ(D)
                End If
            Next D
            TieBreaker()
            ' A group of five or more stops all placing; CalculateRanks checks FT again to leave
            ' its own loop.
            If FT >= 5 Then Exit For
        Next M
    End Sub

    ''' <summary>
    ''' Rebuilds every derived value from the judge arrays on each run, then assigns places 1 to CR
    ''' in order. Depends on ValidateRanks having run first, which CalculateBtn_Click enforces.
    ''' </summary>
    Public Sub CalculateRanks()
        ' UILDate takes the label text, the current date in long date format.
        UILDateNowLbl.Text = System.DateTime.Now.ToString("D")
        UILDate = UILDateNowLbl.Text
        For K = 1 To MaxFoes
            Draw(K) = False
        Next K

        For K = 1 To MaxFoes
            Tot(K) = 0
            Total(K) = "   "
            ' Only all three "0" marks a contestant as empty and any "N" as unranked. Both leave
            ' Tot at 0 and a blank total, while a contestant with just one or two "0" entries is
            ' still summed.
            If JudAChr(K) = "0" And JudBChr(K) = "0" And JudCChr(K) = "0" Then
                Total(K) = "   "
            ElseIf JudAChr(K) = "N" Or JudBChr(K) = "N" Or JudCChr(K) = "N" Then
                Total(K) = "   "
            Else
                Tot(K) = JudANum(K) + JudBNum(K) + JudCNum(K)
                Total(K) = Tot(K).ToString("D")
                ' Right-aligns the total to width three, e.g. 5 becomes "  5" and 12 becomes "
                ' 12".
                If Len(Total(K)) = 1 Then
                    Total(K) = "  " & Total(K)
                End If
                If Len(Total(K)) = 2 Then
                    Total(K) = " " & Total(K)
                End If
            End If
        Next K

        ' Slot 10 is the sentinel index used by MIN, MAJ and TIE. A zero total, blank text and PL
        ' 13 keep it from ever counting as an unplaced contestant.
        Tot(10) = 0
        Total(10) = "   "

        For K = 1 To MaxFoes
            PL(K) = 0
            PLT(K) = "      "
            ' PL 0 means still to be placed; 10 and 11 mark excluded contestants, so every placing
            ' loop, which tests PL = 0, skips them.
            If JudAChr(K) = "N" Or JudBChr(K) = "N" Or JudCChr(K) = "N" Then PL(K) = 10
            If JudAChr(K) = "0" And JudBChr(K) = "0" And JudCChr(K) = "0" Then PL(K) = 11
        Next K
        PL(10) = 13
        PLT(10) = "      "

        For h = 1 To MaxFoes
            Diag(h) = " "
        Next h

        For P = 1 To CR
            FLAGSUM = 1
            For I = 1 To MaxFoes
                MAJ(I) = 10
            Next I

            For h = 1 To MaxFoes
                ' A Diag longer than three characters already carries a code from TieBreaker and
                ' is kept; shorter ones are reset to the current place prefix. E.g. a contestant
                ' placed first as "1P-0T-S" keeps it, while an unplaced one goes from "1P-" to
                ' "2P-". The jump lands on Next h.
                If Len(Diag(h)) >= 4 Then GoTo 85
                Select Case P
                    Case 1
                        Diag(h) = "1P-"
                    Case 2
                        Diag(h) = "2P-"
                    Case 3
                        Diag(h) = "3P-"
                    Case 4
                        Diag(h) = "4P-"
                    Case 5
                        Diag(h) = "5P-"
                    Case 6
                        Diag(h) = "6P-"
                    Case 7
                        Diag(h) = "7P-"
                    Case 8
                        Diag(h) = "8P-"
                    Case 9
                        Diag(h) = "9P-"
                End Select
85:         Next h

            ' FM counts the entries of MAJ collected for this place.
            FM = 0

            For I = 1 To P
                For K = 1 To CT
                    If PL(K) = 0 Then
                        ' The checks against MAJ(1) to MAJ(9) stop a contestant from being added
                        ' again at a higher threshold, so MAJ has room for nine at most.
                        If MAJ(1) = K Or MAJ(2) = K Or MAJ(3) = K Or MAJ(4) = K Then GoTo 90
                        If MAJ(5) = K Or MAJ(6) = K Or MAJ(7) = K Or MAJ(8) = K Then GoTo 90
                        If MAJ(9) = K Then GoTo 90
                        If JudANum(K) <= I And JudBNum(K) <= I Then
                            FM = FM + 1
                            MAJ(FM) = K
                            FLAGSUM = 0
                        ElseIf JudBNum(K) <= I And JudCNum(K) <= I Then
                            FM = FM + 1
                            MAJ(FM) = K
                            FLAGSUM = 0
                        ElseIf JudCNum(K) <= I And JudANum(K) <= I Then
                            FM = FM + 1
                            MAJ(FM) = K
                            FLAGSUM = 0
                        End If
                    End If
90:             Next K
            Next I

            ' FLAGSUM stays 1 only when nobody had a majority at or better than P.
            If FLAGSUM = 1 Then
                PlaceBySumRanks()
            Else
                PlaceByMajRanks()
            End If

            ' P may have been advanced inside PlaceByMajRanks, so the next pass continues after
            ' the last place assigned.
            If FT >= 5 Then Exit For
        Next P

        ' When five or more are tied, the five-way display is shown instead of DisplayPlaces.
        If FT >= 5 Then
            Display5WayTie()
            Return
        End If
        DisplayPlaces()
        Return
    End Sub

    ''' <summary>
    ''' Each rank box stores its text, its single character, and then passes that character with the
    ''' matching numeric slot to ConvertChar2Num. Convert.ToChar on a string requires exactly one
    ''' character and throws otherwise. The A, B and C handlers differ only in the judge arrays and
    ''' contestant index.
    ''' </summary>
    Private Sub JudA1Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudA1Box.SelectedIndexChanged
        JudAStr(1) = JudA1Box.Text
        JudAChr(1) = Convert.ToChar(JudA1Box.Text)
        ConvertChar2Num(JudAChr(1), JudANum(1))
    End Sub

    Private Sub JudA2Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudA2Box.SelectedIndexChanged
        JudAStr(2) = JudA2Box.Text
        JudAChr(2) = Convert.ToChar(JudA2Box.Text)
        ConvertChar2Num(JudAChr(2), JudANum(2))
    End Sub

    Private Sub JudA3Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudA3Box.SelectedIndexChanged
        JudAStr(3) = JudA3Box.Text
        JudAChr(3) = Convert.ToChar(JudA3Box.Text)
        ConvertChar2Num(JudAChr(3), JudANum(3))
    End Sub

    Private Sub JudA4Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudA4Box.SelectedIndexChanged
        JudAStr(4) = JudA4Box.Text
        JudAChr(4) = Convert.ToChar(JudA4Box.Text)
        ConvertChar2Num(JudAChr(4), JudANum(4))
    End Sub

    Private Sub JudA5Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudA5Box.SelectedIndexChanged
        JudAStr(5) = JudA5Box.Text
        JudAChr(5) = Convert.ToChar(JudA5Box.Text)
        ConvertChar2Num(JudAChr(5), JudANum(5))
    End Sub

    Private Sub JudA6Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudA6Box.SelectedIndexChanged
        JudAStr(6) = JudA6Box.Text
        JudAChr(6) = Convert.ToChar(JudA6Box.Text)
        ConvertChar2Num(JudAChr(6), JudANum(6))
    End Sub

    Private Sub JudA7Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudA7Box.SelectedIndexChanged
        JudAStr(7) = JudA7Box.Text
        JudAChr(7) = Convert.ToChar(JudA7Box.Text)
        ConvertChar2Num(JudAChr(7), JudANum(7))
    End Sub

    Private Sub JudA8Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudA8Box.SelectedIndexChanged
        JudAStr(8) = JudA8Box.Text
        JudAChr(8) = Convert.ToChar(JudA8Box.Text)
        ConvertChar2Num(JudAChr(8), JudANum(8))
    End Sub

    Private Sub JudA9Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudA9Box.SelectedIndexChanged
        JudAStr(9) = JudA9Box.Text
        JudAChr(9) = Convert.ToChar(JudA9Box.Text)
        ConvertChar2Num(JudAChr(9), JudANum(9))
    End Sub

    Private Sub JudB1Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudB1Box.SelectedIndexChanged
        JudBStr(1) = JudB1Box.Text
        JudBChr(1) = Convert.ToChar(JudB1Box.Text)
        ConvertChar2Num(JudBChr(1), JudBNum(1))
    End Sub

    Private Sub JudB2Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudB2Box.SelectedIndexChanged
        JudBStr(2) = JudB2Box.Text
        JudBChr(2) = Convert.ToChar(JudB2Box.Text)
        ConvertChar2Num(JudBChr(2), JudBNum(2))
    End Sub

    Private Sub JudB3Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudB3Box.SelectedIndexChanged
        JudBStr(3) = JudB3Box.Text
        JudBChr(3) = Convert.ToChar(JudB3Box.Text)
        ConvertChar2Num(JudBChr(3), JudBNum(3))
    End Sub

    Private Sub JudB4Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudB4Box.SelectedIndexChanged
        JudBStr(4) = JudB4Box.Text
        JudBChr(4) = Convert.ToChar(JudB4Box.Text)
        ConvertChar2Num(JudBChr(4), JudBNum(4))
    End Sub

    Private Sub JudB5Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudB5Box.SelectedIndexChanged
        JudBStr(5) = JudB5Box.Text
        JudBChr(5) = Convert.ToChar(JudB5Box.Text)
        ConvertChar2Num(JudBChr(5), JudBNum(5))
    End Sub

    Private Sub JudB6Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudB6Box.SelectedIndexChanged
        JudBStr(6) = JudB6Box.Text
        JudBChr(6) = Convert.ToChar(JudB6Box.Text)
        ConvertChar2Num(JudBChr(6), JudBNum(6))
    End Sub

    Private Sub JudB7Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudB7Box.SelectedIndexChanged
        JudBStr(7) = JudB7Box.Text
        JudBChr(7) = Convert.ToChar(JudB7Box.Text)
        ConvertChar2Num(JudBChr(7), JudBNum(7))
    End Sub

    Private Sub JudB8Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudB8Box.SelectedIndexChanged
        JudBStr(8) = JudB8Box.Text
        JudBChr(8) = Convert.ToChar(JudB8Box.Text)
        ConvertChar2Num(JudBChr(8), JudBNum(8))
    End Sub

    Private Sub JudB9Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudB9Box.SelectedIndexChanged
        JudBStr(9) = JudB9Box.Text
        JudBChr(9) = Convert.ToChar(JudB9Box.Text)
        ConvertChar2Num(JudBChr(9), JudBNum(9))
    End Sub

    Private Sub JudC1Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudC1Box.SelectedIndexChanged
        JudCStr(1) = JudC1Box.Text
        JudCChr(1) = Convert.ToChar(JudC1Box.Text)
        ConvertChar2Num(JudCChr(1), JudCNum(1))
    End Sub

    Private Sub JudC2Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudC2Box.SelectedIndexChanged
        JudCStr(2) = JudC2Box.Text
        JudCChr(2) = Convert.ToChar(JudC2Box.Text)
        ConvertChar2Num(JudCChr(2), JudCNum(2))
    End Sub

    Private Sub JudC3Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudC3Box.SelectedIndexChanged
        JudCStr(3) = JudC3Box.Text
        JudCChr(3) = Convert.ToChar(JudC3Box.Text)
        ConvertChar2Num(JudCChr(3), JudCNum(3))
    End Sub

    Private Sub JudC4Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudC4Box.SelectedIndexChanged
        JudCStr(4) = JudC4Box.Text
        JudCChr(4) = Convert.ToChar(JudC4Box.Text)
        ConvertChar2Num(JudCChr(4), JudCNum(4))
    End Sub

    Private Sub JudC5Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudC5Box.SelectedIndexChanged
        JudCStr(5) = JudC5Box.Text
        JudCChr(5) = Convert.ToChar(JudC5Box.Text)
        ConvertChar2Num(JudCChr(5), JudCNum(5))
    End Sub

    Private Sub JudC6Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudC6Box.SelectedIndexChanged
        JudCStr(6) = JudC6Box.Text
        JudCChr(6) = Convert.ToChar(JudC6Box.Text)
        ConvertChar2Num(JudCChr(6), JudCNum(6))
    End Sub

    Private Sub JudC7Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudC7Box.SelectedIndexChanged
        JudCStr(7) = JudC7Box.Text
        JudCChr(7) = Convert.ToChar(JudC7Box.Text)
        ConvertChar2Num(JudCChr(7), JudCNum(7))
    End Sub

    Private Sub JudC8Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudC8Box.SelectedIndexChanged
        JudCStr(8) = JudC8Box.Text
        JudCChr(8) = Convert.ToChar(JudC8Box.Text)
        ConvertChar2Num(JudCChr(8), JudCNum(8))
    End Sub

    Private Sub JudC9Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JudC9Box.SelectedIndexChanged
        JudCStr(9) = JudC9Box.Text
        JudCChr(9) = Convert.ToChar(JudC9Box.Text)
        ConvertChar2Num(JudCChr(9), JudCNum(9))
    End Sub

    ''' <summary>
    ''' Copies each disqualification box into Dq at the same contestant index as its rank boxes.
    ''' </summary>
    Private Sub DqCkBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DqCkBox1.CheckedChanged
        Dq(1) = DqCkBox1.Checked
    End Sub

    Private Sub DqCkBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DqCkBox2.CheckedChanged
        Dq(2) = DqCkBox2.Checked
    End Sub

    Private Sub DqCkBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DqCkBox3.CheckedChanged
        Dq(3) = DqCkBox3.Checked
    End Sub

    Private Sub DqCkBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DqCkBox4.CheckedChanged
        Dq(4) = DqCkBox4.Checked
    End Sub

    Private Sub DqCkBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DqCkBox5.CheckedChanged
        Dq(5) = DqCkBox5.Checked
    End Sub

    Private Sub DqCkBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DqCkBox6.CheckedChanged
        Dq(6) = DqCkBox6.Checked
    End Sub

    Private Sub DqCkBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DqCkBox7.CheckedChanged
        Dq(7) = DqCkBox7.Checked
    End Sub

    Private Sub DqCkBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DqCkBox8.CheckedChanged
        Dq(8) = DqCkBox8.Checked
    End Sub

    Private Sub DqCkBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DqCkBox9.CheckedChanged
        Dq(9) = DqCkBox9.Checked
    End Sub

    Private Sub UILEventBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UILEventBox.SelectedIndexChanged

    End Sub

    Private Sub DistrictBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DistrictBox.TextChanged

    End Sub

    Private Sub SectionBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SectionBox.TextChanged

    End Sub

    Private Sub RoundBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoundBox.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Prints the record document first, then the posting document, as two separate jobs.
    ''' </summary>
    Private Sub PrintBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBtn.Click
        PrintDocumentRecord.Print()
        PrintDocumentPosting.Print()
    End Sub

    ''' <summary>
    ''' All clearing of entries and results is left to Initialize.
    ''' </summary>
    Private Sub ResetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetBtn.Click
        Initialize()
    End Sub

    ''' <summary>
    ''' Ranks are recalculated only when ValidateRanks leaves FlagBadRank unset.
    ''' </summary>
    Private Sub CalculateBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateBtn.Click
        ValidateRanks()
        If FlagBadRank Then Return
        CalculateRanks()
    End Sub

End Class
