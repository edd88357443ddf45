' Prepares and checks a form where three judges rank up to nine contestants, then writes the
' computed results back to it. Initialize re-enables and clears every input and result control.
' ValidateRanks reads each contestant's entries from the shared JudA/B/C Chr and Num arrays and
' the Dq flags. It stops at the first broken rule with a message and FlagBadRank set; otherwise it
' sets CR, CT and DqCount. DisplayPlaces turns the placing codes in PL into text, calls BumpPlaces
' when any contestant is disqualified, fills the result labels and calls DisableEdits, while the
' small helpers map characters, digits and ranks to numbers, flags and words.
Option Explicit On
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.DateAndTime

Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Returns the form to its empty state, so it can run both at start-up and after results have
    ''' locked the inputs.
    ''' </summary>
    Sub Initialize()

        JudA1Box.Enabled = True : JudA2Box.Enabled = True : JudA3Box.Enabled = True : JudA4Box.Enabled = True : JudA5Box.Enabled = True
        JudA6Box.Enabled = True : JudA7Box.Enabled = True : JudA8Box.Enabled = True : JudA9Box.Enabled = True
        JudB1Box.Enabled = True : JudB2Box.Enabled = True : JudB3Box.Enabled = True : JudB4Box.Enabled = True : JudB5Box.Enabled = True
        JudB6Box.Enabled = True : JudB7Box.Enabled = True : JudB8Box.Enabled = True : JudB9Box.Enabled = True
        JudC1Box.Enabled = True : JudC2Box.Enabled = True : JudC3Box.Enabled = True : JudC4Box.Enabled = True : JudC5Box.Enabled = True
        JudC6Box.Enabled = True : JudC7Box.Enabled = True : JudC8Box.Enabled = True : JudC9Box.Enabled = True
        DqCkBox1.Enabled = True : DqCkBox2.Enabled = True : DqCkBox3.Enabled = True : DqCkBox4.Enabled = True : DqCkBox5.Enabled = True
        DqCkBox6.Enabled = True : DqCkBox7.Enabled = True : DqCkBox8.Enabled = True : DqCkBox9.Enabled = True
        UILEventBox.Enabled = True : DistrictBox.Enabled = True : RoundBox.Enabled = True : SectionBox.Enabled = True

        ' Index 0 selects the first list entry in every judge box, and the DQ boxes and all four
        ' result columns are blanked so no earlier result stays on screen.
        JudA1Box.SelectedIndex = 0 : JudA2Box.SelectedIndex = 0 : JudA3Box.SelectedIndex = 0 : JudA4Box.SelectedIndex = 0 : JudA5Box.SelectedIndex = 0
        JudA6Box.SelectedIndex = 0 : JudA7Box.SelectedIndex = 0 : JudA8Box.SelectedIndex = 0 : JudA9Box.SelectedIndex = 0
        JudB1Box.SelectedIndex = 0 : JudB2Box.SelectedIndex = 0 : JudB3Box.SelectedIndex = 0 : JudB4Box.SelectedIndex = 0 : JudB5Box.SelectedIndex = 0
        JudB6Box.SelectedIndex = 0 : JudB7Box.SelectedIndex = 0 : JudB8Box.SelectedIndex = 0 : JudB9Box.SelectedIndex = 0
        JudC1Box.SelectedIndex = 0 : JudC2Box.SelectedIndex = 0 : JudC3Box.SelectedIndex = 0 : JudC4Box.SelectedIndex = 0 : JudC5Box.SelectedIndex = 0
        JudC6Box.SelectedIndex = 0 : JudC7Box.SelectedIndex = 0 : JudC8Box.SelectedIndex = 0 : JudC9Box.SelectedIndex = 0
        DqCkBox1.Checked = False : DqCkBox2.Checked = False : DqCkBox3.Checked = False : DqCkBox4.Checked = False : DqCkBox5.Checked = False
        DqCkBox6.Checked = False : DqCkBox7.Checked = False : DqCkBox8.Checked = False : DqCkBox9.Checked = False
        Tie1Lbl.Text = "" : Tie2Lbl.Text = "" : Tie3Lbl.Text = "" : Tie4Lbl.Text = "" : Tie5Lbl.Text = ""
        Tie6Lbl.Text = "" : Tie7Lbl.Text = "" : Tie8Lbl.Text = "" : Tie9Lbl.Text = ""
        Place1Lbl.Text = "" : Place2Lbl.Text = "" : Place3Lbl.Text = "" : PLace4Lbl.Text = "" : Place5Lbl.Text = ""
        Place6Lbl.Text = "" : Place7Lbl.Text = "" : PLace8Lbl.Text = "" : Place9Lbl.Text = ""
        SumRank1Lbl.Text = "" : SumRank2Lbl.Text = "" : SumRank3Lbl.Text = "" : SumRank4Lbl.Text = "" : SumRank5Lbl.Text = ""
        SumRank6Lbl.Text = "" : SumRank7Lbl.Text = "" : SumRank8Lbl.Text = "" : SumRank9Lbl.Text = ""
        Diag1Lbl.Text = "" : Diag2Lbl.Text = "" : Diag3Lbl.Text = "" : Diag4Lbl.Text = "" : Diag5Lbl.Text = ""
        Diag6Lbl.Text = "" : Diag7Lbl.Text = "" : Diag8Lbl.Text = "" : Diag9Lbl.Text = ""

        UILEventBox.SelectedIndex = 0 : DistrictBox.Text = "" : RoundBox.Text = "" : SectionBox.Text = ""

        ' Print stays disabled and the draw and reset labels hidden until a new result is shown;
        ' the "D" format writes today's date in the current culture's long date pattern.
        CalculateBtn.Enabled = True : DrawLbl.Visible = False : PrintResetLbl.Visible = False : PrintBtn.Enabled = False : UILDateNowLbl.Text = Date.Now.ToString("D")

    End Sub

