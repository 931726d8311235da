' Edits one fitness report on a maximized form opened from NF_Main, which uses
' My.Settings.ScreenAction to choose between loading an existing report and creating a new one
' from a folder template. Load fills the fixed combo lists, computes trait and promotion figures,
' and then loads the report data and summaries; Activated then clears the shared bIsDirty flag so
' that loading does not count as an edit. Leave handlers upper-case typed text and copy block
' values into their second copies. Click handlers keep the duty-status boxes and the
' report-occasion boxes mutually exclusive and recompute the periodic To date. Closing offers to
' save, resets ScreenAction, and hands control back to NF_Main with a refreshed report list.
Partial Public Class NF_FitRep
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents lblBlock28 As System.Windows.Forms.Label
    Friend WithEvents lblBlock29 As System.Windows.Forms.Label
    Friend WithEvents lblBlock41 As System.Windows.Forms.Label

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' The base parameters are fetched first so that every other window setting the
            ' framework builds is kept; only the class style is changed.
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Plain assignment replaces the whole inherited class style with this value rather
            ' than combining with it, so any base style bits not in the constant are dropped.
            myCp.ClassStyle = &H208
            Return myCp
        End Get
    End Property

    Private Sub NF_FitRep_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Loading fills text boxes and fires TextChanged, which sets bIsDirty; clearing the flag
        ' here means only edits made after the form becomes active prompt a save on close.
        bIsDirty = False
        tbFName1.Focus()
    End Sub

    Private Sub NF_FitRep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DefaultConnect As Int32

        ' The combo lists must be filled before either load path runs, so that stored values can
        ' match an item. The folder trait and promotion figures are computed before the report
        ' data arrives.
        Me.WindowState = FormWindowState.Maximized
        FillComboBoxes()
        CalcFitRepFolderTraits()
        CalcPromSummary()
        ' ScreenAction is set by the caller. "Load" reads the report whose ID is in
        ' NF_Main.tbRptId. "Create" builds a new report from the folder named in
        ' NF_Main.tbFolderSelection and copies the five promotion-summary counts shown on NF_Main.
        ' Any other value leaves the form with only its lists and computed figures.
        If My.Settings.ScreenAction = "Load" Then
            LoadFitRepForm(NF_Main.tbRptId.Text)
        ElseIf My.Settings.ScreenAction = "Create" Then
            LoadFitRepFromTemplate(NF_Main.tbFolderSelection.Text)
            tbFSummarySP.Text = NF_Main.tbPromSP.Text
            tbFSummaryProg.Text = NF_Main.tbPromPG.Text
            tbFSummaryProm.Text = NF_Main.tbPromPM.Text
            tbFSummaryMP.Text = NF_Main.tbPromMP.Text
            tbFSummaryEP.Text = NF_Main.tbPromEP.Text
        End If

        ' The individual trait average is computed after loading so that it reflects the trait
        ' values just placed on the form.
        tbFIndTraitAvg.Text = CalcFitRepIndTrait()
        ' When the NOB box is checked, the group average box shows the literal "NOB" in place of
        ' any computed value.
        If cbFNOB.Checked Then
            tbFSumGrpAvg.Text = "NOB"
        End If
        ' CheckAutoSummary returns a number; 0 leaves the Auto Summary menu item unchecked and any
        ' other value checks it.
        DefaultConnect = CheckAutoSummary()
        If DefaultConnect = 0 Then
            Me.AutoSummaryToolStripMenuItem.CheckState = CheckState.Unchecked
        Else
            Me.AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked
        End If
        ' A report with no stored pitch defaults to index 0, which is "10 POINT" in the list
        ' filled by FillComboBoxes.
        If Len(coFCommentsPitch.Text) = 0 Then
            coFCommentsPitch.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Each list is cleared before it is filled, so calling this more than once does not duplicate
    ''' entries. The leading "" item in the promotion-status and billet lists lets the user pick a
    ''' blank value.
    ''' </summary>
    Private Sub FillComboBoxes()
        coFPromotionStatus.Items.Clear()
        coFPromotionStatus.Items.Add("")
        coFPromotionStatus.Items.Add("REGULAR")
        coFPromotionStatus.Items.Add("FROCKED")
        coFPromotionStatus.Items.Add("SELECTED")
        coFPromotionStatus.Items.Add("SPOT")
        coFBilletSubcat.Items.Clear()
        coFBilletSubcat.Items.Add("")
        coFBilletSubcat.Items.Add("NA")
        coFBilletSubcat.Items.Add("BASIC")
        coFBilletSubcat.Items.Add("APPROVED")
        coFBilletSubcat.Items.Add("INDIV AUG")
        coFBilletSubcat.Items.Add("CO AFLOAT")
        coFBilletSubcat.Items.Add("CO ASHORE")
        coFBilletSubcat.Items.Add("OIC")
        coFBilletSubcat.Items.Add("SEA COMP")
        coFBilletSubcat.Items.Add("CRF")
        coFBilletSubcat.Items.Add("CANVASSER")
        coFBilletSubcat.Items.Add("RESIDENT")
        coFBilletSubcat.Items.Add("INTERN")
        coFBilletSubcat.Items.Add("INSTRUCTOR")
        coFBilletSubcat.Items.Add("STUDENT")
        coFBilletSubcat.Items.Add("RESAC1")
        coFBilletSubcat.Items.Add("RESAC6")
        coFBilletSubcat.Items.Add("SPECIAL01")
        coFBilletSubcat.Items.Add("SPECIAL02")
        coFBilletSubcat.Items.Add("SPECIAL03")
        coFBilletSubcat.Items.Add("SPECIAL04")
        coFBilletSubcat.Items.Add("SPECIAL05")
        coFBilletSubcat.Items.Add("SPECIAL06")
        coFBilletSubcat.Items.Add("SPECIAL07")
        coFBilletSubcat.Items.Add("SPECIAL08")
        coFBilletSubcat.Items.Add("SPECIAL09")
        coFBilletSubcat.Items.Add("SPECIAL10")
        coFBilletSubcat.Items.Add("SPECIAL11")
        coFBilletSubcat.Items.Add("SPECIAL12")
        coFBilletSubcat.Items.Add("SPECIAL13")
        coFBilletSubcat.Items.Add("SPECIAL14")
        coFBilletSubcat.Items.Add("SPECIAL15")
        coFBilletSubcat.Items.Add("SPECIAL16")
        coFBilletSubcat.Items.Add("SPECIAL17")
        coFBilletSubcat.Items.Add("SPECIAL18")
        coFBilletSubcat.Items.Add("SPECIAL19")
        coFBilletSubcat.Items.Add("SPECIAL20")
        coFDateCounseled.Items.Clear()
        coFDateCounseled.Items.Add("NOT REQ")
        coFDateCounseled.Items.Add("NOT PERF")
        coFCommentsPitch.Items.Clear()
        coFCommentsPitch.Items.Add("10 POINT")
        coFCommentsPitch.Items.Add("12 POINT")
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' The save prompt appears only when bIsDirty is set. A "Create" session inserts a new
        ' record and any other session updates the existing one. The flag is cleared on both Yes
        ' and No, so the form never asks again.
        Dim Msg As Integer = 0
        If bIsDirty Then
            Msg = MsgBox("Data has changed. Do you want to save before you exit?", MsgBoxStyle.YesNo, "NAVFIT98A")
            If Msg = vbYes Then
                If My.Settings.ScreenAction = "Create" Then
                    InsertFitRep()
                    bIsDirty = False
                Else
                    UpdateFitRep()
                    bIsDirty = False
                End If
            Else
                bIsDirty = False
            End If
        End If
        ' Resetting ScreenAction keeps a later opening of this form from reusing the old Load or
        ' Create mode.
        My.Settings.ScreenAction = "Default"
        Me.Visible = False
        ' The report list is refreshed after any save, so NF_Main shows the new or changed report
        ' before it is made visible again.
        PopulateReports(NF_Main.tbFolderSelection.Text, NF_Main.ListView1)
        NF_Main.Visible = True
        Me.Close()
    End Sub

    Private Sub tbFName1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFName1.Leave
        ' Empty input is skipped, so leaving a blank name neither marks the form dirty nor clears
        ' the mirrored tbFName2.
        If Len(tbFName1.Text) > 0 Then
            bIsDirty = True
            tbFName1.Text = UCase(Trim(tbFName1.Text))
            tbFName2.Text = tbFName1.Text
        End If
    End Sub

    Private Sub tbFName1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFName1.TextChanged
        bIsDirty = True
    End Sub

    Private Sub tbFRate1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFRate1.Leave

        ' The trimmed, upper-cased rate is mirrored to tbFRate2 before validation, so a rejected
        ' value is still copied. For example, " lt " becomes "LT" and passes, while "LT." fails.
        If Len(tbFRate1.Text) > 0 Then
            bIsDirty = True
            tbFRate1.Text = UCase(Trim(tbFRate1.Text))
            tbFRate2.Text = tbFRate1.Text
            ' Only these thirteen officer and warrant grades are accepted. ValFlag is a shared
            ' flag, not declared here, in which True means the entry matched none of them.
            Select Case tbFRate1.Text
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
                    ValFlag = True
            End Select
            If ValFlag Then
                MsgBox("Invalid Rank/Rate, please correct", MsgBoxStyle.Critical, "NavFit98A Error")
                ' Focus is sent back to the rate box so the user corrects the entry in place.
                tbFRate1.Focus()
            End If
        End If
    End Sub

    Private Sub tbFDesig1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFDesig1.Leave
        ' Unlike the name and rate handlers, this runs even for empty text, so leaving the box
        ' always marks the form dirty and overwrites tbFDesig2.
        bIsDirty = True
        tbFDesig1.Text = UCase(Trim(tbFDesig1.Text))
        tbFDesig2.Text = tbFDesig1.Text
    End Sub

    Private Sub tbFSSN1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFSSN1.Leave
        bIsDirty = True
        ' The value is copied as typed, without the trimming or upper-casing that the other
        ' mirrored blocks apply.
        tbFSSN2.Text = tbFSSN1.Text
    End Sub

    Private Sub cbFActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFActive.Click
        Dim sPayGrade As String
        Dim sToDate As String
        bIsDirty = True
        ' Active, Inactive, TAR and ATADSW act as one exclusive group: clicking any of them
        ' unchecks the other three. Clicking an already-checked box clears it, and then no date is
        ' computed.
        cbFTAR.Checked = False
        cbFInactive.Checked = False
        cbFATADSW.Checked = False
        If cbFActive.CheckState = CheckState.Checked And cbFPeriodic.CheckState = CheckState.Checked Then
            sPayGrade = RateToPayGrade(tbFRate1.Text)
            ' A result of two spaces from RateToPayGrade is treated as "no pay grade", which
            ' blocks the date calculation.
            If sPayGrade <> "  " Then
                ' PopulateToDate takes four flags in the order Active, Inactive, TAR, ATADSW, with
                ' only the one matching the clicked box set; this handler passes (True, False,
                ' False, False).
                sToDate = PopulateToDate(sPayGrade, True, False, False, False)
                ' The returned string is assigned to the picker's date Value through Visual
                ' Basic's implicit conversion, and the picker is then shown.
                dteFToDate.Value = sToDate
                dteFToDate.Visible = True
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbFRate1.Focus()
            End If
        End If
    End Sub

    Private Sub cbFATADSW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFATADSW.Click
        Dim sPayGrade As String
        Dim sToDate As String
        bIsDirty = True
        cbFActive.Checked = False
        cbFTAR.Checked = False
        cbFInactive.Checked = False
        If cbFATADSW.CheckState = CheckState.Checked And cbFPeriodic.CheckState = CheckState.Checked Then
            sPayGrade = RateToPayGrade(tbFRate1.Text)
            If sPayGrade <> "  " Then
                ' ATADSW is the last of the four flags, so only the fourth is True here.
                sToDate = PopulateToDate(sPayGrade, False, False, False, True)
                dteFToDate.Value = sToDate
                dteFToDate.Visible = True
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbFRate1.Focus()
            End If
        End If
    End Sub

    Private Sub cbFInactive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFInactive.Click
        Dim sPayGrade As String
        Dim sToDate As String
        bIsDirty = True
        cbFActive.Checked = False
        cbFTAR.Checked = False
        cbFATADSW.Checked = False
        If cbFInactive.CheckState = CheckState.Checked And cbFPeriodic.CheckState = CheckState.Checked Then
            sPayGrade = RateToPayGrade(tbFRate1.Text)
            If sPayGrade <> "  " Then
                ' Inactive is the second flag, giving (False, True, False, False).
                sToDate = PopulateToDate(sPayGrade, False, True, False, False)
                dteFToDate.Value = sToDate
                dteFToDate.Visible = True
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbFRate1.Focus()
            End If
        End If
    End Sub

    Private Sub cbFTAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFTAR.Click
        Dim sPayGrade As String
        Dim sToDate As String
        bIsDirty = True
        cbFActive.Checked = False
        cbFInactive.Checked = False
        cbFATADSW.Checked = False
        If cbFTAR.CheckState = CheckState.Checked And cbFPeriodic.CheckState = CheckState.Checked Then
            sPayGrade = RateToPayGrade(tbFRate1.Text)
            If sPayGrade <> "  " Then
                ' TAR is the third flag, giving (False, False, True, False).
                sToDate = PopulateToDate(sPayGrade, False, False, True, False)
                dteFToDate.Value = sToDate
                dteFToDate.Visible = True
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbFRate1.Focus()
            End If
        End If
    End Sub

    Private Sub tbFUIC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFUIC.Leave
        bIsDirty = True
        ' The UIC is trimmed and upper-cased on leave, even when it is empty; nothing is mirrored
        ' to another box.
        tbFUIC.Text = UCase(Trim(tbFUIC.Text))
    End Sub

    Private Sub tbFShipStation_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFShipStation.Leave
        bIsDirty = True
        ' Same normalization as the UIC box, applied to the ship or station name.
        tbFShipStation.Text = UCase(Trim(tbFShipStation.Text))
    End Sub

    Private Sub cbFPeriodic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFPeriodic.Click
        Dim sPayGrade As String = Nothing
        Dim sToDate As String = Nothing
        bIsDirty = True
        ' Periodic and Special are exclusive, so checking or unchecking Periodic always clears
        ' Special first.
        cbFSpecial.Checked = False
        If cbFPeriodic.CheckState = CheckState.Checked Then
            ' The date is computed only with both a rate and a duty-status box set. With a valid
            ' grade the four-flag call is chosen by whichever status box is checked, and the
            ' picker format is set to "yyMMMdd" before the value is assigned.
            If Len(Trim(tbFRate1.Text)) > 0 Then
                sPayGrade = RateToPayGrade(tbFRate1.Text)
                If sPayGrade <> "  " Then
                    If cbFActive.CheckState = CheckState.Checked Then
                        sToDate = PopulateToDate(sPayGrade, True, False, False, False)
                        dteFToDate.CustomFormat = "yyMMMdd"
                        dteFToDate.Value = sToDate
                    ElseIf cbFInactive.CheckState = CheckState.Checked Then
                        sToDate = PopulateToDate(sPayGrade, False, True, False, False)
                        dteFToDate.CustomFormat = "yyMMMdd"
                        dteFToDate.Value = sToDate
                    ElseIf cbFTAR.CheckState = CheckState.Checked Then
                        sToDate = PopulateToDate(sPayGrade, False, False, True, False)
                        dteFToDate.CustomFormat = "yyMMMdd"
                        dteFToDate.Value = sToDate
                    ElseIf cbFATADSW.CheckState = CheckState.Checked Then
                        sToDate = PopulateToDate(sPayGrade, False, False, False, True)
                        dteFToDate.CustomFormat = "yyMMMdd"
                        dteFToDate.Value = sToDate
                    Else
                        MsgBox("Blocks 2 and 5 are required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                    End If
                Else
                    ' An unrecognized grade also unchecks Periodic, so the report cannot stay
                    ' periodic without a usable To date.
                    MsgBox("Invalid Grade/Rate, that field is used to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                    cbFPeriodic.CheckState = CheckState.Unchecked
                    tbFRate1.Focus()
                End If
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbFRate1.Focus()
            End If
        End If
    End Sub

    Private Sub cbFDetInd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFDetInd.Click
        bIsDirty = True
        ' Detachment and frocking occasions are exclusive with Special, so each of them clears the
        ' Special box.
        cbFSpecial.Checked = False
    End Sub

    Private Sub cbFFrocking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFFrocking.Click
        bIsDirty = True
        cbFSpecial.Checked = False
    End Sub

    Private Sub cbFSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFSpecial.Click
        bIsDirty = True
        ' Special is the opposite side of the occasion group: checking or unchecking it clears
        ' Periodic, Detachment and Frocking. No To date is recomputed here.
        cbFPeriodic.Checked = False
        cbFDetInd.Checked = False
        cbFFrocking.Checked = False
    End Sub

End Class
