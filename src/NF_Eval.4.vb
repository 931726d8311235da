' Event handlers for the evaluation editing form. Nearly every edit sets bIsDirty, and every save
' path calls InsertEvaluation when My.Settings.ScreenAction is "Create" and UpdateEvaluation
' otherwise. The print, validate, close and new-report actions check bIsDirty first and save only
' after the user confirms. Multi-line boxes count their lines with Win32 edit-control messages;
' they show a warning label while the text is too long and cut the extra lines when focus leaves.
' The promotion-recommendation check boxes act as one exclusive group and rebuild the summary
' counts from NF_Main's totals.
Partial Public Class NF_Eval
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unsaved-changes flag, set by the edit handlers and cleared after a save. The close, print,
    ''' validate and new-report handlers read it to decide whether to prompt first.
    ''' </summary>
    Dim bIsDirty As Boolean
    ''' <summary>
    ''' Font set on the comments box by the pitch selector. It is kept so it can be disposed when
    ''' the pitch changes again.
    ''' </summary>
    Dim fCommentsPitch As System.Drawing.Font
    ''' <summary>
    ''' True when the last rate check found the rate invalid; kept on the form between checks.
    ''' </summary>
    Private ValFlag As Boolean

    ''' <summary>
    ''' These controls are declared WithEvents so that the Handles clauses on the ValueChanged and
    ''' Click handlers below can bind to them.
    ''' </summary>
    Friend WithEvents AutoSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dteEToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dteEFromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dteEDateReported As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbEStatementNo As System.Windows.Forms.CheckBox
    Friend WithEvents cbEStatementYes As System.Windows.Forms.CheckBox
    Friend WithEvents cbERetentionNo As System.Windows.Forms.CheckBox
    Friend WithEvents cbERetentionYes As System.Windows.Forms.CheckBox

    Private Sub tbEComments_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEComments.TextChanged
        Dim nNumLines As Long = 0
        ' &HBA is EM_GETLINECOUNT, which returns the number of lines as the edit control lays them
        ' out, wrapped lines included. Above 18 lines the warning label shows; it hides again once
        ' the text fits.
        nNumLines = SendMessage(tbEComments.Handle, &HBA, 0, 0)
        If nNumLines > 18 Then
            lblBlock43.Visible = True
        Else
            lblBlock43.Visible = False
        End If
    End Sub

    Private Sub tbEQualifications_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEQualifications.Leave
        Dim nNumLines As Long = 0
        Dim tIndex As Integer = 0
        Dim tLen As Integer = 0
        Dim nMaxLines As Integer = 2

        ' Leaving the box counts as an edit even when the text did not change, because the handler
        ' may rewrite the text below.
        bIsDirty = True
        tLen = Len(tbEQualifications.Text)
        nNumLines = SendMessage(tbEQualifications.Handle, &HBA, 0, 0)
        If nNumLines > nMaxLines Then
            tIndex = SendMessage(tbEQualifications.Handle, &HBB, nMaxLines, 0)
            ' EM_LINEINDEX returns -1 for a line that does not exist, so the truncation runs only
            ' when a real offset comes back.
            If tIndex > 0 Then
                tbEQualifications.SelectionStart = tIndex
                tbEQualifications.SelectionLength = tLen - tIndex
                ' Replacing the selection with an empty string deletes the extra lines in place.
                tbEQualifications.SelectedText = vbNullString
            End If
        End If
        ' The text now fits in two lines, so the over-length warning set by the TextChanged
        ' handler is hidden.
        lblBlock44.Visible = False
    End Sub

    Private Sub tbEQualifications_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEQualifications.TextChanged
        Dim nNumLines As Long = 0

        nNumLines = SendMessage(tbEQualifications.Handle, &HBA, 0, 0)
        ' The same two-line limit that the Leave handler enforces; this handler only toggles the
        ' warning while the user types.
        If nNumLines > 2 Then
            lblBlock44.Visible = True
        Else
            lblBlock44.Visible = False
        End If
    End Sub

    Private Sub cbEPromRecNOB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEPromRecNOB.Click
        ' "No basis" clears every other recommendation box and zeroes all five summary counts,
        ' instead of copying them from NF_Main.
        bIsDirty = True
        cbEPromRecSP.Checked = False
        cbEPromRecProg.Checked = False
        cbEPromRecProm.Checked = False
        cbEPromRecMP.Checked = False
        cbEPromRecEP.Checked = False
        tbESummarySP.Text = "0"
        tbESummaryProg.Text = "0"
        tbESummaryProm.Text = "0"
        tbESummaryMP.Text = "0"
        tbESummaryEP.Text = "0"
    End Sub

    Private Sub cbEPromRecSP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEPromRecSP.Click
        bIsDirty = True
        ' The six recommendation boxes are kept mutually exclusive by unchecking the other five
        ' here; setting Checked does not fire their Click handlers.
        cbEPromRecNOB.Checked = False
        cbEPromRecProg.Checked = False
        cbEPromRecProm.Checked = False
        cbEPromRecMP.Checked = False
        cbEPromRecEP.Checked = False
        ' The summary shows NF_Main's running count plus this report when the box ends up checked.
        ' Example: if tbPromSP holds "3", checking gives "4" and clicking again to uncheck
        ' restores "3". The other four counts are always reset to NF_Main's values so that no
        ' stale +1 from an earlier choice remains.
        If cbEPromRecSP.CheckState = CheckState.Checked Then
            tbESummarySP.Text = CInt(NF_Main.tbPromSP.Text) + 1
        Else
            tbESummarySP.Text = NF_Main.tbPromSP.Text
        End If
        tbESummaryProg.Text = NF_Main.tbPromPG.Text
        tbESummaryProm.Text = NF_Main.tbPromPM.Text
        tbESummaryMP.Text = NF_Main.tbPromMP.Text
        tbESummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    Private Sub cbEPromRecProg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEPromRecProg.Click
        bIsDirty = True
        cbEPromRecNOB.Checked = False
        cbEPromRecSP.Checked = False
        cbEPromRecProm.Checked = False
        cbEPromRecMP.Checked = False
        cbEPromRecEP.Checked = False
        ' Same scheme as the SP box: the Prog count gets +1 only while this box is checked, and
        ' the other counts come straight from NF_Main.
        If cbEPromRecProg.CheckState = CheckState.Checked Then
            tbESummaryProg.Text = CInt(NF_Main.tbPromPG.Text) + 1
        Else
            tbESummaryProg.Text = NF_Main.tbPromPG.Text
        End If
        tbESummarySP.Text = NF_Main.tbPromSP.Text
        tbESummaryProm.Text = NF_Main.tbPromPM.Text
        tbESummaryMP.Text = NF_Main.tbPromMP.Text
        tbESummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    Private Sub cbEPromRecProm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEPromRecProm.Click
        bIsDirty = True
        cbEPromRecNOB.Checked = False
        cbEPromRecSP.Checked = False
        cbEPromRecProg.Checked = False
        cbEPromRecMP.Checked = False
        cbEPromRecEP.Checked = False
        ' Same scheme: the Prom count gets +1 only while checked, and the rest mirror NF_Main.
        If cbEPromRecProm.CheckState = CheckState.Checked Then
            tbESummaryProm.Text = CInt(NF_Main.tbPromPM.Text) + 1
        Else
            tbESummaryProm.Text = NF_Main.tbPromPM.Text
        End If
        tbESummarySP.Text = NF_Main.tbPromSP.Text
        tbESummaryProg.Text = NF_Main.tbPromPG.Text
        tbESummaryMP.Text = NF_Main.tbPromMP.Text
        tbESummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    Private Sub cbEPromRecMP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEPromRecMP.Click
        bIsDirty = True
        cbEPromRecNOB.Checked = False
        cbEPromRecSP.Checked = False
        cbEPromRecProg.Checked = False
        cbEPromRecProm.Checked = False
        cbEPromRecEP.Checked = False
        ' Same scheme: the MP count gets +1 only while checked, and the rest mirror NF_Main.
        If cbEPromRecMP.CheckState = CheckState.Checked Then
            tbESummaryMP.Text = CInt(NF_Main.tbPromMP.Text) + 1
        Else
            tbESummaryMP.Text = NF_Main.tbPromMP.Text
        End If
        tbESummarySP.Text = NF_Main.tbPromSP.Text
        tbESummaryProg.Text = NF_Main.tbPromPG.Text
        tbESummaryProm.Text = NF_Main.tbPromPM.Text
        tbESummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    Private Sub cbEPromRecEP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEPromRecEP.Click
        bIsDirty = True
        cbEPromRecNOB.Checked = False
        cbEPromRecSP.Checked = False
        cbEPromRecProg.Checked = False
        cbEPromRecProm.Checked = False
        cbEPromRecMP.Checked = False
        ' Same scheme: the EP count gets +1 only while checked, and the rest mirror NF_Main.
        If cbEPromRecEP.CheckState = CheckState.Checked Then
            tbESummaryEP.Text = CInt(NF_Main.tbPromEP.Text) + 1
        Else
            tbESummaryEP.Text = NF_Main.tbPromEP.Text
        End If
        tbESummarySP.Text = NF_Main.tbPromSP.Text
        tbESummaryProg.Text = NF_Main.tbPromPG.Text
        tbESummaryProm.Text = NF_Main.tbPromPM.Text
        tbESummaryMP.Text = NF_Main.tbPromMP.Text
    End Sub

    Private Sub cbERetentionNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbERetentionNo.Click
        bIsDirty = True
        ' The Yes/No pair is kept exclusive; both boxes can still end up unchecked if the user
        ' clicks the checked one.
        cbERetentionYes.Checked = False
    End Sub

    Private Sub cbERetentionYes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbERetentionYes.Click
        bIsDirty = True
        cbERetentionNo.Checked = False
    End Sub

    Private Sub tbERSAddress_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbERSAddress.Leave
        Dim nNumLines As Long = 0
        Dim tIndex As Integer = 0
        Dim tLen As Integer = 0
        ' The address is limited to four lines, using the same EM_GETLINECOUNT / EM_LINEINDEX
        ' truncation as the qualifications box.
        Dim nMaxLines As Integer = 4

        bIsDirty = True
        tLen = Len(tbERSAddress.Text)
        nNumLines = SendMessage(tbERSAddress.Handle, &HBA, 0, 0)
        If nNumLines > nMaxLines Then
            tIndex = SendMessage(tbERSAddress.Handle, &HBB, nMaxLines, 0)
            If tIndex > 0 Then
                tbERSAddress.SelectionStart = tIndex
                tbERSAddress.SelectionLength = tLen - tIndex
                tbERSAddress.SelectedText = vbNullString
            End If
        End If
        ' Truncation happens before trimming and upper-casing, so the line limit is applied to the
        ' text as typed.
        tbERSAddress.Text = UCase(Trim(tbERSAddress.Text))
    End Sub

    Private Sub tbESeniorRater_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbESeniorRater.Leave
        bIsDirty = True
        ' The name is stored trimmed and upper-cased whenever focus leaves the box.
        tbESeniorRater.Text = UCase(Trim(tbESeniorRater.Text))
    End Sub

    Private Sub cbEStatementNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEStatementNo.Click
        bIsDirty = True
        ' Same exclusive Yes/No pairing as the retention boxes.
        cbEStatementYes.Checked = False
    End Sub

    Private Sub cbEStatementYes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEStatementYes.Click
        bIsDirty = True
        cbEStatementNo.Checked = False
    End Sub

    Private Sub tbERSInfo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbERSInfo.Leave
        Dim nNumLines As Long = 0
        Dim tIndex As Integer = 0
        Dim tLen As Integer = 0
        ' Two-line limit with the same truncation, followed by trimming and upper-casing.
        Dim nMaxLines As Integer = 2

        bIsDirty = True
        tLen = Len(tbERSInfo.Text)
        nNumLines = SendMessage(tbERSInfo.Handle, &HBA, 0, 0)
        If nNumLines > nMaxLines Then
            tIndex = SendMessage(tbERSInfo.Handle, &HBB, nMaxLines, 0)
            If tIndex > 0 Then
                tbERSInfo.SelectionStart = tIndex
                tbERSInfo.SelectionLength = tLen - tIndex
                tbERSInfo.SelectedText = vbNullString
            End If
        End If
        tbERSInfo.Text = UCase(Trim(tbERSInfo.Text))
    End Sub

    Private Sub SaveEvaluationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveEvaluationToolStripMenuItem.Click
        ' "Create" means the report has no saved row yet, so the first save inserts it; every
        ' other mode updates it.
        If My.Settings.ScreenAction = "Create" Then
            InsertEvaluation()
            bIsDirty = False
        Else
            UpdateEvaluation()
            bIsDirty = False
        End If
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Dim UpdateVal As Integer = 0

        ' The prompt appears only when there are unsaved edits. Answering No throws them away by
        ' clearing the flag before the form closes.
        If bIsDirty Then
            UpdateVal = MsgBox("Data has changed. Do you want to save before you exit?", MsgBoxStyle.YesNo, "NAVFIT98A")
            If UpdateVal = vbYes Then
                If My.Settings.ScreenAction = "Create" Then
                    InsertEvaluation()
                    bIsDirty = False
                Else
                    UpdateEvaluation()
                    bIsDirty = False
                End If
            Else
                bIsDirty = False
            End If
        End If
        ' The mode is reset and the main window's report list is reloaded for the selected folder
        ' before it is shown, so the list reflects any save made just above.
        My.Settings.ScreenAction = "Default"
        Visible = False
        PopulateReports(CInt(NF_Main.tbFolderSelection.Text), NF_Main.ListView1)
        NF_Main.Visible = True
        Close()
    End Sub

    Private Sub AboutNavFit98AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutNavFit98AToolStripMenuItem.Click
        NF_About.Show()
    End Sub

    Private Sub AutoSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoSummaryToolStripMenuItem.Click
        bIsDirty = True
        ' The menu check state is flipped here by hand. The folder setting is then stored as 0
        ' when turned off and -1 when turned on.
        If AutoSummaryToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked Then
            AutoSummaryToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Unchecked
            UpdateFolderAutoSummary(0)
        Else
            AutoSummaryToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
            UpdateFolderAutoSummary(-1)
        End If
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Dim UpdateVal As Integer = 0

        If bIsDirty Then
            ' OK saves first and then prints; Cancel skips both, so unsaved data is never printed.
            UpdateVal = MsgBox("Data has changed. You must save before you print.", MsgBoxStyle.OkCancel, "NAVFIT98A")
            If UpdateVal = vbOK Then
                If My.Settings.ScreenAction = "Create" Then
                    InsertEvaluation()
                    bIsDirty = False
                Else
                    UpdateEvaluation()
                    bIsDirty = False
                End If

                PrintEval()
            End If
        Else
            PrintEval()
        End If
    End Sub

    Private Sub dteEDateReported_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteEDateReported.ValueChanged
        bIsDirty = True
        ' The pickers start with a blank format; the first value change makes the date visible as
        ' two-digit year, abbreviated month and two-digit day.
        dteEDateReported.CustomFormat = "yyMMMdd"
    End Sub

    Private Sub dteEFromDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteEFromDate.ValueChanged
        bIsDirty = True
        dteEFromDate.CustomFormat = "yyMMMdd"
    End Sub

    Private Sub dteERaterDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteERaterDate.ValueChanged
        bIsDirty = True
        dteERaterDate.CustomFormat = "yyMMMdd"
    End Sub

    Private Sub dteESeniorRaterDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteESeniorRaterDate.ValueChanged
        bIsDirty = True
        dteESeniorRaterDate.CustomFormat = "yyMMMdd"
    End Sub

    Private Sub dteEToDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteEToDate.ValueChanged
        bIsDirty = True
        dteEToDate.CustomFormat = "yyMMMdd"
    End Sub

    Private Sub coECommentsPitch_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles coECommentsPitch.SelectedIndexChanged
        ' The old font is held until the new one has been assigned, so the text box never refers
        ' to a disposed font.
        Dim oldFont As System.Drawing.Font = fCommentsPitch

        If coECommentsPitch.SelectedIndex = 0 Then
            fCommentsPitch = New System.Drawing.Font("Courier New", 12)
        Else
            fCommentsPitch = New System.Drawing.Font("Courier New", 14)
        End If
        tbEComments.Font = fCommentsPitch
        If oldFont IsNot Nothing Then oldFont.Dispose()
        tbEComments.Refresh()
        ' The comments box's Leave handling is run again so it applies to the text at the new
        ' size.
        tbEComments_Leave(sender, e)
    End Sub

    Private Sub ValidateReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValidateReportToolStripMenuItem.Click
        Dim UpdateVal As Integer = 0

        If bIsDirty Then
            ' OK saves and then opens validation; Cancel leaves the form as it is.
            UpdateVal = MsgBox("You must save before you validate.", MsgBoxStyle.OkCancel, "NAVFIT98A")
            If UpdateVal = vbOK Then
                If My.Settings.ScreenAction = "Create" Then
                    InsertEvaluation()
                    bIsDirty = False
                Else
                    UpdateEvaluation()
                    bIsDirty = False
                End If
                ' The validation form is told that it is checking a report before it is shown and
                ' activated.
                NF_Validate.tbValidType.Text = "Report"
                NF_Validate.Visible = True
                NF_Validate.Activate()
            End If
        Else
            NF_Validate.tbValidType.Text = "Report"
            NF_Validate.Visible = True
            NF_Validate.Activate()
        End If
    End Sub

    Private Sub PrintFrontPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintFrontPageToolStripMenuItem.Click
        Dim UpdateVal As Integer = 0

        If bIsDirty Then
            ' Same save-before-print rule as the full print, for the front page only.
            UpdateVal = MsgBox("Data has changed. You must save before you print.", MsgBoxStyle.OkCancel, "NAVFIT98A")
            If UpdateVal = vbOK Then
                If My.Settings.ScreenAction = "Create" Then
                    InsertEvaluation()
                    bIsDirty = False
                Else
                    UpdateEvaluation()
                    bIsDirty = False
                End If
                PrintEvalPg1()
            End If
        Else
            PrintEvalPg1()
        End If
    End Sub

    Private Sub PrintBackPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBackPageToolStripMenuItem.Click
        Dim UpdateVal As Integer = 0

        If bIsDirty Then
            ' Same save-before-print rule, for the back page only.
            UpdateVal = MsgBox("Data has changed. You must save before you print.", MsgBoxStyle.OkCancel, "NAVFIT98A")
            If UpdateVal = vbOK Then
                If My.Settings.ScreenAction = "Create" Then
                    InsertEvaluation()
                    bIsDirty = False
                Else
                    UpdateEvaluation()
                    bIsDirty = False
                End If
                PrintEvalPg2()
            End If
        Else
            PrintEvalPg2()
        End If
    End Sub

    Private Sub NewEvaluationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewEvaluationToolStripMenuItem.Click
        Dim UpdateVal As Integer = 0

        If bIsDirty Then
            ' Unlike Close, this prompt does not clear bIsDirty on its own; the flag is cleared
            ' further down whichever answer is given.
            UpdateVal = MsgBox("Do you want to save before creating a new Eval?", MsgBoxStyle.YesNo, "NAVFIT98A")
            If UpdateVal = vbYes Then
                If My.Settings.ScreenAction = "Create" Then
                    InsertEvaluation()
                Else
                    UpdateEvaluation()
                End If
            End If
        End If
        bIsDirty = False
        ' Report id "0" and mode "Create" make the next save insert a new row instead of
        ' overwriting the report that was open.
        My.Settings.ScreenAction = "Create"
        NF_Main.tbRptId.Text = "0"
        NF_Main.tbRptType.Text = "Eval"
        ClearEval()
        ' The load handler is run again after clearing so the new blank report gets its starting
        ' values.
        NF_Eval_Load(sender, e)
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Blanks every field on both pages for a new report. Date pickers go back to the blank
    ''' CustomFormat " " that InsertEvaluation and UpdateEvaluation read as no date; the Value is
    ''' set first because its ValueChanged handler sets the visible format.
    ''' </summary>
    Private Sub ClearEval()
        For Each page As TabPage In tabEval.TabPages
            For Each ctl As Control In page.Controls
                If TypeOf ctl Is TextBoxBase Then
                    ctl.Text = ""
                ElseIf TypeOf ctl Is CheckBox Then
                    CType(ctl, CheckBox).Checked = False
                ElseIf TypeOf ctl Is ComboBox Then
                    ' A SelectedIndex of -1 deselects any list item; the Text is then blanked as
                    ' well.
                    CType(ctl, ComboBox).SelectedIndex = -1
                    ctl.Text = ""
                ElseIf TypeOf ctl Is DateTimePicker Then
                    ' Setting Value fires ValueChanged, which marks the form dirty and sets the
                    ' visible format. The blank format is therefore written back after it.
                    CType(ctl, DateTimePicker).Value = Now
                    CType(ctl, DateTimePicker).CustomFormat = " "
                End If
            Next
        Next
        lblBlock28.Visible = False
        lblBlock29.Visible = False
        lblBlock43.Visible = False
        lblBlock44.Visible = False
        tabEval.SelectedTab = tabEFront
        ' Clearing the dirty flag last undoes the marks left by the date handlers during the
        ' clear.
        bIsDirty = False
    End Sub

    Private Sub SpellCheckToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpellCheckToolStripMenuItem.Click
        Dim UpdateVal As Integer = 0

        ' The flag is cleared before checking so that the completion message shows only if the
        ' checks set it again.
        SPELLWORKING = False
        UpdateVal = MsgBox("Initiating Spell Check", MsgBoxStyle.OkCancel, "NAVFIT98A")
        If UpdateVal = vbOK Then
            Me.Cursor = Cursors.WaitCursor
            ' The form stays hidden while the four text boxes are checked one after another.
            Me.Visible = False
            SpellCheck(tbEAchievements)
            SpellCheck(tbEDuties)
            SpellCheck(tbEComments)
            SpellCheck(tbEQualifications)
            Me.Visible = True
            Me.Cursor = Cursors.Default
            If SPELLWORKING Then
                MsgBox("Spell Check Completed", MsgBoxStyle.OkOnly, "NAVFIT98A Spell Check")
            End If
            ' Any confirmed spell check counts as an edit, since corrections may have changed the
            ' text.
            bIsDirty = True
        End If
    End Sub

    Private Sub PrintSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSetupToolStripMenuItem.Click
        Dim PrintDialog1 As New PrintDialog
        PrintDialog1.ShowDialog()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        Dim tStartPos As Integer
        Dim tLength As Integer
        Dim tText As String

        ' The selected text goes to the clipboard first. The text is then rebuilt without that
        ' range. Example: "abcdef" with start 2 and length 3 becomes "abf".
        Clipboard.SetDataObject(CType(ActiveControl, TextBox).SelectedText)
        tText = CType(ActiveControl, TextBox).Text
        tStartPos = CType(ActiveControl, TextBox).SelectionStart
        tLength = CType(ActiveControl, TextBox).SelectionLength
        tText = tText.Remove(tStartPos, tLength)
        ActiveControl.Text = tText
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        Clipboard.SetDataObject(CType(ActiveControl, TextBox).SelectedText)
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        Dim tData As IDataObject
        tData = Clipboard.GetDataObject
        ' Only text-format clipboard data is pasted; it replaces the current selection.
        If tData.GetDataPresent(DataFormats.Text) Then
            CType(ActiveControl, TextBox).SelectedText = tData.GetData(DataFormats.Text)
        End If
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        Dim tStartPos As Integer
        Dim tLength As Integer
        Dim tText As String

        ' Same removal as Cut, but nothing is placed on the clipboard.
        tText = CType(ActiveControl, TextBox).Text
        tStartPos = CType(ActiveControl, TextBox).SelectionStart
        tLength = CType(ActiveControl, TextBox).SelectionLength
        tText = tText.Remove(tStartPos, tLength)
        ActiveControl.Text = tText
    End Sub

    Private Sub SupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        ' Both help menu items pass the same web address to the shell, which opens it with the
        ' default handler.
        System.Diagnostics.Process.Start("http://www.public.navy.mil/bupers-npc/career/performanceevaluation/Pages/default.aspx")
    End Sub

    Private Sub InternetHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternetHelpToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.public.navy.mil/bupers-npc/career/performanceevaluation/Pages/default.aspx")
    End Sub

    Private Sub coEDateCounseled_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles coEDateCounseled.Leave
        ' The counseling entry is stored trimmed and upper-cased whenever focus leaves the box.
        coEDateCounseled.Text = UCase(Trim(coEDateCounseled.Text))
    End Sub

End Class
