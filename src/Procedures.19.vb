' Copies a folder and its reports from the import database (the DBImportPath setting) into the
' main database (the DBPath setting), and provides checks for report fields: a billet subcategory
' name test, a 7-character date test with its month-length helper, a substring counter and a
' periodic-date lookup in a separate dates database. SubImportFolder must run before
' SubImportFolderReports for the same folder. It writes the new folder's id into
' NF_Import.tbImportTag, and SubImportFolderReports passes that text to SubImportReport as the
' parent of each report it copies. IsMilitaryDate relies on LastDayOfMonth, and IsPeriodicToDate
' records in the shared DBType which kind of dates database it opened.
Imports System.Data.OleDb
Partial Module Procedures
    ''' <summary>
    ''' Reads the folder row with the given id from the import database and inserts a copy into the
    ''' main database under the currently selected tree node. It then publishes the new row's id
    ''' through NF_Import.tbImportTag.
    ''' </summary>
    Sub SubImportFolder(ByVal FolderId As String)
        Dim DBConnection As OleDbConnection
        Dim DBCommand As New OleDbCommand
        Dim ConnectionString As String
        Dim SQLString As String
        Dim ReportID As Integer = 0
        Dim DBPathString As String

        Dim ImportDBConnection As OleDbConnection
        Dim ImportDBCommand As New OleDbCommand
        Dim ImportSQLString As String
        Dim ImportReader As OleDbDataReader
        Dim ReportsCnt As Integer = 1

        ' Nothing is imported when no main database path is configured, even though the rows are
        ' read from DBImportPath.
        If Len(My.Settings.DBPath) > 0 Then

            DBPathString = "Provider=" & _
                                My.Settings.DBProvider & _
                                ";Data Source=" & _
                                My.Settings.DBImportPath

            ' CInt(Trim(...)) throws InvalidCastException on a non-numeric id before any
            ' connection opens, and otherwise reduces the literal to a plain integer, so " 42 "
            ' becomes 42.
            ImportSQLString = "Select * from Folders where FolderID = " & CStr(CInt(Trim(FolderId)))


            ImportDBConnection = New OleDbConnection(DBPathString)
            Try
            ImportDBConnection.Open()

            'Create the Command object.
            ImportDBCommand.Connection = ImportDBConnection
            ImportDBCommand.CommandText = ImportSQLString
            ImportReader = ImportDBCommand.ExecuteReader()

            ' One insert runs for each row the FolderID lookup returns.
            While ImportReader.Read()

                ConnectionString = "Provider=" & _
                                My.Settings.DBProvider & _
                                ";Data Source=" & _
                                My.Settings.DBPath

                ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls
                ' below must keep exactly the order of this column list; reordering either side
                ' silently shifts values into the wrong columns.
                SQLString = "INSERT into Folders " & _
                "(FolderName, Parent, Name, Rate, Desig, SSN, Active, TAR, Inactive, " & _
                "ATADSW, UIC, ShipStation, " & _
                "PromotionStatus, DateReported, Periodic, DetInd, Frocking, Special, FromDate," & _
                " ToDate, NOB, Regular, Concurrent, OpsCdr, PhysicalReadiness, BilletSubcat, ReportingSenior, RSGrade," & _
                " RSDesig, RSTitle, RSUIC, RSSSN, Achievements, PrimaryDuty, Duties," & _
                " DateCounseled, Counseler, PROF, QUAL," & _
                " EO, MIL, PA, TEAM, LEAD, MIS, TAC, RecommendA, RecommendB, Rater," & _
                " CommentsPitch, Comments, Qualifications, PromotionRecom, RetentionYes," & _
                " RetentionNo, RSAddress, SeniorRater, StatementYes, StatementNo," & _
                " RSInfo, SummarySP, SummaryProg," & _
                " SummaryProm, SummaryMP, SummaryEP, AutoSummary)" & _
                " VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

                ' A fresh main-database connection is made for each imported row; it is opened
                ' only after the parameters are filled and closed at the end of the iteration.
                DBConnection = New OleDbConnection(ConnectionString)
                DBCommand.Connection = DBConnection
                DBCommand.CommandText = SQLString
                DBCommand.Parameters.Clear()
                DBCommand.Parameters.AddWithValue("FolderName", ImportReader.Item("FolderName"))
                ' Parent is taken from the node selected in the main tree view, not from the
                ' imported row, so the copy lands wherever the user is pointing; with no node
                ' selected this line throws NullReferenceException.
                DBCommand.Parameters.AddWithValue("Parent", NF_Main.tvFolders.SelectedNode.Tag)
                DBCommand.Parameters.AddWithValue("Name", ImportReader.Item("name"))
                DBCommand.Parameters.AddWithValue("Rate", ImportReader.Item("rate"))
                DBCommand.Parameters.AddWithValue("Desig", ImportReader.Item("desig"))
                DBCommand.Parameters.AddWithValue("SSN", ImportReader.Item("ssn"))
                DBCommand.Parameters.AddWithValue("Active", ImportReader.Item("active"))
                DBCommand.Parameters.AddWithValue("TAR", ImportReader.Item("tar"))
                DBCommand.Parameters.AddWithValue("Inactive", ImportReader.Item("inactive"))
                DBCommand.Parameters.AddWithValue("ATADSW", ImportReader.Item("atadsw"))
                DBCommand.Parameters.AddWithValue("UIC", ImportReader.Item("uic"))
                DBCommand.Parameters.AddWithValue("ShipStation", ImportReader.Item("shipstation"))
                DBCommand.Parameters.AddWithValue("PromotionStatus", ImportReader.Item("PromotionStatus"))
                DBCommand.Parameters.AddWithValue("DateReported", ImportReader.Item("datereported"))
                DBCommand.Parameters.AddWithValue("Periodic", ImportReader.Item("periodic"))
                DBCommand.Parameters.AddWithValue("DetInd", ImportReader.Item("detind"))
                DBCommand.Parameters.AddWithValue("Frocking", ImportReader.Item("frocking"))
                DBCommand.Parameters.AddWithValue("Special", ImportReader.Item("special"))
                DBCommand.Parameters.AddWithValue("fromdate", ImportReader.Item("fromdate"))
                DBCommand.Parameters.AddWithValue("todate", ImportReader.Item("todate"))
                DBCommand.Parameters.AddWithValue("NOB", ImportReader.Item("nob"))
                DBCommand.Parameters.AddWithValue("Regular", ImportReader.Item("regular"))
                DBCommand.Parameters.AddWithValue("Concurrent", ImportReader.Item("concurrent"))
                DBCommand.Parameters.AddWithValue("OpsCdr", ImportReader.Item("opscdr"))
                DBCommand.Parameters.AddWithValue("PhysicalReadiness", ImportReader.Item("PhysicalReadiness"))
                DBCommand.Parameters.AddWithValue("BilletSubcat", ImportReader.Item("BilletSubcat"))
                DBCommand.Parameters.AddWithValue("ReportingSenior", ImportReader.Item("ReportingSenior"))
                DBCommand.Parameters.AddWithValue("RSGrade", ImportReader.Item("RSGrade"))
                DBCommand.Parameters.AddWithValue("RSDesig", ImportReader.Item("RSDesig"))
                DBCommand.Parameters.AddWithValue("RSTitle", ImportReader.Item("RSTitle"))
                DBCommand.Parameters.AddWithValue("RSUIC", ImportReader.Item("RSUIC"))
                DBCommand.Parameters.AddWithValue("RSSSN", ImportReader.Item("RSSSN"))
                DBCommand.Parameters.AddWithValue("Achievements", ImportReader.Item("Achievements"))
                DBCommand.Parameters.AddWithValue("PrimaryDuty", ImportReader.Item("PrimaryDuty"))
                DBCommand.Parameters.AddWithValue("Duties", ImportReader.Item("Duties"))
                DBCommand.Parameters.AddWithValue("DateCounseled", ImportReader.Item("DateCounseled"))
                DBCommand.Parameters.AddWithValue("Counseler", ImportReader.Item("Counseler"))
                DBCommand.Parameters.AddWithValue("PROF", ImportReader.Item("prof"))
                DBCommand.Parameters.AddWithValue("QUAL", ImportReader.Item("qual"))
                DBCommand.Parameters.AddWithValue("EO", ImportReader.Item("eo"))
                DBCommand.Parameters.AddWithValue("MIL", ImportReader.Item("mil"))
                DBCommand.Parameters.AddWithValue("PA", ImportReader.Item("pa"))
                DBCommand.Parameters.AddWithValue("TEAM", ImportReader.Item("team"))
                DBCommand.Parameters.AddWithValue("LEAD", ImportReader.Item("lead"))
                DBCommand.Parameters.AddWithValue("MIS", ImportReader.Item("mis"))
                DBCommand.Parameters.AddWithValue("TAC", ImportReader.Item("tac"))
                DBCommand.Parameters.AddWithValue("RecommendA", ImportReader.Item("RecommendA"))
                DBCommand.Parameters.AddWithValue("RecommendB", ImportReader.Item("RecommendB"))
                DBCommand.Parameters.AddWithValue("Rater", ImportReader.Item("Rater"))
                DBCommand.Parameters.AddWithValue("CommentsPitch", ImportReader.Item("CommentsPitch"))
                DBCommand.Parameters.AddWithValue("Comments", ImportReader.Item("Comments"))
                DBCommand.Parameters.AddWithValue("Qualifications", ImportReader.Item("Qualifications"))
                DBCommand.Parameters.AddWithValue("PromotionRecom", ImportReader.Item("PromotionRecom"))
                DBCommand.Parameters.AddWithValue("RetentionYes", ImportReader.Item("retentionyes"))
                DBCommand.Parameters.AddWithValue("RetentionNo", ImportReader.Item("retentionno"))
                DBCommand.Parameters.AddWithValue("RSAddress", ImportReader.Item("RSAddress"))
                DBCommand.Parameters.AddWithValue("SeniorRater", ImportReader.Item("SeniorRater"))
                DBCommand.Parameters.AddWithValue("StatementYes", ImportReader.Item("statementyes"))
                DBCommand.Parameters.AddWithValue("StatementNo", ImportReader.Item("statementno"))
                DBCommand.Parameters.AddWithValue("RSInfo", ImportReader.Item("RSInfo"))
                DBCommand.Parameters.AddWithValue("SummarySP", ImportReader.Item("SummarySP"))
                DBCommand.Parameters.AddWithValue("SummaryProg", ImportReader.Item("SummaryProg"))
                DBCommand.Parameters.AddWithValue("SummaryProm", ImportReader.Item("SummaryProm"))
                DBCommand.Parameters.AddWithValue("SummaryMP", ImportReader.Item("SummaryMP"))
                DBCommand.Parameters.AddWithValue("SummaryEP", ImportReader.Item("SummaryEP"))
                DBCommand.Parameters.AddWithValue("AutoSummary", ImportReader.Item("AutoSummary"))

                DBConnection.Open()

                DBCommand.ExecuteNonQuery()
                ' Despite the variable name, this query runs on the main-database connection that
                ' DBCommand still holds. The largest FolderId there is taken as the id of the row
                ' just inserted.
                ImportSQLString = "Select max(FolderId) from Folders"
                'Create the Command object.
                DBCommand.Parameters.Clear()
                DBCommand.CommandText = ImportSQLString
                ' ExecuteScalar returns an Object, which is converted implicitly to Integer here.
                ReportID = DBCommand.ExecuteScalar()

                ' This text box is the hand-off to SubImportFolderReports, which reads it as the
                ' new parent id for the copied reports.
                NF_Import.tbImportTag.Text = ReportID
                DBConnection.Close()
            End While
            Finally
            ' The reader and both connections are closed even when the insert or the id lookup
            ' throws.
            If ImportReader IsNot Nothing Then ImportReader.Close()
            If DBConnection IsNot Nothing Then DBConnection.Close()
            ImportDBConnection.Close()
            End Try
        End If
        ImportDBConnection = Nothing
        DBConnection = Nothing
    End Sub

    ''' <summary>
    ''' Copies every report whose parent is the given import folder by calling SubImportReport for
    ''' each one. NF_Import.tbImportTag must already hold the new folder id that SubImportFolder
    ''' set.
    ''' </summary>
    Sub SubImportFolderReports(ByVal FolderId As String)
        Dim ReportID As Integer = 0

        Dim ImportReader As OleDbDataReader = Nothing
        Dim ImportDBCommand As New OleDbCommand
        Dim ImportSQLString As String
        Dim ImportDBConnection As OleDbConnection
        Dim ImportConnectionString As String

        If Len(My.Settings.DBPath) > 0 Then

            ImportConnectionString = "Provider=" & _
                                My.Settings.DBProvider & _
                                ";Data Source=" & _
                                My.Settings.DBImportPath

            ' Report parents are stored as text with an "a " prefix, so FolderId "7" selects rows
            ' where parent = 'a 7'; a non-numeric id throws at CInt.
            ImportSQLString = "Select * from Reports where parent = 'a " & _
                CStr(CInt(Trim(FolderId))) & "'"

            ImportDBConnection = New OleDbConnection(ImportConnectionString)
            ' The connection is opened before the Try, so a failed Open leaves the Finally block
            ' unreached.
            ImportDBConnection.Open()
            Try
                'Create the Command object.

                ImportDBCommand.Connection = ImportDBConnection
                ImportDBCommand.CommandText = ImportSQLString
                ImportReader = ImportDBCommand.ExecuteReader()

                While ImportReader.Read()
                    ' The import reader stays open while each report is copied, and every report
                    ' receives the same parent text.
                    SubImportReport(ImportReader.Item("reportid"), NF_Import.tbImportTag.Text)
                End While

            Finally
                If ImportReader IsNot Nothing Then ImportReader.Close()
                ImportDBConnection.Close()
            End Try
        End If
        ImportDBConnection = Nothing
    End Sub

    ''' <summary>
    ''' Returns a Boolean boxed as Object; a DBNull subcategory is treated as invalid rather than
    ''' raising an error.
    ''' </summary>
    Function ValidSubcat(ByVal subcat) As Object
        Dim validsubcats As String

        If IsDBNull(subcat) = False Then
            ' For example, "CO AFLOAT" is found as "*CO AFLOAT*" and passes, "CO" becomes "*CO*"
            ' and fails, and an empty string becomes "**", which never occurs, so it fails.
            validsubcats = "NA*" & _
                            "BASIC*" & _
                            "APPROVED*" & _
                            "CO AFLOAT*" & _
                            "CO ASHORE*" & _
                            "OIC*" & _
                            "SEA COMP*" & _
                            "CRF*" & _
                            "CANVASSER*" & _
                            "RESIDENT*" & _
                            "INTERN*" & _
                            "INSTRUCTOR*" & _
                            "STUDENT*" & _
                            "RESAC1*" & _
                            "RESAC6*" & _
                            "APPROVED*" & _
                            "SPECIAL01*" & _
                            "SPECIAL02*" & _
                            "SPECIAL03*" & _
                            "SPECIAL04*" & _
                            "SPECIAL05*" & _
                            "SPECIAL06*" & _
                            "SPECIAL07*" & _
                            "SPECIAL08*" & _
                            "SPECIAL09*" & _
                            "SPECIAL10*" & _
                            "SPECIAL11*" & _
                            "SPECIAL12*" & _
                            "SPECIAL13*" & _
                            "SPECIAL14*" & _
                            "SPECIAL15*" & _
                            "SPECIAL16*" & _
                            "SPECIAL17*" & _
                            "SPECIAL18*" & _
                            "SPECIAL19*" & _
                            "SPECIAL20*" & _
                            "INDIV AUG"
            ' This is a whole-name test on the star-joined list. Only a complete listed name,
            ' bounded by stars, counts as valid.
            ValidSubcat = InStr("*" & validsubcats & "*", "*" & subcat & "*") > 0
        Else
            ValidSubcat = False
        End If

    End Function

    ''' <summary>
    ''' Accepts a 7-character date laid out as two-digit year, three-letter month and two-digit day,
    ''' and checks that the day exists in that month and year.
    ''' </summary>
    Function IsMilitaryDate(ByVal d) As Boolean
        Dim m As String

        ' DBNull becomes an empty string, which fails the length test and returns False.
        d = IIf(IsDBNull(d), "", d)
        IsMilitaryDate = False
        Dim MonthList As String = "JAN*FEB*MAR*APR*MAY*JUN*JUL*AUG*SEP*OCT*NOV*DEC"

        m = UCase(Mid(d, 3, 3))

        If Len(d) = 7 Then
            If InStr(MonthList, m) > 0 Then
                ' The month number comes from the month's position in MonthList: FEB is at 5,
                ' giving 5/4+1 = 2.25, and DEC is at 45, giving 12.25. Both round to 2 and 12 when
                ' passed as Integer. The year is the leading two digits, so "24FEB29" checks day
                ' 29 against February 2024 and passes.
                If Val(Mid(d, 6, 2)) > 0 And Val(Mid(d, 6, 2)) <= LastDayOfMonth(InStr(MonthList, m) / 4 + 1, Val(Mid(d, 1, 2))) Then
                    IsMilitaryDate = True
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Returns the number of days in month M of year Y; two-digit years are widened before February
    ''' is computed.
    ''' </summary>
    Function LastDayOfMonth(ByVal M As Integer, ByVal Y As Integer) As Integer
        Select Case M
            Case 1, 3, 5, 7, 8, 10, 12  ' Months containing 31 days
                LastDayOfMonth = 31
            Case 4, 6, 9, 11  ' Months containing 30 days
                LastDayOfMonth = 30
            ' Any M that is not a 30- or 31-day month, including values outside 1 to 12, is
            ' handled as February.
            Case Else  ' February
                ' Two-digit years from 90 to 99 map to 1990-1999 and all others below 100 to
                ' 2000-2099, so 24 becomes 2024 and 90 becomes 1990.
                If Y < 100 Then
                    If Y > 89 Then
                        Y = Y + 1900
                    Else
                        Y = Y + 2000
                    End If
                End If
                ' Adding one month to 31 January clamps to the last day of February, so the day
                ' part is 29 for 2024 and 28 for 1990; Trim removes the leading space Str puts
                ' before positive numbers.
                LastDayOfMonth = DatePart("d", DateValue(DateAdd("m", 1, "31-jan-" & Trim(Str(Y)))))

        End Select
    End Function

    ''' <summary>
    ''' Counts how many times search appears in tobe and returns the count boxed as Object.
    ''' </summary>
    Function Occurrences(ByVal tobe As String, ByVal search As String) As Object
        Dim intn As Integer = 0
        While InStr(tobe, search) > 0
            intn = intn + 1
            ' The search resumes one character after the start of each match, so overlapping
            ' matches count: "aaa" contains "aa" twice.
            tobe = Mid(tobe, InStr(tobe, search) + 1)
        End While
        Occurrences = intn
    End Function

    ''' <summary>
    ''' Reports whether the date d falls on a periodic report date for the member's class and pay
    ''' grade, using the PerDates table in the dates database.
    ''' </summary>
    Function IsPeriodicToDate(ByVal r As String, ByVal d As String, ByVal active As Boolean, _
                              ByVal inactive As Boolean, ByVal tar As Boolean, ByVal atadsw As Boolean) As Object
        Dim DBPathString As String
        Dim TestConnection As OleDbConnection
        Dim TestCommand As New OleDbCommand
        Dim TestSQLString As String
        Dim TestReader As OleDbDataReader
        Dim tdate As String = Nothing
        Dim rate1 As String = Nothing
        Dim [CLASS] As String

        ' Active takes precedence over tar; when neither is set the class is "I".
        If active Then
            [CLASS] = "A"
        Else
            If tar Then
                [CLASS] = "T"
            Else
                [CLASS] = "I"
            End If
        End If

        IsPeriodicToDate = False

        ' A rate with no pay grade yields Nothing, which is sent to the query as an empty string.
        rate1 = RateToPayGrade(r)

        ' The MDB dates file is tried first; any failure while opening it falls back to the ACCDB
        ' file. DBType records which one was used.
        Try
            DBPathString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & Application.StartupPath & "\Data" & My.Settings.DBPathDte
            TestSQLString = "Select * from PerDates where PerCLASS = ? and PerGRADE = ?"
            TestConnection = New OleDbConnection(DBPathString)
            TestConnection.Open()
            DBType = "MDB"
        Catch
            DBPathString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & Application.StartupPath & "\Data" & My.Settings.DBACCDBPathDte
            TestSQLString = "Select * from PerDates where PerCLASS = ? and PerGRADE = ?"
            TestConnection = New OleDbConnection(DBPathString)
            ' This second Open has no handler, so an error opening the ACCDB file propagates to
            ' the caller.
            TestConnection.Open()
            DBType = "ACCDB"
        End Try

        'Create the Command object.
        TestCommand.Connection = TestConnection
        TestCommand.CommandText = TestSQLString
        TestCommand.Parameters.AddWithValue("PerCLASS", [CLASS])
        TestCommand.Parameters.AddWithValue("PerGRADE", If(rate1, ""))
        TestReader = TestCommand.ExecuteReader()
        IsPeriodicToDate = False
        While TestReader.Read()
            ' After the first match, the remaining rows are still read but are no longer compared.
            If Not IsPeriodicToDate Then

                tdate = TestReader.Item("PerDATE")

                ' Only the month and day are compared: for "24FEB29", Mid(d, 3, 5) is "FEB29", so
                ' a periodic date matches in any year.
                If Mid(d, 3, 5) = tdate Then
                    IsPeriodicToDate = True
                End If

            End If
        End While

        ' The reader and connection are released only on the normal path; an exception during the
        ' query leaves them open.
        TestReader.Close()
        TestConnection.Close()
        TestConnection.Dispose()
        TestConnection = Nothing

    End Function

End Module
