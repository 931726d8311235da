' Saves the chief report form back to an existing Reports row: UpdateChief reads every control on
' NF_Chief, turns each into a parameter value and runs one positional OleDb UPDATE keyed by the
' report id shown on NF_Main. The save happens only while the ScreenAction setting is "Update" and
' a database path is set, and the connection string is built from the DBProvider and DBPath
' settings. Check boxes become 0 or -1, blank date pickers and malformed SSNs become DBNull, and
' grouped rating boxes collapse to a single 0 to 5 score. When the Auto Summary menu item is
' checked, a second UPDATE on the same open connection copies the five summary fields to every
' report under the folder selected on NF_Main.
Imports System.Data.OleDb

Partial Module Procedures
    ''' <summary>
    ''' Reads NF_Chief and NF_Main directly, so both forms must hold the report's values before the
    ''' call. The Try block below has no Catch, so conversion and database errors pass to the
    ''' caller.
    ''' </summary>
    Sub UpdateChief()
        Dim sConnection As String
        Dim cn As OleDbConnection
        ' Created at declaration and filled inside the With block; its Parameters collection is
        ' the only way form values reach the SQL.
        Dim cmd As New OleDbCommand
        '
        ' Update existing report for chief petty officer
        '
        Dim nStart As Integer
        ' rsSSN and SSN receive the nine-digit forms of the reporting senior's and the member's
        ' SSN after the separator positions are dropped.
        Dim rsSSN As String
        Dim SSN As String
        '
        nStart = 0
        rsSSN = Nothing
        SSN = Nothing
        '
        If My.MySettings.Default.ScreenAction = "Update" Then
            ' An empty DBPath also skips the save silently.
            If Len(My.MySettings.Default.DBPath) > 0 Then
                ' Rebuilt on every call, so a changed DBProvider or DBPath setting takes effect on
                ' the next save.
                sConnection = "Provider=" & My.MySettings.Default.DBProvider & ";Data Source=" & _
                My.MySettings.Default.DBPath
                '
                Dim strSQL_C As String = "UPDATE Reports SET Name=?, Rate=?, Desig=?, SSN=?, Active=?, TAR=?, " & _
                           "Inactive=?, ATADSW=?, UIC=?, ShipStation=?, PromotionStatus=?, DateReported=?, Periodic=?, " & _
                           "DetInd=?, Frocking=?, Special=?, FromDate=?, ToDate=?, NOB=?, Regular=?, Concurrent=?, " & _
                           "OpsCdr=?, PhysicalReadiness=?, BilletSubcat=?, ReportingSenior=?, RSGrade=?, RSDesig=?, " & _
                           "RSTitle=?, RSUIC=?, RSSSN=?, Achievements=?, PrimaryDuty=?, Duties=?, DateCounseled=?, " & _
                           "Counseler=?, PROF=?, EO=?, MIL=?, TEAM=?, MIS=?, LEAD=?, TAC=?, RecommendA=?, " & _
                           "RecommendB=?, CommentsPitch=?, Comments=?, PromotionRecom=?, RSAddress=?, " & _
                           "StatementYes=?, StatementNo=?, RSInfo=?, SummarySP=?, SummaryProg=?, SummaryProm=?, " & _
                           "SummaryMP=?, SummaryEP=? WHERE ReportId = " & CInt(NF_Main.tbRptId.Text)
                '
                cn = New OleDbConnection(sConnection)
                ' ReportId is not a parameter: CInt converts NF_Main.tbRptId.Text while strSQL_C
                ' is built, so a blank or non-numeric id raises an exception before any command
                ' runs.
                With cmd
                    .Connection = cn
                    .CommandText = strSQL_C
                    ' OleDb binds ? placeholders by position and ignores the names given to
                    ' AddWithValue, so the values below must follow exactly the column order in
                    ' strSQL_C, one per placeholder, 56 in all; adding, removing or reordering a
                    ' column needs the same change here.
                    .Parameters.Clear()
                    '
                    ' Name, Rate, Desig, SSN, Active, TAR, Inactive, ATADSW, UIC, ShipStation, 
                    ' PromotionStatus, DateReported, Periodic, DetInd, Frocking, Special, FromDate, 
                    ' ToDate, NOB, Regular, Concurrent, OpsCdr, PhysicalReadiness, BilletSubcat, 
                    ' ReportingSenior, RSGrade, RSDesig, RSTitle, RSUIC, RSSSN, Achievements, 
                    ' PrimaryDuty, Duties, DateCounseled, Counseler, PROF, EO, MIL, TEAM, MIS, 
                    ' LEAD, TAC, RecommendA, RecommendB, CommentsPitch, Comments, PromotionRecom, 
                    ' RSAddress, StatementYes, StatementNo, RSInfo, SummarySP, SummaryProg, SummaryProm, 
                    ' SummaryMP, SummaryEP
                    '
                    .Parameters.AddWithValue("Name", Trim(NF_Chief.tbCName1.Text))
                    .Parameters.AddWithValue("Rate", Trim(NF_Chief.tbCRate1.Text))
                    .Parameters.AddWithValue("Desig", Trim(NF_Chief.tbCDesig1.Text))
                    ' Positions 4 and 7 are skipped as separators and each piece is trimmed:
                    ' "123-45-6789" gives "123" & "45" & "6789" = "123456789". A partly typed
                    ' "123-4 -    " gives "1234", so the length test below sends DBNull instead of
                    ' a short value.
                    SSN = Trim(Mid(NF_Chief.tbCSSN1.Text, 1, 3)) & _
                    Trim(Mid(NF_Chief.tbCSSN1.Text, 5, 2)) & _
                    Trim(Mid(NF_Chief.tbCSSN1.Text, 8, 4))
                    If Len(SSN) = 9 Then
                        .Parameters.AddWithValue("SSN", SSN)
                    Else
                        .Parameters.AddWithValue("SSN", System.DBNull.Value)
                    End If
                    '
                    If Not NF_Chief.cbCActive.Checked Then
                        ' Flags are sent as 0 when unchecked and -1 when checked, -1 being the
                        ' integer value of True in Visual Basic; every check box flag below
                        ' follows this pattern.
                        .Parameters.AddWithValue("Active", 0)
                    Else
                        .Parameters.AddWithValue("Active", -1)
                    End If
                    If Not NF_Chief.cbCTAR.Checked Then
                        .Parameters.AddWithValue("TAR", 0)
                    Else
                        .Parameters.AddWithValue("TAR", -1)
                    End If
                    If Not NF_Chief.cbCInactive.Checked Then
                        .Parameters.AddWithValue("Inactive", 0)
                    Else
                        .Parameters.AddWithValue("Inactive", -1)
                    End If
                    If Not NF_Chief.cbCATADSW.Checked Then
                        .Parameters.AddWithValue("ATADSW", 0)
                    Else
                        .Parameters.AddWithValue("ATADSW", -1)
                    End If
                    '
                    .Parameters.AddWithValue("UIC", Trim(NF_Chief.tbCUIC.Text))
                    .Parameters.AddWithValue("ShipStation", Trim(NF_Chief.tbCShipStation.Text))
                    .Parameters.AddWithValue("PromotionStatus", Trim(NF_Chief.coCPromotionStatus.Text))
                    ' A date picker whose CustomFormat is a single space is treated as showing no
                    ' date and stores DBNull; any other format stores the picker's Value, which
                    ' includes the time of day.
                    If NF_Chief.dteCDateReported.CustomFormat = " " Then
                        .Parameters.AddWithValue("DateReported", System.DBNull.Value)
                    Else
                        .Parameters.AddWithValue("DateReported", NF_Chief.dteCDateReported.Value)
                    End If
                    '
                    If Not NF_Chief.cbCPeriodic.Checked Then
                        .Parameters.AddWithValue("Periodic", 0)
                    Else
                        .Parameters.AddWithValue("Periodic", -1)
                    End If
                    If Not NF_Chief.cbCDetInd.Checked Then
                        .Parameters.AddWithValue("DetInd", 0)
                    Else
                        .Parameters.AddWithValue("DetInd", -1)
                    End If
                    If Not NF_Chief.cbCFrocking.Checked Then
                        .Parameters.AddWithValue("Frocking", 0)
                    Else
                        .Parameters.AddWithValue("Frocking", -1)
                    End If
                    If Not NF_Chief.cbCSpecial.Checked Then
                        .Parameters.AddWithValue("Special", 0)
                    Else
                        .Parameters.AddWithValue("Special", -1)
                    End If
                    ' FromDate and ToDate follow the same single-space blank rule as DateReported.
                    If NF_Chief.dteCFromDate.CustomFormat = " " Then
                        .Parameters.AddWithValue("FromDate", System.DBNull.Value)
                    Else
                        .Parameters.AddWithValue("FromDate", NF_Chief.dteCFromDate.Value)
                    End If
                    If NF_Chief.dteCToDate.CustomFormat = " " Then
                        .Parameters.AddWithValue("ToDate", System.DBNull.Value)
                    Else
                        .Parameters.AddWithValue("ToDate", NF_Chief.dteCToDate.Value)
                    End If
                    If Not NF_Chief.cbCNOB.Checked Then
                        .Parameters.AddWithValue("NOB", 0)
                    Else
                        .Parameters.AddWithValue("NOB", -1)
                    End If
                    If Not NF_Chief.cbCRegular.Checked Then
                        .Parameters.AddWithValue("Regular", 0)
                    Else
                        .Parameters.AddWithValue("Regular", -1)
                    End If
                    If Not NF_Chief.cbCConcurrent.Checked Then
                        .Parameters.AddWithValue("Concurrent", 0)
                    Else
                        .Parameters.AddWithValue("Concurrent", -1)
                    End If
                    If Not NF_Chief.cbCOpsCdr.Checked Then
                        .Parameters.AddWithValue("OpsCdr", 0)
                    Else
                        .Parameters.AddWithValue("OpsCdr", -1)
                    End If
                    .Parameters.AddWithValue("PhysicalReadiness", Trim(NF_Chief.tbCPhysicalReadiness.Text))
                    '
                    .Parameters.AddWithValue("BilletSubcat", NF_Chief.coCBilletSubcat.Text)
                    .Parameters.AddWithValue("ReportingSenior", Trim(NF_Chief.tbCReportingSenior.Text))
                    .Parameters.AddWithValue("RSGrade", Trim(NF_Chief.tbCRSGrade.Text))
                    .Parameters.AddWithValue("RSDesig", Trim(NF_Chief.tbCRSDesig.Text))
                    .Parameters.AddWithValue("RSTitle", Trim(NF_Chief.tbCRSTitle.Text))
                    .Parameters.AddWithValue("RSUIC", Trim(NF_Chief.tbCRSUIC.Text))
                    '
                    rsSSN = Trim(Mid(NF_Chief.tbCRSSSN.Text, 1, 3)) & _
                    Trim(Mid(NF_Chief.tbCRSSSN.Text, 5, 2)) & _
                    Trim(Mid(NF_Chief.tbCRSSSN.Text, 8, 4))
                    ' The reporting senior's SSN uses the same 1-3, 5-6, 8-11 extraction and the
                    ' same nine-character test as the member's SSN.
                    If Len(rsSSN) = 9 Then
                        .Parameters.AddWithValue("RSSSN", rsSSN)
                    Else
                        .Parameters.AddWithValue("RSSSN", System.DBNull.Value)
                    End If
                    '
                    .Parameters.AddWithValue("Achievements", NF_Chief.tbCAchievements.Text)
                    .Parameters.AddWithValue("PrimaryDuty", Trim(NF_Chief.tbCPrimaryDuty.Text))
                    .Parameters.AddWithValue("Duties", Trim(NF_Chief.tbCDuties.Text))
                    ' DateCounseled comes from a combo box's text rather than a date picker, so
                    ' whatever text is shown is what gets saved.
                    .Parameters.AddWithValue("DateCounseled", Trim(NF_Chief.coCDateCounseled.Text))
                    .Parameters.AddWithValue("Counseler", Trim(NF_Chief.tbCCounselor.Text))
                    '
                    If NF_Chief.cbCProfNOB.Checked Then
                        .Parameters.AddWithValue("PROF", 0)
                    ElseIf NF_Chief.cbCProf1.Checked Then
                        .Parameters.AddWithValue("PROF", 1)
                    ElseIf NF_Chief.cbCProf2.Checked Then
                        .Parameters.AddWithValue("PROF", 2)
                    ElseIf NF_Chief.cbCProf3.Checked Then
                        .Parameters.AddWithValue("PROF", 3)
                    ElseIf NF_Chief.cbCProf4.Checked Then
                        .Parameters.AddWithValue("PROF", 4)
                    ElseIf NF_Chief.cbCProf5.Checked Then
                        .Parameters.AddWithValue("PROF", 5)
                    Else
                        .Parameters.AddWithValue("PROF", System.DBNull.Value)
                    End If
                    ' EO and every group after it through TAC repeat this first-checked-wins
                    ' mapping; only the controls and the parameter label change.
                    If NF_Chief.cbCEONOB.Checked Then
                        .Parameters.AddWithValue("EO", 0)
                    ElseIf NF_Chief.cbCEO1.Checked Then
                        .Parameters.AddWithValue("EO", 1)
                    ElseIf NF_Chief.cbCEO2.Checked Then
                        .Parameters.AddWithValue("EO", 2)
                    ElseIf NF_Chief.cbCEO3.Checked Then
                        .Parameters.AddWithValue("EO", 3)
                    ElseIf NF_Chief.cbCEO4.Checked Then
                        .Parameters.AddWithValue("EO", 4)
                    ElseIf NF_Chief.cbCEO5.Checked Then
                        .Parameters.AddWithValue("EO", 5)
                    Else
                        .Parameters.AddWithValue("EO", System.DBNull.Value)
                    End If
                    '
                    If NF_Chief.cbCMILNOB.Checked Then
                        .Parameters.AddWithValue("MIL", 0)
                    ElseIf NF_Chief.cbCMIL1.Checked Then
                        .Parameters.AddWithValue("MIL", 1)
                    ElseIf NF_Chief.cbCMIL2.Checked Then
                        .Parameters.AddWithValue("MIL", 2)
                    ElseIf NF_Chief.cbCMIL3.Checked Then
                        .Parameters.AddWithValue("MIL", 3)
                    ElseIf NF_Chief.cbCMIL4.Checked Then
                        .Parameters.AddWithValue("MIL", 4)
                    ElseIf NF_Chief.cbCMIL5.Checked Then
                        .Parameters.AddWithValue("MIL", 5)
                    Else
                        .Parameters.AddWithValue("MIL", System.DBNull.Value)
                    End If
                    '
                    If NF_Chief.cbCTeamNOB.Checked Then
                        .Parameters.AddWithValue("TEAM", 0)
                    ElseIf NF_Chief.cbCTeam1.Checked Then
                        .Parameters.AddWithValue("TEAM", 1)
                    ElseIf NF_Chief.cbCTeam2.Checked Then
                        .Parameters.AddWithValue("TEAM", 2)
                    ElseIf NF_Chief.cbCTeam3.Checked Then
                        .Parameters.AddWithValue("TEAM", 3)
                    ElseIf NF_Chief.cbCTeam4.Checked Then
                        .Parameters.AddWithValue("TEAM", 4)
                    ElseIf NF_Chief.cbCTeam5.Checked Then
                        .Parameters.AddWithValue("TEAM", 5)
                    Else
                        .Parameters.AddWithValue("TEAM", System.DBNull.Value)
                    End If
                    '
                    If NF_Chief.cbCMisNOB.Checked Then
                        .Parameters.AddWithValue("MIS", 0)
                    ElseIf NF_Chief.cbCMis1.Checked Then
                        .Parameters.AddWithValue("MIS", 1)
                    ElseIf NF_Chief.cbCMis2.Checked Then
                        .Parameters.AddWithValue("MIS", 2)
                    ElseIf NF_Chief.cbCMis3.Checked Then
                        .Parameters.AddWithValue("MIS", 3)
                    ElseIf NF_Chief.cbCMis4.Checked Then
                        .Parameters.AddWithValue("MIS", 4)
                    ElseIf NF_Chief.cbCMis5.Checked Then
                        .Parameters.AddWithValue("MIS", 5)
                    Else
                        .Parameters.AddWithValue("MIS", System.DBNull.Value)
                    End If
                    '
                    If NF_Chief.cbCLeadNOB.Checked Then
                        .Parameters.AddWithValue("LEAD", 0)
                    ElseIf NF_Chief.cbCLead1.Checked Then
                        .Parameters.AddWithValue("LEAD", 1)
                    ElseIf NF_Chief.cbCLead2.Checked Then
                        .Parameters.AddWithValue("LEAD", 2)
                    ElseIf NF_Chief.cbCLead3.Checked Then
                        .Parameters.AddWithValue("LEAD", 3)
                    ElseIf NF_Chief.cbCLead4.Checked Then
                        .Parameters.AddWithValue("LEAD", 4)
                    ElseIf NF_Chief.cbCLead5.Checked Then
                        .Parameters.AddWithValue("LEAD", 5)
                    Else
                        .Parameters.AddWithValue("LEAD", System.DBNull.Value)
                    End If
                    '
                    If NF_Chief.cbCTacNOB.Checked Then
                        .Parameters.AddWithValue("TAC", 0)
                    ElseIf NF_Chief.cbCTac1.Checked Then
                        .Parameters.AddWithValue("TAC", 1)
                    ElseIf NF_Chief.cbCTac2.Checked Then
                        .Parameters.AddWithValue("TAC", 2)
                    ElseIf NF_Chief.cbCTac3.Checked Then
                        .Parameters.AddWithValue("TAC", 3)
                    ElseIf NF_Chief.cbCTac4.Checked Then
                        .Parameters.AddWithValue("TAC", 4)
                    ElseIf NF_Chief.cbCTac5.Checked Then
                        .Parameters.AddWithValue("TAC", 5)
                    Else
                        .Parameters.AddWithValue("TAC", System.DBNull.Value)
                    End If
                    '
                    .Parameters.AddWithValue("RecommendA", Mid(Trim(NF_Chief.tbCRecommendA.Text), 1, 20))
                    ' Both recommendation texts are trimmed and then cut to their first 20
                    ' characters, so a 25-character entry loses its last 5; RecommendA above is
                    ' handled the same way.
                    .Parameters.AddWithValue("RecommendB", Mid(Trim(NF_Chief.tbCRecommendB.Text), 1, 20))
                    .Parameters.AddWithValue("CommentsPitch", Trim(NF_Chief.coCCommentsPitch.Text))
                    ' Comments, like Achievements, keeps its text untrimmed.
                    .Parameters.AddWithValue("Comments", NF_Chief.tbCComments.Text)
                    '
                    If NF_Chief.cbCPromRecNOB.Checked Then
                        ' The promotion recommendation maps NOB to 0 and SP, Prog, Prom, MP and EP
                        ' to 1 through 5, with the same first-checked-wins rule and DBNull when
                        ' nothing is checked.
                        .Parameters.AddWithValue("PromotionRecom", 0)
                    ElseIf NF_Chief.cbCPromRecSP.Checked Then
                        .Parameters.AddWithValue("PromotionRecom", 1)
                    ElseIf NF_Chief.cbCPromRecProg.Checked Then
                        .Parameters.AddWithValue("PromotionRecom", 2)
                    ElseIf NF_Chief.cbCPromRecProm.Checked Then
                        .Parameters.AddWithValue("PromotionRecom", 3)
                    ElseIf NF_Chief.cbCPromRecMP.Checked Then
                        .Parameters.AddWithValue("PromotionRecom", 4)
                    ElseIf NF_Chief.cbCPromRecEP.Checked Then
                        .Parameters.AddWithValue("PromotionRecom", 5)
                    Else
                        .Parameters.AddWithValue("PromotionRecom", System.DBNull.Value)
                    End If
                    '
                    .Parameters.AddWithValue("RSAddress", Trim(NF_Chief.tbCRSAddress.Text))
                    '
                    If Not NF_Chief.cbCStatementYes.Checked Then
                        ' StatementYes and StatementNo are read independently, so both can be
                        ' saved as -1 or both as 0.
                        .Parameters.AddWithValue("StatementYes", 0)
                    Else
                        .Parameters.AddWithValue("StatementYes", -1)
                    End If
                    If Not NF_Chief.cbCStatementNo.Checked Then
                        .Parameters.AddWithValue("StatementNo", 0)
                    Else
                        .Parameters.AddWithValue("StatementNo", -1)
                    End If
                    '
                    .Parameters.AddWithValue("RSInfo", Trim(NF_Chief.tbCRSInfo.Text))
                    ' The five summary texts fill the last five placeholders and are read again
                    ' for the folder-wide update, so both commands send the same values.
                    .Parameters.AddWithValue("SummarySP", Trim(NF_Chief.tbCSummarySP.Text))
                    .Parameters.AddWithValue("SummaryProg", Trim(NF_Chief.tbCSummaryProg.Text))
                    .Parameters.AddWithValue("SummaryProm", Trim(NF_Chief.tbCSummaryProm.Text))
                    .Parameters.AddWithValue("SummaryMP", Trim(NF_Chief.tbCSummaryMP.Text))
                    .Parameters.AddWithValue("SummaryEP", Trim(NF_Chief.tbCSummaryEP.Text))
                    '
                    Try
                    ' The connection opens only after every parameter has been built, so an error
                    ' while reading the form happens before any connection is open.
                    cn.Open()
                    ' The affected-row count is discarded, so a ReportId that matches no row saves
                    ' nothing and raises no error.
                    .ExecuteNonQuery()
                    ' 
                    If NF_Chief.AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked Then
                        ' Runs only after the main update has succeeded and reuses the still-open
                        ' cn, which is why it sits inside the Try ahead of the Finally that closes
                        ' it; Using disposes cmd_1 at End Using.
                        Using cmd_1 As New OleDbCommand
                        ' Parent is matched against the text "a " followed by the folder number,
                        ' e.g. folder text "12" gives WHERE Parent = 'a 12', and every report with
                        ' that Parent gets these summaries. CInt throws on non-numeric folder text
                        ' after the first update has already been written.
                        Dim strSQL_1 As String = "UPDATE Reports SET SummarySP=?, SummaryProg=?, " & _
                    "SummaryProm=?, SummaryMP=?, SummaryEP=? WHERE Parent = '" & _
                    "a " & CInt(NF_Main.tbFolderSelection.Text) & "'"
                        '
                        cmd_1.Connection = cn
                        cmd_1.CommandText = strSQL_1
                        ' These parameters also bind by position and must follow the SummarySP,
                        ' SummaryProg, SummaryProm, SummaryMP, SummaryEP order of strSQL_1.
                        cmd_1.Parameters.Clear()
                        '
                        cmd_1.Parameters.AddWithValue("SummarySP", Trim(NF_Chief.tbCSummarySP.Text))
                        cmd_1.Parameters.AddWithValue("SummaryProg", Trim(NF_Chief.tbCSummaryProg.Text))
                        cmd_1.Parameters.AddWithValue("SummaryProm", Trim(NF_Chief.tbCSummaryProm.Text))
                        cmd_1.Parameters.AddWithValue("SummaryMP", Trim(NF_Chief.tbCSummaryMP.Text))
                        cmd_1.Parameters.AddWithValue("SummaryEP", Trim(NF_Chief.tbCSummaryEP.Text))
                        ' A folder with no matching reports updates zero rows without error.
                        cmd_1.ExecuteNonQuery()
                        End Using
                    End If
                    Finally
                        ' Close and Dispose run on every path once the connection is opened.
                        cn.Close()
                        cn.Dispose()
                        cmd.Dispose()
                    End Try
                End With
            End If
        End If
        ' Runs whether or not the save happened; when either setting check failed, cn was never
        ' assigned and is simply set to Nothing.
        cn = Nothing
    End Sub
End Module
