Imports System.Reflection
Imports Mono.Data.Sqlite
Imports NAVFIT98A

' The fitness report editor (W2-O6), driven from the main window of a database made by Create Database.
Public Class FitRepTests

    ''' <summary>
    ''' Reads the default instance on every access, so a reset to Nothing gives the next access a
    ''' new editor.
    ''' </summary>
    Private Shared ReadOnly Property Fr As NF_FitRep
        Get
            Return NAVFIT98A.My.MyProject.Forms.NF_FitRep
        End Get
    End Property

    ' A fresh main window on a new database whose root folder holds a few defaults.
    Private Shared Sub StartOnNewDatabase()
        Dim file As String = NewDatabase()
        ' Writes the root folder's defaults into the file before the main window opens. A new
        ' report's header can then be checked for taking them from its folder.
        Using cn As New SqliteConnection("Data Source=" & file)
            cn.Open()
            Using cmd As New SqliteCommand("UPDATE Folders SET UIC = 'N12345', ReportingSenior = 'KIRK, J T', RSGrade = 'CAPT' WHERE FolderID = 1", cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        NAVFIT98A.My.MyProject.Forms.NF_FitRep = Nothing
        NAVFIT98A.My.MyProject.Forms.NF_Main = Nothing
        Main.Show()
    End Sub

    Private Shared Sub Finish()
        ' Only the editor is reset here. StartOnNewDatabase resets the main window before the next
        ' test.
        NAVFIT98A.My.MyProject.Forms.NF_FitRep = Nothing
        Main.Hide()
    End Sub

    Private Shared Sub Reopen(ByVal row As Integer)
        ' The selection decides which report EditReport opens.
        Main.ListView1.Items(row).Selected = True
        Main.EditReport.PerformClick()
    End Sub

    <Fact>
    Public Sub CreateFitRepStartsFromFolderSavesAndListsIt()
        StartOnNewDatabase()
        Try
            Main.AddFitRep.PerformClick()
            Dim f As NF_FitRep = Fr
            Assert.True(f.Visible)
            Assert.False(Main.Visible)
            Assert.Equal("N12345", f.tbFUIC.Text)
            Assert.Equal("KIRK, J T", f.tbFReportingSenior.Text)
            ' The promotion summary counts reports already in the folder, and a new folder has
            ' none, so it starts at 0.
            Assert.Equal("0", f.tbFSummaryEP.Text)
            ' An empty folder and no marks give a group average of 0.
            Assert.Equal("0.00", f.tbFSumGrpAvg.Text)
            Type(f.tbFName1, "doe, jane a")
            Type(f.tbFRate1, "lcdr")
            Type(f.tbFSSN1, "123456789")
            Click(f.cbFActive)
            Click(f.cbFSpecial)
            f.dteFFromDate.Value = New Date(2024, 2, 1)
            f.dteFToDate.Value = New Date(2024, 10, 31)
            Click(f.cbFProf4)
            Click(f.cbFLead5)
            Click(f.cbFPromRecEP)
            ' Marking EP counts this report too, so the count goes from 0 to 1.
            Assert.Equal("1", f.tbFSummaryEP.Text)
            Type(f.tbFComments, "SUPERB OFFICER.")
            f.SaveFitRepToolStripMenuItem.PerformClick()
            f.CloseToolStripMenuItem.PerformClick()

            Assert.True(Main.Visible)
            Assert.Equal(1, Main.ListView1.Items.Count)
            Dim row As ListViewItem = Main.ListView1.Items(0)
            ' Column 0 holds the grade uppercased, and column 2 holds the SSN as nine digits with
            ' no dashes.
            Assert.Equal("LCDR", row.Text)
            Assert.Equal("DOE, JANE A", row.SubItems(1).Text)
            Assert.Equal("123456789", row.SubItems(2).Text)
            Assert.Equal("FitRep", row.SubItems(3).Text)
            Assert.Equal("Reports (0 Evals / 0 Chief Evals / 1 Fit Reps)", Main.LblReports.Text)

            ' The next new report in the folder counts the first one's promotion recommendation.
            Main.AddFitRep.PerformClick()
            ' The saved report's EP mark is counted, and MP stays 0 because nothing in the folder
            ' is marked MP.
            Assert.Equal("1", Fr.tbFSummaryEP.Text)
            Assert.Equal("0", Fr.tbFSummaryMP.Text)
            Answering({"No"}, Sub() Fr.CloseToolStripMenuItem.PerformClick())
            ' Closing the second report with No keeps the folder at one report.
            Assert.Equal(1, Main.ListView1.Items.Count)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub ReopenShowsSavedFitRepAndKeepsAChange()
        StartOnNewDatabase()
        Try
            Main.AddFitRep.PerformClick()
            Type(Fr.tbFName1, "doe, jane a")
            Type(Fr.tbFRate1, "LT")
            Click(Fr.cbFActive)
            Click(Fr.cbFPeriodic)
            Click(Fr.cbFEO3)
            Click(Fr.cbFTAC2)
            Click(Fr.cbFPromRecMP)
            Type(Fr.tbFComments, "SOLID.")
            Fr.SaveFitRepToolStripMenuItem.PerformClick()
            Fr.CloseToolStripMenuItem.PerformClick()

            Reopen(0)
            Dim f As NF_FitRep = Fr
            Assert.Equal("DOE, JANE A", f.tbFName1.Text)
            ' The grade typed on page 1 is read back from page 2, so the copy survives the save
            ' and reload.
            Assert.Equal("LT", f.tbFRate2.Text)
            Assert.True(f.cbFActive.Checked)
            Assert.True(f.cbFPeriodic.Checked)
            Assert.True(f.cbFEO3.Checked)
            Assert.True(f.cbFTAC2.Checked)
            Assert.True(f.cbFPromRecMP.Checked)
            Assert.Equal("SOLID.", f.tbFComments.Text)
            ' EO3 and TAC2 give (3 + 2) / 2 = 2.50.
            Assert.Equal("2.50", f.tbFIndTraitAvg.Text)
            Type(f.tbFUIC, "n54321")
            Click(f.cbFEO5)
            f.SaveFitRepToolStripMenuItem.PerformClick()
            f.CloseToolStripMenuItem.PerformClick()

            Assert.Equal(1, Main.ListView1.Items.Count)
            Reopen(0)
            Assert.Equal("N54321", Fr.tbFUIC.Text)
            Assert.True(Fr.cbFEO5.Checked)
            ' EO3 off after the reload shows that the EO5 click cleared it and the cleared state
            ' was saved.
            Assert.False(Fr.cbFEO3.Checked)
            Assert.Equal("DOE, JANE A", Fr.tbFName1.Text)
            Answering({"No"}, Sub() Fr.CloseToolStripMenuItem.PerformClick())
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub EditingRulesKeepOneMarkAverageNobAndPageTwoHeader()
        StartOnNewDatabase()
        Try
            Main.AddFitRep.PerformClick()
            Dim f As NF_FitRep = Fr
            ' One mark per trait row, and the average follows it.
            Click(f.cbFProf2)
            Click(f.cbFProf4)
            Click(f.cbFMIS1)
            Assert.False(f.cbFProf2.Checked)
            Assert.True(f.cbFProf4.Checked)
            ' Prof4 replaced Prof2, so the average is (4 + 1) / 2 = 2.50.
            Assert.Equal("2.50", f.tbFIndTraitAvg.Text)
            Click(f.cbFMISNOB)
            Assert.False(f.cbFMIS1.Checked)
            ' The NOB mark clears MIS1 and does not count toward the average, which leaves only
            ' Prof4 and gives 4.00.
            Assert.Equal("4.00", f.tbFIndTraitAvg.Text)
            ' One mark per promotion group.
            Click(f.cbFPromRecSP)
            Click(f.cbFPromRecProm)
            Assert.False(f.cbFPromRecSP.Checked)
            ' The summary counts follow the single promotion mark: SP drops back to 0 and Prom
            ' becomes 1.
            Assert.Equal("0", f.tbFSummarySP.Text)
            Assert.Equal("1", f.tbFSummaryProm.Text)
            ' Page 2 header copies back to page 1.
            Type(f.tbFName2, " roe, rick ")
            Assert.Equal("ROE, RICK", f.tbFName1.Text)
            Type(f.tbFDesig2, "1110")
            Assert.Equal("1110", f.tbFDesig1.Text)
            ' NOB, after OK, marks every trait NOB and the promotion NOB.
            Assert.Equal(1, Answering({"OK"}, Sub() Click(f.cbFNOB)))
            Assert.True(f.cbFNOB.Checked)
            Assert.True(f.cbFProfNOB.Checked)
            Assert.False(f.cbFProf4.Checked)
            Assert.True(f.cbFLeadNOB.Checked)
            Assert.True(f.cbFPromRecNOB.Checked)
            Assert.False(f.cbFPromRecProm.Checked)
            ' With every row marked NOB, no number is left to average: the group box shows the
            ' text NOB and the member average falls to 0.00.
            Assert.Equal("NOB", f.tbFSumGrpAvg.Text)
            Assert.Equal("0.00", f.tbFIndTraitAvg.Text)
            Answering({"No"}, Sub() f.CloseToolStripMenuItem.PerformClick())
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub GradeCheckAcceptsOfficerRanksAndRefusesOthers()
        StartOnNewDatabase()
        Try
            Main.AddFitRep.PerformClick()
            Dim f As NF_FitRep = Fr
            ' Surrounding spaces are trimmed, so " cwo3 " passes with no message and page 2 shows
            ' CWO3.
            Assert.Equal(0, Answering({"OK"}, Sub() Type(f.tbFRate1, " cwo3 ")))
            Assert.Equal("CWO3", f.tbFRate2.Text)
            Assert.Equal(1, Answering({"OK"}, Sub() Type(f.tbFRate1, "BM1")))
            ' The check also runs on page 2: "chief" is refused there with one message.
            Assert.Equal(1, Answering({"OK"}, Sub() Type(f.tbFRate2, "chief")))
            ' An accepted grade typed on page 2 is copied back to page 1.
            Assert.Equal(0, Answering({"OK"}, Sub() Type(f.tbFRate2, "ltjg")))
            Assert.Equal("LTJG", f.tbFRate1.Text)
            Answering({"No"}, Sub() f.CloseToolStripMenuItem.PerformClick())
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub NewAndCloseAskBeforeDroppingChanges()
        StartOnNewDatabase()
        Try
            Main.AddFitRep.PerformClick()
            Type(Fr.tbFName1, "able, a")
            Type(Fr.tbFRate1, "ENS")
            ' Close with changes: Yes saves.
            Assert.Equal(1, Answering({"Yes"}, Sub() Fr.CloseToolStripMenuItem.PerformClick()))
            Assert.Equal(1, Main.ListView1.Items.Count)

            ' New on an open report: the form is emptied and the next Save adds a report.
            Reopen(0)
            Type(Fr.tbFName1, "baker, b")
            ' The unsaved name change makes New ask once, and No drops it. The folder's UIC is
            ' filled in again on the emptied form.
            Assert.Equal(1, Answering({"No"}, Sub() Fr.NewFitRepToolStripMenuItem.PerformClick()))
            Assert.Equal("", Fr.tbFName1.Text)
            Assert.Equal("", Fr.tbFRate1.Text)
            Assert.Equal("N12345", Fr.tbFUIC.Text)
            Type(Fr.tbFName1, "charlie, c")
            Type(Fr.tbFRate1, "ENS")
            ' This save, coming after New, adds a new report instead of overwriting the reopened
            ' one.
            Fr.SaveFitRepToolStripMenuItem.PerformClick()

            ' Close with changes: No drops them.
            Type(Fr.tbFName1, "delta, d")
            Assert.Equal(1, Answering({"No"}, Sub() Fr.CloseToolStripMenuItem.PerformClick()))
            Dim names As String() = Main.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToArray()
            ' ABLE, A keeps its name, which shows the dropped change to BAKER and the dropped
            ' change to DELTA never reached the file.
            Assert.Equal({"ABLE, A", "CHARLIE, C"}, names)
        Finally
            Finish()
        End Try
    End Sub

End Class
