' Draws two parts of a printed summary letter inside PrintPage event handlers: the fixed labels of
' page 1 and the variable data for page 6. The data routine reads the Reports rows for the folder
' number typed in NF_Main.tbFolderSelection, sorted by name. It lays them out in two columns of
' name, last four SSN characters and trait average. It works through module-level fonts, header
' strings and counters (PrintPage, iAdvCnt, iCount, iSummaryRow, iPrintRow, iColumn) that persist
' between calls, so the caller's initial values decide which records and which page are drawn.
Partial Module Print

   'Font Variables

   'Print Variables

   Public Sub NF_SumLtrPage6Data(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
      'Purpose:   Creates the Summary Letter page 6 data.

      Dim strCn As String 'Connection String
      ' Declared outside the Try, so the Finally can close the connection that the Try opens.
      Dim cn As OleDb.OleDbConnection 'Connection
      ' Starts as Nothing so the Finally can tell whether ExecuteReader ever returned a reader.
      Dim rdr As OleDb.OleDbDataReader = Nothing 'Reader
      Dim cmd As New OleDb.OleDbCommand 'Command
      Dim strSQL As String

      ' With no database path configured, nothing is queried or drawn.
      If Len(My.Settings.DBPath) > 0 Then
         strCn = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

         ' CInt runs before the connection is created, so a non-numeric folder selection throws
         ' out of this Sub without opening anything.
         strSQL = "Select * from Reports where parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "' order by name"
         cn = New OleDb.OleDbConnection(strCn)
         Try
         cn.Open()
         cmd.Connection = cn
         cmd.CommandText = strSQL
         ' Rows arrive in name order, which is the alphabetical order the table header on page 1
         ' promises.
         rdr = cmd.ExecuteReader

         'Process All Records
         Do While rdr.Read
            ' Once a column-2 break sets PrintPage to 7, later records in this same loop are read
            ' and counted but not drawn.
            If PrintPage = 6 Then
               ' iAdvCnt counts every record read and iCount counts records already drawn. A
               ' record is drawn only when its position has reached iCount, so records drawn
               ' before are skipped if iAdvCnt starts from zero again.
               If iAdvCnt >= iCount Then
                  iSummaryRow += 1
                  iCount += 1
                  'Print Row Data
                  ev.Graphics.DrawString(strName, PrintLblData, Brushes.Black, 29, 78, New StringFormat) 'Name*
                  ' The header fields below use fixed coordinates that do not depend on the row,
                  ' so they are drawn again at the same place for each printed record.
                  ev.Graphics.DrawString(strGrade, PrintLblData, Brushes.Black, 259, 78, New StringFormat) 'Grade*
                  ev.Graphics.DrawString(strSSN, PrintLblData, Brushes.Black, 508, 78, New StringFormat) 'SSN*
                  ev.Graphics.DrawString(strUIC, PrintLblData, Brushes.Black, 641, 78, New StringFormat) 'UIC*
                  ev.Graphics.DrawString(strPayGrade, PrintLblData, Brushes.Black, 29, 111, New StringFormat) 'Paygrade*
                  ev.Graphics.DrawString(strPromStat, PrintLblData, Brushes.Black, 259, 111, New StringFormat) 'Prom Status*
                  ev.Graphics.DrawString(strDesig, PrintLblData, Brushes.Black, 508, 111, New StringFormat) 'Designator*
                  ev.Graphics.DrawString(strDutyStat, PrintLblData, Brushes.Black, 641, 111, New StringFormat) 'Duty Status*
                  ev.Graphics.DrawString(strBilletSubcat, PrintLblData, Brushes.Black, 29, 146, New StringFormat) 'Billet Subcat*
                  ev.Graphics.DrawString(strReportType, PrintLblData, Brushes.Black, 259, 146, New StringFormat) 'Rpt Type*
                  ev.Graphics.DrawString(strMbrUIC, PrintLblData, Brushes.Black, 508, 146, New StringFormat) 'Member Unit Identification Code
                  ev.Graphics.DrawString(strRptEndDte, PrintLblData, Brushes.Black, 641, 146, New StringFormat) 'Rpt End
                  ev.Graphics.DrawString(strBreakOut, PrintLblData, Brushes.Black, 145, 210, New StringFormat) 'Rtr Breakout*
                  ev.Graphics.DrawString(strSP, PrintLblData, Brushes.Black, 275, 210, New StringFormat) 'Significant Problems*
                  ev.Graphics.DrawString(strProg, PrintLblData, Brushes.Black, 390, 210, New StringFormat) 'Progressing*
                  ev.Graphics.DrawString(strProm, PrintLblData, Brushes.Black, 495, 210, New StringFormat) 'Promotable*
                  ev.Graphics.DrawString(strMP, PrintLblData, Brushes.Black, 610, 210, New StringFormat) 'Must Promote*
                  ev.Graphics.DrawString(strEP, PrintLblData, Brushes.Black, 722, 210, New StringFormat) 'Early Promote*
                  'Print Summary data
                  iPrintRow += 15
                  ' iPrintRow is the top of the row being drawn. Each row is 15 units lower than
                  ' the last, with 2 extra units after rows 12, 14, 32, 42 and 48 and 1 extra unit
                  ' after row 27. Example: a column starts at 252, so row 1 is at 267 and row 12
                  ' is at 252 + 12*15 + 2 = 434.
                  If iSummaryRow = 12 Or iSummaryRow = 14 Or iSummaryRow = 32 Or iSummaryRow = 42 Or iSummaryRow = 48 Then
                     iPrintRow += 2
                  ElseIf iSummaryRow = 27 Then
                     iPrintRow += 1
                  End If

                  ' Column 1 uses x positions 29, 215 and 322, and column 2 uses 416, 606 and 713.
                  If iColumn = 1 Then
                     ' Only the text before the first comma in Name is printed. A Name without a
                     ' comma is printed whole.
                     ev.Graphics.DrawString(Split(rdr.Item("Name"), ",")(0), PrintLblData, Brushes.Black, 29, iPrintRow, New StringFormat) 'Name
                     ' Right returns the whole value when the SSN holds fewer than four
                     ' characters.
                     ev.Graphics.DrawString(Right(rdr.Item("SSN"), 4), PrintLblData, Brushes.Black, 215, iPrintRow, New StringFormat) 'SSN
                     ' A true nob flag prints NOB instead of any trait average. A ReportType other
                     ' than Eval, FitRep or Chief leaves the trait cell blank.
                     If rdr.Item("nob") Then
                        ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                     ElseIf rdr.Item("ReportType") = "Eval" Then
                        ' The calculator receives the open reader positioned on the current
                        ' record.
                        ev.Graphics.DrawString(CalcIndividualEvalTrait(rdr), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                     ElseIf rdr.Item("ReportType") = "FitRep" Then
                        ev.Graphics.DrawString(CalcIndividualFitRepTrait(rdr), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                     ElseIf rdr.Item("ReportType") = "Chief" Then
                        ev.Graphics.DrawString(CalcIndividualChiefTrait(rdr), PrintLblData, Brushes.Black, 322, iPrintRow, New StringFormat)
                     End If
                     ' The check runs after row 49 is drawn, so each column holds 49 rows. With
                     ' the extra spacing, row 49 sits at 252 + 49*15 + 11 = 998. The next record
                     ' then starts column 2 at 267.
                     If iSummaryRow = 48 + 1 Then 'Column Break
                        iColumn = 2
                        iPrintRow = 252
                        iSummaryRow = 0
                     End If
                  Else
                     ' This is the same layout as column 1, shifted right.
                     ev.Graphics.DrawString(Split(rdr.Item("Name"), ",")(0), PrintLblData, Brushes.Black, 416, iPrintRow, New StringFormat) 'Name
                     ev.Graphics.DrawString(Right(rdr.Item("SSN"), 4), PrintLblData, Brushes.Black, 606, iPrintRow, New StringFormat) 'SSN
                     If rdr.Item("nob") Then
                        ev.Graphics.DrawString("NOB", PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                     ElseIf rdr.Item("ReportType") = "Eval" Then
                        ev.Graphics.DrawString(CalcIndividualEvalTrait(rdr), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                     ElseIf rdr.Item("ReportType") = "FitRep" Then
                        ev.Graphics.DrawString(CalcIndividualFitRepTrait(rdr), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                     ElseIf rdr.Item("ReportType") = "Chief" Then
                        ev.Graphics.DrawString(CalcIndividualChiefTrait(rdr), PrintLblData, Brushes.Black, 713, iPrintRow, New StringFormat)
                     End If
                     ' When the second column is full, the state is reset for the next page: page
                     ' 7, column 1, row 0 and top position 252.
                     If iSummaryRow = 48 + 1 Then 'Page Break this column is full.
                        PrintPage = 7
                        iColumn = 1
                        iPrintRow = 252
                        iSummaryRow = 0
                     End If
                  End If
               End If
            End If
            iAdvCnt += 1
         Loop
         Finally
            ' The reader stays Nothing if Open or ExecuteReader failed, so this guard is needed to
            ' avoid a null call there.
            If rdr IsNot Nothing Then rdr.Close()
            cn.Close()
            cn.Dispose()
         End Try
      End If
      ' This runs on both branches, including the one where no connection was ever created.
      cn = Nothing
   End Sub

   ''' <summary>
   ''' Draws only constant labels and form text for page 1; the one value that varies is iPrintCnt
   ''' in the page footer.
   ''' </summary>
   Public Sub NF_SumLtrPage1Text(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
      'Purpose:   Creates the Summary Letter page 1 text.

      'Title
      ev.Graphics.DrawString("FITREP/EVAL SUMMARY LETTER", PrintLblHead, Brushes.Black, 25, 39, New StringFormat)
      ' Coordinates are in page units with y growing downward. Label rows at 68, 99, 131 and 167
      ' sit just above the data rows drawn at 78, 111, 146 and 210 by the page 6 routine.
      ev.Graphics.DrawString("Filename:", PrintLblBody, Brushes.Black, 505, 31, New StringFormat)
      ev.Graphics.DrawString("RCS BUPERS 1610-1", PrintLblBody, Brushes.Black, 687, 17, New StringFormat)
      'Row 1  -  FitRep/Eval of (FLNP, Grade, SSN, UIC)
      ev.Graphics.DrawString("1. Name of Reporting Senior (Blk22)", PrintLblBody, Brushes.Black, 27, 68, New StringFormat)
      ev.Graphics.DrawString("2. Grade (Blk23)", PrintLblBody, Brushes.Black, 256, 68, New StringFormat)
      ev.Graphics.DrawString("3. SSN (Blk27)", PrintLblBody, Brushes.Black, 505, 68, New StringFormat)
      ev.Graphics.DrawString("4. UIC (Blk26)", PrintLblBody, Brushes.Black, 638, 68, New StringFormat)
      'Row 2  -  Regular/Reserve, PayGrade, Promotable Status, Corpsman, Unlimited/Limited, FITREP/EVAL/Cheif, Type (AN, USNA, MIDN, Grad, ECP/V1/V2)
      ev.Graphics.DrawString("5. Paygrade (Blk2)", PrintLblBody, Brushes.Black, 27, 99, New StringFormat)
      ev.Graphics.DrawString("6. Promotion Status (Blk8)", PrintLblBody, Brushes.Black, 256, 99, New StringFormat)
      ev.Graphics.DrawString("7. Desig (Off Only)", PrintLblBody, Brushes.Black, 505, 99, New StringFormat)
      ev.Graphics.DrawString("8. Duty Status (Blk5)", PrintLblBody, Brushes.Black, 638, 99, New StringFormat)
      'Row 3  -  Status, PromZone, (Corpsman, Unlimited/Limited), DutyStat, FITREP/EVAL
      ev.Graphics.DrawString("9. Billet Subcategory (Blk21)", PrintLblBody, Brushes.Black, 27, 131, New StringFormat)
      ev.Graphics.DrawString("10. Report Type (Blk17-19)", PrintLblBody, Brushes.Black, 256, 131, New StringFormat)
      ev.Graphics.DrawString("11. MBR UIC (Enl Only)", PrintLblBody, Brushes.Black, 505, 131, New StringFormat)
      ev.Graphics.DrawString("12. Rpt End Date (Blk15)", PrintLblBody, Brushes.Black, 638, 131, New StringFormat)
      'Row 4  -  Breakout
      ev.Graphics.DrawString("13. BREAKOUT", PrintLblBody, Brushes.Black, 27, 167, New StringFormat)
      ev.Graphics.DrawString("Significant Problems", PrintLblBody, Brushes.Black, 232, 173, New StringFormat)
      ev.Graphics.DrawString("Progressing", PrintLblBody, Brushes.Black, 366, 173, New StringFormat)
      ev.Graphics.DrawString("Promotable", PrintLblBody, Brushes.Black, 480, 173, New StringFormat)
      ev.Graphics.DrawString("Must Promote", PrintLblBody, Brushes.Black, 589, 173, New StringFormat)
      ev.Graphics.DrawString("Early Promote", PrintLblBody, Brushes.Black, 702, 173, New StringFormat)
      'Row 5  -  Total
      ev.Graphics.DrawString("TOTAL", PrintLblBody, Brushes.Black, 27, 214, New StringFormat)
      'Report Table Header
      ev.Graphics.DrawString("Last Name (ALPHA Order)", PrintLblBody, Brushes.Black, 46, 249, New StringFormat)
      ' The table header at y 249 sits just above the first data row, which the page 6 routine
      ' draws at 252 + 15 = 267.
      ev.Graphics.DrawString("SSN (Last 4)", PrintLblBody, Brushes.Black, 213, 249, New StringFormat)
      ev.Graphics.DrawString("Trait Average", PrintLblBody, Brushes.Black, 316, 249, New StringFormat)
      ' These three headings repeat the left-hand set at the column-2 x positions used for data
      ' (416, 606 and 713).
      ev.Graphics.DrawString("Last Name (ALPHA Order)", PrintLblBody, Brushes.Black, 437, 249, New StringFormat)
      ev.Graphics.DrawString("SSN (Last 4)", PrintLblBody, Brushes.Black, 603, 249, New StringFormat)
      ev.Graphics.DrawString("Trait Average", PrintLblBody, Brushes.Black, 709, 249, New StringFormat)
      'Row a  -  Submitted On Time
      ev.Graphics.DrawString("REPORT SUBMITTED ON TIME:", PrintLblBody, Brushes.Black, 27, 633, New StringFormat)
      ev.Graphics.DrawString("YES", PrintLblBody, Brushes.Black, 223, 633, New StringFormat)
      ev.Graphics.DrawString("NO*", PrintLblBody, Brushes.Black, 289, 633, New StringFormat)
      ev.Graphics.DrawString("* ATTACH LETTER TO NAVPERSCOM EXPLAINING REASON", PrintLblBody, Brushes.Black, 27, 654, New StringFormat)
      ev.Graphics.DrawString("FOR LATE SUBMISSION.", PrintLblBody, Brushes.Black, 27, 666, New StringFormat)
      ev.Graphics.DrawString("NUMBER OF INDIVIDUALS", PrintLblBody, Brushes.Black, 546, 670, New StringFormat)
      'Row b  -  Signature
      ev.Graphics.DrawString("Signature of Reporting Senior (Sign and Date)", PrintLblBody, Brushes.Black, 27, 685, New StringFormat)
      ev.Graphics.DrawString("SUMMARY GROUP AVERAGE", PrintLblBody, Brushes.Black, 530, 703, New StringFormat)
      ev.Graphics.DrawString("Date:", PrintLblBody, Brushes.Black, 233, 713, New StringFormat) 'signature date
      'Row c  -  Signature
      ev.Graphics.DrawString("CONTINUATION SHEET", PrintLblBody, Brushes.Black, 639, 740, New StringFormat)
      'Row d  -  ISIC Address
      ev.Graphics.DrawString("ISIC Address", PrintLblBody, Brushes.Black, 27, 801, New StringFormat)
      ev.Graphics.DrawString("ISIC UIC", PrintLblBody, Brushes.Black, 233, 801, New StringFormat)
      'Row d  -  Recommendation
      ev.Graphics.DrawString("NAVPERSCOM USE ONLY", PrintLblSubHead, Brushes.Black, 480, 800, New StringFormat)
      ev.Graphics.DrawString("Created by: NAVFIT98A", PrintLblRecom, Brushes.Black, 702, 803, New StringFormat)
      ev.Graphics.DrawString("Version: 2.2.0.30", PrintLblRecom, Brushes.Black, 730, 813, New StringFormat)
      ev.Graphics.DrawString("Date Received by NAVPERSCOM:", PrintLblBody, Brushes.Black, 480, 844, New StringFormat)
      'Row f  -  Reporting Senior
      ev.Graphics.DrawString("Reporting Senior Address", PrintLblBody, Brushes.Black, 27, 902, New StringFormat)
      ev.Graphics.DrawString("Accepted", PrintLblBody, Brushes.Black, 528, 898, New StringFormat)
      ev.Graphics.DrawString("Rejected/Resubmission Required", PrintLblBody, Brushes.Black, 528, 935, New StringFormat)
      ev.Graphics.DrawString("(Signature and Date)", PrintLblBody, Brushes.Black, 492, 968, New StringFormat)
      'Row g  -  Members E-Mail
      ev.Graphics.DrawString("E-Mail:", PrintLblBody, Brushes.Black, 27, 1004, New StringFormat)
      ev.Graphics.DrawString("Phone:", PrintLblBody, Brushes.Black, 27, 1016, New StringFormat)
      'Row h  -  Created
      ev.Graphics.DrawString("Created:", PrintLblBody, Brushes.Black, 27, 1028, New StringFormat)
      ' Str puts a leading space before a non-negative number, so the text reads "Page 1 of"
      ' followed by two spaces and the count.
      ev.Graphics.DrawString("Page 1 of " & Str(iPrintCnt), PrintLblBody, Brushes.Black, 742, 1028, New StringFormat)
      ev.Graphics.DrawString("NAVPERS 1610/1 (08-10) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE", PrintLblBody, Brushes.Black, 27, 1040, New StringFormat)
   End Sub

End Module
