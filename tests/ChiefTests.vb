Imports System.Reflection
Imports Mono.Data.Sqlite
Imports NAVFIT98A

' The chief evaluation editor (E7-E9), driven from the main window of a database made by Create Database.
Public Class ChiefTests

    ''' <summary>
    ''' Each read goes through My.Forms, so after the form is cleared to Nothing the next read
    ''' builds a new NF_Chief rather than returning one a test already closed.
    ''' </summary>
    Private Shared ReadOnly Property Ch As NF_Chief
        Get
            Return NAVFIT98A.My.MyProject.Forms.NF_Chief
        End Get
    End Property

    ' A fresh main window on a new database whose root folder holds a few defaults.
    Private Shared Sub StartOnNewDatabase()
        Dim file As String = NewDatabase()
        ' The database file holds SQLite, so the test writes the root folder's defaults straight
        ' into it. FolderID 1 is the row the new chief form reads its ship/station and reporting
        ' senior title from, as the asserts after AddChief show.
        Using cn As New SqliteConnection("Data Source=" & file)
            cn.Open()
            Using cmd As New SqliteCommand("UPDATE Folders SET ShipStation = 'USS NEVERSAIL', RSTitle = 'CO' WHERE FolderID = 1", cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' Clearing both default instances makes My.Forms build fresh forms on their next access,
        ' so no field or selection carries over from an earlier test.
        NAVFIT98A.My.MyProject.Forms.NF_Chief = Nothing
        NAVFIT98A.My.MyProject.Forms.NF_Main = Nothing
        Main.Show()
    End Sub

    ''' <summary>
    ''' Runs in each test's Finally block, so a failed assert still leaves no chief form or visible
    ''' main window behind for the next test.
    ''' </summary>
    Private Shared Sub Finish()
        NAVFIT98A.My.MyProject.Forms.NF_Chief = Nothing
        Main.Hide()
    End Sub

    Private Shared Sub DoubleClickRow(ByVal row As Integer)
        ' The row is selected first so that it is the selected item when the protected
        ' OnMouseDoubleClick runs. That method is reached through reflection and given a two-click
        ' left-button event at (5, 5).
        Main.ListView1.Items(row).Selected = True
        GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main.ListView1, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
    End Sub

    Private Shared Sub CloseDroppingChanges()
        ' Answering "No" to the close prompt drops any unsaved edits. The last test shows this
        ' with "delta, d", which never reaches the list.
        Answering({"No"}, Sub() Ch.CloseToolStripMenuItem.PerformClick())
    End Sub

    <Fact>
    Public Sub CreateChiefSaveReopenEveryFieldAndTraitWhereItWasPut()
        StartOnNewDatabase()
        Try
            Main.AddChief.PerformClick()
            Dim f As NF_Chief = Ch
            Assert.True(f.Visible)
            Assert.Equal("USS NEVERSAIL", f.tbCShipStation.Text)
            Assert.Equal("CO", f.tbCRSTitle.Text)
            Assert.Equal("0.00", f.tbCSumGrpAvg.Text)
            ' Each typed value comes back uppercased, and the SSN comes back as 123-45-6789.
            Type(f.tbCName1, "doe, john q")
            Type(f.tbCRate1, "bmc")
            Type(f.tbCDesig1, "ab")
            Type(f.tbCSSN1, "123456789")
            Click(f.cbCActive)
            Type(f.tbCUIC, "n12345")
            Click(f.cbCDetInd)
            f.dteCFromDate.Value = New Date(2023, 9, 16)
            f.dteCToDate.Value = New Date(2024, 9, 15)
            Click(f.cbCRegular)
            Type(f.tbCReportingSenior, "kirk, j t")
            Type(f.tbCPrimaryDuty, "lcpo")
            ' A different mark on each trait row (only NOB and 1-5 exist, so MIL repeats 2).
            Click(f.cbCLead1)
            Click(f.cbCTac2)
            Click(f.cbCProf3)
            Click(f.cbCMis4)
            Click(f.cbCEO5)
            Click(f.cbCTeamNOB)
            Click(f.cbCMIL2)
            Click(f.cbCPromRecMP)
            Type(f.tbCComments, "TOP CHIEF.")
            f.SaveChiefToolStripMenuItem.PerformClick()
            f.CloseToolStripMenuItem.PerformClick()

            ' Saving once lists one report, and its fourth column reads "Chief".
            Assert.Equal(1, Main.ListView1.Items.Count)
            Assert.Equal("Chief", Main.ListView1.Items(0).SubItems(3).Text)
            Assert.Equal("Reports (0 Evals / 1 Chief Evals / 0 Fit Reps)", Main.LblReports.Text)

            DoubleClickRow(0)
            f = Ch
            Assert.True(f.Visible)
            Assert.Equal("DOE, JOHN Q", f.tbCName1.Text)
            Assert.Equal("BMC", f.tbCRate1.Text)
            ' The designator typed into tbCDesig1 reads back from tbCDesig2, so the two boxes
            ' carry the same value.
            Assert.Equal("AB", f.tbCDesig2.Text)
            Assert.Equal("123-45-6789", f.tbCSSN1.Text)
            Assert.True(f.cbCActive.Checked)
            Assert.Equal("N12345", f.tbCUIC.Text)
            Assert.Equal("USS NEVERSAIL", f.tbCShipStation.Text)
            Assert.True(f.cbCDetInd.Checked)
            Assert.True(f.cbCRegular.Checked)
            Assert.Equal(New Date(2023, 9, 16), f.dteCFromDate.Value.Date)
            Assert.Equal(New Date(2024, 9, 15), f.dteCToDate.Value.Date)
            Assert.Equal("KIRK, J T", f.tbCReportingSenior.Text)
            Assert.Equal("LCPO", f.tbCPrimaryDuty.Text)
            Assert.True(f.cbCLead1.Checked)
            Assert.True(f.cbCTac2.Checked)
            Assert.True(f.cbCProf3.Checked)
            Assert.True(f.cbCMis4.Checked)
            Assert.True(f.cbCEO5.Checked)
            Assert.True(f.cbCTeamNOB.Checked)
            Assert.True(f.cbCMIL2.Checked)
            Assert.True(f.cbCPromRecMP.Checked)
            Assert.Equal("2.83", f.tbCIndTraitAvg.Text)
            Assert.Equal("TOP CHIEF.", f.tbCComments.Text)

            ' Change, Save; Edit Report shows the change kept.
            Click(f.cbCLead4)
            Type(f.tbCUIC, "n99999")
            f.SaveChiefToolStripMenuItem.PerformClick()
            f.CloseToolStripMenuItem.PerformClick()
            Main.ListView1.Items(0).Selected = True
            Main.EditReport.PerformClick()
            Assert.True(Ch.cbCLead4.Checked)
            Assert.False(Ch.cbCLead1.Checked)
            Assert.Equal("N99999", Ch.tbCUIC.Text)
            Assert.True(Ch.cbCTac2.Checked)
            ' Still one row, so the second Save updated the existing report instead of adding a
            ' new one.
            Assert.Equal(1, Main.ListView1.Items.Count)
            CloseDroppingChanges()
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub RateCheckAcceptsChiefRatesAndRefusesOthers()
        StartOnNewDatabase()
        Try
            Main.AddChief.PerformClick()
            Dim f As NF_Chief = Ch
            ' Answering returns 0 for each accepted rate and 1 for each refused one. Here " etcs "
            ' is trimmed, uppercased and copied into tbCRate2.
            Assert.Equal(0, Answering({"OK"}, Sub() Type(f.tbCRate1, " etcs ")))
            Assert.Equal("ETCS", f.tbCRate2.Text)
            ' Blank rates are accepted in either box. Non-chief rates (BM1, LT, ET2) are refused.
            Assert.Equal(0, Answering({"OK"}, Sub() Type(f.tbCRate1, "   ")))
            Assert.Equal(0, Answering({"OK"}, Sub() Type(f.tbCRate2, "   ")))
            Assert.Equal(0, Answering({"OK"}, Sub() Type(f.tbCRate1, "HMCM")))
            Assert.Equal(1, Answering({"OK"}, Sub() Type(f.tbCRate1, "BM1")))
            Assert.Equal(1, Answering({"OK"}, Sub() Type(f.tbCRate1, "LT")))
            Assert.Equal(1, Answering({"OK"}, Sub() Type(f.tbCRate2, "ET2")))
            ' Typing into tbCRate2 copies the rate back into tbCRate1 as well.
            Assert.Equal(0, Answering({"OK"}, Sub() Type(f.tbCRate2, "osc")))
            Assert.Equal("OSC", f.tbCRate1.Text)
            CloseDroppingChanges()
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub NewAndCloseAskBeforeDroppingChanges()
        StartOnNewDatabase()
        Try
            Main.AddChief.PerformClick()
            Type(Ch.tbCName1, "able, a")
            Type(Ch.tbCRate1, "BMC")
            Click(Ch.cbCProf2)
            Click(Ch.cbCProf5)
            ' Prof2 and Prof5 sit on one trait row, so clicking Prof5 clears Prof2. With one
            ' marked trait the average is 5/1 = "5.00".
            Assert.False(Ch.cbCProf2.Checked)
            Assert.Equal("5.00", Ch.tbCIndTraitAvg.Text)
            ' Close with changes: Yes saves.
            Assert.Equal(1, Answering({"Yes"}, Sub() Ch.CloseToolStripMenuItem.PerformClick()))
            Assert.Equal(1, Main.ListView1.Items.Count)

            ' New on an open report: the form is emptied and the next Save adds a report.
            Main.ListView1.Items(0).Selected = True
            Main.EditReport.PerformClick()
            Type(Ch.tbCName1, "baker, b")
            ' Declining the save prompt on New empties the form, but the folder default for
            ' ship/station is still filled in.
            Answering({"No"}, Sub() Ch.NewChiefToolStripMenuItem.PerformClick())
            Assert.Equal("", Ch.tbCName1.Text)
            Assert.False(Ch.cbCProf5.Checked)
            Assert.Equal("USS NEVERSAIL", Ch.tbCShipStation.Text)
            Type(Ch.tbCName1, "charlie, c")
            Type(Ch.tbCRate1, "ETC")
            Ch.SaveChiefToolStripMenuItem.PerformClick()

            ' Close with changes: No drops them.
            Type(Ch.tbCName1, "delta, d")
            Assert.Equal(1, Answering({"No"}, Sub() Ch.CloseToolStripMenuItem.PerformClick()))
            Dim names As String() = Main.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToArray()
            ' Only ABLE and CHARLIE were saved. BAKER was dropped on New and DELTA was dropped on
            ' close.
            Assert.Equal({"ABLE, A", "CHARLIE, C"}, names)
        Finally
            Finish()
        End Try
    End Sub

End Class
