' The main window at start (NF_Main_Load), with no database, a remembered one, and one since deleted.
Public Class StartTests

    ''' <summary>
    ''' Checks how NF_Main sets itself up at start from the database path handed to StartMain: an
    ''' empty path, an existing file, and a file deleted after being remembered. DatabaseCommands
    ''' gathers the toolbar buttons and menu items that act on a database, folder or report, so both
    ''' tests can require every one of them to be disabled when no database is open.
    ''' </summary>
    Private Shared Function DatabaseCommands() As Object()
        Dim m As NAVFIT98A.NF_Main = Main
        Return {m.AddEval, m.AddChief, m.AddFitRep, m.NewToolStripMenuItem, m.AddFolder, m.FolderToolStripMenuItem,
                m.EditFolder, m.DeleteFolder, m.PrintSummary, m.Import, m.ImportDataToolStripMenuItem, m.Export,
                m.CloseDatabaseToolStripMenuItem, m.ExportFolderToolStripMenuItem, m.EditFolderToolStripMenuItem,
                m.DeleteFolderToolStripMenuItem, m.ValidateFolder, m.ValidateFolderToolStripMenuItem, m.PrintFolder,
                m.PrintFolderToolStripMenuItem, m.FindReportToolStripMenuItem, m.EditReport, m.DeleteReport,
                m.PrintReport, m.ExportReport, m.ValidateReport, m.EditReportToolStripMenuItem, m.DeleteReportsToolStripMenuItem,
                m.PrintReportToolStripMenuItem, m.ExportReportToolStripMenuItem, m.ValidateReportToolStripMenuItem,
                m.PrintReportFrontPageToolStripMenuItem, m.PrintReportBackPageToolStripMenuItem}
    End Function

    <Fact>
    Public Sub WithNoDatabaseEveryDatabaseFolderAndReportCommandIsDisabled()
        Try
            ' An empty path: the folder tree and report list start empty.
            StartMain("")
            Assert.Empty(Main.tvFolders.Nodes)
            Assert.Empty(Main.ListView1.Items)
            ' CallByName reads Enabled late-bound, so buttons and menu items of different types
            ' are checked the same way.
            Assert.All(DatabaseCommands(), Sub(c) Assert.False(CBool(CallByName(c, "Enabled", CallType.Get))))
            ' Creating or opening a database stays possible.
            Assert.True(Main.CreateDatabaseToolStripMenuItem.Enabled)
            Assert.True(Main.OpenDatabaseToolStripMenuItem.Enabled)
        Finally
            ' Finally closes the main window even when an assertion fails, so the next test does
            ' not start with it open.
            CloseMain()
        End Try
    End Sub

    <Fact>
    Public Sub TheRememberedDatabaseOpensAtStartAndADeletedOneIsForgotten()
        Try
            Dim file As String = NewDatabase()
            ' An existing file opens with its Root folder and enables the database commands.
            StartMain(file)
            Assert.Equal("Root", Main.tvFolders.Nodes(0).Text)
            Assert.Equal(file, Main.tbxDBPath.Text)
            Assert.True(Main.AddEval.Enabled)
            Assert.True(Main.CloseDatabaseToolStripMenuItem.Enabled)

            IO.File.Delete(file)
            ' The same path again after the file is gone: the remembered DBPath setting and the
            ' path box are cleared, not just the tree.
            StartMain(file)
            Assert.Empty(Main.tvFolders.Nodes)
            Assert.Equal(0, Len(NAVFIT98A.My.MySettings.Default.DBPath))
            Assert.Equal(0, Len(Main.tbxDBPath.Text))
            Assert.All(DatabaseCommands(), Sub(c) Assert.False(CBool(CallByName(c, "Enabled", CallType.Get))))
        Finally
            CloseMain()
        End Try
    End Sub

End Class
