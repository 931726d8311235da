' Initialises and drives the first part of the chief evaluation form. On Load it maximises the
' form, fills the fixed choice lists and computes the folder figures. It then either loads a saved
' report by NF_Main's report id or starts from the folder template with NF_Main's summary totals.
' Leaving the first-block identity fields copies them to the second block. The component boxes
' (Active, TAR, Inactive, ATADSW) form one exclusive group, and Special excludes the other
' occasion boxes. When Periodic and a component are both ticked, the To date comes from
' PopulateToDate, using the pay grade returned by RateToPayGrade. Closing offers to save, then
' refreshes NF_Main's report list and returns to it.
Partial Public Class NF_Chief
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    ''' <summary>
    ''' Over-limit warning labels; the comments handlers show and hide lblBlock41, and ClearChief
    ''' hides all three.
    ''' </summary>
    Friend WithEvents lblBlock28 As System.Windows.Forms.Label
    Friend WithEvents lblBlock29 As System.Windows.Forms.Label
    Friend WithEvents lblBlock41 As System.Windows.Forms.Label

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' The class style is assigned outright rather than combined with the base value, so it
            ' replaces whatever style the base class set.
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = &H208
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' Runs whenever the form becomes active, including after NewChiefToolStripMenuItem_Click calls
    ''' Activate, so the dirty flag starts clear and focus goes to the name field.
    ''' </summary>
    Private Sub NF_Chief_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        bIsDirty = False
        tbCName1.Focus()
    End Sub

    ''' <summary>
    ''' Lists are filled and folder figures computed before any report data is loaded. For a
    ''' ScreenAction of "Load" the saved report is read, and for "Create" the template and NF_Main's
    ''' totals are used. Any other value leaves the fields as they were, which is what
    ''' NewChiefToolStripMenuItem_Click relies on after ClearChief.
    ''' </summary>
    Private Sub NF_Chief_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DefaultConnect As Int32

        Me.WindowState = FormWindowState.Maximized
        FillComboBoxes()
        CalcChiefFolderTraits()
        CalcPromSummary()
        If My.Settings.ScreenAction = "Load" Then
            LoadChiefForm(NF_Main.tbRptId.Text)
        ElseIf My.Settings.ScreenAction = "Create" Then
            LoadChiefFromTemplate(NF_Main.tbFolderSelection.Text)
            tbCSummarySP.Text = NF_Main.tbPromSP.Text
            tbCSummaryProg.Text = NF_Main.tbPromPG.Text
            tbCSummaryProm.Text = NF_Main.tbPromPM.Text
            tbCSummaryMP.Text = NF_Main.tbPromMP.Text
            tbCSummaryEP.Text = NF_Main.tbPromEP.Text
        End If

        ' The individual trait average is recalculated after loading so that it reflects the
        ' loaded grades; a ticked NOB box replaces the group average with "NOB".
        tbCIndTraitAvg.Text = CalcChiefIndTrait()
        If cbCNOB.Checked Then
            tbCSumGrpAvg.Text = "NOB"
        End If
        ' 0 means auto summary is off and any other value means on, matching the 0 and -1 stored
        ' by the auto summary menu item.
        DefaultConnect = CheckAutoSummary()
        If DefaultConnect = 0 Then
            Me.AutoSummaryToolStripMenuItem.CheckState = CheckState.Unchecked
        Else
            Me.AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked
        End If
        ' Choosing index 0 raises SelectedIndexChanged, which creates the comments font; a pitch
        ' already loaded from a report is kept.
        If Len(coCCommentsPitch.Text) = 0 Then
            coCCommentsPitch.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Each list is cleared before it is filled because the Load handler runs again for every new
    ''' report. The leading empty entries let promotion status and billet subcategory be left blank.
    ''' </summary>
    Private Sub FillComboBoxes()
        coCPromotionStatus.Items.Clear()
        coCPromotionStatus.Items.Add("")
        coCPromotionStatus.Items.Add("REGULAR")
        coCPromotionStatus.Items.Add("FROCKED")
        coCPromotionStatus.Items.Add("SELECTED")
        coCPromotionStatus.Items.Add("SPOT")
        coCBilletSubcat.Items.Clear()
        coCBilletSubcat.Items.Add("")
        coCBilletSubcat.Items.Add("NA")
        coCBilletSubcat.Items.Add("BASIC")
        coCBilletSubcat.Items.Add("APPROVED")
        coCBilletSubcat.Items.Add("INDIV AUG")
        coCBilletSubcat.Items.Add("CO AFLOAT")
        coCBilletSubcat.Items.Add("CO ASHORE")
        coCBilletSubcat.Items.Add("OIC")
        coCBilletSubcat.Items.Add("SEA COMP")
        coCBilletSubcat.Items.Add("CRF")
        coCBilletSubcat.Items.Add("CANVASSER")
        coCBilletSubcat.Items.Add("RESIDENT")
        coCBilletSubcat.Items.Add("INTERN")
        coCBilletSubcat.Items.Add("INSTRUCTOR")
        coCBilletSubcat.Items.Add("STUDENT")
        coCBilletSubcat.Items.Add("RESAC1")
        coCBilletSubcat.Items.Add("RESAC6")
        coCBilletSubcat.Items.Add("SPECIAL01")
        coCBilletSubcat.Items.Add("SPECIAL02")
        coCBilletSubcat.Items.Add("SPECIAL03")
        coCBilletSubcat.Items.Add("SPECIAL04")
        coCBilletSubcat.Items.Add("SPECIAL05")
        coCBilletSubcat.Items.Add("SPECIAL06")
        coCBilletSubcat.Items.Add("SPECIAL07")
        coCBilletSubcat.Items.Add("SPECIAL08")
        coCBilletSubcat.Items.Add("SPECIAL09")
        coCBilletSubcat.Items.Add("SPECIAL10")
        coCBilletSubcat.Items.Add("SPECIAL11")
        coCBilletSubcat.Items.Add("SPECIAL12")
        coCBilletSubcat.Items.Add("SPECIAL13")
        coCBilletSubcat.Items.Add("SPECIAL14")
        coCBilletSubcat.Items.Add("SPECIAL15")
        coCBilletSubcat.Items.Add("SPECIAL16")
        coCBilletSubcat.Items.Add("SPECIAL17")
        coCBilletSubcat.Items.Add("SPECIAL18")
        coCBilletSubcat.Items.Add("SPECIAL19")
        coCBilletSubcat.Items.Add("SPECIAL20")
        coCDateCounseled.Items.Clear()
        coCDateCounseled.Items.Add("NOT REQ")
        coCDateCounseled.Items.Add("NOT PERF")
        coCCommentsPitch.Items.Clear()
        coCCommentsPitch.Items.Add("10 POINT")
        coCCommentsPitch.Items.Add("12 POINT")
    End Sub

    ''' <summary>
    ''' Yes saves, and No just drops the changes. ScreenAction is then set to "Default", and
    ''' NF_Main's list is refreshed for the selected folder so that a new or changed report appears
    ''' there before the main form is shown again.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Dim Msg As Integer = 0
        If bIsDirty Then
            Msg = MsgBox("Data has changed. Do you want to save before you exit?", MsgBoxStyle.YesNo, "NAVFIT98A")
            If Msg = vbYes Then
                If My.Settings.ScreenAction = "Create" Then
                    InsertChief()
                    bIsDirty = False
                Else
                    UpdateChief()
                    bIsDirty = False
                End If
            Else
                bIsDirty = False
            End If
        End If
        My.Settings.ScreenAction = "Default"
        Me.Visible = False
        PopulateReports(NF_Main.tbFolderSelection.Text, NF_Main.ListView1)
        NF_Main.Visible = True
        Me.Close()
    End Sub

    Private Sub tbCName1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbCName1.Leave
        ' An empty name is not copied to the second block, so tbCName2 keeps its earlier value.
        If Len(tbCName1.Text) > 0 Then
            bIsDirty = True
            tbCName1.Text = UCase(Trim(tbCName1.Text))
            tbCName2.Text = tbCName1.Text
        End If
    End Sub

    ''' <summary>
    ''' Any change to the name, including one made by code, marks the form as changed.
    ''' </summary>
    Private Sub tbCName1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbCName1.TextChanged
        bIsDirty = True
    End Sub

    Private Sub tbCRate1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbCRate1.Leave

        ' Text that is empty or only spaces is skipped entirely: it is not validated, and tbCRate2
        ' is not updated.
        If Len(Trim(tbCRate1.Text)) > 0 Then
            bIsDirty = True
            tbCRate1.Text = UCase(Trim(tbCRate1.Text))
            tbCRate2.Text = tbCRate1.Text
            ' A chief rate (E7-E9) ends in C, CS or CM, so the last character must be C, S or M;
            ' for example "BMC" and "ETCS" pass, "BM1" or "XYZ" does not.
            Select Case Mid(tbCRate1.Text, Len(tbCRate1.Text), 1)
                Case "C"
                    ValFlag = False
                Case "S"
                    ValFlag = False
                Case "M"
                    ValFlag = False
                Case Else
                    ValFlag = True
            End Select
            If ValFlag Then
                MsgBox("Invalid Rank/Rate, please correct", MsgBoxStyle.Critical, "NavFit98A Error")
                ' Focus is sent back, but the invalid text stays in the field and has already been
                ' copied to tbCRate2.
                tbCRate1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the name and rate, the designator is copied to the second block even when it is
    ''' empty.
    ''' </summary>
    Private Sub tbCDesig1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbCDesig1.Leave
        bIsDirty = True
        tbCDesig1.Text = UCase(Trim(tbCDesig1.Text))
        tbCDesig2.Text = tbCDesig1.Text
    End Sub

    ''' <summary>
    ''' The SSN is copied exactly as typed, with no trimming or uppercasing.
    ''' </summary>
    Private Sub tbCSSN1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbCSSN1.Leave
        bIsDirty = True
        tbCSSN2.Text = tbCSSN1.Text
    End Sub

    ''' <summary>
    ''' Ticking one component box unticks the other three. A To date is computed only when this box
    ''' ends up ticked and Periodic is also ticked; a pay grade of two spaces from RateToPayGrade
    ''' counts as no grade and sends focus back to the rate.
    ''' </summary>
    Private Sub cbCActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCActive.Click
        Dim sPayGrade As String
        Dim sToDate As String
        bIsDirty = True
        cbCTAR.Checked = False
        cbCInactive.Checked = False
        cbCATADSW.Checked = False
        If cbCActive.CheckState = CheckState.Checked And cbCPeriodic.CheckState = CheckState.Checked Then
            sPayGrade = RateToPayGrade(tbCRate1.Text)
            If sPayGrade <> "  " Then
                ' Across the four component handlers, the four flags select Active, Inactive, TAR
                ' and ATADSW in that order; the returned string is converted to a Date when it is
                ' assigned.
                sToDate = PopulateToDate(sPayGrade, True, False, False, False)
                dteCToDate.Value = sToDate
                dteCToDate.Visible = True
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbCRate1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as cbCActive_Click for ATADSW, which is the fourth flag of PopulateToDate.
    ''' </summary>
    Private Sub cbCATADSW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCATADSW.Click
        Dim sPayGrade As String
        Dim sToDate As String
        bIsDirty = True
        cbCActive.Checked = False
        cbCTAR.Checked = False
        cbCInactive.Checked = False
        If cbCATADSW.CheckState = CheckState.Checked And cbCPeriodic.CheckState = CheckState.Checked Then
            sPayGrade = RateToPayGrade(tbCRate1.Text)
            If sPayGrade <> "  " Then
                sToDate = PopulateToDate(sPayGrade, False, False, False, True)
                dteCToDate.Value = sToDate
                dteCToDate.Visible = True
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbCRate1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as cbCActive_Click for Inactive, which is the second flag of PopulateToDate.
    ''' </summary>
    Private Sub cbCInactive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCInactive.Click
        Dim sPayGrade As String
        Dim sToDate As String
        bIsDirty = True
        cbCActive.Checked = False
        cbCTAR.Checked = False
        cbCATADSW.Checked = False
        If cbCInactive.CheckState = CheckState.Checked And cbCPeriodic.CheckState = CheckState.Checked Then
            sPayGrade = RateToPayGrade(tbCRate1.Text)
            If sPayGrade <> "  " Then
                sToDate = PopulateToDate(sPayGrade, False, True, False, False)
                dteCToDate.Value = sToDate
                dteCToDate.Visible = True
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbCRate1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as cbCActive_Click for TAR, which is the third flag of PopulateToDate.
    ''' </summary>
    Private Sub cbCTAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCTAR.Click
        Dim sPayGrade As String
        Dim sToDate As String
        bIsDirty = True
        cbCActive.Checked = False
        cbCInactive.Checked = False
        cbCATADSW.Checked = False
        If cbCTAR.CheckState = CheckState.Checked And cbCPeriodic.CheckState = CheckState.Checked Then
            sPayGrade = RateToPayGrade(tbCRate1.Text)
            If sPayGrade <> "  " Then
                sToDate = PopulateToDate(sPayGrade, False, False, True, False)
                dteCToDate.Value = sToDate
                dteCToDate.Visible = True
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbCRate1.Focus()
            End If
        End If
    End Sub

    Private Sub tbCUIC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbCUIC.Leave
        bIsDirty = True
        tbCUIC.Text = UCase(Trim(tbCUIC.Text))
    End Sub

    Private Sub tbCShipStation_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbCShipStation.Leave
        bIsDirty = True
        tbCShipStation.Text = UCase(Trim(tbCShipStation.Text))
    End Sub

    ''' <summary>
    ''' Ticking Periodic unticks Special and then needs a rate, a valid pay grade and a ticked
    ''' component box before a To date is set. The date format is set before the value so the date
    ''' becomes visible. Unticking Periodic leaves any earlier To date in place.
    ''' </summary>
    Private Sub cbCPeriodic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCPeriodic.Click
        Dim sPayGrade As String = Nothing
        Dim sToDate As String = Nothing
        bIsDirty = True
        cbCSpecial.Checked = False
        If cbCPeriodic.CheckState = CheckState.Checked Then
            If Len(Trim(tbCRate1.Text)) > 0 Then
                sPayGrade = RateToPayGrade(tbCRate1.Text)
                If sPayGrade <> "  " Then
                    If cbCActive.CheckState = CheckState.Checked Then
                        sToDate = PopulateToDate(sPayGrade, True, False, False, False)
                        dteCToDate.CustomFormat = "yyMMMdd"
                        dteCToDate.Value = sToDate
                    ElseIf cbCInactive.CheckState = CheckState.Checked Then
                        sToDate = PopulateToDate(sPayGrade, False, True, False, False)
                        dteCToDate.CustomFormat = "yyMMMdd"
                        dteCToDate.Value = sToDate
                    ElseIf cbCTAR.CheckState = CheckState.Checked Then
                        sToDate = PopulateToDate(sPayGrade, False, False, True, False)
                        dteCToDate.CustomFormat = "yyMMMdd"
                        dteCToDate.Value = sToDate
                    ElseIf cbCATADSW.CheckState = CheckState.Checked Then
                        sToDate = PopulateToDate(sPayGrade, False, False, False, True)
                        dteCToDate.CustomFormat = "yyMMMdd"
                        dteCToDate.Value = sToDate
                    Else
                        ' With no component box ticked, only a message is shown and Periodic stays
                        ' ticked.
                        MsgBox("Blocks 2 and 5 are required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                    End If
                Else
                    ' An invalid grade unticks Periodic again, whereas a missing rate in the outer
                    ' branch leaves it ticked.
                    MsgBox("Invalid Grade/Rate, that field is used to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                    cbCPeriodic.CheckState = CheckState.Unchecked
                    tbCRate1.Focus()
                End If
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbCRate1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Detachment and frocking only clear Special, so they can be ticked together with each other
    ''' and with Periodic.
    ''' </summary>
    Private Sub cbCDetInd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCDetInd.Click
        bIsDirty = True
        cbCSpecial.Checked = False
    End Sub

    Private Sub cbCFrocking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCFrocking.Click
        bIsDirty = True
        cbCSpecial.Checked = False
    End Sub

    ''' <summary>
    ''' Special is exclusive of the three other occasion boxes, but ticking any of those only
    ''' unticks Special.
    ''' </summary>
    Private Sub cbCSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCSpecial.Click
        bIsDirty = True
        cbCPeriodic.Checked = False
        cbCDetInd.Checked = False
        cbCFrocking.Checked = False
    End Sub

End Class
