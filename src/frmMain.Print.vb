' Draws the empty ruled frame for page one of a summary form onto a print page, using only
' unfilled black rectangles and straight segments; it places no text and no data. The single
' routine has the signature of a PrintPage handler, and the only part of ev it uses is its
' Graphics. All coordinates are fixed integers in the Graphics' current page units, so the layout
' does not follow the paper size or the margin bounds. Each DrawLines call gets exactly two points
' and so draws one segment. Because every shape is an unfilled black outline, the order of the
' calls does not change the printed result.
Partial Module Print

#Region " Standard Subroutines "

    ''' <summary>
    ''' The handler never sets ev.HasMorePages, so by itself it leaves the page count at one; the
    ''' cells it rules are left empty here.
    ''' </summary>
    Public Sub NF_SumLtrPage1Frame(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        'Set Box Pens to Black
        ev.Graphics.DrawRectangle(Pens.Black, 23, 28, 770, 202) 'Box 1-5-Output File Summary
        ' Box 1 above ends at y 230 (28 + 202) and this box starts at 236, leaving a 6-unit gap.
        ' Both span x 23 to 793 (23 + 770), which is why every full-width rule below runs from 23
        ' to 793 and closes against the box edges.
        ev.Graphics.DrawRectangle(Pens.Black, 23, 236, 770, 381) 'Box 6-Observations & Weights

        ' Box 7 covers x 23 to 351 and y 624 to 743. The two 30-by-20 boxes drawn next sit just
        ' inside its top edge, at y 629 to 649, starting at x 250 and 315.
        ev.Graphics.DrawRectangle(Pens.Black, 23, 624, 328, 119) 'Box 7-Site Visibility
        ev.Graphics.DrawRectangle(Pens.Black, 250, 629, 30, 20) 'Box Good
        ev.Graphics.DrawRectangle(Pens.Black, 315, 629, 30, 20) 'Box Poor

        ' Box 8 spans x 682 to 793 and y 657 to 725, sharing the common right edge at x 793; the
        ' rule at y 690 later divides it.
        ev.Graphics.DrawRectangle(Pens.Black, 682, 657, 111, 68) 'Box 8-Program Options

        ' This box occupies x 760 to 793 and y 732 to 752, so it also ends on the common right
        ' edge.
        ev.Graphics.DrawRectangle(Pens.Black, 760, 732, 33, 20) 'Box 9-Outliers- Final

        ' These two 28-by-23 boxes stack at x 492, at y 890 to 913 and 927 to 950, above box 13.
        ev.Graphics.DrawRectangle(Pens.Black, 492, 890, 28, 23) 'Box 11-Elevation Bias- Program Options
        ev.Graphics.DrawRectangle(Pens.Black, 492, 927, 28, 23) 'Box 12-Log Geometry- Program Options

        ' Box 13 starts at the same x 492 as the two small boxes and reaches 793 (492 + 301),
        ' covering y 966 to 1016.
        ev.Graphics.DrawRectangle(Pens.Black, 492, 966, 301, 50) 'Box 13-System Parameters

        '1. Title of Program, Version NF-//, User ID
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 65), New Point(793, 65)})

        '2. Output Path
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 95), New Point(793, 95)})

        '3. Control Program /Data Path
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 128), New Point(793, 128)})

        '4. Experiment Name
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 164), New Point(793, 164)})

        '5. Top row only
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(225, 186), New Point(793, 186)})

        '6. Observations & Weights

        '6 Header
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 267), New Point(402, 267)})
        ' The header rule is split into 23–402 and 412–793, leaving a 10-unit gutter that matches
        ' the vertical rules at 402 and 412, so the table prints as two side-by-side halves.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 267), New Point(793, 267)})

        '6 Data
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 282), New Point(402, 282)})
        ' Row rules continue at 297, 312 … 417 in steps of 15, then 433 to 481 in steps of 16,
        ' then 496 to 601 in steps of 15. With the header at 267 that is 23 rules per half and 22
        ' rows between 267 and 601. The last band, 601 to 617, closes on the box bottom.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 282), New Point(793, 282)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 297), New Point(402, 297)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 297), New Point(793, 297)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 312), New Point(402, 312)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 312), New Point(793, 312)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 327), New Point(402, 327)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 327), New Point(793, 327)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 342), New Point(402, 342)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 342), New Point(793, 342)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 357), New Point(402, 357)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 357), New Point(793, 357)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 372), New Point(402, 372)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 372), New Point(793, 372)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 387), New Point(402, 387)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 387), New Point(793, 387)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 402), New Point(402, 402)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 402), New Point(793, 402)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 417), New Point(402, 417)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 417), New Point(793, 417)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 433), New Point(402, 433)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 433), New Point(793, 433)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 449), New Point(402, 449)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 449), New Point(793, 449)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 465), New Point(402, 465)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 465), New Point(793, 465)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 481), New Point(402, 481)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 481), New Point(793, 481)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 496), New Point(402, 496)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 496), New Point(793, 496)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 511), New Point(402, 511)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 511), New Point(793, 511)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 526), New Point(402, 526)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 526), New Point(793, 526)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 541), New Point(402, 541)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 541), New Point(793, 541)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 556), New Point(402, 556)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 556), New Point(793, 556)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 571), New Point(402, 571)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 571), New Point(793, 571)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 586), New Point(402, 586)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 586), New Point(793, 586)})

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 601), New Point(402, 601)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 601), New Point(793, 601)})

        '7. Site Visibility
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 682), New Point(350, 682)}) 'SV- Max Intersection Angle
        ' This rule spans exactly box 8 (x 682 to 793) and splits it at y 690 into a 33-unit top
        ' band and a 35-unit bottom band.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(682, 690), New Point(793, 690)}) 'SV- Stars/Fix

        'Also
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(472, 795), New Point(793, 795)}) 'Vertical Line for System Parameters
        ' These 17-unit stubs (23–40 and 308–325) are not full rules. Paired with the short
        ' verticals at x 23 and 325 further down, they draw only the corners of an area instead of
        ' a closed box.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 816), New Point(40, 816)}) 'System Parameters 1st Column
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(308, 816), New Point(325, 816)}) 'System Parameters 2nd Column

        ' At y 885 the stubs form the lower corners, and the verticals at 868–885 rise to meet
        ' them. The corners at y 816 hang down to 833, so the area x 23–325, y 816–885 is marked
        ' by four corner brackets.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 885), New Point(40, 885)}) 'System Parameters 1st Column
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(308, 885), New Point(325, 885)}) 'System Parameters 2nd Column

        ' The same scheme marks a second area. Its top corners are at y 916, with verticals from
        ' 916 to 931, and its bottom corners are at y 988, with verticals from 971 to 988.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 916), New Point(40, 916)}) 'System Parameters 1st Column
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(308, 916), New Point(325, 916)}) 'System Parameters 2nd Column

        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 988), New Point(40, 988)}) 'System Parameters 1st Column
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(308, 988), New Point(325, 988)}) 'System Parameters 2nd Column

        '9. Outliers- Final-Line from Actual to Final
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(253, 65), New Point(253, 164)})

        '10. Corrector Values/Ranges
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(502, 28), New Point(502, 164)})

        '11. Program Options- Unknown
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(635, 65), New Point(635, 164)})

        'OmniTRACS Box 
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(225, 164), New Point(225, 230)})
        ' With the rule at x 225, these split the strip y 164–230 into six cells: 23–225, 225–336,
        ' 336–450, 450–565, 565–680 and 680–793. The y 186 rule starts at 225, so the leftmost
        ' cell stays one tall cell while the other five get a 22-unit top row.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(336, 164), New Point(336, 230)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(450, 164), New Point(450, 230)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(565, 164), New Point(565, 230)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(680, 164), New Point(680, 230)})

        '6. Observations & Weights Table
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(191, 236), New Point(191, 617)})
        ' The six full-height verticals give three columns per half: 23–191, 191–297 and 297–402
        ' on the left, and 412–583, 583–682 and 682–793 on the right. The lines at 402 and 412
        ' bound the gutter that the row rules skip.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(297, 236), New Point(297, 617)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(402, 236), New Point(402, 617)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 236), New Point(412, 617)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(583, 236), New Point(583, 617)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(682, 236), New Point(682, 617)})

        '11. Elevation Bias - Program Options
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(472, 795), New Point(472, 1030)})
        ' The x 472 vertical just drawn meets the horizontal at y 795 (472 to 793) at the point
        ' (472, 795). It runs down to 1030, past box 13's bottom edge at 1016.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 816), New Point(23, 833)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(325, 816), New Point(325, 833)})

        '12. Log Geometry - Program Options
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 868), New Point(23, 885)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(325, 868), New Point(325, 885)})

        '13. System Parameter
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 916), New Point(23, 931)})
        ' These pairs mirror the 816/885 corners. They drop 15 units at the top, from 916 to 931,
        ' and rise 17 at the bottom, from 971 to 988.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(325, 916), New Point(325, 931)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 971), New Point(23, 988)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(325, 971), New Point(325, 988)})


     End Sub
#End Region

End Module
