' Settles a four-way tie for placement among entries ranked by three judges, and later adjusts the
' displayed placings for disqualified entries; it also holds two form helpers. FourWayTie works on
' the four entry numbers in TIE(1..4). It tries a two-of-three-judges majority test first, then
' summed decision values. It settles one or two entries itself and hands the rest to ThreeWayTie,
' Place2Win2Lose, DecValuePlaceLast3Tied, TwoWayTie or Low4WayDecRanks, or else declares a
' four-way draw. State is shared through form fields: PL holds place numbers, P the next place to
' give, Diag a trail of letters and totals, PLT the " TIE  " marker and Draw a per-place draw
' flag. BumpPlaces reads PL, Dq and PLT to build the display strings in Place and PLPost.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks the places in order. At each place it marks disqualified entries, clears lone tie
    ''' markers and rewrites every later place to show its original place beside the place it moves
    ''' up to.
    ''' </summary>
    Public Sub BumpPlaces()

        ' Total disqualified entries found at every place up to the current CR; it is not reset
        ' per place, so it says how far each later place moves up.
        Dim Bump As Integer = 0

        ' MaxFoes bounds both the places and the entry indices, but the Select Case tables below
        ' only name places 1 to 9.
        For CR = 1 To MaxFoes
            Dim FIRSTB As Integer = 0                   'First bumped from
            Dim TB As Integer = 0                       'Tied situation before initial bump?
            Dim TIN As Integer = 0                      'Tie index number
            ' Every disqualified entry at place CR adds one to Bump, so two disqualified entries
            ' tied at one place count twice.
            For CT = 1 To MaxFoes
                If PL(CT) = CR And Dq(CT) = True Then
                    Select Case CR                      'disqualified
                        Case 1
                            Place(CT) = "1st  Dq"
                        Case 2
                            Place(CT) = "2nd  Dq"
                        Case 3
                            Place(CT) = "3rd  Dq"
                        Case 4
                            Place(CT) = "4th  Dq"
                        Case 5
                            Place(CT) = "5th  Dq"
                        Case 6
                            Place(CT) = "6th  Dq"
                        Case 7
                            Place(CT) = "7th  Dq"
                        Case 8
                            Place(CT) = "8th  Dq"
                        Case 9
                            Place(CT) = "9th  Dq"
                    End Select
                    ' The tie marker is blanked here so the tie count below no longer sees a
                    ' disqualified entry.
                    PLPost(CT) = "Dq     "
                    PLT(CT) = "      "
                    FIRSTB = CR + 1
                    Bump = Bump + 1
                End If
            Next CT
            ' Counts entries still marked tied at CR once disqualified ones are unmarked; TIN
            ' keeps the last such entry.
            For CT = 1 To MaxFoes
                If PL(CT) = CR And PLT(CT) = " TIE  " Then
                    TB = TB + 1
                    TIN = CT
                End If
            Next CT
            ' A single remaining marker means its tie partners were disqualified, so the survivor
            ' is no longer shown tied and the draw flag for the place is cleared. With no markers
            ' the flag is also cleared; with two or more the draw stands.
            If TB = 1 Then
                PLT(TIN) = "      "
                Draw(CR) = False
            End If
            If TB = 0 Then
                Draw(CR) = False
            End If
            ' The rewrite runs only for a place that held a disqualified entry, and later places
            ' are rewritten again at each later disqualification with the larger Bump. Example: Dq
            ' at 1st and at 3rd. CR=1 makes 4th read "4th  3rd", then CR=3 with Bump 2 makes it
            ' "4th  2nd", while 2nd keeps "2nd  1st". A disqualified entry at a later place is
            ' overwritten with its Dq text when CR reaches it.
            If FIRSTB <> 0 Then
                For irank = FIRSTB To MaxFoes
                    ' Every entry is scanned for each later place, so all entries tied at one
                    ' place are rewritten.
                    For CT = 1 To MaxFoes
                        If PL(CT) = irank Then
                            ' The outer case is Bump and the inner case the original place; the
                            ' new place is irank minus Bump, e.g. Bump 2 and irank 5 give "5th
                            ' 3rd". Combinations that are not listed leave Place and PLPost as
                            ' they were.
                            Select Case Bump
                                Case 1
                                    Select Case irank
                                        Case 2
                                            Place(CT) = "2nd  1st"
                                            PLPost(CT) = "1st    "
                                        Case 3
                                            Place(CT) = "3rd  2nd"
                                            PLPost(CT) = "2nd    "
                                        Case 4
                                            Place(CT) = "4th  3rd"
                                            PLPost(CT) = "3rd    "
                                        Case 5
                                            Place(CT) = "5th  4th"
                                            PLPost(CT) = "4th    "
                                        Case 6
                                            Place(CT) = "6th  5th"
                                            PLPost(CT) = "5th    "
                                        Case 7
                                            Place(CT) = "7th  6th"
                                            PLPost(CT) = "6th    "
                                        Case 8
                                            Place(CT) = "8th  7th"
                                            PLPost(CT) = "7th    "
                                        Case 9
                                            Place(CT) = "9th  8th"
                                            PLPost(CT) = "8th    "
                                    End Select
                                Case 2
                                    Select Case irank
                                        Case 3
                                            Place(CT) = "3rd  1st"
                                            PLPost(CT) = "1st    "
                                        Case 4
                                            Place(CT) = "4th  2nd"
                                            PLPost(CT) = "2nd    "
                                        Case 5
                                            Place(CT) = "5th  3rd"
                                            PLPost(CT) = "3rd    "
                                        Case 6
                                            Place(CT) = "6th  4th"
                                            PLPost(CT) = "4th    "
                                        Case 7
                                            Place(CT) = "7th  5th"
                                            PLPost(CT) = "5th    "
                                        Case 8
                                            Place(CT) = "8th  6th"
                                            PLPost(CT) = "6th    "
                                        Case 9
                                            Place(CT) = "9th  7th"
                                            PLPost(CT) = "7th    "
                                    End Select
                                Case 3
                                    Select Case irank
                                        Case 4
                                            Place(CT) = "4th  1st"
                                            PLPost(CT) = "1st    "
                                        Case 5
                                            Place(CT) = "5th  2nd"
                                            PLPost(CT) = "2nd    "
                                        Case 6
                                            Place(CT) = "6th  3rd"
                                            PLPost(CT) = "3rd    "
                                        Case 7
                                            Place(CT) = "7th  4th"
                                            PLPost(CT) = "4th    "
                                        Case 8
                                            Place(CT) = "8th  5th"
                                            PLPost(CT) = "5th    "
                                        Case 9
                                            Place(CT) = "9th  6th"
                                            PLPost(CT) = "6th    "
                                    End Select
                                Case 4
                                    Select Case irank
                                        Case 5
                                            Place(CT) = "5th  1st"
                                            PLPost(CT) = "1st    "
                                        Case 6
                                            Place(CT) = "6th  2nd"
                                            PLPost(CT) = "2nd    "
                                        Case 7
                                            Place(CT) = "7th  3rd"
                                            PLPost(CT) = "3rd    "
                                        Case 8
                                            Place(CT) = "8th  4th"
                                            PLPost(CT) = "4th    "
                                        Case 9
                                            Place(CT) = "9th  5th"
                                            PLPost(CT) = "5th    "
                                    End Select
                                Case 5
                                    Select Case irank
                                        Case 6
                                            Place(CT) = "6th  1st"
                                            PLPost(CT) = "1st    "
                                        Case 7
                                            Place(CT) = "7th  2nd"
                                            PLPost(CT) = "2nd    "
                                        Case 8
                                            Place(CT) = "8th  3rd"
                                            PLPost(CT) = "3rd    "
                                        Case 9
                                            Place(CT) = "9th  4th"
                                            PLPost(CT) = "4th    "
                                    End Select
                                Case 6
                                    Select Case irank
                                        Case 7
                                            Place(CT) = "7th  1st"
                                            PLPost(CT) = "1st    "
                                        Case 8
                                            Place(CT) = "8th  2nd"
                                            PLPost(CT) = "2nd    "
                                        Case 9
                                            Place(CT) = "9th  3rd"
                                            PLPost(CT) = "3rd    "
                                    End Select
                                Case 7
                                    Select Case irank
                                        Case 8
                                            Place(CT) = "8th  1st"
                                            PLPost(CT) = "1st    "
                                        Case 9
                                            Place(CT) = "9th  2nd"
                                            PLPost(CT) = "2nd    "
                                    End Select
                                Case 8
                                    Select Case irank
                                        Case 9
                                            Place(CT) = "9th  1st"
                                            PLPost(CT) = "1st    "
                                    End Select
                            End Select
                        End If
                    Next CT
                Next irank
            End If
        Next CR

    End Sub
    ''' <summary>
    ''' Shows the message modally, so Initialize runs only after the user dismisses it.
    ''' </summary>
    Public Sub Display5WayTie()

        MessageBox.Show("Five-Way of greater Tie has been found.", "No Solution - Go to Help menu for instructions.", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Initialize()

    End Sub
    ''' <summary>
    ''' Turns off the judge A, B and C boxes for entries 1 to 9, every Dq check box, the event,
    ''' district, round and section boxes and the Calculate button. It then shows PrintResetLbl and
    ''' enables PrintBtn, leaving printing as the only enabled action among these controls.
    ''' </summary>
    Public Sub DisableEdits()

        JudA1Box.Enabled = False
        JudA2Box.Enabled = False
        JudA3Box.Enabled = False
        JudA4Box.Enabled = False
        JudA5Box.Enabled = False
        JudA6Box.Enabled = False
        JudA7Box.Enabled = False
        JudA8Box.Enabled = False
        JudA9Box.Enabled = False
        JudB1Box.Enabled = False
        JudB2Box.Enabled = False
        JudB3Box.Enabled = False
        JudB4Box.Enabled = False
        JudB5Box.Enabled = False
        JudB6Box.Enabled = False
        JudB7Box.Enabled = False
        JudB8Box.Enabled = False
        JudB9Box.Enabled = False
        JudC1Box.Enabled = False
        JudC2Box.Enabled = False
        JudC3Box.Enabled = False
        JudC4Box.Enabled = False
        JudC5Box.Enabled = False
        JudC6Box.Enabled = False
        JudC7Box.Enabled = False
        JudC8Box.Enabled = False
        JudC9Box.Enabled = False
        DqCkBox1.Enabled = False
        DqCkBox2.Enabled = False
        DqCkBox3.Enabled = False
        DqCkBox4.Enabled = False
        DqCkBox5.Enabled = False
        DqCkBox6.Enabled = False
        DqCkBox7.Enabled = False
        DqCkBox8.Enabled = False
        DqCkBox9.Enabled = False
        UILEventBox.Enabled = False
        DistrictBox.Enabled = False
        RoundBox.Enabled = False
        SectionBox.Enabled = False
        CalculateBtn.Enabled = False
        PrintResetLbl.Visible = True
        PrintBtn.Enabled = True

    End Sub
    ''' <summary>
    ''' Expects TIE(1) to TIE(4) to hold the four tied entry numbers and P the first place they
    ''' compete for. Each settling branch ends in Exit Sub after at most one hand-off. The tests
    ''' therefore run in a fixed priority: outright majority winner, majority loser, two-and-two
    ''' split, highest decision total, lowest decision total, a top pair above a bottom pair, and
    ''' finally a full draw.
    ''' </summary>
    Public Sub FourWayTie()
        
        'Apply majority rule test on each team

        ADV(1) = 0
        ADV(2) = 0
        ADV(3) = 0
        ADV(4) = 0
        ' FLAGFTH is cleared on every call, so it is 1 only when the majority-loser branch has
        ' run.
        FLAGFTH = 0

        ' Position CT1 beats CT2 when at least two judges give CT1 the lower rank number, tested
        ' as the pairs A and B, B and C, C and A. The Else chain stops at the first pair that
        ' holds, so each comparison adds at most one. The tests are strict, so an entry never
        ' beats itself and ADV runs from 0 to 3. Example: ranks 1,2,3 against 2,1,4 fail A and B
        ' and fail B and C, but C and A (3<4, 1<2) count one.
        For CT1 = 1 To 4
            For CT2 = 1 To 4
                If JudANum(TIE(CT1)) < JudANum(TIE(CT2)) And JudBNum(TIE(CT1)) < JudBNum(TIE(CT2)) Then
                    ADV(CT1) = ADV(CT1) + 1
                Else
                    If JudBNum(TIE(CT1)) < JudBNum(TIE(CT2)) And JudCNum(TIE(CT1)) < JudCNum(TIE(CT2)) Then
                        ADV(CT1) = ADV(CT1) + 1
                    Else
                        If JudCNum(TIE(CT1)) < JudCNum(TIE(CT2)) And JudANum(TIE(CT1)) < JudANum(TIE(CT2)) Then
                            ADV(CT1) = ADV(CT1) + 1
                        End If
                    End If
                End If
            Next
        Next

        'Pass winner of majority rule test to 3 Way routine

        If ADV(1) = 3 Or ADV(2) = 3 Or ADV(3) = 3 Or ADV(4) = 3 Then
            ' ADV of 3 means the entry beats all three others. It takes place P, gets J in Diag,
            ' and the later positions shift down so TIE(1) to TIE(3) hold the rest for
            ' ThreeWayTie.
            If ADV(1) = 3 Then
                PL(TIE(1)) = P
                Diag(TIE(1)) = Diag(TIE(1)) + "J"
                P = P + 1
                TIE(1) = TIE(2)
                TIE(2) = TIE(3)
                TIE(3) = TIE(4)
                ThreeWayTie()
                Exit Sub
            End If

            ' Earlier positions stay where they are; only the later ones shift down.
            If ADV(2) = 3 Then
                PL(TIE(2)) = P
                Diag(TIE(2)) = Diag(TIE(2)) + "J"
                P = P + 1
                TIE(2) = TIE(3)
                TIE(3) = TIE(4)
                ThreeWayTie()
                Exit Sub
            End If

            If ADV(3) = 3 Then
                PL(TIE(3)) = P
                Diag(TIE(3)) = Diag(TIE(3)) + "J"
                P = P + 1
                TIE(3) = TIE(4)
                ThreeWayTie()
                Exit Sub
            End If

            ' Position 4 already lies outside TIE(1) to TIE(3), so nothing shifts before
            ' ThreeWayTie.
            If ADV(4) = 3 Then
                PL(TIE(4)) = P
                Diag(TIE(4)) = Diag(TIE(4)) + "J"
                P = P + 1
                ThreeWayTie()
                Exit Sub
            End If
        End If

        ' ADV of 0 means the entry beats none of the others. It gets no place here: its entry
        ' number goes to FTH with FLAGFTH set to 1, and the other three are compacted into TIE(1)
        ' to TIE(3) for ThreeWayTie.
        If ADV(1) = 0 Then
            FLAGFTH = 1
            FTH = TIE(1)
            TIE(1) = TIE(2)
            TIE(2) = TIE(3)
            TIE(3) = TIE(4)
            ThreeWayTie()
            Exit Sub
        End If

        If ADV(2) = 0 Then
            FLAGFTH = 1
            FTH = TIE(2)
            TIE(2) = TIE(3)
            TIE(3) = TIE(4)
            ThreeWayTie()
            Exit Sub
        End If

        If ADV(3) = 0 Then
            FLAGFTH = 1
            FTH = TIE(3)
            TIE(3) = TIE(4)
            ThreeWayTie()
            Exit Sub
        End If

        If ADV(4) = 0 Then
            FLAGFTH = 1
            FTH = TIE(4)
            ThreeWayTie()
            Exit Sub
        End If

        ' With no 3 and no 0, two positions having 2 wins is a two-and-two split. A and B get the
        ' positions (1 to 4, not entry numbers) of that pair, and C and D the other two in
        ' ascending order, for Place2Win2Lose.
        If ADV(1) = 2 And ADV(2) = 2 Then
            A = 1
            B = 2
            C = 3
            D = 4
            Place2Win2Lose()
            Exit Sub
        End If

        If ADV(1) = 2 And ADV(3) = 2 Then
            A = 1
            B = 3
            C = 2
            D = 4
            Place2Win2Lose()
            Exit Sub
        End If

        If ADV(1) = 2 And ADV(4) = 2 Then
            A = 1
            B = 4
            C = 2
            D = 3
            Place2Win2Lose()
            Exit Sub
        End If

        If ADV(2) = 2 And ADV(3) = 2 Then
            A = 2
            B = 3
            C = 1
            D = 4
            Place2Win2Lose()
            Exit Sub
        End If

        If ADV(2) = 2 And ADV(4) = 2 Then
            A = 2
            B = 4
            C = 1
            D = 3
            Place2Win2Lose()
            Exit Sub
        End If

        If ADV(3) = 2 And ADV(4) = 2 Then
            A = 3
            B = 4
            C = 1
            D = 2
            Place2Win2Lose()
            Exit Sub
        End If

        'Majority Rule test failed on every team. Apply decision value rule.

        FindDecValue(JudANum(TIE(1)), Jud4ADec(1))
        ' Majority rule settled nothing. FindDecValue is passed each judge's rank for each tied
        ' entry, along with the matching Jud4ADec, Jud4BDec or Jud4CDec slot, indexed by position
        ' in TIE rather than by entry number.
        FindDecValue(JudBNum(TIE(1)), Jud4BDec(1))
        FindDecValue(JudCNum(TIE(1)), Jud4CDec(1))

        FindDecValue(JudANum(TIE(2)), Jud4ADec(2))
        FindDecValue(JudBNum(TIE(2)), Jud4BDec(2))
        FindDecValue(JudCNum(TIE(2)), Jud4CDec(2))

        FindDecValue(JudANum(TIE(3)), Jud4ADec(3))
        FindDecValue(JudBNum(TIE(3)), Jud4BDec(3))
        FindDecValue(JudCNum(TIE(3)), Jud4CDec(3))

        FindDecValue(JudANum(TIE(4)), Jud4ADec(4))
        FindDecValue(JudBNum(TIE(4)), Jud4BDec(4))
        FindDecValue(JudCNum(TIE(4)), Jud4CDec(4))

        'Add decision values

        Jud4TDec(1) = Jud4ADec(1) + Jud4BDec(1) + Jud4CDec(1)
        ' Each position's total is the sum of its three judges' decision values, and these totals
        ' drive every remaining test.
        Jud4TDec(2) = Jud4ADec(2) + Jud4BDec(2) + Jud4CDec(2)
        Jud4TDec(3) = Jud4ADec(3) + Jud4BDec(3) + Jud4CDec(3)
        Jud4TDec(4) = Jud4ADec(4) + Jud4BDec(4) + Jud4CDec(4)

        'Prepare for display of counting sums of decision values

        Diag(TIE(1)) = Diag(TIE(1)) + (Jud4TDec(1) / 100).ToString("F")

        ' Appends the total divided by 100 in fixed-point format, e.g. a total of 250 appends 2.50
        ' under a culture with two decimal digits. The / operator gives a fractional result, so a
        ' total that is not a multiple of 100 keeps its fraction.
        Diag(TIE(2)) = Diag(TIE(2)) + (Jud4TDec(2) / 100).ToString("F")

        Diag(TIE(3)) = Diag(TIE(3)) + (Jud4TDec(3) / 100).ToString("F")

        Diag(TIE(4)) = Diag(TIE(4)) + (Jud4TDec(4) / 100).ToString("F")

        'Pass highest decision value to 3 Way routine.

        If Jud4TDec(1) > Jud4TDec(2) And Jud4TDec(1) > Jud4TDec(3) And Jud4TDec(1) > Jud4TDec(4) Then
            ' A strictly highest total wins place P with D in Diag. TIE and Jud4TDec shift
            ' together so positions 1 to 3 stay paired with their totals for
            ' DecValuePlaceLast3Tied. A shared highest total falls through to the later tests.
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) + "D"
            P = P + 1
            TIE(1) = TIE(2)
            TIE(2) = TIE(3)
            TIE(3) = TIE(4)
            Jud4TDec(1) = Jud4TDec(2)
            Jud4TDec(2) = Jud4TDec(3)
            Jud4TDec(3) = Jud4TDec(4)
            DecValuePlaceLast3Tied()
            Exit Sub
        Else
            If Jud4TDec(2) > Jud4TDec(1) And Jud4TDec(2) > Jud4TDec(3) And Jud4TDec(2) > Jud4TDec(4) Then
                PL(TIE(2)) = P
                Diag(TIE(2)) = Diag(TIE(2)) + "D"
                P = P + 1
                TIE(2) = TIE(3)
                TIE(3) = TIE(4)
                Jud4TDec(2) = Jud4TDec(3)
                Jud4TDec(3) = Jud4TDec(4)
                DecValuePlaceLast3Tied()
                Exit Sub
            Else
                If Jud4TDec(3) > Jud4TDec(1) And Jud4TDec(3) > Jud4TDec(2) And Jud4TDec(3) > Jud4TDec(4) Then
                    PL(TIE(3)) = P
                    Diag(TIE(3)) = Diag(TIE(3)) + "D"
                    P = P + 1
                    TIE(3) = TIE(4)
                    Jud4TDec(3) = Jud4TDec(4)
                    DecValuePlaceLast3Tied()
                    Exit Sub
                Else
                    If Jud4TDec(4) > Jud4TDec(1) And Jud4TDec(4) > Jud4TDec(2) And Jud4TDec(4) > Jud4TDec(3) Then
                        PL(TIE(4)) = P
                        Diag(TIE(4)) = Diag(TIE(4)) + "D"
                        P = P + 1
                        ' Position 4 is already last, so nothing shifts.
                        DecValuePlaceLast3Tied()
                        Exit Sub
                    End If
                End If
            End If
        End If

        'No team was upgraded or advanced. Apply minority rule test.

        If Jud4TDec(1) < Jud4TDec(2) And Jud4TDec(1) < Jud4TDec(3) And Jud4TDec(1) < Jud4TDec(4) Then
            ' A strictly lowest total is held in Low4Way while the other three are compacted with
            ' their totals and resolved by DecValuePlaceLast3Tied. Only after that call is P
            ' advanced by one and given to Low4Way, so its place follows whatever P the three-way
            ' routine leaves.
            Low4Way = TIE(1)
            TIE(1) = TIE(2)
            TIE(2) = TIE(3)
            TIE(3) = TIE(4)
            Jud4TDec(1) = Jud4TDec(2)
            Jud4TDec(2) = Jud4TDec(3)
            Jud4TDec(3) = Jud4TDec(4)
            DecValuePlaceLast3Tied()
            P = P + 1
            PL(Low4Way) = P
            Diag(Low4Way) = Diag(Low4Way) + "D"
            Exit Sub
        Else
            If Jud4TDec(2) < Jud4TDec(1) And Jud4TDec(2) < Jud4TDec(3) And Jud4TDec(2) < Jud4TDec(4) Then
                Low4Way = TIE(2)
                TIE(2) = TIE(3)
                TIE(3) = TIE(4)
                Jud4TDec(2) = Jud4TDec(3)
                Jud4TDec(3) = Jud4TDec(4)
                DecValuePlaceLast3Tied()
                P = P + 1
                PL(Low4Way) = P
                Diag(Low4Way) = Diag(Low4Way) + "D"
                Exit Sub
            Else
                If Jud4TDec(3) < Jud4TDec(1) And Jud4TDec(3) < Jud4TDec(2) And Jud4TDec(3) < Jud4TDec(4) Then
                    Low4Way = TIE(3)
                    TIE(3) = TIE(4)
                    Jud4TDec(3) = Jud4TDec(4)
                    DecValuePlaceLast3Tied()
                    P = P + 1
                    PL(Low4Way) = P
                    Diag(Low4Way) = Diag(Low4Way) + "D"
                    Exit Sub
                Else
                    If Jud4TDec(4) < Jud4TDec(1) And Jud4TDec(4) < Jud4TDec(2) And Jud4TDec(4) < Jud4TDec(3) Then
                        Low4Way = TIE(4)
                        DecValuePlaceLast3Tied()
                        P = P + 1
                        PL(Low4Way) = P
                        Diag(Low4Way) = Diag(Low4Way) + "D"
                        Exit Sub
                    End If
                End If
            End If
        End If

        'No team advanced or was upgraded. No team failed to advance. 
        'Perform low4way two way on 4th and 3rd lowest low4way.

        If Jud4TDec(1) > Jud4TDec(3) And Jud4TDec(1) > Jud4TDec(4) And Jud4TDec(1) = Jud4TDec(2) Then
            ' Reached only when no total is strictly highest or lowest; e.g. totals 300, 300, 200,
            ' 200 take this first branch. In each branch the low pair's entry numbers go to
            ' Low4WayA and Low4WayB and the top pair moves into TIE(1) and TIE(2) for TwoWayTie.
            ' The low pair and their totals are then put in positions 1 and 2 for Low4WayDecRanks.
            Low4WayA = TIE(3)
            Low4WayB = TIE(4)
            TwoWayTie()
            TIE(1) = Low4WayA
            TIE(2) = Low4WayB
            Jud4TDec(1) = Jud4TDec(3)
            Jud4TDec(2) = Jud4TDec(4)
            Low4WayDecRanks()
            Exit Sub
        Else
            If Jud4TDec(1) > Jud4TDec(2) And Jud4TDec(1) > Jud4TDec(4) And Jud4TDec(1) = Jud4TDec(3) Then
                Low4WayA = TIE(2)
                Low4WayB = TIE(4)
                TIE(2) = TIE(3)
                TwoWayTie()
                TIE(1) = Low4WayA
                TIE(2) = Low4WayB
                Jud4TDec(1) = Jud4TDec(2)
                Jud4TDec(2) = Jud4TDec(4)
                Low4WayDecRanks()
                Exit Sub
            Else
                If Jud4TDec(1) > Jud4TDec(2) And Jud4TDec(1) > Jud4TDec(3) And Jud4TDec(1) = Jud4TDec(4) Then
                    Low4WayA = TIE(2)
                    Low4WayB = TIE(3)
                    TIE(2) = TIE(4)
                    TwoWayTie()
                    TIE(1) = Low4WayA
                    TIE(2) = Low4WayB
                    Jud4TDec(1) = Jud4TDec(2)
                    Jud4TDec(2) = Jud4TDec(3)
                    Low4WayDecRanks()
                    Exit Sub
                Else
                    If Jud4TDec(2) > Jud4TDec(1) And Jud4TDec(2) > Jud4TDec(4) And Jud4TDec(2) = Jud4TDec(3) Then
                        Low4WayA = TIE(1)
                        Low4WayB = TIE(4)
                        TIE(1) = TIE(2)
                        TIE(2) = TIE(3)
                        TwoWayTie()
                        TIE(1) = Low4WayA
                        TIE(2) = Low4WayB
                        ' Position 1 already holds this low entry's total, so it keeps its value
                        ' and only position 2 takes the other low total.
                        Jud4TDec(1) = Jud4TDec(1)
                        Jud4TDec(2) = Jud4TDec(4)
                        Low4WayDecRanks()
                        Exit Sub
                    Else
                        If Jud4TDec(2) > Jud4TDec(1) And Jud4TDec(2) > Jud4TDec(3) And Jud4TDec(2) = Jud4TDec(4) Then
                            Low4WayA = TIE(1)
                            Low4WayB = TIE(3)
                            TIE(1) = TIE(2)
                            TIE(2) = TIE(4)
                            TwoWayTie()
                            TIE(1) = Low4WayA
                            TIE(2) = Low4WayB
                            Jud4TDec(1) = Jud4TDec(1)
                            Jud4TDec(2) = Jud4TDec(3)
                            Low4WayDecRanks()
                            Exit Sub
                        Else
                            If Jud4TDec(3) > Jud4TDec(1) And Jud4TDec(3) > Jud4TDec(2) And Jud4TDec(3) = Jud4TDec(4) Then
                                Low4WayA = TIE(1)
                                Low4WayB = TIE(2)
                                TIE(1) = TIE(3)
                                TIE(2) = TIE(4)
                                TwoWayTie()
                                TIE(1) = Low4WayA
                                TIE(2) = Low4WayB
                                Jud4TDec(1) = Jud4TDec(1)
                                Jud4TDec(2) = Jud4TDec(2)
                                Low4WayDecRanks()
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If
        End If

        'No advance, no upgrade, no Low4Way and Low4Way 2-way tie failed. Accept 4-way Tie and process.

        Draw(P) = True                                        'Display draw
        ' Every test failed, for instance when all four totals are equal. All four share place P,
        ' carry the " TIE  " marker that BumpPlaces counts, and get B in Diag; P then moves on by
        ' three rather than one.
        PLT(TIE(1)) = " TIE  "
        PLT(TIE(2)) = " TIE  "
        PLT(TIE(3)) = " TIE  "
        PLT(TIE(4)) = " TIE  "
        PL(TIE(1)) = P
        Diag(TIE(1)) = Diag(TIE(1)) + "B"
        PL(TIE(2)) = P
        Diag(TIE(2)) = Diag(TIE(2)) + "B"
        PL(TIE(3)) = P
        Diag(TIE(3)) = Diag(TIE(3)) + "B"
        PL(TIE(4)) = P
        Diag(TIE(4)) = Diag(TIE(4)) + "B"
        P = P + 3

    End Sub
End Class
