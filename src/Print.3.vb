' Draws the report rows of the selected folder onto pages 3, 4 and 5 of a printed summary, with
' one PrintPage handler per page. Each handler re-reads the same name-ordered rows, passes over
' rows already counted by the shared iCount, and draws new rows only while the shared PrintPage
' holds its own page number. Rows fill column 1 and then column 2, 49 rows each. The 49th row of
' column 2 sets PrintPage to the next number and resets the column, the row position and the row
' count. Counters, page number and header strings are module-level state, so the page 4 and page 5
' handlers draw only after the previous handler has advanced PrintPage.
Imports System.Data.OleDb

Partial Module Print


    ''' <summary>
    ''' Handles one PrintPage event for page 3. With any other PrintPage value it still reads every
    ''' row but draws nothing; it only advances iAdvCnt.
    ''' </summary>
    Public Sub NF_SumLtrPage3Data(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        '*******************************************
        'This prints report information
        '*******************************************

        Dim DBQuery As String
        Dim DBPath As String
        Dim strFSID As String
        Dim srcConnection As OleDbConnection
        ' sReader stays Nothing until ExecuteReader returns, and the Finally block relies on that
        ' to decide whether there is a reader to close.
        Dim sReader As OleDbDataReader
        Dim oleDBCmd As New OleDbCommand

        ' An empty DBPath setting skips all database work and drawing, so the page gets none of
        ' the header or row data from this method.
        If Len(My.Settings.DBPath) > 0 Then
            ' The connection string joins the two settings. For example, provider P and path D
            ' give "Provider=P;Data Source=D".
            DBPath = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            ' CInt turns the folder selection text into an Integer, which is stored back as text.
            ' Non-numeric text throws here before any connection is made. A fractional entry such
            ' as "4.5" is rounded by CInt's banker's rounding to 4.
            strFSID = CInt(NF_Main.tbFolderSelection.Text)
            ' A row belongs to the folder when its parent column is "a " followed by the number;
            ' for example, folder 17 matches parent 'a 17'. Ordering by name gives the same row
            ' sequence on every page, which the iAdvCnt and iCount skip depends on.
            DBQuery = "Select * from Reports where parent = 'a " & strFSID & "' order by name"
            srcConnection = New OleDbConnection(DBPath)
            Try
            ' Opening inside the Try means the Finally block closes the connection even when Open,
            ' the query or a draw call throws.
            srcConnection.Open()
            oleDBCmd.Connection = srcConnection
            oleDBCmd.CommandText = DBQuery
            sReader = oleDBCmd.ExecuteReader

            ' Every row is read even when nothing is drawn, so each call raises iAdvCnt by the
            ' total number of matching rows.
            Do While sReader.Read

                ' Only the handler whose number matches PrintPage draws. Once a full column 2
                ' moves PrintPage to 4 below, the remaining rows of this pass are only counted.
                If PrintPage = 3 Then
                    ' iCount is the number of rows already printed, and iAdvCnt is the current
                    ' row's position, so rows whose position is below iCount are passed over.
                    ' iAdvCnt is never reset in this method, so its value on entry decides which
                    ' rows count as done. For example, with iCount 98 and iAdvCnt entering at 0,
                    ' rows 0 to 97 are skipped and row 98 is drawn first.
                    If iAdvCnt >= iCount Then
                        ' iSummaryRow numbers the rows of the current column from 1 to 49. Because
                        ' iCount rises together with iAdvCnt once drawing starts, every later row
                        ' in this pass is drawn until the page fills.
                        iSummaryRow += 1
                        iCount += 1

                        '*****************************************
                        'This prints the Name, Grade, SSN and UIC
                        '*****************************************
                        ev.Graphics.DrawString(strName, PrintLblData, Brushes.Black, 29, 78, New StringFormat)
                        ' The header block is drawn again at the same fixed positions for every
                        ' printed row. Its strings come from module-level fields set before
                        ' printing, not from the current row.
                        ev.Graphics.DrawString(strGrade, PrintLblData, Brushes.Black, 259, 78, New StringFormat)
                        ev.Graphics.DrawString(strSSN, PrintLblData, Brushes.Black, 508, 78, New StringFormat)
                        ev.Graphics.DrawString(strUIC, PrintLblData, Brushes.Black, 641, 78, New StringFormat)

                        '*****************************************************
                        'This prints the PayGrade, PromStat, Desig and DutyStat
                        '*****************************************************
                        ev.Graphics.DrawString(strPayGrade, PrintLblData, Brushes.Black, 29, 111, New StringFormat)
                        ev.Graphics.DrawString(strPromStat, PrintLblData, Brushes.Black, 259, 111, New StringFormat)
                        ev.Graphics.DrawString(strDesig, PrintLblData, Brushes.Black, 508, 111, New StringFormat)
                        ev.Graphics.DrawString(strDutyStat, PrintLblData, Brushes.Black, 641, 111, New StringFormat)

                        '*************************************************
                        'This prints the Billet, ReportType, UIC and RptEnd
                        '*************************************************
                        ev.Graphics.DrawString(strBilletSubcat, PrintLblData, Brushes.Black, 29, 146, New StringFormat)
                        ev.Graphics.DrawString(strReportType, PrintLblData, Brushes.Black, 259, 146, New StringFormat)
                        ev.Graphics.DrawString(strMbrUIC, PrintLblData, Brushes.Black, 508, 146, New StringFormat)
                        ev.Graphics.DrawString(strRptEndDte, PrintLblData, Brushes.Black, 641, 146, New StringFormat)

                        ' The breakout line at y 210 also comes from module-level strings and is
                        ' likewise repeated for each row.
                        ev.Graphics.DrawString(strBreakOut, PrintLblData, Brushes.Black, 145, 210, New StringFormat)
                        ev.Graphics.DrawString(strSP, PrintLblData, Brushes.Black, 275, 210, New StringFormat)
                        ev.Graphics.DrawString(strProg, PrintLblData, Brushes.Black, 390, 210, New StringFormat)
                        ev.Graphics.DrawString(strProm, PrintLblData, Brushes.Black, 495, 210, New StringFormat)
                        ev.Graphics.DrawString(strMP, PrintLblData, Brushes.Black, 610, 210, New StringFormat)
                        ev.Graphics.DrawString(strEP, PrintLblData, Brushes.Black, 722, 210, New StringFormat)

                        ' Each row sits 15 units below the previous one. The step is added before
                        ' drawing, so after a reset to 252 the first row of a column lands at 267.
                        iPrintRow += 15

                        ' The extra space is added before the row is drawn, so it opens a 2-unit
                        ' gap above rows 12, 14, 32, 42 and 48 and a 1-unit gap above row 27.
                        ' Traced from 252, row 11 lands at 417, row 12 at 434 and row 49 at 998.
                        If iSummaryRow = 12 Or _
                        iSummaryRow = 14 Or _
                        iSummaryRow = 32 Or _
                        iSummaryRow = 42 Or _
                        iSummaryRow = 48 Then 'If iSummaryRow is a spacer row...

                            iPrintRow += 2

                        ElseIf iSummaryRow = 27 Then

                            iPrintRow += 1

                        End If

                        '---------------------
                        '---------------------
                        If iColumn = 1 Then

                            ' Prints the text before the first comma. For example, "Smith, John"
                            ' prints "Smith". A name without a comma is printed whole.
                            ev.Graphics.DrawString(Microsoft.VisualBasic.Split(sReader("Name"), ",")(0), PrintLblData, Brushes.Black, 29, iPrintRow, New StringFormat)

                            ' Only the last four characters of the SSN column are printed. A
                            ' shorter value is printed whole.
                            ev.Graphics.DrawString(Microsoft.VisualBasic.Right(sReader("SSN"), 4), PrintLblData, Brushes.Black, 215, iPrintRow, New StringFormat)

                            ' The nob flag takes precedence over the report type. When it is true,
                            ' "NOB" fills the trait column and no trait calculation is called.
                            If sReader("nob") Then
                                ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                            ElseIf sReader("ReportType") = "Eval" Then

                                ' The trait text comes from the calculation matching the report
                                ' type, and each calculation gets the reader positioned on the
                                ' current row. A type other than Eval, FitRep or Chief leaves the
                                ' trait column blank.
                                ev.Graphics.DrawString(CalcIndividualEvalTrait(sReader), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)

                            ElseIf sReader("ReportType") = "FitRep" Then

                                ev.Graphics.DrawString(CalcIndividualFitRepTrait(sReader), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)

                            ElseIf sReader("ReportType") = "Chief" Then

                                ev.Graphics.DrawString(CalcIndividualChiefTrait(sReader), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)

                            End If

                            ' After the 49th row of column 1, the next row goes to column 2,
                            ' starting again from the 252 baseline with the row count restarted at
                            ' 0.
                            If iSummaryRow = 49 Then
                                iColumn = 2
                                iPrintRow = 252
                                iSummaryRow = 0
                            End If

                            '---------------------
                            '---------------------
                        Else

                            ' Column 2 prints the same three fields as column 1, shifted right to
                            ' x 416, 606 and 713.
                            ev.Graphics.DrawString(Microsoft.VisualBasic.Split(sReader("Name"), ",")(0), PrintLblData, Brushes.Black, 416, iPrintRow, New StringFormat)

                            ev.Graphics.DrawString(Microsoft.VisualBasic.Right(sReader("SSN"), 4), PrintLblData, Brushes.Black, 606, iPrintRow, New StringFormat)

                            If sReader("nob") Then
                                ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                            ElseIf sReader("ReportType") = "Eval" Then

                                ev.Graphics.DrawString(CalcIndividualEvalTrait(sReader), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)

                            ElseIf sReader("ReportType") = "FitRep" Then

                                ev.Graphics.DrawString(CalcIndividualFitRepTrait(sReader), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)

                            ElseIf sReader("ReportType") = "Chief" Then

                                ev.Graphics.DrawString(CalcIndividualChiefTrait(sReader), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                            End If

                            ' The 49th row of column 2 fills the page, so a page holds 98 rows.
                            ' PrintPage moves to 4, which stops drawing in this handler for the
                            ' rest of the pass, and page 4 starts again in column 1.
                            If iSummaryRow = 49 Then
                                PrintPage = 4
                                iColumn = 1
                                iPrintRow = 252
                                iSummaryRow = 0
                            End If
                        End If
                    End If

                End If

                ' The position counter advances for every row read, whether or not it was drawn.
                iAdvCnt += 1
            Loop

            Finally
            ' The reader is closed before its connection. The Nothing check covers a failure in
            ' Open or ExecuteReader, when sReader was never assigned.
            If sReader IsNot Nothing Then sReader.Close()
            srcConnection.Close()
            srcConnection.Dispose()
            End Try
        End If

        ' Reached on both paths; on the empty-setting path srcConnection was never assigned.
        srcConnection = Nothing

    End Sub

    ''' <summary>
    ''' Page 4 counterpart of the page 3 handler, with the same query, skip rule and two-column
    ''' layout. It draws only while PrintPage is 4 and hands over to 5 after 98 rows.
    ''' </summary>
    Public Sub NF_SumLtrPage4Data(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        '*******************************************
        'This prints report information
        '*******************************************

        Dim DBQuery As String
        Dim DBPath As String
        Dim strFSID As String
        Dim srcConnection As OleDbConnection
        Dim sReader As OleDbDataReader
        Dim oleDBCmd As New OleDbCommand

        ' As on page 3, no setting means no drawing, and the counters are left untouched.
        If Len(My.Settings.DBPath) > 0 Then
            DBPath = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

            ' The same folder number and query as page 3 are needed so the row order matches and
            ' the already-printed rows line up with iCount.
            strFSID = CInt(NF_Main.tbFolderSelection.Text)

            DBQuery = "Select * from Reports where parent = 'a " & strFSID & "' order by name"
            srcConnection = New OleDbConnection(DBPath)
            ' Open, the query and the loop run outside any Try block, so an exception from them
            ' leaves this method before the Close calls below.
            srcConnection.Open()
            oleDBCmd.Connection = srcConnection
            oleDBCmd.CommandText = DBQuery
            sReader = oleDBCmd.ExecuteReader

            Do While sReader.Read

                ' PrintPage reaches 4 only through the page 3 handler's column 2 overflow, unless
                ' it is set elsewhere.
                If PrintPage = 4 Then
                    ' During a full page 3, iCount grew by 98. So if iAdvCnt enters at the same
                    ' value as on page 3, the first 98 rows are passed over and drawing resumes
                    ' with the 99th.
                    If iAdvCnt >= iCount Then
                        iSummaryRow += 1
                        iCount += 1

                        '*****************************************
                        'This prints the Name, Grade, SSN and UIC
                        '*****************************************
                        ev.Graphics.DrawString(strName, PrintLblData, Brushes.Black, 29, 78, New StringFormat)
                        ' The header strings are repeated unchanged from page 3, so every page
                        ' carries the same member details.
                        ev.Graphics.DrawString(strGrade, PrintLblData, Brushes.Black, 259, 78, New StringFormat)
                        ev.Graphics.DrawString(strSSN, PrintLblData, Brushes.Black, 508, 78, New StringFormat)
                        ev.Graphics.DrawString(strUIC, PrintLblData, Brushes.Black, 641, 78, New StringFormat)

                        '*****************************************************
                        'This prints the PayGrade, PromStat, Desig and DutyStat
                        '*****************************************************
                        ev.Graphics.DrawString(strPayGrade, PrintLblData, Brushes.Black, 29, 111, New StringFormat)
                        ev.Graphics.DrawString(strPromStat, PrintLblData, Brushes.Black, 259, 111, New StringFormat)
                        ev.Graphics.DrawString(strDesig, PrintLblData, Brushes.Black, 508, 111, New StringFormat)
                        ev.Graphics.DrawString(strDutyStat, PrintLblData, Brushes.Black, 641, 111, New StringFormat)

                        '*************************************************
                        'This prints the Billet, ReportType, UIC and RptEnd
                        '*************************************************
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

                        ' The vertical step and the spacer gaps match page 3, so rows on every
                        ' page line up at the same heights.
                        iPrintRow += 15

                        If iSummaryRow = 12 Or _
                        iSummaryRow = 14 Or _
                        iSummaryRow = 32 Or _
                        iSummaryRow = 42 Or _
                        iSummaryRow = 48 Then 'If iSummaryRow is a spacer row...

                            iPrintRow += 2

                        ElseIf iSummaryRow = 27 Then

                            iPrintRow += 1

                        End If

                        '---------------------
                        '---------------------
                        If iColumn = 1 Then

                            ' As on page 3, the text before the first comma is printed.
                            ev.Graphics.DrawString(Microsoft.VisualBasic.Split(sReader("Name"), ",")(0), PrintLblData, Brushes.Black, 29, iPrintRow, New StringFormat)

                            ' The last four characters of SSN are printed, and shorter values are
                            ' printed whole.
                            ev.Graphics.DrawString(Microsoft.VisualBasic.Right(sReader("SSN"), 4), PrintLblData, Brushes.Black, 215, iPrintRow, New StringFormat)

                            ' A true nob value prints "NOB" and skips the report type checks.
                            If sReader("nob") Then
                                ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                            ElseIf sReader("ReportType") = "Eval" Then

                                ev.Graphics.DrawString(CalcIndividualEvalTrait(sReader), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)

                            ElseIf sReader("ReportType") = "FitRep" Then

                                ev.Graphics.DrawString(CalcIndividualFitRepTrait(sReader), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)

                            ElseIf sReader("ReportType") = "Chief" Then

                                ev.Graphics.DrawString(CalcIndividualChiefTrait(sReader), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)

                            End If

                            ' The row count restarts here, so the spacer rows 12, 14, 27, 32, 42
                            ' and 48 apply again in column 2.
                            If iSummaryRow = 49 Then
                                iColumn = 2
                                iPrintRow = 252
                                iSummaryRow = 0
                            End If

                            '---------------------
                            '---------------------
                        Else

                            ' Column 2 positions match page 3's column 2.
                            ev.Graphics.DrawString(Microsoft.VisualBasic.Split(sReader("Name"), ",")(0), PrintLblData, Brushes.Black, 416, iPrintRow, New StringFormat)

                            ev.Graphics.DrawString(Microsoft.VisualBasic.Right(sReader("SSN"), 4), PrintLblData, Brushes.Black, 606, iPrintRow, New StringFormat)

                            If sReader("nob") Then
                                ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                            ElseIf sReader("ReportType") = "Eval" Then
                                ev.Graphics.DrawString(CalcIndividualEvalTrait(sReader), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)

                            ElseIf sReader("ReportType") = "FitRep" Then
                                ev.Graphics.DrawString(CalcIndividualFitRepTrait(sReader), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)

                            ElseIf sReader("ReportType") = "Chief" Then
                                ev.Graphics.DrawString(CalcIndividualChiefTrait(sReader), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)

                            End If

                            ' A full column 2 moves PrintPage to 5 and resets the layout, so the
                            ' page 5 handler starts with a fresh column 1 at the 252 baseline.
                            If iSummaryRow = 49 Then
                                PrintPage = 5
                                iColumn = 1
                                iPrintRow = 252
                                iSummaryRow = 0
                            End If
                        End If
                    End If

                End If

                ' Counting continues after PrintPage changes, so iAdvCnt still ends raised by the
                ' full row count.
                iAdvCnt += 1
            Loop

            ' The reader is closed before the connection that serves it.
            sReader.Close()
            srcConnection.Close()
            srcConnection.Dispose()
        End If

        ' Reached whether or not the setting was present.
        srcConnection = Nothing

    End Sub

    ''' <summary>
    ''' Page 5 counterpart of the page 3 and page 4 handlers. It draws only while PrintPage is 5
    ''' and, after 98 rows, sets PrintPage to 6, a value none of these three handlers draws for.
    ''' </summary>
    Public Sub NF_SumLtrPage5Data(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        '*******************************************
        'This prints report information
        '*******************************************

        Dim DBQuery As String
        Dim DBPath As String
        Dim strFSID As String
        Dim srcConnection As OleDbConnection
        Dim sReader As OleDbDataReader
        Dim oleDBCmd As New OleDbCommand

        If Len(My.Settings.DBPath) > 0 Then
            DBPath = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

            ' Non-numeric folder text throws here, as on the earlier pages, before the connection
            ' is created.
            strFSID = CInt(NF_Main.tbFolderSelection.Text)

            ' Rows come back in the same name order as on pages 3 and 4, which keeps the skip
            ' count aligned.
            DBQuery = "Select * from Reports where parent = 'a " & strFSID & "' order by name"
            srcConnection = New OleDbConnection(DBPath)
            ' As on page 4, there is no Try block, so a failure here or in the loop skips the
            ' closing calls.
            srcConnection.Open()
            oleDBCmd.Connection = srcConnection
            oleDBCmd.CommandText = DBQuery
            sReader = oleDBCmd.ExecuteReader

            Do While sReader.Read

                If PrintPage = 5 Then
                    ' Following two full pages, iCount has grown by 196 during pages 3 and 4. Rows
                    ' before that position, counted from iAdvCnt's entry value, are passed over.
                    If iAdvCnt >= iCount Then
                        iSummaryRow += 1
                        iCount += 1

                        '*****************************************
                        'This prints the Name, Grade, SSN and UIC
                        '*****************************************
                        ev.Graphics.DrawString(strName, PrintLblData, Brushes.Black, 29, 78, New StringFormat)
                        ev.Graphics.DrawString(strGrade, PrintLblData, Brushes.Black, 259, 78, New StringFormat)
                        ev.Graphics.DrawString(strSSN, PrintLblData, Brushes.Black, 508, 78, New StringFormat)
                        ev.Graphics.DrawString(strUIC, PrintLblData, Brushes.Black, 641, 78, New StringFormat)

                        '*****************************************************
                        'This prints the PayGrade, PromStat, Desig and DutyStat
                        '*****************************************************
                        ev.Graphics.DrawString(strPayGrade, PrintLblData, Brushes.Black, 29, 111, New StringFormat)
                        ev.Graphics.DrawString(strPromStat, PrintLblData, Brushes.Black, 259, 111, New StringFormat)
                        ev.Graphics.DrawString(strDesig, PrintLblData, Brushes.Black, 508, 111, New StringFormat)
                        ev.Graphics.DrawString(strDutyStat, PrintLblData, Brushes.Black, 641, 111, New StringFormat)

                        '*************************************************
                        'This prints the Billet, ReportType, UIC and RptEnd
                        '*************************************************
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

                        ' The same 15-unit step and spacer rows place the 49th row of a column at
                        ' 998 when counting from 252.
                        iPrintRow += 15

                        If iSummaryRow = 12 Or _
                        iSummaryRow = 14 Or _
                        iSummaryRow = 32 Or _
                        iSummaryRow = 42 Or _
                        iSummaryRow = 48 Then 'If iSummaryRow is a spacer row...

                            iPrintRow += 2

                        ElseIf iSummaryRow = 27 Then

                            iPrintRow += 1

                        End If

                        '---------------------
                        '---------------------
                        If iColumn = 1 Then

                            ' As on page 3, the text before the first comma is printed.
                            ev.Graphics.DrawString(Microsoft.VisualBasic.Split(sReader("Name"), ",")(0), PrintLblData, Brushes.Black, 29, iPrintRow, New StringFormat)

                            ' Only the last four SSN characters are drawn, at x 215.
                            ev.Graphics.DrawString(Microsoft.VisualBasic.Right(sReader("SSN"), 4), PrintLblData, Brushes.Black, 215, iPrintRow, New StringFormat)

                            ' "NOB" wins over any report type, as on the other pages.
                            If sReader("nob") Then
                                ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                            ElseIf sReader("ReportType") = "Eval" Then

                                ev.Graphics.DrawString(CalcIndividualEvalTrait(sReader), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)

                            ElseIf sReader("ReportType") = "FitRep" Then

                                ev.Graphics.DrawString(CalcIndividualFitRepTrait(sReader), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)

                            ElseIf sReader("ReportType") = "Chief" Then

                                ev.Graphics.DrawString(CalcIndividualChiefTrait(sReader), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)

                            End If
                            ' The switch to column 2 resets the row position and row count, and
                            ' PrintPage stays at 5.
                            If iSummaryRow = 49 Then
                                iColumn = 2
                                iPrintRow = 252
                                iSummaryRow = 0
                            End If
                            '---------------------
                            '---------------------
                        Else

                            ' Column 2 repeats column 1's name, SSN and trait fields at x 416, 606
                            ' and 713.
                            ev.Graphics.DrawString(Microsoft.VisualBasic.Split(sReader("Name"), ",")(0), PrintLblData, Brushes.Black, 416, iPrintRow, New StringFormat)

                            ev.Graphics.DrawString(Microsoft.VisualBasic.Right(sReader("SSN"), 4), PrintLblData, Brushes.Black, 606, iPrintRow, New StringFormat)

                            If sReader("nob") Then
                                ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                            ElseIf sReader("ReportType") = "Eval" Then

                                ev.Graphics.DrawString(CalcIndividualEvalTrait(sReader), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)

                            ElseIf sReader("ReportType") = "FitRep" Then

                                ev.Graphics.DrawString(CalcIndividualFitRepTrait(sReader), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)

                            ElseIf sReader("ReportType") = "Chief" Then

                                ev.Graphics.DrawString(CalcIndividualChiefTrait(sReader), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)

                            End If

                            ' After 98 rows on this page, PrintPage becomes 6 and the layout
                            ' resets to column 1 at 252. The remaining rows of this pass are then
                            ' only counted.
                            If iSummaryRow = 49 Then
                                PrintPage = 6
                                iColumn = 1
                                iPrintRow = 252
                                iSummaryRow = 0
                            End If
                        End If
                    End If

                End If

                ' iAdvCnt rises for each row read, so its value after the loop exceeds its entry
                ' value by the row count.
                iAdvCnt += 1
            Loop

            ' The reader is closed before the connection, and both are closed only when the loop
            ' finishes without throwing.
            sReader.Close()
            srcConnection.Close()
            srcConnection.Dispose()
        End If

        ' Runs on both the configured and the empty-setting paths.
        srcConnection = Nothing

    End Sub

End Module
