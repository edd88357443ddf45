' Breaks ties among competitors whose indices sit in TIE. It writes each one's final place into
' PL, moves the shared place counter P, and appends a letter to Diag that records how the place
' was settled: "J" from per-judge comparisons of JudANum, JudBNum and JudCNum (a lower number
' wins), "D" from decimal totals (a higher total wins), and "B" for an unbroken draw. ThreeWayTie
' tries a head-to-head count first, then decimal totals, and hands any pair left over to TwoWayTie
' after moving that pair into TIE(1) and TIE(2). Most routines take P as the first place to hand
' out and return with P on the last place they gave; Low4WayDecRanks instead steps P before each
' placement. TIE is rewritten during untying, and FLAGFTH makes the two-way and draw paths place
' FTH right after the group.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Orders TIE(1..3) by Jud4TDec(1..3), the decimal totals held by position in TIE, highest
    ''' first, marking each "D". A strict order fills P, P+1 and P+2 and leaves P on the last. A
    ''' unique top with an equal pair places the top and passes the pair to TwoWayTie. A unique
    ''' bottom with an equal pair lets TwoWayTie place the pair first and puts the bottom one place
    ''' after it. When all three totals are equal no branch matches and nothing is placed.
    ''' </summary>
    Sub DecValuePlaceLast3Tied()
        ' Example: totals 300, 250, 200 with P = 4 give TIE(1) place 4, TIE(2) place 5 and TIE(3)
        ' place 6, and P ends at 6.
        If (Jud4TDec(1) > Jud4TDec(2) And Jud4TDec(1) > Jud4TDec(3) And Jud4TDec(2) > Jud4TDec(3)) Then
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            Exit Sub
        ElseIf (Jud4TDec(1) > Jud4TDec(2) And Jud4TDec(1) > Jud4TDec(3) And Jud4TDec(3) > Jud4TDec(2)) Then
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            Exit Sub
        ElseIf (Jud4TDec(1) > Jud4TDec(2) And Jud4TDec(1) > Jud4TDec(3) And Jud4TDec(2) = Jud4TDec(3)) Then
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            TIE(1) = TIE(2)
            TIE(2) = TIE(3)
            TwoWayTie()
            Exit Sub
        ElseIf (Jud4TDec(2) > Jud4TDec(1) And Jud4TDec(2) > Jud4TDec(3) And Jud4TDec(1) > Jud4TDec(3)) Then
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            Exit Sub
        ElseIf (Jud4TDec(2) > Jud4TDec(1) And Jud4TDec(2) > Jud4TDec(3) And Jud4TDec(3) > Jud4TDec(1)) Then
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            Exit Sub

        ElseIf (Jud4TDec(2) > Jud4TDec(1) And Jud4TDec(2) > Jud4TDec(3) And Jud4TDec(1) = Jud4TDec(3)) Then
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            TIE(2) = TIE(3)
            TwoWayTie()
            Exit Sub
        ElseIf (Jud4TDec(3) > Jud4TDec(1) And Jud4TDec(3) > Jud4TDec(2) And Jud4TDec(1) > Jud4TDec(2)) Then
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            Exit Sub
        ElseIf (Jud4TDec(3) > Jud4TDec(1) And Jud4TDec(3) > Jud4TDec(2) And Jud4TDec(2) > Jud4TDec(1)) Then
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            Exit Sub
        ElseIf (Jud4TDec(3) > Jud4TDec(1) And Jud4TDec(3) > Jud4TDec(2) And Jud4TDec(1) = Jud4TDec(2)) Then
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            TwoWayTie()
            Exit Sub

        ElseIf (Jud4TDec(1) < Jud4TDec(2) And Jud4TDec(1) < Jud4TDec(3) And Jud4TDec(2) > Jud4TDec(3)) Then
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            Exit Sub
        ElseIf (Jud4TDec(1) < Jud4TDec(2) And Jud4TDec(1) < Jud4TDec(3) And Jud4TDec(3) > Jud4TDec(2)) Then
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            Exit Sub
        ElseIf (Jud4TDec(1) < Jud4TDec(2) And Jud4TDec(1) < Jud4TDec(3) And Jud4TDec(2) = Jud4TDec(3)) Then
            Low3Way = TIE(1)
            TIE(1) = TIE(2)
            TIE(2) = TIE(3)
            TwoWayTie()
            ' P is stepped past the pair's last place, which TwoWayTie leaves P on, before the
            ' saved competitor is placed.
            P = P + 1
            PL(Low3Way) = P
            Diag(Low3Way) = Diag(Low3Way) & "D"

            Exit Sub
        ElseIf (Jud4TDec(2) < Jud4TDec(1) And Jud4TDec(2) < Jud4TDec(3) And Jud4TDec(1) > Jud4TDec(3)) Then
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            Exit Sub
        ElseIf (Jud4TDec(2) < Jud4TDec(1) And Jud4TDec(2) < Jud4TDec(3) And Jud4TDec(3) > Jud4TDec(1)) Then
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            Exit Sub
        ElseIf (Jud4TDec(2) < Jud4TDec(1) And Jud4TDec(2) < Jud4TDec(3) And Jud4TDec(1) = Jud4TDec(3)) Then
            Low3Way = TIE(2)
            TIE(2) = TIE(3)
            TwoWayTie()
            P = P + 1
            PL(Low3Way) = P
            Diag(Low3Way) = Diag(Low3Way) & "D"
            Exit Sub
        ElseIf (Jud4TDec(3) < Jud4TDec(1) And Jud4TDec(3) < Jud4TDec(2) And Jud4TDec(1) > Jud4TDec(2)) Then
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            Exit Sub
        ElseIf (Jud4TDec(3) < Jud4TDec(1) And Jud4TDec(3) < Jud4TDec(2) And Jud4TDec(2) > Jud4TDec(1)) Then
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            Exit Sub
        ElseIf (Jud4TDec(3) < Jud4TDec(1) And Jud4TDec(3) < Jud4TDec(2) And Jud4TDec(1) = Jud4TDec(2)) Then
            Low3Way = TIE(3)
            TwoWayTie()
            P = P + 1
            PL(Low3Way) = P
            Diag(Low3Way) = Diag(Low3Way) & "D"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Places the last two of a tied group by Jud4TDec(1) and Jud4TDec(2), higher first. P is
    ''' stepped before each placement, so the caller leaves P on the last place already given.
    ''' Example: entering with P = 6 and totals 180 and 220 puts TIE(2) at 7 and TIE(1) at 8.
    ''' </summary>
    Sub Low4WayDecRanks()
        If Jud4TDec(1) > Jud4TDec(2) Then
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
        End If
        ' The three tests are mutually exclusive and none of the blocks changes Jud4TDec, so
        ' exactly one block runs.
        If Jud4TDec(2) > Jud4TDec(1) Then
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
        End If
        If Jud4TDec(1) = Jud4TDec(2) Then
            P = P + 1
            ' TwoWayTie places from the already-stepped P, so the first of the pair lands one past
            ' the caller's P.
            TwoWayTie()
        End If
    End Sub

    '-----------J FINISH

    Sub Place2Win2Lose()
        ' Settles two separate pairs, TIE(A) against TIE(B) and then TIE(C) against TIE(D). The AB
        ' pair goes first so the CD pair takes the places after it. PlaceFoesAB leaves P one past
        ' its second place and the CD placers do not, so P ends on the last place given. Example:
        ' P = 1 gives the AB pair 1 and 2, the CD pair 3 and 4, and P ends at 4.
        CompareFoesAB()
        CompareFoesCD()
        Exit Sub
    End Sub

    ''' <summary>
    ''' A, B, C and D are index variables into TIE. TIE(A) ranks ahead when any two of the three
    ''' judges both give it the lower number, and the reverse tests put TIE(B) ahead. When every
    ''' judge's numbers differ, two of the three judges must agree in direction, so one test holds.
    ''' Equal numbers can leave every test false, the pair unplaced and P unmoved.
    ''' </summary>
    Sub CompareFoesAB()
        If (JudANum(TIE(A)) < JudANum(TIE(B)) And JudBNum(TIE(A)) < JudBNum(TIE(B))) Then
            PlaceFoesAB()
            Exit Sub
        ElseIf (JudBNum(TIE(A)) < JudBNum(TIE(B)) And JudCNum(TIE(A)) < JudCNum(TIE(B))) Then
            PlaceFoesAB()
            Exit Sub
        ElseIf (JudCNum(TIE(A)) < JudCNum(TIE(B)) And JudANum(TIE(A)) < JudANum(TIE(B))) Then
            PlaceFoesAB()
            Exit Sub
        ElseIf (JudANum(TIE(A)) > JudANum(TIE(B)) And JudBNum(TIE(A)) > JudBNum(TIE(B))) Then
            PlaceFoesBA()
            Exit Sub
        ElseIf (JudBNum(TIE(A)) > JudBNum(TIE(B)) And JudCNum(TIE(A)) > JudCNum(TIE(B))) Then
            PlaceFoesBA()
            Exit Sub
        ElseIf (JudCNum(TIE(A)) > JudCNum(TIE(B)) And JudANum(TIE(A)) > JudANum(TIE(B))) Then
            PlaceFoesBA()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same two-of-three judge majority as CompareFoesAB, applied to TIE(C) and TIE(D).
    ''' </summary>
    Sub CompareFoesCD()
        If (JudANum(TIE(C)) < JudANum(TIE(D)) And JudBNum(TIE(C)) < JudBNum(TIE(D))) Then
            PlaceFoesCD()
            Exit Sub
        ElseIf (JudBNum(TIE(C)) < JudBNum(TIE(D)) And JudCNum(TIE(C)) < JudCNum(TIE(D))) Then
            PlaceFoesCD()
            Exit Sub
        ElseIf (JudCNum(TIE(C)) < JudCNum(TIE(D)) And JudANum(TIE(C)) < JudANum(TIE(D))) Then
            PlaceFoesCD()
            Exit Sub
        ElseIf (JudANum(TIE(C)) > JudANum(TIE(D)) And JudBNum(TIE(C)) > JudBNum(TIE(D))) Then
            PlaceFoesDC()
            Exit Sub
        ElseIf (JudBNum(TIE(C)) > JudBNum(TIE(D)) And JudCNum(TIE(C)) > JudCNum(TIE(D))) Then
            PlaceFoesDC()
            Exit Sub
        ElseIf (JudCNum(TIE(C)) > JudCNum(TIE(D)) And JudANum(TIE(C)) > JudANum(TIE(D))) Then
            PlaceFoesDC()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Gives TIE(A) place P and TIE(B) place P+1, both marked "J". P is left on the next free place
    ''' so CompareFoesCD continues from it.
    ''' </summary>
    Sub PlaceFoesAB()
        PL(TIE(A)) = P
        Diag(TIE(A)) = Diag(TIE(A)) & "J"
        P = P + 1
        PL(TIE(B)) = P
        Diag(TIE(B)) = Diag(TIE(B)) & "J"
        P = P + 1
        Exit Sub
    End Sub

    ''' <summary>
    ''' Mirror of PlaceFoesAB with TIE(B) ahead; P again ends one past the second place.
    ''' </summary>
    Sub PlaceFoesBA()
        PL(TIE(B)) = P
        Diag(TIE(B)) = Diag(TIE(B)) & "J"
        P = P + 1
        PL(TIE(A)) = P
        Diag(TIE(A)) = Diag(TIE(A)) & "J"
        P = P + 1
        Exit Sub
    End Sub

    ''' <summary>
    ''' Places TIE(C) and then TIE(D). Unlike the AB placers it does not step P after the second,
    ''' leaving P on the last place given.
    ''' </summary>
    Sub PlaceFoesCD()
        PL(TIE(C)) = P
        Diag(TIE(C)) = Diag(TIE(C)) & "J"
        P = P + 1
        PL(TIE(D)) = P
        Diag(TIE(D)) = Diag(TIE(D)) & "J"
        Exit Sub
    End Sub

    ''' <summary>
    ''' Mirror of PlaceFoesCD with TIE(D) ahead.
    ''' </summary>
    Sub PlaceFoesDC()
        PL(TIE(D)) = P
        Diag(TIE(D)) = Diag(TIE(D)) & "J"
        P = P + 1
        PL(TIE(C)) = P
        Diag(TIE(C)) = Diag(TIE(C)) & "J"
        Exit Sub
    End Sub
    '-------------ThreeWayTie

    Sub ThreeWayTie()
        ' Settles three competitors in TIE(1..3). Head-to-head wins are counted first; a
        ' competitor with strictly the most is placed and the other two go to TwoWayTie. Otherwise
        ' decimal totals decide, and three equal totals end in a shared place.
        Dim K As Integer
        ' Plus is indexed by competitor number, not by TIE position. Every slot up to MaxFoes is
        ' cleared so counts from an earlier tie do not carry over; the reset covers only TIE
        ' values from 1 to MaxFoes.
        For K = 1 To MaxFoes
            Plus(K) = 0
        Next K
        '----------Plus Values---------
        ' 1st Place 
        If (JudANum(TIE(1)) < JudANum(TIE(2))) Then
            ' A competitor scores one Plus for every judge and every opponent where its judge
            ' number is lower, so the maximum is 6 (3 judges times 2 opponents). With all numbers
            ' distinct, each judge awards exactly 3 points, so the three counts sum to 9. Example:
            ' counts of 5, 3 and 1 place TIE(1) first.
            Plus(TIE(1)) = Plus(TIE(1)) + 1
        End If
        If (JudANum(TIE(1)) < JudANum(TIE(3))) Then
            Plus(TIE(1)) = Plus(TIE(1)) + 1
        End If
        If (JudBNum(TIE(1)) < JudBNum(TIE(2))) Then
            Plus(TIE(1)) = Plus(TIE(1)) + 1
        End If
        If (JudBNum(TIE(1)) < JudBNum(TIE(3))) Then
            Plus(TIE(1)) = Plus(TIE(1)) + 1
        End If
        If (JudCNum(TIE(1)) < JudCNum(TIE(2))) Then
            Plus(TIE(1)) = Plus(TIE(1)) + 1
        End If
        If (JudCNum(TIE(1)) < JudCNum(TIE(3))) Then
            Plus(TIE(1)) = Plus(TIE(1)) + 1
        End If
        'Establishing Plus scores to the second participant (TIE2N <> TIE1N) 


        If (JudANum(TIE(2)) < JudANum(TIE(1))) Then
            Plus(TIE(2)) = Plus(TIE(2)) + 1
        End If
        If (JudANum(TIE(2)) < JudANum(TIE(3))) Then
            Plus(TIE(2)) = Plus(TIE(2)) + 1
        End If
        If (JudBNum(TIE(2)) < JudBNum(TIE(1))) Then
            Plus(TIE(2)) = Plus(TIE(2)) + 1
        End If
        If (JudBNum(TIE(2)) < JudBNum(TIE(3))) Then
            Plus(TIE(2)) = Plus(TIE(2)) + 1
        End If
        If (JudCNum(TIE(2)) < JudCNum(TIE(1))) Then
            Plus(TIE(2)) = Plus(TIE(2)) + 1
        End If
        If (JudCNum(TIE(2)) < JudCNum(TIE(3))) Then
            Plus(TIE(2)) = Plus(TIE(2)) + 1
        End If
        'Establishing Plus scores to the third participant ( TIE3N <> TIE1N,Tie2N )
        If (JudANum(TIE(3)) < JudANum(TIE(1))) Then
            Plus(TIE(3)) = Plus(TIE(3)) + 1
        End If
        If (JudANum(TIE(3)) < JudANum(TIE(2))) Then
            Plus(TIE(3)) = Plus(TIE(3)) + 1
        End If
        If (JudBNum(TIE(3)) < JudBNum(TIE(1))) Then
            Plus(TIE(3)) = Plus(TIE(3)) + 1
        End If
        If (JudBNum(TIE(3)) < JudBNum(TIE(2))) Then
            Plus(TIE(3)) = Plus(TIE(3)) + 1
        End If
        If (JudCNum(TIE(3)) < JudCNum(TIE(1))) Then
            Plus(TIE(3)) = Plus(TIE(3)) + 1
        End If
        If (JudCNum(TIE(3)) < JudCNum(TIE(2))) Then
            Plus(TIE(3)) = Plus(TIE(3)) + 1
        End If
        '-------------Plus------Placing Ladder-----
        If (Plus(TIE(1)) > Plus(TIE(2)) And Plus(TIE(1)) > Plus(TIE(3))) Then
            ' A strictly highest Plus wins place P. The placer steps P and leaves the other two in
            ' TIE(1) and TIE(2) for TwoWayTie. Counts such as 4, 4, 1 or 3, 3, 3 have no unique
            ' leader and fall through to the decimal stage.
            FirstPlaced3Way()
            TwoWayTie()
            Exit Sub
        ElseIf (Plus(TIE(2)) > Plus(TIE(1)) And Plus(TIE(2)) > Plus(TIE(3))) Then
            SecPlaced3Way()
            TwoWayTie()
            Exit Sub
        ElseIf (Plus(TIE(3)) > Plus(TIE(1)) And Plus(TIE(3)) > Plus(TIE(2))) Then
            ThirdPlaced3Way()
            TwoWayTie()
            Exit Sub
        End If
        '----------Decimal values---------------
        'TIE(1)
        FindDecValue(JudANum(TIE(1)), Jud3ADec(1))
        ' These calls pass each judge's number for each tied competitor, together with the slot in
        ' Jud3ADec, Jud3BDec or Jud3CDec that the totals below read. Those arrays are indexed by
        ' position 1 to 3 in TIE, not by competitor number as Plus is.
        FindDecValue(JudBNum(TIE(1)), Jud3BDec(1))
        FindDecValue(JudCNum(TIE(1)), Jud3CDec(1))

        'TIE(2)
        FindDecValue(JudANum(TIE(2)), Jud3ADec(2))
        FindDecValue(JudBNum(TIE(2)), Jud3BDec(2))
        FindDecValue(JudCNum(TIE(2)), Jud3CDec(2))

        'TIE(3)
        FindDecValue(JudANum(TIE(3)), Jud3ADec(3))
        FindDecValue(JudBNum(TIE(3)), Jud3BDec(3))
        FindDecValue(JudCNum(TIE(3)), Jud3CDec(3))
        'Judge Tie Decimal 
        Jud3TDec(1) = Jud3ADec(1) + Jud3BDec(1) + Jud3CDec(1)
        ' The sums are per TIE position. The ladder below ranks the highest total first, the
        ' reverse of the judge numbers, where lower wins.
        Jud3TDec(2) = Jud3ADec(2) + Jud3BDec(2) + Jud3CDec(2)
        Jud3TDec(3) = Jud3ADec(3) + Jud3BDec(3) + Jud3CDec(3)

        'Judges Tie Decimals - Numeric (A-B-C) to Decimal

        Diag(TIE(1)) = Diag(TIE(1)) & (Jud3TDec(1) / 100).ToString("F")
        ' Each total divided by 100 is appended to Diag in fixed-point form before the place
        ' letter, so a total of 250 shows as 2.50 under a culture with two default decimals. The
        ' "/" operator gives a floating result, so fractions are kept.
        Diag(TIE(2)) = Diag(TIE(2)) & (Jud3TDec(2) / 100).ToString("F")
        Diag(TIE(3)) = Diag(TIE(3)) & (Jud3TDec(3) / 100).ToString("F")


        'Order for Place Valued Tied through Decimal Values
        If (Jud3TDec(1) > Jud3TDec(2) And Jud3TDec(1) > Jud3TDec(3) And Jud3TDec(2) > Jud3TDec(3)) Then

            ' Same decision table as DecValuePlaceLast3Tied but reading Jud3TDec. Strict orders
            ' fill P, P+1 and P+2 and leave P on the last. An equal pair is shifted into TIE(1)
            ' and TIE(2) for TwoWayTie, and a strictly lowest competitor is saved in Low3Way and
            ' placed after that pair.
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            Exit Sub
        ElseIf (Jud3TDec(1) > Jud3TDec(2) And Jud3TDec(1) > Jud3TDec(3) And Jud3TDec(3) > Jud3TDec(2)) Then
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            Exit Sub
        ElseIf (Jud3TDec(1) > Jud3TDec(2) And Jud3TDec(1) > Jud3TDec(3) And Jud3TDec(2) = Jud3TDec(3)) Then
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            TIE(1) = TIE(2)
            TIE(2) = TIE(3)
            TwoWayTie()
            Exit Sub
        ElseIf (Jud3TDec(2) > Jud3TDec(1) And Jud3TDec(2) > Jud3TDec(3) And Jud3TDec(1) > Jud3TDec(3)) Then
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            Exit Sub
        ElseIf (Jud3TDec(2) > Jud3TDec(1) And Jud3TDec(2) > Jud3TDec(3) And Jud3TDec(3) > Jud3TDec(1)) Then
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            Exit Sub
        ElseIf (Jud3TDec(2) > Jud3TDec(1) And Jud3TDec(2) > Jud3TDec(3) And Jud3TDec(1) = Jud3TDec(3)) Then
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            TIE(2) = TIE(3)
            TwoWayTie()
            Exit Sub
        ElseIf (Jud3TDec(3) > Jud3TDec(1) And Jud3TDec(3) > Jud3TDec(2) And Jud3TDec(1) > Jud3TDec(2)) Then
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            Exit Sub
        ElseIf (Jud3TDec(3) > Jud3TDec(1) And Jud3TDec(3) > Jud3TDec(2) And Jud3TDec(2) > Jud3TDec(1)) Then
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            Exit Sub
        ElseIf (Jud3TDec(3) > Jud3TDec(1) And Jud3TDec(3) > Jud3TDec(2) And Jud3TDec(1) = Jud3TDec(2)) Then
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            TwoWayTie()
            Exit Sub
        ElseIf (Jud3TDec(1) < Jud3TDec(2) And Jud3TDec(1) < Jud3TDec(3) And Jud3TDec(2) > Jud3TDec(3)) Then
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            Exit Sub
        ElseIf (Jud3TDec(1) < Jud3TDec(2) And Jud3TDec(1) < Jud3TDec(3) And Jud3TDec(3) > Jud3TDec(2)) Then
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            Exit Sub
        ElseIf (Jud3TDec(1) < Jud3TDec(2) And Jud3TDec(1) < Jud3TDec(3) And Jud3TDec(2) = Jud3TDec(3)) Then
            ' TIE(1) is lowest; it is saved before the shift so it can be placed one after the
            ' pair.
            Low3Way = TIE(1)
            TIE(1) = TIE(2)
            TIE(2) = TIE(3)
            TwoWayTie()
            P = P + 1
            PL(Low3Way) = P
            Diag(Low3Way) = Diag(Low3Way) & "D"
            Exit Sub
        ElseIf (Jud3TDec(2) < Jud3TDec(1) And Jud3TDec(2) < Jud3TDec(3) And Jud3TDec(1) > Jud3TDec(3)) Then
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            Exit Sub
        ElseIf (Jud3TDec(2) < Jud3TDec(1) And Jud3TDec(2) < Jud3TDec(3) And Jud3TDec(3) > Jud3TDec(1)) Then
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            Exit Sub
        ElseIf (Jud3TDec(2) < Jud3TDec(1) And Jud3TDec(2) < Jud3TDec(3) And Jud3TDec(1) = Jud3TDec(3)) Then
            Low3Way = TIE(2)
            TIE(2) = TIE(3)
            TwoWayTie()
            P = P + 1
            PL(Low3Way) = P
            Diag(Low3Way) = Diag(Low3Way) & "D"
            Exit Sub
        ElseIf (Jud3TDec(3) < Jud3TDec(1) And Jud3TDec(3) < Jud3TDec(2) And Jud3TDec(1) > Jud3TDec(2)) Then
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            Exit Sub
        ElseIf (Jud3TDec(3) < Jud3TDec(1) And Jud3TDec(3) < Jud3TDec(2) And Jud3TDec(2) > Jud3TDec(1)) Then
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "D"
            P = P + 1
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "D"
            P = P + 1
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "D"
            Exit Sub
        ElseIf (Jud3TDec(3) < Jud3TDec(1) And Jud3TDec(3) < Jud3TDec(2) And Jud3TDec(1) = Jud3TDec(2)) Then
            Low3Way = TIE(3)
            TwoWayTie()
            P = P + 1
            PL(Low3Way) = P
            Diag(Low3Way) = Diag(Low3Way) & "D"
            Exit Sub

            'DRAW
        Else
            ' Reached only when all three totals are equal, because every other pattern has a
            ' strictly highest or strictly lowest total matched above. All three share place P,
            ' are marked "B" and get the " TIE  " label, and Draw records that place P is shared.
            Draw(P) = True
            PLT(TIE(1)) = " TIE  "
            PLT(TIE(2)) = " TIE  "
            PLT(TIE(3)) = " TIE  "
            PL(TIE(1)) = P
            Diag(TIE(1)) = Diag(TIE(1)) & "B"
            PL(TIE(2)) = P
            Diag(TIE(2)) = Diag(TIE(2)) & "B"
            PL(TIE(3)) = P
            Diag(TIE(3)) = Diag(TIE(3)) & "B"
            ' P then moves to the last place the group covers. With P = 2 the three share place 2
            ' and P becomes 4. When FLAGFTH is set, P becomes 5, FTH takes that place with "J",
            ' and the flag is cleared so FTH is placed only once.
            If FLAGFTH = 1 Then
                P = P + 3
                FLAGFTH = 0
                PL(FTH) = P
                Diag(FTH) = Diag(FTH) & "J"
                Exit Sub
            Else
                P = P + 2
                Exit Sub
            End If
        End If

    End Sub
    'UNTIES
    Sub FirstPlaced3Way()
        ' Places TIE(1) at P with "J", steps P, and slides the other two into TIE(1) and TIE(2),
        ' the only slots TwoWayTie reads.
        PL(TIE(1)) = P
        Diag(TIE(1)) = Diag(TIE(1)) & "J"
        P = P + 1
        TIE(1) = TIE(2)
        TIE(2) = TIE(3)

    End Sub
    Sub SecPlaced3Way()
        ' Places TIE(2) and moves TIE(3) into its slot, leaving TIE(1) and the former TIE(3) as
        ' the pair.
        PL(TIE(2)) = P
        Diag(TIE(2)) = Diag(TIE(2)) & "J"
        P = P + 1
        TIE(2) = TIE(3)
    End Sub
    Sub ThirdPlaced3Way()
        ' Places TIE(3); the remaining pair already sits in TIE(1) and TIE(2).
        PL(TIE(3)) = P
        Diag(TIE(3)) = Diag(TIE(3)) & "J"
        P = P + 1
    End Sub
    '-------------TwoWayTie

    Sub TwoWayTie()
        ' Ranks TIE(1) and TIE(2) by the same two-of-three judge majority as CompareFoesAB, with
        ' the lower number ahead. Both placers put the pair at P and P+1 and leave P on the second
        ' place unless FTH is pending. If equal judge numbers make every test false, the pair
        ' stays unplaced and P is unchanged.
        If (JudANum(TIE(1)) < JudANum(TIE(2)) And JudBNum(TIE(1)) < JudBNum(TIE(2))) Then
            FirstPlaced2Way()
            Exit Sub
        ElseIf (JudBNum(TIE(1)) < JudBNum(TIE(2)) And JudCNum(TIE(1)) < JudCNum(TIE(2))) Then
            FirstPlaced2Way()
            Exit Sub
        ElseIf (JudCNum(TIE(1)) < JudCNum(TIE(2)) And JudANum(TIE(1)) < JudANum(TIE(2))) Then
            FirstPlaced2Way()
            Exit Sub
        ElseIf (JudANum(TIE(1)) > JudANum(TIE(2)) And JudBNum(TIE(1)) > JudBNum(TIE(2))) Then
            SecPlaced2Way()
            Exit Sub
        ElseIf (JudBNum(TIE(1)) > JudBNum(TIE(2)) And JudCNum(TIE(1)) > JudCNum(TIE(2))) Then
            SecPlaced2Way()
            Exit Sub
        ElseIf (JudCNum(TIE(1)) > JudCNum(TIE(2)) And JudANum(TIE(1)) > JudANum(TIE(2))) Then
            SecPlaced2Way()
            Exit Sub
        End If
    End Sub 'TwoWayTie
    ''' <summary>
    ''' TIE(1) goes ahead. Example: P = 3 puts TIE(1) at 3 and TIE(2) at 4, and P ends at 4.
    ''' </summary>
    Sub FirstPlaced2Way()
        PL(TIE(1)) = P
        Diag(TIE(1)) = Diag(TIE(1)) & "J"
        P = P + 1
        PL(TIE(2)) = P
        Diag(TIE(2)) = Diag(TIE(2)) & "J"
        ' With FLAGFTH set, FTH takes the next place (5 in the example above) and P follows it.
        ' The flag is cleared so later calls do not place FTH again.
        If FLAGFTH = 1 Then
            P = P + 1
            FLAGFTH = 0
            PL(FTH) = P
            Diag(FTH) = Diag(FTH) & "J"
        End If
        Exit Sub
    End Sub 'FirstPlaced2Way
    ''' <summary>
    ''' Mirror of FirstPlaced2Way with TIE(2) ahead, including the same FLAGFTH handling.
    ''' </summary>
    Sub SecPlaced2Way()
        PL(TIE(2)) = P
        Diag(TIE(2)) = Diag(TIE(2)) & "J"
        P = P + 1
        PL(TIE(1)) = P
        Diag(TIE(1)) = Diag(TIE(1)) & "J"
        If FLAGFTH = 1 Then
            P = P + 1
            FLAGFTH = 0
            PL(FTH) = P
            Diag(FTH) = Diag(FTH) & "J"
        End If
        Exit Sub
    End Sub


End Class
