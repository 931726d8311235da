' Draws the fixed text of a summary-letter page from a print page event: a title, twelve numbered
' field labels in a four-column grid, the breakout heading with five promotion-category columns, a
' TOTAL row label, two side-by-side sets of name, SSN and trait-average column heads, and a
' footer. Only labels are drawn here; no report values are filled in. The footer reads the shared
' PrintPage and iPrintCnt counters, so they must hold the current page and total before this page
' prints.
Partial Module Print

    ''' <summary>
    ''' Positions are in the printer Graphics default unit of hundredths of an inch, so y 1028 sits
    ''' about 10.28 inches down the page. Each call passes a new default StringFormat, so the x, y
    ''' point is the top-left corner of the text.
    ''' </summary>
    Public Sub NF_SumLtrPage2Text(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim Line As String

        ev.Graphics.DrawString("FITREP/EVAL SUMMARY LETTER", PrintLblHead, Brushes.Black, 25, 39, New StringFormat)

        ev.Graphics.DrawString("Filename:", PrintLblBody, Brushes.Black, 505, 31, New StringFormat)

        ev.Graphics.DrawString("RCS BUPERS 1610-1", PrintLblBody, Brushes.Black, 687, 17, New StringFormat)


        ' Label rows are about 31 units apart (68, 99, 131), and the columns start at x 27, 256,
        ' 505 and 638.
        ev.Graphics.DrawString("1. Name of Reporting Senior (Blk22)", PrintLblBody, Brushes.Black, 27, 68, New StringFormat)
        ev.Graphics.DrawString("2. Grade (Blk23)", PrintLblBody, Brushes.Black, 256, 68, New StringFormat)
        ev.Graphics.DrawString("3. SSN (Blk27)", PrintLblBody, Brushes.Black, 505, 68, New StringFormat)
        ev.Graphics.DrawString("4. UIC (Blk26)", PrintLblBody, Brushes.Black, 638, 68, New StringFormat)

        ev.Graphics.DrawString("5. Paygrade (Blk2)", PrintLblBody, Brushes.Black, 27, 99, New StringFormat)
        ev.Graphics.DrawString("6. Promotion Status (Blk8)", PrintLblBody, Brushes.Black, 256, 99, New StringFormat)
        ev.Graphics.DrawString("7. Desig (Off Only)", PrintLblBody, Brushes.Black, 505, 99, New StringFormat)
        ev.Graphics.DrawString("8. Duty Status (Blk5)", PrintLblBody, Brushes.Black, 638, 99, New StringFormat)


        ev.Graphics.DrawString("9. Billet Subcategory (Blk21)", PrintLblBody, Brushes.Black, 27, 131, New StringFormat)
        ev.Graphics.DrawString("10. Report Type (Blk17-19)", PrintLblBody, Brushes.Black, 256, 131, New StringFormat)
        ev.Graphics.DrawString("11. MBR UIC (Enl Only)", PrintLblBody, Brushes.Black, 505, 131, New StringFormat)
        ev.Graphics.DrawString("12. Rpt End Date (Blk15)", PrintLblBody, Brushes.Black, 638, 131, New StringFormat)

        Line = "13. BREAKOUT"
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 27, 167, New StringFormat)


        Line = "Significant Problems"
        ' 255 - 23 gives x 232, so this longer heading starts left of the grid's 256 column.
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 255 - 23, 173, New StringFormat)

        Line = "Progressing"
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 366, 173, New StringFormat)

        Line = "Promotable"
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 480, 173, New StringFormat)

        Line = "Must Promote"
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 589, 173, New StringFormat)

        Line = "Early Promote"
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 702, 173, New StringFormat)

        'Row 1
        Line = "TOTAL"
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 27, 214, New StringFormat)

        'Column Heads for Fitreps
        Line = "Last Name (ALPHA Order)"
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 46, 249, New StringFormat)

        Line = "SSN (Last 4)"
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 213, 249, New StringFormat)

        Line = "Trait Average"
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 316, 249, New StringFormat)

        ' The second set repeats the same three heads about 390 units to the right (46 to 437),
        ' giving two name lists side by side.
        Line = "Last Name (ALPHA Order)"
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 437, 249, New StringFormat)

        Line = "SSN (Last 4)"
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 603, 249, New StringFormat)

        Line = "Trait Average"
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 709, 249, New StringFormat)

        ' Str puts a leading space before non-negative numbers, so page 2 of 5 renders as "Page  2
        ' of  5" with double spaces.
        Line = "Page " & Str(PrintPage) & " of " & Str(iPrintCnt)
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 742, 1028, New StringFormat)

        Line = "NAVPERS 1610/1 (08-10) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE"
        ' The footer shares y 1028 with the page count, starting at the left margin while the
        ' count sits at x 742.
        ev.Graphics.DrawString(Line, PrintLblBody, Brushes.Black, 27, 1028, New StringFormat)

    End Sub
End Module
