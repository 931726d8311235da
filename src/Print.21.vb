' Draws the fixed printed text of the second page of a fitness report and counseling record form
' onto one print page: the heading, box captions, the performance trait descriptors, the section
' 40 and 41 captions, the promotion recommendation labels, the signature captions and the footer.
' The handler's parameters match the PrintPage event signature. It writes only constant strings;
' no report data, lines or boxes are drawn here. Every call uses one of the module's font fields,
' a black brush and a new default StringFormat, with each position given as an X, Y point in the
' Graphics' current page units.
Imports VB = Microsoft.VisualBasic

Partial Module Print
	
    ''' <summary>
    ''' Handles a single page callback. Each DrawString call receives a point rather than a layout
    ''' rectangle, so text never wraps: multi-line captions are split by hand into separate calls
    ''' whose Y values step by 10 units in the trait font. The handler does not touch
    ''' ev.HasMorePages, which starts False for each page, so unless another handler sets it the
    ''' document ends after this page.
    ''' </summary>
    Public Sub NF_FitRepPage2Text(sender As Object, ev As System.Drawing.Printing.PrintPageEventArgs)
        ' X 26 is the left edge shared by the heading, the box captions, the trait titles and the
        ' section captions, so they all line up in one column.
        ev.Graphics.DrawString("FITNESS REPORT & COUNSELING RECORD (W2-O6) (cont 'd)", PrintLblHead, Brushes.Black, 26, 9, New StringFormat)
        ' The form number sits at the upper right, 9 units below the heading's top, and uses the
        ' body font instead of the heading font.
        ev.Graphics.DrawString("RCS BUPERS 1610-1", PrintLblBody, Brushes.Black, 687, 18, New StringFormat)
        'Box 1
        ev.Graphics.DrawString("1. Name (Last, First MI Suffix)", PrintLblBody, Brushes.Black, 26, 36, New StringFormat)
        'Box 2
        ev.Graphics.DrawString("2. Grade/Rate", PrintLblBody, Brushes.Black, 404, 36, New StringFormat)
        'Box 3
        ev.Graphics.DrawString("3. Desig", PrintLblBody, Brushes.Black, 495, 36, New StringFormat)
        'Box 4
        ev.Graphics.DrawString("4. SSN", PrintLblBody, Brushes.Black, 635, 36, New StringFormat)
        'Performance TRAITS ----------------------------------------------------------------
        ev.Graphics.DrawString("PERFORMANCE", PrintLblTrait, Brushes.Black, 36, 70, New StringFormat)
        ' Positioned at x 55, to the right of the wider word above it at x 36, and one row lower
        ' (70 to 81).
        ev.Graphics.DrawString("TRAITS", PrintLblTrait, Brushes.Black, 55, 81, New StringFormat)
        ' In the grade-scale header, each grade number is drawn above its label. Two-row labels
        ' use y 69 and 82. The split 2.0 and 4.0 labels use three rows at 65, 75 and 85, so both
        ' patterns fill the same band. The asterisk on 1.0 matches the one that opens the block 41
        ' caption.
        ev.Graphics.DrawString("1.0*", PrintLblTrait, Brushes.Black, 203, 69, New StringFormat)
        ev.Graphics.DrawString("Below Standards", PrintLblTrait, Brushes.Black, 177, 82, New StringFormat)
        ' The hyphenated word is broken by hand because DrawString at a point never breaks words.
        ' The second half starts further left (310 against 317) because it is wider.
        ev.Graphics.DrawString("2.0", PrintLblTrait, Brushes.Black, 320, 65, New StringFormat)
        ev.Graphics.DrawString("Pro-", PrintLblTrait, Brushes.Black, 317, 75, New StringFormat)
        ev.Graphics.DrawString("gressing", PrintLblTrait, Brushes.Black, 310, 85, New StringFormat)
        ev.Graphics.DrawString("3.0", PrintLblTrait, Brushes.Black, 435, 69, New StringFormat)
        ev.Graphics.DrawString("Meets Standards", PrintLblTrait, Brushes.Black, 409, 82, New StringFormat)
        ev.Graphics.DrawString("4.0", PrintLblTrait, Brushes.Black, 563, 65, New StringFormat)
        ev.Graphics.DrawString("Above", PrintLblTrait, Brushes.Black, 555, 75, New StringFormat)
        ev.Graphics.DrawString("Standards", PrintLblTrait, Brushes.Black, 548, 85, New StringFormat)
        ev.Graphics.DrawString("5.0", PrintLblTrait, Brushes.Black, 679, 69, New StringFormat)
        ev.Graphics.DrawString("Greatly Exceeds Standards", PrintLblTrait, Brushes.Black, 632, 82, New StringFormat)
        '*************
        ev.Graphics.DrawString("38.", PrintLblTrait, Brushes.Black, 26, 103, New StringFormat)
        ' The trait 38 caption runs down the left column in 10-unit rows from 103 to 143. The
        ' first descriptor bullets on the right also start at 103, so the caption and the
        ' descriptors begin on the same row.
        ev.Graphics.DrawString("LEADERSHIP:", PrintLblTrait, Brushes.Black, 26, 113, New StringFormat)
        ev.Graphics.DrawString("Organizing, motivating", PrintLblTrait, Brushes.Black, 26, 123, New StringFormat)
        ev.Graphics.DrawString("and developing others", PrintLblTrait, Brushes.Black, 26, 133, New StringFormat)
        ev.Graphics.DrawString("to accomplish goals.", PrintLblTrait, Brushes.Black, 26, 143, New StringFormat)
        ' This NOB label is at y 253, one row below 243, the lowest text of trait 38 (the last 4.0
        ' descriptor line). Trait 39 then starts 20 units lower, at 273.
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 253, New StringFormat)
        '*************
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 103, New StringFormat)
        ' Each descriptor column pairs a dash at one x with its text 4 or 5 units to the right
        ' (128/132, 355/359, 594/599). A wrapped line continues at the text x on the next 10-unit
        ' row, with no dash.
        ev.Graphics.DrawString("Neglects growth/development or welfare", PrintLblTrait, Brushes.Black, 132, 103, New StringFormat)
        ev.Graphics.DrawString("of subordinates.", PrintLblTrait, Brushes.Black, 132, 113, New StringFormat)

        ' This bullet is 20 units below the previous one because the preceding descriptor took two
        ' rows. Starting at 103 with a second line at 113, the next item lands at 123.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 123, New StringFormat)
        ev.Graphics.DrawString("Fails to organize, creates problems", PrintLblTrait, Brushes.Black, 132, 123, New StringFormat)
        ev.Graphics.DrawString("for subordinates.", PrintLblTrait, Brushes.Black, 132, 133, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 143, New StringFormat)
        ev.Graphics.DrawString("Does not set or achieve goals relevant", PrintLblTrait, Brushes.Black, 132, 143, New StringFormat)
        ev.Graphics.DrawString("to command mission and vision.", PrintLblTrait, Brushes.Black, 132, 153, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 163, New StringFormat)
        ev.Graphics.DrawString("Lacks ability to cope with or tolerate", PrintLblTrait, Brushes.Black, 132, 163, New StringFormat)
        ev.Graphics.DrawString("stress.", PrintLblTrait, Brushes.Black, 132, 173, New StringFormat)

        ' A one-line descriptor advances only 10 units: this item is at 183 and the next one
        ' follows at 193.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 183, New StringFormat)
        ev.Graphics.DrawString("Inadequate communicator.", PrintLblTrait, Brushes.Black, 132, 183, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 193, New StringFormat)
        ev.Graphics.DrawString("Tolerates hazards or unsafe practices.", PrintLblTrait, Brushes.Black, 132, 193, New StringFormat)
        '1.0
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 103, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 123, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 143, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 163, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 173, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 183, New StringFormat)
        '2.0
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 103, New StringFormat)
        ' This is among the longest lines of the 2.0 column. Text starting at x 359 runs toward
        ' the dashes at 545, and nothing measures or clips it, so a longer string or a larger
        ' PrintLblTrait can make the columns touch.
        ev.Graphics.DrawString("Effectively stimulates growth/development in", PrintLblTrait, Brushes.Black, 359, 103, New StringFormat)
        ev.Graphics.DrawString("subordinates.", PrintLblTrait, Brushes.Black, 359, 113, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 123, New StringFormat)
        ev.Graphics.DrawString("Organizes successfully, implementing process", PrintLblTrait, Brushes.Black, 359, 123, New StringFormat)
        ev.Graphics.DrawString("improvements and efficiencies.", PrintLblTrait, Brushes.Black, 359, 133, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 143, New StringFormat)
        ev.Graphics.DrawString("Sets/achieves useful realistic goals that", PrintLblTrait, Brushes.Black, 359, 143, New StringFormat)
        ev.Graphics.DrawString("support command mission.", PrintLblTrait, Brushes.Black, 359, 153, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 163, New StringFormat)
        ' Single-line item, so the following bullets fall at 173 and then 183 without a gap row.
        ev.Graphics.DrawString("Performs well in stressful situations.", PrintLblTrait, Brushes.Black, 359, 163, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 173, New StringFormat)
        ev.Graphics.DrawString("Clear, timely communicator.", PrintLblTrait, Brushes.Black, 359, 173, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 183, New StringFormat)
        ev.Graphics.DrawString("Ensures safety of personnel and", PrintLblTrait, Brushes.Black, 359, 183, New StringFormat)
        ev.Graphics.DrawString("equipment.", PrintLblTrait, Brushes.Black, 359, 193, New StringFormat)
        '3.0
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 103, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 123, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 143, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 163, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 173, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 183, New StringFormat)
        '4.0
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 103, New StringFormat)
        ' The 4.0 descriptors wrap to as many as three lines (here 103, 113 and 123). As a result
        ' this column holds seven bullets and runs down to 243, while the 2.0 column ends at 193.
        ev.Graphics.DrawString("Inspiring motivator and trainer,", PrintLblTrait, Brushes.Black, 599, 103, New StringFormat)
        ev.Graphics.DrawString("subordinates reach highest level of growth", PrintLblTrait, Brushes.Black, 599, 113, New StringFormat)
        ev.Graphics.DrawString("and development.", PrintLblTrait, Brushes.Black, 599, 123, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 133, New StringFormat)
        ev.Graphics.DrawString("Superb organizer, great foresight,", PrintLblTrait, Brushes.Black, 599, 133, New StringFormat)
        ev.Graphics.DrawString("develops process improvements and", PrintLblTrait, Brushes.Black, 599, 143, New StringFormat)
        ev.Graphics.DrawString("efficiencies.", PrintLblTrait, Brushes.Black, 599, 153, New StringFormat)

        ' Two-line item at 163 and 173, so the next bullet is at 183, the same y as the fifth
        ' bullet in the 2.0 column.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 163, New StringFormat)
        ev.Graphics.DrawString("Leadership achievements dramatically", PrintLblTrait, Brushes.Black, 599, 163, New StringFormat)
        ev.Graphics.DrawString("further command mission and vision.", PrintLblTrait, Brushes.Black, 599, 173, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 183, New StringFormat)
        ev.Graphics.DrawString("Perseveres through the toughest", PrintLblTrait, Brushes.Black, 599, 183, New StringFormat)
        ev.Graphics.DrawString("challenges and inspires others.", PrintLblTrait, Brushes.Black, 599, 193, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 203, New StringFormat)
        ev.Graphics.DrawString("Exceptional communicator.", PrintLblTrait, Brushes.Black, 599, 203, New StringFormat)


        ' This row (213) comes 10 units after the single-line item at 203. The two blank source
        ' lines above it add no extra space on the page.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 213, New StringFormat)
        ev.Graphics.DrawString("Makes subordinates safety-conscious,", PrintLblTrait, Brushes.Black, 599, 213, New StringFormat)
        ev.Graphics.DrawString("maintains top safety record.", PrintLblTrait, Brushes.Black, 599, 223, New StringFormat)

        ' The seventh 4.0 item has no matching row in the other columns. Its second line at 243 is
        ' the lowest text of trait 38 and sits just above the NOB label at 253.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 233, New StringFormat)
        ev.Graphics.DrawString("Constantly improves the personal", PrintLblTrait, Brushes.Black, 599, 233, New StringFormat)
        ev.Graphics.DrawString("and professional lives of others.", PrintLblTrait, Brushes.Black, 599, 243, New StringFormat)
        '****************************************
        ev.Graphics.DrawString("39.", PrintLblTrait, Brushes.Black, 26, 273, New StringFormat)
        ev.Graphics.DrawString("TACTICAL", PrintLblTrait, Brushes.Black, 26, 283, New StringFormat)
        ev.Graphics.DrawString("PERFORMANCE:", PrintLblTrait, Brushes.Black, 26, 293, New StringFormat)
        ev.Graphics.DrawString("(Warfare qualified", PrintLblTrait, Brushes.Black, 26, 303, New StringFormat)
        ev.Graphics.DrawString("officers only)", PrintLblTrait, Brushes.Black, 26, 313, New StringFormat)
        ev.Graphics.DrawString("Basic and tactical", PrintLblTrait, Brushes.Black, 26, 323, New StringFormat)
        ev.Graphics.DrawString("employment of weapons", PrintLblTrait, Brushes.Black, 26, 333, New StringFormat)
        ev.Graphics.DrawString("systems.", PrintLblTrait, Brushes.Black, 26, 343, New StringFormat)
        ' This NOB label is 20 units below the lowest trait 39 text ('experience.' at 363),
        ' whereas trait 38 leaves only 10. Section 40 then follows 20 units lower, at 403.
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 383, New StringFormat)

        '*************
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 273, New StringFormat)
        ' In this column, dashes are drawn only at 273, 293 and 333. Those three y values are the
        ' ones the lone dash columns at 305 and 545 reuse for trait 39.
        ev.Graphics.DrawString("Has difficulty attaining qualification", PrintLblTrait, Brushes.Black, 132, 273, New StringFormat)
        ev.Graphics.DrawString("expected for the rank and experience.", PrintLblTrait, Brushes.Black, 132, 283, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 293, New StringFormat)
        ev.Graphics.DrawString("Has difficulty in ship(s), aircraft", PrintLblTrait, Brushes.Black, 132, 293, New StringFormat)
        ev.Graphics.DrawString("or weapons systems employment.", PrintLblTrait, Brushes.Black, 132, 303, New StringFormat)

        ev.Graphics.DrawString("Below others in knowledge and", PrintLblTrait, Brushes.Black, 132, 313, New StringFormat)
        ev.Graphics.DrawString("employment.", PrintLblTrait, Brushes.Black, 132, 323, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 333, New StringFormat)
        ' A four-line item from 333 to 363, the tallest in this trait's left column, which makes
        ' it the lowest text of trait 39.
        ev.Graphics.DrawString("Warfare skills in specialty are", PrintLblTrait, Brushes.Black, 132, 333, New StringFormat)
        ev.Graphics.DrawString("below standards compared to", PrintLblTrait, Brushes.Black, 132, 343, New StringFormat)
        ev.Graphics.DrawString("others of same rank and", PrintLblTrait, Brushes.Black, 132, 353, New StringFormat)
        ev.Graphics.DrawString("experience.", PrintLblTrait, Brushes.Black, 132, 363, New StringFormat)
        '****************************
        '1.0
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 273, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 293, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 333, New StringFormat)
        '2.0
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 273, New StringFormat)
        ev.Graphics.DrawString("Attains qualifications as required", PrintLblTrait, Brushes.Black, 359, 273, New StringFormat)
        ev.Graphics.DrawString("and expected.", PrintLblTrait, Brushes.Black, 359, 283, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 293, New StringFormat)
        ' A three-line item (293, 303, 313), so the next 2.0 bullet at 333 leaves row 323 empty to
        ' stay aligned with the other columns.
        ev.Graphics.DrawString("Capably employs ship(s), aircraft, or", PrintLblTrait, Brushes.Black, 359, 293, New StringFormat)
        ev.Graphics.DrawString("weapons systems. Equal to others in", PrintLblTrait, Brushes.Black, 359, 303, New StringFormat)
        ev.Graphics.DrawString("warfare knowledge and employment.", PrintLblTrait, Brushes.Black, 359, 313, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 333, New StringFormat)
        ev.Graphics.DrawString("Warfare skills in specialty equal to", PrintLblTrait, Brushes.Black, 359, 333, New StringFormat)
        ev.Graphics.DrawString("others of same rank and experience.", PrintLblTrait, Brushes.Black, 359, 343, New StringFormat)
        '************************
        '3.0
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 273, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 293, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 545, 333, New StringFormat)
        '4.0
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 273, New StringFormat)
        ev.Graphics.DrawString("Fully qualified at appropriate level", PrintLblTrait, Brushes.Black, 599, 273, New StringFormat)
        ev.Graphics.DrawString("for rank and experience.", PrintLblTrait, Brushes.Black, 599, 283, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 293, New StringFormat)
        ' This four-line item runs from 293 to 323, the tallest in the 4.0 column for trait 39.
        ' That is why the third bullet in every trait 39 column sits at 333.
        ev.Graphics.DrawString("Innovatively employs ship(s),", PrintLblTrait, Brushes.Black, 599, 293, New StringFormat)
        ev.Graphics.DrawString("aircraft, or weapons systems. Well", PrintLblTrait, Brushes.Black, 599, 303, New StringFormat)
        ev.Graphics.DrawString("above others in warfare knowledge", PrintLblTrait, Brushes.Black, 599, 313, New StringFormat)
        ev.Graphics.DrawString("and employment.", PrintLblTrait, Brushes.Black, 599, 323, New StringFormat)

        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 333, New StringFormat)
        ' Three lines ending at 353, one row above the left column's last line at 363.
        ev.Graphics.DrawString("Warfare skills in specialty exceed", PrintLblTrait, Brushes.Black, 599, 333, New StringFormat)
        ev.Graphics.DrawString("others of same rank and", PrintLblTrait, Brushes.Black, 599, 343, New StringFormat)
        ev.Graphics.DrawString("experience.", PrintLblTrait, Brushes.Black, 599, 353, New StringFormat)
        '40. I recommend screening this individual for next career milestone(s) as follows: (maximum of two)
        ev.Graphics.DrawString("40. I recommend screening this individual for next career milestone(s) as follows: (maximum of two)", PrintLblBody, Brushes.Black, 26, 403, New StringFormat)
        ev.Graphics.DrawString("Recommendations may be for competitive schools or duty assignments such as:", PrintLblBody, Brushes.Black, 26, 413, New StringFormat)
        ev.Graphics.DrawString("SCP, Dept Head, XO, OIC, CO, Major Command, War College, PG School.", PrintLblBody, Brushes.Black, 26, 423, New StringFormat)
        '41. COMMENTS ON  PERFORMANCE
        ev.Graphics.DrawString("41. COMMENTS ON  PERFORMANCE: * All 1.0 marks, three 2.0 marks, and 2.0 marks in Block 34 must be specifically substantiated in comments. Comments must be verifiable.", PrintLblTrait, Brushes.Black, 26, 453, New StringFormat)
        ev.Graphics.DrawString("Font must be 10 or 12  Pitch (10 or 12  Point) only. Use upper and lower case.", PrintLblTrait, Brushes.Black, 26, 463, New StringFormat)
        '********************************************************************
        '*** PROMOTION RECOMMENDATION SECTION
        ev.Graphics.DrawString("Promotion", PrintLblBody, Brushes.Black, 42, 789, New StringFormat)
        ev.Graphics.DrawString("Recommendation", PrintLblBody, Brushes.Black, 29, 803, New StringFormat)

        ' Single-row labels in this header sit at 796, exactly midway between the 789 and 803 rows
        ' of the two-row labels, so both kinds are centred in the same band.
        ev.Graphics.DrawString("NOB", PrintLblBody, Brushes.Black, 134, 796, New StringFormat)
        ev.Graphics.DrawString("Significant", PrintLblBody, Brushes.Black, 192, 789, New StringFormat)
        ev.Graphics.DrawString("Problems", PrintLblBody, Brushes.Black, 195, 803, New StringFormat)
        ev.Graphics.DrawString("Progressing", PrintLblBody, Brushes.Black, 261, 796, New StringFormat)
        ev.Graphics.DrawString("Promotable", PrintLblBody, Brushes.Black, 332, 796, New StringFormat)
        ev.Graphics.DrawString("Must", PrintLblBody, Brushes.Black, 414, 789, New StringFormat)
        ev.Graphics.DrawString("Promote", PrintLblBody, Brushes.Black, 409, 803, New StringFormat)
        ev.Graphics.DrawString("Early", PrintLblBody, Brushes.Black, 482, 789, New StringFormat)
        ev.Graphics.DrawString("Promote", PrintLblBody, Brushes.Black, 479, 803, New StringFormat)
        ev.Graphics.DrawString("42.", PrintLblBody, Brushes.Black, 26, 823, New StringFormat)
        ev.Graphics.DrawString("INDIVIDUAL", PrintLblBody, Brushes.Black, 26, 833, New StringFormat)
        ev.Graphics.DrawString("43.", PrintLblBody, Brushes.Black, 26, 855, New StringFormat)
        ev.Graphics.DrawString("SUMMARY", PrintLblBody, Brushes.Black, 26, 865, New StringFormat)
        ' The block 44 caption shares the promotion header's top row (789) and sits at x 538, to
        ' the right of the last grid label at 479.
        ev.Graphics.DrawString("44. Reporting Senior Address", PrintLblBody, Brushes.Black, 538, 789, New StringFormat)
        ev.Graphics.DrawString("45. Signature of Reporting Senior", PrintLblBody, Brushes.Black, 26, 891, New StringFormat)
        ev.Graphics.DrawString("Date:", PrintLblBody, Brushes.Black, 285, 926, New StringFormat)
        ' A doubled quotation mark inside a VB string literal prints as one quote. This line opens
        ' the quoted statement, and the next line closes it.
        ev.Graphics.DrawString("46. Signature of Individual evaluated. ""I have seen this report, been apprised of my", PrintLblBody, Brushes.Black, 398, 891, New StringFormat)
        ev.Graphics.DrawString("performance, and understand my right to submit a statement.""", PrintLblBody, Brushes.Black, 398, 901, New StringFormat)
        ' The two statement choices share row 916, split at x 398 and 582, just below the quoted
        ' statement rows at 891 and 901.
        ev.Graphics.DrawString("I intend to submit a statement.", PrintLblBody, Brushes.Black, 398, 916, New StringFormat)
        ev.Graphics.DrawString("I do not intend to submit a statement.", PrintLblBody, Brushes.Black, 582, 916, New StringFormat)
        '********
        ev.Graphics.DrawString("Member Trait Average:", PrintLblBody, Brushes.Black, 26, 953, New StringFormat)
        ev.Graphics.DrawString("Summary Group Average:", PrintLblBody, Brushes.Black, 200, 953, New StringFormat)
        '****
        ev.Graphics.DrawString("47. Typed name, grade, command, UIC, and signature of Regular Reporting Senior on Concurrent Report", PrintLblBody, Brushes.Black, 26, 971, New StringFormat)
        ' The two Date labels at x 647 sit at 948 and 1016, above and below the block 47 caption
        ' at 971. The call order therefore does not follow the top-to-bottom order on the page.
        ev.Graphics.DrawString("Date:", PrintLblBody, Brushes.Black, 647, 948, New StringFormat)
        ev.Graphics.DrawString("Date:", PrintLblBody, Brushes.Black, 647, 1016, New StringFormat)

        '****
        ev.Graphics.DrawString("NAVPERS 1610/2 (11-11) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE", PrintLblRemark, Brushes.Black, 23, 1038, New StringFormat)
    End Sub

End Module
