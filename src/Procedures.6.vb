' Copies one row of the Reports table into the controls of the NF_FitRep form. LoadFitRepForm
' builds an OleDb connection string from the DBProvider and DBPath settings and selects the row
' whose reportid matches the given ID. It then walks the reader field by field, filling text
' boxes, date pickers, combo boxes and check boxes. The five summary counts start from NF_Main's
' promotion boxes, or from zero, and the row's own promotion recommendation is added on top. When
' the read ends without an exception, the ScreenAction setting becomes "Update".
Imports System.Data.OleDb

Partial Module Procedures

    ''' <summary>
    ''' Fills NF_FitRep in place from the Reports row with the given ID and returns nothing. RptId
    ''' must trim to text that CInt accepts, or the conversion throws before any connection is
    ''' opened; a fractional value is rounded. Most text, date and combo controls are assigned only
    ''' when their field is not null, so a missing row or a null field leaves those controls holding
    ''' whatever they had before the call.
    ''' </summary>
    Sub LoadFitRepForm(ByVal RptId As String)

        ' The command is created up front but gets its connection and SQL text only inside the
        ' DBPath branch.
        Dim cmd As New OleDbCommand
        Dim con As OleDbConnection
        Dim rdr As OleDbDataReader

        ' An empty DBPath setting skips the whole load: no query runs, the form is untouched and
        ' ScreenAction is not changed.
        If Len(My.Settings.DBPath) > 0 Then

            ' The connection string carries only the provider and data source taken from the two
            ' settings; no other keywords are added.
            Dim ConStr As String = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            Dim strSQL As String
            ' The ID is trimmed and converted to an integer before concatenation, so the SQL text
            ' carries a number rather than the raw argument; for example " 42 " yields "Select *
            ' from Reports where reportid = 42".
            strSQL = ("Select * from Reports where reportid = " & CInt(Trim(RptId)))
            con = New OleDbConnection(ConStr)
            ' There is no Catch, so any failure in opening, reading or converting a field
            ' propagates to the caller, while Finally still closes the reader and connection; the
            ' ScreenAction assignment after End Try is skipped in that case.
            Try
            con.Open()

            cmd.Connection = con
            cmd.CommandText = strSQL

            rdr = cmd.ExecuteReader
            ' Every returned row is written onto the same controls, so if several rows matched,
            ' the last one read wins; with no rows the loop body never runs.
            While rdr.Read
                ' The name, rate, desig and ssn fields are each written to a pair of text boxes,
                ' and both boxes in a pair always receive the same value.
                If Not IsDBNull(rdr.Item("name")) Then
                    NF_FitRep.tbFName1.Text = rdr.Item("name")
                    NF_FitRep.tbFName2.Text = rdr.Item("name")
                End If
                If Not IsDBNull(rdr.Item("rate")) Then
                    NF_FitRep.tbFRate1.Text = rdr.Item("rate")
                    NF_FitRep.tbFRate2.Text = rdr.Item("rate")
                End If
                If Not IsDBNull(rdr.Item("desig")) Then
                    NF_FitRep.tbFDesig1.Text = rdr.Item("desig")
                    NF_FitRep.tbFDesig2.Text = rdr.Item("desig")
                End If
                If Not IsDBNull(rdr.Item("ssn")) Then
                    NF_FitRep.tbFSSN1.Text = rdr.Item("ssn")
                    NF_FitRep.tbFSSN2.Text = rdr.Item("ssn")
                End If
                ' (True Or -1) evaluates to -1, the integer value of True in Visual Basic, so the
                ' test is whether the field equals True; any other value, such as False or 0,
                ' clears the box. Unlike the text fields, these check boxes are set in both
                ' directions.
                If rdr.Item("active") = (True Or -1) Then
                    NF_FitRep.cbFActive.Checked = True
                Else
                    NF_FitRep.cbFActive.Checked = False
                End If
                If rdr.Item("tar") = (True Or -1) Then
                    NF_FitRep.cbFTAR.Checked = True
                Else
                    NF_FitRep.cbFTAR.Checked = False
                End If
                If rdr.Item("inactive") = (True Or -1) Then
                    NF_FitRep.cbFInactive.Checked = True
                Else
                    NF_FitRep.cbFInactive.Checked = False
                End If
                If rdr.Item("atadsw") = (True Or -1) Then
                    NF_FitRep.cbFATADSW.Checked = True
                Else
                    NF_FitRep.cbFATADSW.Checked = False
                End If
                If Not IsDBNull(rdr.Item("uic")) Then
                    ' The null test uses "uic" and the read uses "UIC"; OleDbDataReader falls back
                    ' to a case-insensitive name match, so both refer to the same column.
                    NF_FitRep.tbFUIC.Text = rdr.Item("UIC")
                End If
                If Not IsDBNull(rdr.Item("shipstation")) Then
                    NF_FitRep.tbFShipStation.Text = rdr.Item("shipstation")
                End If
                If Not IsDBNull(rdr.Item("promotionstatus")) Then
                    NF_FitRep.coFPromotionStatus.Text = rdr.Item("promotionstatus")
                End If
                If Not IsDBNull(rdr.Item("datereported")) Then
                    ' The display format is set just before the value, and only when a date is
                    ' present: yy is a two-digit year, MMM the abbreviated month name and dd the
                    ' day. A null date leaves both the format and the picker's value unchanged.
                    NF_FitRep.dteFDateReported.CustomFormat = "yyMMMdd"
                    NF_FitRep.dteFDateReported.Value = rdr.Item("datereported")
                End If
                If rdr.Item("periodic") = (True Or -1) Then
                    NF_FitRep.cbFPeriodic.Checked = True
                Else
                    NF_FitRep.cbFPeriodic.Checked = False
                End If
                If rdr.Item("detind") = (True Or -1) Then
                    NF_FitRep.cbFDetInd.Checked = True
                Else
                    NF_FitRep.cbFDetInd.Checked = False
                End If
                If rdr.Item("frocking") = (True Or -1) Then
                    NF_FitRep.cbFFrocking.Checked = True
                Else
                    NF_FitRep.cbFFrocking.Checked = False
                End If
                If rdr.Item("special") = (True Or -1) Then
                    NF_FitRep.cbFSpecial.Checked = True
                Else
                    NF_FitRep.cbFSpecial.Checked = False
                End If
                If Not IsDBNull(rdr.Item("fromdate")) Then
                    NF_FitRep.dteFFromDate.CustomFormat = "yyMMMdd"
                    NF_FitRep.dteFFromDate.Value = rdr.Item("fromdate")
                End If
                If Not IsDBNull(rdr.Item("todate")) Then
                    NF_FitRep.dteFToDate.CustomFormat = "yyMMMdd"
                    NF_FitRep.dteFToDate.Value = rdr.Item("todate")
                End If
                ' nob is read twice, here for its own check box and again further down to decide
                ' how the summary counts are seeded.
                If rdr.Item("nob") = (True Or -1) Then
                    NF_FitRep.cbFNOB.Checked = True
                Else
                    NF_FitRep.cbFNOB.Checked = False
                End If
                If rdr.Item("regular") = (True Or -1) Then
                    NF_FitRep.cbFRegular.Checked = True
                Else
                    NF_FitRep.cbFRegular.Checked = False
                End If
                If rdr.Item("concurrent") = (True Or -1) Then
                    NF_FitRep.cbFConcurrent.Checked = True
                Else
                    NF_FitRep.cbFConcurrent.Checked = False
                End If
                If rdr.Item("opscdr") = (True Or -1) Then
                    NF_FitRep.cbFOpsCdr.Checked = True
                Else
                    NF_FitRep.cbFOpsCdr.Checked = False
                End If
                If Not IsDBNull(rdr.Item("physicalreadiness")) Then
                    NF_FitRep.tbFPhysicalReadiness.Text = rdr.Item("physicalreadiness")
                End If
                If Not IsDBNull(rdr.Item("billetsubcat")) Then
                    NF_FitRep.coFBilletSubcat.Text = rdr.Item("billetsubcat")
                End If
                If Not IsDBNull(rdr.Item("reportingsenior")) Then
                    NF_FitRep.tbFReportingSenior.Text = rdr.Item("reportingsenior")
                End If
                If Not IsDBNull(rdr.Item("rsgrade")) Then
                    NF_FitRep.tbFRSGrade.Text = rdr.Item("rsgrade")
                End If
                If Not IsDBNull(rdr.Item("rsdesig")) Then
                    NF_FitRep.tbFRSDesig.Text = rdr.Item("rsdesig")
                End If
                If Not IsDBNull(rdr.Item("rstitle")) Then
                    NF_FitRep.tbFRSTitle.Text = rdr.Item("rstitle")
                End If
                If Not IsDBNull(rdr.Item("rsuic")) Then
                    NF_FitRep.tbFRSUIC.Text = rdr.Item("rsuic")
                End If
                If Not IsDBNull(rdr.Item("rsssn")) Then
                    NF_FitRep.tbFRSSSN.Text = rdr.Item("rsssn")
                End If
                If Not IsDBNull(rdr.Item("achievements")) Then
                    NF_FitRep.tbFAchievements.Text = rdr.Item("achievements")
                End If
                If Not IsDBNull(rdr.Item("primaryduty")) Then
                    NF_FitRep.tbFPrimaryDuty.Text = rdr.Item("primaryduty")
                End If
                If Not IsDBNull(rdr.Item("duties")) Then
                    ' The duties text is trimmed and then prefixed with 21 spaces, and the caret
                    ' is placed at index 20, inside that run of spaces. For example "Led team"
                    ' becomes 21 spaces followed by "Led team", with the caret sitting one space
                    ' before the text starts.
                    NF_FitRep.tbFDuties.Text = Space(21) & Trim(rdr.Item("duties"))
                    NF_FitRep.tbFDuties.SelectionStart = 20
                End If
                If Not IsDBNull(rdr.Item("datecounseled")) Then
                    ' The counseled date goes into a combo box's Text as stored, not into a date
                    ' picker, so it appears however the field's value converts to a string.
                    NF_FitRep.coFDateCounseled.Text = rdr.Item("datecounseled")
                End If
                If Not IsDBNull(rdr.Item("counseler")) Then
                    NF_FitRep.tbFCounselor.Text = rdr.Item("counseler")
                End If
                If Not IsDBNull(rdr.Item("prof")) Then
                    ' Each rating field (prof, eo, mil, team, mis, lead, tac) maps 0 to its NOB
                    ' box and 1 through 5 to the numbered box; a value outside 0 to 5 checks
                    ' nothing. These branches only ever set a box to True, so a box in the group
                    ' that was already checked before the call is not cleared here.
                    If rdr.Item("prof") = 0 Then
                        NF_FitRep.cbFProfNOB.Checked = True
                    ElseIf rdr.Item("prof") = 1 Then
                        NF_FitRep.cbFProf1.Checked = True
                    ElseIf rdr.Item("prof") = 2 Then
                        NF_FitRep.cbFProf2.Checked = True
                    ElseIf rdr.Item("prof") = 3 Then
                        NF_FitRep.cbFProf3.Checked = True
                    ElseIf rdr.Item("prof") = 4 Then
                        NF_FitRep.cbFProf4.Checked = True
                    ElseIf rdr.Item("prof") = 5 Then
                        NF_FitRep.cbFProf5.Checked = True
                    End If
                End If
                If Not IsDBNull(rdr.Item("eo")) Then
                    If rdr.Item("eo") = 0 Then
                        NF_FitRep.cbFEONOB.Checked = True
                    ElseIf rdr.Item("eo") = 1 Then
                        NF_FitRep.cbFEO1.Checked = True
                    ElseIf rdr.Item("eo") = 2 Then
                        NF_FitRep.cbFEO2.Checked = True
                    ElseIf rdr.Item("eo") = 3 Then
                        NF_FitRep.cbFEO3.Checked = True
                    ElseIf rdr.Item("eo") = 4 Then
                        NF_FitRep.cbFEO4.Checked = True
                    ElseIf rdr.Item("eo") = 5 Then
                        NF_FitRep.cbFEO5.Checked = True
                    End If
                End If
                If Not IsDBNull(rdr.Item("mil")) Then
                    If rdr.Item("mil") = 0 Then
                        NF_FitRep.cbFMILNOB.Checked = True
                    ElseIf rdr.Item("mil") = 1 Then
                        NF_FitRep.cbFMIL1.Checked = True
                    ElseIf rdr.Item("mil") = 2 Then
                        NF_FitRep.cbFMIL2.Checked = True
                    ElseIf rdr.Item("mil") = 3 Then
                        NF_FitRep.cbFMIL3.Checked = True
                    ElseIf rdr.Item("mil") = 4 Then
                        NF_FitRep.cbFMIL4.Checked = True
                    ElseIf rdr.Item("mil") = 5 Then
                        NF_FitRep.cbFMIL5.Checked = True
                    End If
                End If
                If Not IsDBNull(rdr.Item("team")) Then
                    If rdr.Item("team") = 0 Then
                        NF_FitRep.cbFTeamNOB.Checked = True
                    ElseIf rdr.Item("team") = 1 Then
                        NF_FitRep.cbFTeam1.Checked = True
                    ElseIf rdr.Item("team") = 2 Then
                        NF_FitRep.cbFTeam2.Checked = True
                    ElseIf rdr.Item("team") = 3 Then
                        NF_FitRep.cbFTeam3.Checked = True
                    ElseIf rdr.Item("team") = 4 Then
                        NF_FitRep.cbFTeam4.Checked = True
                    ElseIf rdr.Item("team") = 5 Then
                        NF_FitRep.cbFTeam5.Checked = True
                    End If
                End If
                If Not IsDBNull(rdr.Item("mis")) Then
                    If rdr.Item("mis") = 0 Then
                        NF_FitRep.cbFMISNOB.Checked = True
                    ElseIf rdr.Item("mis") = 1 Then
                        NF_FitRep.cbFMIS1.Checked = True
                    ElseIf rdr.Item("mis") = 2 Then
                        NF_FitRep.cbFMIS2.Checked = True
                    ElseIf rdr.Item("mis") = 3 Then
                        NF_FitRep.cbFMIS3.Checked = True
                    ElseIf rdr.Item("mis") = 4 Then
                        NF_FitRep.cbFMIS4.Checked = True
                    ElseIf rdr.Item("mis") = 5 Then
                        NF_FitRep.cbFMIS5.Checked = True
                    End If
                End If
                If Not IsDBNull(rdr.Item("lead")) Then
                    If rdr.Item("lead") = 0 Then
                        NF_FitRep.cbFLeadNOB.Checked = True
                    ElseIf rdr.Item("lead") = 1 Then
                        NF_FitRep.cbFLead1.Checked = True
                    ElseIf rdr.Item("lead") = 2 Then
                        NF_FitRep.cbFLead2.Checked = True
                    ElseIf rdr.Item("lead") = 3 Then
                        NF_FitRep.cbFLead3.Checked = True
                    ElseIf rdr.Item("lead") = 4 Then
                        NF_FitRep.cbFLead4.Checked = True
                    ElseIf rdr.Item("lead") = 5 Then
                        NF_FitRep.cbFLead5.Checked = True
                    End If
                End If
                If Not IsDBNull(rdr.Item("tac")) Then
                    If rdr.Item("tac") = 0 Then
                        NF_FitRep.cbFTACNOB.Checked = True
                    ElseIf rdr.Item("tac") = 1 Then
                        NF_FitRep.cbFTAC1.Checked = True
                    ElseIf rdr.Item("tac") = 2 Then
                        NF_FitRep.cbFTAC2.Checked = True
                    ElseIf rdr.Item("tac") = 3 Then
                        NF_FitRep.cbFTAC3.Checked = True
                    ElseIf rdr.Item("tac") = 4 Then
                        NF_FitRep.cbFTAC4.Checked = True
                    ElseIf rdr.Item("tac") = 5 Then
                        NF_FitRep.cbFTAC5.Checked = True
                    End If
                End If
                If Not IsDBNull(rdr.Item("recommenda")) Then
                    NF_FitRep.tbFRecommendA.Text = rdr.Item("recommenda")
                End If
                If Not IsDBNull(rdr.Item("recommendb")) Then
                    NF_FitRep.tbFRecommendB.Text = rdr.Item("recommendb")
                End If
                If Not IsDBNull(rdr.Item("commentspitch")) Then
                    NF_FitRep.coFCommentsPitch.Text = rdr.Item("commentspitch")
                End If
                If Not IsDBNull(rdr.Item("comments")) Then
                    NF_FitRep.tbFComments.Text = rdr.Item("comments")
                End If
                ' When nob is set, the five summary boxes start at "0"; otherwise they take the
                ' text of the matching promotion boxes on NF_Main. This seeding has to come before
                ' the PromotionRecom block, which adds this report's recommendation on top of it.
                ' Here nob is used directly as the condition instead of through the -1 comparison
                ' used for its check box.
                If rdr.Item("nob") Then
                    NF_FitRep.tbFSummarySP.Text = "0"
                    NF_FitRep.tbFSummaryProg.Text = "0"
                    NF_FitRep.tbFSummaryProm.Text = "0"
                    NF_FitRep.tbFSummaryMP.Text = "0"
                    NF_FitRep.tbFSummaryEP.Text = "0"
                Else
                    NF_FitRep.tbFSummarySP.Text = NF_Main.tbPromSP.Text
                    NF_FitRep.tbFSummaryProg.Text = NF_Main.tbPromPG.Text
                    NF_FitRep.tbFSummaryProm.Text = NF_Main.tbPromPM.Text
                    NF_FitRep.tbFSummaryMP.Text = NF_Main.tbPromMP.Text
                    NF_FitRep.tbFSummaryEP.Text = NF_Main.tbPromEP.Text
                End If
                ' A value of 0 checks only the NOB box; 1 through 5 check one box and add 1 to the
                ' matching summary count, and CInt needs that count's text to be numeric. For
                ' example, with nob false and NF_Main.tbPromPM showing "3", a value of 3 checks
                ' cbFPromRecProm and sets tbFSummaryProm to "4"; with nob true the same value
                ' gives "1".
                If Not IsDBNull(rdr.Item("PromotionRecom")) Then
                    If rdr.Item("PromotionRecom") = 0 Then
                        NF_FitRep.cbFPromRecNOB.Checked = True
                    ElseIf rdr.Item("PromotionRecom") = 1 Then
                        NF_FitRep.cbFPromRecSP.Checked = True
                        NF_FitRep.tbFSummarySP.Text = CInt(NF_FitRep.tbFSummarySP.Text) + 1
                    ElseIf rdr.Item("PromotionRecom") = 2 Then
                        NF_FitRep.cbFPromRecProg.Checked = True
                        NF_FitRep.tbFSummaryProg.Text = CInt(NF_FitRep.tbFSummaryProg.Text) + 1
                    ElseIf rdr.Item("PromotionRecom") = 3 Then
                        NF_FitRep.cbFPromRecProm.Checked = True
                        NF_FitRep.tbFSummaryProm.Text = CInt(NF_FitRep.tbFSummaryProm.Text) + 1
                    ElseIf rdr.Item("PromotionRecom") = 4 Then
                        NF_FitRep.cbFPromRecMP.Checked = True
                        NF_FitRep.tbFSummaryMP.Text = CInt(NF_FitRep.tbFSummaryMP.Text) + 1
                    ElseIf rdr.Item("PromotionRecom") = 5 Then
                        NF_FitRep.cbFPromRecEP.Checked = True
                        NF_FitRep.tbFSummaryEP.Text = CInt(NF_FitRep.tbFSummaryEP.Text) + 1
                    End If
                End If
                If Not IsDBNull(rdr.Item("rsaddress")) Then
                    NF_FitRep.tbFRSAddress.Text = rdr.Item("rsaddress")
                End If
                ' StatementYes and statementno are evaluated independently, so the form shows
                ' both, neither or one of them checked, exactly as stored.
                If rdr.Item("StatementYes") = (True Or -1) Then
                    NF_FitRep.cbFStatementYes.Checked = True
                Else
                    NF_FitRep.cbFStatementYes.Checked = False
                End If
                If rdr.Item("statementno") = (True Or -1) Then
                    NF_FitRep.cbFStatementNo.Checked = True
                Else
                    NF_FitRep.cbFStatementNo.Checked = False
                End If
                If Not IsDBNull(rdr.Item("rsinfo")) Then
                    NF_FitRep.tbFRSInfo.Text = rdr.Item("rsinfo")
                End If
            End While

            Finally
            ' rdr is still Nothing if Open or ExecuteReader threw, hence the check before closing;
            ' the connection is closed and disposed on every path out of the Try.
            If rdr IsNot Nothing Then rdr.Close()
            con.Close()
            con.Dispose()
            End Try

            ' ScreenAction becomes "Update" once the load ends without an exception, even when no
            ' row matched the ID.
            My.Settings.ScreenAction = "Update"
        End If

        ' When a load ran, the connection is already closed and disposed by this point; clearing
        ' the variable does not affect that connection.
        con = Nothing

    End Sub

End Module
