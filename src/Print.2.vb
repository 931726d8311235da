' Prints the data pages of a summary letter from the Reports rows of the folder chosen in NF_Main.
' Each handler reopens the database, reads that folder's rows in name order, and draws header
' fields plus a two-column list of names, last four SSN characters and an NOB mark or trait value.
' The page-1 handler fills module-level header strings from the first row and triggers the group
' sums; the page-2 handler draws those same strings, so page 1 must run first. Progress lives in
' shared module variables: PrintPage picks which handler draws, iSummaryRow and iColumn track the
' slot in a column, iPrintRow the vertical position, iCount the rows printed and iAdvCnt the rows
' read.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Module Print


    ''' <summary>
    ''' Draws page 1: up to 23 rows in each of two columns, so at most 46 entries. It also draws
    ''' header fields, two address boxes, the on-time check marks, the count with an average or NOB
    ''' label, and contact lines. No rows are skipped, so printing starts at the folder's first row
    ''' in name order.
    ''' </summary>
    Public Sub NF_SumLtrPage1Data(ByVal sender As Object, ByVal ev As Printing.PrintPageEventArgs)
        Dim conn As OleDbConnection
        Dim rdr As OleDbDataReader
        Dim cmd As New OleDbCommand
        Dim connStr As String
        ' With no database path set, nothing is drawn and the handler only clears conn.
        If Len(My.Settings.DBPath) > 0 Then
            connStr = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            ' CInt throws if the folder selection text is not numeric; the number follows the
            ' prefix "a " inside the quoted parent value, so a selection of 7 matches parent = 'a
            ' 7'.
            Dim sql As String = "Select * from Reports where parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "' order by name"
            conn = New OleDbConnection(connStr)
            Try
            conn.Open()
            cmd.Connection = conn
            cmd.CommandText = sql
            rdr = cmd.ExecuteReader()

            ' Every row is read even after page 1 fills; once PrintPage changes, the remaining
            ' rows are only counted in iAdvCnt.
            Do While rdr.Read                                           'begin reading data
                If PrintPage = 1 Then
                    iSummaryRow = iSummaryRow + 1
                    iCount = iCount + 1
                    ' FirstPass must be True when page 1 starts. Only the first row read updates
                    ' the group sums and header strings, and clearing it afterwards leaves them
                    ' fixed for the rest of the job.
                    If FirstPass Then
                        ' Report types other than these three add nothing to any group sum.
                        If rdr.Item("ReportType") = "Eval" Then             'only evals
                            CalcEvalSumGrp()
                        ElseIf rdr.Item("ReportType") = "FitRep" Then       'only fitreps contribute
                            CalcFitRepSumGrp()
                        ElseIf rdr.Item("ReportType") = "Chief" Then        'only Chiefs contribute
                            CalcChiefSumGrp()
                        End If
                        ' Each nullable field keeps its previous value when its cell is empty, so
                        ' a value left over from an earlier print can appear.
                        If Not IsDBNull(rdr("ReportingSenior")) Then        'check for empty cell
                            strName = rdr("ReportingSenior")
                        End If
                        If Not IsDBNull(rdr("RSGrade")) Then                'check for empty cell
                            strGrade = rdr("RSGrade")
                        End If
                        If Not IsDBNull(rdr("RSSSN")) Then                  'check for empty cell
                            strSSN = ParseSSN(rdr("RSSSN"))
                        End If
                        If Not IsDBNull(rdr("RSUIC")) Then
                            strUIC = rdr("RSUIC")
                        End If
                        If Not IsDBNull(rdr("Rate")) Then
                            strPayGrade = rdr("Rate")
                        End If
                        If Not IsDBNull(rdr("PromotionStatus")) Then
                            strPromStat = rdr("PromotionStatus")
                        End If
                        ' Only FitRep rows take Desig from the row; every other type prints NA.
                        If rdr.Item("ReportType") = "FitRep" Then
                            If Not IsDBNull(rdr("Desig")) Then
                                strDesig = rdr("Desig")
                            End If
                        Else
                            strDesig = "NA"
                        End If
                        ' The flags are tested in this order and the first equal to -1 wins; if
                        ' none is set, strDutyStat keeps its previous value.
                        If rdr.Item("Active") = -1 Then
                            strDutyStat = "ACTIVE"
                        ElseIf rdr.Item("Inactive") = -1 Then
                            strDutyStat = "INACTIVE"
                        ElseIf rdr.Item("TAR") = -1 Then
                            strDutyStat = "FTS"
                        ElseIf rdr.Item("ATADSW") = -1 Then
                            strDutyStat = "AT/ADSW 265"
                        End If
                        If Not IsDBNull(rdr("BilletSubcat")) Then
                            strBilletSubcat = rdr("BilletSubcat")
                        End If
                        ' bNOB later decides whether the count box shows the form count with NOB
                        ' or the breakout total with an average.
                        If rdr.Item("NOB") = -1 Then
                            bNOB = True
                        Else
                            bNOB = False
                        End If
                        ' As with duty status, the first flag equal to -1 wins, and with none set
                        ' strReportType is unchanged.
                        If rdr.Item("Regular") = -1 Then                'codes: R-Regular C-Concurrent O-OpsCdr
                            strReportType = "REGULAR"
                        ElseIf rdr.Item("Concurrent") = -1 Then
                            strReportType = "CONCURRENT"
                        ElseIf rdr.Item("OpsCdr") = -1 Then
                            strReportType = "OPSCDR"
                        End If
                        If Not IsDBNull(rdr("UIC")) Then
                            strMbrUIC = rdr("UIC")
                        End If
                        If Not IsDBNull(rdr("ToDate")) Then
                            ' Produces a two-digit year, abbreviated month name and two-digit day,
                            ' uppercased by UCase; the month text follows the current culture.
                            strRptEndDte = UCase(Format(rdr.Item("ToDate"), "yyMMMdd"))
                        End If
                        ' These five count columns have no DBNull check, so each must hold a value
                        ' for these assignments and the CInt calls below to succeed.
                        strSP = rdr.Item("SummarySP")
                        strProg = rdr.Item("SummaryProg")
                        strProm = rdr.Item("SummaryProm")
                        strMP = rdr.Item("SummaryMP")
                        strEP = rdr.Item("SummaryEP")
                        ' Str puts a leading space before a non-negative number: counts 1, 2, 3, 0
                        ' and 4 give " 10".
                        strBreakOut = Str(CInt(rdr.Item("SummarySP")) + CInt(rdr.Item("SummaryProg")) + CInt(rdr.Item("SummaryProm")) +
                                          CInt(rdr.Item("SummaryMP")) + CInt(rdr.Item("SummaryEP")))
                        If Not IsDBNull(rdr("RSAddress")) Then
                            strRSAddress = rdr("RSAddress")
                        End If
                        FirstPass = False
                    End If
                    ' The header strings hold the first row's values and are drawn at the same
                    ' fixed positions on every pass of this branch, so each printed row repeats
                    ' the same text in the same place.
                    ev.Graphics.DrawString(strName, PrintLblData, Brushes.Black, 29, 78, New StringFormat)
                    ev.Graphics.DrawString(strGrade, PrintLblData, Brushes.Black, 259, 78, New StringFormat)
                    ev.Graphics.DrawString(strSSN, PrintLblData, Brushes.Black, 508, 78, New StringFormat)
                    ev.Graphics.DrawString(strUIC, PrintLblData, Brushes.Black, 641, 78, New StringFormat)
                    ev.Graphics.DrawString(strPayGrade, PrintLblData, Brushes.Black, 29, 111, New StringFormat)
                    ev.Graphics.DrawString(strPromStat, PrintLblData, Brushes.Black, 259, 111, New StringFormat)
                    ev.Graphics.DrawString(strDesig, PrintLblData, Brushes.Black, 508, 111, New StringFormat)
                    ev.Graphics.DrawString(strDutyStat, PrintLblData, Brushes.Black, 641, 111, New StringFormat)
                    ev.Graphics.DrawString(strBilletSubcat, PrintLblData, Brushes.Black, 29, 146, New StringFormat)
                    ev.Graphics.DrawString(strReportType, PrintLblData, Brushes.Black, 259, 146, New StringFormat)
                    ev.Graphics.DrawString(strMbrUIC, PrintLblData, Brushes.Black, 508, 146, New StringFormat)
                    ev.Graphics.DrawString(strRptEndDte, PrintLblData, Brushes.Black, 641, 146, New StringFormat)
                    ev.Graphics.DrawString(strBreakOut, PrintLblData, Brushes.Black, 145, 210, New StringFormat)
                    ev.Graphics.DrawString(strSP, PrintLblData, Brushes.Black, 275, 210, New StringFormat)
                    ev.Graphics.DrawString(strProg, PrintLblData, Brushes.Black, 390, 210, New StringFormat)
                    ev.Graphics.DrawString(strProm, PrintLblData, Brushes.Black, 495, 210, New StringFormat)
                    ev.Graphics.DrawString(strMP, PrintLblData, Brushes.Black, 610, 210, New StringFormat)
                    ev.Graphics.DrawString(strEP, PrintLblData, Brushes.Black, 722, 210, New StringFormat)
                    ' The two 250 by 120 boxes wrap long text: the sender address from the summary
                    ' form, then the address from the first row.
                    Dim SenAddrPrintBox As New RectangleF(29, 821, 250, 120)
                    ev.Graphics.DrawString(NF_Summary.tbSAddress.Text, PrintLblAddr, Brushes.Black, SenAddrPrintBox)
                    Dim RSAddrPrintBox As New RectangleF(29, 922, 250, 120)
                    ev.Graphics.DrawString(strRSAddress, PrintLblAddr, Brushes.Black, RSAddrPrintBox)
                    ' Yes and No are tested independently, so both get an X if both are ticked.
                    If NF_Summary.cbSOnTimeYes.CheckState = CheckState.Checked Then
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 258, 631, New StringFormat)
                    End If
                    If NF_Summary.cbSOnTimeNo.CheckState = CheckState.Checked Then
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 323, 631, New StringFormat)
                    End If
                    ' Right-to-left layout is used only for the two summary values in the
                    ' right-hand box.
                    Dim strfmt As New StringFormat(StringFormatFlags.DirectionRightToLeft)
                    If bNOB Then
                        ev.Graphics.DrawString(NF_Summary.tbSCnt.Text, PrintLblData, Brushes.Black, 780, 670, strfmt)
                        ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 770, 703, strfmt)
                    Else
                        ev.Graphics.DrawString(strBreakOut, PrintLblData, Brushes.Black, 780, 670, strfmt)
                        Dim dAverage As Double = 0
                        ' The / operator divides as Double: 37 over 10 gives 3.7, printed as 3.70
                        ' by the f format. CInt throws on non-numeric text, and a zero divisor
                        ' gives Infinity or NaN instead of an exception.
                        dAverage = CInt(NF_Summary.tbSTraitSum.Text) / CInt(NF_Summary.tbSTrait.Text)
                        ev.Graphics.DrawString(dAverage.ToString("f"), PrintLblData, Brushes.Black, 770, 703, strfmt)
                    End If
                    ev.Graphics.DrawString(NF_Summary.tbSEMail.Text, PrintLblSmall, Brushes.Black, 65, 1004, New StringFormat)
                    If Not IsDBNull(NF_Summary.tbSPhone.Text) Then
                        ' Phone text that is empty or only spaces prints nothing.
                        If Len(Trim(NF_Summary.tbSPhone.Text)) > 0 Then
                            Dim strPhone As String = NF_Summary.tbSPhone.Text
                            ' Dashes go in after the third and sixth characters: 1234567890
                            ' becomes 123-4567890, then 123-456-7890. Text shorter than six
                            ' characters makes an Insert call throw.
                            Dim strPhoneT As String = strPhone.Insert(3, "-")
                            Dim strPhoneF As String = strPhoneT.Insert(7, "-")
                            ev.Graphics.DrawString(strPhoneF, PrintLblSmall, Brushes.Black, 65, 1016, New StringFormat)
                        End If
                    End If
                    ' Prints the current date and time in the current culture's format.
                    ev.Graphics.DrawString(CStr(Now()), PrintLblSmall, Brushes.Black, 65, 1028, New StringFormat)
                    ' Each row moves down 15 units before drawing, so after a column reset to 252
                    ' the next row lands at 267.
                    iPrintRow = iPrintRow + 15
                    If iSummaryRow = 12 Or iSummaryRow = 14 Then    'keep budget breaks together 14 is last fellow
                        iPrintRow = iPrintRow + 2
                    End If
                    ' Column 1 draws at x 29, 215 and 322; column 2 uses the same layout shifted
                    ' to 416, 606 and 713.
                    If iColumn = 1 Then
                        ' Only the text before the first comma is printed: "Lastname, First"
                        ' gives "Lastname". A name without a comma is printed whole.
                        ev.Graphics.DrawString(Split(rdr.Item("Name"), ",")(0), PrintLblData, _
                                               Brushes.Black, 29, iPrintRow, New StringFormat)
                        ' Right returns the last four characters, or the whole value if it is
                        ' shorter.
                        ev.Graphics.DrawString(Right(rdr.Item("SSN"), 4), PrintLblData, _
                                               Brushes.Black, 215, iPrintRow, New StringFormat)
                        ' A true nob field prints NOB in the trait column; otherwise the helper
                        ' for the row's type supplies the value, and any other type leaves the
                        ' cell blank.
                        If rdr.Item("nob") Then
                            ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                        Else
                            If rdr.Item("ReportType") = "Eval" Then
                                ev.Graphics.DrawString(CalcIndividualEvalTrait(rdr), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                            ElseIf rdr.Item("ReportType") = "FitRep" Then
                                ev.Graphics.DrawString(CalcIndividualFitRepTrait(rdr), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                            ElseIf rdr.Item("ReportType") = "Chief" Then
                                ev.Graphics.DrawString(CalcIndividualChiefTrait(rdr), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                            End If
                        End If
                        ' After the 23rd row of column 1 the counter returns to 0 before the check
                        ' below, so the same row cannot also end the page.
                        If iSummaryRow = 23 Then
                            iColumn = 2
                            iPrintRow = 252
                            iSummaryRow = 0
                        End If
                    Else
                        ev.Graphics.DrawString(Split(rdr.Item("Name"), ",")(0), PrintLblData, _
                                               Brushes.Black, 416, iPrintRow, New StringFormat)
                        ev.Graphics.DrawString(Right(rdr.Item("SSN"), 4), PrintLblData, _
                                               Brushes.Black, 606, iPrintRow, New StringFormat)
                        If rdr.Item("nob") Then
                            ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                        Else
                            If rdr.Item("ReportType") = "Eval" Then
                                ev.Graphics.DrawString(CalcIndividualEvalTrait(rdr), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                            ElseIf rdr.Item("ReportType") = "FitRep" Then
                                ev.Graphics.DrawString(CalcIndividualFitRepTrait(rdr), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                            ElseIf rdr.Item("ReportType") = "Chief" Then
                                ev.Graphics.DrawString(CalcIndividualChiefTrait(rdr), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                            End If
                        End If
                    End If
                    ' Only column 2 reaches 23 here, because column 1 resets the counter itself.
                    ' The 23rd row of column 2 fills page 1, draws an X at the fixed spot and
                    ' resets the slot state for page 2.
                    If iSummaryRow = 23 Then
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 769, 734, New StringFormat)
                        iColumn = 1
                        iPrintRow = 252
                        iSummaryRow = 0
                        PrintPage = 2
                    End If
                End If
                ' iAdvCnt counts every row read, printed or not; page 2 compares it with iCount to
                ' pass over the rows page 1 already printed.
                iAdvCnt = iAdvCnt + 1
            Loop

            Finally
            ' The Finally block runs even if reading or drawing throws, so the connection is
            ' released before the exception leaves the handler.
            If rdr IsNot Nothing Then rdr.Close() 'close reader
            conn.Close()                                        'close connection
            conn.Dispose()                                      'free memory
            End Try
        End If
        conn = Nothing
    End Sub

    ''' <summary>
    ''' Draws page 2: the header strings captured on page 1, then up to 49 rows per column, without
    ''' page 1's address, check mark, summary or contact items. It reruns page 1's query from the
    ''' first row and relies on iAdvCnt and iCount to pick up where page 1 stopped.
    ''' </summary>
    Public Sub NF_SumLtrPage2Data(ByVal sender As Object, ByVal ev As Printing.PrintPageEventArgs)
        Dim conn As OleDbConnection
        Dim rdr As OleDbDataReader
        Dim cmd As New OleDbCommand
        Dim connStr As String
        If Len(My.Settings.DBPath) > 0 Then
            connStr = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            ' This query and its order must match page 1 exactly, because rows are skipped by
            ' position rather than by key.
            Dim sql As String = "Select * from Reports where parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "' order by name"
            conn = New OleDbConnection(connStr)
            Try
            conn.Open()
            cmd.Connection = conn
            cmd.CommandText = sql
            rdr = cmd.ExecuteReader()

            Do While rdr.Read                                           'begin reading data
                If PrintPage = 2 Then
                    ' Rows are skipped while their position is below the number already printed.
                    ' If iAdvCnt starts this pass at 0 after 46 rows on page 1, rows 0 to 45 are
                    ' skipped; row 46 prints and raises iCount to 47, so each later row passes
                    ' too.
                    If iAdvCnt >= iCount Then
                        iSummaryRow = iSummaryRow + 1
                        iCount = iCount + 1
                        ev.Graphics.DrawString(strName, PrintLblData, Brushes.Black, 29, 78, New StringFormat)
                        ev.Graphics.DrawString(strGrade, PrintLblData, Brushes.Black, 259, 78, New StringFormat)
                        ev.Graphics.DrawString(strSSN, PrintLblData, Brushes.Black, 508, 78, New StringFormat)
                        ev.Graphics.DrawString(strUIC, PrintLblData, Brushes.Black, 641, 78, New StringFormat)
                        ev.Graphics.DrawString(strPayGrade, PrintLblData, Brushes.Black, 29, 111, New StringFormat)
                        ev.Graphics.DrawString(strPromStat, PrintLblData, Brushes.Black, 259, 111, New StringFormat)
                        ev.Graphics.DrawString(strDesig, PrintLblData, Brushes.Black, 508, 111, New StringFormat)
                        ev.Graphics.DrawString(strDutyStat, PrintLblData, Brushes.Black, 641, 111, New StringFormat)
                        ev.Graphics.DrawString(strBilletSubcat, PrintLblData, Brushes.Black, 29, 146, New StringFormat)
                        ev.Graphics.DrawString(strReportType, PrintLblData, Brushes.Black, 259, 146, New StringFormat)
                        ev.Graphics.DrawString(strMbrUIC, PrintLblData, Brushes.Black, 508, 146, New StringFormat)
                        ev.Graphics.DrawString(strRptEndDte, PrintLblData, Brushes.Black, 641, 146, New StringFormat)
                        ev.Graphics.DrawString(strBreakOut, PrintLblData, Brushes.Black, 145, 210, New StringFormat)
                        ev.Graphics.DrawString(strSP, PrintLblData, Brushes.Black, 275, 210, New StringFormat)
                        ev.Graphics.DrawString(strProg, PrintLblData, Brushes.Black, 390, 210, New StringFormat)
                        ev.Graphics.DrawString(strProm, PrintLblData, Brushes.Black, 495, 210, New StringFormat)
                        ev.Graphics.DrawString(strMP, PrintLblData, Brushes.Black, 610, 210, New StringFormat)
                        ev.Graphics.DrawString(strEP, PrintLblData, Brushes.Black, 722, 210, New StringFormat)
                        iPrintRow = iPrintRow + 15
                        ' Page 2 adds break points for its longer columns: 2 extra units after
                        ' slots 12, 14, 32, 42 and 48, and 1 extra unit after slot 27.
                        If iSummaryRow = 12 Or iSummaryRow = 14 Or iSummaryRow = 32 Or iSummaryRow = 42 Or iSummaryRow = 48 Then    'keep budget breaks together
                            iPrintRow = iPrintRow + 2
                        ElseIf iSummaryRow = 27 Then
                            iPrintRow = iPrintRow + 1
                        End If
                        If iColumn = 1 Then
                            ev.Graphics.DrawString(Split(rdr.Item("Name"), ",")(0), PrintLblData, _
                                                   Brushes.Black, 29, iPrintRow, New StringFormat)
                            ev.Graphics.DrawString(Right(rdr.Item("SSN"), 4), PrintLblData, _
                                                   Brushes.Black, 215, iPrintRow, New StringFormat)
                            ' Here the NOB test and the type tests form one chain; the outcome
                            ' matches page 1's nested form.
                            If rdr.Item("nob") Then
                                ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                            ElseIf rdr.Item("ReportType") = "Eval" Then
                                ev.Graphics.DrawString(CalcIndividualEvalTrait(rdr), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                            ElseIf rdr.Item("ReportType") = "FitRep" Then
                                ev.Graphics.DrawString(CalcIndividualFitRepTrait(rdr), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                            ElseIf rdr.Item("ReportType") = "Chief" Then
                                ev.Graphics.DrawString(CalcIndividualChiefTrait(rdr), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                            End If
                            ' Column 1 of page 2 holds 49 rows before drawing moves to column 2.
                            If iSummaryRow = 49 Then
                                iColumn = 2
                                iPrintRow = 252
                                iSummaryRow = 0
                            End If
                        Else
                            ev.Graphics.DrawString(Split(rdr.Item("Name"), ",")(0), PrintLblData, _
                                                   Brushes.Black, 416, iPrintRow, New StringFormat)
                            ev.Graphics.DrawString(Right(rdr.Item("SSN"), 4), PrintLblData, _
                                                   Brushes.Black, 606, iPrintRow, New StringFormat)
                            If rdr.Item("nob") Then
                                ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                            ElseIf rdr.Item("ReportType") = "Eval" Then
                                ev.Graphics.DrawString(CalcIndividualEvalTrait(rdr), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                            ElseIf rdr.Item("ReportType") = "FitRep" Then
                                ev.Graphics.DrawString(CalcIndividualFitRepTrait(rdr), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                            ElseIf rdr.Item("ReportType") = "Chief" Then
                                ev.Graphics.DrawString(CalcIndividualChiefTrait(rdr), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                            End If
                            ' The 49th row of column 2 ends page 2 by setting PrintPage to 3,
                            ' after which this branch draws nothing more; unlike page 1, no X is
                            ' drawn.
                            If iSummaryRow = 49 Then
                                PrintPage = 3
                                iColumn = 1
                                iPrintRow = 252
                                iSummaryRow = 0
                            End If
                        End If
                    End If
                End If
                ' Counted for every row, as on page 1, so the position comparison above stays
                ' aligned with the query order.
                iAdvCnt = iAdvCnt + 1
            Loop

            Finally
            If rdr IsNot Nothing Then rdr.Close() 'close reader
            conn.Close()                                        'close connection
            conn.Dispose()                                      'free memory
            End Try
        End If
        conn = Nothing
    End Sub
End Module
