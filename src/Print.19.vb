Partial Module Print

    ''' <summary>
    ''' The signature matches PrintPageEventHandler, so this can be attached to
    ''' PrintDocument.PrintPage. It draws only fixed captions and leaves ev.HasMorePages at its
    ''' default False. With the default printer page unit of hundredths of an inch, the footer at y
    ''' 1038 is about 10.4 inches down, so the layout needs a page at least that tall.
    ''' </summary>
    Public Sub NF_ChiefPage2Text(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        '=====HEADING=====
        ev.Graphics.DrawString("EVALUATION & COUNSELING RECORD (E7-E9) (cont 'd)", PrintLblHead, Brushes.Black, 26, 9, New StringFormat)
        ' The form identifier sits at the right, at x 687 and y 18, between the heading at y 9 and
        ' the numbered captions at 36. It uses the body font rather than the heading font, so it
        ' prints smaller than the title beside it.
        ev.Graphics.DrawString("RCS BUPERS 1610-1", PrintLblBody, Brushes.Black, 687, 18, New StringFormat)
        ' Items 1 to 4 share y 36 and differ only in x (26, 404, 495, 635). Each caption must stay
        ' narrower than the gap to the next x; the name caption has the widest gap, 378 units.
        ev.Graphics.DrawString("1. Name (Last, First MI Suffix)", PrintLblBody, Brushes.Black, 26, 36, New StringFormat)
        ev.Graphics.DrawString("2. Grade/Rate", PrintLblBody, Brushes.Black, 404, 36, New StringFormat)
        ev.Graphics.DrawString("3. Desig", PrintLblBody, Brushes.Black, 495, 36, New StringFormat)
        ' Item 4 at x 635 is the last caption in this row, so only the page edge bounds its width.
        ev.Graphics.DrawString("4. SSN", PrintLblBody, Brushes.Black, 635, 36, New StringFormat)
        '=====DESCRIPTOR CATEGORIES=====
        ev.Graphics.DrawString("PERFORMANCE", PrintLblTrait, Brushes.Black, 36, 70, New StringFormat)
        ' TRAITS is 11 units below PERFORMANCE and 19 units further right. Neither position is
        ' measured from the text, so changing PrintLblTrait's size can misalign the two words.
        ev.Graphics.DrawString("TRAITS", PrintLblTrait, Brushes.Black, 55, 81, New StringFormat)
        ' The asterisk on 1.0 points to the item 41 note, which requires every 1.0 mark to be
        ' substantiated in comments.
        ev.Graphics.DrawString("1.0*", PrintLblTrait, Brushes.Black, 203, 69, New StringFormat)
        ' Each rating caption sits 13 units below its number, for example 69 to 82. Its x (177) is
        ' set left of the number's x (203) so the wider text spans under the number.
        ev.Graphics.DrawString("Below Standards", PrintLblTrait, Brushes.Black, 177, 82, New StringFormat)
        ' The three-line captions for 2.0 and 4.0 start at y 65, while the two-line ones start at
        ' 69. That puts 65, 75, 85 and 69, 82 in the same header band above the first trait at
        ' 103.
        ev.Graphics.DrawString("2.0", PrintLblTrait, Brushes.Black, 320, 65, New StringFormat)
        ' Pro- and gressing are one word split by hand over two 10-unit lines. That is why the 2.0
        ' caption takes three lines while 1.0 takes two.
        ev.Graphics.DrawString("Pro-", PrintLblTrait, Brushes.Black, 317, 75, New StringFormat)
        ev.Graphics.DrawString("gressing", PrintLblTrait, Brushes.Black, 310, 85, New StringFormat)
        ' The rating numbers sit at x 203, 320, 435, 563 and 679, with gaps of 117, 115, 128 and
        ' 116. The standards columns below use their own x values (132, 305, 359, 548, 599), not
        ' these.
        ev.Graphics.DrawString("3.0", PrintLblTrait, Brushes.Black, 435, 69, New StringFormat)
        ev.Graphics.DrawString("Meets Standards", PrintLblTrait, Brushes.Black, 409, 82, New StringFormat)
        ev.Graphics.DrawString("4.0", PrintLblTrait, Brushes.Black, 563, 65, New StringFormat)
        ev.Graphics.DrawString("Above", PrintLblTrait, Brushes.Black, 555, 75, New StringFormat)
        ev.Graphics.DrawString("Standards", PrintLblTrait, Brushes.Black, 548, 85, New StringFormat)
        ev.Graphics.DrawString("5.0", PrintLblTrait, Brushes.Black, 679, 69, New StringFormat)
        ' This caption is a single line starting at x 632. With the default StringFormat it runs
        ' rightward from that point, so it is the heading text most likely to pass the right edge
        ' if the font grows.
        ev.Graphics.DrawString("Greatly Exceeds Standards", PrintLblTrait, Brushes.Black, 632, 82, New StringFormat)
        '=====BLOCK 12=====
        ev.Graphics.DrawString("37.", PrintLblTrait, Brushes.Black, 26, 103, New StringFormat)
        ' The trait label column at x 26 steps 10 units from 103 to 173, eight lines. It has to
        ' stay narrower than the 102 units before the 1.0 dash at x 128.
        ev.Graphics.DrawString("CHARACTER:", PrintLblTrait, Brushes.Black, 26, 113, New StringFormat)
        ' Here the leading hyphen is part of the string, unlike the standards columns where each
        ' dash is a separate call. Wrapped lines such as Navy Core Values. get no extra indent.
        ev.Graphics.DrawString("- Integrity, adherence to", PrintLblTrait, Brushes.Black, 26, 123, New StringFormat)
        ev.Graphics.DrawString("Navy Core Values.", PrintLblTrait, Brushes.Black, 26, 133, New StringFormat)
        ev.Graphics.DrawString("- Recognition of Diversity.", PrintLblTrait, Brushes.Black, 26, 143, New StringFormat)
        ev.Graphics.DrawString("- Contributes to growth,", PrintLblTrait, Brushes.Black, 26, 153, New StringFormat)
        ev.Graphics.DrawString("human worth and", PrintLblTrait, Brushes.Black, 26, 163, New StringFormat)
        ' The label ends at 173, level with the last 1.0 standard line at 163 plus one step.
        ev.Graphics.DrawString("community.", PrintLblTrait, Brushes.Black, 26, 173, New StringFormat)
        ' NOB is drawn at y 198, below the last descriptor line of this trait (183 in the 5.0
        ' column). The next trait starts at 216, so descriptors that grow past about 205 will
        ' overlap it.
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 198, New StringFormat)
        ' The dash sits at x 128 and its text at 132, a 4-unit hanging indent. The 3.0 and 5.0
        ' columns repeat it at 355/359 and 594/599.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 103, New StringFormat)
        ' A point-only DrawString does not wrap, so each standards line is its own call stepped 10
        ' units down. Rewording a line means re-splitting it by hand and shifting every later y in
        ' the same trait.
        ev.Graphics.DrawString("Demonstrates exclusionary behavior, fails", PrintLblTrait, Brushes.Black, 132, 103, New StringFormat)
        ' Continuation lines keep the text x of 132 and have no dash, which is what makes the dash
        ' at 128 hang.
        ev.Graphics.DrawString("to value differences from cultural", PrintLblTrait, Brushes.Black, 132, 113, New StringFormat)
        ev.Graphics.DrawString("diversity.", PrintLblTrait, Brushes.Black, 132, 123, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 133, New StringFormat)
        ' Each later standard starts one 10-unit step below the previous standard's last line,
        ' with no blank line between. The first standard fills 103, 113 and 123, so this one
        ' starts at 133.
        ev.Graphics.DrawString("Lacks personal integrity and does not take", PrintLblTrait, Brushes.Black, 132, 133, New StringFormat)
        ev.Graphics.DrawString("responsibility for actions or decisions.", PrintLblTrait, Brushes.Black, 132, 143, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 153, New StringFormat)
        ' The 1.0 column ends at 163, two lines after this dash at 153.
        ev.Graphics.DrawString("Fails to live up to Navy Core Values:", PrintLblTrait, Brushes.Black, 132, 153, New StringFormat)
        ev.Graphics.DrawString("Honor, Courage and Commitment.", PrintLblTrait, Brushes.Black, 132, 163, New StringFormat)
        ' The 2.0 (x 305) and 4.0 (x 548) columns hold dashes only. Each dash shares the y of the
        ' first line of a 1.0 and 3.0 standard, here 103, 133 and 153, so moving a standard means
        ' moving these dashes too.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 103, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 133, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 153, New StringFormat)
        ' In this column the 3.0 dashes use the same y values as the 1.0 dashes, 103, 133 and 153,
        ' so matching standards print side by side.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 103, New StringFormat)
        ev.Graphics.DrawString("Diversity: values differences as strengths,", PrintLblTrait, Brushes.Black, 359, 103, New StringFormat)
        ' This is the longest line in the 3.0 column. Text starting at x 359 must end before the
        ' 4.0 dashes at 548, about 189 units later.
        ev.Graphics.DrawString("fosters atmosphere of acceptance/inclusion per", PrintLblTrait, Brushes.Black, 359, 113, New StringFormat)
        ev.Graphics.DrawString("EO/EEO policy.", PrintLblTrait, Brushes.Black, 359, 123, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 133, New StringFormat)
        ' This standard is one line, so y 143 stays empty in this column. The next dash still
        ' waits until 153 to stay level with the 1.0 column.
        ev.Graphics.DrawString("Trustworthy, ethical and honest.", PrintLblTrait, Brushes.Black, 359, 133, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 153, New StringFormat)
        ev.Graphics.DrawString("Always lives up to Navy Core Values: Honor,", PrintLblTrait, Brushes.Black, 359, 153, New StringFormat)
        ev.Graphics.DrawString("Courage and Commitment.", PrintLblTrait, Brushes.Black, 359, 163, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 548, 103, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 548, 133, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 548, 153, New StringFormat)
        ' The 5.0 text at x 599 is the rightmost column, and only the page edge bounds its width.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 103, New StringFormat)
        ev.Graphics.DrawString("Seamlessly integrates diversity into all", PrintLblTrait, Brushes.Black, 599, 103, New StringFormat)
        ev.Graphics.DrawString("aspects of the command.", PrintLblTrait, Brushes.Black, 599, 113, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 133, New StringFormat)
        ev.Graphics.DrawString("Model of achievement. Develops unit", PrintLblTrait, Brushes.Black, 599, 133, New StringFormat)
        ' This standard takes two lines, 133 and 143, so the next one can start at 153 in line
        ' with the other columns.
        ev.Graphics.DrawString("cohesion by valuing differences as strengths.", PrintLblTrait, Brushes.Black, 599, 143, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 153, New StringFormat)
        ev.Graphics.DrawString("Leads with an uncompromising code of", PrintLblTrait, Brushes.Black, 599, 153, New StringFormat)
        ev.Graphics.DrawString("integrity.", PrintLblTrait, Brushes.Black, 599, 163, New StringFormat)
        ' This fourth 5.0 standard at y 173 has no partner dash in the 2.0 or 4.0 columns, which
        ' stop at y 153.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 173, New StringFormat)
        ev.Graphics.DrawString("Exemplifies Navy Core Values: Honor,", PrintLblTrait, Brushes.Black, 599, 173, New StringFormat)
        ' At y 183 this is the lowest line of trait 37, 15 units above its NOB at 198.
        ev.Graphics.DrawString("Courage and Commitment.", PrintLblTrait, Brushes.Black, 599, 183, New StringFormat)
        '=====BLOCK 13=====
        ev.Graphics.DrawString("38.", PrintLblTrait, Brushes.Black, 26, 216, New StringFormat)
        ' Trait 38 has a two-line title, ACTIVE and COMMUNICATION:. Its descriptor therefore
        ' starts at 246, three steps below the number at 216, where trait 37 needed only two.
        ev.Graphics.DrawString("ACTIVE", PrintLblTrait, Brushes.Black, 26, 226, New StringFormat)
        ev.Graphics.DrawString("COMMUNICATION:", PrintLblTrait, Brushes.Black, 26, 236, New StringFormat)
        ev.Graphics.DrawString("- Communication,", PrintLblTrait, Brushes.Black, 26, 246, New StringFormat)
        ev.Graphics.DrawString("questioning attitude,", PrintLblTrait, Brushes.Black, 26, 256, New StringFormat)
        ev.Graphics.DrawString("energized information", PrintLblTrait, Brushes.Black, 26, 266, New StringFormat)
        ev.Graphics.DrawString("flow.", PrintLblTrait, Brushes.Black, 26, 276, New StringFormat)
        ' Each NOB offset is set by hand. Here it is 13 units below the lowest line (276 to 289);
        ' trait 37 uses 15 (183 to 198) and trait 39 uses 22 (369 to 391).
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 289, New StringFormat)
        ' The 1.0 rows here start at 216, 236 and 266, and the dashes in the 2.0 and 4.0 columns
        ' use the same three values.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 216, New StringFormat)
        ' Trait 38 starts at 216, 18 units below trait 37's NOB at 198.
        ev.Graphics.DrawString("Stifles information exchange, idea", PrintLblTrait, Brushes.Black, 132, 216, New StringFormat)
        ev.Graphics.DrawString("sharing and diversity of opinion.", PrintLblTrait, Brushes.Black, 132, 226, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 236, New StringFormat)
        ' The apostrophe in Chief’s is the curly ’ character, not the ASCII one. Every Chief’s
        ' caption in this trait uses it.
        ev.Graphics.DrawString("Does not take advantage of the Chief’s", PrintLblTrait, Brushes.Black, 132, 236, New StringFormat)
        ' This standard takes three lines, 236 to 256, so the next 1.0 standard starts at 266.
        ev.Graphics.DrawString("Mess to discuss, plan, or act on command", PrintLblTrait, Brushes.Black, 132, 246, New StringFormat)
        ev.Graphics.DrawString("issues.", PrintLblTrait, Brushes.Black, 132, 256, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 266, New StringFormat)
        ev.Graphics.DrawString("Poor communicator; actions negatively", PrintLblTrait, Brushes.Black, 132, 266, New StringFormat)
        ev.Graphics.DrawString("impact mission goals and readiness.", PrintLblTrait, Brushes.Black, 132, 276, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 216, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 236, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 266, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 216, New StringFormat)
        ' This is one of the longest lines starting at x 359. It must end before the 4.0 dash at
        ' 548.
        ev.Graphics.DrawString("Facilitates information exchange, idea sharing", PrintLblTrait, Brushes.Black, 359, 216, New StringFormat)
        ev.Graphics.DrawString("and diversity of opinion.", PrintLblTrait, Brushes.Black, 359, 226, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 236, New StringFormat)
        ' The 3.0 standard takes two lines, 236 and 246, so y 256 stays empty in this column. The
        ' next dash stays at 266 to line up with 1.0.
        ev.Graphics.DrawString("Uses Chief’s Mess as an open forum to", PrintLblTrait, Brushes.Black, 359, 236, New StringFormat)
        ev.Graphics.DrawString("discuss, plan, and act on command issues.", PrintLblTrait, Brushes.Black, 359, 246, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 266, New StringFormat)
        ev.Graphics.DrawString("Effectively communicates and listens to", PrintLblTrait, Brushes.Black, 359, 266, New StringFormat)
        ev.Graphics.DrawString("subordinates, peers, and seniors.", PrintLblTrait, Brushes.Black, 359, 276, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 548, 216, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 548, 236, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 548, 266, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 216, New StringFormat)
        ' The 5.0 column takes the same three start rows as 1.0: 216, 236 and 266.
        ev.Graphics.DrawString("Actively facilitates information exchange,", PrintLblTrait, Brushes.Black, 599, 216, New StringFormat)
        ev.Graphics.DrawString("idea sharing and diversity of opinion.", PrintLblTrait, Brushes.Black, 599, 226, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 236, New StringFormat)
        ev.Graphics.DrawString("Actively uses Chief’s Mess as an open", PrintLblTrait, Brushes.Black, 599, 236, New StringFormat)
        ' This 5.0 standard takes three lines, 236 to 256, like its 1.0 partner. Both columns are
        ' full at 256.
        ev.Graphics.DrawString("forum to discuss, plan, and act on command", PrintLblTrait, Brushes.Black, 599, 246, New StringFormat)
        ev.Graphics.DrawString("issues.", PrintLblTrait, Brushes.Black, 599, 256, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 266, New StringFormat)
        ev.Graphics.DrawString("Energizes communication flow up and down", PrintLblTrait, Brushes.Black, 599, 266, New StringFormat)
        ' At y 276 this is the lowest line of trait 38, matching the last line of the 1.0 and 3.0
        ' columns.
        ev.Graphics.DrawString("the chain of command.", PrintLblTrait, Brushes.Black, 599, 276, New StringFormat)
        '=====BLOCK 14=====
        ev.Graphics.DrawString("39.", PrintLblTrait, Brushes.Black, 26, 309, New StringFormat)
        ' Trait 39 starts at 309, 20 units below trait 38's NOB at 289, while the gap from trait
        ' 37's NOB to trait 38 was 18.
        ev.Graphics.DrawString("SENSE OF", PrintLblTrait, Brushes.Black, 26, 319, New StringFormat)
        ev.Graphics.DrawString("HERITAGE:", PrintLblTrait, Brushes.Black, 26, 329, New StringFormat)
        ev.Graphics.DrawString("- Know and teach", PrintLblTrait, Brushes.Black, 26, 339, New StringFormat)
        ev.Graphics.DrawString("customs and traditions,", PrintLblTrait, Brushes.Black, 26, 349, New StringFormat)
        ' The label ends at 359, the same row as the last 1.0 standard.
        ev.Graphics.DrawString("understand naval history.", PrintLblTrait, Brushes.Black, 26, 359, New StringFormat)
        ' This NOB sits lower than the others because the 3.0 and 5.0 columns run one line past
        ' the label, down to 369.
        ev.Graphics.DrawString("NOB", PrintLblTrait, Brushes.Black, 69, 391, New StringFormat)
        ' The 1.0 rows here start at 309, 329 and 359, and the dashes in the 2.0 and 4.0 columns
        ' use the same three values.
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 309, New StringFormat)
        ' Trait 39's standards start at 309, 329 and 359 in every column, with each start row
        ' shared by all five columns.
        ev.Graphics.DrawString("Lacks knowledge and understanding of", PrintLblTrait, Brushes.Black, 132, 309, New StringFormat)
        ev.Graphics.DrawString("naval customs and traditions.", PrintLblTrait, Brushes.Black, 132, 319, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 329, New StringFormat)
        ' This standard takes three lines, 329 to 349, so the next one starts at 359.
        ev.Graphics.DrawString("Ignores naval traditions, customs, and", PrintLblTrait, Brushes.Black, 132, 329, New StringFormat)
        ev.Graphics.DrawString("practices when considering decisions, in", PrintLblTrait, Brushes.Black, 132, 339, New StringFormat)
        ev.Graphics.DrawString("training, or in daily leadership.", PrintLblTrait, Brushes.Black, 132, 349, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 128, 359, New StringFormat)
        ' This last 1.0 standard is a single line at 359, one line shorter than its 3.0 and 5.0
        ' partners.
        ev.Graphics.DrawString("No grasp of naval history.", PrintLblTrait, Brushes.Black, 132, 359, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 309, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 329, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 305, 359, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 309, New StringFormat)
        ' Good understanding starts the 3.0 column for this trait at 309, level with the 1.0 dash.
        ev.Graphics.DrawString("Good understanding of naval customs and", PrintLblTrait, Brushes.Black, 359, 309, New StringFormat)
        ev.Graphics.DrawString("traditions.", PrintLblTrait, Brushes.Black, 359, 319, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 329, New StringFormat)
        ev.Graphics.DrawString("Integrates naval traditions, customs, and", PrintLblTrait, Brushes.Black, 359, 329, New StringFormat)
        ev.Graphics.DrawString("practices into decision making processes,", PrintLblTrait, Brushes.Black, 359, 339, New StringFormat)
        ev.Graphics.DrawString("training and daily leadership.", PrintLblTrait, Brushes.Black, 359, 349, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 355, 359, New StringFormat)
        ' This standard and its 5.0 partner run to 369, one line past the 1.0 column. That makes
        ' 369 the lowest row of trait 39.
        ev.Graphics.DrawString("Occasionally uses naval history to", PrintLblTrait, Brushes.Black, 359, 359, New StringFormat)
        ev.Graphics.DrawString("demonstrate who we are as a service.", PrintLblTrait, Brushes.Black, 359, 369, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 548, 309, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 548, 329, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 548, 359, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 309, New StringFormat)
        ' The 5.0 text keeps x 599 in every trait, 5 units right of its dash at 594.
        ev.Graphics.DrawString("Thorough understanding of naval customs", PrintLblTrait, Brushes.Black, 599, 309, New StringFormat)
        ev.Graphics.DrawString("and traditions.", PrintLblTrait, Brushes.Black, 599, 319, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 329, New StringFormat)
        ev.Graphics.DrawString("Proactively integrates naval traditions,", PrintLblTrait, Brushes.Black, 599, 329, New StringFormat)
        ' Lines up to about 44 characters are used at x 599. A longer line here has only the page
        ' edge as a limit.
        ev.Graphics.DrawString("customs, and practices into decision making", PrintLblTrait, Brushes.Black, 599, 339, New StringFormat)
        ev.Graphics.DrawString("processes, training and daily leadership.", PrintLblTrait, Brushes.Black, 599, 349, New StringFormat)
        ev.Graphics.DrawString("-", PrintLblTrait, Brushes.Black, 594, 359, New StringFormat)
        ev.Graphics.DrawString("Consistently uses naval history to", PrintLblTrait, Brushes.Black, 599, 359, New StringFormat)
        ' Trait 39 ends at 369, and item 40 follows at 418, leaving a 49-unit gap.
        ev.Graphics.DrawString("demonstrate who we are as a service.", PrintLblTrait, Brushes.Black, 599, 369, New StringFormat)
        '=====BLOCK 15=====
        ev.Graphics.DrawString("40. I recommend screening this individual for next career milestone(s) as follows: (Maximum of two)", PrintLblBody, Brushes.Black, 26, 418, New StringFormat)
        ' Item 40's two lines use PrintLblBody but keep the same 10-unit step, 418 to 428, as the
        ' trait font. Line spacing here does not follow font height.
        ev.Graphics.DrawString("Recommendations may be for competitive schools or duty assignments such as: LCPO, DEPT CPO, SEA, CMC", PrintLblBody, Brushes.Black, 26, 428, New StringFormat)
        '=====BLOCK 16=====
        ev.Graphics.DrawString("41. COMMENTS ON  PERFORMANCE: * All 1.0 marks, three 2.0 marks, and 2.0 marks in Block 37 must be specifically substantiated in comments. Comments must be verifiable.", PrintLblTrait, Brushes.Black, 26, 453, New StringFormat)
        ' Item 41's caption is a single unwrapped call, so it extends right as far as its text
        ' goes. Nothing is drawn between this line at 463 and the next caption at 789.
        ev.Graphics.DrawString("Font must be 10 or 12 Pitch (10 or 12 point) only. Use upper and lower case.", PrintLblTrait, Brushes.Black, 26, 463, New StringFormat)
        '=====BLOCK 17=====
        ev.Graphics.DrawString("Promotion", PrintLblBody, Brushes.Black, 42, 789, New StringFormat)
        ' The two-line captions in this row use 789 and 803, a 14-unit step. One-line captions
        ' such as NOB sit at 796, the midpoint: (789 + 803) / 2 = 796.
        ev.Graphics.DrawString("Recommendation", PrintLblBody, Brushes.Black, 29, 803, New StringFormat)
        ev.Graphics.DrawString("NOB", PrintLblBody, Brushes.Black, 134, 796, New StringFormat)
        ' Significant is at x 192 and Problems at 195. The 3-unit shift is set by hand, not
        ' measured from the text widths.
        ev.Graphics.DrawString("Significant", PrintLblBody, Brushes.Black, 192, 789, New StringFormat)
        ev.Graphics.DrawString("Problems", PrintLblBody, Brushes.Black, 195, 803, New StringFormat)
        ' Progressing and Promotable are single words, so they take the 796 midpoint row like NOB.
        ev.Graphics.DrawString("Progressing", PrintLblBody, Brushes.Black, 261, 796, New StringFormat)
        ev.Graphics.DrawString("Promotable", PrintLblBody, Brushes.Black, 332, 796, New StringFormat)
        ' Must is at x 414 and Promote at 409. Early Promote below uses 482 and 479, another
        ' hand-set pair.
        ev.Graphics.DrawString("Must", PrintLblBody, Brushes.Black, 414, 789, New StringFormat)
        ev.Graphics.DrawString("Promote", PrintLblBody, Brushes.Black, 409, 803, New StringFormat)
        ev.Graphics.DrawString("Early", PrintLblBody, Brushes.Black, 482, 789, New StringFormat)
        ' The last promotion caption ends near x 479. Item 44 at 538 shares the row to its right.
        ev.Graphics.DrawString("Promote", PrintLblBody, Brushes.Black, 479, 803, New StringFormat)
        '=====BLOCK 18=====
        ev.Graphics.DrawString("42.", PrintLblBody, Brushes.Black, 26, 823, New StringFormat)
        ' Items 42 and 43 use the same two-line pattern, a number then a word, one 10-unit step
        ' apart: 823/833 and 855/865.
        ev.Graphics.DrawString("INDIVIDUAL", PrintLblBody, Brushes.Black, 26, 833, New StringFormat)
        '=====BLOCK 19=====
        ev.Graphics.DrawString("43.", PrintLblBody, Brushes.Black, 26, 855, New StringFormat)
        ' SUMMARY at 865 is the last left-column caption before item 45 at 891.
        ev.Graphics.DrawString("SUMMARY", PrintLblBody, Brushes.Black, 26, 865, New StringFormat)
        '=====BLOCK 20=====
        ev.Graphics.DrawString("44. Reporting Senior Address", PrintLblBody, Brushes.Black, 538, 789, New StringFormat)
        '=====BLOCK 21=====
        ev.Graphics.DrawString("45. Signature of Reporting Senior", PrintLblBody, Brushes.Black, 26, 891, New StringFormat)
        ' This Date caption is 35 units below item 45 at 891 and to the right at x 285, inside
        ' item 45's area, left of item 46 at 398.
        ev.Graphics.DrawString("Date:", PrintLblBody, Brushes.Black, 285, 926, New StringFormat)
        '=====BLOCK 22=====
        ev.Graphics.DrawString("46. Signature of individual evaluated. ""I have seen this report, been apprised of my", PrintLblBody, Brushes.Black, 398, 891, New StringFormat)
        ' Each doubled quote inside the VB string literal prints as a single quote mark. The
        ' statement opens its quote on the line above and closes it here.
        ev.Graphics.DrawString("performance, and understand my right to submit a statement.""", PrintLblBody, Brushes.Black, 398, 901, New StringFormat)
        ' The two statement choices share y 916 and are separated only by x (398 and 582), so
        ' lengthening the first can run it into the second.
        ev.Graphics.DrawString("I intend to submit a statement.", PrintLblBody, Brushes.Black, 398, 916, New StringFormat)
        ' This choice starts at x 582, 184 units right of the first one at 398.
        ev.Graphics.DrawString("I do not intend to submit a statement.", PrintLblBody, Brushes.Black, 582, 916, New StringFormat)
        '=====BLOCK 23=====
        ev.Graphics.DrawString("Member Trait Average:", PrintLblBody, Brushes.Black, 26, 953, New StringFormat)
        ' Both averages are only captions at y 953, 174 units apart in x. This method draws no
        ' values after them.
        ev.Graphics.DrawString("Summary Group Average:", PrintLblBody, Brushes.Black, 200, 953, New StringFormat)
        '=====BLOCK 24=====
        ev.Graphics.DrawString("47. Typed name, grade, command, UIC, and signature of Regular Reporting Senior on Concurrent Report", PrintLblBody, Brushes.Black, 26, 971, New StringFormat)
        ' The two Date captions at x 647 are not in top-to-bottom order. 948 sits above item 47
        ' (971) and 1016 sits below it.
        ev.Graphics.DrawString("Date:", PrintLblBody, Brushes.Black, 647, 948, New StringFormat)
        ' The lower Date caption at 1016 is 22 units above the footer line at 1038, the bottom of
        ' this layout.
        ev.Graphics.DrawString("Date:", PrintLblBody, Brushes.Black, 647, 1016, New StringFormat)
        '=====BOTTOM PORTION=====
        ev.Graphics.DrawString("NAVPERS 1616/27 (08-10) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE", PrintLblRemark, Brushes.Black, 23, 1038, New StringFormat)
    End Sub

End Module
