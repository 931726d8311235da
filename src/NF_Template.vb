Partial Public Class NF_Template
    Inherits System.Windows.Forms.Form
    ' True when the last rate check found the rate invalid; kept on the form between checks.
    Private ValFlag As Boolean


    ''' <summary>
    ''' Each list is cleared before it is filled, so calling this again rebuilds the items instead
    ''' of appending duplicates.
    ''' </summary>
    Private Sub FillComboBoxes()
        'Fills required comboboxes with the appropriate data
        'Fill Promotion Status combobox
        coTPromotionStatus.Items.Clear()
        ' The empty first item lets the template be saved with no promotion status chosen.
        coTPromotionStatus.Items.Add("")
        coTPromotionStatus.Items.Add("REGULAR")
        coTPromotionStatus.Items.Add("FROCKED")
        coTPromotionStatus.Items.Add("SELECTED")
        coTPromotionStatus.Items.Add("SPOT")

        'Fill Billet Subcategory combobox
        coTBilletSubcat.Items.Clear()
        ' As with promotion status, the empty first item leaves the billet subcategory unset.
        coTBilletSubcat.Items.Add("")
        coTBilletSubcat.Items.Add("NA")
        coTBilletSubcat.Items.Add("BASIC")
        coTBilletSubcat.Items.Add("APPROVED")
        coTBilletSubcat.Items.Add("INDIV AUG")
        coTBilletSubcat.Items.Add("CO AFLOAT")
        coTBilletSubcat.Items.Add("CO ASHORE")
        coTBilletSubcat.Items.Add("OIC")
        coTBilletSubcat.Items.Add("SEA COMP")
        coTBilletSubcat.Items.Add("CRF")
        coTBilletSubcat.Items.Add("CANVASSER")
        coTBilletSubcat.Items.Add("RESIDENT")
        coTBilletSubcat.Items.Add("INTERN")
        coTBilletSubcat.Items.Add("INSTRUCTOR")
        coTBilletSubcat.Items.Add("STUDENT")
        coTBilletSubcat.Items.Add("RESAC1")
        coTBilletSubcat.Items.Add("RESAC6")
        coTBilletSubcat.Items.Add("SPECIAL01")
        coTBilletSubcat.Items.Add("SPECIAL02")
        coTBilletSubcat.Items.Add("SPECIAL03")
        coTBilletSubcat.Items.Add("SPECIAL04")
        coTBilletSubcat.Items.Add("SPECIAL05")
        coTBilletSubcat.Items.Add("SPECIAL06")
        coTBilletSubcat.Items.Add("SPECIAL07")
        coTBilletSubcat.Items.Add("SPECIAL08")
        coTBilletSubcat.Items.Add("SPECIAL09")
        coTBilletSubcat.Items.Add("SPECIAL10")
        coTBilletSubcat.Items.Add("SPECIAL11")
        coTBilletSubcat.Items.Add("SPECIAL12")
        coTBilletSubcat.Items.Add("SPECIAL13")
        coTBilletSubcat.Items.Add("SPECIAL14")
        coTBilletSubcat.Items.Add("SPECIAL15")
        coTBilletSubcat.Items.Add("SPECIAL16")
        coTBilletSubcat.Items.Add("SPECIAL17")
        coTBilletSubcat.Items.Add("SPECIAL18")
        coTBilletSubcat.Items.Add("SPECIAL19")
        coTBilletSubcat.Items.Add("SPECIAL20")

        'Populate Date Counseled combobox
        coTDateCounseled.Items.Clear()
        ' No blank entry is added to this list or the pitch list, unlike the two above.
        coTDateCounseled.Items.Add("NOT REQ")
        coTDateCounseled.Items.Add("NOT PERF")

        'Populate comments pitch combobox
        coTCommentsPitch.Items.Clear()
        coTCommentsPitch.Items.Add("10 POINT")
        coTCommentsPitch.Items.Add("12 POINT")

    End Sub

    'When Save is clicked then we need to either save the data or update an existing record, but first we need to check to make sure required fields
    'exist before closing the page and making it invisible to the user.
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        'Check for required data - Folder name is required
        If Len(tbTFolderName.Text) > 0 Then
            'Check to see if command is update or create
            If My.Settings.ScreenAction = "Create" Then
                ' Any ScreenAction other than "Create" is treated as an edit and goes to
                ' UpdateTemplate, so a new action value must be handled above or it will run an
                ' update.
                Call InsertTemplate()
                ' Cleared only after the insert returns; if InsertTemplate raises an error this
                ' line is skipped and the form stays marked as changed.
                bIsDirty = False
            Else
                Call UpdateTemplate()
                bIsDirty = False
            End If
            'Add folder and Reports to Treeview AND ListView of Main page
            PopulateFolders(NF_Main.tvFolders)
            ' The folder tree is rebuilt first, then the report list is reloaded for the folder
            ' named in the main form's selection box, so the saved template shows without a manual
            ' refresh.
            Call PopulateReports(NF_Main.tbFolderSelection.Text, NF_Main.ListView1)
            'Show the main form EVEN though it is showing until it hides when another form is shown
            NF_Main.AddEval.Enabled = True
            ' Every command listed here ends up enabled after a save, whatever state it had
            ' before; a main-form command that should work after saving has to be added here too.
            NF_Main.AddFitRep.Enabled = True
            NF_Main.NewToolStripMenuItem.Enabled = True
            NF_Main.AddFolder.Enabled = True
            NF_Main.FolderToolStripMenuItem.Enabled = True
            NF_Main.EditFolder.Enabled = True
            NF_Main.DeleteFolder.Enabled = True
            NF_Main.Import.Enabled = True
            NF_Main.ImportDataToolStripMenuItem.Enabled = True
            NF_Main.Export.Enabled = True
            NF_Main.CloseDatabaseToolStripMenuItem.Enabled = True
            NF_Main.ExportFolderToolStripMenuItem.Enabled = True
            NF_Main.EditFolderToolStripMenuItem.Enabled = True
            NF_Main.DeleteFolderToolStripMenuItem.Enabled = True
            NF_Main.ValidateFolder.Enabled = True
            NF_Main.ValidateFolderToolStripMenuItem.Enabled = True
            ' The main form is made visible before this form closes, so there is no moment with no
            ' window shown.
            NF_Main.Visible = True
            Me.Close()
        Else
            'Popup message box indicating folder name is required then set focus to the Folder Name field
            MsgBox("Folder name is required", MsgBoxStyle.Critical, "NavFit98A Error")
            ' The form stays open with focus on the empty field; nothing is saved until a folder
            ' name is entered.
            tbTFolderName.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Closes without saving and without touching the main form's commands; only the save path
    ''' turns them back on.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        'Unload form
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel, Save and the title-bar close all end here: the main form hid itself before opening
    ''' this one, so it is shown again.
    ''' </summary>
    Private Sub NF_Template_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        NF_Main.Visible = True
    End Sub

    ''' <summary>
    ''' Fills the lists, and for Edit Folder ("Load") fills the form from the selected folder, which
    ''' also switches ScreenAction to "Update" for Save.
    ''' </summary>
    Private Sub NF_Template_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillComboBoxes()
        If My.Settings.ScreenAction = "Load" Then
            LoadTemplateForm(NF_Main.tbFolderSelection.Text)
        End If
    End Sub

    ''' <summary>
    ''' Checks the rank or rate when focus leaves the box. An empty box is skipped entirely and does
    ''' not mark the form as changed.
    ''' </summary>
    Private Sub tbTRate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTRate.Leave
        'Check to see if there is any data in the TextBox, if not, exit Sub on Leave
        If Len(Trim(tbTRate.Text)) > 0 Then
            'Field contains data
            bIsDirty = True
            'Make sure field is upper case
            tbTRate.Text = UCase(Trim(tbTRate.Text))
            'Get last char in text field
            Dim LastChar As String = Mid(tbTRate.Text, Len(tbTRate.Text), 1)
            'Check for officer strings, enlisted rates are handled by checking the last character in the text string
            Select Case tbTRate.Text
                ' Officer ranks are matched as whole strings after trimming and upper-casing, so "
                ' ltjg" is accepted as "LTJG".
                Case "ENS"
                    ValFlag = False
                Case "LTJG"
                    ValFlag = False
                Case "LT"
                    ValFlag = False
                Case "LCDR"
                    ValFlag = False
                Case "CDR"
                    ValFlag = False
                Case "CAPT"
                    ValFlag = False
                Case "RADM"
                    ValFlag = False
                Case "VADM"
                    ValFlag = False
                Case "WO"
                    ValFlag = False
                Case "CWO2"
                    ValFlag = False
                Case "CWO3"
                    ValFlag = False
                Case "CWO4"
                    ValFlag = False
                Case "CWO5"
                    ValFlag = False
                Case Else
                    'Need to get last character to compare for remainder
                    Select Case LastChar
                        ' Anything else passes only if its last character is R, A, N, 3, 2, 1, C,
                        ' S or M. For example "BM2" ends in 2 and passes, while "BMX" ends in X
                        ' and fails. Only the last character is looked at.
                        Case "R"
                            ValFlag = False
                        Case "A"
                            ValFlag = False
                        Case "N"
                            ValFlag = False
                        Case "3"
                            ValFlag = False
                        Case "2"
                            ValFlag = False
                        Case "1"
                            ValFlag = False
                        Case "C"
                            ValFlag = False
                        Case "S"
                            ValFlag = False
                        Case "M"
                            ValFlag = False
                        Case Else
                            ' ValFlag is set on every path above, so an earlier result never
                            ' carries into the check below.
                            ValFlag = True
                    End Select
            End Select
            'Determine if bad rank/rate, if so, popup message then set focus to field
            If ValFlag = True Then
                ' The value is not cleared; the user is sent back to the field to correct it.
                MsgBox("Invalid Rank/Rate, please correct", MsgBoxStyle.Critical, "NavFit98A Error")
                tbTRate.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Limits Qualifications to 2 lines when focus leaves the box. The same steps, each with its
    ''' own limit, are repeated for the other text blocks below.
    ''' </summary>
    Private Sub tbTQualifications_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTQualifications.Leave
        ' result receives the line count from the edit control (EM_GETLINECOUNT, &HBA). If the box
        ' wraps words, one wrapped paragraph counts as several lines, so the limit is on displayed
        ' lines, not on typed line breaks.
        Dim result As Long = 0
        Dim lNumOfLines As Integer = 0
        Dim lLenOfLastLine As Integer = 0
        Dim linesAllowed As Integer = 2

        ' Set on every leave, even when the text was not edited, so tabbing through the box marks
        ' the template as changed.
        bIsDirty = True

        'Get the length of the text in the text box
        lLenOfLastLine = Len(tbTQualifications.Text)
        'Get number of lines in text box            
        result = SendMessage(tbTQualifications.Handle, &HBA, 0, 0)

        'If the number of lines is greater than what we desire to allow then 
        'remove the extra lines

        If result > linesAllowed Then
            'Find the first character position of the first line past the allowed lines
            lNumOfLines = SendMessage(tbTQualifications.Handle, &HBB, linesAllowed, 0)
            'Is there a line past the allowed lines
            If lNumOfLines > 0 Then
                'Highlight all the text past the allowed lines
                tbTQualifications.SelectionStart = lNumOfLines
                ' lNumOfLines is the character index where zero-based line number linesAllowed
                ' starts (EM_LINEINDEX, &HBB), which is the first line past the limit; a negative
                ' index, returned when that line does not exist, skips the cut. lLenOfLastLine
                ' holds the length of the whole text. Example: with a limit of 2 and "AB", "CD",
                ' "EF" on separate lines joined by CR LF, the index is 8 and the length 10, so 2
                ' characters, "EF", are selected and removed, and the line break after "CD" is
                ' kept.
                tbTQualifications.SelectionLength = lLenOfLastLine - lNumOfLines
                'Delete the extra lines of text
                tbTQualifications.SelectedText = Nothing
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same trimming as Qualifications, limited to 4 lines.
    ''' </summary>
    Private Sub tbTDuties_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTDuties.Leave
        Dim result As Long = 0
        Dim lNumOfLines As Integer = 0
        Dim lLenOfLastLine As Integer = 0
        Dim linesAllowed As Integer = 4

        bIsDirty = True

        'Get the length of the text in the text box
        lLenOfLastLine = Len(tbTDuties.Text)

        'Get number of lines in text box            
        result = SendMessage(tbTDuties.Handle, &HBA, 0, 0)
        'If the number of lines is greater than what we desire to allow then 
        If result > linesAllowed Then
            ' Find the first character position of the first line past the allowed lines
            lNumOfLines = SendMessage(tbTDuties.Handle, &HBB, linesAllowed, 0)
            'Is there a line past the allowed lines
            If lNumOfLines > 0 Then
                'Highlight all the text past the allowed lines
                tbTDuties.SelectionStart = lNumOfLines
                tbTDuties.SelectionLength = lLenOfLastLine - lNumOfLines
                'Delete the extra lines of text
                tbTDuties.SelectedText = Nothing
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same trimming as Qualifications, limited to 18 lines.
    ''' </summary>
    Private Sub tbTComments_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTComments.Leave
        Dim result As Long = 0
        Dim lNumOfLines As Integer = 0
        Dim lLenOfLastLine As Integer = 0
        Dim linesAllowed As Integer = 18

        bIsDirty = True

        'Get the length of the text in the text box
        lLenOfLastLine = Len(tbTComments.Text)


        'Get number of lines in text box            
        result = SendMessage(tbTComments.Handle, &HBA, 0, 0)
        'If the number of lines is greater than what we desire to allow then 
        If result > linesAllowed Then
            ' Find the first character position of the first line past the allowed lines
            lNumOfLines = SendMessage(tbTComments.Handle, &HBB, linesAllowed, 0)
            'Is there a line past the allowed lines
            If lNumOfLines > 0 Then
                'Highlight all the text past the allowed lines
                tbTComments.SelectionStart = lNumOfLines
                tbTComments.SelectionLength = lLenOfLastLine - lNumOfLines
                'Delete the extra lines of text
                tbTComments.SelectedText = Nothing
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same trimming as Qualifications, limited to 5 lines.
    ''' </summary>
    Private Sub tbTAchievements_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTAchievements.Leave
        Dim result As Long = 0
        Dim lNumOfLines As Integer = 0
        Dim lLenOfLastLine As Integer = 0
        Dim linesAllowed As Integer = 5

        bIsDirty = True

        'Get the length of the text in the text box
        lLenOfLastLine = Len(tbTAchievements.Text)

        'Get number of lines in text box            
        result = SendMessage(tbTAchievements.Handle, &HBA, 0, 0)
        'If the number of lines is greater than what we desire to allow then 
        If result > linesAllowed Then
            ' Find the first character position of the first line past the allowed lines
            lNumOfLines = SendMessage(tbTAchievements.Handle, &HBB, linesAllowed, 0)
            'Is there a line past the allowed lines
            If lNumOfLines > 0 Then
                'Highlight all the text past the allowed lines
                tbTAchievements.SelectionStart = lNumOfLines
                tbTAchievements.SelectionLength = lLenOfLastLine - lNumOfLines
                'Delete the extra lines of text
                tbTAchievements.SelectedText = Nothing
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same trimming as Qualifications, limited to 4 lines, then the remaining text is trimmed and
    ''' upper-cased.
    ''' </summary>
    Private Sub tbTRSAddress_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTRSAddress.Leave
        Dim result As Long = 0
        Dim lNumOfLines As Integer = 0
        Dim lLenOfLastLine As Integer = 0
        Dim linesAllowed As Integer = 4

        bIsDirty = True

        'Get the length of the text in the text box
        lLenOfLastLine = Len(tbTRSAddress.Text)

        'Get number of lines in text box            
        result = SendMessage(tbTRSAddress.Handle, &HBA, 0, 0)
        'If the number of lines is greater than what we desire to allow then 
        If result > linesAllowed Then
            ' Find the first character position of the first line past the allowed lines
            lNumOfLines = SendMessage(tbTRSAddress.Handle, &HBB, linesAllowed, 0)
            'Is there a line past the allowed lines
            If lNumOfLines > 0 Then
                'Highlight all the text past the allowed lines
                tbTRSAddress.SelectionStart = lNumOfLines
                tbTRSAddress.SelectionLength = lLenOfLastLine - lNumOfLines
                'Delete the extra lines of text
                tbTRSAddress.SelectedText = Nothing
            End If
        End If

        ' Upper-casing runs after the cut, so the line limit is applied to the text as typed; Trim
        ' then drops leading and trailing spaces.
        tbTRSAddress.Text = UCase(Trim(tbTRSAddress.Text))
    End Sub

    ''' <summary>
    ''' Same as the address block, limited to 2 lines, then trimmed and upper-cased.
    ''' </summary>
    Private Sub tbTRSInfo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTRSInfo.Leave
        Dim result As Long = 0
        Dim lNumOfLines As Integer = 0
        Dim lLenOfLastLine As Integer = 0
        Dim linesAllowed As Integer = 2

        bIsDirty = True

        'Get the length of the text in the text box
        lLenOfLastLine = Len(tbTRSInfo.Text)

        'Get number of lines in text box            
        result = SendMessage(tbTRSInfo.Handle, &HBA, 0, 0)
        'If the number of lines is greater than what we desire to allow then 
        If result > linesAllowed Then
            ' Find the first character position of the first line past the allowed lines
            lNumOfLines = SendMessage(tbTRSInfo.Handle, &HBB, linesAllowed, 0)
            'Is there a line past the allowed lines
            If lNumOfLines > 0 Then
                'Highlight all the text past the allowed lines
                tbTRSInfo.SelectionStart = lNumOfLines
                tbTRSInfo.SelectionLength = lLenOfLastLine - lNumOfLines
                'Delete the extra lines of text
                tbTRSInfo.SelectedText = Nothing
            End If
        End If

        tbTRSInfo.Text = UCase(Trim(tbTRSInfo.Text))
    End Sub

    ''' <summary>
    ''' Block 5 choices are kept mutually exclusive by hand. Setting Checked in code does not raise
    ''' Click, so clearing the other boxes here does not run their handlers. Clicking a box that is
    ''' already checked unchecks it and the others are still cleared, so the group can end up with
    ''' nothing checked.
    ''' </summary>
    Private Sub cbTActive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTActive.Click
        bIsDirty = True
        'Turn off other CheckBoxes
        cbTTAR.Checked = False
        cbTInactive.Checked = False
        cbTATADSW.Checked = False
    End Sub

    ''' <summary>
    ''' Same exclusion rule as cbTActive_Click, for the ATADSW box.
    ''' </summary>
    Private Sub cbTATADSW_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTATADSW.Click
        'IF Box5 is checked then turn off other checkboxes
        cbTActive.Checked = False
        cbTTAR.Checked = False
        cbTInactive.Checked = False
    End Sub

    ''' <summary>
    ''' Same exclusion rule as cbTActive_Click, for the Inactive box.
    ''' </summary>
    Private Sub cbTInactive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTInactive.Click
        'IF Box5 is checked then turn off other checkboxes
        cbTActive.Checked = False
        cbTTAR.Checked = False
        cbTATADSW.Checked = False
    End Sub

    ''' <summary>
    ''' Same exclusion rule as cbTActive_Click, for the TAR box.
    ''' </summary>
    Private Sub cbTTAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTTAR.Click
        'IF Box5 is checked then turn off other checkboxes
        cbTActive.Checked = False
        cbTInactive.Checked = False
        cbTATADSW.Checked = False
    End Sub

    ''' <summary>
    ''' Special is cleared first, even when this click unchecks Periodic. When Periodic ends up
    ''' checked, the ToDate is worked out from the pay grade of the rank or rate and the Block 5
    ''' status.
    ''' </summary>
    Private Sub cbTPeriodic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPeriodic.Click
        Dim sPayGrade As String = Nothing
        Dim sTDate As String = Nothing
        bIsDirty = True
        'IF Box5 is checked then turn off Box9
        cbTSpecial.Checked = False

        'Periodic Report as been checked/marked
        If cbTPeriodic.CheckState = CheckState.Checked Then
            'Verify entries in Box2 and Box5 exist - they are required fields
            If Len(Trim(tbTRate.Text)) > 0 Then
                'Block2 - Grade/Rate has an entry - so we have a rank/rate and we need to convert it to paygrade so that TDate can be calculated
                'RateToPayGrade function convert rates to the appropriate paygrades as paygrade dictates the report days to be added to the FromDate.  While PopulateTodate uses a TDate to calculate the ToDate of the report - Note: other reports are calculated off of the ToDate
                sPayGrade = RateToPayGrade(tbTRate.Text)
                'Determine if Rate to PayGrade returned a bad rate or one that isn't in the table.
                If sPayGrade <> "  " Then
                    'Then the rank/rate has converted properly to a paygrade
                    'Block5 - Active/TAR/Inactive/ATADSW is required so that the ToDate can be calculated.
                    'Check Block5 to find status of member, then compute the ToDate
                    If cbTActive.CheckState = CheckState.Checked Then
                        ' Reached only when RateToPayGrade did not return two spaces, the value
                        ' this code treats as an unknown rank or rate. The four branches differ
                        ' only in which status flag is passed as True; the order Active, Inactive,
                        ' TAR, ATADSW decides only if more than one box is checked.
                        sTDate = PopulateToDate(sPayGrade, True, False, False, False)
                        ' The display format is set before the value. Value takes a date, so the
                        ' string from PopulateToDate is converted on assignment and must be in a
                        ' form that converts to a date.
                        dteTToDate.CustomFormat = "yyMMMdd"
                        dteTToDate.Value = sTDate
                    ElseIf cbTInactive.CheckState = CheckState.Checked Then
                        sTDate = PopulateToDate(sPayGrade, False, True, False, False)
                        dteTToDate.CustomFormat = "yyMMMdd"
                        dteTToDate.Value = sTDate
                    ElseIf cbTTAR.CheckState = CheckState.Checked Then
                        sTDate = PopulateToDate(sPayGrade, False, False, True, False)
                        dteTToDate.CustomFormat = "yyMMMdd"
                        dteTToDate.Value = sTDate
                    ElseIf cbTATADSW.CheckState = CheckState.Checked Then
                        sTDate = PopulateToDate(sPayGrade, False, False, False, True)
                        dteTToDate.CustomFormat = "yyMMMdd"
                        dteTToDate.Value = sTDate
                    Else
                        'Block5 Checkbox is not marked, indicating where they are in their career
                        MsgBox("Blocks 2 and 5 are required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                    End If
                Else
                    'BlockB sPayGrade mnemonic is not in the table dbReportDays
                    MsgBox("Invalid Grade/Rate, that field is used to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                    'Uncheck Periodic Report so user can either update or not report type
                    cbTPeriodic.CheckState = CheckState.Unchecked
                    ' Periodic is unchecked only for an unknown rank or rate. A blank Grade/Rate
                    ' below, or no Block 5 box, leaves Periodic checked with no ToDate set.
                    tbTRate.Focus()
                End If
            Else
                'Block2 Grade has no data in text field, BlockB was left blank OR they are entering the template instead of linking the Periodic report in the templates.
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbTRate.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any click here clears Special, even when the click unchecks this box.
    ''' </summary>
    Private Sub cbTDetInd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTDetInd.Click
        'Turn off Box9
        cbTSpecial.Checked = False
    End Sub

    Private Sub cbTFrocking_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTFrocking.Click
        'Turn off Box9
        cbTSpecial.Checked = False
    End Sub

    ''' <summary>
    ''' Special excludes Periodic, Detaching and Frocking. Clearing Periodic here does not run its
    ''' handler, so a ToDate already computed stays in place.
    ''' </summary>
    Private Sub cbTSpecial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTSpecial.Click
        'IF Box9 is checked then turn off other checkboxes
        cbTPeriodic.Checked = False
        cbTDetInd.Checked = False
        cbTFrocking.Checked = False
    End Sub

    ''' <summary>
    ''' After OK, marking NOB forces every trait row to NOB and blanks the recommendation, summary
    ''' and retention fields. Unchecking NOB later restores none of them.
    ''' </summary>
    Private Sub cbTNOB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTNOB.Click
        Dim EvalMsg As Integer
        'If NOB is checked then Trait/Recommend as NOB are you sure
        If cbTNOB.Checked = True Then
            EvalMsg = MsgBox("By marking Block 16 (NOB), you will force all traits and promotion recommendations to NOB. Is this ok?", MsgBoxStyle.OkCancel, "Block 16 - NOB")
            If EvalMsg = vbOK Then
                'Turn on all NOBs
                cbTPROFNOB.Checked = True
                cbTPROF1.Checked = False
                cbTPROF2.Checked = False
                cbTPROF3.Checked = False
                cbTPROF4.Checked = False
                cbTPROF5.Checked = False
                cbTQUALNOB.Checked = True
                cbTQUAL1.Checked = False
                cbTQual2.Checked = False
                cbTQual3.Checked = False
                cbTQual4.Checked = False
                cbTQual5.Checked = False
                cbTEONOB.Checked = True
                cbTEO1.Checked = False
                cbTEO2.Checked = False
                cbTEO3.Checked = False
                cbTEO4.Checked = False
                cbTEO5.Checked = False
                cbTMILNOB.Checked = True
                cbTMIL1.Checked = False
                cbTMIL2.Checked = False
                cbTMIL3.Checked = False
                cbTMIL4.Checked = False
                cbTMIL5.Checked = False
                cbTPANOB.Checked = True
                cbTPA1.Checked = False
                cbTPA2.Checked = False
                cbTPA3.Checked = False
                cbTPA4.Checked = False
                cbTPA5.Checked = False
                cbTTeamNOB.Checked = True
                cbTTeam1.Checked = False
                cbTTeam2.Checked = False
                cbTTeam3.Checked = False
                cbTTeam4.Checked = False
                cbTTeam5.Checked = False
                cbTLeadNOB.Checked = True
                cbTLead1.Checked = False
                cbTLead2.Checked = False
                cbTLead3.Checked = False
                cbTLead4.Checked = False
                cbTLead5.Checked = False
                cbTMISNOB.Checked = True
                cbTMIS1.Checked = False
                cbTMIS2.Checked = False
                cbTMIS3.Checked = False
                cbTMIS4.Checked = False
                cbTMIS5.Checked = False
                cbTTACNOB.Checked = True
                cbTTAC1.Checked = False
                cbTTAC2.Checked = False
                cbTTAC3.Checked = False
                cbTTAC4.Checked = False
                cbTTAC5.Checked = False
                'Clear Recommendations and Comments
                tbTRecommendA.Text = ""
                tbTRecommendB.Text = ""
                tbTSummarySP.Text = ""
                tbTSummaryProg.Text = ""
                tbTSummaryProm.Text = ""
                tbTSummaryMP.Text = ""
                tbTSummaryEP.Text = ""
                'Blank out retention field
                cbTRetentionNo.Checked = False
                cbTRetentionYes.Checked = False
            Else
                'Do Nothing and uncheck Block16 checkbox 
                cbTNOB.Checked = False
                cbTNOB.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Within each trait row, NOB and the grades 1 to 5 are mutually exclusive; each handler clears
    ''' only the other boxes of its own row.
    ''' </summary>
    Private Sub cbTPROFNOB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPROFNOB.Click
        'CheckBox - Professional NOB
        'Turn Off all other Prof checkboxes
        cbTPROF1.Checked = False
        cbTPROF2.Checked = False
        cbTPROF3.Checked = False
        cbTPROF4.Checked = False
        cbTPROF5.Checked = False
    End Sub

    Private Sub cbTPROF1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPROF1.Click
        cbTPROFNOB.Checked = False
        cbTPROF2.Checked = False
        cbTPROF3.Checked = False
        cbTPROF4.Checked = False
        cbTPROF5.Checked = False
    End Sub

    Private Sub cbTPROF2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPROF2.Click
        cbTPROFNOB.Checked = False
        cbTPROF1.Checked = False
        cbTPROF3.Checked = False
        cbTPROF4.Checked = False
        cbTPROF5.Checked = False
    End Sub

    Private Sub cbTPROF3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPROF3.Click
        cbTPROFNOB.Checked = False
        cbTPROF1.Checked = False
        cbTPROF2.Checked = False
        cbTPROF4.Checked = False
        cbTPROF5.Checked = False
    End Sub

    Private Sub cbTProf4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPROF4.Click
        bIsDirty = True
        cbTPROFNOB.Checked = False
        cbTPROF1.Checked = False
        cbTPROF2.Checked = False
        cbTPROF3.Checked = False
        cbTPROF5.Checked = False
    End Sub

    Private Sub cbTProf5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPROF5.Click
        bIsDirty = True
        cbTPROFNOB.Checked = False
        cbTPROF1.Checked = False
        cbTPROF2.Checked = False
        cbTPROF3.Checked = False
        cbTPROF4.Checked = False
    End Sub

    Private Sub cbTQualNOB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTQUALNOB.Click
        bIsDirty = True
        cbTQUAL1.Checked = False
        cbTQual2.Checked = False
        cbTQual3.Checked = False
        cbTQual4.Checked = False
        cbTQual5.Checked = False
    End Sub

    Private Sub cbTQual1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTQUAL1.Click
        bIsDirty = True
        cbTQUALNOB.Checked = False
        cbTQual2.Checked = False
        cbTQual3.Checked = False
        cbTQual4.Checked = False
        cbTQual5.Checked = False
    End Sub

    Private Sub cbTQual2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTQual2.Click
        bIsDirty = True
        cbTQUALNOB.Checked = False
        cbTQUAL1.Checked = False
        cbTQual3.Checked = False
        cbTQual4.Checked = False
        cbTQual5.Checked = False
    End Sub

    Private Sub cbTQual3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTQual3.Click
        bIsDirty = True
        cbTQUALNOB.Checked = False
        cbTQUAL1.Checked = False
        cbTQual2.Checked = False
        cbTQual4.Checked = False
        cbTQual5.Checked = False
    End Sub

    Private Sub cbTQual4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTQual4.Click
        bIsDirty = True
        cbTQUALNOB.Checked = False
        cbTQUAL1.Checked = False
        cbTQual2.Checked = False
        cbTQual3.Checked = False
        cbTQual5.Checked = False
    End Sub

    Private Sub cbTQual5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTQual5.Click
        bIsDirty = True
        cbTQUALNOB.Checked = False
        cbTQUAL1.Checked = False
        cbTQual2.Checked = False
        cbTQual3.Checked = False
        cbTQual4.Checked = False
    End Sub

    Private Sub cbTEONOB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTEONOB.Click
        bIsDirty = True
        cbTEO1.Checked = False
        cbTEO2.Checked = False
        cbTEO3.Checked = False
        cbTEO4.Checked = False
        cbTEO5.Checked = False
    End Sub

    Private Sub cbTEO1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTEO1.Click
        bIsDirty = True
        cbTEONOB.Checked = False
        cbTEO2.Checked = False
        cbTEO3.Checked = False
        cbTEO4.Checked = False
        cbTEO5.Checked = False
    End Sub

    Private Sub cbTEO2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTEO2.Click
        bIsDirty = True
        cbTEONOB.Checked = False
        cbTEO1.Checked = False
        cbTEO3.Checked = False
        cbTEO4.Checked = False
        cbTEO5.Checked = False
    End Sub

    Private Sub cbTEO3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTEO3.Click
        bIsDirty = True
        cbTEONOB.Checked = False
        cbTEO1.Checked = False
        cbTEO2.Checked = False
        cbTEO4.Checked = False
        cbTEO5.Checked = False
    End Sub

    Private Sub cbTEO4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTEO4.Click
        bIsDirty = True
        cbTEONOB.Checked = False
        cbTEO1.Checked = False
        cbTEO2.Checked = False
        cbTEO3.Checked = False
        cbTEO5.Checked = False
    End Sub

    Private Sub cbTEO5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTEO5.Click
        bIsDirty = True
        cbTEONOB.Checked = False
        cbTEO1.Checked = False
        cbTEO2.Checked = False
        cbTEO3.Checked = False
        cbTEO4.Checked = False
    End Sub

    Private Sub cbTMilNOB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTMILNOB.Click
        bIsDirty = True
        cbTMIL1.Checked = False
        cbTMIL2.Checked = False
        cbTMIL3.Checked = False
        cbTMIL4.Checked = False
        cbTMIL5.Checked = False
    End Sub

    Private Sub cbTMil1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTMIL1.Click
        bIsDirty = True
        cbTMILNOB.Checked = False
        cbTMIL2.Checked = False
        cbTMIL3.Checked = False
        cbTMIL4.Checked = False
        cbTMIL5.Checked = False
    End Sub

    Private Sub cbTMil2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTMIL2.Click
        bIsDirty = True
        cbTMILNOB.Checked = False
        cbTMIL1.Checked = False
        cbTMIL3.Checked = False
        cbTMIL4.Checked = False
        cbTMIL5.Checked = False
    End Sub

    Private Sub cbTMil3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTMIL3.Click
        bIsDirty = True
        cbTMILNOB.Checked = False
        cbTMIL1.Checked = False
        cbTMIL2.Checked = False
        cbTMIL4.Checked = False
        cbTMIL5.Checked = False
    End Sub

    Private Sub cbTMil4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTMIL4.Click
        bIsDirty = True
        cbTMILNOB.Checked = False
        cbTMIL1.Checked = False
        cbTMIL2.Checked = False
        cbTMIL3.Checked = False
        cbTMIL5.Checked = False
    End Sub

    Private Sub cbTMil5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTMIL5.Click
        bIsDirty = True
        cbTMILNOB.Checked = False
        cbTMIL1.Checked = False
        cbTMIL2.Checked = False
        cbTMIL3.Checked = False
        cbTMIL4.Checked = False
    End Sub

    Private Sub cbTPANOB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPANOB.Click
        bIsDirty = True
        cbTPA1.Checked = False
        cbTPA2.Checked = False
        cbTPA3.Checked = False
        cbTPA4.Checked = False
        cbTPA5.Checked = False
    End Sub

    Private Sub cbTPA1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPA1.Click
        bIsDirty = True
        cbTPANOB.Checked = False
        cbTPA2.Checked = False
        cbTPA3.Checked = False
        cbTPA4.Checked = False
        cbTPA5.Checked = False
    End Sub

    Private Sub cbTPA2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPA2.Click
        bIsDirty = True
        cbTPANOB.Checked = False
        cbTPA1.Checked = False
        cbTPA3.Checked = False
        cbTPA4.Checked = False
        cbTPA5.Checked = False
    End Sub

    Private Sub cbTPA3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPA3.Click
        bIsDirty = True
        cbTPANOB.Checked = False
        cbTPA1.Checked = False
        cbTPA2.Checked = False
        cbTPA4.Checked = False
        cbTPA5.Checked = False
    End Sub

    Private Sub cbTPA4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPA4.Click
        bIsDirty = True
        cbTPANOB.Checked = False
        cbTPA1.Checked = False
        cbTPA2.Checked = False
        cbTPA3.Checked = False
        cbTPA5.Checked = False
    End Sub

    Private Sub cbTPA5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTPA5.Click
        bIsDirty = True
        cbTPANOB.Checked = False
        cbTPA1.Checked = False
        cbTPA2.Checked = False
        cbTPA3.Checked = False
        cbTPA4.Checked = False
    End Sub

End Class
