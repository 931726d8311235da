''' <summary>
''' Runs the main window: it opens, creates or closes a database whose path lives in
''' My.Settings.DBPath, shows that database's folders in tvFolders and the selected folder's reports
''' in ListView1, and hands work off to the editor, print, import, export and validate routines.
''' Data moves through hidden text boxes: a tree selection writes the folder id into
''' tbFolderSelection, and a list selection writes the report type and id into tbRptType and
''' tbRptId, which the later handlers read. Before opening an editor form, the handlers set
''' My.Settings.ScreenAction to "Create" or "Load". Button and menu enabling is repeated in each
''' handler, so whichever handler ran last decides which actions are available.
''' </summary>
Public Class NF_Main
    ''' <summary>
    ''' Column whose header currently carries the two-character sort marker "&gt; " or "&lt; ". It
    ''' is Nothing until the first header click. ColumnClick strips the marker from this column
    ''' before moving it to another.
    ''' </summary>
    Private m_SortingColumn As ColumnHeader

    ''' <summary>
    ''' Runs every time the form regains focus, including when an editor form hides and this one
    ''' shows again. It switches off every report-level action, so a report must be selected again
    ''' before it can be edited, printed, exported or validated. Folder-level actions are left as
    ''' they are. SelectedIndexChanged also calls this directly to reuse the same list.
    ''' </summary>
    Private Sub NF_Main_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        EditReport.Enabled = False
        EditReportToolStripMenuItem.Enabled = False
        DeleteReport.Enabled = False
        DeleteReportsToolStripMenuItem.Enabled = False
        PrintReport.Enabled = False
        PrintReportToolStripMenuItem.Enabled = False
        ExportReportToolStripMenuItem.Enabled = False
        ExportReport.Enabled = False
        ValidateReport.Enabled = False
        ValidateReportToolStripMenuItem.Enabled = False
        PrintReportFrontPageToolStripMenuItem.Enabled = False
        PrintReportBackPageToolStripMenuItem.Enabled = False
    End Sub

    Private Sub NF_Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts the session in a neutral mode. Every add or edit handler below sets "Create" or
        ' "Load" itself before opening another form.
        My.Settings.ScreenAction = "Default"
        Me.WindowState = FormWindowState.Maximized
        ' Trim makes a stored path of only spaces count as no path, so the last branch runs
        ' instead of validation.
        If Len(Trim(My.Settings.DBPath)) > 0 Then
            If ValidDBPath() Then
                OverrideAutoSummary()
                PopulateFolders(tvFolders)
                ' CInt throws if tbFolderSelection is empty or not a number, so a folder id must
                ' already be in that box once PopulateFolders has returned.
                PopulateReports(CInt(tbFolderSelection.Text), ListView1)
                AddEval.Enabled = True
                AddChief.Enabled = True
                AddFitRep.Enabled = True
                NewToolStripMenuItem.Enabled = True
                AddFolder.Enabled = True
                FolderToolStripMenuItem.Enabled = True
                EditFolder.Enabled = True
                DeleteFolder.Enabled = True
                PrintSummary.Enabled = True
                Import.Enabled = True
                ImportDataToolStripMenuItem.Enabled = True
                Export.Enabled = True
                CloseDatabaseToolStripMenuItem.Enabled = True
                ExportFolderToolStripMenuItem.Enabled = True
                EditFolderToolStripMenuItem.Enabled = True
                DeleteFolderToolStripMenuItem.Enabled = True
                ValidateFolder.Enabled = True
                ValidateFolderToolStripMenuItem.Enabled = True
                PrintFolder.Enabled = True
                PrintFolderToolStripMenuItem.Enabled = True
                FindReportToolStripMenuItem.Enabled = True
            Else
                ' Forgetting the path that failed validation means the next start goes straight to
                ' the no-database branch instead of trying the same path again.
                My.Settings.DBPath = vbNullString
                ' BeginUpdate and EndUpdate suppress redrawing while the nodes are removed.
                tvFolders.BeginUpdate()
                tvFolders.Nodes.Clear()
                tvFolders.EndUpdate()
                ListView1.BeginUpdate()
                ' Switching to Details view and sizing the columns to their headers keeps the
                ' column titles readable even though no rows are left.
                ListView1.View = View.Details
                ListView1.Items.Clear()
                ListView1.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
                ListView1.EndUpdate()
                AddEval.Enabled = False
                AddChief.Enabled = False
                AddFitRep.Enabled = False
                NewToolStripMenuItem.Enabled = False
                AddFolder.Enabled = False
                FolderToolStripMenuItem.Enabled = False
                EditFolder.Enabled = False
                DeleteFolder.Enabled = False
                PrintSummary.Enabled = False
                Import.Enabled = False
                ImportDataToolStripMenuItem.Enabled = False
                Export.Enabled = False
                CloseDatabaseToolStripMenuItem.Enabled = False
                ExportFolderToolStripMenuItem.Enabled = False
                EditFolderToolStripMenuItem.Enabled = False
                DeleteFolderToolStripMenuItem.Enabled = False
                ValidateFolder.Enabled = False
                ValidateFolderToolStripMenuItem.Enabled = False
                PrintFolder.Enabled = False
                PrintFolderToolStripMenuItem.Enabled = False
                FindReportToolStripMenuItem.Enabled = False
            End If
        Else
            ' Same reset as the failed-validation branch, except DBPath is already blank and is
            ' not rewritten.
            tvFolders.BeginUpdate()
            tvFolders.Nodes.Clear()
            tvFolders.EndUpdate()
            ListView1.BeginUpdate()
            ListView1.View = View.Details
            ListView1.Items.Clear()
            ListView1.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            ListView1.EndUpdate()
            AddEval.Enabled = False
            AddChief.Enabled = False
            AddFitRep.Enabled = False
            NewToolStripMenuItem.Enabled = False
            AddFolder.Enabled = False
            FolderToolStripMenuItem.Enabled = False
            EditFolder.Enabled = False
            DeleteFolder.Enabled = False
            PrintSummary.Enabled = False
            Import.Enabled = False
            ImportDataToolStripMenuItem.Enabled = False
            Export.Enabled = False
            CloseDatabaseToolStripMenuItem.Enabled = False
            ExportFolderToolStripMenuItem.Enabled = False
            EditFolderToolStripMenuItem.Enabled = False
            DeleteFolderToolStripMenuItem.Enabled = False
            ValidateFolder.Enabled = False
            ValidateFolderToolStripMenuItem.Enabled = False
            PrintFolder.Enabled = False
            PrintFolderToolStripMenuItem.Enabled = False
            FindReportToolStripMenuItem.Enabled = False
        End If
        ' With full-row selection, a click anywhere on a row selects it and raises
        ' SelectedIndexChanged, which fills tbRptType and tbRptId.
        ListView1.FullRowSelect = True
        ' Shows the path that is in effect, which is blank after a failed validation.
        tbxDBPath.Text = My.Settings.DBPath
    End Sub
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvFolders.AfterSelect
        Dim intID As Integer
        Dim intLevel As Integer
        Dim strFullPath As String = Nothing
        intLevel = 0
        Import.Enabled = True
        ImportDataToolStripMenuItem.Enabled = True
        ' The node's Tag holds the folder id. A Tag that is not numeric makes CInt throw.
        intID = CInt(tvFolders.SelectedNode.Tag)
        intLevel = tvFolders.SelectedNode.Level
        ' Level counts from 0 at a root node, so a node at Level 6 is the seventh tier. Blocking
        ' new folders there means no folder can be created at Level 7 or deeper.
        If intLevel = 6 Then
            AddFolder.Enabled = False
            FolderToolStripMenuItem.Enabled = False
        Else
            AddFolder.Enabled = True
            FolderToolStripMenuItem.Enabled = True
        End If
        ' This box is the shared current-folder id. Report refreshes, deletes and folder exports
        ' all read it back.
        tbFolderSelection.Text = CStr(intID)
        strFullPath = tvFolders.SelectedNode.FullPath
        tbFolderFullPath.Text = strFullPath
        PopulateReports(intID, ListView1)
        ' The list now holds a different folder's reports, so the previously chosen report type
        ' and id are cleared.
        tbRptType.Text = Nothing
        tbRptId.Text = Nothing
        ValidateReport.Enabled = False
        ValidateReportToolStripMenuItem.Enabled = False
    End Sub
    Private Sub OpenDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenDatabaseToolStripMenuItem.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing here does not change it for the rest of the program.
        OpenFileDialog1.InitialDirectory = "c:\"
        OpenFileDialog1.Filter = "Microsoft Office Access (*.accdb;*.mdb)|*.accdb;*.mdb"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True

        ' On Cancel nothing changes, and the previously open database stays in use.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The new path is stored, and shown, before the summary and population calls run.
            My.Settings.DBPath = OpenFileDialog1.FileName.ToString
            tbxDBPath.Text = My.Settings.DBPath
            OverrideAutoSummary()
            PopulateFolders(tvFolders)
            ' When DBHasRows is false, the folder-id conversion and report load are skipped. Only
            ' creating a folder and closing the database stay enabled, so an empty database can
            ' still receive its first folder.
            If DBHasRows = True Then
                PopulateReports(CInt(tbFolderSelection.Text), ListView1)
                AddEval.Enabled = True
                AddChief.Enabled = True
                AddFitRep.Enabled = True
                NewToolStripMenuItem.Enabled = True
                AddFolder.Enabled = True
                FolderToolStripMenuItem.Enabled = True
                EditFolder.Enabled = True
                DeleteFolder.Enabled = True
                PrintSummary.Enabled = True
                Import.Enabled = True
                ImportDataToolStripMenuItem.Enabled = True
                Export.Enabled = True
                CloseDatabaseToolStripMenuItem.Enabled = True
                ExportFolderToolStripMenuItem.Enabled = True
                EditFolderToolStripMenuItem.Enabled = True
                DeleteFolderToolStripMenuItem.Enabled = True
                ValidateFolder.Enabled = True
                ValidateFolderToolStripMenuItem.Enabled = True
                PrintFolder.Enabled = True
                PrintFolderToolStripMenuItem.Enabled = True
                FindReportToolStripMenuItem.Enabled = True
            Else
                AddEval.Enabled = False
                AddChief.Enabled = False
                AddFitRep.Enabled = False
                NewToolStripMenuItem.Enabled = False
                AddFolder.Enabled = True
                FolderToolStripMenuItem.Enabled = True
                EditFolder.Enabled = False
                DeleteFolder.Enabled = False
                PrintSummary.Enabled = False
                Import.Enabled = False
                ImportDataToolStripMenuItem.Enabled = False
                Export.Enabled = False
                CloseDatabaseToolStripMenuItem.Enabled = True
                ExportFolderToolStripMenuItem.Enabled = False
                EditFolderToolStripMenuItem.Enabled = False
                DeleteFolderToolStripMenuItem.Enabled = False
                ValidateFolder.Enabled = False
                ValidateFolderToolStripMenuItem.Enabled = False
                PrintFolder.Enabled = False
                PrintFolderToolStripMenuItem.Enabled = False
                FindReportToolStripMenuItem.Enabled = False
            End If
        End If
    End Sub
    Private Sub CloseDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseDatabaseToolStripMenuItem.Click
        ' Clearing the stored path means the next start takes the no-path branch of Load.
        My.Settings.DBPath = vbNullString
        tbxDBPath.Text = My.Settings.DBPath
        ' Emptying the folder id stops a later handler from acting on a folder from the closed
        ' database.
        tbFolderSelection.Text = Nothing
        tvFolders.BeginUpdate()
        tvFolders.Nodes.Clear()
        tvFolders.EndUpdate()
        ListView1.BeginUpdate()
        ListView1.View = View.Details
        ListView1.Items.Clear()
        ListView1.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
        ListView1.EndUpdate()
        AddEval.Enabled = False
        AddChief.Enabled = False
        AddFitRep.Enabled = False
        NewToolStripMenuItem.Enabled = False
        AddFolder.Enabled = False
        FolderToolStripMenuItem.Enabled = False
        EditFolder.Enabled = False
        DeleteFolder.Enabled = False
        PrintSummary.Enabled = False
        Import.Enabled = False
        ImportDataToolStripMenuItem.Enabled = False
        Export.Enabled = False
        CloseDatabaseToolStripMenuItem.Enabled = False
        ExportFolderToolStripMenuItem.Enabled = False
        EditFolderToolStripMenuItem.Enabled = False
        DeleteFolderToolStripMenuItem.Enabled = False
        ' Unlike the Load branches, this also switches off the report-level actions, because no
        ' list row can be selected afterwards.
        EditReport.Enabled = False
        EditReportToolStripMenuItem.Enabled = False
        DeleteReport.Enabled = False
        DeleteReportsToolStripMenuItem.Enabled = False
        PrintReport.Enabled = False
        PrintReportToolStripMenuItem.Enabled = False
        ExportReportToolStripMenuItem.Enabled = False
        ExportReport.Enabled = False
        ValidateReport.Enabled = False
        ValidateReportToolStripMenuItem.Enabled = False
        ValidateFolder.Enabled = False
        ValidateFolderToolStripMenuItem.Enabled = False
        PrintReportFrontPageToolStripMenuItem.Enabled = False
        PrintReportBackPageToolStripMenuItem.Enabled = False
        PrintFolder.Enabled = False
        PrintFolderToolStripMenuItem.Enabled = False
        FindReportToolStripMenuItem.Enabled = False
        ' The list is empty now, so the counts shown are reset to zero.
        LblReports.Text = "Reports (0 Evals / 0 Chief Evals / 0 Fit Reps)"
    End Sub
    Private Sub AddEval_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddEval.Click
        ' Create mode, id "0" and type "Eval" replace whatever report was last picked from the
        ' list. Anything that reads these boxes next therefore sees a new Eval, not the earlier
        ' selection. This window hides itself while the editor is open.
        My.Settings.ScreenAction = "Create"
        tbRptId.Text = "0"
        tbRptType.Text = "Eval"
        My.Forms.NF_Eval.Visible = True
        Me.Visible = False
        My.Forms.NF_Eval.Activate()
    End Sub
    Private Sub PrintBlankEvaluationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBlankEvaluationToolStripMenuItem.Click
        PrintBlankEval()
    End Sub
    ''' <summary>
    ''' Opens the editor that matches the selected report's type in Load mode. An empty or unknown
    ''' type matches no branch, so nothing opens and this window stays visible.
    ''' </summary>
    Private Sub EditReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditReport.Click
        My.Settings.ScreenAction = "Load"
        If tbRptType.Text = "Eval" Then
            My.Forms.NF_Eval.Visible = True
            Me.Visible = False
            My.Forms.NF_Eval.Activate()
        ElseIf tbRptType.Text = "FitRep" Then
            My.Forms.NF_FitRep.Visible = True
            Me.Visible = False
            My.Forms.NF_FitRep.Activate()
        ElseIf tbRptType.Text = "Chief" Then
            My.Forms.NF_Chief.Visible = True
            Me.Visible = False
            My.Forms.NF_Chief.Activate()
        End If
    End Sub
    Private Sub ListView1_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
        ' Example trace. The first click on "Name" sorts ascending and shows "> Name". A second
        ' click finds the "> " prefix, switches to descending and shows "< Name". A third click
        ' goes back to ascending. Clicking a different column strips the old marker and starts
        ' that column at ascending.
        Dim new_sorting_column As ColumnHeader = ListView1.Columns(e.Column)
        Dim sort_order As System.Windows.Forms.SortOrder
        If m_SortingColumn Is Nothing Then

            ' First header click since the form was created: no marker exists yet to strip.
            sort_order = SortOrder.Ascending
        Else
            ' See if this is the same column.
            If new_sorting_column.Equals(m_SortingColumn) Then
                ' Only a column currently marked ascending flips to descending. A column marked "<
                ' " goes back to ascending.
                If m_SortingColumn.Text.StartsWith("> ") Then
                    sort_order = SortOrder.Descending
                Else
                    sort_order = SortOrder.Ascending
                End If
            Else
                sort_order = SortOrder.Ascending
            End If
            ' Substring(2) removes exactly the two-character marker. It depends on every column
            ' stored in m_SortingColumn carrying one, which holds because the only assignment
            ' below always adds a marker.
            m_SortingColumn.Text =
                m_SortingColumn.Text.Substring(2)
        End If

        m_SortingColumn = new_sorting_column

        If sort_order = SortOrder.Ascending Then
            m_SortingColumn.Text = "> " & m_SortingColumn.Text
        Else
            m_SortingColumn.Text = "< " & m_SortingColumn.Text
        End If

        ' The sorter gets the clicked column's index and the chosen order. Sort is then called
        ' explicitly so the rows are reordered with the new sorter at once.
        ListView1.ListViewItemSorter = New Procedures.clsListviewSorter(e.Column, sort_order)

        ListView1.Sort()
    End Sub
    Private Sub ListView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDoubleClick
        ' The first click of the double-click selects the row and runs SelectedIndexChanged, which
        ' fills tbRptType. This handler then only opens the matching editor in Load mode.
        My.Settings.ScreenAction = "Load"
        ' Enables the same report actions as a single selection, so they are on again when this
        ' window returns from the editor.
        EditReport.Enabled = True
        EditReportToolStripMenuItem.Enabled = True
        DeleteReport.Enabled = True
        DeleteReportsToolStripMenuItem.Enabled = True
        PrintReport.Enabled = True
        PrintReportToolStripMenuItem.Enabled = True
        ExportReportToolStripMenuItem.Enabled = True
        ExportReport.Enabled = True
        ValidateReport.Enabled = True
        ValidateReportToolStripMenuItem.Enabled = True
        PrintReportFrontPageToolStripMenuItem.Enabled = True
        PrintReportBackPageToolStripMenuItem.Enabled = True
        If tbRptType.Text = "Eval" Then
            Me.Visible = False
            My.Forms.NF_Eval.Visible = True
            My.Forms.NF_Eval.Activate()
        ElseIf tbRptType.Text = "FitRep" Then
            Me.Visible = False
            My.Forms.NF_FitRep.Visible = True
            My.Forms.NF_FitRep.Activate()
        ElseIf tbRptType.Text = "Chief" Then
            Me.Visible = False
            My.Forms.NF_Chief.Visible = True
            My.Forms.NF_Chief.Activate()
        End If
    End Sub
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        Dim selection As ListView.SelectedListViewItemCollection = Me.ListView1.SelectedItems

        ' This event also fires when an item is deselected. The loop then runs zero times and the
        ' report actions are switched off, so the previous type and id cannot be acted on.
        For Each lvItem As ListViewItem In selection
            ' Column positions are fixed here: sub-item 3 is the report type and sub-item 5 is its
            ' id. They must match the order in which the list rows are built. When several rows
            ' are selected, the loop leaves the last row's values in the boxes.
            tbRptType.Text = lvItem.SubItems(3).Text
            tbRptId.Text = lvItem.SubItems(5).Text
        Next

        If selection.Count = 0 Then
            ' Calls the Activated handler as an ordinary method to reuse its complete list of
            ' report-level controls to disable.
            NF_Main_Activated(sender, e)
            Exit Sub
        End If

        ' Runs only when at least one row is selected, so these actions always have a type and id
        ' to work on.
        EditReport.Enabled = True
        EditReportToolStripMenuItem.Enabled = True
        DeleteReport.Enabled = True
        DeleteReportsToolStripMenuItem.Enabled = True
        PrintReport.Enabled = True
        PrintReportToolStripMenuItem.Enabled = True
        ExportReport.Enabled = True
        ExportReportToolStripMenuItem.Enabled = True
        ValidateReport.Enabled = True
        ValidateReportToolStripMenuItem.Enabled = True
        PrintReportFrontPageToolStripMenuItem.Enabled = True
        PrintReportBackPageToolStripMenuItem.Enabled = True
    End Sub
    Private Sub AddFitRep_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddFitRep.Click
        ' Same steps as FitnessReportToolStripMenuItem_Click. The toolbar button and the menu
        ' entry must be kept matching.
        My.Settings.ScreenAction = "Create"
        tbRptId.Text = "0"
        tbRptType.Text = "FitRep"
        My.Forms.NF_FitRep.Visible = True
        Me.Visible = False
        My.Forms.NF_FitRep.Activate()
    End Sub
    Private Sub FitnessReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FitnessReportToolStripMenuItem.Click
        ' Menu twin of AddFitRep_Click.
        My.Settings.ScreenAction = "Create"
        tbRptId.Text = "0"
        tbRptType.Text = "FitRep"
        My.Forms.NF_FitRep.Visible = True
        Me.Visible = False
        My.Forms.NF_FitRep.Activate()
    End Sub
    Private Sub EvaluationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EvaluationToolStripMenuItem.Click
        ' Menu twin of AddEval_Click. It creates a new Eval with id "0".
        My.Settings.ScreenAction = "Create"
        tbRptId.Text = "0"
        tbRptType.Text = "Eval"
        My.Forms.NF_Eval.Visible = True
        Me.Visible = False
        My.Forms.NF_Eval.Activate()
    End Sub
    Private Sub EditReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditReportToolStripMenuItem.Click
        ' Menu twin of EditReport_Click, with the same type dispatch and the same silent no-op for
        ' an unknown type.
        My.Settings.ScreenAction = "Load"
        If tbRptType.Text = "Eval" Then
            My.Forms.NF_Eval.Visible = True
            Me.Visible = False
            My.Forms.NF_Eval.Activate()
        ElseIf tbRptType.Text = "FitRep" Then
            My.Forms.NF_FitRep.Visible = True
            Me.Visible = False
            My.Forms.NF_FitRep.Activate()
        ElseIf tbRptType.Text = "Chief" Then
            My.Forms.NF_Chief.Visible = True
            Me.Visible = False
            My.Forms.NF_Chief.Activate()
        End If
    End Sub
    Private Sub DeleteReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteReport.Click
        Dim intResponse As Integer = 0
        ' MsgBox with YesNo returns vbYes only for the Yes button. Any other answer leaves the
        ' report in place.
        intResponse = MsgBox("Are you sure you want to delete?", MsgBoxStyle.YesNo, "NAVFIT98A")
        If intResponse = vbYes Then
            DeleteEvalFitRepRpt()
            ' Reloads the current folder's list so the deleted report disappears. CInt requires
            ' tbFolderSelection to still hold a numeric id.
            PopulateReports(CInt(tbFolderSelection.Text), ListView1)
        End If

    End Sub
    Private Sub DeleteReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteReportsToolStripMenuItem.Click
        Dim intResponse As Integer = 0
        ' Menu twin of DeleteReport_Click.
        intResponse = MsgBox("Are you sure you want to delete?", MsgBoxStyle.YesNo, "NAVFIT98A")
        If intResponse = vbYes Then
            DeleteEvalFitRepRpt()
            PopulateReports(CInt(tbFolderSelection.Text), ListView1)
        End If
    End Sub
    Private Sub AboutNAVFIT98AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutNAVFIT98AToolStripMenuItem.Click
        My.Forms.NF_About.Show()
    End Sub
    Private Sub PrintReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintReport.Click
        ' Picks the print routine from the stored report type. An empty or unrecognised type
        ' prints nothing.
        If tbRptType.Text = "FitRep" Then
            PrintFitRep()
        ElseIf tbRptType.Text = "Eval" Then
            PrintEval()
        ElseIf tbRptType.Text = "Chief" Then
            PrintChief()
        End If
    End Sub
    Private Sub PrintReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintReportToolStripMenuItem.Click
        ' Menu twin of PrintReport_Click.
        If tbRptType.Text = "FitRep" Then
            PrintFitRep()
        ElseIf tbRptType.Text = "Eval" Then
            PrintEval()
        ElseIf tbRptType.Text = "Chief" Then
            PrintChief()
        End If
    End Sub
    Private Sub PrintBlankFitnessReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBlankFitnessReportToolStripMenuItem.Click
        PrintBlankFitRep()
    End Sub
    Private Sub DeleteFolder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteFolder.Click
        Dim intChildNodes As Integer = 0
        ' Only folders with no child nodes in the tree may be deleted. A parent must lose its
        ' subfolders first.
        intChildNodes = tvFolders.SelectedNode.Nodes.Count
        If intChildNodes > 0 Then
            MsgBox("Before you can delete this folder, you must delete the associated subfolders.", , "NAVFIT98A - Delete Folder")
        Else
            Dim intResponse As Integer = 0
            ' With OkCancel, MsgBox returns 1 for OK and 2 for Cancel, so the check below deletes
            ' only on OK.
            intResponse = MsgBox("Delete this folder and all of its contents?", MsgBoxStyle.OkCancel, "NAVFIT98A - Delete Folder")
            If intResponse = 1 Then
                DeleteFolderParentChild()
            End If
        End If
    End Sub
    Private Sub DeleteFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteFolderToolStripMenuItem.Click
        Dim intChildNodes As Integer = 0
        ' Menu twin of DeleteFolder_Click, with the same leaf-only rule and the same OK check.
        intChildNodes = tvFolders.SelectedNode.Nodes.Count
        If intChildNodes > 0 Then
            MsgBox("Before you can delete this folder, you must delete the associated subfolders.", , "NAVFIT98A - Delete Folder")
        Else
            Dim intResponse As Integer = 0
            intResponse = MsgBox("Delete this folder and all of its contents?", MsgBoxStyle.OkCancel, "NAVFIT98A - Delete Folder")
            If intResponse = 1 Then
                DeleteFolderParentChild()
            End If
        End If
    End Sub
    Private Sub AddFolder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddFolder.Click
        ' The same template form serves both adding and editing a folder. Only ScreenAction,
        ' "Create" here, tells them apart.
        My.Settings.ScreenAction = "Create"
        My.Forms.NF_Template.Visible = True
        Me.Visible = False
        My.Forms.NF_Template.Activate()
    End Sub
    Private Sub EditFolder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditFolder.Click
        ' Load mode opens the template form for editing. Compare AddFolder_Click, which uses
        ' Create.
        My.Settings.ScreenAction = "Load"
        My.Forms.NF_Template.Visible = True
        Me.Visible = False
        My.Forms.NF_Template.Activate()
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub CreateDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateDatabaseToolStripMenuItem.Click
        ' CreateDatabase returns True on success and leaves the new file's path in DBNewPath. That
        ' path is then adopted as the open database, and the form is refilled the same way as
        ' after opening a file.
        If CreateDatabase() = True Then
            My.Settings.DBPath = My.Settings.DBNewPath
            tbxDBPath.Text = My.Settings.DBNewPath
            OverrideAutoSummary()
            PopulateFolders(tvFolders)
            PopulateReports(CInt(tbFolderSelection.Text), ListView1)
            AddEval.Enabled = True
            AddChief.Enabled = True
            AddFitRep.Enabled = True
            NewToolStripMenuItem.Enabled = True
            AddFolder.Enabled = True
            FolderToolStripMenuItem.Enabled = True
            EditFolder.Enabled = True
            DeleteFolder.Enabled = True
            PrintSummary.Enabled = True
            Import.Enabled = True
            ImportDataToolStripMenuItem.Enabled = True
            Export.Enabled = True
            CloseDatabaseToolStripMenuItem.Enabled = True
            ExportFolderToolStripMenuItem.Enabled = True
            EditFolderToolStripMenuItem.Enabled = True
            DeleteFolderToolStripMenuItem.Enabled = True
            ValidateFolder.Enabled = True
            ValidateFolderToolStripMenuItem.Enabled = True
            PrintFolder.Enabled = True
            PrintFolderToolStripMenuItem.Enabled = True
            FindReportToolStripMenuItem.Enabled = True
        End If
    End Sub
    Private Sub ExportReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportReport.Click
        ' CreateDatabase produces the target file only. DBPath is not changed, so the main window
        ' stays on the current database while the selected report id is exported into the new
        ' file.
        If CreateDatabase() = True Then
            SubExportReport(tbRptId.Text, My.Settings.DBNewPath)
        End If
    End Sub
    Private Sub Export_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Export.Click
        ' The folder is exported before its reports, both into the same new file and both keyed by
        ' the current folder id.
        If CreateDatabase() = True Then
            SubExportFolder(tbFolderSelection.Text, My.Settings.DBNewPath)
            SubExportFolderReports(tbFolderSelection.Text, My.Settings.DBNewPath)
        End If
    End Sub
    Private Sub EditFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditFolderToolStripMenuItem.Click
        ' Menu twin of EditFolder_Click.
        My.Settings.ScreenAction = "Load"
        My.Forms.NF_Template.Visible = True
        Me.Visible = False
        My.Forms.NF_Template.Activate()
    End Sub
    Private Sub ExportReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportReportToolStripMenuItem.Click
        ' Menu twin of ExportReport_Click.
        If CreateDatabase() = True Then
            SubExportReport(tbRptId.Text, My.Settings.DBNewPath)
        End If
    End Sub
    Private Sub Import_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Import.Click
        ' Unlike the editors, the import form opens alongside this window, and this window stays
        ' visible.
        My.Forms.NF_Import.Visible = True
        My.Forms.NF_Import.Activate()
    End Sub
    Private Sub ImportDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportDataToolStripMenuItem.Click
        My.Forms.NF_Import.Visible = True
        My.Forms.NF_Import.Activate()
    End Sub
    Private Sub ValidateReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValidateReportToolStripMenuItem.Click
        ' The scope text is set before the validate form is shown, so the form already holds
        ' "Report" or "Folder" when it appears.
        My.Forms.NF_Validate.tbValidType.Text = "Report"
        My.Forms.NF_Validate.Visible = True
        My.Forms.NF_Validate.Activate()
    End Sub
    Private Sub ValidateReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ValidateReport.Click
        ' Toolbar twin of the menu entry above. It validates the selected report.
        My.Forms.NF_Validate.tbValidType.Text = "Report"
        My.Forms.NF_Validate.Visible = True
        My.Forms.NF_Validate.Activate()
    End Sub
    Private Sub ValidateFolder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ValidateFolder.Click
        ' Folder scope, using the current folder rather than a single report.
        My.Forms.NF_Validate.tbValidType.Text = "Folder"
        My.Forms.NF_Validate.Visible = True
        My.Forms.NF_Validate.Activate()
    End Sub
    Private Sub ValidateFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValidateFolderToolStripMenuItem.Click
        ' Menu twin of ValidateFolder_Click.
        My.Forms.NF_Validate.tbValidType.Text = "Folder"
        My.Forms.NF_Validate.Visible = True
        My.Forms.NF_Validate.Activate()
    End Sub
    Private Sub FolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FolderToolStripMenuItem.Click
        ' Menu twin of AddFolder_Click, in Create mode.
        My.Settings.ScreenAction = "Create"
        My.Forms.NF_Template.Visible = True
        Me.Visible = False
        My.Forms.NF_Template.Activate()
    End Sub
    Private Sub ExportFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportFolderToolStripMenuItem.Click
        ' Menu twin of Export_Click. The folder is exported first, then its reports.
        If CreateDatabase() = True Then
            SubExportFolder(tbFolderSelection.Text, My.Settings.DBNewPath)
            SubExportFolderReports(tbFolderSelection.Text, My.Settings.DBNewPath)
        End If
    End Sub
    Private Sub PrintReportFrontPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintReportFrontPageToolStripMenuItem.Click
        ' Prints only the front page of the selected report, chosen by type. An unrecognised type
        ' prints nothing.
        If tbRptType.Text = "FitRep" Then
            PrintFitRepPg1()
        ElseIf tbRptType.Text = "Eval" Then
            PrintEvalPg1()
        ElseIf tbRptType.Text = "Chief" Then
            PrintChiefPg1()
        End If
    End Sub
    Private Sub PrintReportBackPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintReportBackPageToolStripMenuItem.Click
        ' Back-page counterpart of the front-page handler, with the same type dispatch.
        If tbRptType.Text = "FitRep" Then
            PrintFitRepPg2()
        ElseIf tbRptType.Text = "Eval" Then
            PrintEvalPg2()
        ElseIf tbRptType.Text = "Chief" Then
            PrintChiefPg2()
        End If
    End Sub
    Private Sub PrintSummaryLetterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSummaryLetterToolStripMenuItem.Click
        PrintBlankSummaryLtr()
    End Sub
    Private Sub PrintSummary_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintSummary.Click
        ' Closing the default instance disposes it, and the next My.Forms access creates a new
        ' one. The summary form therefore always opens from its initial state instead of keeping
        ' earlier input.
        My.Forms.NF_Summary.Close()
        My.Forms.NF_Summary.Visible = True
        My.Forms.NF_Summary.Activate()
    End Sub
    Private Sub AddChief_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddChief.Click
        ' Same pattern as AddEval_Click, but for the Chief report type with id "0".
        My.Settings.ScreenAction = "Create"
        tbRptId.Text = "0"
        tbRptType.Text = "Chief"
        My.Forms.NF_Chief.Visible = True
        Me.Visible = False
        My.Forms.NF_Chief.Activate()
    End Sub
    Private Sub PrintBlankChiefEvaluationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBlankChiefEvaluationToolStripMenuItem.Click
        PrintBlankChief()
    End Sub
    Private Sub PrintFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintFolder.Click
        ' The toolbar button and the menu entry below both call the same folder print routine.
        Print_Folder()
    End Sub

    Private Sub PrintFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintFolderToolStripMenuItem.Click
        Print_Folder()
    End Sub

    Private Sub FindReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindReportToolStripMenuItem.Click
        ' The search form opens alongside this window without hiding it.
        My.Forms.NF_Search.Visible = True
        My.Forms.NF_Search.Activate()
    End Sub
    Private Sub ChiefEvaluationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChiefEvaluationToolStripMenuItem.Click
        ' Menu twin of AddChief_Click.
        My.Settings.ScreenAction = "Create"
        tbRptId.Text = "0"
        tbRptType.Text = "Chief"
        My.Forms.NF_Chief.Visible = True
        Me.Visible = False
        My.Forms.NF_Chief.Activate()
    End Sub
    Private Sub PeriodicDatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeriodicDatesToolStripMenuItem.Click
        ' Opens the periodic-dates form alongside this window.
        My.Forms.NF_PerDate.Visible = True
        My.Forms.NF_PerDate.Activate()
    End Sub

    Private Sub SupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        ' Process.Start with a web address opens it in the system's default browser. Both help
        ' menu entries open the same page.
        System.Diagnostics.Process.Start("http://www.evalhelp.example/pages/default.aspx")
    End Sub

    Private Sub InternetHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternetHelpToolStripMenuItem.Click
        ' Same page as SupportToolStripMenuItem_Click.
        System.Diagnostics.Process.Start("http://www.evalhelp.example/pages/default.aspx")
    End Sub
End Class
