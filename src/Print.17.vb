' Draws the fixed ruling of one printed page: an outer border, full-width horizontal rules that
' split it into bands, shorter vertical rules that split those bands into cells, and small empty
' boxes, all in black at hard-coded coordinates. The one handler takes the page's Graphics from
' its event arguments, draws no text, keeps no state and leaves HasMorePages untouched, so each
' call repaints the same grid.
Imports System.Drawing.Printing

Partial Module Print

    ''' <summary>
    ''' Its signature matches PrintPageEventHandler, so it can be attached to a PrintDocument's
    ''' PrintPage event; coordinates are read in the Graphics' current page unit.
    ''' </summary>
    Public Sub NF_FitRepPage1Frame(ByVal sender As Object, ByVal ev As PrintPageEventArgs)

        ' The Outer lines.
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 31), New Point(24, 1035)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 1035), New Point(785, 1035)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 31), New Point(785, 31)})
        ' The border spans x 24 to 785 and y 31 to 1035, a 761 by 1004 frame; every horizontal
        ' rule below reuses these two x values so it meets both side edges.
        ev.Graphics.DrawLines(Pens.Black, {New Point(785, 31), New Point(785, 1035)})

        ' Section 1 Outer Lines.
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 63), New Point(785, 63)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 96), New Point(785, 96)})

        ' Section 2 Outer Lines.
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 131), New Point(785, 131)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 164), New Point(785, 164)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 199), New Point(785, 199)})

        ' Section 3 Outer Lines.
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 265), New Point(785, 265)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 351), New Point(785, 351)})
        ' This rule at y=382 and the first Section 4 rule at y=384 lie 2 units apart, drawing a
        ' double line between the two sections.
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 382), New Point(785, 382)})

        ' Section 4 Outer Lines.
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 384), New Point(785, 384)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 417), New Point(785, 417)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 450), New Point(785, 450)})

        ' Section 6 Outer Lines.
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 568), New Point(785, 568)})
        ' These rules are spaced 116 to 118 apart, and the bottom border at 1035 closes the last
        ' band, giving five bands of nearly equal height.
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 684), New Point(785, 684)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 802), New Point(785, 802)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(24, 919), New Point(785, 919)})

        ' Section 1 Line Segments.
        ev.Graphics.DrawLines(Pens.Black, {New Point(402, 31), New Point(402, 63)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(493, 31), New Point(493, 63)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(633, 31), New Point(633, 63)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(231, 63), New Point(231, 96)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(302, 63), New Point(302, 96)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(574, 63), New Point(574, 96)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(684, 63), New Point(684, 96)})
        ' This segment runs from 96 to 164, so it crosses the rule at 131 and divides two bands at
        ' once; the segment at x=633 below does the same for 131 to 199.
        ev.Graphics.DrawLines(Pens.Black, {New Point(495, 96), New Point(495, 164)})

        ' Section 2 Line Segments.
        ev.Graphics.DrawLines(Pens.Black, {New Point(128, 131), New Point(128, 164)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(633, 131), New Point(633, 199)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(233, 164), New Point(233, 199)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(303, 164), New Point(303, 199)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(374, 164), New Point(374, 199)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(557, 164), New Point(557, 199)})

        ' Section 3 Line Segments.
        ev.Graphics.DrawLines(Pens.Black, {New Point(273, 351), New Point(273, 382)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(382, 351), New Point(382, 382)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(573, 351), New Point(573, 382)})

        ' Section 4 Line Segments.
        ev.Graphics.DrawLines(Pens.Black, {New Point(125, 417), New Point(125, 1035)})
        ' These verticals run from 417 down to the bottom border at 1035, through every Section 6
        ' rule, giving columns 24–125, 125–304, 304–354, 354–544, 544–594 and 594–785.
        ev.Graphics.DrawLines(Pens.Black, {New Point(304, 417), New Point(304, 1035)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(354, 417), New Point(354, 1035)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(544, 417), New Point(544, 1035)})
        ev.Graphics.DrawLines(Pens.Black, {New Point(594, 417), New Point(594, 1035)})

        ' Date Boxes                 x,   y, wid, len 
        ev.Graphics.DrawRectangle(Pens.Black, 42, 76, 20, 17)
        ' Each box is 20 wide and 17 tall; the y=76 row ends at 93 inside the 63–96 band, and the
        ' rows at 109 and 143 end at 126 and 160, inside the 96–131 and 131–164 bands.
        ev.Graphics.DrawRectangle(Pens.Black, 83, 76, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 123, 76, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 162, 76, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 102, 109, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 213, 109, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 344, 109, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 453, 109, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 102, 143, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 213, 143, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 344, 143, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 453, 143, 20, 17)

        ' CHANGE OF REPORTING SENIOR
        ev.Graphics.DrawRectangle(Pens.Black, 35, 280, 161, 17)

        ' Rows of 6 Boxes
        ev.Graphics.DrawRectangle(Pens.Black, 102, 546, 20, 17)
        ' Each box ends just left of a column edge: 102+20=122 before 125, 281→301 before 304,
        ' 331→351 before 354, 520→540 before 544, 571→591 before 594 and 762→782 before 785. Its
        ' bottom, 546+17=563, sits just above the 568 rule, so each box fills the lower right
        ' corner of a cell.
        ev.Graphics.DrawRectangle(Pens.Black, 281, 546, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 546, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 520, 546, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 546, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 546, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 102, 662, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 662, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 662, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 520, 662, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 662, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 662, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 102, 780, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 780, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 780, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 520, 780, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 780, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 780, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 102, 897, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 897, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 897, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 520, 897, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 897, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 897, 20, 17)
        ' The last row's bottom, 1013+17=1030, stops 5 units above the bottom border at 1035, as
        ' the earlier rows stop short of the rules at 684, 802 and 919.
        ev.Graphics.DrawRectangle(Pens.Black, 102, 1013, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 1013, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 1013, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 520, 1013, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 1013, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 1013, 20, 17)

    End Sub

End Module
