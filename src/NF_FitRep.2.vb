Option Strict Off
Option Explicit On
Partial Public Class NF_FitRep
	Inherits System.Windows.Forms.Form
	
	Private Sub cbFNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFNOB.Click
		
		'set file changed flag
		bIsDirty = True
		
		'user checking NOB checkbox will place a 'NOB' in every trait along with the Primary duty
		If cbFNOB.Checked = True Then
			' Click is raised after the box has already toggled, so Checked = True here means the
			' user has just ticked it. Unticking NOB changes nothing else on the form.
			Dim iAns As Integer = MsgBox("By marking Blk 16/Blk 42 (NOB), will force Blks 33-39 (all traits) to be marked NOB and Blk 40 (Screen Recommendations), and Blk 43 (Summary) to be blanked. Is this ok?", MsgBoxStyle.OkCancel, "Block 16 - NOB")
			' MsgBox returns 1 for OK and 2 for Cancel. Any answer other than OK, including
			' closing the dialog, goes to the Else branch.
			If iAns = 1 Then 'ok
				
				'set profesionalism box for NOB
				cbFProfNOB.Checked = True
				' NOB counts as a sixth choice for each trait. Every grade box 1-5 is cleared so
				' that each trait ends up with exactly one mark. The same pattern repeats for all
				' seven traits below.
				cbFProf1.Checked = False
				cbFProf2.Checked = False
				cbFProf3.Checked = False
				cbFProf4.Checked = False
				cbFProf5.Checked = False
				
				'set mgt of info resources for NOB
				cbFMISNOB.Checked = True
				cbFMIS1.Checked = False
				cbFMIS2.Checked = False
				cbFMIS3.Checked = False
				cbFMIS4.Checked = False
				cbFMIS5.Checked = False

				'set EO/EEO for NOB
				cbFEONOB.Checked = True
				cbFEO1.Checked = False
				cbFEO2.Checked = False
				cbFEO3.Checked = False
				cbFEO4.Checked = False
				cbFEO5.Checked = False

				'set military bearing for NOB
				cbFMILNOB.Checked = True
				cbFMIL1.Checked = False
				cbFMIL2.Checked = False
				cbFMIL3.Checked = False
				cbFMIL4.Checked = False
				cbFMIL5.Checked = False

				'set TAC/SCSC for NOB
				cbFTACNOB.Checked = True
				cbFTAC1.Checked = False
				cbFTAC2.Checked = False
				cbFTAC3.Checked = False
				cbFTAC4.Checked = False
				cbFTAC5.Checked = False

				'set team building & CRM
				cbFTeamNOB.Checked = True
				cbFTeam1.Checked = False
				cbFTeam2.Checked = False
				cbFTeam3.Checked = False
				cbFTeam4.Checked = False
				cbFTeam5.Checked = False
				
				'set leadership (FITDW) for NOB
				cbFLeadNOB.Checked = True
				cbFLead1.Checked = False
				cbFLead2.Checked = False
				cbFLead3.Checked = False
				cbFLead4.Checked = False
				cbFLead5.Checked = False
				
				'place NOB in recommendation for promotion area
				cbFPromRecNOB.CheckState = System.Windows.Forms.CheckState.Checked
				cbFPromRecSP.CheckState = System.Windows.Forms.CheckState.Unchecked
				cbFPromRecProg.CheckState = System.Windows.Forms.CheckState.Unchecked
				cbFPromRecProm.CheckState = System.Windows.Forms.CheckState.Unchecked
				cbFPromRecMP.CheckState = System.Windows.Forms.CheckState.Unchecked
				cbFPromRecEP.CheckState = System.Windows.Forms.CheckState.Unchecked
				
				'blank the screen recommendations
				tbFRecommendA.Text = ""
				tbFRecommendB.Text = ""
				
				'set summary to '0'
				tbFSummarySP.Text = "0"
				tbFSummaryProg.Text = "0"
				tbFSummaryProm.Text = "0"
				tbFSummaryMP.Text = "0"
				tbFSummaryEP.Text = "0"
				
				'recalculate the individual trait average
				tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
			Else
				'dont want to blank sections, turn off NOB checkbox
				cbFNOB.Checked = False
				cbFNOB.Focus()
			End If
		End If
		
	End Sub

	''' <summary>
	''' Concurrent and OpsCdr exclude each other. Clicking either one clears the other, even when
	''' the click unticks the box itself, so both can end up unchecked.
	''' </summary>
	Private Sub cbFConcurrent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFConcurrent.Click
		'set file changed flag
		bIsDirty = True
		'make sure that OPSCDR is not selected
		cbFOpsCdr.Checked = False
	End Sub

	Private Sub cbFOpsCdr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFOpsCdr.Click
		'set file changed flag
		bIsDirty = True
		'make sure that Concurrent is not selected
		cbFConcurrent.Checked = False
	End Sub
	
	''' <summary>
	''' This runs on every Leave, so the form is marked dirty even when the text was not changed.
	''' Trim also drops trailing spaces before the text is capitalised.
	''' </summary>
	Private Sub tbFPhysicalReadiness_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFPhysicalReadiness.Leave
		'set file changed flag
		bIsDirty = True
		'convert text to all caps
		tbFPhysicalReadiness.Text = UCase(Trim(tbFPhysicalReadiness.Text))
	End Sub
	
	Private Sub tbFReportingSenior_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFReportingSenior.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbFReportingSenior.Text = UCase(Trim(tbFReportingSenior.Text))
	End Sub
	
	Private Sub tbFRSGrade_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFRSGrade.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbFRSGrade.Text = UCase(Trim(tbFRSGrade.Text))
	End Sub
	
	Private Sub tbFRSDesig_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFRSDesig.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbFRSDesig.Text = UCase(Trim(tbFRSDesig.Text))
	End Sub
	
	Private Sub tbFRSTitle_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFRSTitle.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbFRSTitle.Text = UCase(Trim(tbFRSTitle.Text))
	End Sub
	
	Private Sub tbFRSUIC_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFRSUIC.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbFRSUIC.Text = UCase(Trim(tbFRSUIC.Text))
	End Sub
	
	
	''' <summary>
	''' Cuts the text back to its first three displayed lines. Everything from the start of the
	''' fourth line to the end is deleted without asking.
	''' </summary>
	Private Sub tbFAchievements_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFAchievements.Leave
		Dim lngResult As Long
		Dim intCharComp As Integer
		Dim intContLoc As Integer
		Dim TotalLines As Integer
		
		'setting lngResult = number of lines in textbox for word wrap's changing of lines
		'intCharComp now holds the number of characters in the text box valued throughout for comparison
		'set file changed flag
		bIsDirty = True
		
		' EM_GETLINECOUNT counts lines as wrapped on screen, not line breaks in the text. This
		' means the limit depends on the box's width and font. An empty box reports 1 line.
		TotalLines = 3 'absolute maximum this field can wrap to, greater than 3 lines = big trouble, warn user
		
		' The length is read before anything is removed, so it marks the end of the range to
		' delete.
		intCharComp = Len(tbFAchievements.Text)
		lngResult = SendMessage(tbFAchievements.Handle, EM_GETLINECOUNT, 0, 0)
		If lngResult > TotalLines Then
			'Text exceeds the maximum number of lines.
			intContLoc = SendMessage(tbFAchievements.Handle, EM_LINEINDEX, TotalLines, 0)
			' The message returns -1 when that line does not exist, and this guard skips the cut
			' in that case.
			If intContLoc > 0 Then
				'removes chars starting with intContLoc and ends with intCharComp
				tbFAchievements.SelectionStart = intContLoc
				tbFAchievements.SelectionLength = intCharComp - intContLoc
				' Replacing the selection raises TextChanged, which recounts the lines.
				tbFAchievements.SelectedText = vbNullString
			End If
		End If
		
		'always reset warning display flag, it will be acted upon from event trigger
		lblBlock28.Visible = False
		
	End Sub

	''' <summary>
	''' The limit of 3 here must match TotalLines in the Leave handler. Otherwise the warning and
	''' the cut disagree.
	''' </summary>
	Private Sub tbFAchievements_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFAchievements.TextChanged
		Dim lngResult As Long
		
		lngResult = SendMessage(tbFAchievements.Handle, EM_GETLINECOUNT, 0, 0)
		
		If lngResult > 3 Then
			lblBlock28.Visible = True 'warn extensively that user has entered far too many lines
		Else
			lblBlock28.Visible = False
		End If
		
	End Sub
	
	Private Sub tbFPrimaryDuty_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFPrimaryDuty.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbFPrimaryDuty.Text = UCase(Trim(tbFPrimaryDuty.Text))
	End Sub
	
	''' <summary>
	''' Trim removes any indent added on an earlier visit before 21 fresh spaces are prefixed, so
	''' the indent does not pile up. Example: 21 spaces plus "X" becomes exactly 21 spaces plus "X"
	''' again.
	''' </summary>
	Private Sub tbFDuties_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFDuties.Enter
		'reformat page to indent the text with leading spaces
		
		tbFDuties.Text = Space(21) & Trim(tbFDuties.Text)
		' This puts the caret at offset 21, right after the run of leading spaces.
		tbFDuties.SelectionStart = 21
		
	End Sub
	
	''' <summary>
	''' Leave does not strip the indent. The 21 spaces stay in the saved text and count toward the
	''' line limit of the first line.
	''' </summary>
	Private Sub tbFDuties_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFDuties.Leave
		Dim lngResult As Long
		Dim intCharComp As Integer
		Dim intContLoc As Integer
		Dim TotalLines As Integer
		
		'set file changed flag
		bIsDirty = True
		
		' Four displayed lines, including the indented first line.
		TotalLines = 4
		
		intCharComp = Len(tbFDuties.Text)
		lngResult = SendMessage(tbFDuties.Handle, EM_GETLINECOUNT, 0, 0)
		If lngResult > TotalLines Then
			'Text exceeds the maximum number of lines.
			intContLoc = SendMessage(tbFDuties.Handle, EM_LINEINDEX, TotalLines, 0)
			If intContLoc > 0 Then
				'removes chars starting with intContLoc and ends with intCharComp
				tbFDuties.SelectionStart = intContLoc
				tbFDuties.SelectionLength = intCharComp - intContLoc
				tbFDuties.SelectedText = vbNullString
			End If
		End If
		
		'always reset warning display flag, it will be acted upon from event trigger
		lblBlock29.Visible = False
	End Sub

	Private Sub tbFDuties_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFDuties.TextChanged
		Dim lngResult As Long
		
		lngResult = SendMessage(tbFDuties.Handle, EM_GETLINECOUNT, 0, 0)
		
		' The limit of 4 here must match TotalLines in the Leave handler.
		If lngResult > 4 Then
			lblBlock29.Visible = True 'warn extensively that user has entered far too many lines
		Else
			lblBlock29.Visible = False
		End If
		
	End Sub
	
	Private Sub tbFCounselor_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFCounselor.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbFCounselor.Text = UCase(Trim(tbFCounselor.Text))
	End Sub
	
	''' <summary>
	''' Ticking NOB clears the five grades of this trait. It leaves the report-wide NOB box as it
	''' is.
	''' </summary>
	Private Sub cbFProfNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFProfNOB.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFProf1.Checked = False
		cbFProf2.Checked = False
		cbFProf3.Checked = False
		cbFProf4.Checked = False
		cbFProf5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub

	''' <summary>
	''' The box has already toggled when Click fires. Clicking an already-ticked grade unticks it,
	''' the others are still cleared, and the trait is left with no mark at all.
	''' </summary>
	Private Sub cbFProf1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFProf1.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFProfNOB.Checked = False
		cbFProf2.Checked = False
		cbFProf3.Checked = False
		cbFProf4.Checked = False
		cbFProf5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFProf2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFProf2.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFProfNOB.Checked = False
		cbFProf1.Checked = False
		cbFProf3.Checked = False
		cbFProf4.Checked = False
		cbFProf5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFProf3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFProf3.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFProfNOB.Checked = False
		cbFProf1.Checked = False
		cbFProf2.Checked = False
		cbFProf4.Checked = False
		cbFProf5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFProf4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFProf4.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFProfNOB.Checked = False
		cbFProf1.Checked = False
		cbFProf2.Checked = False
		cbFProf3.Checked = False
		cbFProf5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub

	Private Sub cbFProf5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFProf5.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFProfNOB.Checked = False
		cbFProf1.Checked = False
		cbFProf2.Checked = False
		cbFProf3.Checked = False
		cbFProf4.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	''' <summary>
	''' Same six-way exclusion as professionalism: NOB plus grades 1-5, with at most one of them
	''' checked.
	''' </summary>
	Private Sub cbFEONOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFEONOB.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFEO1.Checked = False
		cbFEO2.Checked = False
		cbFEO3.Checked = False
		cbFEO4.Checked = False
		cbFEO5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFEO1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFEO1.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFEONOB.Checked = False
		cbFEO2.Checked = False
		cbFEO3.Checked = False
		cbFEO4.Checked = False
		cbFEO5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub

	Private Sub cbFEO2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFEO2.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFEONOB.Checked = False
		cbFEO1.Checked = False
		cbFEO3.Checked = False
		cbFEO4.Checked = False
		cbFEO5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub

	Private Sub cbFEO3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFEO3.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFEONOB.Checked = False
		cbFEO1.Checked = False
		cbFEO2.Checked = False
		cbFEO4.Checked = False
		cbFEO5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFEO4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFEO4.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFEONOB.Checked = False
		cbFEO1.Checked = False
		cbFEO2.Checked = False
		cbFEO3.Checked = False
		cbFEO5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFEO5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFEO5.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFEONOB.Checked = False
		cbFEO1.Checked = False
		cbFEO2.Checked = False
		cbFEO3.Checked = False
		cbFEO4.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	''' <summary>
	''' Same six-way exclusion as professionalism, for military bearing.
	''' </summary>
	Private Sub cbFMilNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFMILNOB.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFMIL1.Checked = False
		cbFMIL2.Checked = False
		cbFMIL3.Checked = False
		cbFMIL4.Checked = False
		cbFMIL5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFMil1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFMIL1.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFMILNOB.Checked = False
		cbFMIL2.Checked = False
		cbFMIL3.Checked = False
		cbFMIL4.Checked = False
		cbFMIL5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFMil2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFMIL2.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFMILNOB.Checked = False
		cbFMIL1.Checked = False
		cbFMIL3.Checked = False
		cbFMIL4.Checked = False
		cbFMIL5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFMil3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFMIL3.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFMILNOB.Checked = False
		cbFMIL1.Checked = False
		cbFMIL2.Checked = False
		cbFMIL4.Checked = False
		cbFMIL5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFMil4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFMIL4.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFMILNOB.Checked = False
		cbFMIL1.Checked = False
		cbFMIL2.Checked = False
		cbFMIL3.Checked = False
		cbFMIL5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFMil5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFMIL5.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFMILNOB.Checked = False
		cbFMIL1.Checked = False
		cbFMIL2.Checked = False
		cbFMIL3.Checked = False
		cbFMIL4.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub

	''' <summary>
	''' Same six-way exclusion as professionalism, for team building.
	''' </summary>
	Private Sub cbFTeamNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFTeamNOB.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFTeam1.Checked = False
		cbFTeam2.Checked = False
		cbFTeam3.Checked = False
		cbFTeam4.Checked = False
		cbFTeam5.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFTeam1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFTeam1.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFTeamNOB.Checked = False
		cbFTeam2.Checked = False
		cbFTeam3.Checked = False
		cbFTeam4.Checked = False
		cbFTeam5.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFTeam2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFTeam2.Click
		'set file changed flag
		bIsDirty = True

		'if user selects, turn off the other values of same trait
		cbFTeamNOB.Checked = False
		cbFTeam1.Checked = False
		cbFTeam3.Checked = False
		cbFTeam4.Checked = False
		cbFTeam5.Checked = False

		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFTeam3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFTeam3.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFTeamNOB.Checked = False
		cbFTeam1.Checked = False
		cbFTeam2.Checked = False
		cbFTeam4.Checked = False
		cbFTeam5.Checked = False

		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFTeam4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFTeam4.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFTeamNOB.Checked = False
		cbFTeam1.Checked = False
		cbFTeam2.Checked = False
		cbFTeam3.Checked = False
		cbFTeam5.Checked = False


		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFTeam5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFTeam5.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFTeamNOB.Checked = False
		cbFTeam1.Checked = False
		cbFTeam2.Checked = False
		cbFTeam3.Checked = False
		cbFTeam4.Checked = False

		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	''' <summary>
	''' Same six-way exclusion as professionalism, for information resources.
	''' </summary>
	Private Sub cbFMISNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFMISNOB.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFMIS1.Checked = False
		cbFMIS2.Checked = False
		cbFMIS3.Checked = False
		cbFMIS4.Checked = False
		cbFMIS5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFMIS1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFMIS1.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFMISNOB.Checked = False
		cbFMIS2.Checked = False
		cbFMIS3.Checked = False
		cbFMIS4.Checked = False
		cbFMIS5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFMIS2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFMIS2.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFMISNOB.Checked = False
		cbFMIS1.Checked = False
		cbFMIS3.Checked = False
		cbFMIS4.Checked = False
		cbFMIS5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFMIS3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFMIS3.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFMISNOB.Checked = False
		cbFMIS1.Checked = False
		cbFMIS2.Checked = False
		cbFMIS4.Checked = False
		cbFMIS5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFMIS4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFMIS4.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFMISNOB.Checked = False
		cbFMIS1.Checked = False
		cbFMIS2.Checked = False
		cbFMIS3.Checked = False
		cbFMIS5.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFMIS5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFMIS5.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFMISNOB.Checked = False
		cbFMIS1.Checked = False
		cbFMIS2.Checked = False
		cbFMIS3.Checked = False
		cbFMIS4.Checked = False
		
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	''' <summary>
	''' The copy to the acknowledge page runs only for non-empty text. Clearing this box therefore
	''' leaves tbFName1 unchanged.
	''' </summary>
	Private Sub tbFName2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFName2.Leave
		
		' The length is tested before Trim. Example: "  " has length 2, so it passes, trims to "",
		' and an empty name is copied to tbFName1.
		If Len(tbFName2.Text) > 0 Then
			'set file changed flag
			bIsDirty = True
			'convert to all caps
			tbFName2.Text = UCase(Trim(tbFName2.Text))
			'copy info automatically to acknowledge
			'page so user do not have to reinput the information
			'user may update the information at a later time if reflects/adco sign for him/herself
			'users name from the page previous page
			tbFName1.Text = tbFName2.Text
		End If
	End Sub
	
	Private Sub tbFRate2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFRate2.Leave
		' As with the name, an empty rank is not copied and not validated.
		If Len(tbFRate2.Text) > 0 Then
			'set file changed flag
			bIsDirty = True
			'convert to all caps
			tbFRate2.Text = UCase(Trim(tbFRate2.Text))
			
			'copy info automatically to acknowledge
			'page so user do not have to reinput the information
			'user may update the information at a later time if reflects/adco sign for him/herself
			
			'users rank from the page previous page
			tbFRate1.Text = tbFRate2.Text
			
			'check to ensure that current rate is an officer or warrant officer rank
			Select Case tbFRate2.Text
				' The match runs on the trimmed, upper-cased text, so "lcdr " is accepted as
				' "LCDR". Only exact codes pass. For example, "CWO 2" or "LT." sets the flag.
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
					' The meaning of ValFlag is inverted: True means the rank is not in the list
					' above.
					ValFlag = True
			End Select
			' The bad text is left in place and focus is sent back to the box. Leave will run the
			' check again on the next exit.
			If ValFlag Then
				MsgBox("Invalid Rank/Rate, please correct", MsgBoxStyle.Critical, "NavFit98A Error")
				tbFRate2.Focus()
			End If
		End If
	End Sub
	
	''' <summary>
	''' Unlike the name and rank, this copies on every Leave, including an empty value.
	''' </summary>
	Private Sub tbFDesig2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFDesig2.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbFDesig2.Text = UCase(Trim(tbFDesig2.Text))
		'copy info automatically to acknowledge
		'page so user do not have to reinput the information
		'user may update the information at a later time if reflects/adco sign for him/herself
		'users designator from the page previous page
		tbFDesig1.Text = tbFDesig2.Text
	End Sub

	''' <summary>
	''' The SSN is copied exactly as typed. It is neither trimmed nor capitalised, and empty text is
	''' copied too.
	''' </summary>
	Private Sub tbFSSN2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFSSN2.Leave
		'set file changed flag
		bIsDirty = True
		'copy info automatically to acknowledge
		'page so user do not have to reinput the information
		'user may update the information at a later time if reflects/adco sign for him/herself
		'users SSN from the page previous page
		tbFSSN1.Text = tbFSSN2.Text
	End Sub
	
	''' <summary>
	''' Same six-way exclusion as professionalism, for leadership.
	''' </summary>
	Private Sub cbFLeadNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFLeadNOB.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFLead1.Checked = False
		cbFLead2.Checked = False
		cbFLead3.Checked = False
		cbFLead4.Checked = False
		cbFLead5.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFLead1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFLead1.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFLeadNOB.Checked = False
		cbFLead2.Checked = False
		cbFLead3.Checked = False
		cbFLead4.Checked = False
		cbFLead5.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFLead2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFLead2.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFLeadNOB.Checked = False
		cbFLead1.Checked = False
		cbFLead3.Checked = False
		cbFLead4.Checked = False
		cbFLead5.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFLead3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFLead3.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFLeadNOB.Checked = False
		cbFLead1.Checked = False
		cbFLead2.Checked = False
		cbFLead4.Checked = False
		cbFLead5.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFLead4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFLead4.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFLeadNOB.Checked = False
		cbFLead1.Checked = False
		cbFLead2.Checked = False
		cbFLead3.Checked = False
		cbFLead5.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub

	Private Sub cbFLead5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFLead5.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFLeadNOB.Checked = False
		cbFLead1.Checked = False
		cbFLead2.Checked = False
		cbFLead3.Checked = False
		cbFLead4.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	''' <summary>
	''' Same six-way exclusion as professionalism, for TAC/SCSC.
	''' </summary>
	Private Sub cbFTACNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFTACNOB.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFTAC1.Checked = False
		cbFTAC2.Checked = False
		cbFTAC3.Checked = False
		cbFTAC4.Checked = False
		cbFTAC5.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFTAC1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFTAC1.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFTACNOB.Checked = False
		cbFTAC2.Checked = False
		cbFTAC3.Checked = False
		cbFTAC4.Checked = False
		cbFTAC5.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFTAC2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFTAC2.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFTACNOB.Checked = False
		cbFTAC1.Checked = False
		cbFTAC3.Checked = False
		cbFTAC4.Checked = False
		cbFTAC5.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFTAC3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFTAC3.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFTACNOB.Checked = False
		cbFTAC1.Checked = False
		cbFTAC2.Checked = False
		cbFTAC4.Checked = False
		cbFTAC5.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFTAC4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFTAC4.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFTACNOB.Checked = False
		cbFTAC1.Checked = False
		cbFTAC2.Checked = False
		cbFTAC3.Checked = False
		cbFTAC5.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	Private Sub cbFTAC5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbFTAC5.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbFTACNOB.Checked = False
		cbFTAC1.Checked = False
		cbFTAC2.Checked = False
		cbFTAC3.Checked = False
		cbFTAC4.Checked = False
		'recalculate the individual trait average for this page
		tbFIndTraitAvg.Text = CStr(CalcFitRepIndTrait())
	End Sub
	
	''' <summary>
	''' This works like Block 28's trim, but with two lines and no TextChanged warning, so the cut
	''' happens silently when focus leaves.
	''' </summary>
	Private Sub tbFRecommendA_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbFRecommendA.Leave
		Dim lngResult As Long
		Dim intCharComp As Integer
		Dim intContLoc As Integer
		Dim TotalLines As Integer
		
		'setting lngResult = number of lines in textbox for word wrap's changing of lines
		'intCharComp now holds the number of characters in the text box valued throughout for comparison
		'set file changed flag
		bIsDirty = True
		
		' EM_LINEINDEX with 2 returns the start of the third displayed line. Everything from there
		' on is removed.
		TotalLines = 2 'absolute maximum this field can wrap to, greater than 2 lines is cut off
		
		intCharComp = Len(tbFRecommendA.Text)
		lngResult = SendMessage(tbFRecommendA.Handle, EM_GETLINECOUNT, 0, 0)
		If lngResult > TotalLines Then
			'Text exceeds the maximum number of lines.
			intContLoc = SendMessage(tbFRecommendA.Handle, EM_LINEINDEX, TotalLines, 0)
			If intContLoc > 0 Then
				'removes chars starting with intContLoc and ends with intCharComp
				tbFRecommendA.SelectionStart = intContLoc
				tbFRecommendA.SelectionLength = intCharComp - intContLoc
				tbFRecommendA.SelectedText = vbNullString
			End If
		End If
		
		'convert to all caps
		tbFRecommendA.Text = UCase(Trim(tbFRecommendA.Text))
	End Sub
End Class
