' Manages editing on the chief evaluation form. Leave handlers trim and uppercase entries, and cut
' multiline boxes down to a fixed number of lines. Groups of check boxes act as mutually exclusive
' choices, and the promotion-recommendation boxes rebuild the five summary counts from NF_Main's
' folder totals. Every edit sets bIsDirty, which the save, print, validate and new-report menu
' items read before calling InsertChief or UpdateChief. They choose between the two by whether
' My.Settings.ScreenAction is "Create". The clipboard menu items treat whichever control is active
' as a TextBox.
Partial Public Class NF_Chief
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by both parts of the form: handlers set it on any edit, and saving, ClearChief and
    ''' the Activated handler clear it.
    ''' </summary>
    Private bIsDirty As Boolean
    ''' <summary>
    ''' The font the form created for tbCComments, held so that it can be disposed when the pitch
    ''' changes and a new one replaces it.
    ''' </summary>
    Private fntComments As Font

    ''' <summary>
    ''' Win32 edit-control messages sent through SendMessage: EM_GETLINECOUNT returns the number of
    ''' displayed lines, wrapped lines included, and EM_LINEINDEX returns the character index where
    ''' a given zero-based line starts.
    ''' </summary>
    Private Const EM_GETLINECOUNT As UInteger = 186
    Private Const EM_LINEINDEX As UInteger = 187

    ' True when the last grade/rate check found it invalid; kept on the form between checks.
    Private ValFlag As Boolean

    Friend WithEvents AutoSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dteCDateReported As System.Windows.Forms.DateTimePicker

#Region "Current Month Individual Chief - Validation and Leave Subroutines"

    ''' <summary>
    ''' Keeps at most two lines. If the control reports more, the start of the first line past the
    ''' limit is found, and everything from there to the end is selected and replaced with nothing.
    ''' For example, if line three starts at index 40 in 55 characters of text, 15 characters are
    ''' deleted.
    ''' </summary>
    Private Sub tbCRecommendB_Leave(sender As Object, e As System.EventArgs) Handles tbCRecommendB.Leave
        'clean up
        Dim rtntb As Long = 0
        Dim tbfirstchar As Integer = 0
        Dim tblen As Integer = 0
        ' Despite its name this is a line count: both the most lines kept and the zero-based index
        ' of the first line to drop.
        Dim tbcharlimit As Integer = 2

        bIsDirty = True

        tblen = Len(tbCRecommendB.Text)
        rtntb = SendMessage(tbCRecommendB.Handle, EM_GETLINECOUNT, 0, 0)
        If rtntb > tbcharlimit Then
            tbfirstchar = SendMessage(tbCRecommendB.Handle, EM_LINEINDEX, tbcharlimit, 0)
            ' EM_LINEINDEX gives -1 for a line that does not exist, and 0 would mean selecting the
            ' whole text, so the cut only runs for a positive index.
            If tbfirstchar > 0 Then
                tbCRecommendB.SelectionStart = tbfirstchar
                tbCRecommendB.SelectionLength = tblen - tbfirstchar
                tbCRecommendB.SelectedText = Nothing
            End If
        End If
        ' Uppercasing and trimming come after the cut, so the line count is taken on the text as
        ' typed; Trim removes spaces only.
        tbCRecommendB.Text = UCase(Trim(tbCRecommendB.Text))
    End Sub

    ''' <summary>
    ''' Same line cut as the recommendation box but with an 18-line limit, and the text is left in
    ''' its own case.
    ''' </summary>
    Private Sub tbCComments_Leave(sender As Object, e As System.EventArgs) Handles tbCComments.Leave
        'clean up
        Dim rtntb As Long = 0
        Dim tbfirstchar As Integer = 0
        Dim tblen As Integer = 0
        Dim tbcharlimit As Integer = 18

        bIsDirty = True

        tblen = Len(tbCComments.Text)
        rtntb = SendMessage(tbCComments.Handle, EM_GETLINECOUNT, 0, 0)
        ' The limit of 18 lines must match the one in tbCComments_TextChanged, or the warning
        ' label and the cut will disagree.
        If rtntb > tbcharlimit Then
            tbfirstchar = SendMessage(tbCComments.Handle, EM_LINEINDEX, tbcharlimit, 0)
            If tbfirstchar > 0 Then
                tbCComments.SelectionStart = tbfirstchar
                tbCComments.SelectionLength = tblen - tbfirstchar
                tbCComments.SelectedText = Nothing
            End If
        End If
        ' The cut above raises TextChanged, which re-evaluates the warning label; here it is
        ' hidden regardless once the field is left.
        lblBlock41.Visible = False
    End Sub

    ''' <summary>
    ''' Only shows or hides the over-limit warning while typing; the text itself is cut later, in
    ''' tbCComments_Leave.
    ''' </summary>
    Private Sub tbCComments_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbCComments.TextChanged
        'see if more than 18 lines
        Dim rtntb As Long = 0

        rtntb = SendMessage(tbCComments.Handle, EM_GETLINECOUNT, 0, 0)
        If rtntb > 18 Then
            lblBlock41.Visible = True
        Else
            lblBlock41.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Unticks the five other recommendation boxes and resets every summary box to NF_Main's folder
    ''' totals, whether NOB ends up ticked or not, so no count is raised.
    ''' </summary>
    Private Sub cbCPromRecNOB_Click(sender As System.Object, e As System.EventArgs) Handles cbCPromRecNOB.Click
        bIsDirty = True
        cbCPromRecSP.Checked = False
        cbCPromRecProg.Checked = False
        cbCPromRecProm.Checked = False
        cbCPromRecMP.Checked = False
        cbCPromRecEP.Checked = False
        tbCSummarySP.Text = NF_Main.tbPromSP.Text
        tbCSummaryProg.Text = NF_Main.tbPromPG.Text
        tbCSummaryProm.Text = NF_Main.tbPromPM.Text
        tbCSummaryMP.Text = NF_Main.tbPromMP.Text
        tbCSummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    ''' <summary>
    ''' In a Click handler the box already holds its new state. Ticking adds one to this category's
    ''' folder total, so a tbPromSP of "3" shows "4"; unticking shows "3" again. Because the other
    ''' four summaries are reset from NF_Main, at most one category is ever raised. CInt needs a
    ''' whole number in the NF_Main box; empty or non-numeric text raises an exception.
    ''' </summary>
    Private Sub cbCPromRecSP_Click(sender As System.Object, e As System.EventArgs) Handles cbCPromRecSP.Click
        bIsDirty = True
        cbCPromRecNOB.Checked = False
        cbCPromRecProg.Checked = False
        cbCPromRecProm.Checked = False
        cbCPromRecMP.Checked = False
        cbCPromRecEP.Checked = False

        If cbCPromRecSP.CheckState = CheckState.Checked Then
            tbCSummarySP.Text = CStr(CInt(NF_Main.tbPromSP.Text) + 1)
        Else
            tbCSummarySP.Text = NF_Main.tbPromSP.Text
        End If

        tbCSummaryProg.Text = NF_Main.tbPromPG.Text
        tbCSummaryProm.Text = NF_Main.tbPromPM.Text
        tbCSummaryMP.Text = NF_Main.tbPromMP.Text
        tbCSummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    ''' <summary>
    ''' Same rule as cbCPromRecSP_Click, applied to the tbPromPG count.
    ''' </summary>
    Private Sub cbCPromRecProg_Click(sender As System.Object, e As System.EventArgs) Handles cbCPromRecProg.Click
        bIsDirty = True
        cbCPromRecNOB.Checked = False
        cbCPromRecSP.Checked = False
        cbCPromRecProm.Checked = False
        cbCPromRecMP.Checked = False
        cbCPromRecEP.Checked = False

        If cbCPromRecProg.CheckState = CheckState.Checked Then
            tbCSummaryProg.Text = CStr(CInt(NF_Main.tbPromPG.Text) + 1)
        Else
            tbCSummaryProg.Text = NF_Main.tbPromPG.Text
        End If

        tbCSummarySP.Text = NF_Main.tbPromSP.Text
        tbCSummaryProm.Text = NF_Main.tbPromPM.Text
        tbCSummaryMP.Text = NF_Main.tbPromMP.Text
        tbCSummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    ''' <summary>
    ''' Same rule as cbCPromRecSP_Click, applied to the tbPromPM count.
    ''' </summary>
    Private Sub cbCPromRecProm_Click(sender As System.Object, e As System.EventArgs) Handles cbCPromRecProm.Click
        bIsDirty = True
        cbCPromRecNOB.Checked = False
        cbCPromRecSP.Checked = False
        cbCPromRecProg.Checked = False
        cbCPromRecMP.Checked = False
        cbCPromRecEP.Checked = False

        If cbCPromRecProm.CheckState = CheckState.Checked Then
            tbCSummaryProm.Text = CStr(CInt(NF_Main.tbPromPM.Text) + 1)
        Else
            tbCSummaryProm.Text = NF_Main.tbPromPM.Text
        End If

        tbCSummarySP.Text = NF_Main.tbPromSP.Text
        tbCSummaryProg.Text = NF_Main.tbPromPG.Text
        tbCSummaryMP.Text = NF_Main.tbPromMP.Text
        tbCSummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    ''' <summary>
    ''' Same rule as cbCPromRecSP_Click, applied to the tbPromMP count.
    ''' </summary>
    Private Sub cbCPromRecMP_Click(sender As System.Object, e As System.EventArgs) Handles cbCPromRecMP.Click
        bIsDirty = True
        cbCPromRecNOB.Checked = False
        cbCPromRecSP.Checked = False
        cbCPromRecProg.Checked = False
        cbCPromRecProm.Checked = False
        cbCPromRecEP.Checked = False

        If cbCPromRecMP.CheckState = CheckState.Checked Then
            tbCSummaryMP.Text = CStr(CInt(NF_Main.tbPromMP.Text) + 1)
        Else
            tbCSummaryMP.Text = NF_Main.tbPromMP.Text
        End If

        tbCSummarySP.Text = NF_Main.tbPromSP.Text
        tbCSummaryProg.Text = NF_Main.tbPromPG.Text
        tbCSummaryProm.Text = NF_Main.tbPromPM.Text
        tbCSummaryEP.Text = NF_Main.tbPromEP.Text
    End Sub

    ''' <summary>
    ''' Same rule as cbCPromRecSP_Click, applied to the tbPromEP count.
    ''' </summary>
    Private Sub cbCPromRecEP_Click(sender As System.Object, e As System.EventArgs) Handles cbCPromRecEP.Click
        bIsDirty = True
        cbCPromRecNOB.Checked = False
        cbCPromRecSP.Checked = False
        cbCPromRecProg.Checked = False
        cbCPromRecProm.Checked = False
        cbCPromRecMP.Checked = False

        If cbCPromRecEP.CheckState = CheckState.Checked Then
            tbCSummaryEP.Text = CStr(CInt(NF_Main.tbPromEP.Text) + 1)
        Else
            tbCSummaryEP.Text = NF_Main.tbPromEP.Text
        End If

        tbCSummarySP.Text = NF_Main.tbPromSP.Text
        tbCSummaryProg.Text = NF_Main.tbPromPG.Text
        tbCSummaryProm.Text = NF_Main.tbPromPM.Text
        tbCSummaryMP.Text = NF_Main.tbPromMP.Text
    End Sub

    ''' <summary>
    ''' Cuts the address to five lines with the same EM_LINEINDEX method as the recommendation box,
    ''' then uppercases and trims it.
    ''' </summary>
    Private Sub tbCRSAddress_Leave(sender As Object, e As System.EventArgs) Handles tbCRSAddress.Leave
        'clean up
        bIsDirty = True
        Dim rtntb As Long = 0
        Dim tbfirstchar As Integer = 0
        Dim tblen As Integer = 0
        Dim tbcharlimit As Integer = 5

        bIsDirty = True

        tblen = Len(tbCRSAddress.Text)
        rtntb = SendMessage(tbCRSAddress.Handle, EM_GETLINECOUNT, 0, 0)
        If rtntb > tbcharlimit Then
            tbfirstchar = SendMessage(tbCRSAddress.Handle, EM_LINEINDEX, tbcharlimit, 0)
            If tbfirstchar > 0 Then
                tbCRSAddress.SelectionStart = tbfirstchar
                tbCRSAddress.SelectionLength = tblen - tbfirstchar
                tbCRSAddress.SelectedText = Nothing
            End If
        End If
        tbCRSAddress.Text = UCase(Trim(tbCRSAddress.Text))
    End Sub

    ''' <summary>
    ''' Yes and No exclude each other, but unticking one leaves both clear, so having neither ticked
    ''' is allowed.
    ''' </summary>
    Private Sub cbCStatementNo_Click(sender As System.Object, e As System.EventArgs) Handles cbCStatementNo.Click
        bIsDirty = True
        cbCStatementYes.Checked = False
    End Sub

    Private Sub cbCStatementYes_Click(sender As System.Object, e As System.EventArgs) Handles cbCStatementYes.Click
        bIsDirty = True
        cbCStatementNo.Checked = False
    End Sub

    Private Sub tbCRSInfo_Leave(sender As Object, e As System.EventArgs) Handles tbCRSInfo.Leave
        bIsDirty = True
        tbCRSInfo.Text = UCase(Trim(tbCRSInfo.Text))
    End Sub

#End Region

#Region "Chief - Menu Option Subroutines"

    ''' <summary>
    ''' Whether the report is inserted or updated depends only on ScreenAction; the dirty flag is
    ''' cleared straight after either call.
    ''' </summary>
    Private Sub SaveChiefToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveChiefToolStripMenuItem.Click
        If My.Settings.ScreenAction = "Create" Then
            Call InsertChief()
            bIsDirty = False
        Else
            Call UpdateChief()
            bIsDirty = False
        End If
    End Sub

    Private Sub AboutNavFit98AToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutNavFit98AToolStripMenuItem.Click
        NF_About.Show()
    End Sub

    ''' <summary>
    ''' The check mark is toggled here and the new state is stored through UpdateFolderAutoSummary
    ''' as 0 for off and -1 for on. The Load handler reads 0 back as off and any other value as on.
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
    ''' With unsaved changes, OK saves and then prints, and Cancel does neither; with no changes it
    ''' prints at once.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Dim r As Integer = 0
        If bIsDirty = True Then
            r = MsgBox("Data has changed. You must save before you print.", MsgBoxStyle.OkCancel, "NAVFIT98A")
            ' MsgBox returns 1 when OK is pressed; any other result skips both the save and the
            ' print.
            If r = 1 Then 'They clicked OK
                If My.Settings.ScreenAction = "Create" Then
                    Call InsertChief()
                    bIsDirty = False
                Else
                    Call UpdateChief()
                    bIsDirty = False
                End If
                Call PrintChief()
            End If
        Else
            Call PrintChief()
        End If
    End Sub

