' Prints the data for the second page of the Chief report by reading one Reports row, chosen by
' the id in NF_Main.tbRptId, and drawing its fields at fixed positions on the page being printed.
' Scale fields (eo, team, mil, promotionrecom) become an "X" in one of six columns, selected by a
' value from 0 to 5. The positive competency marks are averaged for this report alone, and also
' combined with the folder totals that NF_Main holds after CalcChiefFolderTraits runs. Long
' comments go to PrintComments. The font for them depends on the stored comment pitch.
Partial Module Print

    Sub NF_ChiefPage2Data(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim DbString As String
        Dim cn As OleDb.OleDbConnection
        Dim cmd As New OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader = Nothing
        ' cntr and sum collect the positive competency marks. They feed both the report average
        ' and the combined folder average.
        Dim cntr As Integer
        Dim sum As Integer
        Dim average As Double
        Dim i As Double
        ' fam and rs are layout rectangles, so that long text wraps inside a fixed box instead of
        ' running across the form.
        Dim fam As RectangleF
        Dim rs As RectangleF

        cntr = 0
        sum = 0
        average = 0

        ' Open the connection to the table containing the record
        If Len(My.Settings.DBPath) > 0 Then
            ' The whole data section depends on a configured database path. When DBPath is empty,
            ' nothing is queried and no data is drawn on this page.
            DbString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            ' CInt turns the textbox text into an integer id before it goes into the query, so
            ' non-numeric text throws here, before any connection is opened.
            Dim SQLString As String = "Select * from Reports where ReportId = " & CInt(NF_Main.tbRptId.Text)
            cn = New OleDb.OleDbConnection(DbString)
            ' The Finally block closes the reader and the connection even if a field read or a
            ' draw call throws partway through the page.
            Try
            cn.Open()
            ' Create command to retrieve the record
            cmd.Connection = cn
            cmd.CommandText = SQLString
            'Extract the data 
            myReader = cmd.ExecuteReader

            ' Each row that is returned draws onto the same fixed coordinates of this one page.
            While myReader.Read()
                'Upper Header
                'Print the Name
                If Not IsDBNull(myReader.Item("name")) Then
                    ev.Graphics.DrawString(myReader.Item("name"), PrintLblData, Brushes.Black, 29, 46, New StringFormat)
                End If

                'Print the Rate
                If Not IsDBNull(myReader.Item("rate")) Then
                    ev.Graphics.DrawString(myReader.Item("rate"), PrintLblData, Brushes.Black, 407, 46, New StringFormat)
                End If

                'Print the Desig
                If Not IsDBNull(myReader.Item("desig")) Then
                    ev.Graphics.DrawString(myReader.Item("Desig"), PrintLblData, Brushes.Black, 498, 46, New StringFormat)
                End If

                'Print the SSN
                If Not IsDBNull(myReader.Item("ssn")) Then
                    ' The stored value is split into 3, 2 and 4 characters with dashes, so
                    ' "ABCDEFGHI" prints as "ABC-DE-FGHI".
                    ev.Graphics.DrawString(Mid(myReader.Item("SSN"), 1, 3) + "-" + Mid(myReader.Item("SSN"), 4, 2) + "-" + Mid(myReader.Item("SSN"), 6, 4), PrintLblData, Brushes.Black, 637, 46, New StringFormat)
                End If

                'Print the eo check
                If Not IsDBNull(myReader.Item("eo")) Then
                    ' Values 0 to 5 place the X in one of six columns on row y=193. Any other
                    ' value matches no Case and draws nothing.
                    Select Case (myReader.Item("eo"))
                        Case 0
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 193, New StringFormat)
                        Case 1
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 193, New StringFormat)
                        Case 2
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 193, New StringFormat)
                        Case 3
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 193, New StringFormat)
                        Case 4
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 193, New StringFormat)
                        Case 5
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 193, New StringFormat)
                    End Select
                End If

                'Competencies Section
                'Print the team check
                If Not IsDBNull(myReader.Item("team")) Then
                    ' Same six-column layout as eo, drawn on row y=286.
                    Select Case (myReader.Item("team"))
                        Case 0
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 286, New StringFormat)
                        Case 1
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 286, New StringFormat)
                        Case 2
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 286, New StringFormat)
                        Case 3
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 286, New StringFormat)
                        Case 4
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 286, New StringFormat)
                        Case 5
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 286, New StringFormat)
                    End Select
                End If

                'Print the mil check
                If Not IsDBNull(myReader.Item("mil")) Then
                    ' Same six-column layout, drawn on row y=388.
                    Select Case (myReader.Item("mil"))
                        Case 0
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 388, New StringFormat)
                        Case 1
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 388, New StringFormat)
                        Case 2
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 388, New StringFormat)
                        Case 3
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 388, New StringFormat)
                        Case 4
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 388, New StringFormat)
                        Case 5
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 388, New StringFormat)
                    End Select
                End If

                'Count the number of marks and keep a sum on page 2

                If Not IsDBNull(myReader.Item("prof")) Then
                    ' Only marks above zero count toward the average, so a 0 still draws its X but
                    ' is left out. Example: prof=3, eo=0, mil=4, team=5, mis null, lead=2, tac=0
                    ' gives cntr=4 and sum=14.
                    If myReader.Item("prof") > 0 Then
                        cntr = cntr + 1
                        sum = sum + myReader.Item("prof")
                    End If
                End If
                If Not IsDBNull(myReader.Item("eo")) Then
                    If myReader.Item("eo") > 0 Then
                        cntr = cntr + 1
                        sum = sum + myReader.Item("eo")
                    End If
                End If
                If Not IsDBNull(myReader.Item("mil")) Then
                    If myReader.Item("mil") > 0 Then
                        cntr = cntr + 1
                        sum = sum + myReader.Item("mil")
                    End If
                End If
                If Not IsDBNull(myReader.Item("team")) Then
                    If myReader.Item("team") > 0 Then
                        cntr = cntr + 1
                        sum = sum + myReader.Item("team")
                    End If
                End If
                If Not IsDBNull(myReader.Item("mis")) Then
                    If myReader.Item("mis") > 0 Then
                        cntr = cntr + 1
                        sum = sum + myReader.Item("mis")
                    End If
                End If
                If Not IsDBNull(myReader.Item("lead")) Then
                    If myReader.Item("lead") > 0 Then
                        cntr = cntr + 1
                        sum = sum + myReader.Item("lead")
                    End If
                End If
                If Not IsDBNull(myReader.Item("tac")) Then
                    If myReader.Item("tac") > 0 Then
                        cntr = cntr + 1
                        sum = sum + myReader.Item("tac")
                    End If
                End If

                ' This guard avoids dividing by zero. With no positive marks the average stays 0
                ' and prints as "0.00".
                If cntr > 0 Then
                    average = sum / cntr
                End If

                'Calculate the average for competencies
                ev.Graphics.DrawString(average.ToString("f"), PrintLblData, Brushes.Black, 143, 951, New StringFormat)


                ' The "f" format prints two decimals, so the example sum of 14 over 4 marks shows
                ' as "3.50".
                i = 0
                'Print the Chief Trait Average
                CalcChiefFolderTraits()
                ' CalcChiefFolderTraits is called just before the folder count and sum text boxes
                ' are read. The folder totals and this report's marks are pooled before dividing.
                ' Example: folder sum 20 over 6, plus 14 over 4, gives 34/10, which prints "3.40".
                If CInt(NF_Main.tbFolderTraitCnt.Text) > 0 Then
                    i = (CInt(NF_Main.tbFolderTraitSum.Text) + sum) / (CInt(NF_Main.tbFolderTraitCnt.Text) + cntr)
                    ev.Graphics.DrawString(i.ToString("f"), PrintLblData, Brushes.Black, 330, 951, New StringFormat)
                Else
                    ' When the folder count is zero, the combined figure falls back to this
                    ' report's own average.
                    ev.Graphics.DrawString(average.ToString("f"), PrintLblData, Brushes.Black, 330, 951, New StringFormat)
                End If


                'Print the Promotional Recommendation
                If Not IsDBNull(myReader.Item("recommenda")) Then
                    ' Drawing into a 123 by 50 rectangle wraps the recommendation text inside its
                    ' box.
                    fam = New RectangleF(512, 413, 123, 50)
                    ev.Graphics.DrawString(myReader.Item("recommenda"), PrintLblData2, Brushes.Black, fam)
                End If

                If Not IsDBNull(myReader.Item("recommendb")) Then
                    fam = New RectangleF(644, 413, 123, 50)
                    ev.Graphics.DrawString(myReader.Item("recommendb"), PrintLblData2, Brushes.Black, fam)
                End If

                If Not IsDBNull(myReader.Item("comments")) Then
                    If Not IsDBNull(myReader.Item("commentspitch")) Then
                        If Len(Trim(myReader.Item("commentspitch"))) > 0 Then
                            ' A pitch whose first two characters read as 12 selects PrintLblLarge
                            ' with 84. Every other case, including an empty or null pitch, uses
                            ' PrintLblSmall with 92. CDbl throws if those two characters are not
                            ' numeric.
                            If CDbl(Mid(myReader.Item("CommentsPitch"), 1, 2)) = 12 Then
                                PrintComments(sender, ev, 45, 482, myReader.Item("comments"), PrintLblLarge, 84, "Chief")
                            Else
                                PrintComments(sender, ev, 45, 482, myReader.Item("comments"), PrintLblSmall, 92, "Chief")
                            End If
                        Else
                            PrintComments(sender, ev, 45, 482, myReader.Item("comments"), PrintLblSmall, 92, "Chief")
                        End If
                    Else
                        PrintComments(sender, ev, 45, 482, myReader.Item("comments"), PrintLblSmall, 92, "Chief")
                    End If

                End If

                'Print the Promotion Recommendation 
                If Not IsDBNull(myReader.Item("promotionrecom")) Then
                    ' Same 0 to 5 column choice, here with columns about 70 units apart on row
                    ' y=827.
                    Select Case myReader.Item("promotionrecom")
                        Case 0
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 137, 827, New StringFormat)
                        Case 1
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 207, 827, New StringFormat)
                        Case 2
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 278, 827, New StringFormat)
                        Case 3
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 349, 827, New StringFormat)
                        Case 4
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 419, 827, New StringFormat)
                        Case 5
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 489, 827, New StringFormat)
                    End Select
                End If

                'Print the SummarySP
                ev.Graphics.DrawString(myReader.Item("summarysp").ToString(), PrintLblData, Brushes.Black, 206, 864, New StringFormat)
                ' These summary fields use ToString instead of a null check, because
                ' DBNull.ToString returns an empty string and so draws nothing visible.
                ev.Graphics.DrawString(myReader.Item("summaryprog").ToString(), PrintLblData, Brushes.Black, 277, 864, New StringFormat)
                ev.Graphics.DrawString(myReader.Item("summaryprom").ToString(), PrintLblData, Brushes.Black, 348, 864, New StringFormat)
                ev.Graphics.DrawString(myReader.Item("summarymp").ToString(), PrintLblData, Brushes.Black, 418, 864, New StringFormat)
                ev.Graphics.DrawString(myReader.Item("summaryep").ToString(), PrintLblData, Brushes.Black, 488, 864, New StringFormat)

                'Reported SeniorInformation - Address
                If Not IsDBNull(myReader.Item("rsaddress")) Then
                    ' The address is drawn inside a 217 by 75 box, so it wraps within that area.
                    rs = New RectangleF(538, 803, 217, 75)
                    ev.Graphics.MeasureString(myReader.Item("rsaddress"), PrintLblAddr, New SizeF(217, 75))
                    ev.Graphics.DrawString(myReader.Item("rsaddress"), PrintLblAddr, Brushes.Black, rs)
                End If

                'Print the Memoranda
                If Not IsDBNull(myReader.Item("rsinfo")) Then
                    ' The memoranda text is drawn from a single point with no bounding box, so it
                    ' does not wrap.
                    ev.Graphics.DrawString(myReader.Item("rsinfo"), PrintLblMemo, Brushes.Black, 28, 1016, New StringFormat)
                End If

                'Print the statement check
                If myReader.Item("statementyes") = -1 Then
                    ' Only a value equal to -1, which is Visual Basic's numeric True, marks the
                    ' yes box. The no box below follows the same rule.
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 547, 911, New StringFormat)
                End If
                If myReader.Item("statementno") = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 757, 911, New StringFormat)
                End If
            End While

            Finally
            ' The reader is Nothing when Open or ExecuteReader failed, so it is closed only if it
            ' was created.
            If myReader IsNot Nothing Then myReader.Close()
            cn.Close()
            cn.Dispose()
            End Try
        End If
        cn = Nothing
    End Sub

End Module
