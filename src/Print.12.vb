' Draws one evaluation report's stored data onto a print page: a header, trait marks, trait
' averages, recommendations, comments, and the summary and signature blocks. NF_EvalPage2Data
' builds an OLE DB connection from My.Settings and reads the Reports row whose ReportId is in
' NF_Main.tbRptId. It places each field at fixed page coordinates with the fonts PrintLblData,
' PrintLblData2, PrintLblAddr, PrintLblLarge, PrintLblSmall and PrintLblMulti. Long text goes to
' PrintComments and PrintMemo. The overall average needs Procedures.CalcEvalFolderTraits to run
' first, and NF_Main's folder text boxes are read right after it.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports Microsoft.VisualBasic.PowerPacks

Partial Module Print

#Region "NAVPERS 1616 Fitness Report Printing"
    ''' <summary>
    ''' Has the PrintPageEventArgs signature, so it can serve as a PrintPage handler, and it draws
    ''' only through ev.Graphics. Each call opens and closes its own connection. If
    ''' My.Settings.DBPath is empty, nothing is queried or drawn.
    ''' </summary>
    Sub NF_EvalPage2Data(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        '*****************************************************************************************
        'Procedure : NF_EvalPage2Data
        'Purpose   : This routine prints the Evaluation Report's traits and recommendations.
        'Called By : Sub OpenEvalReport
        'Calls     : 
        'Date      : 07.07.06
        'Revision  :
        '*****************************************************************************************

        'Database used in this procedure
        Dim sqlstring As String
        ' The query text is built in sqlstmt1 and then copied to sqlstring, which is the one given
        ' to the command.
        Dim sqlstmt1 As String
        Dim ConnString As String
        Dim EvalCon As OleDbConnection
        Dim EvalCmd As New OleDbCommand
        Dim eval As OleDbDataReader
        ' colcnt and colsum are set once here and never reset inside the read loop, so they add up
        ' across every row the reader returns.
        Dim colcnt As Integer = 0
        Dim colsum As Integer = 0
        ' Holds the mean of the traits scored above zero; it stays 0.0 until at least one trait
        ' counts.
        Dim colavg As Double = 0.0

        '-------------------
        'Report Header Block
        '-------------------
        If Len(My.Settings.DBPath) > 0 Then

            'Create database connection
            ConnString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

            'Query database to get report data
            sqlstmt1 = "Select * from Reports where ReportId = " & CInt(NF_Main.tbRptId.Text)
            ' CInt(NF_Main.tbRptId.Text) throws on non-numeric text before any connection is
            ' opened.
            sqlstring = sqlstmt1

            ' The connection is opened here and closed after the loop. The reader must stay on
            ' this open connection while rows are read.
            EvalCon = New OleDbConnection(ConnString)
            EvalCon.Open()
            EvalCmd.Connection = EvalCon
            EvalCmd.CommandText = sqlstring
            eval = EvalCmd.ExecuteReader

            ' Each row returned is drawn at the same coordinates, so two matching rows would print
            ' on top of each other.
            Do While eval.Read

                ' Name (Lastname,Firstname MI.)
                If Not IsDBNull(eval("name")) Then ev.Graphics.DrawString(eval("name"), PrintLblData, Brushes.Black, 29, 46, New StringFormat)

                'Rate
                If Not IsDBNull(eval("rate")) Then ev.Graphics.DrawString(eval("rate"), PrintLblData, Brushes.Black, 407, 46, New StringFormat)

                'Des/Rating
                If Not IsDBNull(eval("desig")) Then ev.Graphics.DrawString(eval("Desig"), PrintLblData, Brushes.Black, 498, 46, New StringFormat)

                'SSN
                If Not IsDBNull(eval("ssn")) Then ev.Graphics.DrawString(Mid(eval("SSN"), 1, 3) & "-" & Mid(eval("SSN"), 4, 2) & "-" & Mid(eval("SSN"), 6, 4), PrintLblData, Brushes.Black, 637, 46, New StringFormat)


                '-------------------------
                'Comparative Assessment of
                '-------------------------

                'Teamwork
                If Not IsDBNull(eval("team")) Then

                    ' Maps a value of 0 to 5 to the x position of the box marked with an X on the
                    ' row at y 159. Any other value draws nothing.
                    Select Case eval("team")

                        '-----------------------------------------------------------------------------------------------------------------------------------------
                        'Teamwork can have a value of 0 or more.  The if statement below says that if teamwork is greater than zero then add 1 to the colcnt.  
                        '-----------------------------------------------------------------------------------------------------------------------------------------
                        Case 0 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 159, New StringFormat)
                        ' For example, a team value of 1 puts the X at x 283. A value of 0 still
                        ' gets an X at x 105, but it is left out of the averages below.
                        Case 1 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 159, New StringFormat)
                        Case 2 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 159, New StringFormat)
                        Case 3 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 159, New StringFormat)
                        Case 4 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 159, New StringFormat)
                        Case 5 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 159, New StringFormat)

                    End Select

                End If

                'Leadership
                If Not IsDBNull(eval("lead")) Then

                    ' Uses the same six x positions as teamwork, on the row at y 328.
                    Select Case eval("lead")
                        Case 0 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 328, New StringFormat)
                        Case 1 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 328, New StringFormat)
                        Case 2 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 328, New StringFormat)
                        Case 3 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 328, New StringFormat)
                        Case 4 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 328, New StringFormat)
                        Case 5 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 328, New StringFormat)
                    End Select

                End If

                'Professional Knowledge
                If Not IsDBNull(eval("prof")) Then
                    ' Each trait from here on counts toward the average only when it is non-null
                    ' and above zero. For example, prof 4, qual 3, team 0 and the rest null give
                    ' colcnt 2 and colsum 7.
                    If eval("prof") > 0 Then
                        colcnt += 1
                        colsum += eval("prof")
                    End If
                End If

                'Quality of Work
                If Not IsDBNull(eval("qual")) Then
                    If eval("qual") > 0 Then
                        colcnt += 1
                        colsum += eval("qual")
                    End If
                End If

                'Judgement
                If Not IsDBNull(eval("eo")) Then
                    If eval("eo") > 0 Then
                        colcnt += 1
                        colsum += eval("eo")
                    End If
                End If

                'Military Appearance
                If Not IsDBNull(eval("mil")) Then
                    If eval("mil") > 0 Then
                        colcnt += 1
                        colsum += eval("mil")
                    End If
                End If

                'Physical Readiness
                If Not IsDBNull(eval("pa")) Then
                    If eval("pa") > 0 Then
                        colcnt += 1
                        colsum += eval("pa")
                    End If
                End If

                'Team Work
                If Not IsDBNull(eval("team")) Then
                    ' Teamwork and leadership are counted again here for the average, separately
                    ' from the X marks drawn earlier.
                    If eval("team") > 0 Then
                        colcnt += 1
                        colsum += eval("team")
                    End If
                End If

                'Leadership
                If Not IsDBNull(eval("lead")) Then
                    If eval("lead") > 0 Then
                        colcnt += 1
                        colsum += eval("lead")
                    End If
                End If

                ' The guard avoids dividing by zero. With no scored trait, colavg keeps 0.0, or
                ' the value it held from an earlier row.
                If colcnt > 0 Then
                    ' In the example above, 7 / 2 gives 3.5, which the "f" format prints as 3.50
                    ' under a culture with two decimal digits.
                    colavg = colsum / colcnt
                End If

                ev.Graphics.DrawString(colavg.ToString("f"), PrintLblData, Brushes.Black, 63, 408, New StringFormat)

                'Recommendations A
                If Not IsDBNull(eval("recommenda")) Then
                    ' Drawing into a RectangleF wraps the text inside this 145 by 50 box instead
                    ' of running it along one line.
                    Dim RectF As New RectangleF(156, 394, 145, 50)
                    ev.Graphics.DrawString(eval("recommenda"), PrintLblData2, Brushes.Black, RectF)
                End If

                'Recommendations B
                If Not IsDBNull(eval("recommendb")) Then
                    ' Same box size as recommendation A, shifted 148 units to the right.
                    Dim RectF As New RectangleF(304, 394, 145, 50)
                    ev.Graphics.DrawString(eval("recommendb"), PrintLblData2, Brushes.Black, RectF)
                End If

                'Rater Signed By
                If Not IsDBNull(eval("rater")) Then
                    ev.Graphics.DrawString(eval("rater"), PrintLblData, Brushes.Black, 449, 413, New StringFormat)
                End If

                '----------
                'Comments
                '----------
                If Not IsDBNull(eval("comments")) Then 'If eval comments not empty

                    ' The comment font depends on commentspitch. A null or blank value gives
                    ' PrintLblSmall with the argument 92, and text starting with "12" gives
                    ' PrintLblLarge with 84.
                    If Not IsDBNull(eval("commentspitch")) Then 'If commentspitch column containing value

                        'Check to see if user updated font size and clicked print button.
                        If Len(Trim(eval("commentspitch"))) > 0 Then 'If user changed font size and clicked print button

                            'Determine font size and print comment accordingly
                            If CDbl(Mid(eval("CommentsPitch"), 1, 2)) = 12.0 Then
                                ' Mid takes the first two characters, so "12" followed by any text
                                ' parses as 12.0. CDbl throws if those two characters are not
                                ' numeric.
                                PrintComments(sender, ev, 45, 463, eval("comments"), PrintLblLarge, 84, "Eval")
                            Else
                                ' Any other leading number, such as "10", falls back to the small
                                ' font.
                                PrintComments(sender, ev, 45, 463, eval("comments"), PrintLblSmall, 92, "Eval")
                            End If

                        Else 'If user did not change font size then print in default size

                            PrintComments(sender, ev, 45, 463, eval("comments"), PrintLblSmall, 92, "Eval")

                        End If

                    Else 'If commentspitch column is empty

                        'If empty then print in default font size (Alternate between Small.Font on a fitness report.
                        PrintComments(sender, ev, 45, 463, eval("comments"), PrintLblSmall, 92, "Eval")

                    End If

                End If
                '-------------
                'end comments
                '-------------

                '-----------------------------
                'Print qualifications comment
                '-----------------------------
                PrintMemo(sender, ev, 28, 748, eval("qualifications"), PrintLblMulti, 92, "Eval", 2)


                '------------------
                'End of Report Box
                '------------------

                'Statement Recommending Retention In The Naval Service
                If eval("retentionno") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 637, 797, New StringFormat)
                ' A value of -1, which is how VB represents True as a number, marks the box. Any
                ' other value leaves it empty.
                If eval("retentionyes") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 748, 797, New StringFormat)

                'Advancement Recommendation
                If Not IsDBNull(eval("promotionrecom")) Then

                    ' Advancement values 0 to 5 map to columns about 70 units apart on the row at
                    ' y 827. Other values draw nothing.
                    Select Case eval("promotionrecom")
                        Case 0 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 137, 827, New StringFormat)
                        Case 1 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 207, 827, New StringFormat)
                        Case 2 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 278, 827, New StringFormat)
                        Case 3 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 349, 827, New StringFormat)
                        Case 4 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 419, 827, New StringFormat)
                        Case 5 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 489, 827, New StringFormat)
                    End Select

                End If

                'Summary:Special
                ev.Graphics.DrawString(eval("summarysp").ToString(), PrintLblData, Brushes.Black, 206, 864, New StringFormat)

                'Summary:Progressed
                ev.Graphics.DrawString(eval("summaryprog").ToString(), PrintLblData, Brushes.Black, 277, 864, New StringFormat)

                'Summary:Promotable
                ev.Graphics.DrawString(eval("summaryprom").ToString(), PrintLblData, Brushes.Black, 348, 864, New StringFormat)

                'Summary:Must Promote
                ev.Graphics.DrawString(eval("summarymp").ToString(), PrintLblData, Brushes.Black, 418, 864, New StringFormat)

                'Summary:Early Promot
                ev.Graphics.DrawString(eval("summaryep").ToString(), PrintLblData, Brushes.Black, 488, 864, New StringFormat)

                'Reporting Senior Service, Grade and Title
                If Not IsDBNull(eval("rsaddress")) Then
                    ' The reporting senior's address wraps inside a 250 by 120 box in
                    ' PrintLblAddr.
                    Dim RectF As New RectangleF(538, 834, 250, 120)
                    ev.Graphics.MeasureString(eval("rsaddress"), PrintLblAddr, New SizeF(250, 120))
                    ev.Graphics.DrawString(eval("rsaddress"), PrintLblAddr, Brushes.Black, RectF)
                End If

                'Senior's Name
                If Not IsDBNull(eval("seniorrater")) Then
                    ' Printed at the left margin, at y 937.
                    ev.Graphics.DrawString(eval("seniorrater"), PrintLblData, Brushes.Black, 28, 937, New StringFormat)
                End If

                'Average for All Traits
                Dim TraitAvg As Double = 0.0
                ' Called before the NF_Main folder text boxes are read, so whatever it sets there
                ' is what the average below uses.
                Procedures.CalcEvalFolderTraits()
                If CInt(NF_Main.tbFolderTraitCnt.Text) > 0 Then
                    ' Pools the folder totals with this report's counted traits. For example, a
                    ' folder sum of 30 over 10 traits plus colsum 7 over colcnt 2 gives 37 / 12,
                    ' about 3.08. CInt throws if a text box is not numeric.
                    TraitAvg = (CInt(NF_Main.tbFolderTraitSum.Text) + colsum) / (CInt(NF_Main.tbFolderTraitCnt.Text) + colcnt)
                    ev.Graphics.DrawString(TraitAvg.ToString("f"), PrintLblData, Brushes.Black, 570, 932, New StringFormat)
                Else
                    ' With a folder trait count of zero, only this report's average is printed, at
                    ' the same spot.
                    ev.Graphics.DrawString(colavg.ToString("f"), PrintLblData, Brushes.Black, 570, 932, New StringFormat)
                End If

                'Not Observed
                If eval("statementyes") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 176, 979, New StringFormat)

                'Observed Traits
                If eval("statementno") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 387, 979, New StringFormat)

                ' rsinfo wraps in a 284 by 50 box using the larger font.
                If Not IsDBNull(eval("rsinfo")) Then
                    Dim RectF As New RectangleF(427, 973, 284, 50)
                    ev.Graphics.MeasureString(eval("rsinfo"), PrintLblLarge, New SizeF(284, 50))
                    ev.Graphics.DrawString(eval("rsinfo"), PrintLblLarge, Brushes.Black, RectF)
                End If
            Loop

            ' The reader is closed before its connection, since the connection cannot be closed
            ' cleanly while the reader is still using it.
            eval.Close()
            EvalCon.Close()
            ' Dispose releases the connection's resources after the close, once every row has been
            ' drawn.
            EvalCon.Dispose()

        End If

        '--------------------END BLOCK 5.  END OF REPORT-------------------------------

        EvalCon = Nothing

    End Sub
#End Region

End Module
