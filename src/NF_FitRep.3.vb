' Keeps the report form's fields within their limits and runs its menu commands. Leave handlers on
' multiline boxes ask the edit control for its line count and cut the text back to a fixed number
' of lines. The promotion and statement check boxes act as exclusive groups, and the promotion
' group rewrites the summary counts taken from NF_Main. Every edit sets bIsDirty. The save, print,
' validate and new-report commands read that flag and, when it is set, offer to save through
' InsertFitRep or UpdateFitRep, chosen by My.Settings.ScreenAction, before they go on. ClearFitRep
' and the new-report command return the form to a blank, unchanged state.
Imports System.Runtime.InteropServices

Partial Public Class NF_FitRep
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by each edit handler and cleared after a save or a clear. While it is True, printing and
    ''' validating require a save first, and New FitRep offers one.
    ''' </summary>
    Private bIsDirty As Boolean
    ''' <summary>
    ''' Font the pitch handler last gave to tbFComments. It is kept so it can be disposed when the
    ''' pitch changes again, and it is Nothing until the first change.
    ''' </summary>
    Private fntComments As Font

    ''' <summary>
    ''' Edit-control message whose reply is the number of lines the box holds as laid out, so
    ''' word-wrapped lines count as well as typed line breaks.
    ''' </summary>
    Private Const EM_GETLINECOUNT As UInteger = 186
    ''' <summary>
    ''' Edit-control message whose wParam is a zero-based line number. The reply is the character
    ''' offset where that line starts, or -1 when there is no such line.
    ''' </summary>
    Private Const EM_LINEINDEX As UInteger = 187
    ' WM_SETREDRAW (&HB); the designer uses its value as cbFLeadNOB's tab stop.
    Private Const WM_SETREDRAW As Integer = &HB

    ' True when the last grade/rate check found it invalid; kept on the form between checks.
    Private ValFlag As Boolean

    Friend WithEvents AutoSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dteFDateReported As System.Windows.Forms.DateTimePicker

