' Draws a fixed, empty form grid onto one printed page, using only hard-coded coordinates and a
' black pen. It draws a page border, then horizontal rules, then vertical dividers that each span
' only certain bands, then small outlined boxes placed inside those cells. No data is read, so
' every call produces the same frame. Any text or values for the form would have to be drawn
' separately on the same Graphics.
Partial Module Print
    ''' <summary>
    ''' The signature fits a PrintDocument.PrintPage handler, and sender is ignored. ev.HasMorePages
    ''' is never set, so it keeps its default of False. A print run driven by this handler alone
    ''' therefore ends after this one page.
    ''' </summary>
    Public Sub NF_ChiefPage1Frame(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        ' These four segments close the outer border from x 24 to 785 and y 31 to 1035, which is
        ' 761 by 1004 units. Under the default printer page unit of 1/100 inch, that is about 7.6
        ' by 10 inches. Every other coordinate below stays inside this box.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 31), New Point(24, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 1035), New Point(785, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 31), New Point(785, 31)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(785, 31), New Point(785, 1035)})

        ' Full-width rules split the page into bands of uneven height; for example, 63 to 96 is 33
        ' units tall. The rules at 382 and 384 are two units apart, so they print as a double
        ' line.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 63), New Point(785, 63)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 96), New Point(785, 96)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 131), New Point(785, 131)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 164), New Point(785, 164)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 199), New Point(785, 199)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 265), New Point(785, 265)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 351), New Point(785, 351)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 382), New Point(785, 382)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 384), New Point(785, 384)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 417), New Point(785, 417)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 450), New Point(785, 450)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 615), New Point(785, 615)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 752), New Point(785, 752)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(24, 919), New Point(785, 919)})

        ' Each divider runs only between two existing rules, so columns differ from band to band.
        ' For example, x 402 splits only the top band from 31 to 63. The dividers at 128, 304,
        ' 354, 544 and 594 run from 417 down to the border at 1035, cutting the lower area into
        ' six columns.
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
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(128, 417), New Point(128, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(304, 417), New Point(304, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(354, 417), New Point(354, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(544, 417), New Point(544, 1035)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(594, 417), New Point(594, 1035)})


        ' DrawRectangle takes x, y, width and height and draws only the outline. These four 20 by
        ' 17 boxes start at y 76 and end at 93, so they sit inside the 63 to 96 band.
        ev.Graphics.DrawRectangle(Pens.Black, 42, 76, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 83, 76, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 123, 76, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 162, 76, 20, 17)

        ' Two rows of four boxes share the same x positions, one in each of the bands 96 to 131
        ' and 131 to 164.
        ev.Graphics.DrawRectangle(Pens.Black, 102, 109, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 213, 109, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 344, 109, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 453, 109, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 102, 143, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 213, 143, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 344, 143, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 453, 143, 20, 17)

        ' This single wide box, 161 units across, sits in the tall band from 265 to 351.
        ev.Graphics.DrawRectangle(Pens.Black, 35, 280, 161, 17)
        ' Each row of six boxes ends just above a rule and just left of a column divider. For
        ' example, 595 + 17 = 612, three units above the rule at 615, and 102 + 20 = 122, six
        ' units left of the divider at 128.
        ev.Graphics.DrawRectangle(Pens.Black, 102, 595, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 595, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 595, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 520, 595, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 595, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 595, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 102, 732, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 732, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 732, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 520, 732, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 732, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 732, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 102, 899, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 899, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 899, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 520, 899, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 899, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 899, 20, 17)
        ' This last row ends at 1032, just inside the bottom border at 1035. Its rightmost box
        ' ends at 782, just inside the right border at 785.
        ev.Graphics.DrawRectangle(Pens.Black, 102, 1015, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 281, 1015, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 331, 1015, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 520, 1015, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 571, 1015, 20, 17)
        ev.Graphics.DrawRectangle(Pens.Black, 762, 1015, 20, 17)
    End Sub
End Module
