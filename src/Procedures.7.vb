' Builds a new fitness-report row from the NF_FitRep form and the folder selected on NF_Main, and
' inserts it into the Access-style Reports table over OleDb. It then reads back the highest
' ReportId under the same Parent key and writes that id and the type "FitRep" into NF_Main. If the
' auto-summary menu item is checked, it rewrites the five summary columns on every row with that
' Parent. It finally sets the ScreenAction setting to "Update". The insert runs only while
' ScreenAction is "Create" and a database path is configured.
Imports System.Data.OleDb

Partial Module Procedures

    ''' <summary>
    ''' Works only from form state and My.Settings and returns nothing. Its visible results are the
    ''' new Reports row, NF_Main.tbRptId and tbRptType, and the changed ScreenAction. There is no
    ''' exception handling, so a failed Open, insert or id lookup propagates to the caller.
    ''' </summary>
    Public Sub InsertFitRep()
        Dim cnAccess As OleDbConnection
        Dim cmAccess As New OleDbCommand
        Dim sSQL As String
        Dim sSSN As String = Nothing
        Dim sRSSSN As String = Nothing
        Dim iId As Integer = 0
        Dim cmId As New OleDbCommand
        Dim sqlId As String
        Dim strConn As String

        If My.Settings.ScreenAction = "Create" Then
            If Len(My.Settings.DBPath) > 0 Then
                ' The provider name and file path both come from settings and are joined without
                ' quoting. A path containing a semicolon would therefore split the connection
                ' string.
                strConn = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
                ' OleDb binds "?" placeholders by position, not by name. The 58 columns listed
                ' here must match, in order, the 58 AddWithValue calls below. Inserting or
                ' reordering a column means moving its parameter to the same position.
                sSQL = "INSERT into Reports (Parent, ReportType, Name, Rate, Desig, SSN, Active, TAR, Inactive, ATADSW, UIC, " & _
                       "ShipStation, PromotionStatus, DateReported, Periodic, DetInd, Frocking, Special, FromDate, ToDate, NOB, Regular, Concurrent, OpsCdr, " & _
                       "PhysicalReadiness, BilletSubcat, ReportingSenior, RSGrade, RSDesig, RSTitle, RSUIC, RSSSN, Achievements, PrimaryDuty, Duties, " & _
                       "DateCounseled, Counseler, PROF, EO, MIL, TEAM, MIS, LEAD, TAC, RecommendA, RecommendB, CommentsPitch, Comments, PromotionRecom, RSAddress, " & _
                       "StatementYes, StatementNo, RSInfo, " & _
                       "SummarySP, SummaryProg, SummaryProm, SummaryMP, SummaryEP) VALUES (" & _
                       "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                       "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                       "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                       "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                       "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                       "?, ?, ?, ?, ?, ?, ?, ?)"
                cnAccess = New OleDbConnection(strConn)
                cmAccess.Connection = cnAccess
                cmAccess.CommandText = sSQL
                ' Clearing is defensive on a freshly created command. It keeps the positional
                ' count at exactly 58 if this block is ever reached with a reused command.
                cmAccess.Parameters.Clear()
                cmAccess.Parameters.AddWithValue("Parent", "a " & Trim(NF_Main.tbFolderSelection.Text))
                cmAccess.Parameters.AddWithValue("ReportType", "FitRep")
                ' Text fields are trimmed before storage. An empty text box is stored as an empty
                ' string, not as NULL.
                If Not IsDBNull(NF_FitRep.tbFName1.Text) Then
                    cmAccess.Parameters.AddWithValue("Name", Trim(NF_FitRep.tbFName1.Text))
                Else
                    cmAccess.Parameters.AddWithValue("Name", DBNull.Value)
                End If
                If Not IsDBNull(NF_FitRep.tbFRate1.Text) Then
                    cmAccess.Parameters.AddWithValue("Rate", Trim(NF_FitRep.tbFRate1.Text))
                Else
                    cmAccess.Parameters.AddWithValue("Rate", DBNull.Value)
                End If
                If Not IsDBNull(NF_FitRep.tbFDesig1.Text) Then
                    cmAccess.Parameters.AddWithValue("Desig", Trim(NF_FitRep.tbFDesig1.Text))
                Else
                    cmAccess.Parameters.AddWithValue("Desig", DBNull.Value)
                End If
                ' Characters 1–3, 5–6 and 8–11 are taken, skipping positions 4 and 7, so a masked
                ' entry like "111-22-3333" becomes "111223333". Each piece is trimmed, so blanks
                ' in an unfinished mask shrink the result.
                sSSN = Trim(Mid(NF_FitRep.tbFSSN1.Text, 1, 3)) & Trim(Mid(NF_FitRep.tbFSSN1.Text, 5, 2)) & Trim(Mid(NF_FitRep.tbFSSN1.Text, 8, 4))
                ' Only a full nine-character result is stored. For example "111-2 -    " gives
                ' "1112" (length 4) and is stored as NULL.
                If Len(sSSN) = 9 Then
                    cmAccess.Parameters.AddWithValue("SSN", sSSN)
                Else
                    cmAccess.Parameters.AddWithValue("SSN", DBNull.Value)
                End If
                ' Checkboxes are stored as -1 for checked and 0 for unchecked, matching the Access
                ' Yes/No convention where True is -1.
                If NF_FitRep.cbFActive.Checked Then
                    cmAccess.Parameters.AddWithValue("Active", -1)
                Else
                    cmAccess.Parameters.AddWithValue("Active", 0)
                End If
                If NF_FitRep.cbFTAR.Checked Then
                    cmAccess.Parameters.AddWithValue("TAR", -1)
                Else
                    cmAccess.Parameters.AddWithValue("TAR", 0)
                End If
                If NF_FitRep.cbFInactive.Checked Then
                    cmAccess.Parameters.AddWithValue("Inactive", -1)
                Else
                    cmAccess.Parameters.AddWithValue("Inactive", 0)
                End If
                If NF_FitRep.cbFATADSW.Checked Then
                    cmAccess.Parameters.AddWithValue("ATADSW", -1)
                Else
                    cmAccess.Parameters.AddWithValue("ATADSW", 0)
                End If
                If Not IsDBNull(NF_FitRep.tbFUIC.Text) Then
                    cmAccess.Parameters.AddWithValue("UIC", Trim(NF_FitRep.tbFUIC.Text))
                Else
                    cmAccess.Parameters.AddWithValue("UIC", DBNull.Value)
                End If
                If Not IsDBNull(NF_FitRep.tbFShipStation.Text) Then
                    cmAccess.Parameters.AddWithValue("ShipStation", Trim(NF_FitRep.tbFShipStation.Text))
                Else
                    cmAccess.Parameters.AddWithValue("ShipStation", DBNull.Value)
                End If
                If Not IsDBNull(NF_FitRep.coFPromotionStatus.Text) Then
                    cmAccess.Parameters.AddWithValue("PromotionStatus", Trim(NF_FitRep.coFPromotionStatus.Text))
                Else
                    cmAccess.Parameters.AddWithValue("PromotionStatus", DBNull.Value)
                End If
                ' A single-space CustomFormat is used as the marker for a blank date picker and
                ' stored as NULL. Otherwise the picker's Value is stored, including its time part.
                If NF_FitRep.dteFDateReported.CustomFormat = " " Then
                    cmAccess.Parameters.AddWithValue("DateReported", DBNull.Value)
                Else
                    cmAccess.Parameters.AddWithValue("DateReported", NF_FitRep.dteFDateReported.Value)
                End If
                If NF_FitRep.cbFPeriodic.Checked Then
                    cmAccess.Parameters.AddWithValue("Periodic", -1)
                Else
                    cmAccess.Parameters.AddWithValue("Periodic", 0)
                End If
                If NF_FitRep.cbFDetInd.Checked Then
                    cmAccess.Parameters.AddWithValue("DetInd", -1)
                Else
                    cmAccess.Parameters.AddWithValue("DetInd", 0)
                End If
                If NF_FitRep.cbFFrocking.Checked Then
                    cmAccess.Parameters.AddWithValue("Frocking", -1)
                Else
                    cmAccess.Parameters.AddWithValue("Frocking", 0)
                End If
                If NF_FitRep.cbFSpecial.Checked Then
                    cmAccess.Parameters.AddWithValue("Special", -1)
                Else
                    cmAccess.Parameters.AddWithValue("Special", 0)
                End If
                If NF_FitRep.dteFFromDate.CustomFormat = " " Then
                    cmAccess.Parameters.AddWithValue("FromDate", DBNull.Value)
                Else
                    cmAccess.Parameters.AddWithValue("FromDate", NF_FitRep.dteFFromDate.Value)
                End If
                If NF_FitRep.dteFToDate.CustomFormat = " " Then
                    cmAccess.Parameters.AddWithValue("ToDate", DBNull.Value)
                Else
                    cmAccess.Parameters.AddWithValue("ToDate", NF_FitRep.dteFToDate.Value)
                End If
                If NF_FitRep.cbFNOB.Checked Then
                    cmAccess.Parameters.AddWithValue("NOB", -1)
                Else
                    cmAccess.Parameters.AddWithValue("NOB", 0)
                End If
                If NF_FitRep.cbFRegular.Checked Then
                    cmAccess.Parameters.AddWithValue("Regular", -1)
                Else
                    cmAccess.Parameters.AddWithValue("Regular", 0)
                End If
                If NF_FitRep.cbFConcurrent.Checked Then
                    cmAccess.Parameters.AddWithValue("Concurrent", -1)
                Else
                    cmAccess.Parameters.AddWithValue("Concurrent", 0)
                End If
                If NF_FitRep.cbFOpsCdr.Checked Then
                    cmAccess.Parameters.AddWithValue("OpsCdr", -1)
                Else
                    cmAccess.Parameters.AddWithValue("OpsCdr", 0)
                End If
                If Not IsDBNull(NF_FitRep.tbFPhysicalReadiness.Text) Then
                    cmAccess.Parameters.AddWithValue("PhysicalReadiness", Trim(NF_FitRep.tbFPhysicalReadiness.Text))
                Else
                    cmAccess.Parameters.AddWithValue("PhysicalReadiness", DBNull.Value)
                End If
                ' BilletSubcat, Achievements and Comments are stored untrimmed. The other text
                ' parameters in this block are trimmed.
                cmAccess.Parameters.AddWithValue("BilletSubcat", NF_FitRep.coFBilletSubcat.Text)
                cmAccess.Parameters.AddWithValue("ReportingSenior", Trim(NF_FitRep.tbFReportingSenior.Text))
                cmAccess.Parameters.AddWithValue("RSGrade", Trim(NF_FitRep.tbFRSGrade.Text))
                cmAccess.Parameters.AddWithValue("RSDesig", Trim(NF_FitRep.tbFRSDesig.Text))
                cmAccess.Parameters.AddWithValue("RSTitle", Trim(NF_FitRep.tbFRSTitle.Text))
                cmAccess.Parameters.AddWithValue("RSUIC", Trim(NF_FitRep.tbFRSUIC.Text))
                sRSSSN = Trim(Mid(NF_FitRep.tbFRSSSN.Text, 1, 3)) & Trim(Mid(NF_FitRep.tbFRSSSN.Text, 5, 2)) & Trim(Mid(NF_FitRep.tbFRSSSN.Text, 8, 4))
                If Len(sRSSSN) = 9 Then
                    cmAccess.Parameters.AddWithValue("RSSSN", sRSSSN)
                Else
                    cmAccess.Parameters.AddWithValue("RSSSN", DBNull.Value)
                End If
                cmAccess.Parameters.AddWithValue("Achievements", NF_FitRep.tbFAchievements.Text)
                cmAccess.Parameters.AddWithValue("PrimaryDuty", Trim(NF_FitRep.tbFPrimaryDuty.Text))
                cmAccess.Parameters.AddWithValue("Duties", Trim(NF_FitRep.tbFDuties.Text))
                ' DateCounseled is passed as the combo box's trimmed text, not as a date value.
                cmAccess.Parameters.AddWithValue("DateCounseled", Trim(NF_FitRep.coFDateCounseled.Text))
                cmAccess.Parameters.AddWithValue("Counseler", Trim(NF_FitRep.tbFCounselor.Text))
                ' Each trait group maps the first checked box in the order NOB, 1, 2, 3, 4, 5 to 0
                ' through 5. If several boxes are checked, the earliest in that order wins. If
                ' none is checked, the trait is stored as NULL. The same pattern repeats for EO,
                ' MIL, TEAM, MIS, LEAD and TAC.
                If NF_FitRep.cbFProfNOB.Checked Then
                    cmAccess.Parameters.AddWithValue("PROF", 0)
                ElseIf NF_FitRep.cbFProf1.Checked Then
                    cmAccess.Parameters.AddWithValue("PROF", 1)
                ElseIf NF_FitRep.cbFProf2.Checked Then
                    cmAccess.Parameters.AddWithValue("PROF", 2)
                ElseIf NF_FitRep.cbFProf3.Checked Then
                    cmAccess.Parameters.AddWithValue("PROF", 3)
                ElseIf NF_FitRep.cbFProf4.Checked Then
                    cmAccess.Parameters.AddWithValue("PROF", 4)
                ElseIf NF_FitRep.cbFProf5.Checked Then
                    cmAccess.Parameters.AddWithValue("PROF", 5)
                Else
                    cmAccess.Parameters.AddWithValue("PROF", DBNull.Value)
                End If
                If NF_FitRep.cbFEONOB.Checked Then
                    cmAccess.Parameters.AddWithValue("EO", 0)
                ElseIf NF_FitRep.cbFEO1.Checked Then
                    cmAccess.Parameters.AddWithValue("EO", 1)
                ElseIf NF_FitRep.cbFEO2.Checked Then
                    cmAccess.Parameters.AddWithValue("EO", 2)
                ElseIf NF_FitRep.cbFEO3.Checked Then
                    cmAccess.Parameters.AddWithValue("EO", 3)
                ElseIf NF_FitRep.cbFEO4.Checked Then
                    cmAccess.Parameters.AddWithValue("EO", 4)
                ElseIf NF_FitRep.cbFEO5.Checked Then
                    cmAccess.Parameters.AddWithValue("EO", 5)
                Else
                    cmAccess.Parameters.AddWithValue("EO", DBNull.Value)
                End If
                If NF_FitRep.cbFMILNOB.Checked Then
                    cmAccess.Parameters.AddWithValue("MIL", 0)
                ElseIf NF_FitRep.cbFMIL1.Checked Then
                    cmAccess.Parameters.AddWithValue("MIL", 1)
                ElseIf NF_FitRep.cbFMIL2.Checked Then
                    cmAccess.Parameters.AddWithValue("MIL", 2)
                ElseIf NF_FitRep.cbFMIL3.Checked Then
                    cmAccess.Parameters.AddWithValue("MIL", 3)
                ElseIf NF_FitRep.cbFMIL4.Checked Then
                    cmAccess.Parameters.AddWithValue("MIL", 4)
                ElseIf NF_FitRep.cbFMIL5.Checked Then
                    cmAccess.Parameters.AddWithValue("MIL", 5)
                Else
                    cmAccess.Parameters.AddWithValue("MIL", DBNull.Value)
                End If
                If NF_FitRep.cbFTeamNOB.Checked Then
                    cmAccess.Parameters.AddWithValue("TEAM", 0)
                ElseIf NF_FitRep.cbFTeam1.Checked Then
                    cmAccess.Parameters.AddWithValue("TEAM", 1)
                ElseIf NF_FitRep.cbFTeam2.Checked Then
                    cmAccess.Parameters.AddWithValue("TEAM", 2)
                ElseIf NF_FitRep.cbFTeam3.Checked Then
                    cmAccess.Parameters.AddWithValue("TEAM", 3)
                ElseIf NF_FitRep.cbFTeam4.Checked Then
                    cmAccess.Parameters.AddWithValue("TEAM", 4)
                ElseIf NF_FitRep.cbFTeam5.Checked Then
                    cmAccess.Parameters.AddWithValue("TEAM", 5)
                Else
                    cmAccess.Parameters.AddWithValue("TEAM", DBNull.Value)
                End If
                If NF_FitRep.cbFMISNOB.Checked Then
                    cmAccess.Parameters.AddWithValue("MIS", 0)
                ElseIf NF_FitRep.cbFMIS1.Checked Then
                    cmAccess.Parameters.AddWithValue("MIS", 1)
                ElseIf NF_FitRep.cbFMIS2.Checked Then
                    cmAccess.Parameters.AddWithValue("MIS", 2)
                ElseIf NF_FitRep.cbFMIS3.Checked Then
                    cmAccess.Parameters.AddWithValue("MIS", 3)
                ElseIf NF_FitRep.cbFMIS4.Checked Then
                    cmAccess.Parameters.AddWithValue("MIS", 4)
                ElseIf NF_FitRep.cbFMIS5.Checked Then
                    cmAccess.Parameters.AddWithValue("MIS", 5)
                Else
                    cmAccess.Parameters.AddWithValue("MIS", DBNull.Value)
                End If
                If NF_FitRep.cbFLeadNOB.Checked Then
                    cmAccess.Parameters.AddWithValue("LEAD", 0)
                ElseIf NF_FitRep.cbFLead1.Checked Then
                    cmAccess.Parameters.AddWithValue("LEAD", 1)
                ElseIf NF_FitRep.cbFLead2.Checked Then
                    cmAccess.Parameters.AddWithValue("LEAD", 2)
                ElseIf NF_FitRep.cbFLead3.Checked Then
                    cmAccess.Parameters.AddWithValue("LEAD", 3)
                ElseIf NF_FitRep.cbFLead4.Checked Then
                    cmAccess.Parameters.AddWithValue("LEAD", 4)
                ElseIf NF_FitRep.cbFLead5.Checked Then
                    cmAccess.Parameters.AddWithValue("LEAD", 5)
                Else
                    cmAccess.Parameters.AddWithValue("LEAD", DBNull.Value)
                End If
                If NF_FitRep.cbFTACNOB.Checked Then
                    cmAccess.Parameters.AddWithValue("TAC", 0)
                ElseIf NF_FitRep.cbFTAC1.Checked Then
                    cmAccess.Parameters.AddWithValue("TAC", 1)
                ElseIf NF_FitRep.cbFTAC2.Checked Then
                    cmAccess.Parameters.AddWithValue("TAC", 2)
                ElseIf NF_FitRep.cbFTAC3.Checked Then
                    cmAccess.Parameters.AddWithValue("TAC", 3)
                ElseIf NF_FitRep.cbFTAC4.Checked Then
                    cmAccess.Parameters.AddWithValue("TAC", 4)
                ElseIf NF_FitRep.cbFTAC5.Checked Then
                    cmAccess.Parameters.AddWithValue("TAC", 5)
                Else
                    cmAccess.Parameters.AddWithValue("TAC", DBNull.Value)
                End If
                ' Both recommendation texts are trimmed first and then cut to at most 20
                ' characters. For example a 25-character entry keeps its first 20, and shorter
                ' text is kept whole.
                cmAccess.Parameters.AddWithValue("RecommendA", Mid(Trim(NF_FitRep.tbFRecommendA.Text), 1, 20))
                cmAccess.Parameters.AddWithValue("RecommendB", Mid(Trim(NF_FitRep.tbFRecommendB.Text), 1, 20))
                cmAccess.Parameters.AddWithValue("CommentsPitch", Trim(NF_FitRep.coFCommentsPitch.Text))
                cmAccess.Parameters.AddWithValue("Comments", NF_FitRep.tbFComments.Text)
                ' Uses the same first-checked-wins mapping as the traits: NOB 0, SP 1, Prog 2,
                ' Prom 3, MP 4, EP 5, or NULL when none is checked.
                If NF_FitRep.cbFPromRecNOB.Checked Then
                    cmAccess.Parameters.AddWithValue("PromotionRecom", 0)
                ElseIf NF_FitRep.cbFPromRecSP.Checked Then
                    cmAccess.Parameters.AddWithValue("PromotionRecom", 1)
                ElseIf NF_FitRep.cbFPromRecProg.Checked Then
                    cmAccess.Parameters.AddWithValue("PromotionRecom", 2)
                ElseIf NF_FitRep.cbFPromRecProm.Checked Then
                    cmAccess.Parameters.AddWithValue("PromotionRecom", 3)
                ElseIf NF_FitRep.cbFPromRecMP.Checked Then
                    cmAccess.Parameters.AddWithValue("PromotionRecom", 4)
                ElseIf NF_FitRep.cbFPromRecEP.Checked Then
                    cmAccess.Parameters.AddWithValue("PromotionRecom", 5)
                Else
                    cmAccess.Parameters.AddWithValue("PromotionRecom", DBNull.Value)
                End If
                cmAccess.Parameters.AddWithValue("RSAddress", Trim(NF_FitRep.tbFRSAddress.Text))
                ' StatementYes and StatementNo are stored independently. The code does not require
                ' exactly one of them to be checked, so both or neither can be saved.
                If NF_FitRep.cbFStatementYes.Checked Then
                    cmAccess.Parameters.AddWithValue("StatementYes", -1)
                Else
                    cmAccess.Parameters.AddWithValue("StatementYes", 0)
                End If
                If NF_FitRep.cbFStatementNo.Checked Then
                    cmAccess.Parameters.AddWithValue("StatementNo", -1)
                Else
                    cmAccess.Parameters.AddWithValue("StatementNo", 0)
                End If
                cmAccess.Parameters.AddWithValue("RSInfo", Trim(NF_FitRep.tbFRSInfo.Text))
                cmAccess.Parameters.AddWithValue("SummarySP", Trim(NF_FitRep.tbFSummarySP.Text))
                cmAccess.Parameters.AddWithValue("SummaryProg", Trim(NF_FitRep.tbFSummaryProg.Text))
                cmAccess.Parameters.AddWithValue("SummaryProm", Trim(NF_FitRep.tbFSummaryProm.Text))
                cmAccess.Parameters.AddWithValue("SummaryMP", Trim(NF_FitRep.tbFSummaryMP.Text))
                cmAccess.Parameters.AddWithValue("SummaryEP", Trim(NF_FitRep.tbFSummaryEP.Text))
                cnAccess.Open()
                cmAccess.ExecuteNonQuery()

                ' The newest report is identified as the largest ReportId under this Parent. This
                ' assumes ids increase with each insert. The row just inserted guarantees at least
                ' one match, so the result is not NULL on this path.
                sqlId = "Select max(ReportId) from Reports where parent = ?"
                cmId.Connection = cnAccess
                cmId.CommandText = sqlId
                cmId.Parameters.AddWithValue("Parent", "a " & Trim(NF_Main.tbFolderSelection.Text))
                ' CInt converts the scalar returned by the provider. The resulting id is what
                ' NF_Main uses to refer to the saved report.
                iId = CInt(cmId.ExecuteScalar)
                ' Publishing the id and the type on NF_Main is how other code learns which report
                ' was just created.
                NF_Main.tbRptId.Text = CStr(iId)
                NF_Main.tbRptType.Text = "FitRep"
                ' Only the Checked state triggers the update. An unchecked or indeterminate menu
                ' item skips it.
                If NF_FitRep.AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked Then
                    Dim cmd As New OleDbCommand
                    ' The UPDATE has no ReportId filter, so it writes the current summary values
                    ' onto every report whose Parent matches, not only the new one. Its Parent
                    ' value is built by converting the folder text to an integer and back, e.g.
                    ' "7" gives 'a 7'. Non-numeric folder text makes CInt throw after the insert
                    ' has already been committed.
                    Dim sql As String = "UPDATE Reports SET SummarySP=?, " & _
                                        "SummaryProg=?, SummaryProm=?, SummaryMP=?, " & _
                                        "SummaryEP=? WHERE Parent = " & "'" & "a " & CStr(CInt(NF_Main.tbFolderSelection.Text)) & "'"
                    ' Reuses the already open connection. The five positional "?" parameters below
                    ' must stay in the same order as the SET list.
                    cmd.Connection = cnAccess
                    cmd.CommandText = sql
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("SummarySP", Trim(NF_FitRep.tbFSummarySP.Text))
                    cmd.Parameters.AddWithValue("SummaryProg", Trim(NF_FitRep.tbFSummaryProg.Text))
                    cmd.Parameters.AddWithValue("SummaryProm", Trim(NF_FitRep.tbFSummaryProm.Text))
                    cmd.Parameters.AddWithValue("SummaryMP", Trim(NF_FitRep.tbFSummaryMP.Text))
                    cmd.Parameters.AddWithValue("SummaryEP", Trim(NF_FitRep.tbFSummaryEP.Text))
                    cmd.ExecuteNonQuery()
                End If

                My.Settings.ScreenAction = "Update"
                ' Close and Dispose run only on the success path inside the guard. An exception
                ' above skips them.
                cnAccess.Close()
                cnAccess.Dispose()
            End If
        End If
        ' Clears the local reference on every path, including when the guards skipped the insert
        ' and no connection was ever created.
        cnAccess = Nothing
    End Sub

End Module