''' <summary>
''' Characters other than N and 0–9 leave OutputNum as the caller passed it, since no Case Else
''' assigns it. N and 0 both give 0, so only the Chr arrays can tell a no-show from an empty entry.
''' </summary>
Sub ConvertChar2Num(ByVal InputChar As Char, ByRef OutputNum As Integer)

    Select Case InputChar
        Case "N" : OutputNum = 0
        Case "0" : OutputNum = 0
        Case "1" : OutputNum = 1
        Case "2" : OutputNum = 2
        Case "3" : OutputNum = 3
        Case "4" : OutputNum = 4
        Case "5" : OutputNum = 5
        Case "6" : OutputNum = 6
        Case "7" : OutputNum = 7
        Case "8" : OutputNum = 8
        Case "9" : OutputNum = 9
    End Select

End Sub

''' <summary>
''' The string labels are converted to numbers for the comparison, so 1 through 9 give True while 0,
''' negatives and anything above 9 give False.
''' </summary>
Function NumOne2Nine(ByVal InputNum As Integer) As Boolean

    Select Case InputNum
        Case "0" : Return (False)
        Case "1" : Return (True)
        Case "2" : Return (True)
        Case "3" : Return (True)
        Case "4" : Return (True)
        Case "5" : Return (True)
        Case "6" : Return (True)
        Case "7" : Return (True)
        Case "8" : Return (True)
        Case "9" : Return (True)
        Case Else : Return (False)
    End Select

End Function

''' <summary>
''' Same test as NumOne2Nine but with 10 also accepted.
''' </summary>
Function NumOne2Ten(ByVal InputNum As Integer) As Boolean

    Select Case InputNum
        Case "0" : Return (False)
        Case "1" : Return (True)
        Case "2" : Return (True)
        Case "3" : Return (True)
        Case "4" : Return (True)
        Case "5" : Return (True)
        Case "6" : Return (True)
        Case "7" : Return (True)
        Case "8" : Return (True)
        Case "9" : Return (True)
        Case "10" : Return (True)
        Case Else : Return (False)
    End Select

End Function

''' <summary>
''' Turns a contestant number into a word for the error messages; values above 9 return "Error".
''' </summary>
Function Byte2Str(ByVal InputNum As Byte) As String

    Select Case InputNum
        Case "0" : Return ("Zero")
        Case "1" : Return ("One")
        Case "2" : Return ("Two")
        Case "3" : Return ("Three")
        Case "4" : Return ("Four")
        Case "5" : Return ("Five")
        Case "6" : Return ("Six")
        Case "7" : Return ("Seven")
        Case "8" : Return ("Eight")
        Case "9" : Return ("Nine")
        Case Else : Return ("Error")
    End Select

End Function

