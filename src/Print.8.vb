Option Explicit On
Imports System.Drawing.Printing
Partial Module Print

    ''' <summary>
    ''' Draws only the fixed labels of the first evaluation page. No report data is read, so every
    ''' call paints the same text. The parameters match the PrintPage event handler signature, and
    ''' sender is never used. ev.HasMorePages is not touched here, so whatever decides on a second
    ''' page must set it.
    ''' </summary>
    Public Sub NF_EvalPage1Text(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        'Prints text for Eval page 1 on a laser printer

        'Eval Title
        ev.Graphics.DrawString("EVALUATION REPORT & COUNSELING RECORD (E1-E6)", PrintLblHead, Brushes.Black, 38, 9, New StringFormat())
        ' Coordinates are in the unit of ev.Graphics.PageUnit, which this sub never sets. With the
        ' printer default (Display), one unit is 1/100 inch, so x 687 lies 6.87 inches right of
        ' the Graphics origin. Each point is the top-left of the text because a default
        ' StringFormat is passed and no layout rectangle is given. Text therefore never wraps, and
        ' every long label is split by hand into separate calls.
        ev.Graphics.DrawString("RCS BUPERS 1610-1", PrintLblBody, Brushes.Black, 687, 18, New StringFormat())

        'Part 1 - Name, Rate, Desig, SSN
        ev.Graphics.DrawString("1. Name (Last, First MI Suffix)", PrintLblBody, Brushes.Black, 26, 36, New StringFormat())
        ' The x values in this row (404, 495, 635) are the left edges of the first-row boxes. 635
        ' is reused for items 21 and 27, so those labels line up in one column with "4. SSN".
        ev.Graphics.DrawString("2. Rate", PrintLblBody, Brushes.Black, 404, 36, New StringFormat())
        ' The gaps in this row are 378, 91 and 140 units (26, 404, 495, 635). A label drawn at a
        ' point is neither wrapped nor clipped, so a wider "3. Desig" would print over "4. SSN"
        ' once it passed 140 units.
        ev.Graphics.DrawString("3. Desig", PrintLblBody, Brushes.Black, 495, 36, New StringFormat())
        ev.Graphics.DrawString("4. SSN", PrintLblBody, Brushes.Black, 635, 36, New StringFormat())

        'Part 1: Spec codes
        ev.Graphics.DrawString("5.", PrintLblSpec, Brushes.Black, 26, 65, New StringFormat())
        ' "ACT", "FTS", "INACT" and "AT/ADSW/" share one line in PrintLblSpec. The first starts at
        ' 42, 16 units right of the "5." at 26, the same indent used for "Report" under item 16.
        ev.Graphics.DrawString("ACT", PrintLblSpec, Brushes.Black, 42, 65, New StringFormat())
        ' The spec-code x values step 40, 35 and 36 units (42, 82, 117, 153). These gaps are set
        ' per word rather than measured, so a larger PrintLblSpec font can push one code into the
        ' next.
        ev.Graphics.DrawString("FTS", PrintLblSpec, Brushes.Black, 82, 65, New StringFormat())
        ev.Graphics.DrawString("INACT", PrintLblSpec, Brushes.Black, 117, 65, New StringFormat())
        ' "AT/ADSW/" starts at 153, the last of the four codes on y 65, and its second line is
        ' drawn separately below.
        ev.Graphics.DrawString("AT/ADSW/", PrintLblSpec, Brushes.Black, 153, 65, New StringFormat())
        ' This is the second line of the "AT/ADSW/" label: 12 units lower (65 to 77) and shifted
        ' right to 187. Moving one of the two lines without the other splits the label apart.
        ev.Graphics.DrawString("265", PrintLblSpec, Brushes.Black, 187, 77, New StringFormat())

        'Part 1: UIC, Ship, Station, Promotion Status, Date Reported
        ev.Graphics.DrawString("6. UIC", PrintLblBody, Brushes.Black, 233, 68, New StringFormat())
        ' Items 6 to 9 have their tops at 68, 3 units below the item 5 labels at 65, which use
        ' PrintLblSpec instead of PrintLblBody. The two rows are placed separately, so moving one
        ' does not move the other.
        ev.Graphics.DrawString("7. Ship/Station", PrintLblBody, Brushes.Black, 303, 68, New StringFormat())
        ' x 574 is used again for "32. Signature of Individual Counseled" further down, so those
        ' two labels share a left edge.
        ev.Graphics.DrawString("8. Promotion Status", PrintLblBody, Brushes.Black, 574, 68, New StringFormat())
        ' "9. Date Reported" at 685 sits 2 units left of the form number at 687 in the title row.
        ' Both right-most labels therefore share nearly one edge.
        ev.Graphics.DrawString("9. Date Reported", PrintLblBody, Brushes.Black, 685, 68, New StringFormat())

        'Part 2 - Occasion for Report
        ev.Graphics.DrawString("Occasion for Report", PrintLblBody, Brushes.Black, 26, 98, New StringFormat())
        ' The heading "Occasion for Report" is 17 units above this line (98 vs 115). Items 10 to
        ' 15 all have their tops at y 115, so they form one row.
        ev.Graphics.DrawString("10. Periodic", PrintLblBody, Brushes.Black, 26, 115, New StringFormat())
        ' "Detachment" is the upper line of item 11. It is drawn 12 units above the numbered line
        ' (103 vs 115) and 16 units right of the "11." at 132, the same offset used for other
        ' continuation lines. "Promotion/" over item 12 follows the same two-line pattern.
        ev.Graphics.DrawString("Detachment", PrintLblBody, Brushes.Black, 148, 103, New StringFormat())
        ' The item number sits on the lower line with the other numbered items at 115.
        ' "Detachment" above it is a separate call and must be moved with it.
        ev.Graphics.DrawString("11. of Individual", PrintLblBody, Brushes.Black, 132, 115, New StringFormat())

        '12OCT2011 Alterations
        ev.Graphics.DrawString("Promotion/", PrintLblBody, Brushes.Black, 282, 103, New StringFormat())
        ' Here the upper line "Promotion/" is 15 units right of the number (282 vs 267), one unit
        ' less than the 16-unit indent used for "Detachment" over item 11.
        ev.Graphics.DrawString("12. Frocking", PrintLblBody, Brushes.Black, 267, 115, New StringFormat())

        ' Item 13 has a single line at 115 with no upper line, so nothing is drawn at y 103 in its
        ' column.
        ev.Graphics.DrawString("13. Special", PrintLblBody, Brushes.Black, 393, 115, New StringFormat())

        'Part 2 - Period of report
        ev.Graphics.DrawString("Period of Report", PrintLblBody, Brushes.Black, 497, 98, New StringFormat())
        ' x 497 is shared by "Period of Report", "14. From:" and "20. Physical Readiness". Those
        ' three labels form one left column.
        ev.Graphics.DrawString("14. From:", PrintLblBody, Brushes.Black, 497, 115, New StringFormat())
        ' "15. To:" starts at 645, 10 units right of the 635 column used by items 4, 21 and 27. It
        ' is the only label in that area at 645.
        ev.Graphics.DrawString("15. To:", PrintLblBody, Brushes.Black, 645, 115, New StringFormat())

        'Part 2 - Type of report, Not observed
        ev.Graphics.DrawString("16. Not Observed", PrintLblBody, Brushes.Black, 26, 135, New StringFormat())
        ' This is the continuation of item 16, 11 units lower and indented to 42, 16 units right
        ' of the number at 26.
        ev.Graphics.DrawString("Report", PrintLblBody, Brushes.Black, 42, 146, New StringFormat())
        ' "Type of Report" is a heading at 130. Items 17 and 18 sit 16 units lower at 151, and
        ' item 17 is indented 13 units right of the heading (143 vs 130).
        ev.Graphics.DrawString("Type of Report", PrintLblBody, Brushes.Black, 130, 135, New StringFormat())
        ev.Graphics.DrawString("17. Regular", PrintLblBody, Brushes.Black, 143, 151, New StringFormat())
        ' Items 17 and 18 are 127 units apart (143, 270). Only item 16 and the heading share the y
        ' 135 line in the left half.
        ev.Graphics.DrawString("18. Concurrent", PrintLblBody, Brushes.Black, 270, 151, New StringFormat())

        'Part 2 - Physical Readiness & Billet Subcat
        ev.Graphics.DrawString("20. Physical Readiness", PrintLblBody, Brushes.Black, 497, 135, New StringFormat())
        ' Items 20 and 21 share y 135 with item 16 and the "Type of Report" heading. This row
        ' therefore spans from x 26 to 635.
        ev.Graphics.DrawString("21. Billet Subcategory (if any)", PrintLblBody, Brushes.Black, 635, 135, New StringFormat())

        'Part 3 - Reporting senior
        ev.Graphics.DrawString("22. Reporting Senior (Last, FI MI)", PrintLblBody, Brushes.Black, 26, 167, New StringFormat())
        ' The x values 234 and 304 for items 23 and 24 are one unit right of "6. UIC" at 233 and
        ' "7. Ship/Station" at 303. As a result, the reporting-senior row lines up with the
        ' first-row columns.
        ev.Graphics.DrawString("23. Grade", PrintLblBody, Brushes.Black, 234, 167, New StringFormat())
        ev.Graphics.DrawString("24. Desig", PrintLblBody, Brushes.Black, 304, 167, New StringFormat())
        ev.Graphics.DrawString("25. Title", PrintLblBody, Brushes.Black, 375, 167, New StringFormat())
        ' "26. UIC" at 559 has no matching column above it. The next label, "27. SSN", returns to
        ' the shared 635 edge.
        ev.Graphics.DrawString("26. UIC", PrintLblBody, Brushes.Black, 559, 167, New StringFormat())
        ev.Graphics.DrawString("27. SSN", PrintLblBody, Brushes.Black, 635, 167, New StringFormat())

        'Part 4.A
        ev.Graphics.DrawString("28. Command employment and command achievements.", PrintLblBody, Brushes.Black, 26, 202, New StringFormat())

        'Part 4.B
        ev.Graphics.DrawString("29. Primary/Collateral/Watchstanding duties. (Enter primary duty abbreviation in box.)", PrintLblBody, Brushes.Black, 26, 268, New StringFormat())
        ' The instruction is split over two calls 10 units apart (352, 362). Items 30 to 32 use
        ' the y of the first line.
        ev.Graphics.DrawString("For Mid-term Counseling Use. (When completing EVAL,", PrintLblSpec, Brushes.Black, 26, 352, New StringFormat())
        ev.Graphics.DrawString("enter 30 and 31 from counseling worksheet and sign 32.)", PrintLblSpec, Brushes.Black, 26, 362, New StringFormat())
        ' Items 30 to 32 start at 274, 382 and 574. Item 32 reuses the 574 edge of "8. Promotion
        ' Status", and the two-line instruction at 26 must stay narrower than 248 units to clear
        ' item 30.
        ev.Graphics.DrawString("30. Date Counseled", PrintLblSpec, Brushes.Black, 274, 352, New StringFormat())
        ev.Graphics.DrawString("31. Counselor", PrintLblSpec, Brushes.Black, 382, 352, New StringFormat())
        ev.Graphics.DrawString("32. Signature of Individual Counseled", PrintLblSpec, Brushes.Black, 574, 352, New StringFormat())

        'Part5 - top of page 1 (Nobs)
        ev.Graphics.DrawString("PERFORMANCE TRAITS: 1.0 - Below standards/not progressing or UNSAT in any one standard; 2.0 - Does not yet meet all 3.0 standards; 3.0 - Meets all 3.0", PrintLblBody, Brushes.Black, 26, 387, New StringFormat())
        ' The explanation is one sentence split over two strings, 11 units apart (387, 398). The
        ' break point is fixed in the text, so rewording it means rebalancing both strings by
        ' hand.
        ev.Graphics.DrawString("standards; 4.0 - Exceeds most 3.0 standards; 5.0 - Meets overall criteria and most of the specific standards for 5.0. Standards are not all inclusive.", PrintLblBody, Brushes.Black, 26, 398, New StringFormat())
        ' Two-line headings use y 421/434 (PERFORMANCE/TRAITS uses 422/433). The three-line
        ' headings for 2.0 and 4.0 start higher, at 417, and step 10 to 437. Both kinds therefore
        ' have about the same middle, near 427.
        ev.Graphics.DrawString("PERFORMANCE", PrintLblTrait, Brushes.Black, 36, 422, New StringFormat())
        ' "TRAITS" is 11 units below "PERFORMANCE" and starts 19 units further right (55 vs 36).
        ' This places the shorter word under the longer one.
        ev.Graphics.DrawString("TRAITS", PrintLblTrait, Brushes.Black, 55, 433, New StringFormat())
        ' Each heading's x is picked per string so it falls over its column; none is computed from
        ' the text width. Changing the wording or the PrintLblTrait font needs new x values.
        ev.Graphics.DrawString("1.0*", PrintLblTrait, Brushes.Black, 203, 421, New StringFormat())
        ' The subtitle starts 26 units left of its number (177 vs 203), so the longer text extends
        ' to both sides of "1.0*".
        ev.Graphics.DrawString("Below Standards", PrintLblTrait, Brushes.Black, 177, 434, New StringFormat())
        ev.Graphics.DrawString("2.0", PrintLblTrait, Brushes.Black, 320, 417, New StringFormat())
        ev.Graphics.DrawString("Pro-", PrintLblTrait, Brushes.Black, 317, 427, New StringFormat())
        ev.Graphics.DrawString("gressing", PrintLblTrait, Brushes.Black, 310, 437, New StringFormat())
        ' The 3.0 pair repeats the 1.0 layout: the number is 26 units right of its subtitle (435
        ' vs 409), and both pairs use y 421 and 434.
        ev.Graphics.DrawString("3.0", PrintLblTrait, Brushes.Black, 435, 421, New StringFormat())
        ev.Graphics.DrawString("Meets Standards", PrintLblTrait, Brushes.Black, 409, 434, New StringFormat())
        ev.Graphics.DrawString("4.0", PrintLblTrait, Brushes.Black, 563, 417, New StringFormat())
        ev.Graphics.DrawString("Above", PrintLblTrait, Brushes.Black, 555, 427, New StringFormat())
        ev.Graphics.DrawString("Standards", PrintLblTrait, Brushes.Black, 548, 437, New StringFormat())
        ' "5.0" sits 47 units right of its subtitle (679 vs 632). The 5.0 subtitle is the longest
        ' heading, so it starts further left of its number than the others do.
        ev.Graphics.DrawString("5.0", PrintLblTrait, Brushes.Black, 679, 421, New StringFormat())
        ev.Graphics.DrawString("Greatly Exceeds Standards", PrintLblTrait, Brushes.Black, 632, 434, New StringFormat())

        'Part5 - Professional Knowledge (Nobs)
        ev.Graphics.DrawString("33.", PrintLblTrait, Brushes.Black, 26, 453, New StringFormat())
        ev.Graphics.DrawString("PROFESSIONAL", PrintLblTrait, Brushes.Black, 26, 464, New StringFormat())
        ev.Graphics.DrawString("KNOWLEDGE:", PrintLblTrait, Brushes.Black, 26, 475, New StringFormat())
        ev.Graphics.DrawString("Technical knowledge", PrintLblTrait, Brushes.Black, 26, 486, New StringFormat())
        ' This is the last left-column line of block 33, at 497. The block's NOB label sits 52
        ' units lower, at 549.
        ev.Graphics.DrawString("and practical application.", PrintLblTrait, Brushes.Black, 26, 497, New StringFormat())
        ' The NOB label's y is set per block (549, 664, 785, 900, 1016), between 90 and 98 units
        ' below the block's first line. It is not derived from that line, so moving a block means
        ' moving its NOB label as well.
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 549, New StringFormat())
        ' Each 1.0 bullet is a separate "-" at 128 with its text at 132, a 4-unit gap. The 3.0
        ' column uses the same gap (355, 359), while the 5.0 column uses 5 units (594, 599).
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 453, New StringFormat())
        ' Descriptor lines in this block step 11 units (453, 464, 475...), while later blocks step
        ' 10 (687, 697, 707...). The step is fixed by hand, not taken from the font height, so a
        ' larger PrintLblTrait font would make lines overlap.
        ev.Graphics.DrawString("Marginal knowledge of rating, specialty", PrintLblTrait, Brushes.Black, 132, 453, New StringFormat())
        ' A continuation line gets no dash and keeps the text x of 132, so it hangs under the
        ' first line of its bullet rather than under the dash.
        ev.Graphics.DrawString("or job.", PrintLblTrait, Brushes.Black, 132, 464, New StringFormat())
        ' The second bullet is 22 units below the first (475 vs 453) because the first descriptor
        ' takes two 11-unit lines.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 475, New StringFormat())
        ev.Graphics.DrawString("Unable to apply knowledge to solve", PrintLblTrait, Brushes.Black, 132, 475, New StringFormat())
        ev.Graphics.DrawString("routine problems.", PrintLblTrait, Brushes.Black, 132, 486, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 497, New StringFormat())
        ev.Graphics.DrawString("Fails to meet advancement/PQS", PrintLblTrait, Brushes.Black, 132, 497, New StringFormat())
        ' At 508, this is the lowest line of block 33. Block 34 begins at 573, 24 units below this
        ' block's NOB label at 549.
        ev.Graphics.DrawString("requirements.", PrintLblTrait, Brushes.Black, 132, 508, New StringFormat())
        ' These dashes must keep the same y values as the bullets at 128, 355 and 594 (453, 475,
        ' 497). If a descriptor row moves, move the matching dashes here and at 545 with it.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 453, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 475, New StringFormat())
        ' The dashes at 305 and 545 have no text beside them. They mark the rows in the 2.0 and
        ' 4.0 columns between the worded columns.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 497, New StringFormat())
        ' The 3.0 column's text starts at 359. The 4.0 dashes at 545 are the next thing to its
        ' right, so a 3.0 string wider than about 186 units would run into them.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 453, New StringFormat())
        ev.Graphics.DrawString("Strong working knowledge of rating,", PrintLblTrait, Brushes.Black, 359, 453, New StringFormat())
        ev.Graphics.DrawString("specialty and job.", PrintLblTrait, Brushes.Black, 359, 464, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 475, New StringFormat())
        ev.Graphics.DrawString("Reliably applies knowledge to", PrintLblTrait, Brushes.Black, 359, 475, New StringFormat())
        ev.Graphics.DrawString("accomplish tasks.", PrintLblTrait, Brushes.Black, 359, 486, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 497, New StringFormat())
        ev.Graphics.DrawString("Meets advancement/PQS requirements on", PrintLblTrait, Brushes.Black, 359, 497, New StringFormat())
        ev.Graphics.DrawString("time.", PrintLblTrait, Brushes.Black, 359, 508, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 453, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 475, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 497, New StringFormat())
        ' The 5.0 text starts at 599, the rightmost column. No dashes lie to its right, so its
        ' strings are limited only by the page.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 453, New StringFormat())
        ev.Graphics.DrawString("Recognized expert, sought out by all for", PrintLblTrait, Brushes.Black, 599, 453, New StringFormat())
        ev.Graphics.DrawString("technical knowledge.", PrintLblTrait, Brushes.Black, 599, 464, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 475, New StringFormat())
        ev.Graphics.DrawString("Uses knowledge to solve complex", PrintLblTrait, Brushes.Black, 599, 475, New StringFormat())
        ev.Graphics.DrawString("technical problems.", PrintLblTrait, Brushes.Black, 599, 486, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 497, New StringFormat())
        ev.Graphics.DrawString("Meets advancement/PQS requirements", PrintLblTrait, Brushes.Black, 599, 497, New StringFormat())
        ' Like the other two worded columns, the 5.0 column ends its third bullet at 508. This
        ' keeps the block's bottom line even across columns.
        ev.Graphics.DrawString("early/with distinction.", PrintLblTrait, Brushes.Black, 599, 508, New StringFormat())

        'Part5 - Quality of Work (Nobs)
        ev.Graphics.DrawString("34.", PrintLblTrait, Brushes.Black, 26, 573, New StringFormat())
        ' The block 34 labels keep the 11-unit step (573, 584, 595, 606) used in block 33. Later
        ' blocks change to 10.
        ev.Graphics.DrawString("QUALITY OF WORK:", PrintLblTrait, Brushes.Black, 26, 584, New StringFormat())
        ev.Graphics.DrawString("Standard of work;", PrintLblTrait, Brushes.Black, 26, 595, New StringFormat())
        ev.Graphics.DrawString("value of end product.", PrintLblTrait, Brushes.Black, 26, 606, New StringFormat())
        ' This NOB label is 91 units below the block's first line (664 vs 573). Block 35 starts 23
        ' units under it, at 687.
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 664, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 573, New StringFormat())
        ev.Graphics.DrawString("Needs excessive supervision.", PrintLblTrait, Brushes.Black, 132, 573, New StringFormat())
        ' Row two is only 11 units below row one because every row-one descriptor in this block
        ' fits on one line.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 584, New StringFormat())
        ev.Graphics.DrawString("Product frequently needs rework.", PrintLblTrait, Brushes.Black, 132, 584, New StringFormat())
        ' The third row is at 606, not 595. The 3.0 descriptor of row two wraps onto 595, so every
        ' column starts its next bullet below it, and the 1.0 column leaves 595 empty.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 606, New StringFormat())
        ev.Graphics.DrawString("Wasteful of resources.", PrintLblTrait, Brushes.Black, 132, 606, New StringFormat())
        ' The 2.0 dashes follow the bullet rows at 573, 584 and 606 and skip 595, where a row-two
        ' descriptor wraps.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 573, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 584, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 606, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 573, New StringFormat())
        ev.Graphics.DrawString("Needs little supervision.", PrintLblTrait, Brushes.Black, 359, 573, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 584, New StringFormat())
        ' This is the row-two 3.0 descriptor whose second line at 595 pushes row three down to
        ' 606.
        ev.Graphics.DrawString("Produces quality work. Few errors and", PrintLblTrait, Brushes.Black, 359, 584, New StringFormat())
        ev.Graphics.DrawString("resulting rework.", PrintLblTrait, Brushes.Black, 359, 595, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 606, New StringFormat())
        ev.Graphics.DrawString("Uses resources efficiently.", PrintLblTrait, Brushes.Black, 359, 606, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 573, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 584, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 606, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 573, New StringFormat())
        ev.Graphics.DrawString("Needs no supervision.", PrintLblTrait, Brushes.Black, 599, 573, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 584, New StringFormat())
        ' The 5.0 row-two descriptor also wraps onto 595. Both the 3.0 and 5.0 columns therefore
        ' need row three at 606, and shortening only one of them would not free that line.
        ev.Graphics.DrawString("Always produces exceptional work. No", PrintLblTrait, Brushes.Black, 599, 584, New StringFormat())
        ev.Graphics.DrawString("rework required.", PrintLblTrait, Brushes.Black, 599, 595, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 606, New StringFormat())
        ev.Graphics.DrawString("Maximizes resources.", PrintLblTrait, Brushes.Black, 599, 606, New StringFormat())

        'Part5 - Evironment (Nobs)
        ev.Graphics.DrawString("35.", PrintLblTrait, Brushes.Black, 26, 687, New StringFormat())
        ' From block 35 on, lines step 10 units. Here the left labels go 687 to 727 in tens, then
        ' jump 11 to "Contributing" at 738, which lines up with the third bullet row.
        ev.Graphics.DrawString("COMMAND OR", PrintLblTrait, Brushes.Black, 26, 697, New StringFormat())
        ev.Graphics.DrawString("ORGANIZATIONAL", PrintLblTrait, Brushes.Black, 26, 707, New StringFormat())
        ev.Graphics.DrawString("CLIMATE/EQUAL", PrintLblTrait, Brushes.Black, 26, 717, New StringFormat())
        ev.Graphics.DrawString("OPPORTUNITY:", PrintLblTrait, Brushes.Black, 26, 727, New StringFormat())
        ev.Graphics.DrawString("Contributing to growth", PrintLblTrait, Brushes.Black, 26, 738, New StringFormat())
        ev.Graphics.DrawString("and development,", PrintLblTrait, Brushes.Black, 26, 748, New StringFormat())
        ev.Graphics.DrawString("human worth,", PrintLblTrait, Brushes.Black, 26, 758, New StringFormat())
        ev.Graphics.DrawString("community.", PrintLblTrait, Brushes.Black, 26, 768, New StringFormat())
        ' This NOB label is 98 units below the block's first line (785 vs 687), the largest such
        ' offset. It sits 3 units above the last descriptor line at 788, but in a different
        ' column.
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 785, New StringFormat())
        ' Row one is at 687 and row two at 707. Each row-one descriptor takes two 10-unit lines,
        ' so the rows are 20 apart.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 687, New StringFormat())
        ev.Graphics.DrawString("Actions counter to Navy's retention/", PrintLblTrait, Brushes.Black, 132, 687, New StringFormat())
        ev.Graphics.DrawString("reenlistment goals.", PrintLblTrait, Brushes.Black, 132, 697, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 707, New StringFormat())
        ev.Graphics.DrawString("Uninvolved with mentoring or professional", PrintLblTrait, Brushes.Black, 132, 707, New StringFormat())
        ev.Graphics.DrawString("development of subordinates.", PrintLblTrait, Brushes.Black, 132, 717, New StringFormat())
        ' The third row starts at 738, 31 units below the second (707). The 5.0 descriptor of row
        ' two takes three lines (707, 717, 727), and all columns drop to the line after the
        ' longest entry.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 738, New StringFormat())
        ev.Graphics.DrawString("Actions counter to good order and", PrintLblTrait, Brushes.Black, 132, 738, New StringFormat())
        ev.Graphics.DrawString("discipline and negatively affect Command/", PrintLblTrait, Brushes.Black, 132, 748, New StringFormat())
        ev.Graphics.DrawString("Organizational climate.", PrintLblTrait, Brushes.Black, 132, 758, New StringFormat())
        ' Row four at 768 runs to three lines in the 1.0 column (768, 778, 788). This is the
        ' lowest text of block 35, and block 36 starts 21 units below it, at 809.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 768, New StringFormat())
        ev.Graphics.DrawString("Demonstrates exclusionary behavior. Fails", PrintLblTrait, Brushes.Black, 132, 768, New StringFormat())
        ev.Graphics.DrawString("to value differences from cultural", PrintLblTrait, Brushes.Black, 132, 778, New StringFormat())
        ev.Graphics.DrawString("diversity.", PrintLblTrait, Brushes.Black, 132, 788, New StringFormat())
        ' The 2.0 dashes follow the four bullet rows of this block (687, 707, 738, 768), so they
        ' must move whenever a row does.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 687, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 707, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 738, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 768, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 687, New StringFormat())
        ' This is one of the widest 3.0 strings. Because it never wraps, a longer wording here is
        ' the first place text would reach the 4.0 dashes at 545.
        ev.Graphics.DrawString("Positive leadership supports Navy's increased", PrintLblTrait, Brushes.Black, 359, 687, New StringFormat())
        ev.Graphics.DrawString("retention goals. Active in decreasing attrition.", PrintLblTrait, Brushes.Black, 359, 697, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 707, New StringFormat())
        ev.Graphics.DrawString("Actions adequately encourage/support", PrintLblTrait, Brushes.Black, 359, 707, New StringFormat())
        ev.Graphics.DrawString("subordinates' personal/professional growth.", PrintLblTrait, Brushes.Black, 359, 717, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 738, New StringFormat())
        ' Row three is three lines long in the 3.0 column too (738, 748, 758). Together with the
        ' 5.0 column, it sets row four at 768.
        ev.Graphics.DrawString("Demonstrates appreciation for contributions", PrintLblTrait, Brushes.Black, 359, 738, New StringFormat())
        ev.Graphics.DrawString("of Navy personnel. Positive influence on", PrintLblTrait, Brushes.Black, 359, 748, New StringFormat())
        ev.Graphics.DrawString("Command climate.", PrintLblTrait, Brushes.Black, 359, 758, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 768, New StringFormat())
        ev.Graphics.DrawString("Values differences as strengths. Fosters", PrintLblTrait, Brushes.Black, 359, 768, New StringFormat())
        ev.Graphics.DrawString("atmosphere of acceptance/inclusion per", PrintLblTrait, Brushes.Black, 359, 778, New StringFormat())
        ev.Graphics.DrawString("EO/EEO policy.", PrintLblTrait, Brushes.Black, 359, 788, New StringFormat())
        ' The 4.0 dashes repeat the same four y values as the 2.0 dashes at 305.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 687, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 707, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 738, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 768, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 687, New StringFormat())
        ' The 5.0 descriptors in this block are the longest on the page. Each line is split by
        ' hand into its own call at x 599.
        ev.Graphics.DrawString("Measurably contributes to Navy's increased", PrintLblTrait, Brushes.Black, 599, 687, New StringFormat())
        ev.Graphics.DrawString("retention and reduced attrition objectives.", PrintLblTrait, Brushes.Black, 599, 697, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 707, New StringFormat())
        ev.Graphics.DrawString("Proactive leader/exemplary mentor. Involved", PrintLblTrait, Brushes.Black, 599, 707, New StringFormat())
        ev.Graphics.DrawString("in subordinates' personal development leading", PrintLblTrait, Brushes.Black, 599, 717, New StringFormat())
        ev.Graphics.DrawString("to professional growth/sustained commitment.", PrintLblTrait, Brushes.Black, 599, 727, New StringFormat())
        ' Row three in the 5.0 column also ends at 758, matching the 1.0 and 3.0 columns, so all
        ' three let row four start at 768.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 738, New StringFormat())
        ev.Graphics.DrawString("Initiates support programs for military,", PrintLblTrait, Brushes.Black, 599, 738, New StringFormat())
        ev.Graphics.DrawString("civilian, and families to achieve exceptional", PrintLblTrait, Brushes.Black, 599, 748, New StringFormat())
        ev.Graphics.DrawString("Command and Organizational climate.", PrintLblTrait, Brushes.Black, 599, 758, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 768, New StringFormat())
        ' The 5.0 row four also spans 768 to 788, in line with the 1.0 and 3.0 entries for that
        ' row.
        ev.Graphics.DrawString("The model of achievement. Develops unit", PrintLblTrait, Brushes.Black, 599, 768, New StringFormat())
        ev.Graphics.DrawString("cohesion by valuing differences as", PrintLblTrait, Brushes.Black, 599, 778, New StringFormat())
        ev.Graphics.DrawString("strengths.", PrintLblTrait, Brushes.Black, 599, 788, New StringFormat())

        'Part5 - Military Bearing (Nobs)
        ev.Graphics.DrawString("36.", PrintLblTrait, Brushes.Black, 26, 809, New StringFormat())
        ' Block 36 starts at 809, 24 units below block 35's NOB label at 785. The left labels step
        ' 10, except 829 to 840, which steps 11 to meet bullet row three.
        ev.Graphics.DrawString("MILITARY BEARING/", PrintLblTrait, Brushes.Black, 26, 819, New StringFormat())
        ev.Graphics.DrawString("CHARACTER:", PrintLblTrait, Brushes.Black, 26, 829, New StringFormat())
        ev.Graphics.DrawString("Appearance, conduct", PrintLblTrait, Brushes.Black, 26, 840, New StringFormat())
        ev.Graphics.DrawString("physical fitness,", PrintLblTrait, Brushes.Black, 26, 850, New StringFormat())
        ev.Graphics.DrawString("adherance to Navy Core", PrintLblTrait, Brushes.Black, 26, 860, New StringFormat())
        ev.Graphics.DrawString("Values.", PrintLblTrait, Brushes.Black, 26, 870, New StringFormat())
        ' This NOB label is 91 units below the block's first line (900 vs 809). Block 37 starts 26
        ' units under it, at 926.
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 900, New StringFormat())
        ' Rows one and two are only 10 apart (809, 819) because every row-one descriptor in this
        ' block is a single line.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 809, New StringFormat())
        ev.Graphics.DrawString("Consistently unsatisfactory appearance.", PrintLblTrait, Brushes.Black, 132, 809, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 819, New StringFormat())
        ev.Graphics.DrawString("Poor self-control; conduct resulting in", PrintLblTrait, Brushes.Black, 132, 819, New StringFormat())
        ev.Graphics.DrawString("disciplinary action.", PrintLblTrait, Brushes.Black, 132, 829, New StringFormat())
        ' Row three is at 840 because the 3.0 descriptor of row two wraps onto 829. Likewise, row
        ' four is at 860 after row three wraps onto 850.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 840, New StringFormat())
        ev.Graphics.DrawString("Unable to meet one or more physical", PrintLblTrait, Brushes.Black, 132, 840, New StringFormat())
        ev.Graphics.DrawString("readiness standards.", PrintLblTrait, Brushes.Black, 132, 850, New StringFormat())
        ' Row four starts at 860 and, in the 1.0 column, runs to 880. That is the lowest line of
        ' block 36.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 860, New StringFormat())
        ev.Graphics.DrawString("Fails to live up to one or more Navy", PrintLblTrait, Brushes.Black, 132, 860, New StringFormat())
        ev.Graphics.DrawString("Core Values: HONOR, COURAGE,", PrintLblTrait, Brushes.Black, 132, 870, New StringFormat())
        ev.Graphics.DrawString("COMMITMENT.", PrintLblTrait, Brushes.Black, 132, 880, New StringFormat())
        ' The 2.0 dashes repeat the bullet rows of this block: 809, 819, 840 and 860.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 809, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 819, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 840, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 860, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 809, New StringFormat())
        ev.Graphics.DrawString("Excellent personal appearance.", PrintLblTrait, Brushes.Black, 359, 809, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 819, New StringFormat())
        ev.Graphics.DrawString("Excellent conduct conscientiously", PrintLblTrait, Brushes.Black, 359, 819, New StringFormat())
        ev.Graphics.DrawString("complies with regulations.", PrintLblTrait, Brushes.Black, 359, 829, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 840, New StringFormat())
        ' This descriptor wraps onto 850, which is why row four of every column begins at 860.
        ev.Graphics.DrawString("Complies with physical readiness", PrintLblTrait, Brushes.Black, 359, 840, New StringFormat())
        ev.Graphics.DrawString("program.", PrintLblTrait, Brushes.Black, 359, 850, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 860, New StringFormat())
        ' The 3.0 row four takes two lines (860, 870), one fewer than the 1.0 entry, so the 1.0
        ' column alone sets the block's bottom at 880.
        ev.Graphics.DrawString("Always lives up to Navy Core Values:", PrintLblTrait, Brushes.Black, 359, 860, New StringFormat())
        ev.Graphics.DrawString("HONOR, COURAGE, COMMITMENT.", PrintLblTrait, Brushes.Black, 359, 870, New StringFormat())
        ' The 4.0 dashes use the same four rows as the 2.0 dashes at 305.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 809, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 819, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 840, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 860, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 809, New StringFormat())
        ' Most 5.0 entries in this block fit on one line. Only row four wraps, onto 870.
        ev.Graphics.DrawString("Exemplary personal appearance.", PrintLblTrait, Brushes.Black, 599, 809, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 819, New StringFormat())
        ev.Graphics.DrawString("Model of conduct, on and off duty.", PrintLblTrait, Brushes.Black, 599, 819, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 840, New StringFormat())
        ev.Graphics.DrawString("A leader in physical readiness.", PrintLblTrait, Brushes.Black, 599, 840, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 860, New StringFormat())
        ev.Graphics.DrawString("Exemplifies Navy Core Values:", PrintLblTrait, Brushes.Black, 599, 860, New StringFormat())
        ev.Graphics.DrawString("HONOR, COURAGE, COMMITMENT.", PrintLblTrait, Brushes.Black, 599, 870, New StringFormat())

        'Part5 - Personal Job Accomplishment (Nobs)
        ev.Graphics.DrawString("37.", PrintLblTrait, Brushes.Black, 26, 926, New StringFormat())
        ' The block 37 labels step 10 from 926 to 976, matching the descriptor lines, with no
        ' 11-unit jump.
        ev.Graphics.DrawString("PERSONAL JOB", PrintLblTrait, Brushes.Black, 26, 936, New StringFormat())
        ev.Graphics.DrawString("ACCOMPLISHMENT/", PrintLblTrait, Brushes.Black, 26, 946, New StringFormat())
        ev.Graphics.DrawString("INITIATIVE:", PrintLblTrait, Brushes.Black, 26, 956, New StringFormat())
        ev.Graphics.DrawString("Responsibility, quantity", PrintLblTrait, Brushes.Black, 26, 966, New StringFormat())
        ev.Graphics.DrawString("of work.", PrintLblTrait, Brushes.Black, 26, 976, New StringFormat())
        ' This NOB label is 90 units below the block's first line (1016 vs 926), the smallest such
        ' offset. It is also the lowest NOB on the page.
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 1016, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 926, New StringFormat())
        ev.Graphics.DrawString("Needs prodding to attain qualification", PrintLblTrait, Brushes.Black, 132, 926, New StringFormat())
        ev.Graphics.DrawString("or finish job.", PrintLblTrait, Brushes.Black, 132, 936, New StringFormat())
        ' The second row is at 956 because the 3.0 descriptor of row one runs to three lines (926,
        ' 936, 946).
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 956, New StringFormat())
        ev.Graphics.DrawString("Prioritizes poorly.", PrintLblTrait, Brushes.Black, 132, 956, New StringFormat())
        ' Row three is 20 units below row two (976 vs 956) because the 5.0 row-two descriptor
        ' wraps onto 966.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 976, New StringFormat())
        ev.Graphics.DrawString("Avoids responsibility.", PrintLblTrait, Brushes.Black, 132, 976, New StringFormat())
        ' The 2.0 dashes mark rows 926, 956 and 976 and skip the wrapped lines between them.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 926, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 956, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 976, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 926, New StringFormat())
        ' The 3.0 row-one descriptor runs to three lines (926, 936, 946), as does the 5.0 one, and
        ' together they set row two at 956.
        ev.Graphics.DrawString("Productive and motivated. Completes", PrintLblTrait, Brushes.Black, 359, 926, New StringFormat())
        ev.Graphics.DrawString("tasks and qualifications fully and on", PrintLblTrait, Brushes.Black, 359, 936, New StringFormat())
        ev.Graphics.DrawString("time.", PrintLblTrait, Brushes.Black, 359, 946, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 956, New StringFormat())
        ev.Graphics.DrawString("Plans/prioritizes effectively.", PrintLblTrait, Brushes.Black, 359, 956, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 976, New StringFormat())
        ' The row-three descriptors in the 3.0 and 5.0 columns end at 986, the lowest descriptor
        ' line on the page. The footer sits 52 units below, at 1038.
        ev.Graphics.DrawString("Reliable, dependable, willingly accepts", PrintLblTrait, Brushes.Black, 359, 976, New StringFormat())
        ev.Graphics.DrawString("responsibility.", PrintLblTrait, Brushes.Black, 359, 986, New StringFormat())
        ' The 4.0 dashes use the same three rows as the 2.0 dashes: 926, 956 and 976.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 926, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 956, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 976, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 926, New StringFormat())
        ev.Graphics.DrawString("Energetic self-starter. Completes tasks or", PrintLblTrait, Brushes.Black, 599, 926, New StringFormat())
        ev.Graphics.DrawString("qualifications early, far better than", PrintLblTrait, Brushes.Black, 599, 936, New StringFormat())
        ev.Graphics.DrawString("expected.", PrintLblTrait, Brushes.Black, 599, 946, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 956, New StringFormat())
        ' This is the wrap onto 966 that pushes row three to 976. If it fits on one line, row
        ' three can move up 10 units in every column.
        ev.Graphics.DrawString("Plans/prioritizes wisely and with", PrintLblTrait, Brushes.Black, 599, 956, New StringFormat())
        ev.Graphics.DrawString("exceptional foresight.", PrintLblTrait, Brushes.Black, 599, 966, New StringFormat())
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 976, New StringFormat())
        ' This is the last trait descriptor drawn. The only text below it is the footer in
        ' PrintLblRemark.
        ev.Graphics.DrawString("Seeks extra responsibility and takes on", PrintLblTrait, Brushes.Black, 599, 976, New StringFormat())
        ev.Graphics.DrawString("the hardest jobs.", PrintLblTrait, Brushes.Black, 599, 986, New StringFormat())

        ' This footer, drawn in PrintLblRemark at y 1038, is the lowest text on the page: 10.38
        ' inches down with the default 1/100-inch unit, and 22 units below the last NOB label at
        ' 1016.
        ev.Graphics.DrawString("NAVPERS 1616/26 (08-10) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE", PrintLblRemark, Brushes.Black, 23, 1038, New StringFormat())
    End Sub

End Module
