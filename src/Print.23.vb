' Prints the second page of a report form from one database record, and provides two word-wrapping
' helpers for long text. NF_FitRepPage2Data has the PrintPage event signature: it opens an OLE DB
' connection from the provider and path in My.Settings, selects the Reports row whose ReportId
' comes from NF_Main.tbRptId, and draws each field at fixed page coordinates in the PrintLbl
' fonts. It also averages the positive trait scores, pools them with folder totals read from
' NF_Main text boxes, and passes the comments text to PrintComments. PrintComments and PrintMemo
' share one line-splitting loop and differ only in line spacing and line limit.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports VB = Microsoft.VisualBasic

Partial Module Print

    Public Sub NF_FitRepPage2Data(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim dbPath As String
        Dim myConnection As System.Data.OleDb.OleDbConnection
        Dim avgTraits As Double
        Dim TraitCount, TraitSum As Integer

        Dim myCommand As New System.Data.OleDb.OleDbCommand()
        Dim myReader As System.Data.OleDb.OleDbDataReader = Nothing

        ' The counters start at zero, so a record with no positive trait prints an average of
        ' zero.
        TraitCount = 0
        TraitSum = 0
        avgTraits = 0
        ' With no database path set, the whole body is skipped and the page gets no data.
        If Len(My.Settings.DBPath) > 0 Then
            dbPath = "Provider=" & _
            My.Settings.DBProvider & _
            ";Data Source=" & _
            My.Settings.DBPath

            ' CInt throws if the text box isn't numeric, and this happens before any connection is
            ' opened.
            Dim SelectCommand = "Select * from Reports where ReportId = " & CInt(NF_Main.tbRptId.Text)

            myConnection = New System.Data.OleDb.OleDbConnection(dbPath)
            ' The Finally block closes the reader, when one was created, and the connection, even
            ' if the query or a drawing call throws.
            Try
            myConnection.Open()

            myCommand.Connection = myConnection
            myCommand.CommandText = SelectCommand

            myReader = myCommand.ExecuteReader()

            While (myReader.Read)
                If Not IsDBNull(myReader("name")) Then ev.Graphics.DrawString(myReader("name"), PrintLblData, Brushes.Black, 29, 46, New StringFormat())
                If Not IsDBNull(myReader("rate")) Then ev.Graphics.DrawString(myReader("rate"), PrintLblData, Brushes.Black, 407, 46, New StringFormat())
                If Not IsDBNull(myReader("desig")) Then ev.Graphics.DrawString(myReader("Desig"), PrintLblData, Brushes.Black, 498, 46, New StringFormat())
                ' The ssn value is split into its first 3, next 2 and next 4 characters joined by
                ' dashes, so ABCDEFGHI prints as ABC-DE-FGHI.
                If Not IsDBNull(myReader("ssn")) Then ev.Graphics.DrawString(Mid(myReader("SSN"), 1, 3) & "-" & Mid(myReader("SSN"), 4, 2) & "-" & Mid(myReader("SSN"), 6, 4), PrintLblData, Brushes.Black, 637, 46, New StringFormat())
                If Not IsDBNull(myReader("lead")) Then
                    ' Values 0 through 5 each place an X at their own horizontal position on one
                    ' row; any other value marks nothing.
                    Select Case myReader("lead")
                        Case 0 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 245, New StringFormat())
                        Case 1 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 245, New StringFormat())
                        Case 2 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 245, New StringFormat())
                        Case 3 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 245, New StringFormat())
                        Case 4 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 245, New StringFormat())
                        Case 5 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 245, New StringFormat())
                    End Select
                End If
                If Not IsDBNull(myReader("tac")) Then
                    ' This uses the same six-position marking as lead, on a lower row.
                    Select Case myReader("tac")
                        Case 0 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 378, New StringFormat())
                        Case 1 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 378, New StringFormat())
                        Case 2 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 378, New StringFormat())
                        Case 3 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 378, New StringFormat())
                        Case 4 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 378, New StringFormat())
                        Case 5 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 378, New StringFormat())
                    End Select
                End If

                ' Each of the seven trait columns counts only when it is non-null and above zero,
                ' so a zero is left out of the average even though it still marks a box for lead
                ' and tac.
                If Not IsDBNull(myReader("prof")) Then
                    If myReader("prof") > 0 Then
                        TraitCount += 1
                        TraitSum += myReader("prof")
                    End If
                End If
                If Not IsDBNull(myReader("eo")) Then
                    If myReader("eo") > 0 Then
                        TraitCount += 1
                        TraitSum += myReader("eo")
                    End If
                End If
                If Not IsDBNull(myReader("mil")) Then
                    If myReader("mil") > 0 Then
                        TraitCount += 1
                        TraitSum += myReader("mil")
                    End If
                End If
                If Not IsDBNull(myReader("team")) Then
                    If myReader("team") > 0 Then
                        TraitCount += 1
                        TraitSum += myReader("team")
                    End If
                End If
                If Not IsDBNull(myReader("mis")) Then
                    If myReader("mis") > 0 Then
                        TraitCount += 1
                        TraitSum += myReader("mis")
                    End If
                End If
                If Not IsDBNull(myReader("lead")) Then
                    If myReader("lead") > 0 Then
                        TraitCount += 1
                        TraitSum += myReader("lead")
                    End If
                End If
                If Not IsDBNull(myReader("tac")) Then
                    If myReader("tac") > 0 Then
                        TraitCount += 1
                        TraitSum += myReader("tac")
                    End If
                End If
                ' Example: prof 4, eo 3, mil 0 and the rest null give TraitSum 7 and TraitCount 2,
                ' so avgTraits is 3.5, drawn in fixed-point format as 3.50.
                If TraitCount > 0 Then avgTraits = CDbl(TraitSum) / CDbl(TraitCount)
                ev.Graphics.DrawString(avgTraits.ToString("f"), PrintLblData, Brushes.Black, 143, 951, New StringFormat())

                Dim folderAvg As Double = 0
                ' The call runs before the folder text boxes are read. The pooled average weights
                ' both parts by count: a folder sum of 20 over 5 traits plus this report's 7 over
                ' 2 gives 27 / 7, about 3.86. With no folder traits, the report's own average is
                ' printed in the same spot.
                Call CalcFitRepFolderTraits()
                If CInt(NF_Main.tbFolderTraitCnt.Text) > 0 Then
                    folderAvg = (CInt(NF_Main.tbFolderTraitSum.Text) + TraitSum) / (CInt(NF_Main.tbFolderTraitCnt.Text) + TraitCount)
                    ev.Graphics.DrawString(folderAvg.ToString("f"), PrintLblData, Brushes.Black, 330, 951, New StringFormat())
                Else
                    ev.Graphics.DrawString(avgTraits.ToString("f"), PrintLblData, Brushes.Black, 330, 951, New StringFormat())
                End If

                Dim rectF1 As RectangleF
                Dim rectF2 As RectangleF
                Dim rectF3 As RectangleF

                ' Drawing into a rectangle wraps the text inside the 123 by 50 box and clips
                ' whatever doesn't fit.
                If Not IsDBNull(myReader("recommenda")) Then
                    rectF1 = New RectangleF(512, 405, 123, 50)
                    ev.Graphics.DrawString(myReader("recommenda"), PrintLblData2, Brushes.Black, rectF1)
                End If
                If Not IsDBNull(myReader("recommendb")) Then
                    rectF2 = New RectangleF(644, 405, 123, 50)
                    ev.Graphics.DrawString(myReader("recommendb"), PrintLblData2, Brushes.Black, rectF2)
                End If

                If Not IsDBNull(myReader("comments")) Then
                    ' Only a commentspitch whose first two characters read as 12 selects the large
                    ' font at 84 characters per line. A null, blank or other pitch uses the small
                    ' font at 92. CDbl throws if those two characters aren't numeric.
                    If Not IsDBNull(myReader("commentspitch")) Then
                        If Len(Trim(myReader("commentspitch"))) > 0 Then
                            If CDbl(Mid(myReader("CommentsPitch"), 1, 2)) = 12 Then
                                PrintComments(sender, ev, 45, 482, myReader("comments"), PrintLblLarge, 84, "FitRep")
                            Else
                                PrintComments(sender, ev, 45, 482, myReader("comments"), PrintLblSmall, 92, "FitRep")
                            End If
                        Else
                            PrintComments(sender, ev, 45, 482, myReader("comments"), PrintLblSmall, 92, "FitRep")
                        End If
                    Else
                        PrintComments(sender, ev, 45, 482, myReader("comments"), PrintLblSmall, 92, "FitRep")
                    End If
                End If

                If Not IsDBNull(myReader("promotionrecom")) Then
                    ' Values 0 to 5 mark one of six boxes along one row.
                    Select Case myReader("promotionrecom")
                        Case 0 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 137, 827, New StringFormat())
                        Case 1 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 207, 827, New StringFormat())
                        Case 2 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 278, 827, New StringFormat())
                        Case 3 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 349, 827, New StringFormat())
                        Case 4 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 419, 827, New StringFormat())
                        Case 5 : ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 489, 827, New StringFormat())
                    End Select
                End If
                ' These five fields go through ToString without a null check; a DBNull converts to
                ' an empty string, so nothing shows.
                ev.Graphics.DrawString(myReader("summarysp").ToString(), PrintLblData, Brushes.Black, 206, 864, New StringFormat())
                ev.Graphics.DrawString(myReader("summaryprog").ToString(), PrintLblData, Brushes.Black, 277, 864, New StringFormat())
                ev.Graphics.DrawString(myReader("summaryprom").ToString(), PrintLblData, Brushes.Black, 348, 864, New StringFormat())
                ev.Graphics.DrawString(myReader("summarymp").ToString(), PrintLblData, Brushes.Black, 418, 864, New StringFormat())
                ev.Graphics.DrawString(myReader("summaryep").ToString(), PrintLblData, Brushes.Black, 488, 864, New StringFormat())

                If Not IsDBNull(myReader("rsaddress")) Then
                    ' The address wraps within a 217 by 75 box at that corner.
                    rectF3 = New RectangleF(538, 803, 217, 75)
                    ev.Graphics.MeasureString(myReader("rsaddress"), PrintLblAddr, New SizeF(217, 75))
                    ev.Graphics.DrawString(myReader("rsaddress"), PrintLblAddr, Brushes.Black, rectF3)
                End If
                If Not IsDBNull(myReader("rsinfo")) Then
                    ev.Graphics.DrawString(myReader("rsinfo"), PrintLblMemo, Brushes.Black, 28, 1016, New StringFormat())
                End If

                ' -1 is the Visual Basic value of True, so a set yes/no field marks its box.
                If myReader("statementyes") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 547, 911, New StringFormat())
                If myReader("statementno") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 757, 911, New StringFormat())
            End While

            Finally
            If myReader IsNot Nothing Then myReader.Close()
            myConnection.Close()
            myConnection.Dispose()
            End Try
        End If

        myConnection = Nothing
    End Sub

    ''' <summary>
    ''' Draws t as lines of at most l characters starting at (X, Y), breaking at embedded line
    ''' breaks and, where possible, at the last space. It stops after 18 lines or when the text runs
    ''' out, and a null t draws nothing. Eval spacing is 14 units and FitRep or Chief is 16; any
    ''' other RptType leaves Y unchanged, so every line is drawn at the same height.
    ''' </summary>
    Public Sub PrintComments(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs, ByVal X As Integer, ByVal Y As Integer, ByVal t As Object, ByVal prtFont As Font, ByVal l As Integer, ByVal RptType As String)
        Dim p As String
        Dim linecount As Integer

        linecount = 1
        If Not IsDBNull(t) Then
            Do While Len(t) > 0
                p = Mid(t, 1, l)
                ' When the chunk ends in a carriage return, its line feed is taken to follow. LF
                ' is appended to p and one extra character is dropped from t, so the CR+LF pair
                ' stays together for the split below.
                If Mid(p, l) = vbCr Then
                    p = p & Chr(10)
                    t = Mid(t, l + 2)
                Else
                    t = Mid(t, l + 1)
                End If

                ' A chunk with an embedded CR is cut there. The text after the CR+LF pair (hence
                ' the +2) goes back to the front of t, and the break becomes a trailing space. A
                ' bare LF is handled the same way with a skip of 1.
                If InStr(p, Chr(13)) > 0 Then
                    t = Mid(p, InStr(p, Chr(13)) + 2) & t
                    p = Mid(p, 1, InStr(p, Chr(13)) - 1) & " "
                ElseIf InStr(p, Chr(10)) > 0 Then
                    t = Mid(p, InStr(p, Chr(10)) + 1) & t
                    p = Mid(p, 1, InStr(p, Chr(10)) - 1) & " "
                End If

                ' Only a full-length chunk containing a space is trimmed back to its last space,
                ' handing the partial word to the next line. Example with l = 10: "hello world
                ' again" gives p = "hello worl", which backs off to "hello " with "world again"
                ' left in t. A chunk with no space is cut mid-word.
                If InStr(p, " ") > 0 AndAlso Len(p) = l Then
                    Do While Mid(p, Len(p)) <> " "
                        t = Mid(p, Len(p)) & t
                        p = Mid(p, 1, Len(p) - 1)
                    Loop
                End If
                ev.Graphics.DrawString(p, prtFont, Brushes.Black, X, Y, New StringFormat())
                If RptType = "Eval" Then
                    Y = Y + 14
                ElseIf RptType = "FitRep" Or RptType = "Chief" Then
                    Y = Y + 16
                End If

                ' linecount is raised after drawing, so exiting when it passes 18 means at most 18
                ' lines.
                linecount += 1
                If linecount > 18 Then Exit Do
            Loop
        End If
    End Sub

    ''' <summary>
    ''' Uses the same splitting as PrintComments, but every line advances Y by 14 and the cap is
    ''' MaxLine. Because the check follows the first draw, a MaxLine of 0 or less still prints one
    ''' line.
    ''' </summary>
    Public Sub PrintMemo(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs, ByVal X As Integer, ByVal Y As Integer, ByVal t As Object, ByVal prtFont As Font, ByVal l As Integer, ByVal RptType As String, ByVal MaxLine As Integer)
        Dim p As String
        Dim linecount As Integer

        linecount = 1
        If Not IsDBNull(t) Then
            Do While Len(t) > 0
                p = Mid(t, 1, l)
                If Mid(p, l) = vbCr Then
                    p = p & Chr(10)
                    t = Mid(t, l + 2)
                Else
                    t = Mid(t, l + 1)
                End If

                If InStr(p, Chr(13)) > 0 Then
                    t = Mid(p, InStr(p, Chr(13)) + 2) & t
                    p = Mid(p, 1, InStr(p, Chr(13)) - 1) & " "
                ElseIf InStr(p, Chr(10)) > 0 Then
                    t = Mid(p, InStr(p, Chr(10)) + 1) & t
                    p = Mid(p, 1, InStr(p, Chr(10)) - 1) & " "
                End If

                If InStr(p, " ") > 0 AndAlso Len(p) = l Then
                    Do While Mid(p, Len(p)) <> " "
                        t = Mid(p, Len(p)) & t
                        p = Mid(p, 1, Len(p) - 1)
                    Loop
                End If
                ev.Graphics.DrawString(p, prtFont, Brushes.Black, X, Y, New StringFormat())
                Y = Y + 14

                linecount += 1
                If linecount > MaxLine Then Exit Do
            Loop
        End If
    End Sub

End Module
