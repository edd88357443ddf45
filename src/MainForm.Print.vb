Option Explicit On

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Form Membership Data"

#End Region

    ''' <summary>
    ''' Draws the whole record ballot on one page: header block, column titles, up to nine
    ''' contestant rows and, when DqCount is nonzero, a three-line legend. HasMorePages is never
    ''' set, so printing ends after this page.
    ''' </summary>
    Private Sub PrintDocumentRecord_PrintPage( _
 ByVal sender As System.Object, _
 ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
 Handles PrintDocumentRecord.PrintPage

        ' Coordinates are in the print Graphics page units, which default to hundredths of an
        ' inch. For example, x=300 is 3 inches across.
        e.Graphics.DrawString("UIL Tabulation Record Ballot", _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Bold)), System.Drawing.Brushes.Black, 300, 100)

        ' Header lines are centred by hand. DrawString with a point puts the text's upper-left
        ' corner there, so the title starts at x=300 and this shorter line at x=350. A changed
        ' string needs its x moved to stay centred.
        e.Graphics.DrawString("Speech Event", _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Bold)), System.Drawing.Brushes.Black, 350, 120)

        ' UILDate is read while the page is being drawn, so the date printed is whatever that
        ' field holds when printing runs. The three title lines sit 20 units apart at y=100, 120
        ' and 140, which leaves little room for larger text.
        e.Graphics.DrawString(UILDate, _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Regular)), System.Drawing.Brushes.Black, 320, 140)

        ' The header block is a two-by-two grid. Bold labels sit at x=140 and x=480, with regular
        ' values 100 units to their right at x=240 and x=580, on rows y=220 and y=250. A new field
        ' needs a free slot in this grid, or a new row below 250.
        e.Graphics.DrawString("Event:", _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Bold)), System.Drawing.Brushes.Black, 140, 220)

        ' The box text is taken as it stands at print time, with no check. An empty box leaves the
        ' space after the label blank. A drawn point does not wrap or clip, so a long value can
        ' run into the Section label 240 units to the right.
        e.Graphics.DrawString(UILEventBox.Text, _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Regular)), System.Drawing.Brushes.Black, 240, 220)

        ' This is the right-hand label column. Its value at x=580 lines up with the Round value on
        ' the row below.
        e.Graphics.DrawString("Section:", _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Bold)), System.Drawing.Brushes.Black, 480, 220)

        ' The section value sits 100 units right of its label, the same gap as between Event and
        ' its value.
        e.Graphics.DrawString(SectionBox.Text, _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Regular)), System.Drawing.Brushes.Black, 580, 220)

        ' This is the second header row, 30 units below the first (220 to 250), starting at the
        ' same x as the Event label.
        e.Graphics.DrawString("District:", _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Bold)), System.Drawing.Brushes.Black, 140, 250)

        ' The district value lines up under the event value at x=240, so long text in either box
        ' crowds the right-hand column in the same way.
        e.Graphics.DrawString(DistrictBox.Text, _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Regular)), System.Drawing.Brushes.Black, 240, 250)

        ' The Round label sits directly under Section at x=480.
        e.Graphics.DrawString("Round:", _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Bold)), System.Drawing.Brushes.Black, 480, 250)

        ' The round value closes the header block. The next text is the column titles, 100 units
        ' lower at y=350.
        e.Graphics.DrawString(RoundBox.Text, _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Regular)), System.Drawing.Brushes.Black, 580, 250)

        ' Column titles sit at y=350, 30 units above the first row. Each title's x is within about
        ' 20 units of the data drawn under it, so a moved or added column needs both the title and
        ' the row entries shifted together.
        e.Graphics.DrawString("Placement", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Underline)), System.Drawing.Brushes.Black, 100, 350)

        ' The Contestant title sits at x=220. The contestant words in each row start 10 units to
        ' its right, at x=230.
        e.Graphics.DrawString("Contestant", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Underline)), System.Drawing.Brushes.Black, 220, 350)

        ' The three judge titles are 80 units apart (330, 410, 490), the same spacing as the rank
        ' values drawn under them.
        e.Graphics.DrawString("Judge A", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Underline)), System.Drawing.Brushes.Black, 330, 350)

        e.Graphics.DrawString("Judge B", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Underline)), System.Drawing.Brushes.Black, 410, 350)

        e.Graphics.DrawString("Judge C", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Underline)), System.Drawing.Brushes.Black, 490, 350)

        ' The Sum title sits 100 units right of Judge C, a wider gap than between the judges.
        ' Totals print at x=595, 5 units right of this title.
        e.Graphics.DrawString("Sum", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Underline)), System.Drawing.Brushes.Black, 590, 350)

        ' Diagnostics is the rightmost title. Its values print 10 units to the right at x=660, and
        ' nothing else is drawn beyond that.
        e.Graphics.DrawString("Diagnostics", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Underline)), System.Drawing.Brushes.Black, 650, 350)

        ' Rows use a fixed pitch: row n is at y = 380 + 40*(n-1). Row 1 is at 380 and row 9 at
        ' 700. A row that fails the check leaves a blank gap, and later rows do not move up.
        If NumOne2Ten(PL(1)) = True Then

            ' PLT prints at x=50, 50 units left of the Placement title at x=100, so it sits
            ' outside the underlined heading. The Place value follows at x=110, under the title.
            e.Graphics.DrawString(PLT(1), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 50, 380)

            ' Place starts only 60 units after PLT, so two long placement strings in 12-point text
            ' can crowd each other on the same row.
            e.Graphics.DrawString(Place(1), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 110, 380)

            ' Contestant names are the fixed words One to Nine, matching the array index, not text
            ' the user entered.
            e.Graphics.DrawString("One", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 230, 380)

            ' Judge A, B and C ranks print at x=350, 430 and 510, 80 units apart, each 20 units
            ' right of its header.
            e.Graphics.DrawString(JudAChr(1), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 350, 380)

            e.Graphics.DrawString(JudBChr(1), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 430, 380)

            e.Graphics.DrawString(JudCChr(1), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 510, 380)

            ' All eight values in a row share one y. Changing a row's height means editing every
            ' DrawString in its block, not just one.
            e.Graphics.DrawString(Total(1), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 595, 380)

            ' Diag is the last item in the row, and nothing is drawn to its right. A long string
            ' runs on toward the page edge without wrapping.
            e.Graphics.DrawString(Diag(1), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 660, 380)

        End If

        ' Row 2 repeats row 1 with index 2 at y = 380 + 40*1 = 420. Each row is gated only by its
        ' own PL entry. The other arrays at that index are drawn with no checks of their own.
        If NumOne2Ten(PL(2)) = True Then

            e.Graphics.DrawString(PLT(2), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 50, 420)


            e.Graphics.DrawString(Place(2), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 110, 420)

            ' The word Two matches index 2, which every array in this block uses. Copying a block
            ' to make a row means changing the index, the word and the y together, or rows will
            ' show mismatched data.
            e.Graphics.DrawString("Two", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 230, 420)

            e.Graphics.DrawString(JudAChr(2), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 350, 420)

            e.Graphics.DrawString(JudBChr(2), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 430, 420)

            e.Graphics.DrawString(JudCChr(2), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 510, 420)

            e.Graphics.DrawString(Total(2), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 595, 420)

            e.Graphics.DrawString(Diag(2), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 660, 420)

        End If

        ' Row 3 is at y = 380 + 40*2 = 460. Its eight drawings match row 1 apart from index, word
        ' and height.
        If NumOne2Ten(PL(3)) = True Then

            e.Graphics.DrawString(PLT(3), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 50, 460)


            e.Graphics.DrawString(Place(3), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 110, 460)

            ' The contestant word comes from the literal here, not from PL. So when PL(3) passes,
            ' the row is labelled Three whatever PL(3) holds.
            e.Graphics.DrawString("Three", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 230, 460)

            e.Graphics.DrawString(JudAChr(3), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 350, 460)

            e.Graphics.DrawString(JudBChr(3), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 430, 460)

            e.Graphics.DrawString(JudCChr(3), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 510, 460)

            e.Graphics.DrawString(Total(3), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 595, 460)

            e.Graphics.DrawString(Diag(3), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 660, 460)

        End If

        ' Row 4 is at y = 380 + 40*3 = 500.
        If NumOne2Ten(PL(4)) = True Then

            e.Graphics.DrawString(PLT(4), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 50, 500)


            e.Graphics.DrawString(Place(4), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 110, 500)

            e.Graphics.DrawString("Four", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 230, 500)

            e.Graphics.DrawString(JudAChr(4), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 350, 500)

            e.Graphics.DrawString(JudBChr(4), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 430, 500)

            e.Graphics.DrawString(JudCChr(4), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 510, 500)

            e.Graphics.DrawString(Total(4), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 595, 500)

            e.Graphics.DrawString(Diag(4), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 660, 500)

        End If

        ' Row 5 is at y = 380 + 40*4 = 540, the middle of the nine rows.
        If NumOne2Ten(PL(5)) = True Then

            e.Graphics.DrawString(PLT(5), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 50, 540)


            e.Graphics.DrawString(Place(5), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 110, 540)

            e.Graphics.DrawString("Five", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 230, 540)

            e.Graphics.DrawString(JudAChr(5), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 350, 540)

            e.Graphics.DrawString(JudBChr(5), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 430, 540)

            e.Graphics.DrawString(JudCChr(5), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 510, 540)

            e.Graphics.DrawString(Total(5), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 595, 540)

            e.Graphics.DrawString(Diag(5), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 660, 540)

        End If

        ' Row 6 is at y = 380 + 40*5 = 580.
        If NumOne2Ten(PL(6)) = True Then

            e.Graphics.DrawString(PLT(6), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 50, 580)

            e.Graphics.DrawString(Place(6), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 110, 580)

            e.Graphics.DrawString("Six", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 230, 580)

            e.Graphics.DrawString(JudAChr(6), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 350, 580)

            e.Graphics.DrawString(JudBChr(6), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 430, 580)

            e.Graphics.DrawString(JudCChr(6), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 510, 580)

            e.Graphics.DrawString(Total(6), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 595, 580)

            e.Graphics.DrawString(Diag(6), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 660, 580)

        End If

        ' Row 7 is at y = 380 + 40*6 = 620.
        If NumOne2Ten(PL(7)) = True Then

            e.Graphics.DrawString(PLT(7), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 50, 620)

            e.Graphics.DrawString(Place(7), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 110, 620)

            e.Graphics.DrawString("Seven", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 230, 620)

            e.Graphics.DrawString(JudAChr(7), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 350, 620)

            e.Graphics.DrawString(JudBChr(7), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 430, 620)

            e.Graphics.DrawString(JudCChr(7), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 510, 620)

            e.Graphics.DrawString(Total(7), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 595, 620)

            e.Graphics.DrawString(Diag(7), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 660, 620)

        End If

        ' Row 8 is at y = 380 + 40*7 = 660.
        If NumOne2Ten(PL(8)) = True Then

            e.Graphics.DrawString(PLT(8), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 50, 660)

            e.Graphics.DrawString(Place(8), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 110, 660)

            e.Graphics.DrawString("Eight", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 230, 660)

            e.Graphics.DrawString(JudAChr(8), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 350, 660)

            e.Graphics.DrawString(JudBChr(8), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 430, 660)

            e.Graphics.DrawString(JudCChr(8), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 510, 660)

            e.Graphics.DrawString(Total(8), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 595, 660)

            e.Graphics.DrawString(Diag(8), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 660, 660)

        End If

        ' Row 9 is at y = 380 + 40*8 = 700, the last row. Only indexes 1 to 9 are tested, so no
        ' tenth row prints whatever the arrays hold past index 9.
        If NumOne2Ten(PL(9)) = True Then

            e.Graphics.DrawString(PLT(9), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 50, 700)

            e.Graphics.DrawString(Place(9), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 110, 700)

            e.Graphics.DrawString("Nine", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 230, 700)

            e.Graphics.DrawString(JudAChr(9), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 350, 700)

            e.Graphics.DrawString(JudBChr(9), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 430, 700)

            e.Graphics.DrawString(JudCChr(9), _
    (New System.Drawing.Font("Arial", 12, _
    FontStyle.Regular)), System.Drawing.Brushes.Black, 510, 700)

            e.Graphics.DrawString(Total(9), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 595, 700)

            ' This is the last value of the last row. A 12-point line at y=700 ends about 20 units
            ' lower, leaving roughly 130 units of blank page before the legend.
            e.Graphics.DrawString(Diag(9), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 660, 700)

        End If


        ' The legend starts at y=850, 150 units below row 9, so it never overlaps a contestant
        ' row. Its text names a left and a right placement column. In this layout those are the
        ' values drawn at x=50 (PLT) and x=110 (Place).
        If DqCount <> 0 Then

            e.Graphics.DrawString("Dq indicates a disqualified contestant.", _
(New System.Drawing.Font("Arial", 10, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 220, 850)


            ' All three legend lines sit under the one DqCount test, so either all of them print
            ' or none do. A nonzero DqCount of any size, positive or negative, shows them.
            e.Graphics.DrawString("Left column Placements are before disqualifications.", _
(New System.Drawing.Font("Arial", 10, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 220, 880)

            ' This is the final line on the page at y=910. Nothing is drawn below it, so added
            ' content would go after this call with a larger y.
            e.Graphics.DrawString("Right column Placments (Final) are after disqualifications.", _
(New System.Drawing.Font("Arial", 10, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 220, 910)

        End If

    End Sub

    ''' <summary>
    ''' Draws the posting ballot. It has the same header block as the record ballot, then one row
    ''' per contestant whose PL entry passes NumOne2Ten. Each row shows only the contestant word,
    ''' PLPost and PLT; judge ranks, sums and diagnostics are not printed here.
    ''' </summary>
    Private Sub PrintDocumentPosting_PrintPage( _
  ByVal sender As System.Object, _
  ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
  Handles PrintDocumentPosting.PrintPage


        ' The posting header uses the same fonts and coordinates as the record header; only the
        ' title text differs. A change to the header layout must be made in both handlers to keep
        ' the two ballots matching.
        e.Graphics.DrawString("UIL Tabulation Posting Ballot", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Bold)), System.Drawing.Brushes.Black, 300, 100)

        e.Graphics.DrawString("Speech Event", _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Bold)), System.Drawing.Brushes.Black, 350, 120)

        ' UILDate is read again at print time. If it changes between printing the record and
        ' posting ballots, the two pages show different dates.
        e.Graphics.DrawString(UILDate, _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Regular)), System.Drawing.Brushes.Black, 320, 140)

        e.Graphics.DrawString("Event:", _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Bold)), System.Drawing.Brushes.Black, 140, 220)

        ' As on the record ballot, the box texts are read at print time. Edits made after the
        ' record ballot prints show up on the posting ballot.
        e.Graphics.DrawString(UILEventBox.Text, _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Regular)), System.Drawing.Brushes.Black, 240, 220)

        e.Graphics.DrawString("Section:", _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Bold)), System.Drawing.Brushes.Black, 480, 220)

        e.Graphics.DrawString(SectionBox.Text, _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Regular)), System.Drawing.Brushes.Black, 580, 220)

        e.Graphics.DrawString("District:", _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Bold)), System.Drawing.Brushes.Black, 140, 250)

        e.Graphics.DrawString(DistrictBox.Text, _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Regular)), System.Drawing.Brushes.Black, 240, 250)


        e.Graphics.DrawString("Round:", _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Bold)), System.Drawing.Brushes.Black, 480, 250)

        ' The header block ends at y=250 here too. The titles below start at the same y=350 as on
        ' the record ballot.
        e.Graphics.DrawString(RoundBox.Text, _
 (New System.Drawing.Font("Arial", 12, _
 FontStyle.Regular)), System.Drawing.Brushes.Black, 580, 250)

        ' Same row pitch as the record ballot (y = 380 + 40 per row). The contestant and placement
        ' columns sit further right here, at x=260 and x=500.
        e.Graphics.DrawString("Contestant", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Underline)), System.Drawing.Brushes.Black, 240, 350)

        ' PLPost values print at x=500, 20 units right of this title. PLT prints at x=600 with no
        ' title above it.
        e.Graphics.DrawString("Placement", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Underline)), System.Drawing.Brushes.Black, 480, 350)

        ' The gate is the same NumOne2Ten(PL(n)) test the record ballot uses. Both ballots
        ' therefore print rows for the same contestants, at the same heights.
        If NumOne2Ten(PL(1)) = True Then

            ' The contestant word sits at x=260, 20 units right of its title at 240. On the record
            ' ballot it is at x=230.
            e.Graphics.DrawString("One", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 260, 380)

            ' PLPost is read only on this ballot; the record ballot prints Place in the matching
            ' position. The two arrays are separate, so a placement must be set in both to appear
            ' on both ballots.
            e.Graphics.DrawString(PLPost(1), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 500, 380)

            ' This is the same PLT value the record ballot prints at x=50. Here it is placed after
            ' the posting placement instead of before it.
            e.Graphics.DrawString(PLT(1), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 600, 380)

        End If

        ' Row 2 is at y=420. Each posting row has three drawings instead of the record ballot's
        ' eight.
        If NumOne2Ten(PL(2)) = True Then

            e.Graphics.DrawString("Two", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 260, 420)

            e.Graphics.DrawString(PLPost(2), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 500, 420)

            e.Graphics.DrawString(PLT(2), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 600, 420)

        End If

        If NumOne2Ten(PL(3)) = True Then

            e.Graphics.DrawString("Three", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 260, 460)

            e.Graphics.DrawString(PLPost(3), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 500, 460)

            e.Graphics.DrawString(PLT(3), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 600, 460)

        End If

        If NumOne2Ten(PL(4)) = True Then

            e.Graphics.DrawString("Four", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 260, 500)

            e.Graphics.DrawString(PLPost(4), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 500, 500)

            e.Graphics.DrawString(PLT(4), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 600, 500)

        End If

        ' Row 5 is at y=540, matching row 5 on the record ballot.
        If NumOne2Ten(PL(5)) = True Then

            e.Graphics.DrawString("Five", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 260, 540)

            e.Graphics.DrawString(PLPost(5), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 500, 540)


            e.Graphics.DrawString(PLT(5), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 600, 540)

        End If

        If NumOne2Ten(PL(6)) = True Then

            e.Graphics.DrawString("Six", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 260, 580)


            e.Graphics.DrawString(PLPost(6), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 500, 580)

            e.Graphics.DrawString(PLT(6), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 600, 580)

        End If

        If NumOne2Ten(PL(7)) = True Then

            e.Graphics.DrawString("Seven", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 260, 620)


            e.Graphics.DrawString(PLPost(7), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 500, 620)

            e.Graphics.DrawString(PLT(7), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 600, 620)

        End If

        If NumOne2Ten(PL(8)) = True Then

            e.Graphics.DrawString("Eight", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 260, 660)

            e.Graphics.DrawString(PLPost(8), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 500, 660)

            e.Graphics.DrawString(PLT(8), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 600, 660)

        End If

        ' Row 9 is at y=700, the last row. As on the record ballot, only indexes 1 to 9 are
        ' tested.
        If NumOne2Ten(PL(9)) = True Then

            e.Graphics.DrawString("Nine", _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 260, 700)


            e.Graphics.DrawString(PLPost(9), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 500, 700)

            e.Graphics.DrawString(PLT(9), _
(New System.Drawing.Font("Arial", 12, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 600, 700)

        End If

        ' Only the first legend line appears on this ballot. The two lines about left and right
        ' placement columns are printed on the record ballot only.
        If DqCount <> 0 Then

            ' This line sits at x=260, in line with the contestant words, and at y=910. That is
            ' the height of the record ballot's third legend line, not its first, so it prints 210
            ' units below row 9.
            e.Graphics.DrawString("Dq indicates a disqualified contestant.", _
(New System.Drawing.Font("Arial", 10, _
FontStyle.Regular)), System.Drawing.Brushes.Black, 260, 910)


        End If

    End Sub
    ''' <summary>
    ''' This handler runs for clicks on the strip's top-level items. Its body is empty, so each
    ''' item's work is done in that item's own Click handler below.
    ''' </summary>
    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' Application.Exit closes every open form and ends the message loop, not just this form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub IntroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroToolStripMenuItem.Click
        ' Shown modally, so this form takes no input until the help form closes.
        HelpIntro.ShowDialog()
    End Sub

    ''' <summary>
    ''' This uses the same modal pattern as the Intro item. The handler does not return, and this
    ''' form takes no input, until HelpVal is closed.
    ''' </summary>
    Private Sub ValToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ValToolStripMenuItem.Click
        HelpVal.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shown modally like the other help items. This form is blocked until HelpCal closes.
    ''' </summary>
    Private Sub CalToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CalToolStripMenuItem.Click
        HelpCal.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shown modally like the other help items. This form is blocked until HelpDiag closes.
    ''' </summary>
    Private Sub DiagToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DiagToolStripMenuItem.Click
        HelpDiag.ShowDialog()
    End Sub

End Class
