' Keeps the form's entries consistent as the user edits them. Single-line text boxes are trimmed
' and upper-cased when focus leaves them, and multiline boxes are cut back to a fixed number of
' lines. Each trait has six check boxes, a NOB box plus scores 1 to 5, and a click on any of them
' clears the other five. Every handler that changes data sets the shared bIsDirty flag, and every
' trait-box click ends by rewriting tbEIndTraitAvg from CalcEvalIndTrait so the average follows
' the current marks. cbENOB overrides all seven trait groups at once and blanks the
' recommendation, summary and retention entries, while name, rate, designator and SSN typed on
' page two are copied into their page-one boxes on leave.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Runtime.InteropServices

Partial Public Class NF_Eval
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the click has already toggled cbENOB, so Checked here is the new state. Only the
    ''' change to checked does anything. Unchecking leaves the traits and the blanked blocks as they
    ''' are and does not restore earlier values.
    ''' </summary>
    Private Sub cbENOB_Click(sender As System.Object, e As System.EventArgs) Handles cbENOB.Click
        'Blks 16 & 45  Breakout Section, NOB - Not Observed By Reporting Senior

        Dim retVal As Integer

        ' Set before the prompt, so the form counts as changed even when the user cancels or is
        ' unchecking the box.
        bIsDirty = True

        'any of the Not Observed fields being true indicates CRs, SUMMARY, Retention stuff should be BLANK
        If cbENOB.Checked = True Then
            ' retVal gets the button result of the OkCancel box. Any answer other than OK,
            ' including closing the box, takes the Else path and undoes the check.
            retVal = MsgBox("By marking Blk 16/Blk 45 (NOB), will force Blks 33-39 (all traits) to be marked NOB and Blk 41 (Career Recommendations), Blk 46 (Summary), and Blk 47 (Retention Recommendation) to be blanked. Is this ok?", MsgBoxStyle.OkCancel, "Block 16 - NOB")

            ' Setting Checked from code does not raise the trait boxes' Click events, so their own
            ' handlers and recalculations do not run during this block. That is why the average is
            ' recomputed once, after all seven groups have been reset.
            If retVal = vbOK Then
                'force all Block 33-39 NOB to be TRUE
                cbEProfNOB.Checked = True
                ' In each of the seven groups the NOB box is checked and its five score boxes
                ' cleared. This leaves one mark per group, the same state a user reaches by
                ' clicking that group's NOB box.
                cbEProf1.Checked = False
                cbEProf2.Checked = False
                cbEProf3.Checked = False
                cbEProf4.Checked = False
                cbEProf5.Checked = False
                cbEQualNOB.Checked = True
                cbEQual1.Checked = False
                cbEQual2.Checked = False
                cbEQual3.Checked = False
                cbEQual4.Checked = False
                cbEQual5.Checked = False
                cbEEONOB.Checked = True
                cbEEO1.Checked = False
                cbEEO2.Checked = False
                cbEEO3.Checked = False
                cbEEO4.Checked = False
                cbEEO5.Checked = False
                cbEMilNOB.Checked = True
                cbEMil1.Checked = False
                cbEMil2.Checked = False
                cbEMil3.Checked = False
                cbEMil4.Checked = False
                cbEMil5.Checked = False
                cbEPANOB.Checked = True
                cbEPA1.Checked = False
                cbEPA2.Checked = False
                cbEPA3.Checked = False
                cbEPA4.Checked = False
                cbEPA5.Checked = False
                cbETeamNOB.Checked = True
                cbETeam1.Checked = False
                cbETeam2.Checked = False
                cbETeam3.Checked = False
                cbETeam4.Checked = False
                cbETeam5.Checked = False
                cbELeadNOB.Checked = True
                cbELead1.Checked = False
                cbELead2.Checked = False
                cbELead3.Checked = False
                cbELead4.Checked = False
                cbELead5.Checked = False

                'blank prom recommend block 41
                cbEPromRecNOB.CheckState = CheckState.Checked
                ' The recommendation boxes are driven through CheckState rather than Checked. The
                ' NOB box ends checked, the five recommendation choices end unchecked, and both
                ' recommendation text boxes below are emptied.
                cbEPromRecSP.CheckState = CheckState.Unchecked
                cbEPromRecProg.CheckState = CheckState.Unchecked
                cbEPromRecProm.CheckState = CheckState.Unchecked
                cbEPromRecMP.CheckState = CheckState.Unchecked
                cbEPromRecEP.CheckState = CheckState.Unchecked
                tbERecommendA.Text = ""
                tbERecommendB.Text = ""

                'blank summary block 46
                tbESummarySP.Text = "0"
                ' The five summary boxes are reset to the text "0", not to an empty string, so
                ' each still holds a numeric string after the reset.
                tbESummaryProg.Text = "0"
                tbESummaryProm.Text = "0"
                tbESummaryMP.Text = "0"
                tbESummaryEP.Text = "0"

                'blank Retention
                cbERetentionNo.Checked = False
                ' Both retention boxes end unchecked, so neither answer is recorded.
                cbERetentionYes.Checked = False

                'recalc avg trait total
                tbEIndTraitAvg.Text = CalcEvalIndTrait()
            Else
                ' On Cancel nothing above has been touched. The box is unchecked again and focus
                ' returns to it, so only bIsDirty differs from the state before the click.
                cbENOB.Checked = False
                cbENOB.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as blocks 25 to 30 and 42: mark the form dirty, then replace the text with its
    ''' trimmed, upper-cased form, so "  abc1 " becomes "ABC1". The flag is set on every leave, even
    ''' when nothing was typed.
    ''' </summary>
    Private Sub tbEPhysicalReadiness_Leave(sender As Object, e As System.EventArgs) Handles tbEPhysicalReadiness.Leave
        'Blk 24 - PFA/PFT

        bIsDirty = True

        'convert all characters to UPPERCASE
        tbEPhysicalReadiness.Text = UCase(Trim(tbEPhysicalReadiness.Text))
    End Sub

    ''' <summary>
    ''' Trim removes only spaces, so tabs or line breaks pasted at either end stay in the text.
    ''' </summary>
    Private Sub tbEReportingSenior_Leave(sender As Object, e As System.EventArgs) Handles tbEReportingSenior.Leave
        'Blk 25 - Reporting Senior

        bIsDirty = True

        'convert all characters to UPPERCASE
        tbEReportingSenior.Text = UCase(Trim(tbEReportingSenior.Text))
    End Sub

    ''' <summary>
    ''' Leaving the box always writes the text back, even if it was already upper case.
    ''' </summary>
    Private Sub tbERSGrade_Leave(sender As Object, e As System.EventArgs) Handles tbERSGrade.Leave
        'Blk 26 - Rank/Grade of Reporting Senior

        bIsDirty = True

        'convert all characters to UPPERCASE
        tbERSGrade.Text = UCase(Trim(tbERSGrade.Text))
    End Sub

    ''' <summary>
    ''' Same trim and upper-case step as the other single-line blocks.
    ''' </summary>
    Private Sub tbERSDesig_Leave(sender As Object, e As System.EventArgs) Handles tbERSDesig.Leave
        'Blk 27 - Designator of Reporting Senior

        bIsDirty = True

        'convert all characters to UPPERCASE
        tbERSDesig.Text = UCase(Trim(tbERSDesig.Text))
    End Sub

    ''' <summary>
    ''' Same trim and upper-case step, applied each time focus leaves.
    ''' </summary>
    Private Sub tbERSTitle_Leave(sender As Object, e As System.EventArgs) Handles tbERSTitle.Leave
        'Blk 28 - Occupational Title of Reporting Senior

        bIsDirty = True

        'convert all characters to UPPERCASE
        tbERSTitle.Text = UCase(Trim(tbERSTitle.Text))
    End Sub

    ''' <summary>
    ''' Same trim and upper-case step; an empty box stays empty but still marks the form dirty.
    ''' </summary>
    Private Sub tbERSUIC_Leave(sender As Object, e As System.EventArgs) Handles tbERSUIC.Leave
        'Blk 29 - UIC

        bIsDirty = True

        'convert all characters to UPPERCASE
        tbERSUIC.Text = UCase(Trim(tbERSUIC.Text))
    End Sub

    ''' <summary>
    ''' Cuts the achievements text back to three lines when focus leaves. The code uses the &amp;HBA
    ''' reply as the number of lines. It uses the &amp;HBB reply, given cutLine, as the character
    ''' index where zero-based line cutLine starts, that is, the fourth line. Everything from there
    ''' to the end is selected and replaced with nothing.
    ''' </summary>
    Private Sub tbEAchievements_Leave(sender As Object, e As System.EventArgs) Handles tbEAchievements.Leave
        Dim lineCount As Long = 0&
        Dim startPos As Integer = 0
        Dim length As Integer = 0
        Dim cutLine As Integer = 3

        bIsDirty = True

        'trap more than 3 lines typed in
        length = Len(tbEAchievements.Text)
        lineCount = SendMessage(tbEAchievements.Handle, &HBA, 0&, 0&)
        If lineCount > cutLine Then
            ' Worked example: lines "AB", "CD", "EF", "GH" joined by CR LF make 14 characters, and
            ' the fourth line starts at index 12. The selection is 12 plus 2 characters ("GH"),
            ' and the kept text ends with "EF" and its line break.
            startPos = SendMessage(tbEAchievements.Handle, &HBB, cutLine, 0&)
            ' A reply of zero or less leaves the text whole.
            If startPos > 0 Then
                tbEAchievements.SelectionStart = startPos
                tbEAchievements.SelectionLength = length - startPos
                tbEAchievements.SelectedText = Nothing
            End If
        End If

        ' The warning label is hidden once truncation has been tried, even when the guard above
        ' skipped the cut.
        lblBlock28.Visible = False
    End Sub

    ''' <summary>
    ''' Runs on every edit, including the deletion made by the Leave handler. It only toggles the
    ''' warning label and never removes text, so the user can type past the limit until focus
    ''' leaves.
    ''' </summary>
    Private Sub tbEAchievements_TextChanged(sender As Object, e As System.EventArgs) Handles tbEAchievements.TextChanged
        'displays error message if more than limit of lines typed in
        Dim lineCount As Long = 0&

        lineCount = SendMessage(tbEAchievements.Handle, &HBA, 0&, 0&)
        ' This limit of 3 matches cutLine in the Leave handler; changing one without the other
        ' makes the label and the truncation disagree.
        If lineCount > 3 Then
            lblBlock28.Visible = True
        Else
            lblBlock28.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same trim and upper-case step as the other single-line blocks.
    ''' </summary>
    Private Sub tbEPrimaryDuty_Leave(sender As Object, e As System.EventArgs) Handles tbEPrimaryDuty.Leave
        'Blk 30 - Primary Technical and/or Admin Duty

        bIsDirty = True

        'convert all characters to UPPERCASE
        tbEPrimaryDuty.Text = UCase(Trim(tbEPrimaryDuty.Text))
    End Sub

    ''' <summary>
    ''' Trim first strips padding added on an earlier entry, because Leave does not remove it, so
    ''' re-entering never stacks spaces. "   DUTY" becomes "DUTY" and then 21 spaces plus "DUTY"
    ''' every time.
    ''' </summary>
    Private Sub tbEDuties_Enter(sender As Object, e As System.EventArgs) Handles tbEDuties.Enter
        'blocks out any assuming responsibilty stuff and just shows the duties listed by the RS
        tbEDuties.Text = Space(21) & Trim(tbEDuties.Text)
        ' The caret lands right after the padding of 21 spaces.
        tbEDuties.SelectionStart = 21
    End Sub

    ''' <summary>
    ''' Same truncation as the achievements box but keeping four lines. The text is measured with
    ''' the 21-space prefix added on Enter, so the prefix counts toward the first line.
    ''' </summary>
    Private Sub tbEDuties_Leave(sender As Object, e As System.EventArgs) Handles tbEDuties.Leave
        Dim lineCount As Long = 0&
        Dim startPos As Integer = 0
        Dim length As Integer = 0
        Dim cutLine As Integer = 4

        bIsDirty = True

        'make sure only 4 lines typed in
        length = Len(tbEDuties.Text)
        lineCount = SendMessage(tbEDuties.Handle, &HBA, 0&, 0&)
        If lineCount > cutLine Then
            ' With cutLine 4 the cut point is the start of the fifth line; five lines of text keep
            ' the first four and the break after the fourth.
            startPos = SendMessage(tbEDuties.Handle, &HBB, cutLine, 0&)
            If startPos > 0 Then
                tbEDuties.SelectionStart = startPos
                tbEDuties.SelectionLength = length - startPos
                tbEDuties.SelectedText = Nothing
            End If
        End If

        ' Hidden after the cut, matching the achievements handler.
        lblBlock29.Visible = False
    End Sub

    Private Sub tbEDuties_TextChanged(sender As Object, e As System.EventArgs) Handles tbEDuties.TextChanged
        'displays error message if more than limit of lines typed in
        Dim lineCount As Long = 0&

        lineCount = SendMessage(tbEDuties.Handle, &HBA, 0&, 0&)
        ' Must stay equal to cutLine in tbEDuties_Leave so the label appears exactly when Leave
        ' would cut text.
        If lineCount > 4 Then
            lblBlock29.Visible = True
        Else
            lblBlock29.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same trim and upper-case step; the counselor name is not copied anywhere else.
    ''' </summary>
    Private Sub tbECounselor_Leave(sender As Object, e As System.EventArgs) Handles tbECounselor.Leave
        'Blk 42 - Counselor Name

        bIsDirty = True

        'convert all characters to UPPERCASE
        tbECounselor.Text = UCase(Trim(tbECounselor.Text))
    End Sub

    ''' <summary>
    ''' Clearing scores 1 to 5 leaves the NOB box as the click set it. Clicking an already checked
    ''' NOB box therefore unchecks it and leaves the group with no mark at all.
    ''' </summary>
    Private Sub cbEProfNOB_Click(sender As System.Object, e As System.EventArgs) Handles cbEProfNOB.Click
        bIsDirty = True

        cbEProf1.Checked = False
        cbEProf2.Checked = False
        cbEProf3.Checked = False
        cbEProf4.Checked = False
        cbEProf5.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' Clears NOB and the other four scores, so at most one box in the group is checked. The click
    ''' toggles the box itself, so clicking a score that is already checked leaves the group empty
    ''' rather than keeping it.
    ''' </summary>
    Private Sub cbEProf1_Click(sender As System.Object, e As System.EventArgs) Handles cbEProf1.Click
        bIsDirty = True

        cbEProfNOB.Checked = False
        cbEProf2.Checked = False
        cbEProf3.Checked = False
        cbEProf4.Checked = False
        cbEProf5.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEProf2_Click(sender As System.Object, e As System.EventArgs) Handles cbEProf2.Click
        bIsDirty = True

        cbEProfNOB.Checked = False
        cbEProf1.Checked = False
        cbEProf3.Checked = False
        cbEProf4.Checked = False
        cbEProf5.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEProf3_Click(sender As System.Object, e As System.EventArgs) Handles cbEProf3.Click
        bIsDirty = True

        cbEProfNOB.Checked = False
        cbEProf1.Checked = False
        cbEProf2.Checked = False
        cbEProf4.Checked = False
        cbEProf5.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEProf4_Click(sender As System.Object, e As System.EventArgs) Handles cbEProf4.Click
        bIsDirty = True

        cbEProfNOB.Checked = False
        cbEProf1.Checked = False
        cbEProf2.Checked = False
        cbEProf3.Checked = False
        cbEProf5.Checked = False
        ' For example, clicking 4 while 2 is checked leaves only 4 checked. The average is
        ' recomputed after the group has settled.
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEProf5_Click(sender As System.Object, e As System.EventArgs) Handles cbEProf5.Click
        bIsDirty = True

        cbEProfNOB.Checked = False
        cbEProf1.Checked = False
        cbEProf2.Checked = False
        cbEProf3.Checked = False
        cbEProf4.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' The Qual group follows the same rule as Prof: a NOB click clears the five scores and may
    ''' leave the group empty.
    ''' </summary>
    Private Sub cbEQualNOB_Click(sender As System.Object, e As System.EventArgs) Handles cbEQualNOB.Click
        bIsDirty = True

        cbEQual1.Checked = False
        cbEQual2.Checked = False
        cbEQual3.Checked = False
        cbEQual4.Checked = False
        cbEQual5.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' Each score handler lists the other five boxes of its own group, so adding a box to a group
    ''' means editing all six handlers.
    ''' </summary>
    Private Sub cbEQual1_Click(sender As System.Object, e As System.EventArgs) Handles cbEQual1.Click
        bIsDirty = True

        cbEQualNOB.Checked = False
        cbEQual2.Checked = False
        cbEQual3.Checked = False
        cbEQual4.Checked = False
        cbEQual5.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEQual2_Click(sender As System.Object, e As System.EventArgs) Handles cbEQual2.Click
        bIsDirty = True

        cbEQualNOB.Checked = False
        cbEQual1.Checked = False
        cbEQual3.Checked = False
        cbEQual4.Checked = False
        cbEQual5.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEQual3_Click(sender As System.Object, e As System.EventArgs) Handles cbEQual3.Click
        bIsDirty = True

        cbEQualNOB.Checked = False
        cbEQual1.Checked = False
        cbEQual2.Checked = False
        cbEQual4.Checked = False
        cbEQual5.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEQual4_Click(sender As System.Object, e As System.EventArgs) Handles cbEQual4.Click
        bIsDirty = True

        cbEQualNOB.Checked = False
        cbEQual1.Checked = False
        cbEQual2.Checked = False
        cbEQual3.Checked = False
        cbEQual5.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEQual5_Click(sender As System.Object, e As System.EventArgs) Handles cbEQual5.Click
        bIsDirty = True

        cbEQualNOB.Checked = False
        cbEQual1.Checked = False
        cbEQual2.Checked = False
        cbEQual3.Checked = False
        cbEQual4.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' EO group NOB box: clears scores 1 to 5, then recomputes the average.
    ''' </summary>
    Private Sub cbEEONOB_Click(sender As System.Object, e As System.EventArgs) Handles cbEEONOB.Click
        bIsDirty = True

        cbEEO1.Checked = False
        cbEEO2.Checked = False
        cbEEO3.Checked = False
        cbEEO4.Checked = False
        cbEEO5.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' Same mutual clearing as the other groups, limited to the EO boxes.
    ''' </summary>
    Private Sub cbEEO1_Click(sender As System.Object, e As System.EventArgs) Handles cbEEO1.Click
        bIsDirty = True

        cbEEONOB.Checked = False
        cbEEO2.Checked = False
        cbEEO3.Checked = False
        cbEEO4.Checked = False
        cbEEO5.Checked = False
        'recalc avg trait total
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEEO2_Click(sender As System.Object, e As System.EventArgs) Handles cbEEO2.Click
        bIsDirty = True

        cbEEONOB.Checked = False
        cbEEO1.Checked = False
        cbEEO3.Checked = False
        cbEEO4.Checked = False
        cbEEO5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEEO3_Click(sender As System.Object, e As System.EventArgs) Handles cbEEO3.Click
        bIsDirty = True

        cbEEONOB.Checked = False
        cbEEO1.Checked = False
        cbEEO2.Checked = False
        cbEEO4.Checked = False
        cbEEO5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEEO4_Click(sender As System.Object, e As System.EventArgs) Handles cbEEO4.Click
        bIsDirty = True

        cbEEONOB.Checked = False
        cbEEO1.Checked = False
        cbEEO2.Checked = False
        cbEEO3.Checked = False
        cbEEO5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEEO5_Click(sender As System.Object, e As System.EventArgs) Handles cbEEO5.Click
        bIsDirty = True

        cbEEONOB.Checked = False
        cbEEO1.Checked = False
        cbEEO2.Checked = False
        cbEEO3.Checked = False
        cbEEO4.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' Mil group NOB box, with the same clearing and recompute as the other NOB handlers.
    ''' </summary>
    Private Sub cbEMilNOB_Click(sender As System.Object, e As System.EventArgs) Handles cbEMilNOB.Click
        bIsDirty = True

        cbEMil1.Checked = False
        cbEMil2.Checked = False
        cbEMil3.Checked = False
        cbEMil4.Checked = False
        cbEMil5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' Clicking a score box clears the other Mil boxes; no other group is affected.
    ''' </summary>
    Private Sub cbEMil1_Click(sender As System.Object, e As System.EventArgs) Handles cbEMil1.Click
        bIsDirty = True

        cbEMilNOB.Checked = False
        cbEMil2.Checked = False
        cbEMil3.Checked = False
        cbEMil4.Checked = False
        cbEMil5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEMil2_Click(sender As System.Object, e As System.EventArgs) Handles cbEMil2.Click
        bIsDirty = True

        cbEMilNOB.Checked = False
        cbEMil1.Checked = False
        cbEMil3.Checked = False
        cbEMil4.Checked = False
        cbEMil5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEMil3_Click(sender As System.Object, e As System.EventArgs) Handles cbEMil3.Click
        bIsDirty = True

        cbEMilNOB.Checked = False
        cbEMil1.Checked = False
        cbEMil2.Checked = False
        cbEMil4.Checked = False
        cbEMil5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEMil4_Click(sender As System.Object, e As System.EventArgs) Handles cbEMil4.Click
        bIsDirty = True

        cbEMilNOB.Checked = False
        cbEMil1.Checked = False
        cbEMil2.Checked = False
        cbEMil3.Checked = False
        cbEMil5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEMil5_Click(sender As System.Object, e As System.EventArgs) Handles cbEMil5.Click
        bIsDirty = True

        cbEMilNOB.Checked = False
        cbEMil1.Checked = False
        cbEMil2.Checked = False
        cbEMil3.Checked = False
        cbEMil4.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' PA group NOB box: the five PA scores are cleared before the average is recomputed.
    ''' </summary>
    Private Sub cbEPANOB_Click(sender As System.Object, e As System.EventArgs) Handles cbEPANOB.Click
        bIsDirty = True

        cbEPA1.Checked = False
        cbEPA2.Checked = False
        cbEPA3.Checked = False
        cbEPA4.Checked = False
        cbEPA5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' Same single-mark rule within the PA group.
    ''' </summary>
    Private Sub cbEPA1_Click(sender As System.Object, e As System.EventArgs) Handles cbEPA1.Click
        bIsDirty = True

        cbEPANOB.Checked = False
        cbEPA2.Checked = False
        cbEPA3.Checked = False
        cbEPA4.Checked = False
        cbEPA5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEPA2_Click(sender As System.Object, e As System.EventArgs) Handles cbEPA2.Click
        bIsDirty = True

        cbEPANOB.Checked = False
        cbEPA1.Checked = False
        cbEPA3.Checked = False
        cbEPA4.Checked = False
        cbEPA5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEPA3_Click(sender As System.Object, e As System.EventArgs) Handles cbEPA3.Click
        bIsDirty = True

        cbEPANOB.Checked = False
        cbEPA1.Checked = False
        cbEPA2.Checked = False
        cbEPA4.Checked = False
        cbEPA5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEPA4_Click(sender As System.Object, e As System.EventArgs) Handles cbEPA4.Click
        bIsDirty = True

        cbEPANOB.Checked = False
        cbEPA1.Checked = False
        cbEPA2.Checked = False
        cbEPA3.Checked = False
        cbEPA5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbEPA5_Click(sender As System.Object, e As System.EventArgs) Handles cbEPA5.Click
        bIsDirty = True

        cbEPANOB.Checked = False
        cbEPA1.Checked = False
        cbEPA2.Checked = False
        cbEPA3.Checked = False
        cbEPA4.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' Length is tested on the untrimmed text, so a name made only of spaces passes, becomes ""
    ''' after Trim, and that empty string is copied to tbEName1. A truly empty box changes nothing
    ''' and does not mark the form dirty.
    ''' </summary>
    Private Sub tbEName2_Leave(sender As Object, e As System.EventArgs) Handles tbEName2.Leave
        'Blk 44 - Reported On member's name

        If Len(tbEName2.Text) > 0 Then
            bIsDirty = True

            'convert all characters to UPPERCASE
            tbEName2.Text = UCase(Trim(tbEName2.Text))

            'need to store value in page 1
            tbEName1.Text = tbEName2.Text
        End If
    End Sub

    ''' <summary>
    ''' Blank or all-space input is skipped entirely, because this test trims first. tbERate1 keeps
    ''' its old value and bIsDirty is not set.
    ''' </summary>
    Private Sub tbERate2_Leave(sender As Object, e As System.EventArgs) Handles tbERate2.Leave
        'Blk 45 - Reported On member's Rank/Rate

        Dim tmpVal As String

        If Len(Trim(tbERate2.Text)) > 0 Then
            bIsDirty = True

            'convert all characters to UPPERCASE
            tbERate2.Text = UCase(Trim(tbERate2.Text))

            'need to store value in page 1
            tbERate1.Text = tbERate2.Text

            'trap last letter of rate
            tmpVal = Mid(tbERate2.Text, Len(tbERate2.Text), 1)
            ' Only the last character of the upper-cased rate is checked, taken by Mid starting at
            ' Len(text), which is at least 1 here. "ET2" ends in "2" and passes; "ETX" ends in "X"
            ' and fails.
            Select Case tmpVal
                'make sure rating is valid
                Case "R", "A", "N", "3", "2", "1"
                    ' ValFlag is a form-level flag where True means the rate is invalid, and it
                    ' keeps its value after this handler returns.
                    ValFlag = False

                Case Else
                    ValFlag = True
            End Select

            ' The value has already been copied to tbERate1 before this check. On failure focus
            ' goes back to tbERate2, but neither box is cleared.
            If ValFlag = True Then
                MsgBox("Invalid Rank/Rate, please correct", MsgBoxStyle.Critical, "NavFit98A Error")
                tbERate2.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' No emptiness check here, unlike the name and rate handlers. Clearing this box also clears
    ''' tbEDesig1, and the form is always marked dirty.
    ''' </summary>
    Private Sub tbEDesig2_Leave(sender As Object, e As System.EventArgs) Handles tbEDesig2.Leave
        'Blk 46 - Reported On member's Designator

        bIsDirty = True

        'convert all characters to UPPERCASE
        tbEDesig2.Text = UCase(Trim(tbEDesig2.Text))

        'need to store value in page 1
        tbEDesig1.Text = tbEDesig2.Text
    End Sub

    ''' <summary>
    ''' The SSN is copied exactly as typed, with no trimming or upper-casing.
    ''' </summary>
    Private Sub tbESSN2_Leave(sender As Object, e As System.EventArgs) Handles tbESSN2.Leave
        'Blk 47 - Reported On member's SSN

        bIsDirty = True

        'need to store value in page 1
        tbESSN1.Text = tbESSN2.Text
    End Sub

    ''' <summary>
    ''' Team group NOB box: clears its five scores and recomputes the average.
    ''' </summary>
    Private Sub cbETeamNOB_Click(sender As System.Object, e As System.EventArgs) Handles cbETeamNOB.Click
        bIsDirty = True

        cbETeam1.Checked = False
        cbETeam2.Checked = False
        cbETeam3.Checked = False
        cbETeam4.Checked = False
        cbETeam5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' Same single-mark rule within the Team group.
    ''' </summary>
    Private Sub cbETeam1_Click(sender As System.Object, e As System.EventArgs) Handles cbETeam1.Click
        bIsDirty = True

        cbETeamNOB.Checked = False
        cbETeam2.Checked = False
        cbETeam3.Checked = False
        cbETeam4.Checked = False
        cbETeam5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbETeam2_Click(sender As System.Object, e As System.EventArgs) Handles cbETeam2.Click
        bIsDirty = True

        cbETeamNOB.Checked = False
        cbETeam1.Checked = False
        cbETeam3.Checked = False
        cbETeam4.Checked = False
        cbETeam5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbETeam3_Click(sender As System.Object, e As System.EventArgs) Handles cbETeam3.Click
        bIsDirty = True

        cbETeamNOB.Checked = False
        cbETeam1.Checked = False
        cbETeam2.Checked = False
        cbETeam4.Checked = False
        cbETeam5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbETeam4_Click(sender As System.Object, e As System.EventArgs) Handles cbETeam4.Click
        bIsDirty = True

        cbETeamNOB.Checked = False
        cbETeam1.Checked = False
        cbETeam2.Checked = False
        cbETeam3.Checked = False
        cbETeam5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbETeam5_Click(sender As System.Object, e As System.EventArgs) Handles cbETeam5.Click
        bIsDirty = True

        cbETeamNOB.Checked = False
        cbETeam1.Checked = False
        cbETeam2.Checked = False
        cbETeam3.Checked = False
        cbETeam4.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' Lead group NOB box, the last of the seven groups that cbENOB also forces to NOB.
    ''' </summary>
    Private Sub cbELeadNOB_Click(sender As System.Object, e As System.EventArgs) Handles cbELeadNOB.Click
        bIsDirty = True

        cbELead1.Checked = False
        cbELead2.Checked = False
        cbELead3.Checked = False
        cbELead4.Checked = False
        cbELead5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' Same single-mark rule within the Lead group; each click ends with the average recomputed.
    ''' </summary>
    Private Sub cbELead1_Click(sender As System.Object, e As System.EventArgs) Handles cbELead1.Click
        bIsDirty = True

        cbELeadNOB.Checked = False
        cbELead2.Checked = False
        cbELead3.Checked = False
        cbELead4.Checked = False
        cbELead5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbELead2_Click(sender As System.Object, e As System.EventArgs) Handles cbELead2.Click
        bIsDirty = True

        cbELeadNOB.Checked = False
        cbELead1.Checked = False
        cbELead3.Checked = False
        cbELead4.Checked = False
        cbELead5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbELead3_Click(sender As System.Object, e As System.EventArgs) Handles cbELead3.Click
        bIsDirty = True

        cbELeadNOB.Checked = False
        cbELead1.Checked = False
        cbELead2.Checked = False
        cbELead4.Checked = False
        cbELead5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbELead4_Click(sender As System.Object, e As System.EventArgs) Handles cbELead4.Click
        bIsDirty = True

        cbELeadNOB.Checked = False
        cbELead1.Checked = False
        cbELead2.Checked = False
        cbELead3.Checked = False
        cbELead5.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    Private Sub cbELead5_Click(sender As System.Object, e As System.EventArgs) Handles cbELead5.Click
        bIsDirty = True

        cbELeadNOB.Checked = False
        cbELead1.Checked = False
        cbELead2.Checked = False
        cbELead3.Checked = False
        cbELead4.Checked = False
        tbEIndTraitAvg.Text = CalcEvalIndTrait()
    End Sub

    ''' <summary>
    ''' Keeps two lines, then trims and upper-cases what is left, so the upper-casing applies only
    ''' to the kept text. Trim removes only spaces, so a line break left at the end of the second
    ''' line stays.
    ''' </summary>
    Private Sub tbERecommendA_Leave(sender As Object, e As System.EventArgs) Handles tbERecommendA.Leave
        'Blk 48 - Career Recommendation for Reported On member

        Dim lineCount As Long = 0&
        Dim startPos As Integer = 0
        Dim length As Integer = 0
        Dim cutLine As Integer = 2

        bIsDirty = True

        'make sure only 2 lines are typed in
        length = Len(tbERecommendA.Text)
        lineCount = SendMessage(tbERecommendA.Handle, &HBA, 0&, 0&)
        If lineCount > cutLine Then
            ' With cutLine 2 the cut point is the start of the third line.
            startPos = SendMessage(tbERecommendA.Handle, &HBB, cutLine, 0&)
            If startPos > 0 Then
                tbERecommendA.SelectionStart = startPos
                tbERecommendA.SelectionLength = length - startPos
                tbERecommendA.SelectedText = Nothing
            End If
        End If

        'convert all characters to UPPERCASE
        tbERecommendA.Text = UCase(Trim(tbERecommendA.Text))
    End Sub

    ''' <summary>
    ''' The two recommendation boxes are limited separately, each to two lines. cbENOB empties both
    ''' of them.
    ''' </summary>
    Private Sub tbERecommendB_Leave(sender As Object, e As System.EventArgs) Handles tbERecommendB.Leave
        Dim lineCount As Long = 0&
        Dim startPos As Integer = 0
        Dim length As Integer = 0
        Dim cutLine As Integer = 2

        bIsDirty = True

        'make sure only 2 lines are typed in
        length = Len(tbERecommendB.Text)
        lineCount = SendMessage(tbERecommendB.Handle, &HBA, 0&, 0&)
        If lineCount > cutLine Then
            startPos = SendMessage(tbERecommendB.Handle, &HBB, cutLine, 0&)
            If startPos > 0 Then
                tbERecommendB.SelectionStart = startPos
                tbERecommendB.SelectionLength = length - startPos
                tbERecommendB.SelectedText = Nothing
            End If
        End If

        'convert all characters to UPPERCASE
        tbERecommendB.Text = UCase(Trim(tbERecommendB.Text))
    End Sub

    ''' <summary>
    ''' Keeps up to 18 lines. Unlike the recommendation boxes, the text is neither trimmed nor
    ''' upper-cased, so it stays as typed.
    ''' </summary>
    Private Sub tbEComments_Leave(sender As Object, e As System.EventArgs) Handles tbEComments.Leave
        'Blk 43 - Comments on Promotion Potential

        Dim lineCount As Long = 0&
        Dim startPos As Integer = 0
        Dim length As Integer = 0
        Dim cutLine As Integer = 18

        bIsDirty = True

        'make sure only 18 lines are typed in
        length = Len(tbEComments.Text)
        lineCount = SendMessage(tbEComments.Handle, &HBA, 0&, 0&)
        If lineCount > cutLine Then
            startPos = SendMessage(tbEComments.Handle, &HBB, cutLine, 0&)
            If startPos > 0 Then
                tbEComments.SelectionStart = startPos
                tbEComments.SelectionLength = length - startPos
                tbEComments.SelectedText = Nothing
            End If
        End If

        ' Hidden after the cut attempt, even when no text was removed.
        lblBlock43.Visible = False
    End Sub

End Class
