' Reads one record from the Reports table of an OLE DB database and copies its columns into the
' controls of the NF_Chief form. The database provider and path come from application settings.
' Text columns are copied only when they hold a value, and yes/no columns always set their check
' box on or off. Columns holding a grade from 0 to 5 each check exactly one box of their group.
' The promotion summary counts are seeded from NF_Main, or from zero, and then raised by the
' record's own recommendation; once the load succeeds the settings value ScreenAction becomes
' "Update".
Partial Module Procedures

    ''' <summary>
    ''' RptId must hold an integer in text form; surrounding spaces are allowed. Controls not
    ''' touched by the record keep whatever they held before the call, so the form shows a mix
    ''' unless it was cleared first.
    ''' </summary>
    Sub LoadChiefForm(ByVal RptId As String)
        Dim cn As OleDb.OleDbConnection
        Dim sqlstr As String
        Dim cmd As New OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        ' With no database path configured the whole load is skipped, including the ScreenAction
        ' change; only the final reference reset runs.
        If Len(My.Settings.DBPath) > 0 Then
            ' Builds the connection string from the two settings, for example a provider setting
            ' and a file path joined as "Provider=...;Data Source=...".
            sqlstr = "Provider=" + My.Settings.DBProvider + ";Data Source=" + My.Settings.DBPath
            ' Converting through CInt and back means only a number reaches the query text: " 42 "
            ' becomes "42". Input that is not numeric throws before any connection is made.
            Dim sql As String = "Select * from Reports where reportid = " + CStr(CInt(Trim(RptId)))
            cn = New OleDb.OleDbConnection(sqlstr)
            ' The Finally block closes the reader and connection even when a column read or
            ' conversion fails. The exception still propagates, so the ScreenAction assignment
            ' below is skipped.
            Try
            cn.Open()
            cmd.Connection = cn
            cmd.CommandText = sql
            dr = cmd.ExecuteReader()
            ' Zero matching rows leaves the form untouched but still marks the screen as "Update".
            ' If several rows matched, each would overwrite the controls and the last one wins.
            While dr.Read()
                ' A null text column leaves the control's earlier text in place rather than
                ' clearing it. Name, rate, designator and SSN are each shown in two text boxes.
                If Not IsDBNull(dr.Item("name")) Then
                    NF_Chief.tbCName1.Text = dr.Item("name")
                    NF_Chief.tbCName2.Text = dr.Item("name")
                End If
                If Not IsDBNull(dr.Item("rate")) Then
                    NF_Chief.tbCRate1.Text = dr.Item("rate")
                    NF_Chief.tbCRate2.Text = dr.Item("rate")
                End If
                If Not IsDBNull(dr.Item("desig")) Then
                    NF_Chief.tbCDesig1.Text = dr.Item("desig")
                    NF_Chief.tbCDesig2.Text = dr.Item("desig")
                End If
                If Not IsDBNull(dr.Item("ssn")) Then
                    NF_Chief.tbCSSN1.Text = dr.Item("ssn")
                    NF_Chief.tbCSSN2.Text = dr.Item("ssn")
                End If
                ' Yes/no columns read true as -1. Any other value unchecks the box, so every flag
                ' group is reset from the record and none keeps a stale state.
                If dr.Item("active") = -1 Then
                    NF_Chief.cbCActive.Checked = True
                Else
                    NF_Chief.cbCActive.Checked = False
                End If
                If dr.Item("tar") = -1 Then
                    NF_Chief.cbCTAR.Checked = True
                Else
                    NF_Chief.cbCTAR.Checked = False
                End If
                If dr.Item("inactive") = -1 Then
                    NF_Chief.cbCInactive.Checked = True
                Else
                    NF_Chief.cbCInactive.Checked = False
                End If
                If dr.Item("atadsw") = -1 Then
                    NF_Chief.cbCATADSW.Checked = True
                Else
                    NF_Chief.cbCATADSW.Checked = False
                End If
                If Not IsDBNull(dr.Item("uic")) Then
                    ' The null test uses "uic" and the read uses "UIC". A reader's named lookup
                    ' falls back to a case-insensitive match, so both refer to the same column.
                    NF_Chief.tbCUIC.Text = dr.Item("UIC")
                End If
                If Not IsDBNull(dr.Item("shipstation")) Then
                    NF_Chief.tbCShipStation.Text = dr.Item("shipstation")
                End If
                If Not IsDBNull(dr.Item("promotionstatus")) Then
                    NF_Chief.coCPromotionStatus.Text = dr.Item("promotionstatus")
                End If
                If Not IsDBNull(dr.Item("datereported")) Then
                    ' The custom format shows a two-digit year, abbreviated month name and
                    ' two-digit day. The format is applied only when a date exists, so a null date
                    ' leaves both format and value as they were.
                    NF_Chief.dteCDateReported.CustomFormat = "yyMMMdd"
                    NF_Chief.dteCDateReported.Value = dr.Item("datereported")
                End If
                If dr.Item("periodic") = -1 Then
                    NF_Chief.cbCPeriodic.Checked = True
                Else
                    NF_Chief.cbCPeriodic.Checked = False
                End If
                If dr.Item("detind") = -1 Then
                    NF_Chief.cbCDetInd.Checked = True
                Else
                    NF_Chief.cbCDetInd.Checked = False
                End If
                If dr.Item("frocking") = -1 Then
                    NF_Chief.cbCFrocking.Checked = True
                Else
                    NF_Chief.cbCFrocking.Checked = False
                End If
                If dr.Item("special") = -1 Then
                    NF_Chief.cbCSpecial.Checked = True
                Else
                    NF_Chief.cbCSpecial.Checked = False
                End If
                If Not IsDBNull(dr.Item("fromdate")) Then
                    NF_Chief.dteCFromDate.CustomFormat = "yyMMMdd"
                    NF_Chief.dteCFromDate.Value = dr.Item("fromdate")
                End If
                If Not IsDBNull(dr.Item("todate")) Then
                    NF_Chief.dteCToDate.CustomFormat = "yyMMMdd"
                    NF_Chief.dteCToDate.Value = dr.Item("todate")
                End If
                If dr.Item("nob") = -1 Then
                    NF_Chief.cbCNOB.Checked = True
                Else
                    NF_Chief.cbCNOB.Checked = False
                End If
                If dr.Item("regular") = -1 Then
                    NF_Chief.cbCRegular.Checked = True
                Else
                    NF_Chief.cbCRegular.Checked = False
                End If
                If dr.Item("concurrent") = -1 Then
                    NF_Chief.cbCConcurrent.Checked = True
                Else
                    NF_Chief.cbCConcurrent.Checked = False
                End If
                If dr.Item("opscdr") = -1 Then
                    NF_Chief.cbCOpsCdr.Checked = True
                Else
                    NF_Chief.cbCOpsCdr.Checked = False
                End If
                If Not IsDBNull(dr.Item("physicalreadiness")) Then
                    NF_Chief.tbCPhysicalReadiness.Text = dr.Item("physicalreadiness")
                End If
                If Not IsDBNull(dr.Item("billetsubcat")) Then
                    NF_Chief.coCBilletSubcat.Text = dr.Item("billetsubcat")
                End If
                If Not IsDBNull(dr.Item("reportingsenior")) Then
                    NF_Chief.tbCReportingSenior.Text = dr.Item("reportingsenior")
                End If
                If Not IsDBNull(dr.Item("rsgrade")) Then
                    NF_Chief.tbCRSGrade.Text = dr.Item("rsgrade")
                End If
                If Not IsDBNull(dr.Item("rsdesig")) Then
                    NF_Chief.tbCRSDesig.Text = dr.Item("rsdesig")
                End If
                If Not IsDBNull(dr.Item("rstitle")) Then
                    NF_Chief.tbCRSTitle.Text = dr.Item("rstitle")
                End If
                If Not IsDBNull(dr.Item("rsuic")) Then
                    NF_Chief.tbCRSUIC.Text = dr.Item("rsuic")
                End If
                If Not IsDBNull(dr.Item("rsssn")) Then
                    NF_Chief.tbCRSSSN.Text = dr.Item("rsssn")
                End If
                If Not IsDBNull(dr.Item("achievements")) Then
                    NF_Chief.tbCAchievements.Text = dr.Item("achievements")
                End If
                If Not IsDBNull(dr.Item("primaryduty")) Then
                    NF_Chief.tbCPrimaryDuty.Text = dr.Item("primaryduty")
                End If
                If Not IsDBNull(dr.Item("duties")) Then
                    ' The stored text is trimmed and then indented by exactly 21 spaces, so
                    ' whitespace saved with the duties never changes the indent. For "Leads team"
                    ' the box holds 31 characters.
                    NF_Chief.tbCDuties.Text = Space(21) + Trim(dr.Item("duties"))
                    ' Places the caret at index 20, inside the indent just before its last space,
                    ' rather than at the start of the box.
                    NF_Chief.tbCDuties.SelectionStart = 20
                End If
                If Not IsDBNull(dr.Item("datecounseled")) Then
                    NF_Chief.coCDateCounseled.Text = dr.Item("datecounseled")
                End If
                If Not IsDBNull(dr.Item("counseler")) Then
                    NF_Chief.tbCCounselor.Text = dr.Item("counseler")
                End If
                ' Grade columns map 0 to the NOB box and 1 through 5 to the numbered boxes. Only
                ' the matching box is set checked and the others are not cleared, so any
                ' exclusivity between them relies on the form. A value outside 0 to 5 checks
                ' nothing.
                If Not IsDBNull(dr.Item("lead")) Then
                    If dr.Item("lead") = 0 Then
                        NF_Chief.cbCLeadNOB.Checked = True
                    ElseIf dr.Item("lead") = 1 Then
                        NF_Chief.cbCLead1.Checked = True
                    ElseIf dr.Item("lead") = 2 Then
                        NF_Chief.cbCLead2.Checked = True
                    ElseIf dr.Item("lead") = 3 Then
                        NF_Chief.cbCLead3.Checked = True
                    ElseIf dr.Item("lead") = 4 Then
                        NF_Chief.cbCLead4.Checked = True
                    ElseIf dr.Item("lead") = 5 Then
                        NF_Chief.cbCLead5.Checked = True
                    End If
                End If
                ' Same 0-to-5 mapping as the lead group, applied to the tac boxes.
                If Not IsDBNull(dr.Item("tac")) Then
                    If dr.Item("tac") = 0 Then
                        NF_Chief.cbCTacNOB.Checked = True
                    ElseIf dr.Item("tac") = 1 Then
                        NF_Chief.cbCTac1.Checked = True
                    ElseIf dr.Item("tac") = 2 Then
                        NF_Chief.cbCTac2.Checked = True
                    ElseIf dr.Item("tac") = 3 Then
                        NF_Chief.cbCTac3.Checked = True
                    ElseIf dr.Item("tac") = 4 Then
                        NF_Chief.cbCTac4.Checked = True
                    ElseIf dr.Item("tac") = 5 Then
                        NF_Chief.cbCTac5.Checked = True
                    End If
                End If
                ' Same mapping for the prof boxes.
                If Not IsDBNull(dr.Item("prof")) Then
                    If dr.Item("prof") = 0 Then
                        NF_Chief.cbCProfNOB.Checked = True
                    ElseIf dr.Item("prof") = 1 Then
                        NF_Chief.cbCProf1.Checked = True
                    ElseIf dr.Item("prof") = 2 Then
                        NF_Chief.cbCProf2.Checked = True
                    ElseIf dr.Item("prof") = 3 Then
                        NF_Chief.cbCProf3.Checked = True
                    ElseIf dr.Item("prof") = 4 Then
                        NF_Chief.cbCProf4.Checked = True
                    ElseIf dr.Item("prof") = 5 Then
                        NF_Chief.cbCProf5.Checked = True
                    End If
                End If
                ' Same mapping for the mis boxes.
                If Not IsDBNull(dr.Item("mis")) Then
                    If dr.Item("mis") = 0 Then
                        NF_Chief.cbCMisNOB.Checked = True
                    ElseIf dr.Item("mis") = 1 Then
                        NF_Chief.cbCMis1.Checked = True
                    ElseIf dr.Item("mis") = 2 Then
                        NF_Chief.cbCMis2.Checked = True
                    ElseIf dr.Item("mis") = 3 Then
                        NF_Chief.cbCMis3.Checked = True
                    ElseIf dr.Item("mis") = 4 Then
                        NF_Chief.cbCMis4.Checked = True
                    ElseIf dr.Item("mis") = 5 Then
                        NF_Chief.cbCMis5.Checked = True
                    End If
                End If
                ' Same mapping for the eo boxes.
                If Not IsDBNull(dr.Item("eo")) Then
                    If dr.Item("eo") = 0 Then
                        NF_Chief.cbCEONOB.Checked = True
                    ElseIf dr.Item("eo") = 1 Then
                        NF_Chief.cbCEO1.Checked = True
                    ElseIf dr.Item("eo") = 2 Then
                        NF_Chief.cbCEO2.Checked = True
                    ElseIf dr.Item("eo") = 3 Then
                        NF_Chief.cbCEO3.Checked = True
                    ElseIf dr.Item("eo") = 4 Then
                        NF_Chief.cbCEO4.Checked = True
                    ElseIf dr.Item("eo") = 5 Then
                        NF_Chief.cbCEO5.Checked = True
                    End If
                End If
                ' Same mapping for the team boxes.
                If Not IsDBNull(dr.Item("team")) Then
                    If dr.Item("team") = 0 Then
                        NF_Chief.cbCTeamNOB.Checked = True
                    ElseIf dr.Item("team") = 1 Then
                        NF_Chief.cbCTeam1.Checked = True
                    ElseIf dr.Item("team") = 2 Then
                        NF_Chief.cbCTeam2.Checked = True
                    ElseIf dr.Item("team") = 3 Then
                        NF_Chief.cbCTeam3.Checked = True
                    ElseIf dr.Item("team") = 4 Then
                        NF_Chief.cbCTeam4.Checked = True
                    ElseIf dr.Item("team") = 5 Then
                        NF_Chief.cbCTeam5.Checked = True
                    End If
                End If
                ' Same mapping for the mil boxes, the last of the graded groups.
                If Not IsDBNull(dr.Item("mil")) Then
                    If dr.Item("mil") = 0 Then
                        NF_Chief.cbCMILNOB.Checked = True
                    ElseIf dr.Item("mil") = 1 Then
                        NF_Chief.cbCMIL1.Checked = True
                    ElseIf dr.Item("mil") = 2 Then
                        NF_Chief.cbCMIL2.Checked = True
                    ElseIf dr.Item("mil") = 3 Then
                        NF_Chief.cbCMIL3.Checked = True
                    ElseIf dr.Item("mil") = 4 Then
                        NF_Chief.cbCMIL4.Checked = True
                    ElseIf dr.Item("mil") = 5 Then
                        NF_Chief.cbCMIL5.Checked = True
                    End If
                End If
                If Not IsDBNull(dr.Item("recommenda")) Then
                    NF_Chief.tbCRecommendA.Text = dr.Item("recommenda")
                End If
                If Not IsDBNull(dr.Item("recommendb")) Then
                    NF_Chief.tbCRecommendB.Text = dr.Item("recommendb")
                End If
                If Not IsDBNull(dr.Item("commentspitch")) Then
                    NF_Chief.coCCommentsPitch.Text = dr.Item("commentspitch")
                End If
                If Not IsDBNull(dr.Item("comments")) Then
                    NF_Chief.tbCComments.Text = dr.Item("comments")
                End If
                ' The nob flag is tested for truth here, so -1 counts as set. When set, all five
                ' summary counts start at zero. Otherwise they start from the totals shown on
                ' NF_Main. This must come before the promotion recommendation step, which adds to
                ' these values.
                If dr.Item("nob") Then
                    NF_Chief.tbCSummarySP.Text = "0"
                    NF_Chief.tbCSummaryProg.Text = "0"
                    NF_Chief.tbCSummaryProm.Text = "0"
                    NF_Chief.tbCSummaryMP.Text = "0"
                    NF_Chief.tbCSummaryEP.Text = "0"
                Else
                    NF_Chief.tbCSummarySP.Text = NF_Main.tbPromSP.Text
                    NF_Chief.tbCSummaryProg.Text = NF_Main.tbPromPG.Text
                    NF_Chief.tbCSummaryProm.Text = NF_Main.tbPromPM.Text
                    NF_Chief.tbCSummaryMP.Text = NF_Main.tbPromMP.Text
                    NF_Chief.tbCSummaryEP.Text = NF_Main.tbPromEP.Text
                End If
                ' Recommendation 0 checks only the NOB box. Values 1 to 5 check their box and add
                ' one to the matching summary count. Example: NF_Main shows "3" in its SP total,
                ' nob is clear and PromotionRecom is 1, so the SP summary becomes "4". With nob
                ' set it would become "1".
                If Not IsDBNull(dr.Item("PromotionRecom")) Then
                    If dr.Item("PromotionRecom") = 0 Then
                        NF_Chief.cbCPromRecNOB.Checked = True
                    ElseIf dr.Item("PromotionRecom") = 1 Then
                        NF_Chief.cbCPromRecSP.Checked = True
                        ' The summary text is parsed back to an integer, incremented, and
                        ' converted to text again on assignment.
                        NF_Chief.tbCSummarySP.Text = CInt(NF_Chief.tbCSummarySP.Text) + 1
                    ElseIf dr.Item("PromotionRecom") = 2 Then
                        NF_Chief.cbCPromRecProg.Checked = True
                        NF_Chief.tbCSummaryProg.Text = CInt(NF_Chief.tbCSummaryProg.Text) + 1
                    ElseIf dr.Item("PromotionRecom") = 3 Then
                        NF_Chief.cbCPromRecProm.Checked = True
                        NF_Chief.tbCSummaryProm.Text = CInt(NF_Chief.tbCSummaryProm.Text) + 1
                    ElseIf dr.Item("PromotionRecom") = 4 Then
                        NF_Chief.cbCPromRecMP.Checked = True
                        NF_Chief.tbCSummaryMP.Text = CInt(NF_Chief.tbCSummaryMP.Text) + 1
                    ElseIf dr.Item("PromotionRecom") = 5 Then
                        NF_Chief.cbCPromRecEP.Checked = True
                        NF_Chief.tbCSummaryEP.Text = CInt(NF_Chief.tbCSummaryEP.Text) + 1
                    End If
                End If
                If Not IsDBNull(dr.Item("rsaddress")) Then
                    NF_Chief.tbCRSAddress.Text = dr.Item("rsaddress")
                End If
                ' The yes and no statement flags are read separately, so the record decides each
                ' box on its own; nothing here stops both from being checked.
                If dr.Item("StatementYes") = -1 Then
                    NF_Chief.cbCStatementYes.Checked = True
                Else
                    NF_Chief.cbCStatementYes.Checked = False
                End If
                If dr.Item("statementno") = -1 Then
                    NF_Chief.cbCStatementNo.Checked = True
                Else
                    NF_Chief.cbCStatementNo.Checked = False
                End If
                If Not IsDBNull(dr.Item("rsinfo")) Then
                    NF_Chief.tbCRSInfo.Text = dr.Item("rsinfo")
                End If
            End While
            Finally
            ' The reader is absent when opening the connection or executing the query failed,
            ' hence the check before closing it.
            If dr IsNot Nothing Then dr.Close()
            ' The connection is closed and then disposed whether the load finished or threw.
            cn.Close()
            cn.Dispose()
            End Try
            ' Reached only after the reader loop finished without an exception, so a failed load
            ' leaves ScreenAction at its previous value.
            My.Settings.ScreenAction = "Update"
        End If
        ' Runs on both branches, including when no database path is set and the connection was
        ' never created.
        cn = Nothing
    End Sub

End Module
