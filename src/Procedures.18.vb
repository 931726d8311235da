' Copies rows from the database named by the DBPath setting into another Access file whose path
' the caller passes, and builds new empty database files from bundled templates. Each export opens
' the source with a reader. For each row it opens a short-lived connection to the target, binds
' the row's columns as positional parameters and runs one INSERT or UPDATE. SubExportFolderReports
' calls SubExportReport once for each report whose Parent is "a <folder id>", and every copied
' report gets Parent "a 1" in the target. SubExportFolder writes its folder row over the target
' folder whose FolderId is 1. Each export does nothing when the DBPath setting is empty.
Imports System.Data.OleDb

Partial Module Procedures

    ''' <summary>
    ''' Copies the Reports row whose ReportID equals RptId from the source database into the Reports
    ''' table of the file at DBPath, appending a new row rather than matching an existing one. The
    ''' target is opened once for each source row and closed straight after its insert, so the file
    ''' is not left open between rows.
    ''' </summary>
    Public Sub SubExportReport(ByVal RptId As String, ByVal DBPath As String)
        Dim OleDbConnNF As OleDbConnection
        Dim OleDbConnImport As OleDbConnection

        Dim OleDbCmdInsert As New OleDbCommand
        Dim strConnectStringNF As String
        Dim strConnectStringImport As String
        Dim strCmdStringImport As String

        Dim lRecordCount As Integer = 0

        Dim strCmdString As String
        Dim OleDbCmd As OleDbCommand
        Dim OleDbRdr As OleDbDataReader
        Dim lReportID As String = Nothing
        Dim lFolderID As String
        lFolderID = Nothing

        OleDbCmd = New OleDbCommand

        'Create a database connection
        If Len(My.Settings.DBPath) > 0 Then
            ' The source connection uses the DBPath setting, while the target built inside the
            ' loop uses the same provider with the caller's DBPath, so both files must be readable
            ' by one provider.
            strConnectStringNF = "Provider=" & My.Settings.DBProvider & _
                                 ";Data Source=" & My.Settings.DBPath

            ' Trim and CInt turn the text id into a number before it is spliced into the SQL, so "
            ' 42 " becomes "ReportID = 42"; text that is not numeric throws before any connection
            ' is opened.
            strCmdString = "Select * from Reports where ReportID = " & CInt(Trim(RptId))


            ' The connection is opened before the Try, so if Open fails the exception leaves the
            ' method with nothing to close.
            OleDbConnNF = New OleDbConnection(strConnectStringNF)
            OleDbConnNF.Open()
            Try
            OleDbCmd.Connection = OleDbConnNF
            OleDbCmd.CommandText = strCmdString
            ' OleDbRdr is only assigned once ExecuteReader succeeds, which is why the Finally
            ' block tests it for Nothing before closing it.
            OleDbRdr = OleDbCmd.ExecuteReader

            'Read through the recordset
            'and insert records into available report list
            Do While OleDbRdr.Read

                'Create a connection to the database

                strConnectStringImport = "Provider=" & My.Settings.DBProvider & _
                                 ";Data Source=" & DBPath
                ' OLE DB binds "?" placeholders by position, not by name, so the AddWithValue
                ' calls below must keep exactly the column order written here; inserting or moving
                ' a column means changing both lists together.
                strCmdStringImport = "INSERT into Reports (Parent, ReportType, Name, Rate, Desig, SSN, Active, TAR, Inactive, ATADSW, UIC, ShipStation, PromotionStatus, DateReported, Periodic, DetInd, Frocking, Special, FromDate, ToDate, NOB, Regular, Concurrent, OpsCdr, PhysicalReadiness, BilletSubcat, ReportingSenior, RSGrade, RSDesig, RSTitle, RSUIC, RSSSN, Achievements, PrimaryDuty, Duties, DateCounseled, Counseler, PROF, QUAL, EO, MIL, PA, TEAM, LEAD, MIS, TAC, RecommendA, RecommendB, Rater, CommentsPitch, Comments, Qualifications, PromotionRecom, RetentionYes, RetentionNo, RSAddress, SeniorRater, StatementYes, StatementNo, RSInfo, SummarySP, SummaryProg, SummaryProm, SummaryMP, SummaryEP) " & _
                                       "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?) "

                ' A new target connection is built for every source row, and it is closed in the
                ' inner Finally after its single insert.
                OleDbConnImport = New OleDbConnection(strConnectStringImport)

                OleDbCmdInsert.Connection = OleDbConnImport
                OleDbCmdInsert.CommandText = strCmdStringImport


                ' The same command object is reused for every row, so the previous row's
                ' parameters must be cleared or the 65 new ones would be appended after them and
                ' the positions would no longer match.
                OleDbCmdInsert.Parameters.Clear()
                ' Parent is not copied from the source; it is fixed to "a 1", the same "a <id>"
                ' form SubExportFolderReports uses to find a folder's reports, so exported reports
                ' are filed under folder 1 in the target.
                OleDbCmdInsert.Parameters.AddWithValue("Parent", "a 1")
                ' Column names are looked up on the reader with whatever case is written here; the
                ' reader falls back to a case-insensitive match, so "reporttype" still finds
                ' ReportType.
                OleDbCmdInsert.Parameters.AddWithValue("ReportType", OleDbRdr.Item("reporttype"))
                OleDbCmdInsert.Parameters.AddWithValue("Name", OleDbRdr.Item("name"))
                OleDbCmdInsert.Parameters.AddWithValue("Rate", OleDbRdr.Item("rate"))
                OleDbCmdInsert.Parameters.AddWithValue("Desig", OleDbRdr.Item("desig"))
                OleDbCmdInsert.Parameters.AddWithValue("SSN", OleDbRdr.Item("ssn"))
                OleDbCmdInsert.Parameters.AddWithValue("Active", OleDbRdr.Item("active"))
                OleDbCmdInsert.Parameters.AddWithValue("TAR", OleDbRdr.Item("tar"))
                OleDbCmdInsert.Parameters.AddWithValue("Inactive", OleDbRdr.Item("inactive"))
                OleDbCmdInsert.Parameters.AddWithValue("ATADSW", OleDbRdr.Item("atadsw"))
                OleDbCmdInsert.Parameters.AddWithValue("UIC", OleDbRdr.Item("uic"))
                OleDbCmdInsert.Parameters.AddWithValue("ShipStation", OleDbRdr.Item("shipstation"))
                OleDbCmdInsert.Parameters.AddWithValue("PromotionStatus", OleDbRdr.Item("PromotionStatus"))
                OleDbCmdInsert.Parameters.AddWithValue("DateReported", OleDbRdr.Item("datereported"))
                OleDbCmdInsert.Parameters.AddWithValue("Periodic", OleDbRdr.Item("periodic"))
                OleDbCmdInsert.Parameters.AddWithValue("DetInd", OleDbRdr.Item("detind"))
                OleDbCmdInsert.Parameters.AddWithValue("Frocking", OleDbRdr.Item("frocking"))
                OleDbCmdInsert.Parameters.AddWithValue("Special", OleDbRdr.Item("special"))
                OleDbCmdInsert.Parameters.AddWithValue("fromdate", OleDbRdr.Item("fromdate"))
                OleDbCmdInsert.Parameters.AddWithValue("todate", OleDbRdr.Item("todate"))
                OleDbCmdInsert.Parameters.AddWithValue("NOB", OleDbRdr.Item("nob"))
                OleDbCmdInsert.Parameters.AddWithValue("Regular", OleDbRdr.Item("regular"))
                OleDbCmdInsert.Parameters.AddWithValue("Concurrent", OleDbRdr.Item("concurrent"))
                OleDbCmdInsert.Parameters.AddWithValue("OpsCdr", OleDbRdr.Item("opscdr"))
                OleDbCmdInsert.Parameters.AddWithValue("PhysicalReadiness", OleDbRdr.Item("PhysicalReadiness"))
                OleDbCmdInsert.Parameters.AddWithValue("BilletSubcat", OleDbRdr.Item("BilletSubcat"))
                OleDbCmdInsert.Parameters.AddWithValue("ReportingSenior", OleDbRdr.Item("ReportingSenior"))
                OleDbCmdInsert.Parameters.AddWithValue("RSGrade", OleDbRdr.Item("RSGrade"))
                OleDbCmdInsert.Parameters.AddWithValue("RSDesig", OleDbRdr.Item("RSDesig"))
                OleDbCmdInsert.Parameters.AddWithValue("RSTitle", OleDbRdr.Item("RSTitle"))
                OleDbCmdInsert.Parameters.AddWithValue("RSUIC", OleDbRdr.Item("RSUIC"))
                OleDbCmdInsert.Parameters.AddWithValue("RSSSN", OleDbRdr.Item("RSSSN"))
                OleDbCmdInsert.Parameters.AddWithValue("Achievements", OleDbRdr.Item("Achievements"))
                OleDbCmdInsert.Parameters.AddWithValue("PrimaryDuty", OleDbRdr.Item("PrimaryDuty"))
                OleDbCmdInsert.Parameters.AddWithValue("Duties", OleDbRdr.Item("Duties"))
                OleDbCmdInsert.Parameters.AddWithValue("DateCounseled", OleDbRdr.Item("DateCounseled"))
                OleDbCmdInsert.Parameters.AddWithValue("Counseler", OleDbRdr.Item("Counseler"))
                OleDbCmdInsert.Parameters.AddWithValue("PROF", OleDbRdr.Item("prof"))
                OleDbCmdInsert.Parameters.AddWithValue("QUAL", OleDbRdr.Item("qual"))
                OleDbCmdInsert.Parameters.AddWithValue("EO", OleDbRdr.Item("eo"))
                OleDbCmdInsert.Parameters.AddWithValue("MIL", OleDbRdr.Item("mil"))
                OleDbCmdInsert.Parameters.AddWithValue("PA", OleDbRdr.Item("pa"))
                OleDbCmdInsert.Parameters.AddWithValue("TEAM", OleDbRdr.Item("team"))
                OleDbCmdInsert.Parameters.AddWithValue("LEAD", OleDbRdr.Item("lead"))
                OleDbCmdInsert.Parameters.AddWithValue("MIS", OleDbRdr.Item("mis"))
                OleDbCmdInsert.Parameters.AddWithValue("TAC", OleDbRdr.Item("tac"))
                OleDbCmdInsert.Parameters.AddWithValue("RecommendA", OleDbRdr.Item("RecommendA"))
                OleDbCmdInsert.Parameters.AddWithValue("RecommendB", OleDbRdr.Item("RecommendB"))
                OleDbCmdInsert.Parameters.AddWithValue("Rater", OleDbRdr.Item("Rater"))
                OleDbCmdInsert.Parameters.AddWithValue("CommentsPitch", OleDbRdr.Item("CommentsPitch"))
                OleDbCmdInsert.Parameters.AddWithValue("Comments", OleDbRdr.Item("Comments"))
                OleDbCmdInsert.Parameters.AddWithValue("Qualifications", OleDbRdr.Item("Qualifications"))
                OleDbCmdInsert.Parameters.AddWithValue("PromotionRecom", OleDbRdr.Item("PromotionRecom"))
                OleDbCmdInsert.Parameters.AddWithValue("RetentionYes", OleDbRdr.Item("retentionyes"))
                OleDbCmdInsert.Parameters.AddWithValue("RetentionNo", OleDbRdr.Item("retentionno"))
                OleDbCmdInsert.Parameters.AddWithValue("RSAddress", OleDbRdr.Item("RSAddress"))
                OleDbCmdInsert.Parameters.AddWithValue("SeniorRater", OleDbRdr.Item("SeniorRater"))
                OleDbCmdInsert.Parameters.AddWithValue("StatementYes", OleDbRdr.Item("statementyes"))
                OleDbCmdInsert.Parameters.AddWithValue("StatementNo", OleDbRdr.Item("statementno"))
                OleDbCmdInsert.Parameters.AddWithValue("RSInfo", OleDbRdr.Item("RSInfo"))
                OleDbCmdInsert.Parameters.AddWithValue("SummarySP", OleDbRdr.Item("SummarySP"))
                OleDbCmdInsert.Parameters.AddWithValue("SummaryProg", OleDbRdr.Item("SummaryProg"))
                OleDbCmdInsert.Parameters.AddWithValue("SummaryProm", OleDbRdr.Item("SummaryProm"))
                OleDbCmdInsert.Parameters.AddWithValue("SummaryMP", OleDbRdr.Item("SummaryMP"))
                OleDbCmdInsert.Parameters.AddWithValue("SummaryEP", OleDbRdr.Item("SummaryEP"))

                ' The target is opened only after all parameters are bound, so a missing source
                ' column throws while the target is still closed.
                OleDbConnImport.Open()
                Try
                    ' Any failure of the insert propagates after the inner Finally closes the
                    ' target, and the outer Finally then closes the reader and source connection.
                    OleDbCmdInsert.ExecuteNonQuery()
                Finally
                    OleDbConnImport.Close()
                End Try
            Loop

            Finally
                ' This runs on both normal completion and errors, so the source file is released
                ' even when a row fails to insert.
                If OleDbRdr IsNot Nothing Then OleDbRdr.Close()
                OleDbConnNF.Close()
            End Try

        End If

        OleDbConnNF = Nothing
        OleDbConnImport = Nothing

    End Sub

    ''' <summary>
    ''' Overwrites the target's folder whose FolderId is 1 with the data of the source folder whose
    ''' FolderID equals FolderId. The UPDATE changes no rows, without raising an error, if the
    ''' target has no folder 1. No report rows are touched here; SubExportFolderReports copies
    ''' those.
    ''' </summary>
    Public Sub SubExportFolder(ByVal FolderId As String, ByVal DBPath As String)
        Dim OleDbConnNF As OleDbConnection
        Dim OleDbConnImport As OleDbConnection
        Dim OleDbCmdUpdateFolder As New OleDbCommand
        Dim lRecordCount As Integer = 0
        Dim strConnectStringNF As String
        Dim OleDbRdr As OleDbDataReader
        Dim strCmdStringNF As String
        Dim strConnectStringImport As String
        Dim strCmdStringImport As String
        Dim OleDbCmd As New OleDbCommand
        ' This value is concatenated into the WHERE clause below, so every folder export updates
        ' FolderId 1 in the target whatever FolderId was passed in.
        Dim lReportID As Integer = 1

        'Create a database connection
        If Len(My.Settings.DBPath) > 0 Then
            strConnectStringNF = "Provider=" & My.Settings.DBProvider & _
                                 ";Data Source=" & My.Settings.DBPath

            ' As with reports, " 7 " becomes "FolderID = 7"; a non-numeric FolderId throws before
            ' the source is opened.
            strCmdStringNF = "Select * from Folders where FolderID = " & CInt(Trim(FolderId))


            OleDbConnNF = New OleDbConnection(strConnectStringNF)
            OleDbConnNF.Open()
            Try

            OleDbCmd.Connection = OleDbConnNF
            OleDbCmd.CommandText = strCmdStringNF
            OleDbRdr = OleDbCmd.ExecuteReader

            ' FolderID selects at most the rows sharing that id, so normally this loop runs once;
            ' if it ran more often, each row would overwrite the same target folder in turn.
            Do While OleDbRdr.Read
                'Create a connection to the database

                strConnectStringImport = "Provider=" & My.Settings.DBProvider & _
                                         ";Data Source=" & DBPath

                'Update the target folder with all current data.

                strCmdStringImport = "UPDATE Folders SET FolderName=?, Parent =?, Name=?, Rate=?, Desig=?, SSN=?, Active=?, TAR=?, Inactive=?, ATADSW=?, UIC=?, ShipStation=?, PromotionStatus=?, DateReported=?, Periodic=?, DetInd=?, Frocking=?, Special=?, FromDate=?, ToDate=?, NOB=?, Regular=?, Concurrent=?, OpsCdr=?, PhysicalReadiness=?, BilletSubcat=?, ReportingSenior=?, RSGrade=?, RSDesig=?, " & _
                                                "RSTitle=?, RSUIC=?, RSSSN=?, Achievements=?, PrimaryDuty=?, Duties=?, DateCounseled=?, Counseler=?, PROF=?, QUAL=?, EO=?, MIL=?, PA=?, TEAM=?, LEAD=?, MIS=?, TAC=?, " & _
                                                "RecommendA=?, RecommendB=?, Rater=?, CommentsPitch=?, Comments=?, Qualifications=?, PromotionRecom=?, RetentionYes=?, RetentionNo=?, RSAddress=?, SeniorRater=?, StatementYes=?, StatementNo=?, RSInfo=?, SummarySP=?, " & _
                                                "SummaryProg=?, SummaryProm=?, SummaryMP=?, SummaryEP=?, AutoSummary=? " & _
                                                "WHERE FolderId = " & lReportID


                ' One connection per source row, opened just for the update and closed in the
                ' inner Finally.
                OleDbConnImport = New OleDbConnection(strConnectStringImport)

                OleDbCmdUpdateFolder.Connection = OleDbConnImport
                OleDbCmdUpdateFolder.CommandText = strCmdStringImport


                ' Clearing is required because the command is reused across rows and positional
                ' binding would break if old parameters remained in front of the new ones.
                OleDbCmdUpdateFolder.Parameters.Clear()

                ' The order of these calls must match the SET list exactly: FolderName first, then
                ' Parent, then the remaining fields, ending with AutoSummary.
                OleDbCmdUpdateFolder.Parameters.AddWithValue("FolderName", OleDbRdr.Item("FolderName"))
                ' Parent in the target is always set to 0 rather than copied from the source row.
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Parent", 0)
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Name", OleDbRdr.Item("name"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Rate", OleDbRdr.Item("rate"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Desig", OleDbRdr.Item("desig"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("SSN", OleDbRdr.Item("ssn"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Active", OleDbRdr.Item("active"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("TAR", OleDbRdr.Item("tar"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Inactive", OleDbRdr.Item("inactive"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("ATADSW", OleDbRdr.Item("atadsw"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("UIC", OleDbRdr.Item("uic"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("ShipStation", OleDbRdr.Item("shipstation"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("PromotionStatus", OleDbRdr.Item("PromotionStatus"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("DateReported", OleDbRdr.Item("datereported"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Periodic", OleDbRdr.Item("periodic"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("DetInd", OleDbRdr.Item("detind"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Frocking", OleDbRdr.Item("frocking"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Special", OleDbRdr.Item("special"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("fromdate", OleDbRdr.Item("fromdate"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("todate", OleDbRdr.Item("todate"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("NOB", OleDbRdr.Item("nob"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Regular", OleDbRdr.Item("regular"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Concurrent", OleDbRdr.Item("concurrent"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("OpsCdr", OleDbRdr.Item("opscdr"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("PhysicalReadiness", OleDbRdr.Item("PhysicalReadiness"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("BilletSubcat", OleDbRdr.Item("BilletSubcat"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("ReportingSenior", OleDbRdr.Item("ReportingSenior"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("RSGrade", OleDbRdr.Item("RSGrade"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("RSDesig", OleDbRdr.Item("RSDesig"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("RSTitle", OleDbRdr.Item("RSTitle"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("RSUIC", OleDbRdr.Item("RSUIC"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("RSSSN", OleDbRdr.Item("RSSSN"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Achievements", OleDbRdr.Item("Achievements"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("PrimaryDuty", OleDbRdr.Item("PrimaryDuty"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Duties", OleDbRdr.Item("Duties"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("DateCounseled", OleDbRdr.Item("DateCounseled"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Counseler", OleDbRdr.Item("Counseler"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("PROF", OleDbRdr.Item("prof"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("QUAL", OleDbRdr.Item("qual"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("EO", OleDbRdr.Item("eo"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("MIL", OleDbRdr.Item("mil"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("PA", OleDbRdr.Item("pa"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("TEAM", OleDbRdr.Item("team"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("LEAD", OleDbRdr.Item("lead"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("MIS", OleDbRdr.Item("mis"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("TAC", OleDbRdr.Item("tac"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("RecommendA", OleDbRdr.Item("RecommendA"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("RecommendB", OleDbRdr.Item("RecommendB"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Rater", OleDbRdr.Item("Rater"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("CommentsPitch", OleDbRdr.Item("CommentsPitch"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Comments", OleDbRdr.Item("Comments"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("Qualifications", OleDbRdr.Item("Qualifications"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("PromotionRecom", OleDbRdr.Item("PromotionRecom"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("RetentionYes", OleDbRdr.Item("retentionyes"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("RetentionNo", OleDbRdr.Item("retentionno"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("RSAddress", OleDbRdr.Item("RSAddress"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("SeniorRater", OleDbRdr.Item("SeniorRater"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("StatementYes", OleDbRdr.Item("statementyes"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("StatementNo", OleDbRdr.Item("statementno"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("RSInfo", OleDbRdr.Item("RSInfo"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("SummarySP", OleDbRdr.Item("SummarySP"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("SummaryProg", OleDbRdr.Item("SummaryProg"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("SummaryProm", OleDbRdr.Item("SummaryProm"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("SummaryMP", OleDbRdr.Item("SummaryMP"))
                OleDbCmdUpdateFolder.Parameters.AddWithValue("SummaryEP", OleDbRdr.Item("SummaryEP"))
                ' AutoSummary is the last placeholder in the SET list, so it must stay the last
                ' parameter; the WHERE value is not a parameter because it is concatenated into
                ' the SQL.
                OleDbCmdUpdateFolder.Parameters.AddWithValue("AutoSummary", OleDbRdr.Item("AutoSummary"))

                ' The result of ExecuteNonQuery is ignored, so an update matching no folder
                ' finishes silently.
                OleDbConnImport.Open()
                Try
                    OleDbCmdUpdateFolder.ExecuteNonQuery()
                Finally
                    OleDbConnImport.Close()
                End Try
            Loop

            Finally
                ' Releases the source reader and connection whether or not an update failed.
                If OleDbRdr IsNot Nothing Then OleDbRdr.Close()
                OleDbConnNF.Close()
            End Try

        End If

        OleDbConnNF = Nothing
        OleDbConnImport = Nothing

    End Sub

    ''' <summary>
    ''' Exports every report filed under the given folder by passing each one's ReportID to
    ''' SubExportReport. Each of those calls reopens the source and re-reads the full row by id
    ''' while this reader stays open on its own connection.
    ''' </summary>
    Public Sub SubExportFolderReports(ByVal FolderId As String, ByVal DBPath As String)
        Dim OleDbConnNF As OleDbConnection

        Dim lRecordCount As Integer = 0

        Dim strConnectStringNF As String

        Dim OleDbRdr As OleDbDataReader
        Dim strCmdString As String
        Dim OleDbCmd As New OleDbCommand

        'Create a database connection
        If Len(My.Settings.DBPath) > 0 Then
            strConnectStringNF = "Provider=" & My.Settings.DBProvider & _
                                 ";Data Source=" & My.Settings.DBPath

            ' Reports link to a folder through the text "a <id>", so FolderId "3" produces "parent
            ' = 'a 3'"; a non-numeric value throws before any connection is opened.
            strCmdString = "Select * from Reports where parent = 'a " & CInt(Trim(FolderId)) & "'"


            OleDbConnNF = New OleDbConnection(strConnectStringNF)
            OleDbConnNF.Open()
            Try
            OleDbCmd.Connection = OleDbConnNF
            OleDbCmd.CommandText = strCmdString
            OleDbRdr = OleDbCmd.ExecuteReader

            Do While OleDbRdr.Read
                ' CStr turns the numeric ReportID back into text, because SubExportReport takes a
                ' string and applies Trim and CInt itself.
                SubExportReport(CStr(OleDbRdr.Item("reportid")), DBPath)

            Loop

            Finally
                If OleDbRdr IsNot Nothing Then OleDbRdr.Close()
                OleDbConnNF.Close()
            End Try

        End If

        OleDbConnNF = Nothing

    End Sub

    ''' <summary>
    ''' Asks the user for a file name and creates an empty Access database there from a template
    ''' bundled under the application's Data folder. It returns True when a file was written and
    ''' False when the dialog was cancelled. The declared return type is omitted, so the Boolean
    ''' comes back as Object.
    ''' </summary>
    Public Function CreateDatabase()
        Dim OleDbDBPath As String
        Dim TJetObj As JRO.JetEngine
        Dim SaveFD As New SaveFileDialog
        OleDbDBPath = Nothing
        SaveFD.Title = "NAVFIT98A Create Database"
        SaveFD.Filter = "Microsoft Office Access (*.accdb;*.mdb)|*.accdb;*.mdb"

        ' Cancelling the dialog skips all file work, and the function reports False.
        If SaveFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Mid takes the last four characters of the chosen name, so "C:\x\file.mdb" yields
            ' ".mdb", which UCase turns into ".MDB", and selects the .mdb template; any other
            ' ending, such as "ccdb" from ".accdb", selects the .accdb template.
            If UCase(Mid(SaveFD.FileName, Len(SaveFD.FileName) - 3, 4)) = ".MDB" Then
                ' The template path is the startup folder plus "\Data" plus the template name from
                ' the settings, so the setting must carry whatever separator and file name follow
                ' "Data".
                OleDbDBPath = Application.StartupPath & "\Data" & My.Settings.DBPathEmpty
            Else
                OleDbDBPath = Application.StartupPath & "\Data" & My.Settings.DBACCDBPathEmpty
            End If


            TJetObj = New JRO.JetEngine
            ' Compacting the bundled empty template writes a fresh copy to the chosen file. The
            ' destination must not already exist when this runs, so a file the dialog confirmed
            ' for overwrite is removed first, unless it is the open database that an export reads.
            If System.IO.File.Exists(SaveFD.FileName) AndAlso SaveFD.FileName <> My.Settings.DBPath Then System.IO.File.Delete(SaveFD.FileName)
            ' Both source and destination use the ACE provider whatever extension was chosen, and
            ' the compact copies the template's structure into the chosen file; a failure here
            ' throws, and the function returns nothing.
            TJetObj.CompactDatabase("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & OleDbDBPath, _
                                    "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & SaveFD.FileName & _
                                    ";Jet OLEDB:Engine Type=5")

            ' Only the new path is recorded in DBNewPath; the DBPath setting that the exports read
            ' from stays as it was.
            My.Settings.DBNewPath = SaveFD.FileName

            ' Assigning to the function name sets the return value; execution still falls through
            ' to End Function.
            CreateDatabase = True
        Else
            CreateDatabase = False
        End If

    End Function

End Module
