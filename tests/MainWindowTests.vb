Imports System.Reflection

' The main window started and filled the way the program does it, for the tests in StartTests,
' DatabaseTests and MainWindowTests.
Friend Module MainWindowFixture

    ' A fresh main window whose Load runs on the stored path dbPath, as at the program's start.
    Friend Sub StartMain(ByVal dbPath As String)
        ' Closing first means the Show below uses a new window, whose Load then reads the path
        ' stored just before it.
        CloseMain()
        ' An empty path starts the window with no database open.
        NAVFIT98A.My.MySettings.Default.DBPath = dbPath
        Main.Show()
    End Sub

    Friend Sub CloseMain()
        Dim m As NAVFIT98A.NF_Main = Main
        m.Close()
        ' Dispose runs only when Close left the form alive, so either way the next access to Main
        ' builds a new window.
        If Not m.IsDisposed Then m.Dispose()
    End Sub

    ' Evaluations saved through the editor, as Create Eval, Save and New do it. Each is
    ' {name, SSN, to date}.
    Friend Sub SaveEvals(ByVal ParamArray evals As String()())
        ' One editor session saves every report. New starts each report after the first, and the
        ' Close at the end returns to the main window.
        Main.AddEval.PerformClick()
        Dim f As NAVFIT98A.NF_Eval = NAVFIT98A.My.MyProject.Forms.NF_Eval
        For i As Integer = 0 To evals.Length - 1
            If i > 0 Then f.NewEvaluationToolStripMenuItem.PerformClick()
            f.tbEName1.Text = evals(i)(0)
            ' A fixed rate ending in 1 satisfies the editor's rate check for every report.
            f.tbERate1.Text = "YN1"
            f.tbESSN1.Text = evals(i)(1)
            ' The invariant culture makes "yyyy-MM-dd" parse to the same date whatever the
            ' machine's regional settings are.
            f.dteEToDate.Value = Date.Parse(evals(i)(2), Globalization.CultureInfo.InvariantCulture)
            f.SaveEvaluationToolStripMenuItem.PerformClick()
        Next
        f.CloseToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Returns the texts in display order, so comparing arrays also checks the sort order.
    ''' </summary>
    Friend Function Column(ByVal list As ListView, ByVal index As Integer) As String()
        Return list.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(index).Text).ToArray()
    End Function

    Friend Sub SelectRow(ByVal list As ListView, ByVal name As String)
        ' First throws if no row has that name, so a missing report fails at the selection and not
        ' at a later check.
        list.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = name).Selected = True
    End Sub

End Module

' The main window's own jobs on its report list: sorting, deleting, finding, exporting,
' importing, and its Periodic Dates and About screens.
Public Class MainWindowTests

    ''' <summary>
    ''' OnColumnClick is protected, so it is called through reflection. This raises ColumnClick as a
    ''' click on the header would.
    ''' </summary>
    Private Shared Sub ClickColumn(ByVal column As Integer)
        GetType(ListView).GetMethod("OnColumnClick", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .Invoke(Main.ListView1, {New ColumnClickEventArgs(column)})
    End Sub

    <Fact>
    Public Sub ColumnClickSortsByNameDateAndRecordIdAndMarksTheHeader()
        Try
            StartMain(NewDatabase())
            ' Eleven reports, so that record ids 10 and 11 sort after 9 as numbers.
            Dim evals As New List(Of String())
            For i As Integer = 1 To 11
                ' Example: i = 1 gives "SAILOR, K" dated 2024-01-05, i = 2 gives "SAILOR, J" dated
                ' 2023-12-12, and i = 11 gives "SAILOR, A" dated 2023-12-21. The names run
                ' backwards against the save order, so a name sort must reorder them.
                evals.Add({"SAILOR, " & ChrW(AscW("L"c) - i), "", If(i = 1, "2024-01-05", "2023-12-" & (10 + i).ToString())})
            Next
            SaveEvals(evals.ToArray())
            Dim list As ListView = Main.ListView1

            ClickColumn(1)
            Assert.Equal("> Name", list.Columns(1).Text)
            ' Ordinal comparison sorts by character code, the same order the list is expected to
            ' use.
            Assert.Equal(Column(list, 1).OrderBy(Function(s) s, StringComparer.Ordinal), Column(list, 1))
            ClickColumn(1)
            Assert.Equal("< Name", list.Columns(1).Text)
            Assert.Equal(Column(list, 1).OrderByDescending(Function(s) s, StringComparer.Ordinal), Column(list, 1))

            ClickColumn(5)
            ' Sorting on another column removes the arrow mark from Name.
            Assert.Equal("Name", list.Columns(1).Text)
            Assert.Equal("> Record ID", list.Columns(5).Text)
            ' Sorted as text, "10" and "11" would come right after "1". The expected sequence 1 to
            ' 11 shows the ids are compared as numbers.
            Assert.Equal(Enumerable.Range(1, 11).Select(Function(n) n.ToString()), Column(list, 5))

            ClickColumn(4)
            Assert.Equal("> ToDate", list.Columns(4).Text)
            ' The January date, first as text, is the latest as a date.
            Assert.Equal("1", list.Items(10).SubItems(5).Text)
            Assert.Equal("2", list.Items(0).SubItems(5).Text)
        Finally
            CloseMain()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteReportAsksAndRemovesTheRowOnlyAfterYes()
        Try
            Dim file As String = NewDatabase()
            StartMain(file)
            SaveEvals({"DOE, JANE", "", "2024-01-31"}, {"ROE, RICHARD", "", "2024-01-31"})

            SelectRow(Main.ListView1, "DOE, JANE")
            Assert.Equal(1, Answering({"No"}, Sub() Main.DeleteReport.PerformClick()))
            ' No leaves both rows and their order unchanged.
            Assert.Equal({"DOE, JANE", "ROE, RICHARD"}, Column(Main.ListView1, 1))
            ' A click on the list's empty area drops the selection, and the report actions with it.
            Main.ListView1.SelectedItems.Clear()
            Assert.False(Main.DeleteReport.Enabled)

            SelectRow(Main.ListView1, "DOE, JANE")
            Assert.Equal(1, Answering({"Yes"}, Sub() Main.DeleteReport.PerformClick()))
            Assert.Equal({"ROE, RICHARD"}, Column(Main.ListView1, 1))
            ' The header count drops to 1 together with the row.
            Assert.Equal("Reports (1 Evals / 0 Chief Evals / 0 Fit Reps)", Main.LblReports.Text)

            ' A restart on the same file shows the delete reached the database and not only the
            ' list.
            StartMain(file)
            Assert.Equal({"ROE, RICHARD"}, Column(Main.ListView1, 1))
        Finally
            CloseMain()
        End Try
    End Sub

    <Fact>
    Public Sub FindReportByNameThenNextThenBySsnAndSaysWhenNothingMatches()
        Dim search As NAVFIT98A.NF_Search = Nothing
        Try
            StartMain(NewDatabase())
            SaveEvals({"DOE, JANE", "111223333", "2024-01-31"}, {"ROE, RICHARD", "123456789", "2024-01-31"},
                      {"DOE, JOHN", "", "2024-01-31"}, {"Doe, Mary", "", "2024-01-31"})
            Main.FindReportToolStripMenuItem.PerformClick()
            search = NAVFIT98A.My.MyProject.Forms.NF_Search
            ' Single throws unless exactly one row is selected, so each find is also checked to
            ' select just one report.
            Dim selected = Function() Main.ListView1.SelectedItems.Cast(Of ListViewItem).Single().SubItems(1).Text

            search.cbSName.Checked = True
            ' A lowercase criterion matches both the uppercase names and the mixed-case "Doe,
            ' Mary".
            search.tbSCriteria.Text = "doe"
            ' A found report shows no message; one would be answered here and counted.
            Dim find = Function() Answering({"OK"}, Sub() search.cmdSFind.PerformClick())
            Assert.Equal(0, find())
            ' Finding a report also selects the folder that holds it.
            Assert.Equal("Root", Main.tvFolders.SelectedNode.Text)
            Assert.Equal("DOE, JANE", selected())
            ' After a hit the button reads Find Next, and each further click moves to the next
            ' match in list order, skipping ROE.
            Assert.Equal("Find Next", search.cmdSFind.Text)
            Assert.Equal(0, find())
            Assert.Equal("DOE, JOHN", selected())
            Assert.Equal(0, find())
            Assert.Equal("Doe, Mary", selected())

            search.cbSSSN.Checked = True
            search.cbSName.Checked = False
            search.tbSCriteria.Text = "123456789"
            ' The button text is set back to Find so the new criterion is searched from the start
            ' instead of continuing after the last hit.
            search.cmdSFind.Text = "Find"
            Assert.Equal(0, find())
            Assert.Equal("ROE, RICHARD", selected())

            search.tbSCriteria.Text = "999999999"
            search.cmdSFind.Text = "Find"
            ' No match shows one message and puts the button back to Find.
            Assert.Equal(1, find())
            Assert.Equal("Find", search.cmdSFind.Text)
        Finally
            ' The search window is closed here because CloseMain closes only the main window.
            If search IsNot Nothing Then search.Close()
            CloseMain()
        End Try
    End Sub

    <Fact>
    Public Sub ExportReportAndExportFolderWriteFilesThatOpenWithTheirReports()
        Try
            StartMain(NewDatabase())
            SaveEvals({"DOE, JANE", "", "2024-01-31"}, {"ROE, RICHARD", "", "2024-01-31"})
            Dim reportFile As String = TempPath(".mdb")
            ' Two extensions, so both file kinds are exported and then opened.
            Dim folderFile As String = TempPath(".accdb")

            SelectRow(Main.ListView1, "ROE, RICHARD")
            ' Report export writes only the selected row, while folder export writes every report
            ' in the folder.
            Assert.Equal(1, Answering({"Save|" & reportFile}, Sub() Main.ExportReport.PerformClick()))
            Assert.Equal(1, Answering({"Save|" & folderFile}, Sub() Main.ExportFolderToolStripMenuItem.PerformClick()))

            Answering({"Open|" & reportFile}, Sub() Main.OpenDatabaseToolStripMenuItem.PerformClick())
            Assert.Equal(reportFile, NAVFIT98A.My.MySettings.Default.DBPath)
            Assert.Equal({"ROE, RICHARD"}, Column(Main.ListView1, 1))

            Answering({"Open|" & folderFile}, Sub() Main.OpenDatabaseToolStripMenuItem.PerformClick())
            Assert.Equal("Root", Main.tvFolders.Nodes(0).Text)
            Assert.Equal({"DOE, JANE", "ROE, RICHARD"}, Column(Main.ListView1, 1))
            Assert.Equal("Reports (2 Evals / 0 Chief Evals / 0 Fit Reps)", Main.LblReports.Text)
        Finally
            CloseMain()
        End Try
    End Sub

    <Fact>
    Public Sub ImportPutsASelectedReportInTheFolderAndAWholeFolderBelowIt()
        Try
            Dim source As String = NewDatabase()
            StartMain(source)
            SaveEvals({"DOE, JANE", "", "2024-01-31"}, {"ROE, RICHARD", "", "2024-01-31"})
            ' The report source is saved and left. The main window then restarts on an empty
            ' .accdb database as the import target.
            StartMain(NewDatabase(".accdb"))

            ' Import reads the chosen file and shows its folder tree and report list in its own
            ' window.
            Answering({"Open|" & source}, Sub() Main.ImportDataToolStripMenuItem.PerformClick())
            Dim import As NAVFIT98A.NF_Import = NAVFIT98A.My.MyProject.Forms.NF_Import
            Assert.Equal("Root", import.TreeView1.Nodes(0).Text)
            Assert.Equal({"DOE, JANE", "ROE, RICHARD"}, Column(import.ListView1, 1))
            SelectRow(import.ListView1, "ROE, RICHARD")
            ' With a row selected, only that report goes into the current folder, and the import
            ' window closes itself.
            import.cmdImport.PerformClick()
            Assert.True(import.IsDisposed)
            Assert.Equal({"ROE, RICHARD"}, Column(Main.ListView1, 1))

            Answering({"Open|" & source}, Sub() Main.ImportDataToolStripMenuItem.PerformClick())
            ' A new import window has no row selected, so the whole source folder arrives as a
            ' child folder still named Root.
            NAVFIT98A.My.MyProject.Forms.NF_Import.cmdImport.PerformClick()
            Dim imported As TreeNode = Main.tvFolders.Nodes(0).Nodes.Cast(Of TreeNode).Single()
            Assert.Equal("Root", imported.Text)
            ' Selecting the imported node loads its reports into the list and the count label.
            Main.tvFolders.SelectedNode = imported
            Assert.Equal({"DOE, JANE", "ROE, RICHARD"}, Column(Main.ListView1, 1))
            Assert.Equal("Reports (2 Evals / 0 Chief Evals / 0 Fit Reps)", Main.LblReports.Text)
        Finally
            CloseMain()
        End Try
    End Sub

    <Fact>
    Public Sub PeriodicDatesAddEditDeleteAndTheToDateFollows()
        Dim perDate As NAVFIT98A.NF_PerDate = Nothing
        ' Two-digit year with any leading zero removed. For example, 2025 gives "25" and 2007
        ' gives "7". The expected dates below end in it.
        Dim year As String = Now.ToString("yy").TrimStart("0"c)
        Try
            StartMain("")
            Main.PeriodicDatesToolStripMenuItem.PerformClick()
            perDate = NAVFIT98A.My.MyProject.Forms.NF_PerDate
            Dim grid As DataGridView = perDate.DataGridView1
            Dim rowOf = Function() grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) CStr(r.Cells(0).Value) = "A" AndAlso CStr(r.Cells(1).Value) = "W1").ToList()
            ' A shipped row for class A, grade E7 shows the schedule is loaded before anything is
            ' added.
            Assert.Contains(grid.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(0).Value) = "A" AndAlso CStr(r.Cells(1).Value) = "E7" AndAlso CStr(r.Cells(2).Value) = "SEP15")
            Assert.Empty(rowOf())

            ' With no class chosen, Save stores nothing.
            Dim rows As Integer = grid.Rows.Count
            perDate.cmdAdd.PerformClick()
            perDate.cboPGrade.SelectedItem = "W1"
            perDate.cboPDate.SelectedItem = "JAN10"
            perDate.cmdSave.PerformClick()
            ' Without a class the grid keeps its row count.
            Assert.Equal(rows, grid.Rows.Count)

            perDate.cmdAdd.PerformClick()
            perDate.cboPClass.SelectedItem = "Active"
            perDate.cboPGrade.SelectedItem = "W1"
            perDate.cboPDate.SelectedItem = "JAN10"
            perDate.cmdSave.PerformClick()
            Assert.Equal("JAN10", CStr(rowOf().Single().Cells(2).Value))
            ' After the save, PopulateToDate reads the new row: JAN10 becomes "01/10/" and then
            ' the year.
            Assert.Equal("01/10/" & year, NAVFIT98A.Procedures.PopulateToDate("W1", True, False, False, False))

            grid.CurrentCell = rowOf().Single().Cells(0)
            perDate.cmdEdit.PerformClick()
            Assert.Equal("Active", perDate.tbPClass.Text)
            Assert.Equal("JAN10", perDate.tbPDate.Text)
            ' Lowercase input is stored uppercased as JUN20, which PopulateToDate then gives as
            ' "06/20/" and the year.
            perDate.tbPDate.Text = "jun20"
            perDate.cmdSaveEdit.PerformClick()
            Assert.Equal("JUN20", CStr(rowOf().Single().Cells(2).Value))
            Assert.Equal("06/20/" & year, NAVFIT98A.Procedures.PopulateToDate("W1", True, False, False, False))

            grid.CurrentCell = rowOf().Single().Cells(0)
            Assert.Equal(1, Answering({"Yes"}, Sub() perDate.cmdDelete.PerformClick()))
            Assert.Empty(rowOf())
            ' With no row left for W1, the month shows as 00 and the day as blanks.
            Assert.Equal("00/  /" & year, NAVFIT98A.Procedures.PopulateToDate("W1", True, False, False, False))
        Finally
            ' Leaves the shipped schedule as it was if the test stopped half way.
            NAVFIT98A.Procedures.DeletePeriodicMDB("A", "W1", "JAN10")
            NAVFIT98A.Procedures.DeletePeriodicMDB("A", "W1", "JUN20")
            ' The periodic dates window is closed on its own, since CloseMain closes only the main
            ' window.
            If perDate IsNot Nothing Then perDate.Close()
            CloseMain()
        End Try
    End Sub

    <Fact>
    Public Sub HelpAboutOpensWithTheVersionAndCloses()
        Try
            StartMain("")
            Main.AboutNAVFIT98AToolStripMenuItem.PerformClick()
            Dim about As NAVFIT98A.NF_About = NAVFIT98A.My.MyProject.Forms.NF_About
            Assert.True(about.Visible)
            ' StartsWith leaves room for any text after the version number.
            Assert.StartsWith("Version " & GetType(NAVFIT98A.NF_About).Assembly.GetName().Version.ToString(), about.lblVersion.Text)
            about.cmdOK.PerformClick()
            ' OK disposes the About window instead of only hiding it.
            Assert.True(about.IsDisposed)
        Finally
            CloseMain()
        End Try
    End Sub

End Class
