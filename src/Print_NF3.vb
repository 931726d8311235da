' Draws the fixed ruled frame of one printed form page onto the Graphics of a PrintPage event: an
' outer border, full-width horizontal rules, vertical dividers that each span only part of the
' page, and small empty boxes. Every coordinate is a hard-coded integer in the Graphics' current
' page units, so the layout never adapts to paper size or margins. HasMorePages is never set, so
' it keeps its default of False and a print run driven only by this handler ends after one page.
Partial Module Print


    ''' <summary>
    ''' The signature matches PrintPageEventHandler, so the sub is attached to a PrintDocument's
    ''' PrintPage event rather than called directly. Each DrawLines call passes exactly two points
    ''' and so draws one straight segment.
    ''' </summary>
    Public Sub NF_EvalPage1Frame(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        'This box
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 31), New Point(24, 1035)})
        ' The border's corners are (24,31) and (785,1035), so the frame is 761 wide and 1004 high;
        ' every other line below starts and ends on this border.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 1035), New Point(785, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 31), New Point(785, 31)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(785, 31), New Point(785, 1035)})

        'Horizontal lines
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 63), New Point(785, 63)})
        ' These rules divide the page into horizontal bands, top to bottom; later y coordinates of
        ' the boxes depend on them, so moving a rule means moving the boxes inside its band.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 96), New Point(785, 96)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 131), New Point(785, 131)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 164), New Point(785, 164)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 199), New Point(785, 199)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 265), New Point(785, 265)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 351), New Point(785, 351)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 382), New Point(785, 382)})
        ' This rule is only 2 units below the one at 382, so together they print as a double rule.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 384), New Point(785, 384)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 417), New Point(785, 417)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 450), New Point(785, 450)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 568), New Point(785, 568)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 684), New Point(785, 684)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 802), New Point(785, 802)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 919), New Point(785, 919)})

        'Vertical lines
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(402, 31), New Point(402, 63)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(493, 31), New Point(493, 63)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(633, 31), New Point(633, 63)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(231, 63), New Point(231, 96)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(302, 63), New Point(302, 96)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(574, 63), New Point(574, 96)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(684, 63), New Point(684, 96)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(495, 96), New Point(495, 164)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(128, 131), New Point(128, 164)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(633, 131), New Point(633, 199)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(233, 164), New Point(233, 199)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(303, 164), New Point(303, 199)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(374, 164), New Point(374, 199)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(557, 164), New Point(557, 199)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(273, 351), New Point(273, 382)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(382, 351), New Point(382, 382)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(573, 351), New Point(573, 382)})
        ' These five dividers run from 417 down to the bottom border at 1035, making six columns
        ' across every lower band: 24-125, 125-304, 304-354, 354-544, 544-594 and 594-785.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(125, 417), New Point(125, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(304, 417), New Point(304, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(354, 417), New Point(354, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(544, 417), New Point(544, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(594, 417), New Point(594, 1035)})

        ' DrawRectangle takes x, y, width, height, so this box covers 42..62 across and 76..93
        ' down, inside the band between rules 63 and 96.
        ev.Graphics.DrawRectangle(Pens.Black, 42, 76, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 83, 76, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 123, 76, 20, 17)

        ev.Graphics.DrawRectangle(Pens.Black, 162, 76, 20, 17)
        ' The boxes at y=109 sit in the band 96-131 and those at y=143 in the band 131-164.
        ev.Graphics.DrawRectangle(Pens.Black, 102, 109, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 213, 109, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 344, 109, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 453, 109, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 102, 143, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 213, 143, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 344, 143, 20, 17)
        ' This wider box spans x 35..196 and y 280..297, inside the band between rules 265 and
        ' 351.
        ev.Graphics.DrawRectangle(Pens.Black, 35, 280, 161, 17)

        ' Each of the five lower bands gets six boxes, one per column, in the cell's bottom-right
        ' corner: y=546 ends at 563, 5 above the rule at 568, and x=102 ends at 122, 3 left of the
        ' divider at 125.
        ev.Graphics.DrawRectangle(Pens.Black, 102, 546, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 546, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 546, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 520, 546, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 546, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 546, 20, 17)
        ' The same six x positions repeat in each lower band, with y set to the band's bottom rule
        ' minus 22: 684-22=662, 802-22=780, 919-22=897 and 1035-22=1013.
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
        ev.Graphics.DrawRectangle(Pens.Black, 102, 1013, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 1013, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 1013, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 520, 1013, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 1013, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 1013, 20, 17)

    End Sub


End Module
