' Drives an evaluation report entry form. Load fills the fixed drop-down lists and runs the folder
' and promotion-summary calculations. It then either opens a saved report or builds a new one from
' a template, depending on the ScreenAction setting. Leave handlers trim and upper-case entries,
' copy them into second fields and set the shared bIsDirty flag. Four duty-status check boxes, and
' the Periodic/Special report-type boxes, are kept mutually exclusive in code. When Periodic and a
' duty status are both checked, the To date is computed by PopulateToDate from the pay grade that
' RateToPayGrade derives from the rate.
Partial Public Class NF_Eval
    Inherits System.Windows.Forms.Form

    Friend WithEvents LineShape78 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape77 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape79 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents dteERaterDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents tbERater As System.Windows.Forms.TextBox
    Friend WithEvents tbEComments As System.Windows.Forms.TextBox
    Friend WithEvents cbEPromRecEP As System.Windows.Forms.CheckBox
    Friend WithEvents cbEPromRecMP As System.Windows.Forms.CheckBox
    Friend WithEvents cbEPromRecProm As System.Windows.Forms.CheckBox
    Friend WithEvents cbEPromRecProg As System.Windows.Forms.CheckBox
    Friend WithEvents cbEPromRecSP As System.Windows.Forms.CheckBox
    Friend WithEvents cbEPromRecNOB As System.Windows.Forms.CheckBox
    Friend WithEvents tbEQualifications As System.Windows.Forms.TextBox
    Friend WithEvents tbESumGrpAvg As System.Windows.Forms.TextBox
    Friend WithEvents dteESeniorRaterDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents tbESeniorRater As System.Windows.Forms.TextBox
    Friend WithEvents tbERSAddress As System.Windows.Forms.TextBox
    Friend WithEvents tbESummaryEP As System.Windows.Forms.TextBox
    Friend WithEvents tbESummaryMP As System.Windows.Forms.TextBox
    Friend WithEvents tbESummaryProm As System.Windows.Forms.TextBox
    Friend WithEvents tbESummaryProg As System.Windows.Forms.TextBox
    Friend WithEvents tbESummarySP As System.Windows.Forms.TextBox
    Friend WithEvents tbERSInfo As System.Windows.Forms.TextBox
    Friend WithEvents coEDateCounseled As System.Windows.Forms.ComboBox
    Friend WithEvents lblBlock28 As Label
    Friend WithEvents lblBlock29 As Label
    Friend WithEvents lblBlock43 As Label
    Friend WithEvents coECommentsPitch As ComboBox
    Friend WithEvents lblBlock44 As Label

    ''' <summary>
    ''' Removes the window's Close button by setting the class style to CS_NOCLOSE plus double-click
    ''' notification. The value is assigned, not OR'd, so any class style bits the base class set
    ''' are replaced by just these two.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get

            ' Disable the Close button
            Const CS_DBLCLKS As Integer = &H8
            Const CS_NOCLOSE As Integer = &H200
            Dim cp As System.Windows.Forms.CreateParams

            cp = MyBase.CreateParams
            cp.ClassStyle = CS_DBLCLKS Or CS_NOCLOSE
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Load runs before the first activation, and loading values into the text boxes raises their
    ''' TextChanged handlers, which set bIsDirty. Clearing the flag here means only the user's later
    ''' edits count as changes. Focus then goes to the first name field.
    ''' </summary>
    Private Sub NF_Eval_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        bIsDirty = False
        tbEName1.Focus()

    End Sub

    ''' <summary>
    ''' The order matters. The lists are filled before any saved value is loaded into them, and the
    ''' trait average and auto-summary state are read only after one of the two load branches has
    ''' filled the fields.
    ''' </summary>
    Private Sub NF_Eval_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'start with the form maximized- usefull for debugging
        Me.WindowState = FormWindowState.Maximized
        '''''''''''''''''''''''''''''''''''''''''
        'Load Combo Boxes
        '''''''''''''''''''''''''''''''''''''''''
        FillComboBoxes()
        ' Both calculations run before either branch loads data, so they do not depend on which
        ' branch is taken.
        CalcEvalFolderTraits()
        CalcPromSummary()
        ' Any ScreenAction value other than "Load" or "Create" skips both branches, leaving the
        ' form with only the list items and the calculated values.
        If My.Settings.ScreenAction = "Load" Then
            LoadEvaluationForm(NF_Main.tbRptId.Text)
        ElseIf My.Settings.ScreenAction = "Create" Then
            Call LoadEvalFromTemplate(NF_Main.tbFolderSelection.Text)
            ' On a new report the five promotion summary boxes are copied as text from the
            ' matching boxes on NF_Main. This replaces anything the template put in them.
            tbESummarySP.Text = NF_Main.tbPromSP.Text
            tbESummaryProg.Text = NF_Main.tbPromPG.Text
            tbESummaryProm.Text = NF_Main.tbPromPM.Text
            tbESummaryMP.Text = NF_Main.tbPromMP.Text
            tbESummaryEP.Text = NF_Main.tbPromEP.Text
        End If
        ' Recomputed after loading so that it reflects the trait values just placed on the form.
        tbEIndTraitAvg.Text = CStr(CalcEvalIndTrait())
        ' When the NOB box is checked, the group average shows the literal text NOB in place of
        ' any number.
        If cbENOB.Checked Then
            tbESumGrpAvg.Text = "NOB"
        End If
        Dim res As Integer
        res = 0
        ' CheckAutoSummary's result is converted to an integer. Zero leaves the menu item
        ' unchecked and any other value checks it.
        res = CInt(CheckAutoSummary())
        If res = 0 Then
            AutoSummaryToolStripMenuItem.CheckState = CheckState.Unchecked
        Else
            AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked
        End If
        ' Defaults the pitch to its first item, 10 POINT, when the load left it blank. This relies
        ' on FillComboBoxes having run first, or index 0 would not exist.
        If Len(coECommentsPitch.Text) = 0 Then coECommentsPitch.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Each list is cleared before filling, so a second call rebuilds it rather than doubling its
    ''' items.
    ''' </summary>
    Private Sub FillComboBoxes()
        coEPromotionStatus.Items.Clear()
        ' The leading empty item gives the user a way to select a blank promotion status. The
        ' billet list below does the same.
        coEPromotionStatus.Items.Add("")
        coEPromotionStatus.Items.Add("REGULAR")
        coEPromotionStatus.Items.Add("FROCKED")
        coEPromotionStatus.Items.Add("SELECTED")
        coEPromotionStatus.Items.Add("SPOT")

        coEBilletSubcat.Items.Clear()
        coEBilletSubcat.Items.Add("")
        coEBilletSubcat.Items.Add("NA")
        coEBilletSubcat.Items.Add("BASIC")
        coEBilletSubcat.Items.Add("APPROVED")
        coEBilletSubcat.Items.Add("INDIV AUG")
        coEBilletSubcat.Items.Add("CO AFLOAT")
        coEBilletSubcat.Items.Add("CO ASHORE")
        coEBilletSubcat.Items.Add("OIC")
        coEBilletSubcat.Items.Add("SEA COMP")
        coEBilletSubcat.Items.Add("CRF")
        coEBilletSubcat.Items.Add("CANVASSER")
        coEBilletSubcat.Items.Add("RESIDENT")
        coEBilletSubcat.Items.Add("INTERN")
        coEBilletSubcat.Items.Add("INSTRUCTOR")
        coEBilletSubcat.Items.Add("STUDENT")
        coEBilletSubcat.Items.Add("RESAC1")
        coEBilletSubcat.Items.Add("RESAC6")
        coEBilletSubcat.Items.Add("SPECIAL01")
        coEBilletSubcat.Items.Add("SPECIAL02")
        coEBilletSubcat.Items.Add("SPECIAL03")
        coEBilletSubcat.Items.Add("SPECIAL04")
        coEBilletSubcat.Items.Add("SPECIAL05")
        coEBilletSubcat.Items.Add("SPECIAL06")
        coEBilletSubcat.Items.Add("SPECIAL07")
        coEBilletSubcat.Items.Add("SPECIAL08")
        coEBilletSubcat.Items.Add("SPECIAL09")
        coEBilletSubcat.Items.Add("SPECIAL10")
        coEBilletSubcat.Items.Add("SPECIAL11")
        coEBilletSubcat.Items.Add("SPECIAL12")
        coEBilletSubcat.Items.Add("SPECIAL13")
        coEBilletSubcat.Items.Add("SPECIAL14")
        coEBilletSubcat.Items.Add("SPECIAL15")
        coEBilletSubcat.Items.Add("SPECIAL16")
        coEBilletSubcat.Items.Add("SPECIAL17")
        coEBilletSubcat.Items.Add("SPECIAL18")
        coEBilletSubcat.Items.Add("SPECIAL19")
        coEBilletSubcat.Items.Add("SPECIAL20")


        coEDateCounseled.Items.Clear()
        coEDateCounseled.Items.Add("NOT REQ")
        coEDateCounseled.Items.Add("NOT PERF")

        coECommentsPitch.Items.Clear()
        coECommentsPitch.Items.Add("10 POINT")
        coECommentsPitch.Items.Add("12 POINT")


    End Sub
    ''' <summary>
    ''' Only a non-empty name is normalised and copied into tbEName2, so leaving the field blank
    ''' keeps the second copy as it was.
    ''' </summary>
    Private Sub tbEName1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEName1.Leave
        If Len(tbEName1.Text) > 0 Then
            bIsDirty = True
            tbEName1.Text = UCase(Trim(tbEName1.Text))
            tbEName2.Text = tbEName1.Text
        End If
    End Sub

    ''' <summary>
    ''' Fires on every keystroke and on programmatic text changes, including those made during Load.
    ''' </summary>
    Private Sub tbEName1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEName1.TextChanged
        bIsDirty = True
    End Sub

    ''' <summary>
    ''' Trims and upper-cases the rate, then mirrors it into tbERate2. It checks only the final
    ''' character of the result. For example, ABC ends in C, which falls to Case Else, sets ValFlag
    ''' and shows the error. An empty or all-blank entry skips everything, including setting the
    ''' dirty flag.
    ''' </summary>
    Private Sub tbERate1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbERate1.Leave
        Dim lastchar As String = ""

        If Len(Trim(tbERate1.Text)) > 0 Then
            bIsDirty = True
            tbERate1.Text = UCase(Trim(tbERate1.Text))
            tbERate2.Text = tbERate1.Text
            '''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Validate Content Not Code 
            lastchar = Mid(tbERate1.Text, Len(tbERate1.Text), 1)
            ' Only R, A, N, 3, 2 and 1 are accepted as the last character. ValFlag is a shared
            ' field, so its value stays set after this handler returns.
            Select Case lastchar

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
                Case Else
                    ValFlag = True
            End Select
            ' Focus is sent back to the rate field, but its text stays as entered, and tbERate2
            ' already holds the rejected value.
            If ValFlag = True Then
                MsgBox("Invalid Rank/Rate, please correct", MsgBoxStyle.Critical, "NavFit98A Error")
                tbERate1.Focus()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Unlike the name and rate handlers, this one runs even for an empty entry, so it always marks
    ''' the form dirty and overwrites tbEDesig2.
    ''' </summary>
    Private Sub tbEDesig1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEDesig1.Leave
        bIsDirty = True
        tbEDesig1.Text = UCase(Trim(tbEDesig1.Text))
        tbEDesig2.Text = tbEDesig1.Text
    End Sub
    ''' <summary>
    ''' Copies the number exactly as typed, without trimming or changing case.
    ''' </summary>
    Private Sub tbESSN1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbESSN1.Leave
        bIsDirty = True
        tbESSN2.Text = tbESSN1.Text
    End Sub

    '''''''''''''''''''''''''''''''''''
    ' EVALUATION BLOCK 5
    ''''''''''''''''''''''''''''''''''
    Private Sub cbEActive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEActive.Click
        ' The four duty-status boxes act like a radio group. Clicking any one clears the other
        ' three, whether the clicked box ends up checked or not. By the time Click fires, the
        ' box's own CheckState already holds its new value.
        Dim res As String
        bIsDirty = True
        cbETAR.Checked = False
        cbEInactive.Checked = False
        cbEATADSW.Checked = False
        If cbEActive.CheckState = CheckState.Checked And cbEPeriodic.CheckState = CheckState.Checked Then

            Dim payGrade As String = CStr(RateToPayGrade(tbERate1.Text))
            ' RateToPayGrade signals an unknown rate by returning two spaces, so any other result
            ' is treated as a usable grade.
            If payGrade <> "  " Then
                ' Across all calls here, the four flags after the grade are, in order: active,
                ' inactive, TAR and ATADSW. Exactly one is True.
                res = CStr(PopulateToDate(payGrade, True, False, False, False))
                ' The date comes back as text and is parsed by CDate under the current culture, so
                ' it must be in a form that culture can read.
                dteEToDate.Value = (CDate(res))
                dteEToDate.Visible = True
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbERate1.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same as the active handler, but passes the ATADSW flag in the last position.
    ''' </summary>
    Private Sub cbEATADSW_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEATADSW.Click
        Dim res As String
        bIsDirty = True
        cbEActive.Checked = False
        cbETAR.Checked = False
        cbEInactive.Checked = False
        If cbEATADSW.CheckState = CheckState.Checked And cbEPeriodic.CheckState = CheckState.Checked Then
            Dim payGrade As String = CStr(RateToPayGrade(tbERate1.Text))
            If payGrade <> "  " Then
                res = CStr(PopulateToDate(payGrade, False, False, False, True))
                dteEToDate.Value = (CDate(res))
                dteEToDate.Visible = True
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbERate1.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same as the active handler, but passes the inactive flag in the second position.
    ''' </summary>
    Private Sub cbEInactive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEInactive.Click
        Dim res As String
        bIsDirty = True
        cbEActive.Checked = False
        cbETAR.Checked = False
        cbEATADSW.Checked = False
        If cbEInactive.CheckState = CheckState.Checked And cbEPeriodic.CheckState = CheckState.Checked Then
            Dim payGrade As String = CStr(RateToPayGrade(tbERate1.Text))
            If payGrade <> "  " Then
                res = CStr(PopulateToDate(payGrade, False, True, False, False))
                dteEToDate.Value = (CDate(res))
                dteEToDate.Visible = True
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbERate1.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same as the active handler, but passes the TAR flag in the third position.
    ''' </summary>
    Private Sub cbETAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbETAR.Click
        Dim res As String
        bIsDirty = True
        cbEActive.Checked = False
        cbEInactive.Checked = False
        cbEATADSW.Checked = False
        If cbETAR.CheckState = CheckState.Checked And cbEPeriodic.CheckState = CheckState.Checked Then
            Dim payGrade As String = CStr(RateToPayGrade(tbERate1.Text))
            If payGrade <> "  " Then
                res = CStr(PopulateToDate(payGrade, False, False, True, False))
                dteEToDate.Value = (CDate(res))
                dteEToDate.Visible = True
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbERate1.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Normalises the unit code to trimmed upper case.
    ''' </summary>
    Private Sub tbEUIC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEUIC.Leave
        bIsDirty = True
        tbEUIC.Text = UCase(Trim(tbEUIC.Text))
    End Sub

    Private Sub tbEShipStation_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEShipStation.Leave
        bIsDirty = True
        tbEShipStation.Text = UCase(Trim(tbEShipStation.Text))
    End Sub

    ''' <summary>
    ''' Checking or unchecking Periodic always clears Special. When Periodic becomes checked, the To
    ''' date is filled from whichever single duty status is checked, trying active, inactive, TAR
    ''' and then ATADSW.
    ''' </summary>
    Private Sub cbEPeriodic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEPeriodic.Click
        Dim payGrade As String = Nothing
        Dim reportEndDate As String = Nothing
        bIsDirty = True
        cbESpecial.Checked = False
        If cbEPeriodic.CheckState = CheckState.Checked Then
            ' An empty rate only shows a message and moves focus, leaving Periodic checked. An
            ' unknown rate also unchecks Periodic.
            If Len(Trim(tbERate1.Text)) > 0 Then
                payGrade = CStr(RateToPayGrade(tbERate1.Text))

                If payGrade <> "  " Then
                    If cbEActive.CheckState = CheckState.Checked Then
                        reportEndDate = CStr(PopulateToDate(payGrade, True, False, False, False))
                        ' This handler sets the picker's custom format each time before the value,
                        ' while the duty-status handlers set the value and make the picker visible
                        ' instead.
                        dteEToDate.CustomFormat = "yyMMMdd"
                        dteEToDate.Value = (CDate(reportEndDate))

                    ElseIf cbEInactive.CheckState = CheckState.Checked Then
                        reportEndDate = CStr(PopulateToDate(payGrade, False, True, False, False))
                        dteEToDate.CustomFormat = "yyMMMdd"
                        dteEToDate.Value = (CDate(reportEndDate))

                    ElseIf cbETAR.CheckState = CheckState.Checked Then
                        reportEndDate = CStr(PopulateToDate(payGrade, False, False, True, False))
                        dteEToDate.CustomFormat = "yyMMMdd"
                        dteEToDate.Value = (CDate(reportEndDate))

                    ElseIf cbEATADSW.CheckState = CheckState.Checked Then
                        reportEndDate = CStr(PopulateToDate(payGrade, False, False, False, True))
                        dteEToDate.CustomFormat = "yyMMMdd"
                        dteEToDate.Value = (CDate(reportEndDate))

                    Else
                        ' With a valid grade but no duty status checked, no date is set and
                        ' Periodic stays checked.
                        MsgBox("Blocks 2 and 5 are required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                    End If
                Else
                    MsgBox("Invalid Grade/Rate, that field is used to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                    ' Unchecking here is a programmatic change, so it does not raise Click again.
                    cbEPeriodic.CheckState = CheckState.Unchecked
                    tbERate1.Focus()

                End If
            Else
                MsgBox("Grade/Rate is required to determine the ToDate of the Periodic Report ", MsgBoxStyle.Critical, "NavFit98A Error")
                tbERate1.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Detachment of individual and Special are kept apart: checking or unchecking this box clears
    ''' Special.
    ''' </summary>
    Private Sub cbEDetInd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEDetInd.Click
        bIsDirty = True
        cbESpecial.Checked = False

    End Sub

    ''' <summary>
    ''' Frocking also excludes Special in the same way.
    ''' </summary>
    Private Sub cbEFrocking_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEFrocking.Click
        bIsDirty = True
        cbESpecial.Checked = False
    End Sub

    ''' <summary>
    ''' Special is the mirror of the three handlers above, clearing Periodic, Detachment of
    ''' individual and Frocking on every click. It does not reset the To date that Periodic may have
    ''' set.
    ''' </summary>
    Private Sub cbESpecial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbESpecial.Click
        bIsDirty = True
        cbEPeriodic.Checked = False
        cbEDetInd.Checked = False
        cbEFrocking.Checked = False

    End Sub

End Class