#End Region

#Region "Not Yet Sorted"

    ''' <summary>
    ''' ClearChief blanks a date by setting its format to a single space; choosing a value restores
    ''' the two-digit year, short month name and two-digit day format so that the date shows.
    ''' </summary>
    Private Sub dteCDateReported_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dteCDateReported.ValueChanged
        bIsDirty = True
        dteCDateReported.CustomFormat = "yyMMMdd"
    End Sub

    Private Sub dteCFromDate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dteCFromDate.ValueChanged
        bIsDirty = True
        dteCFromDate.CustomFormat = "yyMMMdd"
    End Sub

    Private Sub dteCToDate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dteCToDate.ValueChanged
        bIsDirty = True
        dteCToDate.CustomFormat = "yyMMMdd"
    End Sub

    ''' <summary>
    ''' The new font is assigned before the old one is disposed, so the box never holds a disposed
    ''' font. On the first call fntComments is Nothing and nothing is disposed.
    ''' </summary>
    Private Sub coCCommentsPitch_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles coCCommentsPitch.SelectedIndexChanged
        Dim oldFnt As Font = fntComments
        If coCCommentsPitch.SelectedIndex = 0 Then
            fntComments = New Font("Courier New", 12)
        Else
            fntComments = New Font("Courier New", 14)
        End If
        tbCComments.Font = fntComments
        If oldFnt IsNot Nothing Then
            oldFnt.Dispose()
        End If
        tbCComments.Refresh()
        ' A new font size changes wrapping and therefore the displayed line count, so the 18-line
        ' cut is run again; the Leave handler does not use sender or e.
        tbCComments_Leave(sender, e)
    End Sub

    ''' <summary>
    ''' Same save-first prompt as printing; after a save, or when nothing has changed, NF_Validate
    ''' is shown with its type set to "Report".
    ''' </summary>
    Private Sub ValidateReportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ValidateReportToolStripMenuItem.Click
        Dim r As Integer = 0

        If bIsDirty = True Then
            r = MsgBox("You must save before you validate.", MsgBoxStyle.OkCancel, "NAVFIT98A")
            If r = 1 Then 'They clicked OK
                If My.Settings.ScreenAction = "Create" Then
                    Call InsertChief()
                    bIsDirty = False
                Else
                    Call UpdateChief()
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
    ''' Same save-first rule as PrintToolStripMenuItem_Click, but prints only the front page through
    ''' PrintChiefPg1.
    ''' </summary>
    Private Sub PrintFrontPageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintFrontPageToolStripMenuItem.Click
        Dim r As Integer = 0

        If bIsDirty = True Then
            r = MsgBox("Data has changed. You must save before you print.", MsgBoxStyle.OkCancel, "NAVFIT98A")
            If r = 1 Then 'They clicked OK
                If My.Settings.ScreenAction = "Create" Then
                    Call InsertChief()
                    bIsDirty = False
                Else
                    Call UpdateChief()
                    bIsDirty = False
                End If
                Call PrintChiefPg1()
            End If
        Else
            Call PrintChiefPg1()
        End If
    End Sub

    ''' <summary>
    ''' Same save-first rule as PrintToolStripMenuItem_Click, but prints only the back page through
    ''' PrintChiefPg2.
    ''' </summary>
    Private Sub PrintBackPageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintBackPageToolStripMenuItem.Click
        Dim r As Integer = 0

        If bIsDirty = True Then
            r = MsgBox("Data has changed. You must save before you print.", MsgBoxStyle.OkCancel, "NAVFIT98A")
            If r = 1 Then 'They clicked OK
                If My.Settings.ScreenAction = "Create" Then
                    Call InsertChief()
                    bIsDirty = False
                Else
                    Call UpdateChief()
                    bIsDirty = False
                End If
                Call PrintChiefPg2()
            End If
        Else
            Call PrintChiefPg2()
        End If
    End Sub

    ''' <summary>
    ''' Yes saves first (MsgBox returns 6), and No discards the changes. Either way the form then
    ''' switches to creating report 0 of type Chief for the folder selected on NF_Main.
    ''' </summary>
    Private Sub NewChiefToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NewChiefToolStripMenuItem.Click
        Dim r As Integer = 0

        If bIsDirty = True Then
            r = MsgBox("Do you want to save before creating a new Chief Eval?", MsgBoxStyle.YesNo, "NAVFIT98A")
            If r = 6 Then 'They clicked Yes
                If My.Settings.ScreenAction = "Create" Then
                    Call InsertChief()
                Else
                    Call UpdateChief()
                End If
            End If
        End If
        bIsDirty = False
        My.Settings.ScreenAction = "Create"
        NF_Main.tbRptId.Text = "0"
        NF_Main.tbRptType.Text = "Chief"
        Call ClearChief()
        ' ClearChief must run before the Load handler, which refills the lists, loads the folder
        ' template and writes the summary totals; in the reverse order those values would be
        ' wiped.
        NF_Chief_Load(sender, e)
        Activate()
    End Sub

    ''' <summary>
    ''' Empties the form for a new report: every text box and choice blank, every box unticked, the
    ''' dates back to the blank " " format that InsertChief and UpdateChief store as no date, and the
    ''' line-limit warnings hidden. The form is left unchanged (not dirty).
    ''' </summary>
    Private Sub ClearChief()
        Dim ctl As Control

        tbCName1.Text = ""
        tbCRate1.Text = ""
        tbCDesig1.Text = ""
        tbCSSN1.Text = ""
        tbCUIC.Text = ""
        tbCShipStation.Text = ""
        coCPromotionStatus.Text = ""
        tbCPhysicalReadiness.Text = ""
        coCBilletSubcat.Text = ""
        tbCReportingSenior.Text = ""
        tbCRSGrade.Text = ""
        tbCRSDesig.Text = ""
        tbCRSTitle.Text = ""
        tbCRSUIC.Text = ""
        tbCRSSSN.Text = ""
        tbCAchievements.Text = ""
        tbCPrimaryDuty.Text = ""
        tbCDuties.Text = ""
        coCDateCounseled.Text = ""
        tbCCounselor.Text = ""
        tbCName2.Text = ""
        tbCRate2.Text = ""
        tbCDesig2.Text = ""
        tbCSSN2.Text = ""
        tbCRecommendA.Text = ""
        tbCRecommendB.Text = ""
        coCCommentsPitch.Text = ""
        tbCComments.Text = ""
        tbCRSAddress.Text = ""
        tbCRSInfo.Text = ""
        tbCSummarySP.Text = ""
        tbCSummaryProg.Text = ""
        tbCSummaryProm.Text = ""
        tbCSummaryMP.Text = ""
        tbCSummaryEP.Text = ""
        tbCIndTraitAvg.Text = ""
        tbCSumGrpAvg.Text = ""
        dteCDateReported.CustomFormat = " "
        dteCFromDate.CustomFormat = " "
        dteCToDate.CustomFormat = " "
        ' Setting Checked from code raises no Click, so no rule handler runs here.
        For Each ctl In tabCFront.Controls
            If TypeOf ctl Is CheckBox Then CType(ctl, CheckBox).Checked = False
        Next
        For Each ctl In tabCBack.Controls
            If TypeOf ctl Is CheckBox Then CType(ctl, CheckBox).Checked = False
        Next
        lblBlock28.Visible = False
        lblBlock29.Visible = False
        lblBlock41.Visible = False
        bIsDirty = False
    End Sub

    ''' <summary>
    ''' SPELLWORKING is reset first, so the completion message reflects only this run. The form is
    ''' hidden while the three free-text boxes are checked, and the form is marked changed because
    ''' the check may alter their text.
    ''' </summary>
    Private Sub SpellCheckToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SpellCheckToolStripMenuItem.Click
        Dim res As Integer = 0

        SPELLWORKING = False

        res = MsgBox("Initiating Spell Check", MsgBoxStyle.OkCancel, "NAVFIT98A")
        If res = 1 Then
            Cursor = Cursors.WaitCursor
            Visible = False

            SpellCheck(tbCAchievements)
            SpellCheck(tbCDuties)
            SpellCheck(tbCComments)

            Visible = True
            Cursor = Cursors.Default

            If SPELLWORKING = True Then
                MsgBox("Spell Check Completed", , "NAVFIT98A Spell Check")
            End If
            bIsDirty = True
        End If
    End Sub

    ''' <summary>
    ''' The selection goes to the clipboard, and the text is rebuilt without the selected range; for
    ''' example, "ABCDE" with start 1 and length 2 becomes "ADE". Assigning Text replaces the whole
    ''' contents, and the active control must be a TextBox.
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
    ''' Replaces the current selection with the clipboard text only when text data is present; other
    ''' clipboard formats are ignored.
    ''' </summary>
    Private Sub PasteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        Dim data As IDataObject

        data = Clipboard.GetDataObject
        If data.GetDataPresent(DataFormats.Text) Then
            CType(ActiveControl, TextBox).SelectedText = CStr(data.GetData(DataFormats.Text))
        End If
    End Sub

    ''' <summary>
    ''' Removes the selection in the same way as Cut, but leaves the clipboard untouched.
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
    ''' Process.Start with a web address opens it in the default browser; the support item below
    ''' opens the same page.
    ''' </summary>
    Private Sub InternetHelpToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InternetHelpToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.public.navy.mil/bupers-npc/career/performanceevaluation/Pages/default.aspx")
    End Sub

    Private Sub SupportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.public.navy.mil/bupers-npc/career/performanceevaluation/Pages/default.aspx")
    End Sub

    ''' <summary>
    ''' The counseled-date box accepts free text as well as its two list choices, so it is
    ''' normalised to uppercase without spaces at either end.
    ''' </summary>
    Private Sub coCDateCounseled_Leave(sender As Object, e As System.EventArgs) Handles coCDateCounseled.Leave
        coCDateCounseled.Text = UCase(Trim(coCDateCounseled.Text))
    End Sub

#End Region

End Class
