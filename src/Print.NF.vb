' Draws the fixed ruled frame of a printed form page: an outer border, horizontal rules, column
' dividers, one crossed-out cell and small box outlines, all at hard-coded coordinates in the
' Graphics object's current page units. It writes no text and reads no data, so any values on the
' form must be drawn by other code. The Sub has the PrintPageEventHandler signature, so it can be
' attached to a PrintDocument's PrintPage event. It never sets HasMorePages, so by itself it ends
' the job after this page.
Option Strict Off
Option Explicit On

Partial Module Print

    ''' <summary>
    ''' Each two-point DrawLines call draws one straight segment. Moving the border, at x 24 to 785
    ''' and y 31 to 1035, means moving every rule and box with it.
    ''' </summary>
    Public Sub NF_ChiefPage2Frame(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        'Draw All Borders.....................................................'
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 31), New Point(24, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 1035), New Point(785, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 31), New Point(785, 31)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(785, 31), New Point(785, 1035)})
        ' Full-width rules split the upper part into a header strip (63 to 97) and three tall rows
        ' ending at 213, 306 and 408. Nothing is ruled between 448 and 786, which leaves that area
        ' open.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 63), New Point(785, 63)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 97), New Point(785, 97)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 213), New Point(785, 213)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 306), New Point(785, 306)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 408), New Point(785, 408)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 448), New Point(785, 448)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 786), New Point(785, 786)}) 'H_line
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 817), New Point(535, 817)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 850), New Point(535, 850)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 886), New Point(785, 886)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 945), New Point(395, 945)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 968), New Point(785, 968)})

        ' These dividers only split the top strip, between y 31 and 63.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(402, 31), New Point(402, 63)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(493, 31), New Point(493, 63)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(633, 31), New Point(633, 63)})

        ' The column dividers run from 63 to 408, so they cross the header and all three rows.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(127, 63), New Point(127, 408)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(304, 63), New Point(304, 408)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(354, 63), New Point(354, 408)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(547, 63), New Point(547, 408)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(594, 63), New Point(594, 408)})
        ' This divider spans only the strip between the rules at 408 and 448.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(633, 408), New Point(633, 448)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(112, 786), New Point(112, 886)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(183, 786), New Point(183, 886)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(253, 786), New Point(253, 886)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(324, 786), New Point(324, 886)})
        ' The divider at 395 runs down to 968, further than its neighbours, to bound the left
        ' block ruled at 945.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(395, 786), New Point(395, 968)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(465, 786), New Point(465, 886)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(535, 786), New Point(535, 886)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(198, 945), New Point(198, 968)})

        ' The two diagonals cross out the cell between x 112 and 183 and y 850 and 886.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(112, 850), New Point(183, 886)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(112, 886), New Point(183, 850)})

        ' Each box sits just inside the right edge of its column, and its bottom edge sits just
        ' inside the bottom of its row. For example, the box at x 102 ends at 122, inside the
        ' divider at 127. Its bottom is at 193 + 17 = 210, inside the rule at 213.
        ev.Graphics.DrawRectangle(Pens.Black, 102, 193, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 193, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 193, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 521, 193, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 193, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 193, 20, 17)

        ' This is the same pattern for the second row: 286 + 17 = 303, inside the rule at 306.
        ev.Graphics.DrawRectangle(Pens.Black, 102, 286, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 286, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 286, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 521, 286, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 286, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 286, 20, 17)

        ' For the third row, 388 + 17 = 405, inside the rule at 408.
        ev.Graphics.DrawRectangle(Pens.Black, 102, 388, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 388, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 388, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 521, 388, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 388, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 388, 20, 17)

        ' Both boxes span y 912 to 927 within the band from 886 to 968. The right box ends at 748
        ' + 34 = 782, inside the border at 785.
        ev.Graphics.DrawRectangle(Pens.Black, 538, 912, 34, 15)
        ev.Graphics.DrawRectangle(Pens.Black, 748, 912, 34, 15)


    End Sub

End Module
