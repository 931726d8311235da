Imports System.Data.OleDb

Partial Module Procedures

    ''' <summary>
    ''' Sorts the report list by one column in the given order. The Record ID column (5) compares
    ''' as a number, the ToDate column (4) as a date, every other column as text.
    ''' </summary>
    Public Class clsListviewSorter
        Implements IComparer

        ''' <summary>
        ''' Index into SubItems, where 0 is the item's own text. PopulateImportReports puts ToDate
        ''' at 4 and Record ID at 5, which is why Compare treats those two numbers specially.
        ''' </summary>
        Private m_ColumnNumber As Integer
        ''' <summary>
        ''' Only Descending changes the result; Ascending and None both leave the comparison as
        ''' computed.
        ''' </summary>
        Private m_SortOrder As SortOrder

        ''' <summary>
        ''' Column and direction are fixed when the sorter is built and nothing here changes them
        ''' later, so sorting by another column or direction needs a new sorter.
        ''' </summary>
        Public Sub New(ByVal column_number As Integer, ByVal sort_order As SortOrder)
            m_ColumnNumber = column_number
            m_SortOrder = sort_order
        End Sub

        ''' <summary>
        ''' Both arguments are cast with DirectCast, so the sorter only works on a list whose items
        ''' are ListViewItems; any other object makes the cast throw.
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Dim item_x As ListViewItem = DirectCast(x, ListViewItem)
            Dim item_y As ListViewItem = DirectCast(y, ListViewItem)
            Dim string_x As String = ""
            Dim string_y As String = ""
            Dim result As Integer

            ' A row with fewer sub-items than the column compares as an empty text.
            If item_x.SubItems.Count > m_ColumnNumber Then
                string_x = item_x.SubItems(m_ColumnNumber).Text
            End If
            If item_y.SubItems.Count > m_ColumnNumber Then
                string_y = item_y.SubItems(m_ColumnNumber).Text
            End If

            ' The column number alone picks the comparison, so the sorter assumes
            ' PopulateImportReports' column layout. Any list sorted with it would also be compared
            ' by number at 5 and by date at 4.
            Select Case m_ColumnNumber
                Case 5
                    ' Val reads the leading number as a Double, so "10" sorts after "9" here,
                    ' where a text compare would put "10" first. Text with no leading number
                    ' counts as 0.
                    result = Val(string_x).CompareTo(Val(string_y))
                Case 4
                    ' A blank date sorts before every real date.
                    If IsDate(string_x) And IsDate(string_y) Then
                        ' When both sides parse as dates they are compared in time order, whatever
                        ' order their texts would take alphabetically.
                        result = Date.Compare(CDate(string_x), CDate(string_y))
                    ElseIf IsDate(string_x) Then
                        result = 1
                    ElseIf IsDate(string_y) Then
                        result = -1
                    Else
                        ' Neither side is a date, for example two Space(5) placeholders, so the
                        ' text compare decides, and two equal blanks give 0.
                        result = String.Compare(string_x, string_y)
                    End If
                Case Else
                    ' String.Compare without options is a culture-aware, case-sensitive comparison
                    ' of the two sub-item texts.
                    result = String.Compare(string_x, string_y)
            End Select

            If m_SortOrder = SortOrder.Descending Then
                ' Negating flips every case above, the blank-date rule included, so in descending
                ' order blank dates come after real ones.
                result = -result
            End If

            Return result
        End Function

    End Class

    ''' <summary>
    ''' Fills the import form's tree with the folders of the database at DBImportPath and selects
    ''' its root. Unlike PopulateFolders it leaves the main window's folder selection alone.
    ''' </summary>
    Public Sub PopulateImportFolders(ByVal tvFolders As TreeView)

        ' The import database is read only when DBImportPath is set. Otherwise the tree is cleared
        ' and left empty, and no node is selected.
        Dim objConnection As OleDbConnection
        Dim objCmd As New OleDbCommand
        Dim objRdr As OleDbDataReader
        Dim sConnection As String
        Dim sSelect As String
        Dim stRoot As TreeNode = Nothing

        ' BeginUpdate stops the tree redrawing while nodes are cleared and added. It is paired
        ' with the EndUpdate below, which runs on both the filled and the empty path.
        tvFolders.BeginUpdate()
        tvFolders.Nodes.Clear()

        If Len(My.Settings.DBImportPath) > 0 Then

            ' Uses the same provider as the main database, with the import file as data source.
            ' The string is handed to PopulateImportSubFolders, which opens its own connections
            ' with it.
            sConnection = "Provider=" & My.Settings.DBProvider & ";" & _
            "Data Source=" & My.Settings.DBImportPath

            ' As in PopulateFolders, the folder with the lowest parent value is the root.
            sSelect = "Select * from Folders where parent is not null order by parent"

            objConnection = New OleDbConnection(sConnection)
            objConnection.Open()
            objCmd.Connection = objConnection
            objCmd.CommandText = sSelect
            objRdr = objCmd.ExecuteReader

            ' Only the first row is read, so one root is shown even when several folders have a
            ' non-null parent. Folders whose parent is null never appear.
            If objRdr.Read() Then
                stRoot = New TreeNode
                stRoot.Text = CStr(objRdr("foldername"))
                ' The folderid kept in Tag is what PopulateImportSubFolders converts with CInt to
                ' find the children, so it must be numeric.
                stRoot.Tag = objRdr("folderid")
                tvFolders.Nodes.Add(stRoot)
            End If

            ' Reader and connection are closed before the recursion starts. From then on, only the
            ' connections opened by PopulateImportSubFolders are open.
            objRdr.Close()
            objConnection.Close()
            objConnection.Dispose()
            objConnection = Nothing

            If stRoot IsNot Nothing Then
                PopulateImportSubFolders(sConnection, stRoot)
            End If

        End If

        ' ExpandAll opens every loaded level, so the whole tree, down to its deepest loaded
        ' folder, shows at once.
        tvFolders.ExpandAll()
        tvFolders.EndUpdate()

        If stRoot IsNot Nothing Then
            ' The root is selected only after EndUpdate and only when a root was read. With an
            ' empty tree the selection is left alone.
            tvFolders.SelectedNode = stRoot
            stRoot.EnsureVisible()
        End If

    End Sub

    ''' <summary>
    ''' Adds the subfolders of one import folder, then theirs, down to the same seven levels that
    ''' PopulateFolders shows.
    ''' </summary>
    Private Sub PopulateImportSubFolders(ByVal sConnection As String, ByVal tnParent As TreeNode)

        ' Works depth first: each child row is added and recursed into before the next child row
        ' is read.
        Dim objConnection As OleDbConnection
        Dim objCmd As New OleDbCommand
        Dim objRdr As OleDbDataReader
        Dim sSelect As String

        sSelect = "Select * from Folders where parent = ? and foldername is not null order by foldername"

        ' Each call opens its own connection and keeps it open while it recurses. A branch at full
        ' depth therefore holds one open connection and reader per level, at most seven.
        objConnection = New OleDbConnection(sConnection)
        objConnection.Open()
        objCmd.Connection = objConnection
        objCmd.CommandText = sSelect
        ' OleDb binds placeholders by position, so "Parent" is only a label. The value is the
        ' parent node's folderid, taken from its Tag.
        objCmd.Parameters.AddWithValue("Parent", CInt(tnParent.Tag))
        objRdr = objCmd.ExecuteReader

        Do While objRdr.Read()
            Dim stChild As New TreeNode
            stChild.Text = CStr(objRdr("foldername"))
            stChild.Tag = objRdr("folderid")
            tnParent.Nodes.Add(stChild)
            ' Level counts from 0 at the root. Children of the root are level 1 and recurse, and a
            ' child at level 6 is added but not recursed. So levels 0 to 6 load, and deeper
            ' folders are left out.
            If stChild.Level < 6 Then
                PopulateImportSubFolders(sConnection, stChild)
            End If
        Loop

        objRdr.Close()
        objConnection.Close()
        objConnection.Dispose()
        objConnection = Nothing

    End Sub

    ''' <summary>
    ''' Lists the reports of one folder of the import database, with the same columns as
    ''' PopulateReports (the report id in the sixth). The main window's counts are not touched.
    ''' </summary>
    Public Sub PopulateImportReports(ByVal iFolderTag As Integer, ByVal ListView1 As ListView)

        ' Columns and items are cleared before filling, so calling this again for another folder
        ' replaces what was shown.
        Dim dbPath As String, Db As OleDbConnection, Cmd As OleDbCommand
        Dim Dr As OleDbDataReader, sSQL As String
        Dim myItem As ListViewItem

        Cmd = New OleDbCommand

        If Len(My.Settings.DBImportPath) > 0 Then

            dbPath = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBImportPath

            ' The single placeholder takes the report's parent key, which is text rather than the
            ' folder's number.
            sSQL = "Select * from Reports where Parent = ? order by name"

            Db = New OleDbConnection(dbPath)
            Db.Open()
            Cmd.Connection = Db
            Cmd.CommandText = sSQL
            ' The folder id becomes the text key that reports are filed under: folder 12 gives "a
            ' 12", the same form SubImportReport writes.
            Cmd.Parameters.AddWithValue("Parent", "a " & iFolderTag)
            Dr = Cmd.ExecuteReader

            With ListView1
                .BeginUpdate()
                .View = View.Details
                .Columns.Clear()
                .Items.Clear()
                ' A width of -2 sizes each column to its header text. AutoResizeColumns below then
                ' resizes them to their content.
                .Columns.Add("Rank/Rate", -2, HorizontalAlignment.Left)
                .Columns.Add("Name", -2, HorizontalAlignment.Left)
                .Columns.Add("SSN", -2, HorizontalAlignment.Left)
                .Columns.Add("Report", -2, HorizontalAlignment.Left)
                .Columns.Add("ToDate", -2, HorizontalAlignment.Left)
                .Columns.Add("Record ID", -2, HorizontalAlignment.Left)

                While Dr.Read

                    myItem = New ListViewItem
                    myItem.Text = Dr.Item("rate")
                    ' Null name, SSN, report type and ToDate are shown as spaces, so every row has
                    ' all six columns. clsListviewSorter therefore finds text at index 4, and a
                    ' blank ToDate sorts as a non-date.
                    myItem.SubItems.Add(IIf(IsDBNull(Dr.Item("name")), Space(5), (Dr.Item("name"))))
                    myItem.SubItems.Add(IIf(IsDBNull(Dr.Item("ssn")), Space(5), (Dr.Item("ssn"))))
                    myItem.SubItems.Add(IIf(IsDBNull(Dr.Item("reporttype")), Space(4), (Dr.Item("reporttype"))))
                    myItem.SubItems.Add(IIf(IsDBNull(Dr.Item("todate")), Space(5), (Dr.Item("todate"))))
                    ' Index 5 is the column clsListviewSorter compares as a number. The id is
                    ' added as read, with no null check.
                    myItem.SubItems.Add(Dr.Item("reportid"))

                    ListView1.Items.Add(myItem)

                End While

                ' Runs after every row has been added, so widths fit the longest value. It sits
                ' inside BeginUpdate, so the list redraws only once, at EndUpdate.
                .AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
                .EndUpdate()

            End With
            Dr.Close()
            Db.Close()
            Db.Dispose()
        End If

        ' Reached on both paths. When DBImportPath is empty nothing was opened and the list is
        ' left as it was.
        Db = Nothing

    End Sub

    ''' <summary>
    ''' This copies one report row from the database at DBImportPath into the program's own
    ''' database, filed under the given folder. It is SubExportReport the other way round.
    ''' </summary>
    Public Sub SubImportReport(ByVal RptId As String, ByVal FolderId As String)
        ' Two databases are involved: rows are read through one connection, and each copy is
        ' inserted through a second connection opened separately.
        Dim OleDbConnNF As OleDbConnection
        Dim OleDbConnImport As OleDbConnection

        Dim OleDbCmdInsert As New OleDbCommand
        Dim strConnectStringNF As String
        Dim strConnectStringImport As String
        Dim strCmdStringNF As String

        Dim strCmdString As String
        Dim OleDbCmd As OleDbCommand
        Dim OleDbRdr As OleDbDataReader

        OleDbCmd = New OleDbCommand

        ' Nothing is read or written unless the DBPath setting is non-empty.
        If Len(My.Settings.DBPath) > 0 Then
            strConnectStringImport = "Provider=" & My.Settings.DBProvider & _
                                     ";Data Source=" & My.Settings.DBImportPath

            strCmdString = "Select * from Reports where ReportID = ?"

            OleDbConnImport = New OleDbConnection(strConnectStringImport)
            OleDbConnImport.Open()
            OleDbCmd.Connection = OleDbConnImport
            OleDbCmd.CommandText = strCmdString
            ' Trim and then CInt, so " 42 " becomes 42. Non-numeric text makes CInt throw before
            ' anything is inserted.
            OleDbCmd.Parameters.AddWithValue("ReportID", CInt(Trim(RptId)))
            OleDbRdr = OleDbCmd.ExecuteReader

            ' ReportID is matched exactly, so normally one row is copied. Each row the reader
            ' returns is inserted as its own new report.
            Do While OleDbRdr.Read

                strConnectStringNF = "Provider=" & My.Settings.DBProvider & _
                                     ";Data Source=" & My.Settings.DBPath
                ' The AddWithValue calls below follow this column list one for one. ReportID is
                ' not in the list, so the copy gets a new id in the target.
                strCmdStringNF = "INSERT into Reports (Parent, ReportType, Name, Rate, Desig, SSN, Active, TAR, Inactive, ATADSW, UIC, ShipStation, PromotionStatus, DateReported, Periodic, DetInd, Frocking, Special, FromDate, ToDate, NOB, Regular, Concurrent, OpsCdr, PhysicalReadiness, BilletSubcat, ReportingSenior, RSGrade, RSDesig, RSTitle, RSUIC, RSSSN, Achievements, PrimaryDuty, Duties, DateCounseled, Counseler, PROF, QUAL, EO, MIL, PA, TEAM, LEAD, MIS, TAC, RecommendA, RecommendB, Rater, CommentsPitch, Comments, Qualifications, PromotionRecom, RetentionYes, RetentionNo, RSAddress, SeniorRater, StatementYes, StatementNo, RSInfo, SummarySP, SummaryProg, SummaryProm, SummaryMP, SummaryEP) " & _
                                 "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?) "

                ' A fresh connection is created for each copied row and opened only around
                ' ExecuteNonQuery, while the reader stays open on the import connection.
                OleDbConnNF = New OleDbConnection(strConnectStringNF)

                OleDbCmdInsert.Connection = OleDbConnNF
                OleDbCmdInsert.CommandText = strCmdStringNF

                ' The insert command object is reused on every pass of the loop. Without Clear,
                ' the previous row's parameters would pile up ahead of the new ones and shift
                ' every value out of place.
                OleDbCmdInsert.Parameters.Clear()
                ' Reports are filed under "a " plus the folder id, as PopulateReports reads them.
                OleDbCmdInsert.Parameters.AddWithValue("Parent", "a " & CInt(Trim(FolderId)))
                ' From here on each value is passed exactly as read, nulls included, so the copy
                ' holds the same field values as the source row.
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
                ' Parameter names differ in case from the column list, which makes no difference
                ' because OleDb placeholders bind by position only.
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

                ' The target connection is opened just for this one insert and closed straight
                ' after it.
                OleDbConnNF.Open()
                OleDbCmdInsert.ExecuteNonQuery()
                OleDbConnNF.Close()
            Loop

            ' The insert connections were closed inside the loop; here the reader and the import
            ' connection are closed.
            OleDbRdr.Close()
            OleDbConnImport.Close()

        End If

        OleDbConnNF = Nothing
        OleDbConnImport = Nothing

    End Sub

    ''' <summary>
    ''' Fills the Periodic Dates grid from PerDates. As PopulateToDate does, the MDB dates file is
    ''' tried first and the ACCDB one after it, and DBType records which one opened, so the add,
    ''' edit and delete calls write to the same file.
    ''' </summary>
    Sub PopulatePerDate()

        Dim dbPath As String, Db As OleDbConnection, Cmd As OleDbCommand
        Dim Dr As OleDbDataReader, sSQL As String

        Cmd = New OleDbCommand
        sSQL = "Select * from PerDates order by PerCLASS, PerGRADE"

        ' Any failure while opening the MDB file falls through to the ACCDB file, not only a
        ' missing file. If the ACCDB file fails too, the exception leaves this method and DBType
        ' keeps its old value.
        Try
            ' The file path is the application's startup folder, then "\Data", then the file name
            ' from the setting.
            dbPath = "Provider=" & My.Settings.DBProvider & ";Data Source=" & Application.StartupPath & "\Data" & My.Settings.DBPathDte
            Db = New OleDbConnection(dbPath)
            Db.Open()
            ' DBType is set only after Open succeeds, so it never names a file that failed to
            ' open.
            DBType = "MDB"
        Catch
            dbPath = "Provider=" & My.Settings.DBProvider & ";Data Source=" & Application.StartupPath & "\Data" & My.Settings.DBACCDBPathDte
            Db = New OleDbConnection(dbPath)
            Db.Open()
            DBType = "ACCDB"
        End Try

        Cmd.Connection = Db
        Cmd.CommandText = sSQL
        ' Rows come back sorted by class and then grade, and the grid shows them in that order.
        Dr = Cmd.ExecuteReader

        ' Columns: class (A, I or T as stored), grade, date.
        NF_PerDate.DataGridView1.Rows.Clear()
        While Dr.Read
            ' The date goes in column 2, which is where UpdatePeriodicACCDB and UpdatePeriodicMDB
            ' read the old date from.
            NF_PerDate.DataGridView1.Rows.Add(Dr.Item("PerCLASS"), Dr.Item("PerGRADE"), Dr.Item("PerDATE"))
        End While

        Dr.Close()
        Db.Close()
        Db.Dispose()
        Db = Nothing

    End Sub

    ''' <summary>
    ''' The class choices of the Add panel. InsertPeriodicACCDB/MDB store them as A, I and T.
    ''' </summary>
    Sub PopulatePDClass()

        ' Cleared first so repeated calls do not list the choices twice.
        NF_PerDate.cboPClass.Items.Clear()
        NF_PerDate.cboPClass.Items.Add("Active")
        NF_PerDate.cboPClass.Items.Add("Reserve")
        NF_PerDate.cboPClass.Items.Add("FTS")

    End Sub

    ''' <summary>
    ''' The pay grades of the Add panel, in the form RateToPayGrade gives them.
    ''' </summary>
    Sub PopulatePDGrade()

        Dim i As Integer

        NF_PerDate.cboPGrade.Items.Clear()
        ' Gives 23 items in all: E1 to E9, then W1 to W5, then O1 to O9, in that order.
        For i = 1 To 9
            NF_PerDate.cboPGrade.Items.Add("E" & i)
        Next
        For i = 1 To 5
            NF_PerDate.cboPGrade.Items.Add("W" & i)
        Next
        For i = 1 To 9
            NF_PerDate.cboPGrade.Items.Add("O" & i)
        Next

    End Sub

    ''' <summary>
    ''' Every day of the year in the form the dates file holds, month and two-digit day, e.g.
    ''' SEP15. February runs to 29; PopulateToDate works out the year's own last day itself.
    ''' </summary>
    Sub PopulatePDDate()

        ' Three letters per month, so month m starts at character (m - 1) * 3 + 1. For m = 9 that
        ' is 25, giving "SEP".
        Dim MonthList As String = "JANFEBMARAPRMAYJUNJULAUGSEPOCTNOVDEC"
        Dim m As Integer
        Dim d As Integer

        NF_PerDate.cboPDate.Items.Clear()
        For m = 1 To 12
            ' Year 0 is taken as 2000, a leap year.
            For d = 1 To LastDayOfMonth(m, 0)
                ' Format "00" pads the day to two digits, so month 9, day 5 gives "SEP05".
                NF_PerDate.cboPDate.Items.Add(Mid(MonthList, (m - 1) * 3 + 1, 3) & Format(d, "00"))
            Next
        Next

    End Sub

    ''' <summary>
    ''' Saves the edited date of the row chosen for Edit: its class and grade from the Edit panel's
    ''' read-only boxes, its old date from the grid row still selected.
    ''' </summary>
    Sub UpdatePeriodicACCDB()

        ' Needs a selected grid cell: the old date comes from the row of SelectedCells(0), which
        ' throws when nothing is selected.
        Dim CNString As String
        Dim CMD As New OleDbCommand
        Dim CTString As String

        ' This always targets the ACCDB dates file. DBType, set by PopulatePerDate, tells whether
        ' this method or UpdatePeriodicMDB matches the file in use.
        CNString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & System.Windows.Forms.Application.StartupPath & "\Data" & My.Settings.DBACCDBPathDte

        ' Positional placeholders: the new date first, then class, grade and old date of the WHERE.
        CTString = "UPDATE PerDates SET PerDATE = ? WHERE PerCLASS = ? AND PerGRADE = ? AND PerDATE = ?"

        Dim CN As New OleDbConnection(CNString)
        CMD.Connection = CN
        CMD.CommandText = CTString
        CMD.Parameters.Clear()

        ' Trimmed and upper-cased, so " sep15 " is stored as "SEP15", the form PopulatePDDate
        ' offers.
        CMD.Parameters.AddWithValue("PerDATE", UCase(Trim(NF_PerDate.tbPDate.Text)))

        ' Turns the display word into the stored letter, the same mapping the Add panel's class
        ' choices rely on.
        If NF_PerDate.tbPClass.Text = "Active" Then
            CMD.Parameters.AddWithValue("PerCLASS", "A")
        ElseIf NF_PerDate.tbPClass.Text = "Reserve" Then
            CMD.Parameters.AddWithValue("PerCLASS", "I")
        ElseIf NF_PerDate.tbPClass.Text = "FTS" Then
            CMD.Parameters.AddWithValue("PerCLASS", "T")
        End If

        CMD.Parameters.AddWithValue("PerGRADE", NF_PerDate.tbPGrade.Text)
        ' Column 2 of the row holding the first selected cell gives the date as loaded. Together
        ' with class and grade, it picks the row to change.
        CMD.Parameters.AddWithValue("OldDATE", NF_PerDate.DataGridView1.Item(2, NF_PerDate.DataGridView1.SelectedCells(0).RowIndex).Value)

        CN.Open()

        ' When no row matches all three keys nothing changes and no error is raised. Several rows
        ' sharing the keys would all get the new date.
        CMD.ExecuteNonQuery()

        CN.Close()
        CN.Dispose()
        CN = Nothing

    End Sub
    ''' <summary>
    ''' Mirrors UpdatePeriodicACCDB, so any change to the SQL or to the parameter order has to be
    ''' made in both.
    ''' </summary>
    Sub UpdatePeriodicMDB()

        Dim CNString As String
        Dim CMD As New OleDbCommand
        Dim CTString As String
        ' The same update as UpdatePeriodicACCDB on the DBPathDte file.
        CNString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & System.Windows.Forms.Application.StartupPath & "\Data" & My.Settings.DBPathDte

        CTString = "UPDATE PerDates SET PerDATE = ? WHERE PerCLASS = ? AND PerGRADE = ? AND PerDATE = ?"

        Dim CN As New OleDbConnection(CNString)
        CMD.Connection = CN
        CMD.CommandText = CTString
        CMD.Parameters.Clear()

        ' Same normalisation as the ACCDB version, so both files store dates in the same
        ' upper-case form.
        CMD.Parameters.AddWithValue("PerDATE", UCase(Trim(NF_PerDate.tbPDate.Text)))

        If NF_PerDate.tbPClass.Text = "Active" Then
            CMD.Parameters.AddWithValue("PerCLASS", "A")
        ElseIf NF_PerDate.tbPClass.Text = "Reserve" Then
            CMD.Parameters.AddWithValue("PerCLASS", "I")
        ElseIf NF_PerDate.tbPClass.Text = "FTS" Then
            CMD.Parameters.AddWithValue("PerCLASS", "T")
        End If

        CMD.Parameters.AddWithValue("PerGRADE", NF_PerDate.tbPGrade.Text)
        ' Must stay fourth, because it fills the last placeholder, the old date in the WHERE.
        CMD.Parameters.AddWithValue("OldDATE", NF_PerDate.DataGridView1.Item(2, NF_PerDate.DataGridView1.SelectedCells(0).RowIndex).Value)

        CN.Open()

        CMD.ExecuteNonQuery()

        CN.Close()
        CN.Dispose()
        CN = Nothing

    End Sub

    ''' <summary>
    ''' Deletes the row with this class (as stored: A, I or T), grade and date.
    ''' </summary>
    Sub DeletePeriodicACCDB(ByVal strClass As String, ByVal strGrade As String, ByVal strDate As String)

        ' Key values are used exactly as given, with no trimming or case change, so they must
        ' match the stored text.
        Dim CNString As String
        Dim CMD As New OleDbCommand
        Dim CTString As String

        CNString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & System.Windows.Forms.Application.StartupPath & "\Data" & My.Settings.DBACCDBPathDte

        CTString = "DELETE FROM PerDates WHERE PerCLASS = ? AND PerGRADE = ? AND PerDATE = ?"

        Dim CN As New OleDbConnection(CNString)
        CMD.Connection = CN
        CMD.CommandText = CTString
        CMD.Parameters.Clear()
        ' Added in placeholder order: class, grade, date.
        CMD.Parameters.AddWithValue("PerCLASS", strClass)
        CMD.Parameters.AddWithValue("PerGRADE", strGrade)
        CMD.Parameters.AddWithValue("PerDATE", strDate)

        CN.Open()

        ' Every row matching all three keys is removed. A call that matches nothing is not an
        ' error.
        CMD.ExecuteNonQuery()

        CN.Close()
        CN.Dispose()
        CN = Nothing

    End Sub
    ''' <summary>
    ''' Mirrors DeletePeriodicACCDB but targets the DBPathDte file, the one PopulatePerDate tries
    ''' first.
    ''' </summary>
    Sub DeletePeriodicMDB(ByVal strClass As String, ByVal strGrade As String, ByVal strDate As String)

        Dim CNString As String
        Dim CMD As New OleDbCommand
        Dim CTString As String

        CNString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & System.Windows.Forms.Application.StartupPath & "\Data" & My.Settings.DBPathDte

        CTString = "DELETE FROM PerDates WHERE PerCLASS = ? AND PerGRADE = ? AND PerDATE = ?"

        Dim CN As New OleDbConnection(CNString)
        CMD.Connection = CN
        CMD.CommandText = CTString
        CMD.Parameters.Clear()
        ' Same order as the ACCDB version: class, grade, then date, matching the placeholders.
        CMD.Parameters.AddWithValue("PerCLASS", strClass)
        CMD.Parameters.AddWithValue("PerGRADE", strGrade)
        CMD.Parameters.AddWithValue("PerDATE", strDate)

        CN.Open()

        CMD.ExecuteNonQuery()

        CN.Close()
        CN.Dispose()
        CN = Nothing

    End Sub

End Module
