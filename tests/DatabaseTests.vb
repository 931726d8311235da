' File > Create Database, Close Database and Open Database in the main window.
Public Class DatabaseTests

    ''' <summary>
    ''' Runs once for each extension, so both file kinds go through the same Save prompt and the
    ''' same checks.
    ''' </summary>
    <Theory>
    <InlineData(".mdb")>
    <InlineData(".accdb")>
    Public Sub CreateDatabaseWritesTheFileAndShowsItsEmptyRoot(ByVal extension As String)
        Try
            StartMain("")
            Dim file As String = TempPath(extension)
            ' The answer names the Save prompt and the path after the bar. The asserted 1 is the
            ' one prompt answered, and that path is the file the database is created in.
            Assert.Equal(1, Answering({"Save|" & file}, Sub() Main.CreateDatabaseToolStripMenuItem.PerformClick()))
            Assert.True(IO.File.Exists(file))
            ' The path is stored in the settings as well as shown in the window, because StartMain
            ' shows that a later Load reads it from there.
            Assert.Equal(file, NAVFIT98A.My.MySettings.Default.DBPath)
            Assert.Equal(file, Main.tbxDBPath.Text)
            Assert.Equal("Root", Main.tvFolders.Nodes.Cast(Of TreeNode).Single().Text)
            Assert.Empty(Main.ListView1.Items)
            Assert.Equal("Reports (0 Evals / 0 Chief Evals / 0 Fit Reps)", Main.LblReports.Text)
            Assert.True(Main.AddEval.Enabled)
            Assert.True(Main.CloseDatabaseToolStripMenuItem.Enabled)
        Finally
            ' Closing in Finally keeps a failed assert from leaving this window open for the next
            ' test.
            CloseMain()
        End Try
    End Sub

    <Fact>
    Public Sub CloseDatabaseEmptiesTheWindowAndOpenDatabaseBringsItBack()
        Try
            Dim file As String = NewDatabase()
            StartMain(file)
            ' One saved report gives Open something to bring back, so an empty list after
            ' reopening would fail the check below.
            SaveEvals({"DOE, JANE", "", "2024-01-31"})

            Main.CloseDatabaseToolStripMenuItem.PerformClick()
            ' Len counts both Nothing and an empty string as 0, so either way of clearing the
            ' stored path passes.
            Assert.Equal(0, Len(NAVFIT98A.My.MySettings.Default.DBPath))
            Assert.Empty(Main.tvFolders.Nodes)
            Assert.Empty(Main.ListView1.Items)
            Assert.Equal("Reports (0 Evals / 0 Chief Evals / 0 Fit Reps)", Main.LblReports.Text)
            Assert.False(Main.AddEval.Enabled)
            Assert.False(Main.CloseDatabaseToolStripMenuItem.Enabled)
            Assert.False(Main.FindReportToolStripMenuItem.Enabled)

            Assert.Equal(1, Answering({"Open|" & file}, Sub() Main.OpenDatabaseToolStripMenuItem.PerformClick()))
            Assert.Equal(file, NAVFIT98A.My.MySettings.Default.DBPath)
            Assert.Equal("Root", Main.tvFolders.Nodes(0).Text)
            Assert.Equal({"DOE, JANE"}, Column(Main.ListView1, 1))
            Assert.Equal("Reports (1 Evals / 0 Chief Evals / 0 Fit Reps)", Main.LblReports.Text)
            Assert.True(Main.AddEval.Enabled)
        Finally
            CloseMain()
        End Try
    End Sub

End Class
