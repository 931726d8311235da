' Paints the fixed wording of the first page of an enlisted evaluation and counseling form onto a
' print page, using only text placed at hard-coded coordinates. The single handler takes the
' PrintPageEventArgs from a PrintPage event and makes one DrawString call per label or per line of
' wrapped wording, all in black. It picks among five module-level fonts by role: heading, body
' labels, small labels, trait descriptions and footer remark. It reads no record data and keeps no
' state between calls, so each run produces the same page, and it draws no lines or boxes.
Partial Module Print
    ''' <summary>
    ''' The signature matches the PrintPageEventHandler delegate, so the method can be attached to a
    ''' PrintDocument's PrintPage event. It never sets ev.HasMorePages, which starts out False in
    ''' each PrintPageEventArgs, so the job ends after this page unless another handler sets that
    ''' flag.
    ''' </summary>
    Public Sub NF_ChiefPage1Text(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        ' Every call uses the point overload of DrawString, so x and y are the top-left corner of
        ' the text in the page units of ev.Graphics, and the text never wraps or clips; longer
        ' wording is split by hand into separate calls. Brushes.Black is a shared system brush, so
        ' it is used directly and must not be disposed.
        With ev.Graphics
            ' The title is drawn in the heading font at y 9, and the form code goes at x 687, y
            ' 18, near the right edge, nine units lower so the smaller body font sits level with
            ' the bottom part of the larger title.
            .DrawString("EVALUATION & COUNSELING RECORD (E7-E9)", PrintLblHead, Brushes.Black, 38, 9)
            .DrawString("RCS BUPERS 1610-1", PrintLblBody, Brushes.Black, 687, 18)
            ' The first header row sits at y 36, with items 1 to 4 at x 26, 404, 495 and 635. x 26
            ' is the left margin reused by most left-column labels below, and x 635 recurs for
            ' items 21 and 27, keeping that column straight down the header.
            .DrawString("1. Name (Last, First MI Suffix)", PrintLblBody, Brushes.Black, 26, 36)
            .DrawString("2. Grade/Rate", PrintLblBody, Brushes.Black, 404, 36)
            .DrawString("3. Desig", PrintLblBody, Brushes.Black, 495, 36)
            .DrawString("4. SSN", PrintLblBody, Brushes.Black, 635, 36)

            ' Item 5 uses the smaller font so its four choices fit between x 26 and x 233, where
            ' item 6 begins. The last choice wraps onto a second line, "265", drawn 12 units lower
            ' at y 77 and shifted right to x 187. The body-font labels of items 6 to 9 sit at y
            ' 68, three units below the small labels at y 65.
            .DrawString("5.", PrintLblSpec, Brushes.Black, 26, 65)
            .DrawString("ACT", PrintLblSpec, Brushes.Black, 42, 65)
            .DrawString("FTS", PrintLblSpec, Brushes.Black, 82, 65)
            .DrawString("INACT", PrintLblSpec, Brushes.Black, 117, 65)
            .DrawString("AT/ADSW/", PrintLblSpec, Brushes.Black, 153, 65)
            .DrawString("265", PrintLblSpec, Brushes.Black, 187, 77)
            .DrawString("6. UIC", PrintLblBody, Brushes.Black, 233, 68)
            .DrawString("7. Ship/Station", PrintLblBody, Brushes.Black, 303, 68)
            ' Items 8 and 9 start at x 574 and x 685. x 574 is reused for the counseling signature
            ' label (item 32) and x 685 for item 9 matches the form code's x 687 above within two
            ' units.
            .DrawString("8. Promotion Status", PrintLblBody, Brushes.Black, 574, 68)
            .DrawString("9. Date Reported", PrintLblBody, Brushes.Black, 685, 68)

            ' The "Occasion for Report" caption at y 98 sits above the numbered row at y 115.
            ' Items 11 and 12 are two-line labels whose first word is drawn at y 103, 12 units
            ' above the numbered line. That word is shifted 16 units right (148 against 132, 259
            ' against 243) so it starts past the item number.
            .DrawString("Occasion for Report", PrintLblBody, Brushes.Black, 26, 98)
            .DrawString("10. Periodic", PrintLblBody, Brushes.Black, 26, 115)
            .DrawString("Detachment", PrintLblBody, Brushes.Black, 148, 103)
            .DrawString("11. of Individual", PrintLblBody, Brushes.Black, 132, 115)
            .DrawString("Detachment of", PrintLblBody, Brushes.Black, 259, 103)
            .DrawString("12. Reporting Senior", PrintLblBody, Brushes.Black, 243, 115)
            .DrawString("13. Special", PrintLblBody, Brushes.Black, 393, 115)

            ' The period caption shares y 98 with the occasion caption. Its two fields sit at y
            ' 115, and the "14. From:" x of 497 is reused by item 20 below, aligning those labels
            ' vertically.
            .DrawString("Period of Report", PrintLblBody, Brushes.Black, 497, 98)
            .DrawString("14. From:", PrintLblBody, Brushes.Black, 497, 115)
            .DrawString("15. To:", PrintLblBody, Brushes.Black, 645, 115)

            ' Item 16 wraps "Report" to y 146, 11 units lower and indented to x 42. The "Type of
            ' Report" caption at y 135 has items 17 to 19 placed 16 units below it at y 151. Items
            ' 20 and 21 stay on the caption line at y 135 because they need no caption.
            .DrawString("16. Not Observed", PrintLblBody, Brushes.Black, 26, 135)
            .DrawString("Report", PrintLblBody, Brushes.Black, 42, 146)
            .DrawString("Type of Report", PrintLblBody, Brushes.Black, 130, 135)
            .DrawString("17. Regular", PrintLblBody, Brushes.Black, 143, 151)
            .DrawString("18. Concurrent", PrintLblBody, Brushes.Black, 270, 151)
            .DrawString("19. Ops Cdr", PrintLblBody, Brushes.Black, 392, 151)
            .DrawString("20. Physical Readiness", PrintLblBody, Brushes.Black, 497, 135)
            .DrawString("21. Billet Subcategory (if any)", PrintLblBody, Brushes.Black, 635, 135)

            ' The reporting-senior row at y 167 holds items 22 to 27. Its SSN at x 635 lines up
            ' with item 4's SSN in the first row.
            .DrawString("22. Reporting Senior (Last, FI MI)", PrintLblBody, Brushes.Black, 26, 167)
            .DrawString("23. Grade", PrintLblBody, Brushes.Black, 234, 167)
            .DrawString("24. Desig", PrintLblBody, Brushes.Black, 304, 167)
            .DrawString("25. Title", PrintLblBody, Brushes.Black, 375, 167)
            .DrawString("26. UIC", PrintLblBody, Brushes.Black, 559, 167)
            .DrawString("27. SSN", PrintLblBody, Brushes.Black, 635, 167)

            ' Items 28 and 29 are only captions, at y 202 and y 268. The gaps below them (66 units
            ' to item 29 and 84 units to the counseling block at 352) are left empty on the page.
            .DrawString("28. Command employment and command achievements.", PrintLblBody, Brushes.Black, 26, 202)

            .DrawString("29. Primary/Collateral/Watchstanding duties. (Enter primary duty abbreviation in box.)", PrintLblBody, Brushes.Black, 26, 268)

            ' The mid-term counseling note uses the small font and wraps to a second line at y
            ' 362, 10 units lower. That spacing is tighter than the 11-unit step used in the trait
            ' grid, so the two spacings should not be assumed to match.
            .DrawString("For Mid-term Counseling Use. (When completing Eval,", PrintLblSpec, Brushes.Black, 26, 352)
            .DrawString("enter 30 and 31 from counseling worksheet and sign 32.)", PrintLblSpec, Brushes.Black, 26, 362)
            ' Counseling fields 30 to 32 share the note's first line at y 352, at x 274, 382 and
            ' 574.
            .DrawString("30. Date Counseled", PrintLblSpec, Brushes.Black, 274, 352)
            .DrawString("31. Counselor", PrintLblSpec, Brushes.Black, 382, 352)
            .DrawString("32. Signature of Individual Counseled", PrintLblSpec, Brushes.Black, 574, 352)

            ' The rating-scale legend is one sentence split over two calls 11 units apart (387 and
            ' 398), with the break in the middle of "3.0 standards". Because the point overload
            ' never wraps, any change to the wording means rebalancing both strings by hand so
            ' each still fits the page width.
            .DrawString("PERFORMANCE TRAITS: 1.0 - Below standards/not progressing or UNSAT in any one standard; 2.0 - Does not yet meet all 3.0 standards; 3.0 - Meets all 3.0", PrintLblBody, Brushes.Black, 26, 387)
            .DrawString("standards; 4.0 - Exceeds most 3.0 standards; 5.0 - Meets overall criteria and most of the specific standards for 5.0. Standards are not all inclusive.", PrintLblBody, Brushes.Black, 26, 398)

            .DrawString("PERFORMANCE", PrintLblTrait, Brushes.Black, 36, 422)
            .DrawString("TRAITS", PrintLblTrait, Brushes.Black, 55, 433)
            .DrawString("1.0*", PrintLblTrait, Brushes.Black, 203, 421)
            .DrawString("Below Standards", PrintLblTrait, Brushes.Black, 177, 434)
            .DrawString("2.0", PrintLblTrait, Brushes.Black, 320, 417)
            .DrawString("Pro-", PrintLblTrait, Brushes.Black, 317, 427)
            .DrawString("gressing", PrintLblTrait, Brushes.Black, 310, 437)
            .DrawString("3.0", PrintLblTrait, Brushes.Black, 435, 421)
            .DrawString("Meets Standards", PrintLblTrait, Brushes.Black, 409, 434)
            .DrawString("4.0", PrintLblTrait, Brushes.Black, 563, 417)
            .DrawString("Above", PrintLblTrait, Brushes.Black, 555, 427)
            .DrawString("Standards", PrintLblTrait, Brushes.Black, 548, 437)
            .DrawString("5.0", PrintLblTrait, Brushes.Black, 679, 421)
            .DrawString("Greatly Exceeds Standards", PrintLblTrait, Brushes.Black, 632, 434)

            .DrawString("33.", PrintLblTrait, Brushes.Black, 26, 453)
            .DrawString("DECKPLATE", PrintLblTrait, Brushes.Black, 26, 464)
            .DrawString("LEADERSHIP:", PrintLblTrait, Brushes.Black, 26, 475)
            .DrawString("- Organizing,", PrintLblTrait, Brushes.Black, 26, 486)
            .DrawString("motivating and", PrintLblTrait, Brushes.Black, 26, 497)
            .DrawString("developing others to", PrintLblTrait, Brushes.Black, 26, 508)
            .DrawString("accomplish goals.", PrintLblTrait, Brushes.Black, 26, 519)
            .DrawString("- Engaging and", PrintLblTrait, Brushes.Black, 26, 530)
            .DrawString("visible presence", PrintLblTrait, Brushes.Black, 26, 541)
            .DrawString("establishes positive", PrintLblTrait, Brushes.Black, 26, 552)
            .DrawString("tone for command.", PrintLblTrait, Brushes.Black, 26, 563)
            ' "NOB" sits at x 74 below the title column's last line, but the gap differs per
            ' block: 563 to 598 here, 717 to 735 for item 34, 865 to 902 for item 35 and 999 to
            ' 1018 for item 36. Its position therefore follows no formula and has to be set for
            ' each block.
            .DrawString("NOB", PrintLblTrait, Brushes.Black, 74, 598)
            ' The 1.0 column draws each bullet as a separate "-" at x 128 with its text at x 132.
            ' Wrapped lines drop the dash and continue at x 132, 11 units lower. For example, the
            ' first bullet takes y 453 and 464, and the next bullet starts at 486, leaving the 475
            ' slot empty so the rows stay level with the 5.0 column, whose first bullet takes
            ' three lines.
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 453)
            .DrawString("Neglects growth/development or welfare", PrintLblTrait, Brushes.Black, 132, 453)
            .DrawString("of Junior Officer and Enlisted Sailors.", PrintLblTrait, Brushes.Black, 132, 464)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 486)
            .DrawString("Presence not felt on the deckplates.", PrintLblTrait, Brushes.Black, 132, 486)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 508)
            .DrawString("Does not set or achieve goals relevant to", PrintLblTrait, Brushes.Black, 132, 508)
            .DrawString("command mission and vision.", PrintLblTrait, Brushes.Black, 132, 519)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 530)
            .DrawString("Does not tailor leadership style to", PrintLblTrait, Brushes.Black, 132, 530)
            .DrawString("situation or individual.", PrintLblTrait, Brushes.Black, 132, 541)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 552)
            .DrawString("Fails to organize, creates problems for", PrintLblTrait, Brushes.Black, 132, 552)
            .DrawString("subordinates.", PrintLblTrait, Brushes.Black, 132, 563)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 574)
            .DrawString("Lacks ability to manage under", PrintLblTrait, Brushes.Black, 132, 574)
            .DrawString("stress.", PrintLblTrait, Brushes.Black, 132, 585)

            ' The dashes at x 305 under 2.0 carry no text. They appear only at y 453, 486 and 508,
            ' the first three bullet rows of the 1.0 and 3.0 columns. Moving those rows does not
            ' move these dashes, so both must be edited together; the x 545 dashes under 4.0
            ' follow the same rows.
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 453)
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 486)
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 508)
            ' The 3.0 column uses a dash at x 355 and text at x 359, the same 4-unit indent as the
            ' 128/132 pair. Its six bullet rows start at exactly the 1.0 column's y values (453,
            ' 486, 508, 530, 552, 574), which keeps each standard level across the row.
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 453)
            .DrawString("Effectively stimulates growth/development in", PrintLblTrait, Brushes.Black, 359, 453)
            .DrawString("Junior Officers and Enlisted Sailors.", PrintLblTrait, Brushes.Black, 359, 464)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 486)
            .DrawString("Visible and engaged on the deckplate; sets", PrintLblTrait, Brushes.Black, 359, 486)
            .DrawString("positive tone.", PrintLblTrait, Brushes.Black, 359, 497)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 508)
            .DrawString("Sets/achieves useful, realistic goals that", PrintLblTrait, Brushes.Black, 359, 508)
            .DrawString("support command mission.", PrintLblTrait, Brushes.Black, 359, 519)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 530)
            .DrawString("Tailors leadership to situation to accomplish", PrintLblTrait, Brushes.Black, 359, 530)
            .DrawString("mission.", PrintLblTrait, Brushes.Black, 359, 541)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 552)
            .DrawString("Organizes successfully, implementing process", PrintLblTrait, Brushes.Black, 359, 552)
            .DrawString("improvements and efficiencies.", PrintLblTrait, Brushes.Black, 359, 563)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 574)
            .DrawString("Performs well in stressful situations.", PrintLblTrait, Brushes.Black, 359, 574)

            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 453)
            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 486)
            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 508)
            ' The 5.0 column indents its text 5 units (594 to 599) instead of 4. Its longer
            ' wording wraps more, so its last two bullets start at 563 and 585 instead of 552 and
            ' 574. Its final line at 596 also runs close to the "NOB" at 598 in the title column.
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 453)
            .DrawString("Inspiring motivator and trainer. Junior", PrintLblTrait, Brushes.Black, 599, 453)
            .DrawString("Officers and Enlisted Sailors reach highest", PrintLblTrait, Brushes.Black, 599, 464)
            .DrawString("level of growth and development.", PrintLblTrait, Brushes.Black, 599, 475)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 486)
            .DrawString("Always visible and engaged on the deckplate;", PrintLblTrait, Brushes.Black, 599, 486)
            .DrawString("energetically sets positive tone across CMD.", PrintLblTrait, Brushes.Black, 599, 497)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 508)
            .DrawString("Leadership achievements dramatically", PrintLblTrait, Brushes.Black, 599, 508)
            .DrawString("further command mission and vision.", PrintLblTrait, Brushes.Black, 599, 519)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 530)
            ' Strings such as this one contain a typographic right single quote rather than an
            ' ASCII apostrophe. How it prints depends on the trait font having that glyph, and
            ' edits that swap the character change the printed text.
            .DrawString("Seamlessly tailors leadership to each Sailor’s", PrintLblTrait, Brushes.Black, 599, 530)
            .DrawString("strengths, weaknesses and goals to maximize", PrintLblTrait, Brushes.Black, 599, 541)
            .DrawString("mission effectiveness.", PrintLblTrait, Brushes.Black, 599, 552)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 563)
            .DrawString("Superb organizer, great foresight, develops", PrintLblTrait, Brushes.Black, 599, 563)
            .DrawString("process improvements and efficiencies.", PrintLblTrait, Brushes.Black, 599, 574)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 585)
            .DrawString("Perseveres through the toughest", PrintLblTrait, Brushes.Black, 599, 585)
            .DrawString("challenges and inspires others.", PrintLblTrait, Brushes.Black, 599, 596)

            ' Trait 34 starts at y 618, 20 units below the previous "NOB" at 598, and reuses the
            ' same columns.
            .DrawString("34.", PrintLblTrait, Brushes.Black, 26, 618)
            .DrawString("INSTITUTIONAL", PrintLblTrait, Brushes.Black, 26, 629)
            .DrawString("AND TECHNICAL", PrintLblTrait, Brushes.Black, 26, 640)
            .DrawString("EXPERTISE:", PrintLblTrait, Brushes.Black, 26, 651)
            .DrawString("- Institutional, policy", PrintLblTrait, Brushes.Black, 26, 662)
            .DrawString("and technical,", PrintLblTrait, Brushes.Black, 26, 673)
            .DrawString("knowledge.", PrintLblTrait, Brushes.Black, 26, 684)
            .DrawString("- Practical application,", PrintLblTrait, Brushes.Black, 26, 695)
            .DrawString("procedural", PrintLblTrait, Brushes.Black, 26, 706)
            .DrawString("compliance.", PrintLblTrait, Brushes.Black, 26, 717)
            .DrawString("NOB", PrintLblTrait, Brushes.Black, 74, 735)
            ' The 1.0 bullets run at 618, 640, 662 and 684, then jump to 717. The gap matches the
            ' 5.0 column's fourth bullet, which takes three lines (684, 695, 706), so the fifth
            ' row of every column begins at 717.
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 618)
            .DrawString("Lacks basic Navy knowledge.", PrintLblTrait, Brushes.Black, 132, 618)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 640)
            .DrawString("Unaware and unwilling to learn details of", PrintLblTrait, Brushes.Black, 132, 640)
            .DrawString("Navy programs and policies.", PrintLblTrait, Brushes.Black, 132, 651)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 662)
            .DrawString("Lacks basic professional knowledge to", PrintLblTrait, Brushes.Black, 132, 662)
            .DrawString("perform effectively.", PrintLblTrait, Brushes.Black, 132, 673)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 684)
            .DrawString("Cannot apply basic skills.", PrintLblTrait, Brushes.Black, 132, 684)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 717)
            .DrawString("Tactical knowledge and skill in specialty", PrintLblTrait, Brushes.Black, 132, 717)
            .DrawString("are below standards compared to", PrintLblTrait, Brushes.Black, 132, 728)
            .DrawString("others of same rank and experience.", PrintLblTrait, Brushes.Black, 132, 739)

            ' The four unlabeled dashes at x 305 here match the first four bullet rows of this
            ' block (618 to 684); the fifth row at 717 gets none.
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 618)
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 640)
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 662)
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 684)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 618)
            .DrawString("Has thorough knowledge of Navy", PrintLblTrait, Brushes.Black, 359, 618)
            .DrawString("organization and structure.", PrintLblTrait, Brushes.Black, 359, 629)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 640)
            .DrawString("Has thorough knowledge of Navy programs", PrintLblTrait, Brushes.Black, 359, 640)
            .DrawString("and policies.", PrintLblTrait, Brushes.Black, 359, 651)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 662)
            .DrawString("Has detailed rating knowledge; resolves", PrintLblTrait, Brushes.Black, 359, 662)
            .DrawString("technical issues within rating.", PrintLblTrait, Brushes.Black, 359, 673)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 684)
            .DrawString("Competently performs both routine and new", PrintLblTrait, Brushes.Black, 359, 684)
            .DrawString("tasks.", PrintLblTrait, Brushes.Black, 359, 695)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 717)
            .DrawString("Tactical knowledge and skill in specialty", PrintLblTrait, Brushes.Black, 359, 717)
            .DrawString("equal to others of same rank and", PrintLblTrait, Brushes.Black, 359, 728)
            .DrawString("experience.", PrintLblTrait, Brushes.Black, 359, 739)

            ' The 4.0 dashes repeat the 2.0 rows at x 545, one per row from 618 to 684.
            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 618)
            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 640)
            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 662)
            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 684)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 618)
            .DrawString("Navy Expert, complete understanding of", PrintLblTrait, Brushes.Black, 599, 618)
            .DrawString("purpose, organization, and structure.", PrintLblTrait, Brushes.Black, 599, 629)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 640)
            .DrawString("Detailed, current knowledge and strong", PrintLblTrait, Brushes.Black, 599, 640)
            .DrawString("advocate for all Navy programs and policies.", PrintLblTrait, Brushes.Black, 599, 651)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 662)
            .DrawString("Recognized expert, sought after to solve", PrintLblTrait, Brushes.Black, 599, 662)
            .DrawString("difficult problems, executes innovative ideas.", PrintLblTrait, Brushes.Black, 599, 673)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 684)
            .DrawString("Exceptionally skilled; complete accuracy and", PrintLblTrait, Brushes.Black, 599, 684)
            .DrawString("precision in all technical actions, duties and", PrintLblTrait, Brushes.Black, 599, 695)
            .DrawString("procedures.", PrintLblTrait, Brushes.Black, 599, 706)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 717)
            .DrawString("Tactical knowledge and skill in", PrintLblTrait, Brushes.Black, 599, 717)
            .DrawString("command mission and function.", PrintLblTrait, Brushes.Black, 599, 728)

            ' Trait 35 starts at y 755. The 5.0 column's second bullet takes three lines (777,
            ' 788, 799), so every column jumps from 777 to 810 for its third bullet, leaving blank
            ' slots at 799 in the 1.0 and 3.0 columns.
            .DrawString("35.", PrintLblTrait, Brushes.Black, 26, 755)
            .DrawString("PROFESSIONALISM:", PrintLblTrait, Brushes.Black, 26, 766)
            .DrawString("- Standard enforcement;", PrintLblTrait, Brushes.Black, 26, 777)
            .DrawString("taking initiative,", PrintLblTrait, Brushes.Black, 26, 788)
            .DrawString("planning/prioritizing/", PrintLblTrait, Brushes.Black, 26, 799)
            .DrawString("solving challenges in", PrintLblTrait, Brushes.Black, 26, 810)
            .DrawString("Chief’s Mess.", PrintLblTrait, Brushes.Black, 26, 821)
            .DrawString("- Continuous learning;", PrintLblTrait, Brushes.Black, 26, 832)
            .DrawString("Standards of appearance,", PrintLblTrait, Brushes.Black, 26, 843)
            .DrawString("conduct, physical fitness,", PrintLblTrait, Brushes.Black, 26, 854)
            .DrawString("qualifications.", PrintLblTrait, Brushes.Black, 26, 865)
            .DrawString("NOB", PrintLblTrait, Brushes.Black, 74, 902)
            ' The 1.0 bullet rows here are 755, 777, 810, 832, 854 and 876, the same six y values
            ' the 3.0 and 5.0 columns use. The longest 1.0 line, at 887, stays above the "NOB" at
            ' 902.
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 755)
            .DrawString("Fails to uphold and enforce standards.", PrintLblTrait, Brushes.Black, 132, 755)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 777)
            .DrawString("Does not effectively utilize the Chief’s", PrintLblTrait, Brushes.Black, 132, 777)
            .DrawString("Mess to plan and solve challenges.", PrintLblTrait, Brushes.Black, 132, 788)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 810)
            .DrawString("Improvement of peers, subordinates, and", PrintLblTrait, Brushes.Black, 132, 810)
            .DrawString("self not a priority.", PrintLblTrait, Brushes.Black, 132, 821)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 832)
            .DrawString("Unable to meet one or more physical", PrintLblTrait, Brushes.Black, 132, 832)
            .DrawString("readiness standards.", PrintLblTrait, Brushes.Black, 132, 843)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 854)
            .DrawString("Consistently unsatisfactory appearance or", PrintLblTrait, Brushes.Black, 132, 854)
            .DrawString("unsatisfactory demeanor or conduct.", PrintLblTrait, Brushes.Black, 132, 865)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 876)
            .DrawString("Creates conflict, unwilling to work with", PrintLblTrait, Brushes.Black, 132, 876)
            .DrawString("others, puts self above team.", PrintLblTrait, Brushes.Black, 132, 887)

            ' The 2.0 dashes mark only the first four rows (755 to 832) out of six, following the
            ' pattern of the earlier blocks.
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 755)
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 777)
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 810)
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 832)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 755)
            .DrawString("Actively teaches, upholds and enforces", PrintLblTrait, Brushes.Black, 359, 755)
            .DrawString("standards with peers and subordinates.", PrintLblTrait, Brushes.Black, 359, 766)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 777)
            .DrawString("Participates in command planning and", PrintLblTrait, Brushes.Black, 359, 777)
            .DrawString("problem solving through the Chief’s Mess.", PrintLblTrait, Brushes.Black, 359, 788)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 810)
            .DrawString("Committed to professional education/training", PrintLblTrait, Brushes.Black, 359, 810)
            .DrawString("for self and subordinates.", PrintLblTrait, Brushes.Black, 359, 821)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 832)
            .DrawString("Complies with physical readiness program.", PrintLblTrait, Brushes.Black, 359, 832)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 854)
            .DrawString("Excellent personal appearance and", PrintLblTrait, Brushes.Black, 359, 854)
            .DrawString("representative of the Navy.", PrintLblTrait, Brushes.Black, 359, 865)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 876)
            .DrawString("Reinforces others’ efforts, meets personal", PrintLblTrait, Brushes.Black, 359, 876)
            .DrawString("commitments to team.", PrintLblTrait, Brushes.Black, 359, 887)

            ' The 4.0 dashes at x 545 repeat the same four rows as the 2.0 column.
            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 755)
            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 777)
            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 810)
            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 832)
            ' The 5.0 text in this block ends at y 898, four units above the "NOB" at 902 in the
            ' far-left column, which is the closest spacing between the two in any block.
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 755)
            .DrawString("Proactively teaches, upholds, and enforces", PrintLblTrait, Brushes.Black, 599, 755)
            .DrawString("standards throughout the command.", PrintLblTrait, Brushes.Black, 599, 766)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 777)
            .DrawString("Actively leads command activities, solves", PrintLblTrait, Brushes.Black, 599, 777)
            .DrawString("command challenges, and drives mission", PrintLblTrait, Brushes.Black, 599, 788)
            .DrawString("accomplishment through the Chief’s Mess.", PrintLblTrait, Brushes.Black, 599, 799)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 810)
            .DrawString("Fosters an environment of improvement,", PrintLblTrait, Brushes.Black, 599, 810)
            .DrawString("education and professional development.", PrintLblTrait, Brushes.Black, 599, 821)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 832)
            .DrawString("A leader in physical readiness.", PrintLblTrait, Brushes.Black, 599, 832)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 854)
            .DrawString("Exemplary personal appearance and", PrintLblTrait, Brushes.Black, 599, 854)
            .DrawString("representative of the Navy.", PrintLblTrait, Brushes.Black, 599, 865)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 876)
            .DrawString("Team builder, inspires cooperation and focus", PrintLblTrait, Brushes.Black, 599, 876)
            .DrawString("on mission accomplishment; leverages", PrintLblTrait, Brushes.Black, 599, 887)
            .DrawString("talents of all Sailors.", PrintLblTrait, Brushes.Black, 599, 898)

            ' Trait 36 starts at y 922 and has three bullet rows (922, 955, 988) in every column.
            ' Its 3.0 and 5.0 text ends at y 1010, the lowest trait line on the page.
            .DrawString("36.", PrintLblTrait, Brushes.Black, 26, 922)
            .DrawString("LOYALTY:", PrintLblTrait, Brushes.Black, 26, 933)
            .DrawString("- Loyalty to mission,", PrintLblTrait, Brushes.Black, 26, 944)
            .DrawString("seniors, peers and", PrintLblTrait, Brushes.Black, 26, 955)
            .DrawString("subordinates.", PrintLblTrait, Brushes.Black, 26, 966)
            .DrawString("- Dedication to Sailor", PrintLblTrait, Brushes.Black, 26, 977)
            .DrawString("success, Sailor", PrintLblTrait, Brushes.Black, 26, 988)
            .DrawString("advocacy.", PrintLblTrait, Brushes.Black, 26, 999)
            .DrawString("NOB", PrintLblTrait, Brushes.Black, 74, 1018)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 922)
            .DrawString("Does not consistently demonstrate loyalty", PrintLblTrait, Brushes.Black, 132, 922)
            .DrawString("to mission, seniors, peers or subordinates.", PrintLblTrait, Brushes.Black, 132, 933)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 955)
            .DrawString("Not concerned about Sailor success.", PrintLblTrait, Brushes.Black, 132, 955)
            .DrawString("-", PrintLblTrait, Brushes.Black, 128, 988)
            .DrawString("Allows command challenges to impact", PrintLblTrait, Brushes.Black, 132, 988)
            .DrawString("Sailor readiness.", PrintLblTrait, Brushes.Black, 132, 999)

            ' Three unlabeled dashes here follow the block's three bullet rows, unlike the four
            ' used in the two blocks above.
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 922)
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 955)
            .DrawString("-", PrintLblTrait, Brushes.Black, 305, 988)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 922)
            .DrawString("Loyal to mission, seniors, peers and", PrintLblTrait, Brushes.Black, 359, 922)
            .DrawString("subordinates; moral courage to raise issues", PrintLblTrait, Brushes.Black, 359, 933)
            .DrawString("and support the outcome.", PrintLblTrait, Brushes.Black, 359, 944)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 955)
            .DrawString("Effective mentor, actions adequately", PrintLblTrait, Brushes.Black, 359, 955)
            .DrawString("encourage/support subordinates’", PrintLblTrait, Brushes.Black, 359, 966)
            .DrawString("personal/professional growth.", PrintLblTrait, Brushes.Black, 359, 977)
            .DrawString("-", PrintLblTrait, Brushes.Black, 355, 988)
            .DrawString("Routinely solves command challenges before", PrintLblTrait, Brushes.Black, 359, 988)
            .DrawString("they significantly impact Sailor", PrintLblTrait, Brushes.Black, 359, 999)
            .DrawString("readiness.", PrintLblTrait, Brushes.Black, 359, 1010)

            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 922)
            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 955)
            .DrawString("-", PrintLblTrait, Brushes.Black, 545, 988)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 922)
            .DrawString("Loyal to mission, seniors, peers and", PrintLblTrait, Brushes.Black, 599, 922)
            .DrawString("subordinates; moral courage to raise issues", PrintLblTrait, Brushes.Black, 599, 933)
            .DrawString("and strength to fully support the outcome.", PrintLblTrait, Brushes.Black, 599, 944)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 955)
            .DrawString("Exemplary mentor, creates environment with", PrintLblTrait, Brushes.Black, 599, 955)
            .DrawString("outstanding professional growth", PrintLblTrait, Brushes.Black, 599, 966)
            .DrawString("opportunities for each Sailor.", PrintLblTrait, Brushes.Black, 599, 977)
            .DrawString("-", PrintLblTrait, Brushes.Black, 594, 988)
            .DrawString("Proactively identifies and solves command", PrintLblTrait, Brushes.Black, 599, 988)
            .DrawString("challenges before they impact Sailor", PrintLblTrait, Brushes.Black, 599, 999)
            .DrawString("readiness.", PrintLblTrait, Brushes.Black, 599, 1010)

            ' The footer uses the remark font at x 23, three units left of the usual 26 margin,
            ' and y 1038, 28 units below the last trait line at 1010. Any wording added under
            ' trait 36 has to stay above this line.
            .DrawString("NAVPERS 1616/27 (08-10) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE", PrintLblRemark, Brushes.Black, 23, 1038)
        End With
    End Sub
End Module
