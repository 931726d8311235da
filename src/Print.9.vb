' Draws the fixed wording of a continuation page of an evaluation and counseling form when a
' printer asks for the page. Each statement calls Graphics.DrawString with a literal string at a
' hard-coded point, working down the page: the title, the captions for blocks 1-4, the
' rating-scale headings, the descriptors for traits 38 and 39, the captions for blocks 40-52 and a
' footer. No member data, rules or boxes are drawn, so the output is a blank text template. The
' four fonts are used by name and not created here, so their sizes decide whether the hard-coded
' 10- and 14-unit line steps keep rows from overlapping.
Imports System.Drawing.Printing

Partial Module Print

    ''' <summary>
    ''' The signature matches PrintPageEventHandler, so this can be attached to a PrintDocument's
    ''' PrintPage event. Coordinates are in the Graphics page units, which by default are hundredths
    ''' of an inch on a printer. HasMorePages is never set and keeps its default of False, so a job
    ''' driven only by this handler ends after this one page.
    ''' </summary>
    Public Sub NF_EvalPage2Text(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        ' ** Header **
        ev.Graphics.DrawString("EVALUATION REPORT & COUNSELING RECORD (E1-E6) (cont'd)", PrintLblHead, Brushes.Black, _
                               38, 9, New StringFormat())
        ' This caption is drawn at y 18 rather than the title's 9 because it uses the smaller body
        ' font. Placing it at x 687 keeps it at the right edge, past where the title ends.
        ev.Graphics.DrawString("RCS BUPERS 1610-1", PrintLblBody, Brushes.Black, _
                               687, 18, New StringFormat())

        ' ** Header Info **
        ev.Graphics.DrawString("1. Name (Last, First MI Suffix)", PrintLblBody, Brushes.Black, _
                               26, 36, New StringFormat())
        ' The header captions share y 36, and their x values (26, 404, 495, 635) set the left edge
        ' of each header column. No member values are printed under them.
        ev.Graphics.DrawString("2. Rate", PrintLblBody, Brushes.Black, _
                               404, 36, New StringFormat())
        ev.Graphics.DrawString("3. Desig", PrintLblBody, Brushes.Black, _
                               495, 36, New StringFormat())
        ev.Graphics.DrawString("4. SSN", PrintLblBody, Brushes.Black, _
                               635, 36, New StringFormat())

        ' ** Directions 37-38 **
        ev.Graphics.DrawString("PERFORMANCE", PrintLblTrait, Brushes.Black, _
                               36, 70, New StringFormat())
        ' Drawing at a PointF with a default StringFormat anchors each string by its top-left
        ' corner and never wraps it. Multi-line labels are therefore built from separate calls,
        ' each 10 units lower than the last (70 then 81 here, 103, 113, 123 below).
        ev.Graphics.DrawString("TRAITS", PrintLblTrait, Brushes.Black, _
                               55, 81, New StringFormat())

        ' One-line scale headings sit at y 69 with their caption at 82. The three-line headings
        ' start higher, at 65/75/85, so both kinds look centred in the same band.
        ev.Graphics.DrawString("1.0*", PrintLblTrait, Brushes.Black, _
                               203, 69, New StringFormat())
        ev.Graphics.DrawString("Below Standards", PrintLblTrait, Brushes.Black, _
                               177, 82, New StringFormat())
        ' The "2.0" heading is split over three calls so that its narrow column at about x 305-320
        ' can hold the words without running into the 3.0 heading at x 435.
        ev.Graphics.DrawString("2.0", PrintLblTrait, Brushes.Black, _
                               320, 65, New StringFormat())
        ev.Graphics.DrawString("Pro-", PrintLblTrait, Brushes.Black, _
                               317, 75, New StringFormat())
        ev.Graphics.DrawString("gressing", PrintLblTrait, Brushes.Black, _
                               310, 85, New StringFormat())
        ev.Graphics.DrawString("3.0", PrintLblTrait, Brushes.Black, _
                               435, 69, New StringFormat())
        ev.Graphics.DrawString("Meets Standards", PrintLblTrait, Brushes.Black, _
                               409, 82, New StringFormat())
        ' The "4.0" heading uses the same three-row 65/75/85 stack as "2.0", pairing the two
        ' intermediate grades visually.
        ev.Graphics.DrawString("4.0", PrintLblTrait, Brushes.Black, _
                               563, 65, New StringFormat())
        ev.Graphics.DrawString("Above", PrintLblTrait, Brushes.Black, _
                               555, 75, New StringFormat())
        ev.Graphics.DrawString("Standards", PrintLblTrait, Brushes.Black, _
                               548, 85, New StringFormat())
        ev.Graphics.DrawString("5.0", PrintLblTrait, Brushes.Black, _
                               679, 69, New StringFormat())
        ev.Graphics.DrawString("Greatly Exceeds Standards", PrintLblTrait, Brushes.Black, _
                               632, 82, New StringFormat())

        ' Each trait block has a left caption column at x 26 with one call per line, 10 units
        ' apart: 103, 113, 123, 133, 143 for the five lines of trait 38.
        ev.Graphics.DrawString("38.", PrintLblTrait, Brushes.Black, _
                               26, 103, New StringFormat())
        ev.Graphics.DrawString("TEAMWORK:", PrintLblTrait, Brushes.Black, _
                               26, 113, New StringFormat())
        ev.Graphics.DrawString("Contributions to team", PrintLblTrait, Brushes.Black, _
                               26, 123, New StringFormat())
        ev.Graphics.DrawString("building and team", PrintLblTrait, Brushes.Black, _
                               26, 133, New StringFormat())
        ev.Graphics.DrawString("results.", PrintLblTrait, Brushes.Black, _
                               26, 143, New StringFormat())
        ' This label is placed 20 units below the last caption line (143 + 20 = 163), under the
        ' trait 38 caption.
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, _
                               69, 163, New StringFormat())
        ' In the 1.0 column, a dash is drawn at x 128 and its text at x 132, giving a 4-unit
        ' hanging bullet. A continuation line such as the one at y 113 gets no dash, which marks
        ' where a new descriptor begins.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               128, 103, New StringFormat())
        ev.Graphics.DrawString("Creates conflict, unwilling to work", PrintLblTrait, Brushes.Black, _
                               132, 103, New StringFormat())
        ev.Graphics.DrawString("with others, puts self above team.", PrintLblTrait, Brushes.Black, _
                               132, 113, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               128, 123, New StringFormat())
        ev.Graphics.DrawString("Fails to understand team goals or", PrintLblTrait, Brushes.Black, _
                               132, 123, New StringFormat())
        ev.Graphics.DrawString("teamwork techniques.", PrintLblTrait, Brushes.Black, _
                               132, 133, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               128, 143, New StringFormat())
        ev.Graphics.DrawString("Does not take direction well.", PrintLblTrait, Brushes.Black, _
                               132, 143, New StringFormat())

        ' The 2.0 column at x 305 gets dashes only, with no text. Its rows copy the 1.0 column's
        ' bullet rows (103, 123, 143), so the dashes line up across the page.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               305, 103, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               305, 123, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               305, 143, New StringFormat())
        ' The 3.0 column uses the same dash/text pattern as 1.0, moved to x 355/359. Its three
        ' descriptors start on the same rows, 103, 123 and 143.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               355, 103, New StringFormat())
        ev.Graphics.DrawString("Reinforces others' efforts, meets", PrintLblTrait, Brushes.Black, _
                               359, 103, New StringFormat())
        ev.Graphics.DrawString("commitments to team.", PrintLblTrait, Brushes.Black, _
                               359, 113, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               355, 123, New StringFormat())
        ev.Graphics.DrawString("Understands goals, employs good", PrintLblTrait, Brushes.Black, _
                               359, 123, New StringFormat())
        ev.Graphics.DrawString("teamwork techniques.", PrintLblTrait, Brushes.Black, _
                               359, 133, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               355, 143, New StringFormat())
        ev.Graphics.DrawString("Accepts and offers team direction.", PrintLblTrait, Brushes.Black, _
                               359, 143, New StringFormat())

        ' The 4.0 column at x 545 is dashes only, like the 2.0 column, on the same three bullet
        ' rows.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               545, 103, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               545, 123, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               545, 143, New StringFormat())
        ' The 5.0 column draws its dash at x 594 and its text at x 599, a 5-unit gap against 4 in
        ' the other text columns.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               594, 103, New StringFormat())
        ev.Graphics.DrawString("Team builder, inspires cooperation and", PrintLblTrait, Brushes.Black, _
                               599, 103, New StringFormat())
        ev.Graphics.DrawString("progress.", PrintLblTrait, Brushes.Black, _
                               599, 113, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               594, 123, New StringFormat())
        ev.Graphics.DrawString("Focuses goals and techniques for teams.", PrintLblTrait, Brushes.Black, _
                               599, 123, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               594, 143, New StringFormat())
        ' This descriptor wraps onto a fourth row at y 153, the lowest row of the trait 38 block.
        ' Its NOB label, placed at y 163 from the caption, is only 10 units below it.
        ev.Graphics.DrawString("The best at accepting and offering team", PrintLblTrait, Brushes.Black, _
                               599, 143, New StringFormat())
        ev.Graphics.DrawString("direction.", PrintLblTrait, Brushes.Black, _
                               599, 153, New StringFormat())

        ' ** Directions 39-43 **
        ev.Graphics.DrawString("39.", PrintLblTrait, Brushes.Black, _
                               26, 185, New StringFormat())
        ' Trait 39 starts at y 185, 22 units below the trait 38 NOB label. It repeats the same
        ' column x positions: caption 26, 1.0 at 128/132, 2.0 at 305, 3.0 at 355/359, 4.0 at 545,
        ' 5.0 at 594/599.
        ev.Graphics.DrawString("LEADERSHIP:", PrintLblTrait, Brushes.Black, _
                               26, 195, New StringFormat())
        ev.Graphics.DrawString("Organizing, motivating", PrintLblTrait, Brushes.Black, _
                               26, 205, New StringFormat())
        ev.Graphics.DrawString("and developing others", PrintLblTrait, Brushes.Black, _
                               26, 215, New StringFormat())
        ev.Graphics.DrawString("to accomplish goals.", PrintLblTrait, Brushes.Black, _
                               26, 225, New StringFormat())
        ' The trait 39 NOB label is drawn out of reading order and placed at y 332, below the 5.0
        ' column's last line at 325. The block's height is set by its longest column, not by the
        ' caption.
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, _
                               69, 332, New StringFormat())
        ' Six 1.0 descriptors run from 185 to 275. Two-line items take 20 units and one-line items
        ' take 10, which is why the bullets fall at 185, 205, 225, 245, 265 and 275.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               128, 185, New StringFormat())
        ev.Graphics.DrawString("Neglects growth/development or welfare", PrintLblTrait, Brushes.Black, _
                               132, 185, New StringFormat())
        ev.Graphics.DrawString("of subordinates.", PrintLblTrait, Brushes.Black, _
                               132, 195, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               128, 205, New StringFormat())
        ev.Graphics.DrawString("Fails to organize, creates problems", PrintLblTrait, Brushes.Black, _
                               132, 205, New StringFormat())
        ev.Graphics.DrawString("for subordinates.", PrintLblTrait, Brushes.Black, _
                               132, 215, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               128, 225, New StringFormat())
        ev.Graphics.DrawString("Does not set or achieve goals relavant", PrintLblTrait, Brushes.Black, _
                               132, 225, New StringFormat())
        ev.Graphics.DrawString("to command mission and vision.", PrintLblTrait, Brushes.Black, _
                               132, 235, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               128, 245, New StringFormat())
        ev.Graphics.DrawString("Lacks ability to cope with or tolerate", PrintLblTrait, Brushes.Black, _
                               132, 245, New StringFormat())
        ev.Graphics.DrawString("stress.", PrintLblTrait, Brushes.Black, _
                               132, 255, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               128, 265, New StringFormat())
        ev.Graphics.DrawString("Inadequate communicator.", PrintLblTrait, Brushes.Black, _
                               132, 265, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               128, 275, New StringFormat())
        ev.Graphics.DrawString("Tolerates hazards or unsafe practices.", PrintLblTrait, Brushes.Black, _
                               132, 275, New StringFormat())

        ' These six dashes repeat the 1.0 bullet rows exactly (185, 205, 225, 245, 265, 275).
        ' Moving a 1.0 descriptor means moving its matching dash here and at x 545.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               305, 185, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               305, 205, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               305, 225, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               305, 245, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               305, 265, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               305, 275, New StringFormat())
        ' The 3.0 bullets fall on different rows (185, 205, 225, 245, 255, 265) because two of its
        ' items fit on one line. They do not line up row for row with the 1.0 column.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               355, 185, New StringFormat())
        ev.Graphics.DrawString("Effectively stimulates growth/development in", PrintLblTrait, Brushes.Black, _
                               359, 185, New StringFormat())
        ev.Graphics.DrawString("subordinates.", PrintLblTrait, Brushes.Black, _
                               359, 195, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               355, 205, New StringFormat())
        ev.Graphics.DrawString("Organizes successfully, implementing process", PrintLblTrait, Brushes.Black, _
                               359, 205, New StringFormat())
        ev.Graphics.DrawString("improvements and efficiencies.", PrintLblTrait, Brushes.Black, _
                               359, 215, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               355, 225, New StringFormat())
        ev.Graphics.DrawString("Sets/achieves useful, realistic goals that", PrintLblTrait, Brushes.Black, _
                               359, 225, New StringFormat())
        ev.Graphics.DrawString("support command mission.", PrintLblTrait, Brushes.Black, _
                               359, 235, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               355, 245, New StringFormat())
        ev.Graphics.DrawString("Performs well in stressful situations.", PrintLblTrait, Brushes.Black, _
                               359, 245, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               355, 255, New StringFormat())
        ev.Graphics.DrawString("Clear, timely communicator.", PrintLblTrait, Brushes.Black, _
                               359, 255, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               355, 265, New StringFormat())
        ev.Graphics.DrawString("Ensures safety of personnel and", PrintLblTrait, Brushes.Black, _
                               359, 265, New StringFormat())
        ev.Graphics.DrawString("equipment.", PrintLblTrait, Brushes.Black, _
                               359, 275, New StringFormat())

        ' The 4.0 dashes follow the 1.0 bullet rows, not the 3.0 rows, so at y 255 the 3.0 column
        ' has a bullet and this column does not.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               545, 185, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               545, 205, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               545, 225, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               545, 245, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               545, 265, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               545, 275, New StringFormat())
        ' The 5.0 column holds seven descriptors, more than any other column, and ends lowest, at
        ' y 325. That extent is what pushes the NOB label to 332 and this block's bottom below the
        ' other columns.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               594, 185, New StringFormat())
        ev.Graphics.DrawString("Inspiring motivator and trainer,", PrintLblTrait, Brushes.Black, _
                               599, 185, New StringFormat())
        ev.Graphics.DrawString("subordinates reach highest level of growth", PrintLblTrait, Brushes.Black, _
                               599, 195, New StringFormat())
        ev.Graphics.DrawString("and development.", PrintLblTrait, Brushes.Black, _
                               599, 205, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               594, 215, New StringFormat())
        ev.Graphics.DrawString("Superb organizer, great foresight,", PrintLblTrait, Brushes.Black, _
                               599, 215, New StringFormat())
        ev.Graphics.DrawString("develops process improvements and", PrintLblTrait, Brushes.Black, _
                               599, 225, New StringFormat())
        ev.Graphics.DrawString("efficiencies.", PrintLblTrait, Brushes.Black, _
                               599, 235, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               594, 245, New StringFormat())
        ev.Graphics.DrawString("Leadership achievements dramatically", PrintLblTrait, Brushes.Black, _
                               599, 245, New StringFormat())
        ev.Graphics.DrawString("further command mission and vision.", PrintLblTrait, Brushes.Black, _
                               599, 255, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               594, 265, New StringFormat())
        ev.Graphics.DrawString("Perseveres through the toughest", PrintLblTrait, Brushes.Black, _
                               599, 265, New StringFormat())
        ev.Graphics.DrawString("challenges and inspires others.", PrintLblTrait, Brushes.Black, _
                               599, 275, New StringFormat())
        ' From y 285 down, only the 5.0 column has text. The other columns leave this vertical
        ' space empty.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               594, 285, New StringFormat())
        ev.Graphics.DrawString("Exceptional communicator.", PrintLblTrait, Brushes.Black, _
                               599, 285, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               594, 295, New StringFormat())
        ev.Graphics.DrawString("Makes subordinates safety-conscious,", PrintLblTrait, Brushes.Black, _
                               599, 295, New StringFormat())
        ev.Graphics.DrawString("maintains top safety record.", PrintLblTrait, Brushes.Black, _
                               599, 305, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, _
                               594, 315, New StringFormat())
        ev.Graphics.DrawString("Constantly improves the personal", PrintLblTrait, Brushes.Black, _
                               599, 315, New StringFormat())
        ev.Graphics.DrawString("and professional lives of others.", PrintLblTrait, Brushes.Black, _
                               599, 325, New StringFormat())

        ' Blocks 40 and 41 share the rows 353, 363 and 373 with the 10-unit step. The captions are
        ' separated horizontally, at x 26 and x 155.
        ev.Graphics.DrawString("40. Individual Trait Avg.", PrintLblTrait, Brushes.Black, _
                               26, 353, New StringFormat())
        ev.Graphics.DrawString("total of trait scores divided by", PrintLblTrait, Brushes.Black, _
                               26, 363, New StringFormat())
        ev.Graphics.DrawString("number of graded traits.", PrintLblTrait, Brushes.Black, _
                               26, 373, New StringFormat())
        ' The remark font is used for the long block 41 and 42 lines, each placed as a single
        ' unwrapped line. Its width must keep this text clear of block 42, which starts at x 445.
        ev.Graphics.DrawString("41. I recommend this individual for (maximum of two): Assignment in Rating,", PrintLblRemark, Brushes.Black, _
                               155, 353, New StringFormat())
        ev.Graphics.DrawString("Sea Special Programs, Shore Special Programs, Commissioning Programs,", PrintLblRemark, Brushes.Black, _
                               155, 363, New StringFormat())
        ev.Graphics.DrawString("Special Warfare Programs, Rating Instructor Duty, Other. (Be specific)", PrintLblRemark, Brushes.Black, _
                               155, 373, New StringFormat())

        ' Block 42 starts at y 355, 2 units lower than blocks 40 and 41, and continues at 365.
        ev.Graphics.DrawString("42. Signature of Rater (Typed Name & Rate): I have evaluated this member against the above", PrintLblRemark, Brushes.Black, _
                               445, 355, New StringFormat())
        ev.Graphics.DrawString("performance standards and have forwarded written explanation of marks 1.0 and 5.0.", PrintLblRemark, Brushes.Black, _
                               445, 365, New StringFormat())
        ' This "Date:" shares x 663 with the dates for blocks 50 and 52 lower on the page, forming
        ' one right-hand column of date captions.
        ev.Graphics.DrawString("Date:", PrintLblBody, Brushes.Black, _
                               663, 401, New StringFormat())

        ' This long instruction is drawn as a single line, because a point origin gives DrawString
        ' no layout box to wrap within. Its second line is a separate call 10 units below.
        ev.Graphics.DrawString("43. COMMENTS ON PERFORMANCE: * All 1.0 marks, three 2.0 marks, and 2.0 marks in Block 35 must be specifically substantiated in comments. Comments must be verifiable.", PrintLblTrait, Brushes.Black, _
                               26, 433, New StringFormat())
        ' Between y 443 and the block 44 caption at 731, nothing is drawn. That leaves the band
        ' where comment text would go.
        ev.Graphics.DrawString("Font must be 10 or 12 Pitch (10 or 12 point) only. Use upper and lower case.", PrintLblTrait, Brushes.Black, _
                               26, 443, New StringFormat())

        ' ---- Box 44-52 ----
        ev.Graphics.DrawString("44. QUALIFICATIONS/ACHIEVEMENTS - Education, awards, community involvement, etc., during this period.", PrintLblBody, Brushes.Black, _
                               26, 731, New StringFormat())
        ' Two-line labels in the body font step 14 units (789, 803). One-line labels such as NOB
        ' and Progressing sit at 796, which is (789 + 803) / 2, so they look vertically centred in
        ' the same band.
        ev.Graphics.DrawString("Promotion", PrintLblBody, Brushes.Black, _
                               42, 789, New StringFormat())
        ev.Graphics.DrawString("Recommendation", PrintLblBody, Brushes.Black, _
                               29, 803, New StringFormat())

        ' The promotion options run left to right at x 134, 192, 261, 332, 409/414 and 479/482.
        ' They are captions only; no boxes or marks are drawn beside them.
        ev.Graphics.DrawString("NOB", PrintLblBody, Brushes.Black, _
                               134, 796, New StringFormat())

        ev.Graphics.DrawString("Significant", PrintLblBody, Brushes.Black, _
                               192, 789, New StringFormat())
        ev.Graphics.DrawString("Problems", PrintLblBody, Brushes.Black, _
                               195, 803, New StringFormat())
        ' Progressing and Promotable are single words, so each is drawn once at the midpoint row
        ' 796 rather than split over 789 and 803.
        ev.Graphics.DrawString("Progressing", PrintLblBody, Brushes.Black, _
                               261, 796, New StringFormat())
        ev.Graphics.DrawString("Promotable", PrintLblBody, Brushes.Black, _
                               332, 796, New StringFormat())
        ev.Graphics.DrawString("Must", PrintLblBody, Brushes.Black, _
                               414, 789, New StringFormat())
        ev.Graphics.DrawString("Promote", PrintLblBody, Brushes.Black, _
                               409, 803, New StringFormat())
        ev.Graphics.DrawString("Early", PrintLblBody, Brushes.Black, _
                               482, 789, New StringFormat())
        ev.Graphics.DrawString("Promote", PrintLblBody, Brushes.Black, _
                               479, 803, New StringFormat())
        ' Block 47 shares the 789/803 rows with the promotion labels but starts at x 538, putting
        ' it in a right-hand column. Its two options are at x 538 and 671 on row 803.
        ev.Graphics.DrawString("47. Retention:", PrintLblBody, Brushes.Black, _
                               538, 789, New StringFormat())
        ev.Graphics.DrawString("Not Recommended", PrintLblBody, Brushes.Black, _
                               538, 803, New StringFormat())
        ev.Graphics.DrawString("Recommended", PrintLblBody, Brushes.Black, _
                               671, 803, New StringFormat())

        ' The number and caption of blocks 45 and 46 stack 10 units apart (823/833 and 855/865),
        ' and the two blocks are 32 units apart down the left edge.
        ev.Graphics.DrawString("45.", PrintLblBody, Brushes.Black, _
                               26, 823, New StringFormat())
        ev.Graphics.DrawString("INDIVIDUAL", PrintLblBody, Brushes.Black, _
                               26, 833, New StringFormat())
        ev.Graphics.DrawString("46.", PrintLblBody, Brushes.Black, _
                               26, 855, New StringFormat())
        ev.Graphics.DrawString("SUMMARY", PrintLblBody, Brushes.Black, _
                               26, 865, New StringFormat())
        ' Block 48 reuses x 538 from the block 47 caption, so the right-hand captions stay aligned
        ' from y 789 down.
        ev.Graphics.DrawString("48. Reporting Senior Address", PrintLblBody, Brushes.Black, _
                               538, 823, New StringFormat())
        ' Block 49 switches to the remark font for its two long lines at 892 and 902. Block 50
        ' sits beside it at x 427 with the body font at y 890.
        ev.Graphics.DrawString("49. Signature of Senior Rater (Typed Name & Grade/Rate): I have reviewed the evaluation of this member", PrintLblRemark, Brushes.Black, _
                               26, 892, New StringFormat())
        ev.Graphics.DrawString("against these performance standards and have provided written explanation to support the marks of 1.0 and 5.0.", PrintLblRemark, Brushes.Black, _
                               26, 902, New StringFormat())
        ' Left-hand date captions use x 306 at y 923 and 1004, and right-hand ones use x 663. Each
        ' pair lines up under a left and right signature block.
        ev.Graphics.DrawString("Date:", PrintLblBody, Brushes.Black, _
                               306, 923, New StringFormat())
        ev.Graphics.DrawString("50. Signature of Reporting Senior", PrintLblBody, Brushes.Black, _
                               427, 890, New StringFormat())
        ev.Graphics.DrawString("Date:", PrintLblBody, Brushes.Black, _
                               663, 923, New StringFormat())
        ' This caption at x 427 continues the block 50 column below its date row at 923.
        ev.Graphics.DrawString("Summary Group Average:", PrintLblBody, Brushes.Black, _
                               427, 937, New StringFormat())
        ' A doubled quote inside a Visual Basic string literal prints as one quote character. The
        ' quotation opened here is closed by the doubled quote at the end of the next call.
        ev.Graphics.DrawString("51. Signature of Individual Evaluated. ""I have seen this report, been apprised of my", PrintLblBody, Brushes.Black, _
                               26, 957, New StringFormat())
        ev.Graphics.DrawString("performance, and understand my right to submit a statement.""", PrintLblBody, Brushes.Black, _
                               26, 967, New StringFormat())
        ' The two statement choices share y 981 at x 26 and 208 as plain text, with no check boxes
        ' drawn.
        ev.Graphics.DrawString("I intend to submit a statement.", PrintLblBody, Brushes.Black, _
                               26, 981, New StringFormat())
        ev.Graphics.DrawString("I do not intend to submit a statement.", PrintLblBody, Brushes.Black, _
                               208, 981, New StringFormat())
        ev.Graphics.DrawString("Date:", PrintLblBody, Brushes.Black, _
                               306, 1004, New StringFormat())
        ' Block 52 starts at x 427 and y 957, beside block 51, and uses the remark font so its
        ' long single line fits.
        ev.Graphics.DrawString("52. Type name, grade, command, UIC, and signature of Regular Reporting Senior on Concurrent Report", PrintLblRemark, Brushes.Black, _
                               427, 957, New StringFormat())
        ev.Graphics.DrawString("Date:", PrintLblBody, Brushes.Black, _
                               663, 1004, New StringFormat())

        ' At y 1038 the footer is the lowest thing drawn, so any change of paper size, margins or
        ' page units must keep it inside the printable area.
        ev.Graphics.DrawString("NAVPERS 1616/26 (08-10) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE", PrintLblRemark, Brushes.Black, _
                               23, 1038, New StringFormat())
    End Sub
End Module
