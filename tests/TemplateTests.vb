Imports System.Reflection
Imports Mono.Data.Sqlite
Imports NAVFIT98A

' The folder editor (Add Folder / Edit Folder) and Delete Folder, from the main window.
Public Class TemplateTests

    ''' <summary>
    ''' Drives folder add, edit, delete and folder defaults through the main window, then checks
    ''' both the folder tree and the database file behind it. StartOnNewDatabase drops the default
    ''' NF_Template, NF_Eval and NF_Main instances so each test gets fresh forms on a new database,
    ''' and Finish drops the editors and hides the main window from a Finally block. Node walks the
    ''' tree by folder name, and Count runs a scalar query against the file on its own
    ''' Mono.Data.Sqlite connection. AddFolderWithDefaults is the shared way to create a folder
    ''' whose values later tests expect back uppercased in the editor and copied into a new
    ''' evaluation.
    ''' </summary>
    Private Shared ReadOnly Property Tp As NF_Template
        Get
            Return NAVFIT98A.My.MyProject.Forms.NF_Template
        End Get
    End Property

    Private Shared Function StartOnNewDatabase() As String
        Dim file As String = NewDatabase()
        ' Assigning Nothing to a My.Forms default instance disposes it, so the next access creates
        ' a new form.
        NAVFIT98A.My.MyProject.Forms.NF_Template = Nothing
        NAVFIT98A.My.MyProject.Forms.NF_Eval = Nothing
        NAVFIT98A.My.MyProject.Forms.NF_Main = Nothing
        Main.Show()
        Return file
    End Function

    Private Shared Sub Finish()
        NAVFIT98A.My.MyProject.Forms.NF_Template = Nothing
        NAVFIT98A.My.MyProject.Forms.NF_Eval = Nothing
        Main.Hide()
    End Sub

    Private Shared Function Count(ByVal file As String, ByVal sql As String) As Long
        ' A separate connection reads the file directly, so the counts reflect what the program
        ' wrote, not what its windows show.
        Using cn As New SqliteConnection("Data Source=" & file)
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn)
                Return CLng(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    Private Shared Function Node(ByVal ParamArray path As String()) As TreeNode
        ' The search starts under Root, so Node("DIV") finds only a first-level folder; the first
        ' missing name returns Nothing.
        Dim nodes As TreeNodeCollection = Main.tvFolders.Nodes(0).Nodes
        Dim found As TreeNode = Nothing
        For Each name As String In path
            found = nodes.Cast(Of TreeNode).FirstOrDefault(Function(n) n.Text = name)
            If found Is Nothing Then Return Nothing
            nodes = found.Nodes
        Next
        Return found
    End Function

    ' Add Folder in the selected folder with a name, a rate, a duty status, a reporting senior and
    ' two trait marks; Save.
    Private Shared Sub AddFolderWithDefaults(ByVal name As String)
        Main.AddFolder.PerformClick()
        Dim t As NF_Template = Tp
        Type(t.tbTFolderName, name)
        ' Typed in lower case; the editor and the new evaluation are expected to show ET2 and CDR
        ' SMITH.
        Type(t.tbTRate, "et2")
        Click(t.cbTActive)
        Type(t.tbTReportingSenior, "cdr smith")
        Click(t.cbTPROF3)
        Click(t.cbTQual4)
        t.cmdSave.PerformClick()
    End Sub

    <Fact>
    Public Sub AddFolderAppearsUnderRootAndSubfolderOneLevelDown()
        StartOnNewDatabase()
        Try
            AddFolderWithDefaults("SHIP")
            Assert.True(Main.Visible)
            Assert.NotNull(Node("SHIP"))
            Main.tvFolders.SelectedNode = Node("SHIP")
            AddFolderWithDefaults("DIV")
            Assert.NotNull(Node("SHIP", "DIV"))
            ' DIV must be under SHIP only, not also at the first level.
            Assert.Null(Node("DIV"))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub EditFolderShowsSavedValuesAndKeepsAChange()
        StartOnNewDatabase()
        Try
            AddFolderWithDefaults("SHIP")
            Main.tvFolders.SelectedNode = Node("SHIP")
            Main.EditFolder.PerformClick()
            Assert.Equal("SHIP", Tp.tbTFolderName.Text)
            Assert.Equal("ET2", Tp.tbTRate.Text)
            Assert.True(Tp.cbTActive.Checked)
            Assert.Equal("CDR SMITH", Tp.tbTReportingSenior.Text)
            Assert.True(Tp.cbTPROF3.Checked)
            Assert.True(Tp.cbTQual4.Checked)
            ' A changed reporting senior has to survive a reopen while the rate stays as first
            ' saved.
            Type(Tp.tbTReportingSenior, "capt jones")
            Tp.cmdSave.PerformClick()

            Main.tvFolders.SelectedNode = Node("SHIP")
            Main.EditFolder.PerformClick()
            Assert.Equal("CAPT JONES", Tp.tbTReportingSenior.Text)
            Assert.Equal("ET2", Tp.tbTRate.Text)
            Tp.cmdCancel.PerformClick()
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub CreateEvalInFolderStartsFromItsDefaults()
        StartOnNewDatabase()
        Try
            AddFolderWithDefaults("SHIP")
            Main.tvFolders.SelectedNode = Node("SHIP")
            Main.AddEval.PerformClick()
            Dim f As NF_Eval = NAVFIT98A.My.MyProject.Forms.NF_Eval
            Assert.Equal("ET2", f.tbERate1.Text)
            Assert.True(f.cbEActive.Checked)
            Assert.Equal("CDR SMITH", f.tbEReportingSenior.Text)
            Assert.True(f.cbEProf3.Checked)
            Assert.True(f.cbEQual4.Checked)
            ' The folder's trait marks carry into the average: PROF 3 and QUAL 4 give (3 + 4) / 2
            ' = 3.50.
            Assert.Equal("3.50", f.tbEIndTraitAvg.Text)
            ' The unsaved new evaluation is closed with its prompt answered No.
            Answering({"No"}, Sub() f.CloseToolStripMenuItem.PerformClick())
        Finally
            Finish()
        End Try
    End Sub

    ' Save with no folder name: the message, and nothing saved. Cancel: the main window comes back.
    <Fact>
    Public Sub EmptyNameRefusedAndCancelBringsMainBack()
        Dim file As String = StartOnNewDatabase()
        Try
            Main.AddFolder.PerformClick()
            ' The main window is hidden while the folder editor is open.
            Assert.False(Main.Visible)
            ' Typing only spaces into the rate is expected to raise no message.
            Assert.Equal(0, Answering({"OK"}, Sub() Type(Tp.tbTRate, "   ")))
            Type(Tp.tbTRate, "et2")
            ' Saving with no folder name is expected to raise one message; the editor stays open
            ' and Folders keeps its single Root row.
            Assert.Equal(1, Answering({"OK"}, Sub() Tp.cmdSave.PerformClick()))
            Assert.True(Tp.Visible)
            Assert.Equal(1L, Count(file, "SELECT COUNT(*) FROM Folders"))
            Tp.cmdCancel.PerformClick()
            Assert.True(Main.Visible)
            Assert.Equal(1L, Count(file, "SELECT COUNT(*) FROM Folders"))
            Assert.Equal(0, Main.tvFolders.Nodes(0).Nodes.Count)
        Finally
            Finish()
        End Try
    End Sub

    ' Delete Folder is refused while the folder has subfolders; on a leaf, after OK, the folder and
    ' its reports are gone.
    <Fact>
    Public Sub DeleteFolderRefusedWithSubfoldersAndRemovesLeafWithReports()
        Dim file As String = StartOnNewDatabase()
        Try
            AddFolderWithDefaults("SHIP")
            Main.tvFolders.SelectedNode = Node("SHIP")
            AddFolderWithDefaults("DIV")
            Main.tvFolders.SelectedNode = Node("SHIP", "DIV")
            ' The selected folder's id is used in the SQL below; report rows store the parent as
            ' "a " followed by that id.
            Dim div As String = Main.tbFolderSelection.Text
            Main.AddEval.PerformClick()
            Type(NAVFIT98A.My.MyProject.Forms.NF_Eval.tbEName1, "doe, john a")
            NAVFIT98A.My.MyProject.Forms.NF_Eval.SaveEvaluationToolStripMenuItem.PerformClick()
            NAVFIT98A.My.MyProject.Forms.NF_Eval.CloseToolStripMenuItem.PerformClick()
            Assert.Equal(1L, Count(file, "SELECT COUNT(*) FROM Reports WHERE Parent = 'a " & div & "'"))

            Main.tvFolders.SelectedNode = Node("SHIP")
            ' SHIP still has DIV under it, so delete is refused after one message and all three
            ' folder rows remain.
            Assert.Equal(1, Answering({"OK"}, Sub() Main.DeleteFolder.PerformClick()))
            Assert.NotNull(Node("SHIP", "DIV"))
            Assert.Equal(3L, Count(file, "SELECT COUNT(*) FROM Folders"))

            Main.tvFolders.SelectedNode = Node("SHIP", "DIV")
            Assert.Equal(1, Answering({"OK"}, Sub() Main.DeleteFolder.PerformClick()))
            Assert.Null(Node("SHIP", "DIV"))
            Assert.NotNull(Node("SHIP"))
            ' Deleting the leaf removes its row and the one evaluation saved in it.
            Assert.Equal(0L, Count(file, "SELECT COUNT(*) FROM Folders WHERE FolderID = " & div))
            Assert.Equal(0L, Count(file, "SELECT COUNT(*) FROM Reports"))
        Finally
            Finish()
        End Try
    End Sub

End Class