#Region "Current Month Individual FitRep - Validation and Leave Subroutines"

    Private Sub tbFRecommendB_Leave(sender As Object, e As System.EventArgs) Handles tbFRecommendB.Leave
        'clean up
        Dim rtntb As Long = 0
        Dim tbfirstchar As Integer = 0
        Dim tblen As Integer = 0
        ' Despite its name, this is a line count, not a character count.
        Dim tbcharlimit As Integer = 2

        bIsDirty = True

        tblen = Len(tbFRecommendB.Text)
        rtntb = SendMessage(tbFRecommendB.Handle, EM_GETLINECOUNT, 0, 0)
        ' Nothing is cut unless the box holds more lines than the limit.
        If rtntb > tbcharlimit Then
            tbfirstchar = SendMessage(tbFRecommendB.Handle, EM_LINEINDEX, tbcharlimit, 0)
            ' Guards against the -1 reply for a line that does not exist.
            If tbfirstchar > 0 Then
                tbFRecommendB.SelectionStart = tbfirstchar
                tbFRecommendB.SelectionLength = tblen - tbfirstchar
                ' Replacing the selection with Nothing deletes it in place, from the start of the
                ' first extra line to the end of the text.
                tbFRecommendB.SelectedText = Nothing
            End If
        End If
        ' Runs after the cut, so the case change and the trim apply only to the kept lines.
        tbFRecommendB.Text = UCase(Trim(tbFRecommendB.Text))
    End Sub

    ''' <summary>
    ''' Applies the same line cut with an 18-line limit. The text keeps its case, and the overflow
    ''' label is hidden because the box now fits.
    ''' </summary>
    Private Sub tbFComments_Leave(sender As Object, e As System.EventArgs) Handles tbFComments.Leave
        'clean up
        Dim rtntb As Long = 0
        Dim tbfirstchar As Integer = 0
        Dim tblen As Integer = 0
        Dim tbcharlimit As Integer = 18

        bIsDirty = True

        tblen = Len(tbFComments.Text)
        rtntb = SendMessage(tbFComments.Handle, EM_GETLINECOUNT, 0, 0)
        If rtntb > tbcharlimit Then
            tbfirstchar = SendMessage(tbFComments.Handle, EM_LINEINDEX, tbcharlimit, 0)
            If tbfirstchar > 0 Then
                tbFComments.SelectionStart = tbfirstchar
                tbFComments.SelectionLength = tblen - tbfirstchar
                tbFComments.SelectedText = Nothing
            End If
        End If
        lblBlock41.Visible = False
    End Sub

    ''' <summary>
    ''' Shows lblBlock41 while the comments run past 18 lines, for example 19 lines after a paste.
    ''' The user sees the overflow before leaving the box cuts it.
    ''' </summary>
    Private Sub tbFComments_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbFComments.TextChanged
        'see if more than 18 lines
        Dim rtntb As Long = 0

        rtntb = SendMessage(tbFComments.Handle, EM_GETLINECOUNT, 0, 0)
        If rtntb > 18 Then
            lblBlock41.Visible = True
        Else
            lblBlock41.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' First of six mutually exclusive promotion boxes. It clears the other five and copies every
    ''' summary count back from NF_Main unchanged, because this choice adds to no category.
    ''' </summary>
    Private Sub cbFPromRecNOB_Click(sender As System.Object, e As System.EventArgs) Handles cbFPromRecNOB.Click
        bIsDirty = True
        cbFPromRecSP.Checked = False
        cbFPromRecProg.Checked = False
        cbFPromRecProm.Checked = False
        cbFPromRecMP.Checked = False
        cbFPromRecEP.Checked = False
        tbFSummarySP.Text = NF_Main.tbPromSP.Text
        tbFSummaryProg.Text = NF_Main.tbPromPG.Text
        tbFSummaryProm.Text = NF_Main.tbPromPM.Text
        tbFSummaryMP.Text = NF_Main.tbPromMP.Text
        tbFSummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    ''' <summary>
    ''' Ticking SP clears the other five boxes and shows NF_Main's SP count plus one, while
    ''' unticking shows the base count. With tbPromSP at "3", ticking gives 4 and unticking gives 3
    ''' again.
    ''' </summary>
    Private Sub cbFPromRecSP_Click(sender As System.Object, e As System.EventArgs) Handles cbFPromRecSP.Click
        bIsDirty = True
        cbFPromRecNOB.Checked = False
        cbFPromRecProg.Checked = False
        cbFPromRecProm.Checked = False
        cbFPromRecMP.Checked = False
        cbFPromRecEP.Checked = False

        ' Click is raised after the box has toggled, so CheckState here is already the new state.
        If cbFPromRecSP.CheckState = CheckState.Checked Then
            ' CInt throws on empty or non-numeric text, so NF_Main's total must already hold an
            ' integer.
            tbFSummarySP.Text = CStr(CInt(NF_Main.tbPromSP.Text) + 1)
        Else
            tbFSummarySP.Text = NF_Main.tbPromSP.Text
        End If

        ' The other four counts are reset to their bases, which drops any plus one left by an
        ' earlier choice.
        tbFSummaryProg.Text = NF_Main.tbPromPG.Text
        tbFSummaryProm.Text = NF_Main.tbPromPM.Text
        tbFSummaryMP.Text = NF_Main.tbPromMP.Text
        tbFSummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    ''' <summary>
    ''' Same pattern as the SP box, applied to the PG total.
    ''' </summary>
    Private Sub cbFPromRecProg_Click(sender As System.Object, e As System.EventArgs) Handles cbFPromRecProg.Click
        bIsDirty = True
        cbFPromRecNOB.Checked = False
        cbFPromRecSP.Checked = False
        cbFPromRecProm.Checked = False
        cbFPromRecMP.Checked = False
        cbFPromRecEP.Checked = False

        If cbFPromRecProg.CheckState = CheckState.Checked Then
            tbFSummaryProg.Text = CStr(CInt(NF_Main.tbPromPG.Text) + 1)
        Else
            tbFSummaryProg.Text = NF_Main.tbPromPG.Text
        End If

        tbFSummarySP.Text = NF_Main.tbPromSP.Text
        tbFSummaryProm.Text = NF_Main.tbPromPM.Text
        tbFSummaryMP.Text = NF_Main.tbPromMP.Text
        tbFSummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    ''' <summary>
    ''' Same pattern as the SP box, applied to the PM total.
    ''' </summary>
    Private Sub cbFPromRecProm_Click(sender As System.Object, e As System.EventArgs) Handles cbFPromRecProm.Click
        bIsDirty = True
        cbFPromRecNOB.Checked = False
        cbFPromRecSP.Checked = False
        cbFPromRecProg.Checked = False
        cbFPromRecMP.Checked = False
        cbFPromRecEP.Checked = False

        If cbFPromRecProm.CheckState = CheckState.Checked Then
            tbFSummaryProm.Text = CStr(CInt(NF_Main.tbPromPM.Text) + 1)
        Else
            tbFSummaryProm.Text = NF_Main.tbPromPM.Text
        End If

        tbFSummarySP.Text = NF_Main.tbPromSP.Text
        tbFSummaryProg.Text = NF_Main.tbPromPG.Text
        tbFSummaryMP.Text = NF_Main.tbPromMP.Text
        tbFSummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    ''' <summary>
    ''' Same pattern as the SP box, applied to the MP total.
    ''' </summary>
    Private Sub cbFPromRecMP_Click(sender As System.Object, e As System.EventArgs) Handles cbFPromRecMP.Click
        bIsDirty = True
        cbFPromRecNOB.Checked = False
        cbFPromRecSP.Checked = False
        cbFPromRecProg.Checked = False
        cbFPromRecProm.Checked = False
        cbFPromRecEP.Checked = False

        If cbFPromRecMP.CheckState = CheckState.Checked Then
            tbFSummaryMP.Text = CStr(CInt(NF_Main.tbPromMP.Text) + 1)
        Else
            tbFSummaryMP.Text = NF_Main.tbPromMP.Text
        End If

        tbFSummarySP.Text = NF_Main.tbPromSP.Text
        tbFSummaryProg.Text = NF_Main.tbPromPG.Text
        tbFSummaryProm.Text = NF_Main.tbPromPM.Text
        tbFSummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    ''' <summary>
    ''' Same pattern as the SP box, applied to the EP total.
    ''' </summary>
    Private Sub cbFPromRecEP_Click(sender As System.Object, e As System.EventArgs) Handles cbFPromRecEP.Click
        bIsDirty = True
        cbFPromRecNOB.Checked = False
        cbFPromRecSP.Checked = False
        cbFPromRecProg.Checked = False
        cbFPromRecProm.Checked = False
        cbFPromRecMP.Checked = False

        If cbFPromRecEP.CheckState = CheckState.Checked Then
            tbFSummaryEP.Text = CStr(CInt(NF_Main.tbPromEP.Text) + 1)
        Else
            tbFSummaryEP.Text = NF_Main.tbPromEP.Text
        End If

        tbFSummarySP.Text = NF_Main.tbPromSP.Text
        tbFSummaryProg.Text = NF_Main.tbPromPG.Text
        tbFSummaryProm.Text = NF_Main.tbPromPM.Text
        tbFSummaryMP.Text = NF_Main.tbPromMP.Text
    End Sub

    ''' <summary>
    ''' Applies the same line cut with a five-line limit, then trims and upper-cases the text.
    ''' </summary>
    Private Sub tbFRSAddress_Leave(sender As Object, e As System.EventArgs) Handles tbFRSAddress.Leave
        'clean up
        bIsDirty = True
        Dim rtntb As Long = 0
        Dim tbfirstchar As Integer = 0
        Dim tblen As Integer = 0
        Dim tbcharlimit As Integer = 5

        bIsDirty = True

        tblen = Len(tbFRSAddress.Text)
        rtntb = SendMessage(tbFRSAddress.Handle, EM_GETLINECOUNT, 0, 0)
        If rtntb > tbcharlimit Then
            tbfirstchar = SendMessage(tbFRSAddress.Handle, EM_LINEINDEX, tbcharlimit, 0)
            If tbfirstchar > 0 Then
                tbFRSAddress.SelectionStart = tbfirstchar
                tbFRSAddress.SelectionLength = tblen - tbfirstchar
                tbFRSAddress.SelectedText = Nothing
            End If
        End If
        tbFRSAddress.Text = UCase(Trim(tbFRSAddress.Text))
    End Sub

    ''' <summary>
    ''' Yes and No act as a pair. Ticking one unticks the other, but unticking one leaves both
    ''' clear.
    ''' </summary>
    Private Sub cbFStatementNo_Click(sender As System.Object, e As System.EventArgs) Handles cbFStatementNo.Click
        bIsDirty = True
        cbFStatementYes.Checked = False
    End Sub

    Private Sub cbFStatementYes_Click(sender As System.Object, e As System.EventArgs) Handles cbFStatementYes.Click
        bIsDirty = True
        cbFStatementNo.Checked = False
    End Sub

    ''' <summary>
    ''' Has no line limit; only the case and the surrounding spaces are normalised.
    ''' </summary>
    Private Sub tbFRSInfo_Leave(sender As Object, e As System.EventArgs) Handles tbFRSInfo.Leave
        bIsDirty = True
        tbFRSInfo.Text = UCase(Trim(tbFRSInfo.Text))
    End Sub

#End Region

#Region "FitRep - Menu Option Subroutines"

    ''' <summary>
    ''' ScreenAction decides between adding a new record and rewriting the open one. The dirty flag
    ''' is cleared after either call returns.
    ''' </summary>
    Private Sub SaveFitRepToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveFitRepToolStripMenuItem.Click
        If My.Settings.ScreenAction = "Create" Then
            Call InsertFitRep()
            bIsDirty = False
        Else
            Call UpdateFitRep()
            bIsDirty = False
        End If
    End Sub

    Private Sub AboutNavFit98AToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutNavFit98AToolStripMenuItem.Click
        NF_About.Show()
    End Sub

    ''' <summary>
    ''' Flips the menu tick by hand. It passes 0 when turning the option off and -1 when turning it
    ''' on.
    ''' </summary>
    Private Sub AutoSummaryToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AutoSummaryToolStripMenuItem.Click
        bIsDirty = True
        If AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked Then
            AutoSummaryToolStripMenuItem.CheckState = CheckState.Unchecked
            Call UpdateFolderAutoSummary(0)
        Else
            AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked
            Call UpdateFolderAutoSummary(-1)
        End If
    End Sub

    ''' <summary>
    ''' A clean form prints at once. A dirty form must be saved first: OK (MsgBox result 1) saves
    ''' and then prints, and Cancel does neither.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Dim r As Integer = 0
        If bIsDirty = True Then
            r = MsgBox("Data has changed. You must save before you print.", MsgBoxStyle.OkCancel, "NAVFIT98A")
            If r = 1 Then 'They clicked OK
                If My.Settings.ScreenAction = "Create" Then
                    Call InsertFitRep()
                    bIsDirty = False
                Else
                    Call UpdateFitRep()
                    bIsDirty = False
                End If
                Call PrintFitRep()
            End If
        Else
            Call PrintFitRep()
        End If
    End Sub

