Imports System.Reflection
Imports Mono.Data.Sqlite
Imports NAVFIT98A

' The evaluation editor (E1-E6), driven from the main window of a database made by Create Database.
Public Class EvalTests

    ''' <summary>
    ''' Reads the My.Forms default instance on every access. After StartOnNewDatabase or Finish sets
    ''' it to Nothing, the next access builds a new editor.
    ''' </summary>
    Private Shared ReadOnly Property Ev As NF_Eval
        Get
            Return NAVFIT98A.My.MyProject.Forms.NF_Eval
        End Get
    End Property

    ' A fresh start of the main window on a new database (its Load fills the tree and enables the commands).
    Private Shared Function StartOnNewDatabase() As String
        Dim file As String = NewDatabase()
        ' Both default instances are reset before Show, so the editor and the main window are new
        ' objects with no marks or selection left over from an earlier test.
        NAVFIT98A.My.MyProject.Forms.NF_Eval = Nothing
        NAVFIT98A.My.MyProject.Forms.NF_Main = Nothing
        Main.Show()
        Return file
    End Function

    Private Shared Sub Finish()
        NAVFIT98A.My.MyProject.Forms.NF_Eval = Nothing
        NAVFIT98A.My.MyProject.Forms.NF_Validate = Nothing
        ' The main window is only hidden here. StartOnNewDatabase resets its instance before the
        ' next test.
        Main.Hide()
    End Sub

    ''' <summary>
    ''' Opens its own SQLite connection to read one value straight from the file, so a check sees
    ''' what was written and not what a form shows. The Using blocks close the connection before the
    ''' value is returned. ExecuteScalar gives the first column of the first row, and SQLite returns
    ''' COUNT(*) as a 64-bit integer, which callers convert with CLng.
    ''' </summary>
    Private Shared Function Scalar(ByVal file As String, ByVal sql As String) As Object
        Using cn As New SqliteConnection("Data Source=" & file)
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' Create Eval, fill the header, duty status, occasion, dates, a trait, comments; Save; Close.
    Private Shared Sub CreateAndSaveEval(ByVal name As String)
        ' Leaves the editor closed and the main window showing again, and callers rely on that to
        ' read the report list.
        Main.AddEval.PerformClick()
        Dim f As NF_Eval = Ev
        ' Lowercase text is typed on purpose: the list row and the reopened form are expected to
        ' show it uppercased.
        Type(f.tbEName1, name)
        Type(f.tbERate1, "et2")
        Type(f.tbESSN1, "123456789")
        ' Sets one duty status, one occasion and two trait marks.
        ' ReopenShowsSavedFieldsAndKeepsAChange later checks cbEProf3 and moves the military mark
        ' from cbEMil2 to cbEMil5.
        Click(f.cbEActive)
        Type(f.tbEUIC, "12345")
        Click(f.cbESpecial)
        f.dteEFromDate.Value = New Date(2024, 1, 16)
        f.dteEToDate.Value = New Date(2024, 11, 15)
        Click(f.cbEProf3)
        Click(f.cbEMil2)
        Type(f.tbEComments, "GOOD SAILOR.")
        ' Close is not wrapped in Answering here, because the save just before it leaves no
        ' changes to ask about.
        f.SaveEvaluationToolStripMenuItem.PerformClick()
        f.CloseToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub CreateEvalSaveListsItAsEval()
        StartOnNewDatabase()
        Try
            Main.AddEval.PerformClick()
            Assert.True(Ev.Visible)
            Assert.False(Main.Visible)
            ' The first editor is closed with No, so the list afterwards can hold only the report
            ' made by CreateAndSaveEval. The count of 1 below depends on this.
            Answering({"No"}, Sub() Ev.CloseToolStripMenuItem.PerformClick())
            CreateAndSaveEval("doe, john a")
            Assert.True(Main.Visible)
            Assert.Equal(1, Main.ListView1.Items.Count)
            Dim row As ListViewItem = Main.ListView1.Items(0)
            ' Column 1 holds the name and column 3 the report kind.
            Assert.Equal("DOE, JOHN A", row.SubItems(1).Text)
            Assert.Equal("Eval", row.SubItems(3).Text)
            Assert.Equal("Reports (1 Evals / 0 Chief Evals / 0 Fit Reps)", Main.LblReports.Text)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub ReopenShowsSavedFieldsAndKeepsAChange()
        StartOnNewDatabase()
        Try
            CreateAndSaveEval("doe, john a")
            ' The selected row decides which report EditReport loads into the editor.
            Main.ListView1.Items(0).Selected = True
            Main.EditReport.PerformClick()
            Dim f As NF_Eval = Ev
            Assert.Equal("DOE, JOHN A", f.tbEName1.Text)
            Assert.Equal("ET2", f.tbERate1.Text)
            Assert.Equal("12345", f.tbEUIC.Text)
            Assert.True(f.cbEActive.Checked)
            Assert.True(f.cbESpecial.Checked)
            Assert.True(f.cbEProf3.Checked)
            ' Date drops any time part the picker carries, so only the day is compared.
            Assert.Equal(New Date(2024, 11, 15), f.dteEToDate.Value.Date)
            Assert.Equal("GOOD SAILOR.", f.tbEComments.Text)
            ' Changes one text field and moves the military mark from row 2 to row 5, so the
            ' second reopen can tell a saved change from the original.
            Type(f.tbEUIC, "54321")
            Click(f.cbEMil5)
            f.SaveEvaluationToolStripMenuItem.PerformClick()
            f.CloseToolStripMenuItem.PerformClick()

            ' Still one row: saving a reopened report replaces it rather than adding a second one.
            Assert.Equal(1, Main.ListView1.Items.Count)
            Main.ListView1.Items(0).Selected = True
            Main.EditReport.PerformClick()
            Assert.Equal("54321", Ev.tbEUIC.Text)
            Assert.True(Ev.cbEMil5.Checked)
            ' Mil2 off after the reload shows that the Mil5 click cleared it and the cleared state
            ' was saved.
            Assert.False(Ev.cbEMil2.Checked)
            Assert.Equal("DOE, JOHN A", Ev.tbEName1.Text)
            ' The prompt count is not asserted, so this closes the editor whether or not it asks.
            Answering({"No"}, Sub() Ev.CloseToolStripMenuItem.PerformClick())
        Finally
            Finish()
        End Try
    End Sub

    ' One mark per trait row and per duty-status group, the member trait average follows the marks,
    ' and NOB (after OK) marks every trait row NOB.
    <Fact>
    Public Sub MarksAreExclusiveAverageFollowsAndNobMarksAllTraits()
        StartOnNewDatabase()
        Try
            Main.AddEval.PerformClick()
            Dim f As NF_Eval = Ev
            ' Checked before any mark, so the averages below come only from the clicks that
            ' follow.
            Assert.Equal("0.00", f.tbESumGrpAvg.Text)
            Click(f.cbEProf3)
            Click(f.cbEProf5)
            Assert.False(f.cbEProf3.Checked)
            Assert.True(f.cbEProf5.Checked)
            Click(f.cbELead2)
            ' Prof5 replaced Prof3, so the average is (5 + 2) / 2 = 3.50.
            Assert.Equal("3.50", f.tbEIndTraitAvg.Text)
            Click(f.cbEActive)
            Click(f.cbETAR)
            Assert.False(f.cbEActive.Checked)
            Assert.True(f.cbETAR.Checked)

            ' Exactly one prompt is expected. The NOB click asks first and changes the trait rows
            ' only after OK.
            Assert.Equal(1, Answering({"OK"}, Sub() Click(f.cbENOB)))
            Assert.True(f.cbEProfNOB.Checked)
            Assert.False(f.cbEProf5.Checked)
            Assert.True(f.cbELeadNOB.Checked)
            Assert.False(f.cbELead2.Checked)
            Assert.True(f.cbEPromRecNOB.Checked)
            Answering({"No"}, Sub() f.CloseToolStripMenuItem.PerformClick())
        Finally
            Finish()
        End Try
    End Sub

    ' Page 2 copies the header, multiline boxes are cut to their line limit on leaving, and a rate
    ' not ending in R/A/N/3/2/1 is refused with a message.
    <Fact>
    Public Sub PageTwoCopiesLineLimitsAndBadRateRefused()
        StartOnNewDatabase()
        Try
            Main.AddEval.PerformClick()
            Dim f As NF_Eval = Ev
            ' Spaces are trimmed and letters uppercased on the copy. The nine SSN digits come out
            ' grouped 3-2-4 on page 2.
            Type(f.tbEName1, " smith, ann ")
            Type(f.tbESSN1, "987654321")
            Assert.Equal("SMITH, ANN", f.tbEName2.Text)
            Assert.Equal("987-65-4321", f.tbESSN2.Text)

            ' Four lines go in and only the first two stay, so "THREE" is gone once the box is
            ' left.
            Type(f.tbEQualifications, "LINE ONE" & vbCrLf & "LINE TWO" & vbCrLf & "LINE THREE" & vbCrLf & "LINE FOUR")
            Assert.DoesNotContain("THREE", f.tbEQualifications.Text)
            Assert.StartsWith("LINE ONE" & vbCrLf & "LINE TWO", f.tbEQualifications.Text)
            ' Six lowercase lines are cut to four and uppercased to A to D. The check for no "E"
            ' works because none of the kept letters is an E.
            Type(f.tbERSAddress, "a" & vbCrLf & "b" & vbCrLf & "c" & vbCrLf & "d" & vbCrLf & "e" & vbCrLf & "f")
            Assert.StartsWith("A" & vbCrLf & "B" & vbCrLf & "C" & vbCrLf & "D", f.tbERSAddress.Text)
            Assert.DoesNotContain("E", f.tbERSAddress.Text)

            ' "et2" ends in 2, so no message appears and page 2 shows it uppercased.
            Assert.Equal(0, Answering({"OK"}, Sub() Type(f.tbERate1, "et2")))
            Assert.Equal("ET2", f.tbERate2.Text)
            ' A blank rate, on either page, shows no message.
            Assert.Equal(0, Answering({"OK"}, Sub() Type(f.tbERate1, "   ")))
            Assert.Equal(0, Answering({"OK"}, Sub() Type(f.tbERate2, "   ")))
            ' "xyz" ends in Z, outside R/A/N/3/2/1, so one message appears.
            Assert.Equal(1, Answering({"OK"}, Sub() Type(f.tbERate1, "xyz")))
            Answering({"No"}, Sub() f.CloseToolStripMenuItem.PerformClick())
        Finally
            Finish()
        End Try
    End Sub

    ' Block 28 takes 3 lines: 3 show no warning and are kept on leaving; a 4th shows the warning
    ' and leaving cuts it.
    <Fact>
    Public Sub LineLimitWarnsAndCutsOnlyPastTheLimit()
        StartOnNewDatabase()
        Try
            Main.AddEval.PerformClick()
            Dim f As NF_Eval = Ev
            Dim three As String = "ONE" & vbCrLf & "TWO" & vbCrLf & "THREE"
            Type(f.tbEAchievements, three)
            Assert.Equal(three, f.tbEAchievements.Text)
            ' Text is set directly, not typed, so the cut that happens on leaving the box does not
            ' run yet. The warning can then be checked while the fourth line is still there.
            f.tbEAchievements.Text = three & vbCrLf & "FOUR"
            Assert.True(f.lblBlock28.Visible)
            ' Typing the same text again makes the box be left, and that cuts it back to three
            ' lines.
            Type(f.tbEAchievements, f.tbEAchievements.Text)
            Assert.StartsWith(three, f.tbEAchievements.Text)
            Assert.DoesNotContain("FOUR", f.tbEAchievements.Text)
            ' Back at three lines, the warning hides again without the box being left.
            f.tbEAchievements.Text = three
            Assert.False(f.lblBlock28.Visible)
            Answering({"No"}, Sub() f.CloseToolStripMenuItem.PerformClick())
        Finally
            Finish()
        End Try
    End Sub

    ' The ruled lines are scaled to the screen's font once, as their container is.
    <Fact>
    Public Sub RuledLinesScaleWithTheirContainer()
        StartOnNewDatabase()
        Try
            Main.AddEval.PerformClick()
            Dim f As NF_Eval = Ev
            ' Designed: ShapeContainer1 980 wide, LineShape1 from x 0 to 958.
            Assert.InRange(f.LineShape1.X2, CInt(958 * f.ShapeContainer1.Width / 980) - 1, CInt(958 * f.ShapeContainer1.Width / 980) + 1)
            Answering({"No"}, Sub() f.CloseToolStripMenuItem.PerformClick())
        Finally
            Finish()
        End Try
    End Sub

    ' New asks to save and empties the form; Close with unsaved changes asks, and Yes saves.
    <Fact>
    Public Sub NewEmptiesAndCloseAsksToSaveChanges()
        StartOnNewDatabase()
        Try
            Main.AddEval.PerformClick()
            Dim f As NF_Eval = Ev
            Type(f.tbEName1, "doe, john a")
            Type(f.tbERate1, "et2")
            Click(f.cbEProf4)
            f.dteEFromDate.Value = New Date(2024, 1, 16)
            ' New finds unsaved changes and asks once. No drops them before the form is emptied.
            Assert.Equal(1, Answering({"No"}, Sub() f.NewEvaluationToolStripMenuItem.PerformClick()))
            Assert.Equal("", f.tbEName1.Text)
            Assert.Equal("", f.tbERate1.Text)
            Assert.False(f.cbEProf4.Checked)
            ' A CustomFormat of a single space is how the emptied date picker shows no date.
            Assert.Equal(" ", f.dteEFromDate.CustomFormat)
            ' Counted straight from the file: answering No to New saved nothing.
            Assert.Equal(0L, CLng(Scalar(NAVFIT98A.My.MySettings.Default.DBPath, "SELECT COUNT(*) FROM Reports")))

            Type(f.tbEName1, "roe, jane")
            Type(f.tbERate1, "et1")
            ' Yes on Close saves the second set of entries, and the list then shows that name
            ' uppercased.
            Assert.Equal(1, Answering({"Yes"}, Sub() f.CloseToolStripMenuItem.PerformClick()))
            Assert.True(Main.Visible)
            Assert.Equal(1, Main.ListView1.Items.Count)
            Assert.Equal("ROE, JANE", Main.ListView1.Items(0).SubItems(1).Text)
        Finally
            Finish()
        End Try
    End Sub

    ' Edit > Auto Summary flips the menu check and stores the folder's setting.
    <Fact>
    Public Sub AutoSummaryTogglesAndStoresFolderSetting()
        Dim file As String = StartOnNewDatabase()
        Try
            Main.AddEval.PerformClick()
            Dim f As NF_Eval = Ev
            ' The folder box holds the selected folder's id, which is used as FolderID in the
            ' queries below.
            Dim root As String = Main.tbFolderSelection.Text
            Assert.Equal(CheckState.Checked, f.AutoSummaryToolStripMenuItem.CheckState)
            f.AutoSummaryToolStripMenuItem.PerformClick()
            Assert.Equal(CheckState.Unchecked, f.AutoSummaryToolStripMenuItem.CheckState)
            ' 0 is stored for off and -1 for on, the numeric value of Visual Basic's True.
            Assert.Equal(0L, CLng(Scalar(file, "SELECT AutoSummary FROM Folders WHERE FolderID = " & root)))
            f.AutoSummaryToolStripMenuItem.PerformClick()
            Assert.Equal(CheckState.Checked, f.AutoSummaryToolStripMenuItem.CheckState)
            Assert.Equal(-1L, CLng(Scalar(file, "SELECT AutoSummary FROM Folders WHERE FolderID = " & root)))
            Answering({"No"}, Sub() f.CloseToolStripMenuItem.PerformClick())
        Finally
            Finish()
        End Try
    End Sub

End Class
