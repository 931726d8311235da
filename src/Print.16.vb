' Draws the stored values of one report onto a printed page, with the signature of a PrintDocument
' PrintPage handler. NF_ChiefPage1Data builds an OLE DB connection from the provider and path in
' My.Settings and selects the Reports row whose ReportId is the number typed in NF_Main.tbRptId.
' It then writes each column at a fixed position on ev.Graphics: text columns are drawn only when
' they are not null, flag columns become an "X", and four rating columns each mark one of six
' positions. Two long text columns are handed to PrintMemo along with the same sender and ev. The
' connection is opened and closed within each call.
Imports System.Drawing.Printing

Partial Module Print


    Public Sub NF_ChiefPage1Data(ByVal sender As Object, ByVal ev As PrintPageEventArgs)

        Dim cn As OleDb.OleDbConnection
        Dim sDBProvider = My.Settings.DBProvider
        Dim sDBPath = My.Settings.DBPath
        Dim rdr As OleDb.OleDbDataReader = Nothing
        Dim cm As New OleDb.OleDbCommand
        Dim strConn As String
        Dim strQuery As String

        ' An empty or unset DBPath gives a length of 0, so the handler returns without drawing
        ' anything or touching the database.
        If Len(sDBPath) <= 0 Then Exit Sub
        strConn = "Provider=" & sDBProvider & ";Data Source=" & sDBPath
        ' CInt throws on text that is not numeric, which keeps other text out of the query but
        ' raises the exception before the Try, so it reaches the caller.
        strQuery = "Select * from Reports where ReportId = " & CInt(NF_Main.tbRptId.Text)

        cn = New OleDb.OleDbConnection(strConn)
        ' Try/Finally without Catch: the reader and connection are closed even when a read or draw
        ' fails, but the exception still goes to the caller.
        Try
        cn.Open()
        cm.Connection = cn
        cm.CommandText = strQuery
        rdr = cm.ExecuteReader
        ' Every returned row is drawn at the same coordinates, so if more than one row matched,
        ' later rows would draw over earlier ones; with no rows the handler draws nothing.
        While rdr.Read
            ' Coordinates are x then y in the page's default graphics units, and each DrawString
            ' call gets its own default StringFormat.
            If Not IsDBNull(rdr("name")) Then ev.Graphics.DrawString(CStr(rdr("name")), PrintLblData, Brushes.Black, 29, 46, New StringFormat)
            If Not IsDBNull(rdr("rate")) Then ev.Graphics.DrawString(CStr(rdr("rate")), PrintLblData, Brushes.Black, 407, 46, New StringFormat)
            If Not IsDBNull(rdr("desig")) Then ev.Graphics.DrawString(CStr(rdr("Desig")), PrintLblData, Brushes.Black, 498, 46, New StringFormat)
            ' Mid$ is 1-based and splits the stored digits 3-2-4, so "123456789" prints as
            ' "123-45-6789". Shorter text gives short or empty pieces, so "1234" prints as
            ' "123-4-".
            If Not IsDBNull(rdr("ssn")) Then ev.Graphics.DrawString(Mid$(CStr(rdr("SSN")), 1, 3) & "-" & Mid$(CStr(rdr("SSN")), 4, 2) & "-" & Mid$(CStr(rdr("SSN")), 6, 4), PrintLblData, Brushes.Black, 637, 46, New StringFormat)
            ' Flag columns are compared with -1, the numeric value VB gives True. Unlike the text
            ' columns, they are read without an IsDBNull check.
            If rdr("active") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 45, 76, New StringFormat)
            If rdr("tar") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 86, 76, New StringFormat)
            If rdr("inactive") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 126, 76, New StringFormat)
            If rdr("atadsw") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 166, 76, New StringFormat)
            If Not IsDBNull(rdr("uic")) Then ev.Graphics.DrawString(CStr(rdr("uic")), PrintLblData, Brushes.Black, 236, 78, New StringFormat)
            If Not IsDBNull(rdr("shipstation")) Then ev.Graphics.DrawString(CStr(rdr("shipstation")), PrintLblData, Brushes.Black, 306, 78, New StringFormat)
            If Not IsDBNull(rdr("promotionstatus")) Then ev.Graphics.DrawString(CStr(rdr("promotionstatus")), PrintLblData, Brushes.Black, 577, 78, New StringFormat)
            ' "yyMMMdd" gives a two-digit year, the current culture's abbreviated month name and a
            ' two-digit day, and UCase then makes the month capitals. The same pattern is used for
            ' fromdate and todate.
            If Not IsDBNull(rdr("datereported")) Then ev.Graphics.DrawString(UCase(String.Format("{0:yyMMMdd}", rdr("datereported"))), PrintLblData, Brushes.Black, 688, 78, New StringFormat)
            If rdr("periodic") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 109, New StringFormat)
            If rdr("detind") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 216, 109, New StringFormat)
            If rdr("frocking") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 346, 109, New StringFormat)
            If rdr("special") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 456, 109, New StringFormat)
            If Not IsDBNull(rdr("fromdate")) Then ev.Graphics.DrawString(UCase(String.Format("{0:yyMMMdd}", rdr("fromdate"))), PrintLblData, Brushes.Black, 548, 112, New StringFormat)
            If Not IsDBNull(rdr("todate")) Then ev.Graphics.DrawString(UCase(String.Format("{0:yyMMMdd}", rdr("todate"))), PrintLblData, Brushes.Black, 684, 112, New StringFormat)
            If rdr("nob") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 143, New StringFormat)
            If rdr("regular") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 216, 143, New StringFormat)
            If rdr("concurrent") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 346, 143, New StringFormat)
            If rdr("opscdr") = -1 Then ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 456, 143, New StringFormat)
            If Not IsDBNull(rdr("physicalreadiness")) Then ev.Graphics.DrawString(CStr(rdr("physicalreadiness")), PrintLblData, Brushes.Black, 498, 146, New StringFormat)
            If Not IsDBNull(rdr("billetsubcat")) Then ev.Graphics.DrawString(CStr(rdr("billetsubcat")), PrintLblData, Brushes.Black, 637, 146, New StringFormat)
            If Not IsDBNull(rdr("reportingsenior")) Then ev.Graphics.DrawString(CStr(rdr("reportingsenior")), PrintLblData, Brushes.Black, 29, 179, New StringFormat)
            If Not IsDBNull(rdr("rsgrade")) Then ev.Graphics.DrawString(CStr(rdr("rsgrade")), PrintLblData, Brushes.Black, 236, 179, New StringFormat)
            If Not IsDBNull(rdr("rsdesig")) Then ev.Graphics.DrawString(CStr(rdr("rsdesig")), PrintLblData, Brushes.Black, 306, 179, New StringFormat)
            If Not IsDBNull(rdr("rstitle")) Then ev.Graphics.DrawString(CStr(rdr("rstitle")), PrintLblData, Brushes.Black, 377, 179, New StringFormat)
            If Not IsDBNull(rdr("rsuic")) Then ev.Graphics.DrawString(CStr(rdr("rsuic")), PrintLblData, Brushes.Black, 561, 179, New StringFormat)
            If Not IsDBNull(rdr("rsssn")) Then ev.Graphics.DrawString(Mid$(CStr(rdr("rsSSN")), 1, 3) & "-" & Mid$(CStr(rdr("rsSSN")), 4, 2) & "-" & Mid$(CStr(rdr("rsSSN")), 6, 4), PrintLblData, Brushes.Black, 637, 179, New StringFormat)
            ' The raw achievements value goes to PrintMemo with the top-left point (29, 214), the
            ' PrintLblMulti font and the extra arguments 92, "Chief" and 3, which only PrintMemo
            ' interprets.
            PrintMemo(sender, ev, 29, 214, rdr("achievements"), PrintLblMulti, 92, "Chief", 3)
            If Not IsDBNull(rdr("primaryduty")) Then ev.Graphics.DrawString(CStr(rdr("primaryduty")), PrintLblData, Brushes.Black, 35, 279, New StringFormat)
            ' ToString turns a null duties value into an empty string before Trim. The 21 leading
            ' spaces push the first line of the memo to the right of where primaryduty was just
            ' drawn at x 35.
            PrintMemo(sender, ev, 29, 285, Space(21) & Trim(rdr("duties").ToString()), PrintLblMulti, 92, "Chief", 4)

            ' Unlike the other date columns, datecounseled is drawn with CStr, so it appears in
            ' the current culture's default conversion rather than the uppercased yyMMMdd form.
            If Not IsDBNull(rdr("datecounseled")) Then ev.Graphics.DrawString(CStr(rdr("datecounseled")), PrintLblData, Brushes.Black, 276, 363, New StringFormat)
            If Not IsDBNull(rdr("counseler")) Then ev.Graphics.DrawString(CStr(rdr("counseler")), PrintLblData, Brushes.Black, 384, 363, New StringFormat)
            ' A lead value of 0 to 5 selects one of six x positions on the row at y 595; for
            ' example 3 puts the X at (523, 595). Any other value draws nothing.
            If Not IsDBNull(rdr("lead")) Then

                Select Case rdr("lead")
                    Case 0
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 595, New StringFormat)
                    Case 1
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 595, New StringFormat)
                    Case 2
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 595, New StringFormat)
                    Case 3
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 595, New StringFormat)
                    Case 4
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 595, New StringFormat)
                    Case 5
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 595, New StringFormat)
                End Select
            End If
            ' tac uses the same six x positions as lead, on the row at y 732.
            If Not IsDBNull(rdr("tac")) Then
                Select Case rdr("tac")
                    Case 0
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 732, New StringFormat)
                    Case 1
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 732, New StringFormat)
                    Case 2
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 732, New StringFormat)
                    Case 3
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 732, New StringFormat)
                    Case 4
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 732, New StringFormat)
                    Case 5
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 732, New StringFormat)
                End Select
            End If
            ' prof follows the same 0 to 5 mapping, on the row at y 899.
            If Not IsDBNull(rdr("prof")) Then
                Select Case rdr("prof")
                    Case 0
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 899, New StringFormat)
                    Case 1
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 899, New StringFormat)
                    Case 2
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 899, New StringFormat)
                    Case 3
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 899, New StringFormat)
                    Case 4
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 899, New StringFormat)
                    Case 5
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 899, New StringFormat)
                End Select
            End If
            ' mis follows the same mapping, on the row at y 1015, the lowest mark on the page.
            If Not IsDBNull(rdr("mis")) Then
                Select Case rdr("mis")
                    Case 0
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 105, 1015, New StringFormat)
                    Case 1
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 283, 1015, New StringFormat)
                    Case 2
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 333, 1015, New StringFormat)
                    Case 3
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 523, 1015, New StringFormat)
                    Case 4
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 574, 1015, New StringFormat)
                    Case 5
                        ev.Graphics.DrawString("X", PrintLblData, Brushes.Black, 765, 1015, New StringFormat)
                End Select
            End If
        End While
        Finally
        ' rdr is still Nothing when Open or ExecuteReader threw, hence the check before closing
        ' it.
        If rdr IsNot Nothing Then rdr.Close()
        ' The reader is closed before its connection, and the connection is then disposed, so each
        ' printed page opens a fresh connection.
        cn.Close()
        cn.Dispose()
        cn = Nothing
        End Try
    End Sub

End Module