#End Region

#Region "Not Yet Sorted"

    ''' <summary>
    ''' Pickers start with the blank " " format that ClearFitRep sets. The first change switches to
    ''' a two-digit year, short month name and two-digit day so the date becomes visible.
    ''' </summary>
    Private Sub dteFDateReported_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dteFDateReported.ValueChanged
        bIsDirty = True
        dteFDateReported.CustomFormat = "yyMMMdd"
    End Sub

    ''' <summary>
    ''' Reveals the date on change, in the same way as the reported date.
    ''' </summary>
    Private Sub dteFFromDate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dteFFromDate.ValueChanged
        bIsDirty = True
        dteFFromDate.CustomFormat = "yyMMMdd"
    End Sub

    ''' <summary>
    ''' Reveals the date on change, in the same way as the reported date.
    ''' </summary>
    Private Sub dteFToDate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dteFToDate.ValueChanged
        bIsDirty = True
        dteFToDate.CustomFormat = "yyMMMdd"
    End Sub

    ''' <summary>
    ''' Index 0 picks 12-point Courier New, and any other index picks 14 point. The new font is put
    ''' on the box before the old one is disposed, so the box never holds a disposed font.
    ''' </summary>
    Private Sub coFCommentsPitch_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles coFCommentsPitch.SelectedIndexChanged
        Dim oldFnt As Font = fntComments
        If coFCommentsPitch.SelectedIndex = 0 Then
            fntComments = New Font("Courier New", 12)
        Else
            fntComments = New Font("Courier New", 14)
        End If
        tbFComments.Font = fntComments
        If oldFnt IsNot Nothing Then
            oldFnt.Dispose()
        End If
        tbFComments.Refresh()
        ' A larger pitch wraps the same text into more lines, so the 18-line cut runs again at
        ' once. This call also marks the form dirty and hides lblBlock41.
        tbFComments_Leave(sender, e)
    End Sub

    ''' <summary>
    ''' Uses the same save-first rule as printing. After a save, or when the form is already clean,
    ''' NF_Validate is told to check a Report and brought to the front.
    ''' </summary>
    Private Sub ValidateReportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ValidateReportToolStripMenuItem.Click
        Dim r As Integer = 0

        If bIsDirty = True Then
            r = MsgBox("You must save before you validate.", MsgBoxStyle.OkCancel, "NAVFIT98A")
            If r = 1 Then 'They clicked OK
                If My.Settings.ScreenAction = "Create" Then
                    Call InsertFitRep()
                    bIsDirty = False
                Else
                    Call UpdateFitRep()
                    bIsDirty = False
                End If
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

    ''' <summary>
    ''' Prints the front page only, with the same save-first prompt as full printing.
    ''' </summary>
    Private Sub PrintFrontPageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintFrontPageToolStripMenuItem.Click
        Dim r As Integer = 0

        If bIsDirty = True Then
            r = MsgBox("Data has changed. You must save before you print.", MsgBoxStyle.OkCancel, "NAVFIT98A")
            If r = 1 Then 'They clicked OK
                If My.Settings.ScreenAction = "Create" Then
                    Call InsertFitRep()
                    bIsDirty = False
                Else
                    Call UpdateFitRep()
                    bIsDirty = False
                End If
                Call PrintFitRepPg1()
            End If
        Else
            Call PrintFitRepPg1()
        End If
    End Sub

    ''' <summary>
    ''' Prints the back page only, with the same save-first prompt as full printing.
    ''' </summary>
    Private Sub PrintBackPageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintBackPageToolStripMenuItem.Click
        Dim r As Integer = 0

        If bIsDirty = True Then
            r = MsgBox("Data has changed. You must save before you print.", MsgBoxStyle.OkCancel, "NAVFIT98A")
            If r = 1 Then 'They clicked OK
                If My.Settings.ScreenAction = "Create" Then
                    Call InsertFitRep()
                    bIsDirty = False
                Else
                    Call UpdateFitRep()
                    bIsDirty = False
                End If
                Call PrintFitRepPg2()
            End If
        Else
            Call PrintFitRepPg2()
        End If
    End Sub

    ''' <summary>
    ''' Yes (MsgBox result 6) saves first, and No discards the changes. Either way the form is then
    ''' reset, so unsaved edits are lost on No.
    ''' </summary>
    Private Sub NewFitRepToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NewFitRepToolStripMenuItem.Click
        Dim r As Integer = 0

        If bIsDirty = True Then
            r = MsgBox("Do you want to save before creating a new FitRep?", MsgBoxStyle.YesNo, "NAVFIT98A")
            If r = 6 Then 'They clicked Yes
                If My.Settings.ScreenAction = "Create" Then
                    Call InsertFitRep()
                Else
                    Call UpdateFitRep()
                End If
            End If
        End If
        bIsDirty = False
        ' Create mode and id "0" make the next save insert a new record instead of updating the
        ' one just shown.
        My.Settings.ScreenAction = "Create"
        NF_Main.tbRptId.Text = "0"
        NF_Main.tbRptType.Text = "FitRep"
        Call ClearFitRep()
        NF_FitRep_Load(sender, e)
        Activate()
    End Sub

    ''' <summary>
    ''' Empties the form for a new report: every text box and choice blank, every box unticked, the
    ''' dates back to the blank " " format that InsertFitRep and UpdateFitRep store as no date, and
    ''' the line-limit warnings hidden. The form is left unchanged (not dirty).
    ''' </summary>
    Private Sub ClearFitRep()
        Dim ctl As Control

        tbFName1.Text = ""
        tbFRate1.Text = ""
        tbFDesig1.Text = ""
        tbFSSN1.Text = ""
        tbFUIC.Text = ""
        tbFShipStation.Text = ""
        coFPromotionStatus.Text = ""
        tbFPhysicalReadiness.Text = ""
        coFBilletSubcat.Text = ""
        tbFReportingSenior.Text = ""
        tbFRSGrade.Text = ""
        tbFRSDesig.Text = ""
        tbFRSTitle.Text = ""
        tbFRSUIC.Text = ""
        tbFRSSSN.Text = ""
        tbFAchievements.Text = ""
        tbFPrimaryDuty.Text = ""
        tbFDuties.Text = ""
        coFDateCounseled.Text = ""
        tbFCounselor.Text = ""
        tbFName2.Text = ""
        tbFRate2.Text = ""
        tbFDesig2.Text = ""
        tbFSSN2.Text = ""
        tbFRecommendA.Text = ""
        tbFRecommendB.Text = ""
        coFCommentsPitch.Text = ""
        tbFComments.Text = ""
        tbFRSAddress.Text = ""
        tbFRSInfo.Text = ""
        tbFSummarySP.Text = ""
        tbFSummaryProg.Text = ""
        tbFSummaryProm.Text = ""
        tbFSummaryMP.Text = ""
        tbFSummaryEP.Text = ""
        tbFIndTraitAvg.Text = ""
        tbFSumGrpAvg.Text = ""
        dteFDateReported.CustomFormat = " "
        dteFFromDate.CustomFormat = " "
        dteFToDate.CustomFormat = " "
        ' Setting Checked from code raises no Click, so no rule handler runs here.
        For Each ctl In tabFFront.Controls
            If TypeOf ctl Is CheckBox Then CType(ctl, CheckBox).Checked = False
        Next
        For Each ctl In tabFBack.Controls
            If TypeOf ctl Is CheckBox Then CType(ctl, CheckBox).Checked = False
        Next
        ' lblBlock28 and lblBlock29 are hidden along with lblBlock41, so no warning survives the
        ' clear.
        lblBlock28.Visible = False
        lblBlock29.Visible = False
        lblBlock41.Visible = False
        bIsDirty = False
    End Sub

    ''' <summary>
    ''' SPELLWORKING is cleared first and read again after the three boxes are checked, and the
    ''' completion message appears only if it is True by then. The form is hidden while checking and
    ''' marked dirty afterwards, whether or not any word changed.
    ''' </summary>
    Private Sub SpellCheckToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SpellCheckToolStripMenuItem.Click
        Dim res As Integer = 0

        SPELLWORKING = False

        res = MsgBox("Initiating Spell Check", MsgBoxStyle.OkCancel, "NAVFIT98A")
        If res = 1 Then
            Cursor = Cursors.WaitCursor
            Visible = False

            SpellCheck(tbFAchievements)
            SpellCheck(tbFDuties)
            SpellCheck(tbFComments)

            Visible = True
            Cursor = Cursors.Default

            If SPELLWORKING = True Then
                MsgBox("Spell Check Completed", , "NAVFIT98A Spell Check")
            End If
            bIsDirty = True
        End If
    End Sub

    ''' <summary>
    ''' ActiveControl must be a TextBox, or the casts throw. The selected text goes to the clipboard
    ''' and the text is rebuilt without it. With selection start 2 and length 3, "ABCDEFG" becomes
    ''' "ABFG".
    ''' </summary>
    Private Sub CutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CutToolStripMenuItem.Click
        Dim passtext As String

        System.Windows.Forms.Clipboard.SetDataObject(CType(ActiveControl, TextBox).SelectedText)
        passtext = CType(ActiveControl, TextBox).Text
        Dim selstart As Integer = CType(ActiveControl, TextBox).SelectionStart
        Dim selleng As Integer = CType(ActiveControl, TextBox).SelectionLength
        passtext = passtext.Remove(selstart, selleng)
        ActiveControl.Text = passtext
    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        System.Windows.Forms.Clipboard.SetDataObject(CType(ActiveControl, TextBox).SelectedText)
    End Sub

    ''' <summary>
    ''' Assigning SelectedText replaces the selection, or inserts at the caret when nothing is
    ''' selected. Clipboard data that is not text is ignored.
    ''' </summary>
    Private Sub PasteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        Dim data As IDataObject

        data = Clipboard.GetDataObject
        If data.GetDataPresent(DataFormats.Text) Then
            CType(ActiveControl, TextBox).SelectedText = CStr(data.GetData(DataFormats.Text))
        End If
    End Sub

    ''' <summary>
    ''' Works like Cut without the clipboard copy and has the same TextBox requirement.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        Dim passtext As String
        passtext = CType(ActiveControl, TextBox).Text
        Dim selstart As Integer = CType(ActiveControl, TextBox).SelectionStart
        Dim selleng As Integer = CType(ActiveControl, TextBox).SelectionLength
        passtext = passtext.Remove(selstart, selleng)
        ActiveControl.Text = passtext
    End Sub

    ''' <summary>
    ''' Both help entries open the same web page through the shell's default handler.
    ''' </summary>
    Private Sub InternetHelpToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InternetHelpToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.public.navy.mil/bupers-npc/career/performanceevaluation/Pages/default.aspx")
    End Sub

    Private Sub SupportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.public.navy.mil/bupers-npc/career/performanceevaluation/Pages/default.aspx")
    End Sub

    ''' <summary>
    ''' Upper-cases and trims the counseling date text. Unlike the other Leave handlers, it does not
    ''' set bIsDirty.
    ''' </summary>
    Private Sub coFDateCounseled_Leave(sender As Object, e As System.EventArgs) Handles coFDateCounseled.Leave
        coFDateCounseled.Text = UCase(Trim(coFDateCounseled.Text))
    End Sub

#End Region

End Class
