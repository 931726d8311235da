Option Strict Off
Option Explicit On
Partial Public Class NF_Chief
	Inherits System.Windows.Forms.Form
	
	Private Sub cbCNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCNOB.Click
		
		'set file changed flag
		bIsDirty = True
		
		'user checking NOB checkbox will place a 'NOB' in every trait along with the Primary duty
		If cbCNOB.Checked = True Then
			' Click is raised after the box has already toggled, so Checked = True here means the
			' user has just ticked it. Unticking NOB changes nothing else on the form.
			Dim iAns As Integer = MsgBox("By marking Blk 16/Blk 42 (NOB), will force Blks 33-39 (all traits) to be marked NOB and Blk 40 (Screen Recommendations), and Blk 43 (Summary) to be blanked. Is this ok?", MsgBoxStyle.OkCancel, "Block 16 - NOB")
			' MsgBox returns 1 for OK and 2 for Cancel. Any answer other than OK, including
			' closing the dialog, goes to the Else branch.
			If iAns = 1 Then 'ok
				
				'set deckplate leadership box for NOB
				cbCLeadNOB.Checked = True
				' NOB counts as a sixth choice for each trait. Every grade box 1-5 is cleared so
				' that each trait ends up with exactly one mark. The same pattern repeats for all
				' seven traits below.
				cbCLead1.Checked = False
				cbCLead2.Checked = False
				cbCLead3.Checked = False
				cbCLead4.Checked = False
				cbCLead5.Checked = False
				
				'set character for NOB
				cbCEONOB.Checked = True
				cbCEO1.Checked = False
				cbCEO2.Checked = False
				cbCEO3.Checked = False
				cbCEO4.Checked = False
				cbCEO5.Checked = False

				'set institutional and technical expertise for NOB
				cbCTacNOB.Checked = True
				cbCTac1.Checked = False
				cbCTac2.Checked = False
				cbCTac3.Checked = False
				cbCTac4.Checked = False
				cbCTac5.Checked = False

				'set professionalism for NOB
				cbCProfNOB.Checked = True
				cbCProf1.Checked = False
				cbCProf2.Checked = False
				cbCProf3.Checked = False
				cbCProf4.Checked = False
				cbCProf5.Checked = False

				'set sense of heritage for NOB
				cbCMILNOB.Checked = True
				cbCMIL1.Checked = False
				cbCMIL2.Checked = False
				cbCMIL3.Checked = False
				cbCMIL4.Checked = False
				cbCMIL5.Checked = False

				'set loyalty for NOB
				cbCMisNOB.Checked = True
				cbCMis1.Checked = False
				cbCMis2.Checked = False
				cbCMis3.Checked = False
				cbCMis4.Checked = False
				cbCMis5.Checked = False
				
				'set active communication for NOB
				cbCTeamNOB.Checked = True
				cbCTeam1.Checked = False
				cbCTeam2.Checked = False
				cbCTeam3.Checked = False
				cbCTeam4.Checked = False
				cbCTeam5.Checked = False
				
				'place NOB in recommendation for promotion area
				cbCPromRecNOB.CheckState = System.Windows.Forms.CheckState.Checked
				cbCPromRecSP.CheckState = System.Windows.Forms.CheckState.Unchecked
				cbCPromRecProg.CheckState = System.Windows.Forms.CheckState.Unchecked
				cbCPromRecProm.CheckState = System.Windows.Forms.CheckState.Unchecked
				cbCPromRecMP.CheckState = System.Windows.Forms.CheckState.Unchecked
				cbCPromRecEP.CheckState = System.Windows.Forms.CheckState.Unchecked
				
				'blank the screen recommendations
				tbCRecommendA.Text = ""
				tbCRecommendB.Text = ""
				
				'set summary to '0'
				tbCSummarySP.Text = "0"
				tbCSummaryProg.Text = "0"
				tbCSummaryProm.Text = "0"
				tbCSummaryMP.Text = "0"
				tbCSummaryEP.Text = "0"
				
				'recalculate the individual trait average
				tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
			Else
				'dont want to blank sections, turn off NOB checkbox
				cbCNOB.Checked = False
				cbCNOB.Focus()
			End If
		End If
		
	End Sub

	''' <summary>
	''' Concurrent and OpsCdr exclude each other. Clicking either one clears the other, even when
	''' the click unticks the box itself, so both can end up unchecked.
	''' </summary>
	Private Sub cbCConcurrent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCConcurrent.Click
		'set file changed flag
		bIsDirty = True
		'make sure that OPSCDR is not selected
		cbCOpsCdr.Checked = False
	End Sub

	Private Sub cbCOpsCdr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCOpsCdr.Click
		'set file changed flag
		bIsDirty = True
		'make sure that Concurrent is not selected
		cbCConcurrent.Checked = False
	End Sub
	
	''' <summary>
	''' This runs on every Leave, so the form is marked dirty even when the text was not changed.
	''' Trim also drops trailing spaces before the text is capitalised.
	''' </summary>
	Private Sub tbCPhysicalReadiness_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCPhysicalReadiness.Leave
		'set file changed flag
		bIsDirty = True
		'convert text to all caps
		tbCPhysicalReadiness.Text = UCase(Trim(tbCPhysicalReadiness.Text))
	End Sub
	
	Private Sub tbCReportingSenior_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCReportingSenior.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbCReportingSenior.Text = UCase(Trim(tbCReportingSenior.Text))
	End Sub
	
	Private Sub tbCRSGrade_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCRSGrade.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbCRSGrade.Text = UCase(Trim(tbCRSGrade.Text))
	End Sub
	
	Private Sub tbCRSDesig_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCRSDesig.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbCRSDesig.Text = UCase(Trim(tbCRSDesig.Text))
	End Sub
	
	Private Sub tbCRSTitle_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCRSTitle.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbCRSTitle.Text = UCase(Trim(tbCRSTitle.Text))
	End Sub
	
	Private Sub tbCRSUIC_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCRSUIC.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbCRSUIC.Text = UCase(Trim(tbCRSUIC.Text))
	End Sub
	
	
	''' <summary>
	''' Cuts the text back to its first three displayed lines. Everything from the start of the
	''' fourth line to the end is deleted without asking.
	''' </summary>
	Private Sub tbCAchievements_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCAchievements.Leave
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
		intCharComp = Len(tbCAchievements.Text)
		lngResult = SendMessage(tbCAchievements.Handle, EM_GETLINECOUNT, 0, 0)
		If lngResult > TotalLines Then
			'Text exceeds the maximum number of lines.
			intContLoc = SendMessage(tbCAchievements.Handle, EM_LINEINDEX, TotalLines, 0)
			' The message returns -1 when that line does not exist, and this guard skips the cut
			' in that case.
			If intContLoc > 0 Then
				'removes chars starting with intContLoc and ends with intCharComp
				tbCAchievements.SelectionStart = intContLoc
				tbCAchievements.SelectionLength = intCharComp - intContLoc
				' Replacing the selection raises TextChanged, which recounts the lines.
				tbCAchievements.SelectedText = vbNullString
			End If
		End If
		
		'always reset warning display flag, it will be acted upon from event trigger
		lblBlock28.Visible = False
		
	End Sub

	''' <summary>
	''' The limit of 3 here must match TotalLines in the Leave handler. Otherwise the warning and
	''' the cut disagree.
	''' </summary>
	Private Sub tbCAchievements_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCAchievements.TextChanged
		Dim lngResult As Long
		
		lngResult = SendMessage(tbCAchievements.Handle, EM_GETLINECOUNT, 0, 0)
		
		If lngResult > 3 Then
			lblBlock28.Visible = True 'warn extensively that user has entered far too many lines
		Else
			lblBlock28.Visible = False
		End If
		
	End Sub
	
	Private Sub tbCPrimaryDuty_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCPrimaryDuty.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbCPrimaryDuty.Text = UCase(Trim(tbCPrimaryDuty.Text))
	End Sub
	
	''' <summary>
	''' Trim removes any indent added on an earlier visit before 21 fresh spaces are prefixed, so
	''' the indent does not pile up. Example: 21 spaces plus "X" becomes exactly 21 spaces plus "X"
	''' again.
	''' </summary>
	Private Sub tbCDuties_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCDuties.Enter
		'reformat page to indent the text with leading spaces
		
		tbCDuties.Text = Space(21) & Trim(tbCDuties.Text)
		' This puts the caret at offset 21, right after the run of leading spaces.
		tbCDuties.SelectionStart = 21
		
	End Sub
	
	''' <summary>
	''' Leave does not strip the indent. The 21 spaces stay in the saved text and count toward the
	''' line limit of the first line.
	''' </summary>
	Private Sub tbCDuties_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCDuties.Leave
		Dim lngResult As Long
		Dim intCharComp As Integer
		Dim intContLoc As Integer
		Dim TotalLines As Integer
		
		'set file changed flag
		bIsDirty = True
		
		' Four displayed lines, including the indented first line.
		TotalLines = 4
		
		intCharComp = Len(tbCDuties.Text)
		lngResult = SendMessage(tbCDuties.Handle, EM_GETLINECOUNT, 0, 0)
		If lngResult > TotalLines Then
			'Text exceeds the maximum number of lines.
			intContLoc = SendMessage(tbCDuties.Handle, EM_LINEINDEX, TotalLines, 0)
			If intContLoc > 0 Then
				'removes chars starting with intContLoc and ends with intCharComp
				tbCDuties.SelectionStart = intContLoc
				tbCDuties.SelectionLength = intCharComp - intContLoc
				tbCDuties.SelectedText = vbNullString
			End If
		End If
		
		'always reset warning display flag, it will be acted upon from event trigger
		lblBlock29.Visible = False
	End Sub

	Private Sub tbCDuties_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCDuties.TextChanged
		Dim lngResult As Long
		
		lngResult = SendMessage(tbCDuties.Handle, EM_GETLINECOUNT, 0, 0)
		
		' The limit of 4 here must match TotalLines in the Leave handler.
		If lngResult > 4 Then
			lblBlock29.Visible = True 'warn extensively that user has entered far too many lines
		Else
			lblBlock29.Visible = False
		End If
		
	End Sub
	
	Private Sub tbCCounselor_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCCounselor.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbCCounselor.Text = UCase(Trim(tbCCounselor.Text))
	End Sub
	
	''' <summary>
	''' Ticking NOB clears the five grades of this trait. It leaves the report-wide NOB box as it
	''' is.
	''' </summary>
	Private Sub cbCLeadNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCLeadNOB.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCLead1.Checked = False
		cbCLead2.Checked = False
		cbCLead3.Checked = False
		cbCLead4.Checked = False
		cbCLead5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub

	''' <summary>
	''' The box has already toggled when Click fires. Clicking an already-ticked grade unticks it,
	''' the others are still cleared, and the trait is left with no mark at all.
	''' </summary>
	Private Sub cbCLead1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCLead1.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCLeadNOB.Checked = False
		cbCLead2.Checked = False
		cbCLead3.Checked = False
		cbCLead4.Checked = False
		cbCLead5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCLead2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCLead2.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCLeadNOB.Checked = False
		cbCLead1.Checked = False
		cbCLead3.Checked = False
		cbCLead4.Checked = False
		cbCLead5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCLead3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCLead3.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCLeadNOB.Checked = False
		cbCLead1.Checked = False
		cbCLead2.Checked = False
		cbCLead4.Checked = False
		cbCLead5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCLead4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCLead4.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCLeadNOB.Checked = False
		cbCLead1.Checked = False
		cbCLead2.Checked = False
		cbCLead3.Checked = False
		cbCLead5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub

	Private Sub cbCLead5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCLead5.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCLeadNOB.Checked = False
		cbCLead1.Checked = False
		cbCLead2.Checked = False
		cbCLead3.Checked = False
		cbCLead4.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	''' <summary>
	''' Same six-way exclusion as deckplate leadership: NOB plus grades 1-5, with at most one of them
	''' checked.
	''' </summary>
	Private Sub cbCTacNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCTacNOB.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCTac1.Checked = False
		cbCTac2.Checked = False
		cbCTac3.Checked = False
		cbCTac4.Checked = False
		cbCTac5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCTac1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCTac1.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCTacNOB.Checked = False
		cbCTac2.Checked = False
		cbCTac3.Checked = False
		cbCTac4.Checked = False
		cbCTac5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub

	Private Sub cbCTac2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCTac2.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCTacNOB.Checked = False
		cbCTac1.Checked = False
		cbCTac3.Checked = False
		cbCTac4.Checked = False
		cbCTac5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub

	Private Sub cbCTac3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCTac3.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCTacNOB.Checked = False
		cbCTac1.Checked = False
		cbCTac2.Checked = False
		cbCTac4.Checked = False
		cbCTac5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCTac4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCTac4.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCTacNOB.Checked = False
		cbCTac1.Checked = False
		cbCTac2.Checked = False
		cbCTac3.Checked = False
		cbCTac5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCTac5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCTac5.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCTacNOB.Checked = False
		cbCTac1.Checked = False
		cbCTac2.Checked = False
		cbCTac3.Checked = False
		cbCTac4.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	''' <summary>
	''' Same six-way exclusion as deckplate leadership, for professionalism.
	''' </summary>
	Private Sub cbCProfNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCProfNOB.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCProf1.Checked = False
		cbCProf2.Checked = False
		cbCProf3.Checked = False
		cbCProf4.Checked = False
		cbCProf5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCProf1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCProf1.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCProfNOB.Checked = False
		cbCProf2.Checked = False
		cbCProf3.Checked = False
		cbCProf4.Checked = False
		cbCProf5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCProf2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCProf2.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCProfNOB.Checked = False
		cbCProf1.Checked = False
		cbCProf3.Checked = False
		cbCProf4.Checked = False
		cbCProf5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCProf3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCProf3.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCProfNOB.Checked = False
		cbCProf1.Checked = False
		cbCProf2.Checked = False
		cbCProf4.Checked = False
		cbCProf5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCProf4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCProf4.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCProfNOB.Checked = False
		cbCProf1.Checked = False
		cbCProf2.Checked = False
		cbCProf3.Checked = False
		cbCProf5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCProf5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCProf5.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCProfNOB.Checked = False
		cbCProf1.Checked = False
		cbCProf2.Checked = False
		cbCProf3.Checked = False
		cbCProf4.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub

	''' <summary>
	''' Same six-way exclusion as deckplate leadership, for loyalty.
	''' </summary>
	Private Sub cbCMisNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCMisNOB.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCMis1.Checked = False
		cbCMis2.Checked = False
		cbCMis3.Checked = False
		cbCMis4.Checked = False
		cbCMis5.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCMis1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCMis1.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCMisNOB.Checked = False
		cbCMis2.Checked = False
		cbCMis3.Checked = False
		cbCMis4.Checked = False
		cbCMis5.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCMis2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCMis2.Click
		'set file changed flag
		bIsDirty = True

		'if user selects, turn off the other values of same trait
		cbCMisNOB.Checked = False
		cbCMis1.Checked = False
		cbCMis3.Checked = False
		cbCMis4.Checked = False
		cbCMis5.Checked = False

		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCMis3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCMis3.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCMisNOB.Checked = False
		cbCMis1.Checked = False
		cbCMis2.Checked = False
		cbCMis4.Checked = False
		cbCMis5.Checked = False

		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCMis4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCMis4.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCMisNOB.Checked = False
		cbCMis1.Checked = False
		cbCMis2.Checked = False
		cbCMis3.Checked = False
		cbCMis5.Checked = False


		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCMis5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCMis5.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCMisNOB.Checked = False
		cbCMis1.Checked = False
		cbCMis2.Checked = False
		cbCMis3.Checked = False
		cbCMis4.Checked = False

		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	''' <summary>
	''' Same six-way exclusion as deckplate leadership, for character.
	''' </summary>
	Private Sub cbCEONOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCEONOB.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCEO1.Checked = False
		cbCEO2.Checked = False
		cbCEO3.Checked = False
		cbCEO4.Checked = False
		cbCEO5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCEO1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCEO1.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCEONOB.Checked = False
		cbCEO2.Checked = False
		cbCEO3.Checked = False
		cbCEO4.Checked = False
		cbCEO5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCEO2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCEO2.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCEONOB.Checked = False
		cbCEO1.Checked = False
		cbCEO3.Checked = False
		cbCEO4.Checked = False
		cbCEO5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCEO3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCEO3.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCEONOB.Checked = False
		cbCEO1.Checked = False
		cbCEO2.Checked = False
		cbCEO4.Checked = False
		cbCEO5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCEO4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCEO4.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCEONOB.Checked = False
		cbCEO1.Checked = False
		cbCEO2.Checked = False
		cbCEO3.Checked = False
		cbCEO5.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCEO5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCEO5.Click
		'set file changed flag
		
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCEONOB.Checked = False
		cbCEO1.Checked = False
		cbCEO2.Checked = False
		cbCEO3.Checked = False
		cbCEO4.Checked = False
		
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	''' <summary>
	''' The copy to the acknowledge page runs only for non-empty text. Clearing this box therefore
	''' leaves tbCName1 unchanged.
	''' </summary>
	Private Sub tbCName2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCName2.Leave
		
		' The length is tested before Trim. Example: "  " has length 2, so it passes, trims to "",
		' and an empty name is copied to tbCName1.
		If Len(tbCName2.Text) > 0 Then
			'set file changed flag
			bIsDirty = True
			'convert to all caps
			tbCName2.Text = UCase(Trim(tbCName2.Text))
			'copy info automatically to acknowledge
			'page so user do not have to reinput the information
			'user may update the information at a later time if reflects/adco sign for him/herself
			'users name from the page previous page
			tbCName1.Text = tbCName2.Text
		End If
	End Sub
	
	Private Sub tbCRate2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCRate2.Leave
		' As with the name, an empty rank is not copied and not validated.
		If Len(Trim(tbCRate2.Text)) > 0 Then
			'set file changed flag
			bIsDirty = True
			'convert to all caps
			tbCRate2.Text = UCase(Trim(tbCRate2.Text))
			
			'copy info automatically to acknowledge
			'page so user do not have to reinput the information
			'user may update the information at a later time if reflects/adco sign for him/herself
			
			'users rank from the page previous page
			tbCRate1.Text = tbCRate2.Text
			
			' A chief rate (E7-E9) ends in C, CS or CM, so the last character must be C, S or M;
			' for example "BMC" and "ETCS" pass, "BM1" or "XYZ" does not.
			Select Case Mid(tbCRate2.Text, Len(tbCRate2.Text), 1)
				Case "C"
					ValFlag = False
				Case "S"
					ValFlag = False
				Case "M"
					ValFlag = False
				Case Else
					ValFlag = True
			End Select
			' The bad text is left in place and focus is sent back to the box. Leave will run the
			' check again on the next exit.
			If ValFlag Then
				MsgBox("Invalid Rank/Rate, please correct", MsgBoxStyle.Critical, "NavFit98A Error")
				tbCRate2.Focus()
			End If
		End If
	End Sub
	
	''' <summary>
	''' Unlike the name and rank, this copies on every Leave, including an empty value.
	''' </summary>
	Private Sub tbCDesig2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCDesig2.Leave
		'set file changed flag
		bIsDirty = True
		'convert to all caps
		tbCDesig2.Text = UCase(Trim(tbCDesig2.Text))
		'copy info automatically to acknowledge
		'page so user do not have to reinput the information
		'user may update the information at a later time if reflects/adco sign for him/herself
		'users designator from the page previous page
		tbCDesig1.Text = tbCDesig2.Text
	End Sub

	''' <summary>
	''' The SSN is copied exactly as typed. It is neither trimmed nor capitalised, and empty text is
	''' copied too.
	''' </summary>
	Private Sub tbCSSN2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCSSN2.Leave
		'set file changed flag
		bIsDirty = True
		'copy info automatically to acknowledge
		'page so user do not have to reinput the information
		'user may update the information at a later time if reflects/adco sign for him/herself
		'users SSN from the page previous page
		tbCSSN1.Text = tbCSSN2.Text
	End Sub
	
	''' <summary>
	''' Same six-way exclusion as deckplate leadership, for active communication.
	''' </summary>
	Private Sub cbCTeamNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCTeamNOB.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCTeam1.Checked = False
		cbCTeam2.Checked = False
		cbCTeam3.Checked = False
		cbCTeam4.Checked = False
		cbCTeam5.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCTeam1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCTeam1.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCTeamNOB.Checked = False
		cbCTeam2.Checked = False
		cbCTeam3.Checked = False
		cbCTeam4.Checked = False
		cbCTeam5.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCTeam2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCTeam2.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCTeamNOB.Checked = False
		cbCTeam1.Checked = False
		cbCTeam3.Checked = False
		cbCTeam4.Checked = False
		cbCTeam5.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCTeam3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCTeam3.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCTeamNOB.Checked = False
		cbCTeam1.Checked = False
		cbCTeam2.Checked = False
		cbCTeam4.Checked = False
		cbCTeam5.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCTeam4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCTeam4.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCTeamNOB.Checked = False
		cbCTeam1.Checked = False
		cbCTeam2.Checked = False
		cbCTeam3.Checked = False
		cbCTeam5.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub

	Private Sub cbCTeam5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCTeam5.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCTeamNOB.Checked = False
		cbCTeam1.Checked = False
		cbCTeam2.Checked = False
		cbCTeam3.Checked = False
		cbCTeam4.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	''' <summary>
	''' Same six-way exclusion as deckplate leadership, for sense of heritage.
	''' </summary>
	Private Sub cbCMILNOB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCMILNOB.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCMIL1.Checked = False
		cbCMIL2.Checked = False
		cbCMIL3.Checked = False
		cbCMIL4.Checked = False
		cbCMIL5.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCMIL1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCMIL1.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCMILNOB.Checked = False
		cbCMIL2.Checked = False
		cbCMIL3.Checked = False
		cbCMIL4.Checked = False
		cbCMIL5.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCMIL2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCMIL2.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCMILNOB.Checked = False
		cbCMIL1.Checked = False
		cbCMIL3.Checked = False
		cbCMIL4.Checked = False
		cbCMIL5.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCMIL3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCMIL3.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCMILNOB.Checked = False
		cbCMIL1.Checked = False
		cbCMIL2.Checked = False
		cbCMIL4.Checked = False
		cbCMIL5.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCMIL4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCMIL4.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCMILNOB.Checked = False
		cbCMIL1.Checked = False
		cbCMIL2.Checked = False
		cbCMIL3.Checked = False
		cbCMIL5.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	Private Sub cbCMIL5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCMIL5.Click
		'set file changed flag
		bIsDirty = True
		'if user selects, turn off the other values of same trait
		cbCMILNOB.Checked = False
		cbCMIL1.Checked = False
		cbCMIL2.Checked = False
		cbCMIL3.Checked = False
		cbCMIL4.Checked = False
		'recalculate the individual trait average for this page
		tbCIndTraitAvg.Text = CStr(CalcChiefIndTrait())
	End Sub
	
	''' <summary>
	''' This works like Block 28's trim, but with two lines and no TextChanged warning, so the cut
	''' happens silently when focus leaves.
	''' </summary>
	Private Sub tbCRecommendA_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbCRecommendA.Leave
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
		
		intCharComp = Len(tbCRecommendA.Text)
		lngResult = SendMessage(tbCRecommendA.Handle, EM_GETLINECOUNT, 0, 0)
		If lngResult > TotalLines Then
			'Text exceeds the maximum number of lines.
			intContLoc = SendMessage(tbCRecommendA.Handle, EM_LINEINDEX, TotalLines, 0)
			If intContLoc > 0 Then
				'removes chars starting with intContLoc and ends with intCharComp
				tbCRecommendA.SelectionStart = intContLoc
				tbCRecommendA.SelectionLength = intCharComp - intContLoc
				tbCRecommendA.SelectedText = vbNullString
			End If
		End If
		
		'convert to all caps
		tbCRecommendA.Text = UCase(Trim(tbCRecommendA.Text))
	End Sub
End Class
