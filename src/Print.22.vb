Partial Module Print
    ''' <summary>
    ''' Handles a PrintPage event by drawing the fixed black rule grid of a form page, using the
    ''' Graphics object's current units. It draws no text and never sets HasMorePages. Every
    ''' horizontal rule starts at x=24, and each ends at either x=785 or a shorter inner column
    ''' edge.
    ''' </summary>
    Public Sub NF_FitRepPage2Frame(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        ' These four lines form the outer border: a rectangle with its left and right edges at
        ' x=24 and x=785, and its top and bottom at y=31 and y=1035.
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 31), New Point(24, 1035)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 1035), New Point(785, 1035)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 31), New Point(785, 31)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(785, 31), New Point(785, 1035)})
        End With

        ' The rules at y=63 and y=97 close off the top band (31 to 63) and a second narrow band
        ' below it.
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 63), New Point(785, 63)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 97), New Point(785, 97)})
        End With

        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 266), New Point(785, 266)})
        End With

        ' The rules at y=398 and y=448 bound one band, which the vertical at x=633 further down
        ' splits into two cells.
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 398), New Point(785, 398)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 448), New Point(785, 448)})
        End With

        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 786), New Point(785, 786)})
        End With
        ' The rules at y=817 and y=850 stop at x=535, the last column line of the lower grid, so
        ' the area to the right stays one open cell.
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 817), New Point(535, 817)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 850), New Point(535, 850)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 886), New Point(785, 886)})
        End With

        ' The rule at y=945 ends at x=395, where the vertical from y=786 continues down to y=968.
        ' The short divider at x=198 splits the row from 945 to 968.
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 945), New Point(395, 945)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(24, 968), New Point(785, 968)})
        End With

        ' The verticals at x=402, 493 and 633 divide the top band from y=31 to 63 into four cells.
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(402, 31), New Point(402, 63)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(493, 31), New Point(493, 63)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(633, 31), New Point(633, 63)})
        End With

        ' These five verticals run from y=63 to y=398, splitting the upper table into six columns.
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(125, 63), New Point(125, 398)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(304, 63), New Point(304, 398)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(354, 63), New Point(354, 398)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(544, 63), New Point(544, 398)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(594, 63), New Point(594, 398)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(633, 398), New Point(633, 448)})
        End With

        ' The lower grid's column lines are spaced about 70 to 71 units apart: 112, 183, 253, 324,
        ' 395, 465 and 535.
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(112, 786), New Point(112, 886)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(183, 786), New Point(183, 886)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(253, 786), New Point(253, 886)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(324, 786), New Point(324, 886)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(395, 786), New Point(395, 968)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(465, 786), New Point(465, 886)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(535, 786), New Point(535, 886)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(198, 945), New Point(198, 968)})
        End With
        ' Together with the next line, this diagonal draws an X across the cell from x=112 to 183
        ' and y=850 to 886.
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(112, 850), New Point(183, 886)})
        End With
        With ev.Graphics
            .DrawLines(Pens.Black, {New Point(112, 886), New Point(183, 850)})
        End With

        ''one k 112 to 183

        ev.Graphics.DrawRectangle(Pens.Black, 102, 245, 20, 17)
        ' The 20 by 17 boxes on the y=245 row end at y=262, 4 units above the rule at y=266. Each
        ' box ends 3 units left of a column line: for example, 102+20=122, against the line at
        ' x=125.
        ev.Graphics.DrawRectangle(Pens.Black, 281, 245, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 245, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 521, 245, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 245, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 245, 20, 17)

        ' The same box pattern repeats on the y=378 row, ending at y=395, 3 units above the rule
        ' at y=398.
        ev.Graphics.DrawRectangle(Pens.Black, 102, 378, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 378, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 378, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 521, 378, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 378, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 378, 20, 17)

        ' Two wider 34 by 15 boxes span y=912 to 927. The second one ends at x=782, 3 units inside
        ' the right border.
        ev.Graphics.DrawRectangle(Pens.Black, 538, 912, 34, 15)
        ev.Graphics.DrawRectangle(Pens.Black, 748, 912, 34, 15)

    End Sub
End Module
