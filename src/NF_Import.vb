Public Class NF_Import

    ''' <summary>
    ''' Every close path disposes the form, so the main window is shown again.
    ''' </summary>
    Private Sub NF_Import_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        NF_Main.Visible = True
        Visible = False
        Me.Close()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        Dim intTag As Integer

        intTag = TreeView1.SelectedNode.Tag
        tbImportTag.Text = intTag

        PopulateImportReports(intTag, ListView1)

    End Sub

    Private Sub cmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImport.Click

        Dim intID As Integer 'Import Folder ID
        Dim intSelection As Integer 'Import Report ID
        Dim intFolderLevel As Integer

        'Code does not work in Win7 without cursor flag.  Error thrown otherwise
        Me.Cursor = Cursors.WaitCursor

        ' The main folder tree must have a selected node, and the import tree too when no report
        ' is selected; otherwise nothing is imported.
        If NF_Main.tvFolders.SelectedNode Is Nothing OrElse (TreeView1.SelectedNode Is Nothing AndAlso ListView1.SelectedItems.Count = 0) Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        If TreeView1.SelectedNode IsNot Nothing Then intSelection = TreeView1.SelectedNode.Tag
        intFolderLevel = NF_Main.tvFolders.SelectedNode.Level

        If ListView1.SelectedItems.Count > 0 Then

            ' Each selected row's sixth column is passed as the report ID, and every report goes
            ' into the folder selected in the main window.
            For Each objSelection As ListViewItem In ListView1.SelectedItems

                'Call the import sub
                SubImportReport(CStr(objSelection.SubItems(5).Text), CInt(NF_Main.tvFolders.SelectedNode.Tag))
            Next objSelection

        Else

            ' A main-window folder at depth 6 cannot take a whole folder import; the report branch
            ' above has no such check.
            If intFolderLevel = 6 Then
                ' The wait cursor is dropped only while the message box is shown.
                Me.Cursor = Cursors.Default
                MsgBox("Action not allowed; see User Manual for guidance.", MsgBoxStyle.OkCancel, "NAVFIT98A")
                Me.Cursor = Cursors.WaitCursor
            Else
                intID = intSelection

                'Call the import sub
                SubImportFolder(CStr(intID))
                SubImportFolderReports(CStr(intID))
            End If

        End If

        ' ** To be rendered defunct.
        OverrideAutoSummary()

        'Repopulate Folders
        PopulateFolders(NF_Main.tvFolders)
        ' The main report list is rebuilt from its own current folder selection.
        PopulateReports(NF_Main.tbFolderSelection.Text, NF_Main.ListView1)

        'Enable the add buttons
        NF_Main.AddEval.Enabled = True
        NF_Main.AddFitRep.Enabled = True
        NF_Main.NewToolStripMenuItem.Enabled = True

        'Open NF_Main form
        NF_Main.Visible = True

        'Code does not work in Win7 without cursor flag.  Error thrown otherwise
        Me.Cursor = Cursors.Default

        'Close Import form
        Visible = False
        Close()

    End Sub

    Private Sub NF_Import_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.InitialDirectory = "c:\"
        openFileDialog1.Filter = "Microsoft Office Access (*.accdb;*.mdb)|*.accdb;*.mdb"
        openFileDialog1.FilterIndex = 1
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            tbImportSelection.Text = openFileDialog1.FileName.ToString()
            My.Settings.DBImportPath = openFileDialog1.FileName.ToString()

            'Populate the treeview with import folders
            PopulateImportFolders(TreeView1)
            PopulateImportReports(1, ListView1)

            'Change listview for better visibility
            ListView1.FullRowSelect = True

        Else

            ' Cancelling the file dialog closes the form before anything is loaded.
            Visible = False
            Me.Close()

        End If

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        Visible = False
        Me.Close()

    End Sub

End Class
