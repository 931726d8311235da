' Prints the first page of a report form by drawing one database record's fields at fixed
' positions on the page. The sub is a PrintPage handler. It builds an OLE DB connection string
' from application settings and selects the Reports row whose ReportId is typed in the main form's
' text box. Each non-null text field is drawn as a string, each flag equal to -1 as an "X", and
' each 0–5 rating as an "X" in one of six columns. Long text goes through PrintMemo, and the
' reader and connection are closed in Finally.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Module Print
#Region "Print Reports"

#Region "FitRep Report"
    '2/10/2014
    Public Sub NF_FitRepPage1Data(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim ConString As String
        Dim DBConn As OleDbConnection             'Declare your connection to the database
        Dim DBReader As OleDbDataReader                 'Declare your database reader - this is what connects to the database and pulls the fields.
        Dim DBCmd As New Data.OleDb.OleDbCommand()      'Declare your command for the database
        Dim SearchString As String

        ' Nothing is drawn when no database path is configured, so the page stays blank and no
        ' connection or reader is created.
        If Len(My.Settings.DBPath) > 0 Then
            ConString = "Provider=" & My.Settings.DBProvider & ";Data Source=" + My.Settings.DBPath
            ' CInt converts the text box contents to an integer before it is joined into the SQL.
            ' Text that is not a number makes CInt throw here, before any connection exists, so
            ' the Finally block below is never needed for that case.
            SearchString = "Select * from Reports where ReportId = " & CInt(NF_Main.tbRptId.Text)

            DBConn = New OleDbConnection(ConString)     'Set the connection string for the Database Connection
            ' The Try has no Catch, so an exception from Open, ExecuteReader or any drawing call
            ' still reaches the print caller, but only after Finally has closed the reader and
            ' connection.
            Try
            DBConn.Open()        'Open the DB connection
            DBCmd.Connection = DBConn       'Setup your database connection
            DBCmd.CommandText = SearchString        'Setup your query To find the record
            DBReader = DBCmd.ExecuteReader       'Execute the command
            '-------------------Do your report here.---------------------------------
            While DBReader.Read()       'While there is a valid record to read - 

                ' Text fields are drawn only when not null. The X and Y values are fixed page
                ' positions that line up with the printed form, so moving a field means changing
                ' its pair of numbers here.
                If Not IsDBNull(DBReader.Item("name")) Then    'Check to see that the database contains something before you pull the data.
                    ev.Graphics.DrawString(DBReader.Item("name"), PrintLblData, Brushes.Black, 29, 46, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("rate")) Then
                    ev.Graphics.DrawString(DBReader.Item("rate"), PrintLblData, Brushes.Black, 407, 46, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("desig")) Then
                    ev.Graphics.DrawString(DBReader.Item("Desig"), PrintLblData, Brushes.Black, 498, 46, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("ssn")) Then
                    ' The nine-character SSN is split into groups of 3, 2 and 4, so 123456789
                    ' prints as 123-45-6789. Mid returns what is available on shorter input, so
                    ' 12345 prints as 123-45- with an empty last group.
                    ev.Graphics.DrawString(Mid(DBReader.Item("SSN"), 1, 3) & "-" & Mid(DBReader.Item("SSN"), 4, 2) & "-" & Mid(DBReader.Item("SSN"), 6, 4), PrintLblData, Brushes.Black, 637, 46, New StringFormat)
                End If

                ' Checkbox fields print an X only when the stored value equals -1, which is what a
                ' True Boolean compares equal to in VB. A value of 0 or any other number leaves
                ' the box empty.
                If (DBReader.Item("active")) = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 45, 76, New StringFormat)
                End If
                If (DBReader.Item("tar")) = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 86, 76, New StringFormat)
                End If
                If (DBReader.Item("inactive")) = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 126, 76, New StringFormat)
                End If
                If (DBReader.Item("atadsw")) = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 166, 76, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("uic")) Then
                    ev.Graphics.DrawString(DBReader.Item("uic"), PrintLblData, Brushes.Black, 236, 78, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("shipstation")) Then
                    ev.Graphics.DrawString(DBReader.Item("shipstation"), PrintLblData, Brushes.Black, 306, 78, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("promotionstatus")) Then
                    ev.Graphics.DrawString(DBReader.Item("promotionstatus"), PrintLblData, Brushes.Black, 577, 78, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("datereported")) Then
                    ' Dates print as a two-digit year, the current culture's abbreviated month
                    ' name and a two-digit day, with no separators. UCase then upper-cases the
                    ' month part.
                    ev.Graphics.DrawString(UCase(String.Format("{0:yyMMMdd}", DBReader.Item("datereported"))), PrintLblData, Brushes.Black, 688, 78, New StringFormat)
                End If
                If DBReader.Item("periodic") = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 109, New StringFormat)
                End If
                If DBReader.Item("detind") = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 216, 109, New StringFormat)
                End If
                If DBReader.Item("frocking") = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 346, 109, New StringFormat)
                End If
                If DBReader.Item("special") = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 456, 109, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("fromdate")) Then
                    ev.Graphics.DrawString(UCase(String.Format("{0:yyMMMdd}", DBReader.Item("fromdate"))), PrintLblData, Brushes.Black, 548, 112, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("todate")) Then
                    ev.Graphics.DrawString(UCase(String.Format("{0:yyMMMdd}", DBReader.Item("todate"))), PrintLblData, Brushes.Black, 684, 112, New StringFormat)
                End If
                '-----------------------------YES___NO___________
                If (DBReader.Item("nob")) = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 143, New StringFormat)
                End If
                If (DBReader.Item("regular")) = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 216, 143, New StringFormat)
                End If
                If (DBReader.Item("concurrent")) = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 346, 143, New StringFormat)
                End If
                If (DBReader.Item("opscdr")) = -1 Then
                    ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 456, 143, New StringFormat)
                End If
                '-------------------------------------------------------
                If Not IsDBNull(DBReader.Item("physicalreadiness")) Then
                    ev.Graphics.DrawString(DBReader.Item("physicalreadiness"), PrintLblData, Brushes.Black, 498, 146, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("billetsubcat")) Then
                    ev.Graphics.DrawString(DBReader.Item("billetsubcat"), PrintLblData, Brushes.Black, 637, 146, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("reportingsenior")) Then
                    ev.Graphics.DrawString(DBReader.Item("reportingsenior"), PrintLblData, Brushes.Black, 29, 179, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("rsgrade")) Then
                    ev.Graphics.DrawString(DBReader.Item("rsgrade"), PrintLblData, Brushes.Black, 236, 179, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("rsdesig")) Then
                    ev.Graphics.DrawString(DBReader.Item("rsdesig"), PrintLblData, Brushes.Black, 306, 179, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("rstitle")) Then
                    ev.Graphics.DrawString(DBReader.Item("rstitle"), PrintLblData, Brushes.Black, 377, 179, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("rsuic")) Then
                    ev.Graphics.DrawString(DBReader.Item("rsuic"), PrintLblData, Brushes.Black, 561, 179, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("rsssn")) Then
                    ev.Graphics.DrawString(Mid(DBReader.Item("rsSSN"), 1, 3) & "-" & Mid(DBReader.Item("rsSSN"), 4, 2) & "-" & Mid(DBReader.Item("rsSSN"), 6, 4), PrintLblData, Brushes.Black, 637, 179, New StringFormat)
                End If


                ' The achievements text goes to PrintMemo at 29,214 using the multi-line font,
                ' together with the arguments 92, "FitRep" and 3. How the text is wrapped and how
                ' a null value is treated are decided inside PrintMemo.
                PrintMemo(sender, ev, 29, 214, (DBReader.Item("achievements")), PrintLblMulti, 92, "FitRep", 3)


                ' The primary duty is drawn on its own just above the duties memo, at 35,279, and
                ' sits on the same visual line as the start of that memo.
                If Not IsDBNull(DBReader.Item("primaryduty")) Then
                    ev.Graphics.DrawString(DBReader.Item("primaryduty"), PrintLblData, Brushes.Black, 35, 279, New StringFormat)
                End If
                ' The duties text is trimmed, then given 21 leading spaces, so its first line
                ' begins indented. That leaves room for the primary duty drawn at nearly the same
                ' height. ToString turns a null field into an empty string, so a missing value
                ' passes only the spaces to PrintMemo.
                PrintMemo(sender, ev, 29, 285, Space(21) & Trim(DBReader("duties").ToString()), PrintLblMulti, 92, "FitRep", 4)

                If Not IsDBNull(DBReader.Item("datecounseled")) Then
                    ' Unlike the other dates, the counseled date is drawn without the yyMMMdd
                    ' format, so it appears in the value's default string form.
                    ev.Graphics.DrawString(DBReader.Item("datecounseled"), PrintLblData, Brushes.Black, 276, 363, New StringFormat)
                End If
                If Not IsDBNull(DBReader.Item("counseler")) Then
                    ev.Graphics.DrawString(DBReader.Item("counseler"), PrintLblData, Brushes.Black, 384, 363, New StringFormat)
                End If

                ' A rating of 0 to 5 picks the column for the X: 0 at 105, 1 at 283, 2 at 333, 3
                ' at 523, 4 at 574 and 5 at 765. For example, a prof value of 3 draws an X at
                ' 523,546. Values outside 0–5 match no Case and print nothing.
                If Not IsDBNull(DBReader.Item("prof")) Then
                    Select Case (DBReader.Item("prof"))
                        Case 0
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 546, New StringFormat)
                        Case 1
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 546, New StringFormat)
                        Case 2
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 546, New StringFormat)
                        Case 3
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 546, New StringFormat)
                        Case 4
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 546, New StringFormat)
                        Case 5
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 546, New StringFormat)

                    End Select
                End If

                ' This rating uses the same six columns as the one above, on the row at Y 662.
                If Not IsDBNull(DBReader.Item("eo")) Then
                    Select Case (DBReader.Item("eo"))
                        Case 0
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 662, New StringFormat)
                        Case 1
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 662, New StringFormat)
                        Case 2
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 662, New StringFormat)
                        Case 3
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 662, New StringFormat)
                        Case 4
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 662, New StringFormat)
                        Case 5
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 662, New StringFormat)
                    End Select
                End If

                ' Same column mapping on the row at Y 780. The rating rows are spaced about 116 to
                ' 118 units apart.
                If Not IsDBNull(DBReader.Item("mil")) Then
                    Select Case (DBReader.Item("mil"))
                        Case 0
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 780, New StringFormat)
                        Case 1
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 780, New StringFormat)
                        Case 2
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 780, New StringFormat)
                        Case 3
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 780, New StringFormat)
                        Case 4
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 780, New StringFormat)
                        Case 5
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 780, New StringFormat)
                    End Select
                End If

                ' Same column mapping on the row at Y 897.
                If Not IsDBNull(DBReader.Item("team")) Then
                    Select Case (DBReader.Item("team"))
                        Case 0
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 897, New StringFormat)
                        Case 1
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 897, New StringFormat)
                        Case 2
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 897, New StringFormat)
                        Case 3
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 897, New StringFormat)
                        Case 4
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 897, New StringFormat)
                        Case 5
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 897, New StringFormat)
                    End Select
                End If
                ' Same column mapping on the last rating row, at Y 1013, which is the lowest item
                ' drawn on this page.
                If Not IsDBNull(DBReader.Item("mis")) Then
                    Select Case (DBReader.Item("mis"))
                        Case 0
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 1013, New StringFormat)
                        Case 1
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 1013, New StringFormat)
                        Case 2
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 1013, New StringFormat)
                        Case 3
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 1013, New StringFormat)
                        Case 4
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 1013, New StringFormat)
                        Case 5
                            ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 1013, New StringFormat)
                    End Select
                End If

            End While
            Finally
            ' DBReader is still Nothing if Open or ExecuteReader threw, so it is closed only when
            ' it was actually created. It is closed before the connection it reads from.
            If DBReader IsNot Nothing Then DBReader.Close()        'Close the Reader
            DBConn.Close()          'Close the database connection
            ' Dispose releases the connection object after Close, so each printed page opens and
            ' releases its own connection.
            DBConn.Dispose()        'Close the connection component
            End Try
        End If
        ' This line runs on both paths. When no database path was set, DBConn was never assigned,
        ' and clearing it has no effect.
        DBConn = Nothing
    End Sub

#End Region
#End Region
End Module
