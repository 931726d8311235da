' Draws the fixed black ruling of a one-page form: an outer border, full-width horizontal bands,
' column dividers inside some bands, one crossed-out cell and a set of small empty boxes. Every
' figure is a hard-coded coordinate in the page units of the supplied Graphics, so moving one line
' can leave the boxes or dividers that are aligned with it out of place. No text is drawn and no
' state is read or kept, so the calls can run in any order.
Partial Module Print
    ''' <summary>
    ''' Has the PrintPage handler signature and never uses sender; it leaves ev.HasMorePages at its
    ''' default of False, so when attached alone it produces a single page.
    ''' </summary>
    Public Sub NF_EvalPage2Frame(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        ' Each DrawLines call with two points draws one straight segment; these first four form
        ' the border from (24,31) to (785,1035), which is 761 wide and 1004 tall.
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 31), New System.Drawing.Point(24, 1035)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 1035), New System.Drawing.Point(785, 1035)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 31), New System.Drawing.Point(785, 31)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(785, 31), New System.Drawing.Point(785, 1035)})
        ' Full-width rules at y 63, 97, 181, 349, 430, 729, 786, 819, 888 and 954 split the
        ' bordered area into horizontal bands.
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 63), New System.Drawing.Point(785, 63)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 97), New System.Drawing.Point(785, 97)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 181), New System.Drawing.Point(785, 181)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 349), New System.Drawing.Point(785, 349)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 430), New System.Drawing.Point(785, 430)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 729), New System.Drawing.Point(785, 729)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 786), New System.Drawing.Point(785, 786)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 819), New System.Drawing.Point(785, 819)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 888), New System.Drawing.Point(785, 888)})
        ' Stops at x 535, the last divider of the grid drawn below, so it halves only that grid's
        ' cells (786–888) and leaves the right part whole.
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 852), New System.Drawing.Point(535, 852)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(24, 954), New System.Drawing.Point(785, 954)})
        ' Together with the vertical at x 623 from y 928 to 954, this rule closes a cell in the
        ' lower-right area.
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(425, 928), New System.Drawing.Point(623, 928)})


        ' These three dividers split only the top band, y 31 to 63.
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(402, 31), New System.Drawing.Point(402, 63)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(493, 31), New System.Drawing.Point(493, 63)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(633, 31), New System.Drawing.Point(633, 63)})


        ' Five dividers from y 63 to 349 give six columns; each 20-wide box below ends just left
        ' of one, e.g. 102+20=122 before 125 and 762+20=782 before the border at 785.
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(125, 63), New System.Drawing.Point(125, 349)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(304, 63), New System.Drawing.Point(304, 349)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(354, 63), New System.Drawing.Point(354, 349)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(544, 63), New System.Drawing.Point(544, 349)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(594, 63), New System.Drawing.Point(594, 349)})

        ' The dividers at 153 and 444 span the band 350–430, but the one at 300 starts at y 404,
        ' so it splits only the lower part.
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(153, 350), New System.Drawing.Point(153, 430)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(300, 404), New System.Drawing.Point(300, 430)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(444, 350), New System.Drawing.Point(444, 430)})

        ' Seven dividers spaced about 70 apart (112 to 535) form a grid in the band 786–888.
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(112, 786), New System.Drawing.Point(112, 888)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(183, 786), New System.Drawing.Point(183, 888)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(253, 786), New System.Drawing.Point(253, 888)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(324, 786), New System.Drawing.Point(324, 888)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(395, 786), New System.Drawing.Point(395, 888)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(465, 786), New System.Drawing.Point(465, 888)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(535, 786), New System.Drawing.Point(535, 888)})


        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(623, 928), New System.Drawing.Point(623, 954)})
        ' Splits the two bottom bands at x 425 from just below the 888 rule down to the border.
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(425, 889), New System.Drawing.Point(425, 1035)})


        ' The two diagonals cross from corner to corner in the cell x 112–183, y 852–888, marking
        ' it with an X.
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(112, 852), New System.Drawing.Point(183, 888)})
        ev.Graphics.DrawLines(System.Drawing.Pens.Black, New System.Drawing.Point() {New Point(112, 888), New System.Drawing.Point(183, 852)})

        ' DrawRectangle takes x, y, width, height, so these boxes cover y 159–176 and sit inside
        ' the band that ends at the 181 rule.
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 102, 159, 20, 17)
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 281, 159, 20, 17)
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 331, 159, 20, 17)
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 522, 159, 20, 17)
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 571, 159, 20, 17)
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 762, 159, 20, 17)

        ' Same columns one band lower: y 328–345, clear of the 349 rule.
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 102, 328, 20, 17)
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 281, 328, 20, 17)
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 331, 328, 20, 17)
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 522, 328, 20, 17)
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 571, 328, 20, 17)
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 762, 328, 20, 17)

        ' A wider 50×18 box spanning x 60–110 and y 408–426, left of the divider at 153.
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 60, 408, 50, 18)

        ' Both boxes lie at y 797–814 in the band 786–819, right of the grid's last divider at
        ' 535.
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 634, 797, 20, 17)
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 745, 797, 20, 17)

        ' These 34×17 boxes (y 979–996) sit in the bottom band, left of the 425 divider;
        ' 378+34=412.
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 167, 979, 34, 17)
        ev.Graphics.DrawRectangle(System.Drawing.Pens.Black, 378, 979, 34, 17)

    End Sub
End Module