''' <summary>
''' Each value is 100 divided by the rank, rounded to the nearest whole number: rank 3 gives 33,
''' rank 6 gives 17 (16.67) and rank 8 gives 13 (12.5). Ranks outside 1–9 leave DecValue unchanged.
''' </summary>
Sub FindDecValue(ByVal RankNum As Integer, ByRef DecValue As Integer)

    Select Case RankNum
        Case 1 : DecValue = 100
        Case 2 : DecValue = 50
        Case 3 : DecValue = 33
        Case 4 : DecValue = 25
        Case 5 : DecValue = 20
        Case 6 : DecValue = 17
        Case 7 : DecValue = 14
        Case 8 : DecValue = 13
        Case 9 : DecValue = 11
    End Select

End Sub

Sub ValidateRanks()

    Dim BadRank As Byte, NoShowWithRank As Byte, FoundFirst As Boolean, j As Byte, k As Byte, t As Byte
    Dim p As Byte, q As Byte, DqNa As Byte, DrPl As Byte, DupR As Char
    Dim MissJ As Char, MissK As Char, MissL As Char

    ' Cleared first so a failure from an earlier call does not linger. Each failing check below
    ' sets it and exits at once, so only the first problem found is reported.
    FlagBadRank = False

    'check for at least one rank
    FoundFirst = False
    ' Passes if any judge gave any contestant a rank from 1 to 9.
    For t = 1 To MaxFoes
        If NumOne2Nine(JudANum(t)) Or NumOne2Nine(JudBNum(t)) Or NumOne2Nine(JudCNum(t)) Then
            FoundFirst = True
        End If
    Next t
    If FoundFirst = False Then
        MessageBox.Show("No ranking for any contestant has been found.", "No Ranking", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        FlagBadRank = True
        Exit Sub
    End If

    'Check for Zero Rank
    BadRank = 0
    ' A row with all three entries 0 is treated as unused, and a row with any N is left to the
    ' no-show check. Only a partly ranked row is flagged here, e.g. A=2, B=0, C=1.
    For t = 1 To MaxFoes
        If JudAChr(t) = "0" And JudBChr(t) = "0" And JudCChr(t) = "0" Then Continue For
        If JudAChr(t) = "N" Or JudBChr(t) = "N" Or JudCChr(t) = "N" Then Continue For
        If JudAChr(t) = "0" Or JudBChr(t) = "0" Or JudCChr(t) = "0" Then
            BadRank = t
            Exit For
        End If
    Next t
    If BadRank <> 0 Then
        MessageBox.Show("Zero Ranking for contestant " & Byte2Str(BadRank), "Zero Ranking", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        FlagBadRank = True
        Exit Sub
    End If

    'Check for duplicate rank
    DupR = "0"
    ' Compares each ranked contestant t with every other row k. Judges are tested in the order A,
    ' B, C, so a pair that clashes for several judges is reported under the first. The DupR tests
    ' before and after the inner loop carry the exit out of both loops.
    For t = 1 To MaxFoes
        For k = 1 To MaxFoes
            If DupR <> "0" Then Exit For
            If JudAChr(t) = "0" And JudBChr(t) = "0" And JudCChr(t) = "0" Then Continue For
            If JudAChr(t) = "N" Or JudBChr(t) = "N" Or JudCChr(t) = "N" Then Continue For
            If JudANum(t) = JudANum(k) And t <> k Then
                DupR = "A"
                Exit For
            End If
            If JudBNum(t) = JudBNum(k) And t <> k Then
                DupR = "B"
                Exit For
            End If
            If JudCNum(t) = JudCNum(k) And t <> k Then
                DupR = "C"
                Exit For
            End If
        Next k
        If DupR <> "0" Then Exit For
    Next t
    If DupR <> "0" Then
        MessageBox.Show("Duplicate ranking for Judge " & DupR, "Duplicate Ranking", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        FlagBadRank = True
        Exit Sub
    End If

    'Check for No show with ranking
    NoShowWithRank = 0
    ' A contestant marked N by one judge must not be ranked 1–9 by another. All six judge pairings
    ' are tested, and the first contestant that fails is reported.
    For t = 1 To MaxFoes
        If JudAChr(t) = "N" And NumOne2Nine(JudBNum(t)) = True Then
            NoShowWithRank = t
            Exit For
        End If
        If JudAChr(t) = "N" And NumOne2Nine(JudCNum(t)) = True Then
            NoShowWithRank = t
            Exit For
        End If
        If JudBChr(t) = "N" And NumOne2Nine(JudANum(t)) = True Then
            NoShowWithRank = t
            Exit For
        End If
        If JudBChr(t) = "N" And NumOne2Nine(JudCNum(t)) = True Then
            NoShowWithRank = t
            Exit For
        End If
        If JudCChr(t) = "N" And NumOne2Nine(JudANum(t)) = True Then
            NoShowWithRank = t
            Exit For
        End If
        If JudCChr(t) = "N" And NumOne2Nine(JudBNum(t)) = True Then
            NoShowWithRank = t
            Exit For
        End If
    Next t
    If NoShowWithRank <> 0 Then
        MessageBox.Show("No Show has a ranking for Contestant " & Byte2Str(NoShowWithRank), "No Show with Rank", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        FlagBadRank = True
        Exit Sub
    End If

    'Checking for unsequential ranks

    'Find last placing given by ANum
    p = 0
    ' p counts the contestants that judge A ranked 1–9, and it becomes the highest rank every
    ' judge is expected to use.
    For t = 1 To MaxFoes
        If NumOne2Nine(JudANum(t)) Then p = p + 1
    Next t

    ' Each rank from 1 to p must appear somewhere in each judge's column, and a judge whose letter
    ' is still set after the scan skipped that rank. Example: with p = 3 and judge B giving 1, 2
    ' and 4, at t = 3 MissK stays "B", so the message names only B.
    For t = 1 To p
        MissJ = "A" : MissK = "B" : MissL = "C"
        For j = 1 To MaxFoes
            If JudANum(j) = t Then MissJ = " "
            If JudBNum(j) = t Then MissK = " "
            If JudCNum(j) = t Then MissL = " "
        Next j
        If MissJ = "A" Or MissK = "B" Or MissL = "C" Then Exit For
    Next t
    If MissJ = "A" Or MissK = "B" Or MissL = "C" Then
        MessageBox.Show("Rankings are unsequential for Judge(s) " & MissJ & " " & MissK & " " & MissL, "Unsequential Ranking", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        FlagBadRank = True
        Exit Sub
    End If

    ' CR keeps the number of ranked contestants.
    CR = p

    'Check For Zero Rank given across all Judges
    DrPl = 0
    DqNa = 0
    For t = 1 To MaxFoes
        ' DrPl counts the contestants that at least one judge marked N.
        If JudAChr(t) = "N" Or JudBChr(t) = "N" Or JudCChr(t) = "N" Then DrPl = DrPl + 1
    Next t

    ' q is the number of rows expected to be in use, ranked plus no-show. Example: p = 3 and one
    ' no-show give q = 4, and an all-0 row among rows 1–4 means the entries have a gap.
    q = p + DrPl
    For t = 1 To q
        If JudAChr(t) = "0" And JudBChr(t) = "0" And JudCChr(t) = "0" Then
            DqNa = t
            Exit For
        End If
    Next t
    If DqNa <> 0 Then
        MessageBox.Show("No Ranking from any Judge for Contestant " & Byte2Str(DqNa), "All Zero Rankings", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        FlagBadRank = True
        Exit Sub
    End If

    'Check for Disqualified & No show
    NoShowWithRank = 0
    ' Only the first q rows are checked; a contestant cannot be both disqualified and marked N by
    ' any judge.
    For t = 1 To q
        If Dq(t) = True Then
            If JudAChr(t) = "N" Or JudBChr(t) = "N" Or JudCChr(t) = "N" Then
                NoShowWithRank = t
                Exit For
            End If
        End If
    Next t
    If NoShowWithRank <> 0 Then
        MessageBox.Show("Both Disqualified and No Show for Contestant " & Byte2Str(NoShowWithRank), "Disqualified & No Show Contestant", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        FlagBadRank = True
        Exit Sub
    End If

    'Check for total disqualifications
    DqCount = 0
    ' Only the first q rows are counted. DisplayPlaces uses DqCount to choose the place text and
    ' to decide whether BumpPlaces runs.
    For t = 1 To q
        If Dq(t) = True Then DqCount = DqCount + 1
    Next t

    ' CT keeps the number of rows in use.
    CT = q

End Sub

Sub DisplayPlaces()

    ' PL codes 0 and 11 blank the place, codes 1–9 become ordinals padded to seven characters, and
    ' code 10 is a no-show; any other code leaves Place and PLPost as they were. When anyone is
    ' disqualified, Place repeats the ordinal, e.g. "2nd  2nd", while PLPost keeps the single
    ' form.
    For i As Integer = 1 To MaxFoes
        Select Case PL(i)
            Case 0 : Place(i) = "       " : PLPost(i) = "       "
            Case 1 : If DqCount = 0 Then Place(i) = "1st    " Else Place(i) = "1st  1st"
                PLPost(i) = "1st    "
            Case 2 : If DqCount = 0 Then Place(i) = "2nd    " Else Place(i) = "2nd  2nd"
                PLPost(i) = "2nd    "
            Case 3 : If DqCount = 0 Then Place(i) = "3rd    " Else Place(i) = "3rd  3rd"
                PLPost(i) = "3rd    "
            Case 4 : If DqCount = 0 Then Place(i) = "4th    " Else Place(i) = "4th  4th"
                PLPost(i) = "4th    "
            Case 5 : If DqCount = 0 Then Place(i) = "5th    " Else Place(i) = "5th  5th"
                PLPost(i) = "5th    "
            Case 6 : If DqCount = 0 Then Place(i) = "6th    " Else Place(i) = "6th  6th"
                PLPost(i) = "6th    "
            Case 7 : If DqCount = 0 Then Place(i) = "7th    " Else Place(i) = "7th  7th"
                PLPost(i) = "7th    "
            Case 8 : If DqCount = 0 Then Place(i) = "8th    " Else Place(i) = "8th  8th"
                PLPost(i) = "8th    "
            Case 9 : If DqCount = 0 Then Place(i) = "9th    " Else Place(i) = "9th  9th"
                PLPost(i) = "9th    "
            Case 10 : Place(i) = "No Show" : PLPost(i) = "No Show"
            Case 11 : Place(i) = "       " : PLPost(i) = "       "
        End Select
        ' Diag entries shorter than four characters are replaced by a single space before display.
        If Len(Diag(i)) < 4 Then Diag(i) = " "
    Next i

    ' BumpPlaces runs after every Place entry is set and before the labels are filled, so any
    ' change it makes to the arrays read below reaches the screen.
    If DqCount <> 0 Then BumpPlaces()
    Tie1Lbl.Text = PLT(1) : Place1Lbl.Text = Place(1) : SumRank1Lbl.Text = Total(1) : Diag1Lbl.Text = Diag(1)
    Tie2Lbl.Text = PLT(2) : Place2Lbl.Text = Place(2) : SumRank2Lbl.Text = Total(2) : Diag2Lbl.Text = Diag(2)
    Tie3Lbl.Text = PLT(3) : Place3Lbl.Text = Place(3) : SumRank3Lbl.Text = Total(3) : Diag3Lbl.Text = Diag(3)
    Tie4Lbl.Text = PLT(4) : PLace4Lbl.Text = Place(4) : SumRank4Lbl.Text = Total(4) : Diag4Lbl.Text = Diag(4)
    Tie5Lbl.Text = PLT(5) : Place5Lbl.Text = Place(5) : SumRank5Lbl.Text = Total(5) : Diag5Lbl.Text = Diag(5)
    Tie6Lbl.Text = PLT(6) : Place6Lbl.Text = Place(6) : SumRank6Lbl.Text = Total(6) : Diag6Lbl.Text = Diag(6)
    Tie7Lbl.Text = PLT(7) : Place7Lbl.Text = Place(7) : SumRank7Lbl.Text = Total(7) : Diag7Lbl.Text = Diag(7)
    Tie8Lbl.Text = PLT(8) : PLace8Lbl.Text = Place(8) : SumRank8Lbl.Text = Total(8) : Diag8Lbl.Text = Diag(8)
    Tie9Lbl.Text = PLT(9) : Place9Lbl.Text = Place(9) : SumRank9Lbl.Text = Total(9) : Diag9Lbl.Text = Diag(9)

    ' The draw label is only ever made visible here; Initialize is what hides it again.
    If Draw(1) Or Draw(2) Or Draw(3) Or Draw(4) Or Draw(5) Or Draw(6) Or Draw(7) Or Draw(8) Or Draw(9) Then DrawLbl.Visible = True

    ' Input is locked through DisableEdits once the results are on screen.
    DisableEdits()

End Sub

End Class
