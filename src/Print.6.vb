' Draws the empty ruled frame of a two-part page using fixed strokes. The top box is split into
' header bands and cells, and the lower box holds two side-by-side columns of entry rows. Every
' stroke uses one black pen on the event's Graphics at fixed coordinates in that Graphics object's
' current page units, so nothing depends on data. Stroke order has no visible effect because all
' strokes share the pen and nothing is filled. Box edges, row ends and dividers meet at shared
' coordinate values, so changing one value means changing every stroke that uses it.
Partial Module Print

#Region "Sum Ltr Page 2"

    ''' <summary>
    ''' Has the PrintPage handler signature, so it can be attached to a PrintPage event or called
    ''' with another handler's arguments. It reads only ev.Graphics and never sets HasMorePages or
    ''' any other event field.
    ''' </summary>
    Public Sub NF_SumLtrPage2Frame(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        '----------------------------------------------------
        '   Draw the table boxes
        '----------------------------------------------------
        ev.Graphics.DrawRectangle(Pens.Black, 23, 28, CSng(0.94 * 819), CSng(0.94 * 215))
        ' The first box is scaled by 0.94. Its width is 0.94 × 819 = 769.86, putting the right
        ' edge at about 23 + 769.86 ≈ 793, and its height is 0.94 × 215 = 202.1, putting the
        ' bottom near 230, where the lowest header dividers stop. This box runs from x 23 to 23 +
        ' 770 = 793 and from y 236 to 236 + 778 = 1014, where the column dividers end, leaving a
        ' 6-unit gap between the boxes.
        ev.Graphics.DrawRectangle(Pens.Black, 23, 236, 770, 778)

        '----------------------------------------------------
        '   Draw the header lines
        '----------------------------------------------------
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 65), New Point(793, 65)}) '  1st line
        ' With the line at 65 above, the full-width lines at 65, 95, 128 and 164 cut the top box
        ' into bands 37, 30, 33 and 36 units tall (28→65, 65→95, 95→128, 128→164). The last band
        ' below 164 reaches the box bottom near 230.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 95), New Point(793, 95)}) ' 2nd line
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 128), New Point(793, 128)}) ' 3rd line
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 164), New Point(793, 164)}) ' 4th line
        ' Starts at x 225 rather than 23, so the cell left of the divider at 225 stays one tall
        ' cell from 164 to 230. The five cells to its right are each split at 186 into a 22-unit
        ' upper strip and a 44-unit lower strip.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(225, 186), New Point(793, 186)}) ' 5th line
        ' Split at 402 and 412 so the lower box reads as two columns with a 10-unit blank gutter.
        ' The line at 267 closes a 31-unit heading row (236→267) at the top of each column.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 267), New Point(402, 267)}) ' 6th line left
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 267), New Point(793, 267)}) ' 6th line right

        '----------------------------------------------------
        '   Draw the entry rows of both columns
        '----------------------------------------------------
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 282), New Point(402, 282)})
        ' Each entry row is a left stroke 23→402 plus a right stroke 412→793 at the same y, so
        ' both columns share row positions. Adding or moving a row means changing both strokes of
        ' the pair.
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
        ' Most rows are 15 units apart, but some steps are 16: 417→433, 433→449, 449→465, 465→481,
        ' 661→677, 692→708, 738→754, 799→815, 890→906, 921→937 and 982→998. With these steps the
        ' last ruled line lands at 998.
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
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 616), New Point(402, 616)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 616), New Point(793, 616)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 631), New Point(402, 631)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 631), New Point(793, 631)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 646), New Point(402, 646)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 646), New Point(793, 646)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 661), New Point(402, 661)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 661), New Point(793, 661)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 677), New Point(402, 677)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 677), New Point(793, 677)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 692), New Point(402, 692)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 692), New Point(793, 692)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 708), New Point(402, 708)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 708), New Point(793, 708)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 723), New Point(402, 723)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 723), New Point(793, 723)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 738), New Point(402, 738)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 738), New Point(793, 738)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 754), New Point(402, 754)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 754), New Point(793, 754)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 769), New Point(402, 769)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 769), New Point(793, 769)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 784), New Point(402, 784)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 784), New Point(793, 784)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 799), New Point(402, 799)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 799), New Point(793, 799)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 815), New Point(402, 815)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 815), New Point(793, 815)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 830), New Point(402, 830)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 830), New Point(793, 830)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 845), New Point(402, 845)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 845), New Point(793, 845)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 860), New Point(402, 860)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 860), New Point(793, 860)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 875), New Point(402, 875)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 875), New Point(793, 875)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 890), New Point(402, 890)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 890), New Point(793, 890)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 906), New Point(402, 906)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 906), New Point(793, 906)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 921), New Point(402, 921)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 921), New Point(793, 921)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 937), New Point(402, 937)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 937), New Point(793, 937)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 952), New Point(402, 952)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 952), New Point(793, 952)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 967), New Point(402, 967)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 967), New Point(793, 967)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 982), New Point(402, 982)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 982), New Point(793, 982)})
        ' The pair at 998 leaves one more 16-unit row down to the box bottom at 1014. From 267
        ' down, each column therefore holds 49 entry rows, bounded by 48 ruled lines from 282 to
        ' 998 plus the box edge.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(23, 998), New Point(402, 998)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 998), New Point(793, 998)})

        '----------------------------------------------------
        '   Draw the header dividers
        '----------------------------------------------------
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(253, 65), New Point(253, 164)})
        ' Starts at the box top at 28, unlike the dividers at 253 and 635, which start at the
        ' first header line at 65. As a result, the top band 28→65 is split once, into 23→502 and
        ' 502→793, while each band from 65 down to 164 is split into four cells.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(502, 28), New Point(502, 164)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(635, 65), New Point(635, 164)})
        ' The lowest header band's dividers run from 164 to 230, the bottom of the first box,
        ' cutting it at 225, 336, 450, 565 and 680. The cells right of 225 are 111, 114, 115, 115
        ' and 113 units wide, ending at 793.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(225, 164), New Point(225, 230)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(336, 164), New Point(336, 230)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(450, 164), New Point(450, 230)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(565, 164), New Point(565, 230)})
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(680, 164), New Point(680, 230)})

        '----------------------------------------------------
        '   Draw the column dividers
        '----------------------------------------------------
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(191, 236), New Point(191, 1014)}) '  1st line
        ' Dividers span the full lower box height from 236 to 1014, crossing the heading row as
        ' well. Left-column cells lie between 23, 191, 297 and 402, giving widths 168, 106 and
        ' 105.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(297, 236), New Point(297, 1014)}) '  2nd line
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(402, 236), New Point(402, 1014)}) '  3rd line
        ' The strokes at 402 and 412 are the two gutter edges and must match the split points of
        ' every horizontal row stroke above. Moving either one means moving those row ends too.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(412, 236), New Point(412, 1014)}) '  4th line
        ' Right-column cells lie between 412, 583, 682 and 793, giving widths 171, 99 and 111. The
        ' two columns therefore have different interior divider positions, and their cells do not
        ' line up across the gutter.
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(583, 236), New Point(583, 1014)}) '  5th line
        ev.Graphics.DrawLines(Pens.Black, New Point() {New Point(682, 236), New Point(682, 1014)}) '  6th line

    End Sub

#End Region

End Module
