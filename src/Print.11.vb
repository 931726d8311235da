' Prints the first page of an evaluation report by reading one row from the Reports table and
' drawing its fields onto the print page at fixed positions. The connection string comes from the
' DBProvider and DBPath settings, and the report id comes from NF_Main.tbRptId. Text fields are
' drawn as-is, SSN-style fields get dashes inserted, and date fields use a compact uppercased
' format. Yes/no columns become an "X" in a box. Five rating columns holding 0 to 5 choose one of
' six box positions on their own row. Long text is handed to PrintMemo.
#Region " Imports "

Imports System.Data.OleDb
Imports System.Drawing.Imaging

#End Region

Partial Module Print

#Region " Module Variables "

#End Region

    ''' <summary>
    ''' Has the signature of a PrintPage event handler, and all drawing goes to ev.Graphics. The
    ''' connection, command and reader are all local and are closed before it returns, so each call
    ''' to draw the page queries the database again.
    ''' </summary>
    Public Sub NF_EvalPage1Data(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim s As String
        Dim myCn As OleDbConnection
        Dim myCmd As New OleDbCommand
        Dim myReader As OleDbDataReader = Nothing
        ' When no database path is set, nothing is drawn and the page comes out blank.
        If Len(My.Settings.DBPath) > 0 Then
            s = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            ' CInt forces the text box value to an integer before it goes into the query, so only
            ' digits reach the SQL. Non-numeric text throws here, before any connection is opened.
            Dim str As String = "Select * from Reports where ReportId = " & CStr(CInt(NF_Main.tbRptId.Text))
            myCn = New OleDbConnection(s)
            Try
            myCn.Open()
            myCmd.Connection = myCn
            myCmd.CommandText = str
            myReader = myCmd.ExecuteReader()
            ' Every matching row is drawn at the same coordinates, so if more than one row matched
            ' they would print on top of each other.
            While myReader.Read
                If Not IsDBNull(myReader("name")) Then ev.Graphics.DrawString(CStr(myReader("name")), PrintLblData, Brushes.Black, 29, 46, New StringFormat)
                If Not IsDBNull(myReader("rate")) Then ev.Graphics.DrawString(CStr(myReader("rate")), PrintLblData, Brushes.Black, 407, 46, New StringFormat)
                ' The null test uses "desig" and the read uses "Desig". Column lookup by name on
                ' the OleDb reader falls back to a case-insensitive match, so both refer to the
                ' same column.
                If Not IsDBNull(myReader("desig")) Then ev.Graphics.DrawString(CStr(myReader("Desig")), PrintLblData, Brushes.Black, 498, 46, New StringFormat)
                ' Inserts dashes after the third and fifth characters. For example, "123456789"
                ' prints as "123-45-6789". With a shorter value, Mid returns empty pieces, so
                ' "12345" prints as "123-45-".
                If Not IsDBNull(myReader("ssn")) Then ev.Graphics.DrawString(Mid(CStr(myReader("SSN")), 1, 3) & "-" & Mid(CStr(myReader("SSN")), 4, 2) & "-" & Mid(CStr(myReader("SSN")), 6, 4), PrintLblData, Brushes.Black, 637, 46, New StringFormat)
                ' Yes/no columns are compared with -1, the value true takes in this provider's
                ' boolean columns, and a match draws an X in that flag's box. Unlike the text
                ' fields, these flags have no DBNull check.
                If myReader("active") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 45, 76, New StringFormat)
                If myReader("tar") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 86, 76, New StringFormat)
                If myReader("inactive") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 126, 76, New StringFormat)
                If myReader("atadsw") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 166, 76, New StringFormat)
                If Not IsDBNull(myReader("uic")) Then ev.Graphics.DrawString(CStr(myReader("uic")), PrintLblData, Brushes.Black, 236, 78, New StringFormat)
                If Not IsDBNull(myReader("shipstation")) Then ev.Graphics.DrawString(CStr(myReader("shipstation")), PrintLblData, Brushes.Black, 306, 78, New StringFormat)
                If Not IsDBNull(myReader("promotionstatus")) Then ev.Graphics.DrawString(CStr(myReader("promotionstatus")), PrintLblData, Brushes.Black, 577, 78, New StringFormat)
                ' Formats the date as a two-digit year, an abbreviated month name and a two-digit
                ' day, then UCase makes the whole string uppercase. The month abbreviation follows
                ' the current culture.
                If Not IsDBNull(myReader("datereported")) Then ev.Graphics.DrawString(UCase(String.Format("{0:yyMMMdd}", myReader("datereported"))), PrintLblData, Brushes.Black, 688, 78, New StringFormat)
                If myReader("periodic") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 109, New StringFormat)
                If myReader("detind") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 216, 109, New StringFormat)
                If myReader("frocking") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 346, 109, New StringFormat)
                If myReader("special") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 456, 109, New StringFormat)
                If Not IsDBNull(myReader("fromdate")) Then ev.Graphics.DrawString(UCase(String.Format("{0:yyMMMdd}", myReader("fromdate"))), PrintLblData, Brushes.Black, 548, 112, New StringFormat)
                If Not IsDBNull(myReader("todate")) Then ev.Graphics.DrawString(UCase(String.Format("{0:yyMMMdd}", myReader("todate"))), PrintLblData, Brushes.Black, 684, 112, New StringFormat)
                If myReader("nob") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 143, New StringFormat)
                If myReader("regular") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 216, 143, New StringFormat)
                If myReader("concurrent") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 346, 143, New StringFormat)
                If Not IsDBNull(myReader("physicalreadiness")) Then ev.Graphics.DrawString(CStr(myReader("physicalreadiness")), PrintLblData, Brushes.Black, 498, 146, New StringFormat)
                If Not IsDBNull(myReader("billetsubcat")) Then ev.Graphics.DrawString(CStr(myReader("billetsubcat")), PrintLblData, Brushes.Black, 637, 146, New StringFormat)
                If Not IsDBNull(myReader("reportingsenior")) Then ev.Graphics.DrawString(CStr(myReader("reportingsenior")), PrintLblData, Brushes.Black, 29, 179, New StringFormat)
                If Not IsDBNull(myReader("rsgrade")) Then ev.Graphics.DrawString(CStr(myReader("rsgrade")), PrintLblData, Brushes.Black, 236, 179, New StringFormat)
                If Not IsDBNull(myReader("rsdesig")) Then ev.Graphics.DrawString(CStr(myReader("rsdesig")), PrintLblData, Brushes.Black, 306, 179, New StringFormat)
                If Not IsDBNull(myReader("rstitle")) Then ev.Graphics.DrawString(CStr(myReader("rstitle")), PrintLblData, Brushes.Black, 377, 179, New StringFormat)
                If Not IsDBNull(myReader("rsuic")) Then ev.Graphics.DrawString(CStr(myReader("rsuic")), PrintLblData, Brushes.Black, 561, 179, New StringFormat)
                If Not IsDBNull(myReader("rsssn")) Then ev.Graphics.DrawString(Mid(CStr(myReader("rsSSN")), 1, 3) & "-" & Mid(CStr(myReader("rsSSN")), 4, 2) & "-" & Mid(CStr(myReader("rsSSN")), 6, 4), PrintLblData, Brushes.Black, 637, 179, New StringFormat)
                ' Unlike duties below, achievements is passed straight through with no DBNull
                ' check. PrintMemo gets the start point (28, 214), the multi-line font, 92, "Eval"
                ' and 3, and does its own wrapping.
                PrintMemo(sender, ev, 28, 214, myReader("achievements"), PrintLblMulti, 92, "Eval", 3)
                If Not IsDBNull(myReader("primaryduty")) Then ev.Graphics.DrawString(CStr(myReader("primaryduty")), PrintLblData, Brushes.Black, 35, 279, New StringFormat)
                ' Trim strips surrounding spaces first, and Space(21) then pushes the first line
                ' exactly 21 spaces right of the memo's start at x 28. Any later lines that
                ' PrintMemo wraps start at x 28. The last argument is 4 here, where achievements
                ' uses 3.
                If Not IsDBNull(myReader("duties")) Then PrintMemo(sender, ev, 28, 285, Space(21) & Trim(CStr(myReader("duties"))), PrintLblMulti, 92, "Eval", 4)
                ' Unlike fromdate, todate and datereported, this date is printed with plain CStr,
                ' so it appears in the default culture's date text rather than the yyMMMdd form.
                If Not IsDBNull(myReader("datecounseled")) Then ev.Graphics.DrawString(CStr(myReader("datecounseled")), PrintLblData, Brushes.Black, 276, 363, New StringFormat)
                If Not IsDBNull(myReader("counseler")) Then ev.Graphics.DrawString(CStr(myReader("counseler")), PrintLblData, Brushes.Black, 384, 363, New StringFormat)
                ' The rating columns each hold 0 to 5 and mark one of six boxes in a row. Each
                ' value maps to an x position: 0 to 105, 1 to 283, 2 to 333, 3 to 523, 4 to 574
                ' and 5 to 765. Any other value falls through the Select and leaves the row
                ' unmarked.
                If Not IsDBNull(myReader("prof")) Then
                    Select Case myReader("prof")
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
                ' Uses the same six x positions as prof, one row lower at y 662.
                If Not IsDBNull(myReader("qual")) Then
                    Select Case myReader("qual")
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
                ' Uses the same six x positions again, at y 780.
                If Not IsDBNull(myReader("eo")) Then
                    Select Case myReader("eo")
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
                ' Uses the same six-box mapping at y 897.
                If Not IsDBNull(myReader("mil")) Then
                    Select Case myReader("mil")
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
                ' This is the last rating row, at y 1013, and it uses the same value-to-position
                ' mapping as the rows above.
                If Not IsDBNull(myReader("pa")) Then
                    Select Case myReader("pa")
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
            ' If Open or ExecuteReader threw, myReader is still Nothing, so it is only closed when
            ' a reader was actually created. The connection is closed and disposed on every path,
            ' whether or not drawing finished.
            If myReader IsNot Nothing Then myReader.Close()
            myCn.Close()
            myCn.Dispose()
            End Try
        End If
        ' Runs on both branches of the DBPath test, and drops the reference after the Finally
        ' block has already disposed the connection.
        myCn = Nothing
    End Sub

End Module
