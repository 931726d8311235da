' Prints the fixed wording of the first page of a fitness report and counseling form onto a
' printer page. A single handler in the partial Print module makes a long, fixed series of
' Graphics.DrawString calls. Each call passes a literal string, one of five module-level fonts, a
' black brush and a hard-coded x,y position. The only state it reads is those font members, so
' they must hold fonts before printing starts, and it changes nothing shared. Every position is
' absolute, so moving a block means shifting each of its calls by the same amount.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Math
Imports System.Convert
Imports System.Drawing.Printing
Partial Module Print

    ''' <summary>
    ''' Matches the PrintPageEventHandler signature, so it can be attached to a PrintDocument's
    ''' PrintPage event or called by another handler that forwards its own ev. It draws only static
    ''' text, with no lines, boxes or entered values, and it never reads sender. It never sets
    ''' ev.HasMorePages or ev.Cancel, so whether another page follows is decided by whoever raises
    ''' or forwards the event.
    ''' </summary>
    Public Sub NF_FitRepPage1Text(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)


        ' Draw page 1 text

        ' **********
        ' ********** draw header 
        ' **********


        ev.Graphics.DrawString("FITNESS REPORT & COUNSELING RECORD (W2-O6)", PrintLblHead, Brushes.Black, 38, 9, New StringFormat)

        ' Every call below has the same shape: text, font, solid black brush, then x and y for the
        ' top-left corner of the text. A fresh default StringFormat gives near (left/top)
        ' alignment with no layout box, so nothing wraps. Numbers are in ev.Graphics' page units,
        ' which this handler never changes. With the printing default of hundredths of an inch, x
        ' 687 lands about 6.9 inches from the left.
        ev.Graphics.DrawString("RCS BUPERS 1610-1", PrintLblBody, Brushes.Black, 687, 18, New StringFormat)

        ' Captions in the first field row share y 36, and their x values (26, 404, 495, 635) mark
        ' where each box starts, so widening one field means moving every caption to its right.
        ' PrintLblBody must already hold a Font, because DrawString throws ArgumentNullException
        ' on a null font and the page would fail.
        ev.Graphics.DrawString("1. Name (Last, First MI Suffix)", PrintLblBody, Brushes.Black, 26, 36, New StringFormat)

        ev.Graphics.DrawString("2. Grade/Rate", PrintLblBody, Brushes.Black, 404, 36, New StringFormat)
        ev.Graphics.DrawString("3. Desig", PrintLblBody, Brushes.Black, 495, 36, New StringFormat)
        ev.Graphics.DrawString("4. SSN", PrintLblBody, Brushes.Black, 635, 36, New StringFormat)

        ' Item 5 uses PrintLblSpec instead of the body font. Its options sit side by side at y 65,
        ' with the item number only on the first. The x steps (42, 82, 117, 153) give each option
        ' its own slot.
        ev.Graphics.DrawString("5.", PrintLblSpec, Brushes.Black, 26, 65, New StringFormat)
        ev.Graphics.DrawString("ACT", PrintLblSpec, Brushes.Black, 42, 65, New StringFormat)
        ev.Graphics.DrawString("FTS", PrintLblSpec, Brushes.Black, 82, 65, New StringFormat)
        ev.Graphics.DrawString("INACT", PrintLblSpec, Brushes.Black, 117, 65, New StringFormat)
        ev.Graphics.DrawString("AT/ADSW/", PrintLblSpec, Brushes.Black, 153, 65, New StringFormat)

        ' Second line of the last item 5 option: 12 units below "AT/ADSW/" (77 − 65), and shifted
        ' right from 153 to 187 rather than aligned under it.
        ev.Graphics.DrawString("265", PrintLblSpec, Brushes.Black, 187, 77, New StringFormat)

        ' Items 6–9 begin the second caption row at y 68. The 32-unit step from row one (36 → 68)
        ' is the height left for each filled-in line.
        ev.Graphics.DrawString("6. UIC", PrintLblBody, Brushes.Black, 233, 68, New StringFormat)
        ev.Graphics.DrawString("7. Ship/Station", PrintLblBody, Brushes.Black, 303, 68, New StringFormat)
        ev.Graphics.DrawString("8. Promotion Status", PrintLblBody, Brushes.Black, 574, 68, New StringFormat)
        ev.Graphics.DrawString("9. Date Reported", PrintLblBody, Brushes.Black, 685, 68, New StringFormat)

        ' Each group heading sits 17 units above its numbered captions (98 → 115). "Period of
        ' Report" uses the same pair of heights, so both headings line up across the page.
        ev.Graphics.DrawString("Occasion for Report", PrintLblBody, Brushes.Black, 26, 98, New StringFormat)
        ev.Graphics.DrawString("10. Periodic", PrintLblBody, Brushes.Black, 26, 115, New StringFormat)
        ' Two-line captions put the extra words 12 units above the numbered line (103 vs 115) and
        ' 16 units to its right, so the upper words start roughly past the item number below. For
        ' example, 148 = 132 + 16 for item 11 and 259 = 243 + 16 for item 12.
        ev.Graphics.DrawString("Detachment", PrintLblBody, Brushes.Black, 148, 103, New StringFormat)
        ev.Graphics.DrawString("11. of Individual", PrintLblBody, Brushes.Black, 132, 115, New StringFormat)
        ev.Graphics.DrawString("Detachment of", PrintLblBody, Brushes.Black, 259, 103, New StringFormat)
        ev.Graphics.DrawString("12. Reporting Senior", PrintLblBody, Brushes.Black, 243, 115, New StringFormat)
        ev.Graphics.DrawString("13. Special", PrintLblBody, Brushes.Black, 393, 115, New StringFormat)

        ev.Graphics.DrawString("Period of Report", PrintLblBody, Brushes.Black, 497, 98, New StringFormat)
        ev.Graphics.DrawString("14. From:", PrintLblBody, Brushes.Black, 497, 115, New StringFormat)
        ev.Graphics.DrawString("15. To:", PrintLblBody, Brushes.Black, 645, 115, New StringFormat)

        ' Item 16 is wrapped by hand. "Report" goes 11 units lower (146) and is indented to x 42,
        ' because no layout rectangle is passed that would let DrawString wrap it.
        ev.Graphics.DrawString("16. Not Observed", PrintLblBody, Brushes.Black, 26, 135, New StringFormat)
        ev.Graphics.DrawString("Report", PrintLblBody, Brushes.Black, 42, 146, New StringFormat)

        ' The Type of Report heading is at y 135, and its three options sit 16 units lower at y
        ' 151, each in its own horizontal slot.
        ev.Graphics.DrawString("Type of Report", PrintLblBody, Brushes.Black, 130, 135, New StringFormat)

        ev.Graphics.DrawString("17. Regular", PrintLblBody, Brushes.Black, 143, 151, New StringFormat)
        ev.Graphics.DrawString("18. Concurrent", PrintLblBody, Brushes.Black, 270, 151, New StringFormat)
        ev.Graphics.DrawString("19. OpsCdr", PrintLblBody, Brushes.Black, 392, 151, New StringFormat)

        ' Items 20 and 21 share the heading row at y 135 and have no second line, leaving space
        ' beneath them before row 167.
        ev.Graphics.DrawString("20. Physical Readiness", PrintLblBody, Brushes.Black, 497, 135, New StringFormat)

        ev.Graphics.DrawString("21. Billet Subcategory (if any)", PrintLblBody, Brushes.Black, 635, 135, New StringFormat)

        ' Reporting-senior captions share y 167. Item 27 reuses x 635, the same column as items 4
        ' and 21, so all three captions align vertically.
        ev.Graphics.DrawString("22. Reporting Senior (Last, FI MI)", PrintLblBody, Brushes.Black, 26, 167, New StringFormat)

        ev.Graphics.DrawString("23. Grade", PrintLblBody, Brushes.Black, 234, 167, New StringFormat)
        ev.Graphics.DrawString("24. Desig", PrintLblBody, Brushes.Black, 304, 167, New StringFormat)

        ev.Graphics.DrawString("25. Title", PrintLblBody, Brushes.Black, 375, 167, New StringFormat)

        ev.Graphics.DrawString("26. UIC", PrintLblBody, Brushes.Black, 559, 167, New StringFormat)
        ev.Graphics.DrawString("27. SSN", PrintLblBody, Brushes.Black, 635, 167, New StringFormat)

        ' Items 28 and 29 are full-width captions. There are 66 units between them (202 → 268) and
        ' 84 between item 29 and the counseling note at 352, so those bands stay free of printed
        ' wording on this page.
        ev.Graphics.DrawString("28. Command employment and command achievements.", PrintLblBody, Brushes.Black, 26, 202, New StringFormat)
        ev.Graphics.DrawString("29. Primary/Collateral/Watchstanding duties. (Enter primary duty abbreviation in box.)", PrintLblBody, Brushes.Black, 26, 268, New StringFormat)
        ' A two-line note in PrintLblSpec, wrapped by hand with a 10-unit step (352 → 362). Items
        ' 30–32 reuse y 352, so they read as one row with the note's first line.
        ev.Graphics.DrawString("For Mid-term Counseling Use. (When completing FITREP,", PrintLblSpec, Brushes.Black, 26, 352, New StringFormat)
        ev.Graphics.DrawString("enter 30 and 31 from counseling worksheet, sign 32.)", PrintLblSpec, Brushes.Black, 26, 362, New StringFormat)

        ev.Graphics.DrawString("30. Date Counseled", PrintLblSpec, Brushes.Black, 274, 352, New StringFormat)
        ev.Graphics.DrawString("31. Counselor", PrintLblSpec, Brushes.Black, 382, 352, New StringFormat)
        ev.Graphics.DrawString("32. Signature of Individual Counseled", PrintLblSpec, Brushes.Black, 574, 352, New StringFormat)

        ' The rating key spans two full-width lines at y 387 and 398, with the sentence split
        ' mid-phrase between the calls. Nothing measures string width, so editing the wording
        ' means rebalancing both strings by hand to keep them inside the page.
        ev.Graphics.DrawString("PERFORMANCE TRAITS: 1.0 - Below standards/not progressing or UNSAT in any one standard; 2.0 - Does not yet meet all 3.0 standards; 3.0 - Meets all 3.0", PrintLblBody, Brushes.Black, 26, 387, New StringFormat)
        ev.Graphics.DrawString("standards; 4.0 - Exceeds most 3.0 standards; 5.0 - Meets overall criteria and most of the specific standards for 5.0. Standards are not all inclusive.", PrintLblBody, Brushes.Black, 26, 398, New StringFormat)
        ' Grid column headings. Single-caption grades (1.0, 3.0, 5.0) put the number at y 421 and
        ' the caption at 434. Two-word grades (2.0, 4.0) use three lines at 417, 427 and 437, so
        ' their middle line, 427, sits near the 427.5 midpoint of the other pair. Each number's x
        ' is larger than its caption's (203 vs 177) to roughly center it over the longer text.
        ev.Graphics.DrawString("PERFORMANCE", PrintLblTrait, Brushes.Black, 36, 422, New StringFormat)
        ev.Graphics.DrawString("TRAITS", PrintLblTrait, Brushes.Black, 55, 433, New StringFormat)
        ev.Graphics.DrawString("1.0*", PrintLblTrait, Brushes.Black, 203, 421, New StringFormat)
        ev.Graphics.DrawString("Below Standards", PrintLblTrait, Brushes.Black, 177, 434, New StringFormat)
        ev.Graphics.DrawString("2.0", PrintLblTrait, Brushes.Black, 320, 417, New StringFormat)
        ev.Graphics.DrawString("Pro-", PrintLblTrait, Brushes.Black, 317, 427, New StringFormat)
        ev.Graphics.DrawString("gressing", PrintLblTrait, Brushes.Black, 310, 437, New StringFormat)
        ev.Graphics.DrawString("3.0", PrintLblTrait, Brushes.Black, 435, 421, New StringFormat)
        ev.Graphics.DrawString("Meets Standards", PrintLblTrait, Brushes.Black, 409, 434, New StringFormat)
        ev.Graphics.DrawString("4.0", PrintLblTrait, Brushes.Black, 563, 417, New StringFormat)
        ev.Graphics.DrawString("Above", PrintLblTrait, Brushes.Black, 555, 427, New StringFormat)
        ev.Graphics.DrawString("Standards", PrintLblTrait, Brushes.Black, 548, 437, New StringFormat)
        ev.Graphics.DrawString("5.0", PrintLblTrait, Brushes.Black, 679, 421, New StringFormat)
        ev.Graphics.DrawString("Greatly Exceeds Standards", PrintLblTrait, Brushes.Black, 632, 434, New StringFormat)

        ' Trait 33 sets the layout reused for traits 34–37. The name and description go at x 26,
        ' with an "NOB" mark at x 69 below them. Bullets for the 1.0, 3.0 and 5.0 columns put a
        ' dash at x 128, 355 or 594 and the text just right of it. Continuation lines repeat the
        ' text x without a dash, so they hang under the first line's wording.
        ev.Graphics.DrawString("33.", PrintLblTrait, Brushes.Black, 26, 453, New StringFormat)
        ev.Graphics.DrawString("PROFESSIONAL", PrintLblTrait, Brushes.Black, 26, 464, New StringFormat)
        ev.Graphics.DrawString("EXPERTISE:", PrintLblTrait, Brushes.Black, 26, 475, New StringFormat)
        ev.Graphics.DrawString("Professional knowledge", PrintLblTrait, Brushes.Black, 26, 486, New StringFormat)
        ev.Graphics.DrawString("proficiency, and", PrintLblTrait, Brushes.Black, 26, 497, New StringFormat)
        ev.Graphics.DrawString("qualifications.", PrintLblTrait, Brushes.Black, 26, 508, New StringFormat)
        ' NOB at y 549 sits 41 units under the last description line (508). Each trait's NOB y is
        ' chosen separately (549, 664, 785, 900, 1016) to fit that trait's block.
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 549, New StringFormat)

        ' Rows in this trait step by 11 from 453: 453, 464, 475, 486, 497, 508. Here bullets start
        ' at 453, 475 and 497. The one-line bullet at 475 leaves 486 empty in this column, while
        ' the 3.0 and 5.0 columns use 486 for wrapped text.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 453, New StringFormat)
        ev.Graphics.DrawString("Lacks basic professional knowledge to", PrintLblTrait, Brushes.Black, 132, 453, New StringFormat)
        ev.Graphics.DrawString("perform effectively.", PrintLblTrait, Brushes.Black, 132, 464, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 475, New StringFormat)
        ev.Graphics.DrawString("Cannot apply basic skills.", PrintLblTrait, Brushes.Black, 132, 475, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 497, New StringFormat)
        ev.Graphics.DrawString("Fails to develop professionally or", PrintLblTrait, Brushes.Black, 132, 497, New StringFormat)
        ev.Graphics.DrawString("achieve timely qualifications.", PrintLblTrait, Brushes.Black, 132, 508, New StringFormat)

        ' The 2.0 column gets only dashes at x 305, one for each bullet start row (453, 475, 497),
        ' with no wording. Adding a bullet row to a trait means adding a dash here and in the 4.0
        ' column at x 545.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 453, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 475, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 497, New StringFormat)

        ' 3.0 column text is at x 359. Its second bullet wraps into 486, the row left empty in the
        ' 1.0 column, and the bullets still start on the same rows as the other columns.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 453, New StringFormat)
        ev.Graphics.DrawString("Has thorough professional knowledge.", PrintLblTrait, Brushes.Black, 359, 453, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 475, New StringFormat)
        ev.Graphics.DrawString("Competently performs both routine and", PrintLblTrait, Brushes.Black, 359, 475, New StringFormat)
        ev.Graphics.DrawString("new tasks.", PrintLblTrait, Brushes.Black, 359, 486, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 497, New StringFormat)
        ev.Graphics.DrawString("Steadily improves skills, achieves timely", PrintLblTrait, Brushes.Black, 359, 497, New StringFormat)
        ev.Graphics.DrawString("qualifications.", PrintLblTrait, Brushes.Black, 359, 508, New StringFormat)

        ' 4.0 column dashes at x 545 repeat the 2.0 column's rows. The 5.0 bullets that follow use
        ' a dash at 594 and text at 599, a 5-unit gap against 4 units in the 1.0 and 3.0 columns.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 453, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 475, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 497, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 453, New StringFormat)
        ev.Graphics.DrawString("Recognized expert, sought after to solve", PrintLblTrait, Brushes.Black, 599, 453, New StringFormat)
        ev.Graphics.DrawString("difficult problems.", PrintLblTrait, Brushes.Black, 599, 464, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 475, New StringFormat)
        ev.Graphics.DrawString("Exceptionally skilled, develops and", PrintLblTrait, Brushes.Black, 599, 475, New StringFormat)
        ev.Graphics.DrawString("executes innovative ideas.", PrintLblTrait, Brushes.Black, 599, 486, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 497, New StringFormat)
        ev.Graphics.DrawString("Achieves early/highly advanced", PrintLblTrait, Brushes.Black, 599, 497, New StringFormat)
        ev.Graphics.DrawString("qualifications.", PrintLblTrait, Brushes.Black, 599, 508, New StringFormat)


        ' Trait 34's label runs nine lines, so its rows step by 10 instead of 11 (573, 583, …
        ' 653). NOB at 664 follows 11 units after the last label line. The label starts at 573,
        ' one unit below the bullets' first row at 572.
        ev.Graphics.DrawString("34.", PrintLblTrait, Brushes.Black, 26, 573, New StringFormat)
        ev.Graphics.DrawString("COMMAND OR", PrintLblTrait, Brushes.Black, 26, 583, New StringFormat)
        ev.Graphics.DrawString("ORGANIZATIONAL", PrintLblTrait, Brushes.Black, 26, 593, New StringFormat)
        ev.Graphics.DrawString("CLIMATE/EQUAL", PrintLblTrait, Brushes.Black, 26, 603, New StringFormat)
        ev.Graphics.DrawString("OPPORTUNITY:", PrintLblTrait, Brushes.Black, 26, 613, New StringFormat)
        ev.Graphics.DrawString("Contributing to growth", PrintLblTrait, Brushes.Black, 26, 623, New StringFormat)
        ev.Graphics.DrawString("and development,", PrintLblTrait, Brushes.Black, 26, 633, New StringFormat)
        ev.Graphics.DrawString("human worth,", PrintLblTrait, Brushes.Black, 26, 643, New StringFormat)
        ev.Graphics.DrawString("community.", PrintLblTrait, Brushes.Black, 26, 653, New StringFormat)
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 664, New StringFormat)

        ' Bullet starts in the 1.0 column are 572, 592, 622 and 652. The 30-unit gap after 592
        ' comes from the 5.0 column's three-line bullet (592, 602, 612), not from this column,
        ' whose second bullet needs only two lines. This leaves 612 empty here.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 572, New StringFormat)
        ev.Graphics.DrawString("Actions counter to Navy's retention/", PrintLblTrait, Brushes.Black, 132, 572, New StringFormat)
        ev.Graphics.DrawString("reenlistment goals.", PrintLblTrait, Brushes.Black, 132, 582, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 592, New StringFormat)
        ev.Graphics.DrawString("Uninvolved with mentoring or professional", PrintLblTrait, Brushes.Black, 132, 592, New StringFormat)
        ev.Graphics.DrawString("development of subordinates.", PrintLblTrait, Brushes.Black, 132, 602, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 622, New StringFormat)
        ev.Graphics.DrawString("Actions counter to good order and", PrintLblTrait, Brushes.Black, 132, 622, New StringFormat)
        ev.Graphics.DrawString("discipline and negatively affect Command/", PrintLblTrait, Brushes.Black, 132, 632, New StringFormat)
        ev.Graphics.DrawString("Organizational climate.", PrintLblTrait, Brushes.Black, 132, 642, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 652, New StringFormat)
        ev.Graphics.DrawString("Demonstrates exclusionary behavior. Fails", PrintLblTrait, Brushes.Black, 132, 652, New StringFormat)
        ev.Graphics.DrawString("to value differences from cultural", PrintLblTrait, Brushes.Black, 132, 662, New StringFormat)
        ev.Graphics.DrawString("diversity.", PrintLblTrait, Brushes.Black, 132, 672, New StringFormat)

        ' These four dashes match the four bullet starts. They skip 582, 602, 612, 632, 642, 662
        ' and 672, which are continuation rows in the text columns.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 572, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 592, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 622, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 652, New StringFormat)

        ' 3.0 bullets wrap to two or three lines but begin on the same four rows. For example, the
        ' third uses 622, 632 and 642 and ends one step before the fourth starts at 652.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 572, New StringFormat)
        ev.Graphics.DrawString("Positive leadership supports Navy's increased", PrintLblTrait, Brushes.Black, 359, 572, New StringFormat)
        ev.Graphics.DrawString("retention goals. Active in decreasing attrition.", PrintLblTrait, Brushes.Black, 359, 582, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 592, New StringFormat)
        ev.Graphics.DrawString("Actions adequately encourage/support", PrintLblTrait, Brushes.Black, 359, 592, New StringFormat)
        ev.Graphics.DrawString("subordinates' personal/professional growth.", PrintLblTrait, Brushes.Black, 359, 602, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 622, New StringFormat)
        ev.Graphics.DrawString("Demonstrates appreciation for contributions", PrintLblTrait, Brushes.Black, 359, 622, New StringFormat)
        ev.Graphics.DrawString("of Navy personnel. Positive influence on", PrintLblTrait, Brushes.Black, 359, 632, New StringFormat)
        ev.Graphics.DrawString("Command climate.", PrintLblTrait, Brushes.Black, 359, 642, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 652, New StringFormat)
        ev.Graphics.DrawString("Values differences as strengths. Fosters", PrintLblTrait, Brushes.Black, 359, 652, New StringFormat)
        ev.Graphics.DrawString("atmosphere of acceptance/inclusion per", PrintLblTrait, Brushes.Black, 359, 662, New StringFormat)
        ev.Graphics.DrawString("EO/EEO policy.", PrintLblTrait, Brushes.Black, 359, 672, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 572, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 592, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 622, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 652, New StringFormat)

        ' The second 5.0 bullet needs three lines (592, 602, 612) and still ends before the next
        ' bullet starts at 622. A longer wording here would collide with it, since no call checks
        ' for overlap.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 572, New StringFormat)
        ev.Graphics.DrawString("Measurably contributes to Navy's increased", PrintLblTrait, Brushes.Black, 599, 572, New StringFormat)
        ev.Graphics.DrawString("retention and reduced attrition objectives.", PrintLblTrait, Brushes.Black, 599, 582, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 592, New StringFormat)
        ev.Graphics.DrawString("Proactive leader/exemplary mentor. Involved", PrintLblTrait, Brushes.Black, 599, 592, New StringFormat)
        ev.Graphics.DrawString("in subordinates' personal development leading", PrintLblTrait, Brushes.Black, 599, 602, New StringFormat)
        ev.Graphics.DrawString("to professional growth/sustained commitment.", PrintLblTrait, Brushes.Black, 599, 612, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 622, New StringFormat)
        ev.Graphics.DrawString("Initiates support programs for military,", PrintLblTrait, Brushes.Black, 599, 622, New StringFormat)
        ev.Graphics.DrawString("civilian, and families to achieve exceptional", PrintLblTrait, Brushes.Black, 599, 632, New StringFormat)
        ev.Graphics.DrawString("Command and Organizational climate.", PrintLblTrait, Brushes.Black, 599, 642, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 652, New StringFormat)
        ev.Graphics.DrawString("The model of achievement. Develops unit", PrintLblTrait, Brushes.Black, 599, 652, New StringFormat)
        ev.Graphics.DrawString("cohesion by valuing differences as", PrintLblTrait, Brushes.Black, 599, 662, New StringFormat)
        ev.Graphics.DrawString("strengths.", PrintLblTrait, Brushes.Black, 599, 672, New StringFormat)

        ' Trait 35 goes back to the 11-unit step for its label (687, 698, … 753) and puts NOB at
        ' 785.
        ev.Graphics.DrawString("35.", PrintLblTrait, Brushes.Black, 26, 687, New StringFormat)
        ev.Graphics.DrawString("MILITARY BEARING/", PrintLblTrait, Brushes.Black, 26, 698, New StringFormat)
        ev.Graphics.DrawString("CHARACTER:", PrintLblTrait, Brushes.Black, 26, 709, New StringFormat)
        ev.Graphics.DrawString("Appearance, conduct", PrintLblTrait, Brushes.Black, 26, 720, New StringFormat)
        ev.Graphics.DrawString("physical fitness,", PrintLblTrait, Brushes.Black, 26, 731, New StringFormat)
        ev.Graphics.DrawString("adherance to Navy Core", PrintLblTrait, Brushes.Black, 26, 742, New StringFormat)
        ev.Graphics.DrawString("Values.", PrintLblTrait, Brushes.Black, 26, 753, New StringFormat)
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 785, New StringFormat)

        ' Bullet starts are 687, 698, 709 and 731. The third bullet wraps into 720, which is why
        ' the fourth starts at 731 and not 720.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 687, New StringFormat)
        ev.Graphics.DrawString("Consistently unsatisfactory appearance.", PrintLblTrait, Brushes.Black, 132, 687, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 698, New StringFormat)
        ev.Graphics.DrawString("Unsatisfactory demeanor or conduct.", PrintLblTrait, Brushes.Black, 132, 698, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 709, New StringFormat)
        ev.Graphics.DrawString("Unable to meet one or more physical", PrintLblTrait, Brushes.Black, 132, 709, New StringFormat)
        ev.Graphics.DrawString("readiness standards.", PrintLblTrait, Brushes.Black, 132, 720, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 731, New StringFormat)
        ev.Graphics.DrawString("Fails to live up to one or more Navy", PrintLblTrait, Brushes.Black, 132, 731, New StringFormat)
        ev.Graphics.DrawString("Core Values: HONOR, COURAGE,", PrintLblTrait, Brushes.Black, 132, 742, New StringFormat)
        ev.Graphics.DrawString("COMMITMENT.", PrintLblTrait, Brushes.Black, 132, 753, New StringFormat)

        ' Dash rows are 687, 698, 709 and 731, leaving out 720 because that row holds wrapped text
        ' in the 1.0 and 3.0 columns.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 687, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 698, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 709, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 731, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 687, New StringFormat)
        ev.Graphics.DrawString("Excellent personal appearance.", PrintLblTrait, Brushes.Black, 359, 687, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 698, New StringFormat)
        ev.Graphics.DrawString("Excellent demeanor or conduct.", PrintLblTrait, Brushes.Black, 359, 698, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 709, New StringFormat)
        ev.Graphics.DrawString("Complies with physical readiness", PrintLblTrait, Brushes.Black, 359, 709, New StringFormat)
        ev.Graphics.DrawString("program.", PrintLblTrait, Brushes.Black, 359, 720, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 731, New StringFormat)
        ev.Graphics.DrawString("Always lives up to Navy Core Values:", PrintLblTrait, Brushes.Black, 359, 731, New StringFormat)
        ev.Graphics.DrawString("HONOR, COURAGE, COMMITMENT.", PrintLblTrait, Brushes.Black, 359, 742, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 687, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 698, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 709, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 731, New StringFormat)

        ' Every 5.0 bullet in this trait fits on one line except the last (731, 742), so 720 stays
        ' empty here while the same four start rows are kept.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 687, New StringFormat)
        ev.Graphics.DrawString("Exemplary personal appearance.", PrintLblTrait, Brushes.Black, 599, 687, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 698, New StringFormat)
        ev.Graphics.DrawString("Exemplary representative of Navy.", PrintLblTrait, Brushes.Black, 599, 698, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 709, New StringFormat)
        ev.Graphics.DrawString("A leader in physical readiness.", PrintLblTrait, Brushes.Black, 599, 709, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 731, New StringFormat)
        ev.Graphics.DrawString("Exemplifies Navy Core Values:", PrintLblTrait, Brushes.Black, 599, 731, New StringFormat)
        ev.Graphics.DrawString("HONOR, COURAGE, COMMITMENT.", PrintLblTrait, Brushes.Black, 599, 742, New StringFormat)

        ' Trait 36 has three bullets at 809, 831 and 853 on an 11-unit step. Its NOB is at 900,
        ' leaving a wider gap below the last label line (853) than in the traits above.
        ev.Graphics.DrawString("36.", PrintLblTrait, Brushes.Black, 26, 809, New StringFormat)
        ev.Graphics.DrawString("TEAMWORK:", PrintLblTrait, Brushes.Black, 26, 820, New StringFormat)
        ev.Graphics.DrawString("Contributions toward", PrintLblTrait, Brushes.Black, 26, 831, New StringFormat)
        ev.Graphics.DrawString("team building and", PrintLblTrait, Brushes.Black, 26, 842, New StringFormat)
        ev.Graphics.DrawString("team results.", PrintLblTrait, Brushes.Black, 26, 853, New StringFormat)
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 900, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 809, New StringFormat)
        ev.Graphics.DrawString("Creates conflict, unwilling to work", PrintLblTrait, Brushes.Black, 132, 809, New StringFormat)
        ev.Graphics.DrawString("with others, puts self above team.", PrintLblTrait, Brushes.Black, 132, 820, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 831, New StringFormat)
        ev.Graphics.DrawString("Fails to understand team goals or", PrintLblTrait, Brushes.Black, 132, 831, New StringFormat)
        ev.Graphics.DrawString("teamwork techniques.", PrintLblTrait, Brushes.Black, 132, 842, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 853, New StringFormat)
        ev.Graphics.DrawString("Does not take direction well.", PrintLblTrait, Brushes.Black, 132, 853, New StringFormat)

        ' Three dashes in each middle column, one per bullet start (809, 831, 853).
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 809, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 831, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 853, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 809, New StringFormat)
        ev.Graphics.DrawString("Reinforces others' efforts, meets personal", PrintLblTrait, Brushes.Black, 359, 809, New StringFormat)
        ev.Graphics.DrawString("commitments to team.", PrintLblTrait, Brushes.Black, 359, 820, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 831, New StringFormat)
        ev.Graphics.DrawString("Understands team goals, employs good", PrintLblTrait, Brushes.Black, 359, 831, New StringFormat)
        ev.Graphics.DrawString("teamwork techniques.", PrintLblTrait, Brushes.Black, 359, 842, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 853, New StringFormat)
        ev.Graphics.DrawString("Accepts and offers team direction.", PrintLblTrait, Brushes.Black, 359, 853, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 809, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 831, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 853, New StringFormat)

        ' The last 5.0 bullet wraps into 864, one row below where the other columns end at 853.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 809, New StringFormat)
        ev.Graphics.DrawString("Team builder, inspires cooperation and", PrintLblTrait, Brushes.Black, 599, 809, New StringFormat)
        ev.Graphics.DrawString("progress.", PrintLblTrait, Brushes.Black, 599, 820, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 831, New StringFormat)
        ev.Graphics.DrawString("Talented mentor, focuses goals and", PrintLblTrait, Brushes.Black, 599, 831, New StringFormat)
        ev.Graphics.DrawString("techniques for team.", PrintLblTrait, Brushes.Black, 599, 842, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 853, New StringFormat)
        ev.Graphics.DrawString("The best at accepting and offering team", PrintLblTrait, Brushes.Black, 599, 853, New StringFormat)
        ev.Graphics.DrawString("direction.", PrintLblTrait, Brushes.Black, 599, 864, New StringFormat)

        ' Trait 37's label uses a 10-unit step again (926 … 986), with NOB at 1016.
        ev.Graphics.DrawString("37.", PrintLblTrait, Brushes.Black, 26, 926, New StringFormat)
        ev.Graphics.DrawString("MISSION", PrintLblTrait, Brushes.Black, 26, 936, New StringFormat)
        ev.Graphics.DrawString("ACCOMPLISHMENT", PrintLblTrait, Brushes.Black, 26, 946, New StringFormat)
        ev.Graphics.DrawString("AND INITIATIVE:", PrintLblTrait, Brushes.Black, 26, 956, New StringFormat)
        ev.Graphics.DrawString("Taking initiative,", PrintLblTrait, Brushes.Black, 26, 966, New StringFormat)
        ev.Graphics.DrawString("planning/prioritizing,", PrintLblTrait, Brushes.Black, 26, 976, New StringFormat)
        ev.Graphics.DrawString("achieving mission.", PrintLblTrait, Brushes.Black, 26, 986, New StringFormat)

        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 1016, New StringFormat)
        ' Four one-line bullets at 926, 946, 966 and 986, 20 units apart. The rows between them
        ' (936, 956, 976, 996) are left for the 5.0 column's wrapped lines.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 926, New StringFormat)
        ev.Graphics.DrawString("Lacks initiative.", PrintLblTrait, Brushes.Black, 132, 926, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 946, New StringFormat)
        ev.Graphics.DrawString("Unable to plan or prioritize.", PrintLblTrait, Brushes.Black, 132, 946, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 966, New StringFormat)
        ev.Graphics.DrawString("Does not maintain readiness.", PrintLblTrait, Brushes.Black, 132, 966, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 986, New StringFormat)
        ev.Graphics.DrawString("Fails to get the job done.", PrintLblTrait, Brushes.Black, 132, 986, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 926, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 946, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 966, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 986, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 926, New StringFormat)
        ev.Graphics.DrawString("Takes initiative to meet goals.", PrintLblTrait, Brushes.Black, 359, 926, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 946, New StringFormat)
        ev.Graphics.DrawString("Plans/prioritizes effectively.", PrintLblTrait, Brushes.Black, 359, 946, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 966, New StringFormat)
        ev.Graphics.DrawString("Maintains high state of readiness.", PrintLblTrait, Brushes.Black, 359, 966, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 986, New StringFormat)
        ev.Graphics.DrawString("Always gets the job done.", PrintLblTrait, Brushes.Black, 359, 986, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 926, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 946, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 966, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 986, New StringFormat)

        ' Each 5.0 bullet here wraps to exactly one continuation row (936, 956, 976, 996), filling
        ' the gaps left by the 20-unit bullet step.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 926, New StringFormat)
        ev.Graphics.DrawString("Develops innovative ways to accomplish", PrintLblTrait, Brushes.Black, 599, 926, New StringFormat)
        ev.Graphics.DrawString("mission.", PrintLblTrait, Brushes.Black, 599, 936, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 946, New StringFormat)
        ev.Graphics.DrawString("Plans/prioritizes with exceptional skill", PrintLblTrait, Brushes.Black, 599, 946, New StringFormat)
        ev.Graphics.DrawString("and foresight.", PrintLblTrait, Brushes.Black, 599, 956, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 966, New StringFormat)
        ev.Graphics.DrawString("Maintains superior readiness, even with", PrintLblTrait, Brushes.Black, 599, 966, New StringFormat)
        ev.Graphics.DrawString("limited resources.", PrintLblTrait, Brushes.Black, 599, 976, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 986, New StringFormat)
        ev.Graphics.DrawString("Gets jobs done earlier and far better than", PrintLblTrait, Brushes.Black, 599, 986, New StringFormat)
        ev.Graphics.DrawString("expected.", PrintLblTrait, Brushes.Black, 599, 996, New StringFormat)

        ' Footer in PrintLblRemark at x 23, three units left of the 26 margin used above, and at y
        ' 1038, the lowest text on the page. With hundredths-of-an-inch units, that is about 10.4
        ' inches below the Graphics origin.
        ev.Graphics.DrawString("NAVPERS 1610/2 (11-11) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE", PrintLblRemark, Brushes.Black, 23, 1038, New StringFormat)

    End Sub

End Module
