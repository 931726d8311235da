' Saves a new evaluation report from the evaluation form as one row of the Reports table in the
' OLE DB database named in My.Settings. InsertEvaluation reads the NF_Eval controls and the folder
' selection on NF_Main, and turns checkboxes, date pickers, rating checkbox groups and SSN text
' into column values for one parameterized INSERT. It then reads back the new row's id as the
' largest ReportId under the same Parent and shows that id and the type on NF_Main. It can also
' rewrite the summary columns, and finally switches My.Settings.ScreenAction from "Create" to
' "Update", so a second call inserts nothing.
#Region "Imports"
Imports System.Data.OleDb
#End Region

Partial Module Procedures

    ''' <summary>
    ''' Takes no arguments and returns nothing. All input comes from the NF_Main and NF_Eval forms
    ''' and from My.Settings, and the results are the new database row and the updated NF_Main text
    ''' boxes and ScreenAction setting.
    ''' </summary>
    Public Sub InsertEvaluation()

        Dim cn As OleDbConnection
        Dim cmd As New OleDbCommand
        Dim strConn As String
        Dim strSQL As String

        ' Starts at 0 and is only replaced by the value read back after a successful insert.
        Dim ID As Integer = 0

        ' Runs the follow-up query that finds the id of the row just inserted. It shares the same
        ' open connection as cmd.
        Dim cmd2 As OleDbCommand

        Dim sSSN As String = Nothing
        Dim sRSSSN As String = Nothing
        cmd2 = New OleDbCommand()
        ' Work is done only on a "Create" screen with a database path set. In any other case the
        ' method only clears cn and returns, with nothing written.
        If My.Settings.ScreenAction = "Create" And Len(My.Settings.DBPath) > 0 Then
            ' The provider and data source both come from settings, so the same code works against
            ' whichever OLE DB provider is configured.
            strConn = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

            ' The ? placeholders are positional under OLE DB. Each AddWithValue call below must
            ' come in exactly the order of this column list, because the parameter names are
            ' ignored when values are bound.
            strSQL = "INSERT into Reports (Parent, ReportType, Name, Rate, Desig, SSN, Active, TAR, Inactive, " & _
                "ATADSW, UIC, ShipStation, PromotionStatus, DateReported, Periodic, DetInd, Frocking, Special, " & _
                "FromDate, ToDate, NOB, Regular, Concurrent, PhysicalReadiness, BilletSubcat, ReportingSenior, " & _
                "RSGrade, RSDesig, RSTitle, RSUIC, RSSSN, Achievements, PrimaryDuty, Duties, DateCounseled, " & _
                "Counseler, PROF, QUAL, EO, MIL, PA, TEAM, LEAD, RecommendA, RecommendB, Rater, " & _
                "CommentsPitch, Comments, Qualifications, PromotionRecom, RetentionYes, RetentionNo, RSAddress, " & _
                "SeniorRater, StatementYes, StatementNo, RSInfo, SummarySP, SummaryProg, SummaryProm, " & _
                "SummaryMP, SummaryEP) " & _
                "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

            cn = New OleDbConnection(strConn)

            cmd.Connection = cn
            cmd.CommandText = strSQL
            ' Clearing first guarantees the parameter list holds only the values added below, in
            ' column order.
            cmd.Parameters.Clear()
            ' Parent is "a " followed by the trimmed folder selection. The max(ReportId) lookup
            ' below builds the same string, so both statements target the same group of rows.
            cmd.Parameters.AddWithValue("Parent", "a " & Trim$(NF_Main.tbFolderSelection.Text))
            cmd.Parameters.AddWithValue("ReportType", "Eval")
            cmd.Parameters.AddWithValue("Name", Trim$(NF_Eval.tbEName1.Text))
            cmd.Parameters.AddWithValue("Rate", Trim$(NF_Eval.tbERate1.Text))
            cmd.Parameters.AddWithValue("Desig", Trim$(NF_Eval.tbEDesig1.Text))
            ' Characters 1–3, 5–6 and 8–11 are joined, which skips the separators at positions 4
            ' and 7. For example "123-45-6789" gives "123456789". Blank or partly filled input
            ' gives fewer than 9 characters.
            sSSN = Trim$(Mid(NF_Eval.tbESSN1.Text, 1, 3)) & Trim$(Mid(NF_Eval.tbESSN1.Text, 5, 2)) & Trim$(Mid(NF_Eval.tbESSN1.Text, 8, 4))
            ' Only a full 9-character result is stored. Anything shorter is written as a database
            ' null rather than a partial number.
            If Len(sSSN) = 9 Then
                cmd.Parameters.AddWithValue("SSN", sSSN)
            Else
                cmd.Parameters.AddWithValue("SSN", DBNull.Value)
            End If
            If NF_Eval.cbEActive.Checked = True Then
                ' Each yes/no column gets -1 when checked and 0 when not, which is the integer
                ' form of VB's True and False.
                cmd.Parameters.AddWithValue("Active", -1)
            Else
                cmd.Parameters.AddWithValue("Active", 0)
            End If
            If NF_Eval.cbETAR.Checked = True Then
                cmd.Parameters.AddWithValue("TAR", -1)
            Else
                cmd.Parameters.AddWithValue("TAR", 0)
            End If
            If NF_Eval.cbEInactive.Checked = True Then
                cmd.Parameters.AddWithValue("Inactive", -1)
            Else
                cmd.Parameters.AddWithValue("Inactive", 0)
            End If
            If NF_Eval.cbEATADSW.Checked = True Then
                cmd.Parameters.AddWithValue("ATADSW", -1)
            Else
                cmd.Parameters.AddWithValue("ATADSW", 0)
            End If
            cmd.Parameters.AddWithValue("UIC", Trim$(NF_Eval.tbEUIC.Text))
            cmd.Parameters.AddWithValue("ShipStation", Trim$(NF_Eval.tbEShipStation.Text))
            cmd.Parameters.AddWithValue("PromotionStatus", Trim$(NF_Eval.coEPromotionStatus.Text))
            ' A date picker whose CustomFormat is a single space counts as "no date" and is stored
            ' as null. Otherwise the picker's Value is stored, including its time part.
            If NF_Eval.dteEDateReported.CustomFormat = " " Then
                cmd.Parameters.AddWithValue("DateReported", DBNull.Value)
            Else
                cmd.Parameters.AddWithValue("DateReported", NF_Eval.dteEDateReported.Value)
            End If
            If NF_Eval.cbEPeriodic.Checked Then
                cmd.Parameters.AddWithValue("Periodic", -1)
            Else
                cmd.Parameters.AddWithValue("Periodic", 0)
            End If
            If NF_Eval.cbEDetInd.Checked Then
                cmd.Parameters.AddWithValue("DetInd", -1)
            Else
                cmd.Parameters.AddWithValue("DetInd", 0)
            End If
            If NF_Eval.cbEFrocking.Checked Then
                cmd.Parameters.AddWithValue("Frocking", -1)
            Else
                cmd.Parameters.AddWithValue("Frocking", 0)
            End If
            If NF_Eval.cbESpecial.Checked Then
                cmd.Parameters.AddWithValue("Special", -1)
            Else
                cmd.Parameters.AddWithValue("Special", 0)
            End If
            If NF_Eval.dteEFromDate.CustomFormat = " " Then
                cmd.Parameters.AddWithValue("FromDate", DBNull.Value)
            Else
                cmd.Parameters.AddWithValue("FromDate", NF_Eval.dteEFromDate.Value)
            End If
            If NF_Eval.dteEToDate.CustomFormat = " " Then
                cmd.Parameters.AddWithValue("ToDate", DBNull.Value)
            Else
                cmd.Parameters.AddWithValue("ToDate", NF_Eval.dteEToDate.Value)
            End If
            If NF_Eval.cbENOB.Checked = True Then
                cmd.Parameters.AddWithValue("NOB", -1)
            Else
                cmd.Parameters.AddWithValue("NOB", 0)
            End If
            If NF_Eval.cbERegular.Checked = True Then
                cmd.Parameters.AddWithValue("Regular", -1)
            Else
                cmd.Parameters.AddWithValue("Regular", 0)
            End If
            If NF_Eval.cbEConcurrent.Checked = True Then
                cmd.Parameters.AddWithValue("Concurrent", -1)
            Else
                cmd.Parameters.AddWithValue("Concurrent", 0)
            End If
            cmd.Parameters.AddWithValue("PhysicalReadiness", Trim$(NF_Eval.tbEPhysicalReadiness.Text))
            ' Unlike most neighbouring text fields, the combo text here is not trimmed.
            cmd.Parameters.AddWithValue("BilletSubcat", NF_Eval.coEBilletSubcat.Text)
            cmd.Parameters.AddWithValue("ReportingSenior", Trim$(NF_Eval.tbEReportingSenior.Text))
            cmd.Parameters.AddWithValue("RSGrade", Trim$(NF_Eval.tbERSGrade.Text))
            cmd.Parameters.AddWithValue("RSDesig", Trim$(NF_Eval.tbERSDesig.Text))
            cmd.Parameters.AddWithValue("RSTitle", Trim$(NF_Eval.tbERSTitle.Text))
            cmd.Parameters.AddWithValue("RSUIC", Trim$(NF_Eval.tbERSUIC.Text))
            sRSSSN = Trim$(Mid(NF_Eval.tbERSSSN.Text, 1, 3)) & Trim$(Mid(NF_Eval.tbERSSSN.Text, 5, 2)) & Trim$(Mid(NF_Eval.tbERSSSN.Text, 8, 4))
            If Len(sRSSSN) = 9 Then
                cmd.Parameters.AddWithValue("RSSSN", sRSSSN)
            Else
                cmd.Parameters.AddWithValue("RSSSN", DBNull.Value)
            End If
            ' Achievements, Comments and Qualifications are stored untrimmed, so leading and
            ' trailing whitespace in those long texts is kept.
            cmd.Parameters.AddWithValue("Achievements", NF_Eval.tbEAchievements.Text)
            cmd.Parameters.AddWithValue("PrimaryDuty", Trim$(NF_Eval.tbEPrimaryDuty.Text))
            cmd.Parameters.AddWithValue("Duties", Trim$(NF_Eval.tbEDuties.Text))
            cmd.Parameters.AddWithValue("DateCounseled", Trim$(NF_Eval.coEDateCounseled.Text))
            cmd.Parameters.AddWithValue("Counseler", Trim$(NF_Eval.tbECounselor.Text))
            ' Each rating group maps to one column: the NOB box gives 0, boxes 1–5 give 1–5, and
            ' no box checked gives null. The ElseIf chain means the first checked box wins, so if
            ' both Prof2 and Prof4 are checked the value is 2.
            If NF_Eval.cbEProfNOB.Checked = True Then
                cmd.Parameters.AddWithValue("PROF", 0)
            ElseIf NF_Eval.cbEProf1.Checked = True Then
                cmd.Parameters.AddWithValue("PROF", 1)
            ElseIf NF_Eval.cbEProf2.Checked = True Then
                cmd.Parameters.AddWithValue("PROF", 2)
            ElseIf NF_Eval.cbEProf3.Checked = True Then
                cmd.Parameters.AddWithValue("PROF", 3)
            ElseIf NF_Eval.cbEProf4.Checked = True Then
                cmd.Parameters.AddWithValue("PROF", 4)
            ElseIf NF_Eval.cbEProf5.Checked = True Then
                cmd.Parameters.AddWithValue("PROF", 5)
            Else
                cmd.Parameters.AddWithValue("PROF", DBNull.Value)
            End If
            If NF_Eval.cbEQualNOB.Checked = True Then
                cmd.Parameters.AddWithValue("QUAL", 0)
            ElseIf NF_Eval.cbEQual1.Checked = True Then
                cmd.Parameters.AddWithValue("QUAL", 1)
            ElseIf NF_Eval.cbEQual2.Checked = True Then
                cmd.Parameters.AddWithValue("QUAL", 2)
            ElseIf NF_Eval.cbEQual3.Checked = True Then
                cmd.Parameters.AddWithValue("QUAL", 3)
            ElseIf NF_Eval.cbEQual4.Checked = True Then
                cmd.Parameters.AddWithValue("QUAL", 4)
            ElseIf NF_Eval.cbEQual5.Checked = True Then
                cmd.Parameters.AddWithValue("QUAL", 5)
            Else
                cmd.Parameters.AddWithValue("QUAL", DBNull.Value)
            End If
            If NF_Eval.cbEEONOB.Checked = True Then
                cmd.Parameters.AddWithValue("EO", 0)
            ElseIf NF_Eval.cbEEO1.Checked = True Then
                cmd.Parameters.AddWithValue("EO", 1)
            ElseIf NF_Eval.cbEEO2.Checked = True Then
                cmd.Parameters.AddWithValue("EO", 2)
            ElseIf NF_Eval.cbEEO3.Checked = True Then
                cmd.Parameters.AddWithValue("EO", 3)
            ElseIf NF_Eval.cbEEO4.Checked = True Then
                cmd.Parameters.AddWithValue("EO", 4)
            ElseIf NF_Eval.cbEEO5.Checked = True Then
                cmd.Parameters.AddWithValue("EO", 5)
            Else
                cmd.Parameters.AddWithValue("EO", DBNull.Value)
            End If
            If NF_Eval.cbEMilNOB.Checked = True Then
                cmd.Parameters.AddWithValue("MIL", 0)
            ElseIf NF_Eval.cbEMil1.Checked = True Then
                cmd.Parameters.AddWithValue("MIL", 1)
            ElseIf NF_Eval.cbEMil2.Checked = True Then
                cmd.Parameters.AddWithValue("MIL", 2)
            ElseIf NF_Eval.cbEMil3.Checked = True Then
                cmd.Parameters.AddWithValue("MIL", 3)
            ElseIf NF_Eval.cbEMil4.Checked = True Then
                cmd.Parameters.AddWithValue("MIL", 4)
            ElseIf NF_Eval.cbEMil5.Checked = True Then
                cmd.Parameters.AddWithValue("MIL", 5)
            Else
                cmd.Parameters.AddWithValue("MIL", DBNull.Value)
            End If
            If NF_Eval.cbEPANOB.Checked = True Then
                cmd.Parameters.AddWithValue("PA", 0)
            ElseIf NF_Eval.cbEPA1.Checked = True Then
                cmd.Parameters.AddWithValue("PA", 1)
            ElseIf NF_Eval.cbEPA2.Checked = True Then
                cmd.Parameters.AddWithValue("PA", 2)
            ElseIf NF_Eval.cbEPA3.Checked = True Then
                cmd.Parameters.AddWithValue("PA", 3)
            ElseIf NF_Eval.cbEPA4.Checked = True Then
                cmd.Parameters.AddWithValue("PA", 4)
            ElseIf NF_Eval.cbEPA5.Checked = True Then
                cmd.Parameters.AddWithValue("PA", 5)
            Else
                cmd.Parameters.AddWithValue("PA", DBNull.Value)
            End If
            If NF_Eval.cbETeamNOB.Checked = True Then
                cmd.Parameters.AddWithValue("TEAM", 0)
            ElseIf NF_Eval.cbETeam1.Checked = True Then
                cmd.Parameters.AddWithValue("TEAM", 1)
            ElseIf NF_Eval.cbETeam2.Checked = True Then
                cmd.Parameters.AddWithValue("TEAM", 2)
            ElseIf NF_Eval.cbETeam3.Checked = True Then
                cmd.Parameters.AddWithValue("TEAM", 3)
            ElseIf NF_Eval.cbETeam4.Checked = True Then
                cmd.Parameters.AddWithValue("TEAM", 4)
            ElseIf NF_Eval.cbETeam5.Checked = True Then
                cmd.Parameters.AddWithValue("TEAM", 5)
            Else
                cmd.Parameters.AddWithValue("TEAM", DBNull.Value)
            End If
            If NF_Eval.cbELeadNOB.Checked = True Then
                cmd.Parameters.AddWithValue("LEAD", 0)
            ElseIf NF_Eval.cbELead1.Checked = True Then
                cmd.Parameters.AddWithValue("LEAD", 1)
            ElseIf NF_Eval.cbELead2.Checked = True Then
                cmd.Parameters.AddWithValue("LEAD", 2)
            ElseIf NF_Eval.cbELead3.Checked = True Then
                cmd.Parameters.AddWithValue("LEAD", 3)
            ElseIf NF_Eval.cbELead4.Checked = True Then
                cmd.Parameters.AddWithValue("LEAD", 4)
            ElseIf NF_Eval.cbELead5.Checked = True Then
                cmd.Parameters.AddWithValue("LEAD", 5)
            Else
                cmd.Parameters.AddWithValue("LEAD", DBNull.Value)
            End If
            ' The text is trimmed and then cut to its first 20 characters. For example, a
            ' 25-character entry is stored as its first 20 characters, and a shorter one is stored
            ' whole.
            cmd.Parameters.AddWithValue("RecommendA", Mid(Trim$(NF_Eval.tbERecommendA.Text), 1, 20))
            cmd.Parameters.AddWithValue("RecommendB", Mid(Trim$(NF_Eval.tbERecommendB.Text), 1, 20))
            cmd.Parameters.AddWithValue("Rater", Trim$(NF_Eval.tbERater.Text))
            cmd.Parameters.AddWithValue("CommentsPitch", Trim$(NF_Eval.coECommentsPitch.Text))
            cmd.Parameters.AddWithValue("Comments", NF_Eval.tbEComments.Text)
            cmd.Parameters.AddWithValue("Qualifications", NF_Eval.tbEQualifications.Text)
            ' Promotion recommendation uses the same first-checked-wins scheme. NOB gives 0, the
            ' five recommendation boxes give 1–5 in the order tested here, and none checked gives
            ' null.
            If NF_Eval.cbEPromRecNOB.Checked = True Then
                cmd.Parameters.AddWithValue("PromotionRecom", 0)
            ElseIf NF_Eval.cbEPromRecSP.Checked = True Then
                cmd.Parameters.AddWithValue("PromotionRecom", 1)
            ElseIf NF_Eval.cbEPromRecProg.Checked = True Then
                cmd.Parameters.AddWithValue("PromotionRecom", 2)
            ElseIf NF_Eval.cbEPromRecProm.Checked = True Then
                cmd.Parameters.AddWithValue("PromotionRecom", 3)
            ElseIf NF_Eval.cbEPromRecMP.Checked = True Then
                cmd.Parameters.AddWithValue("PromotionRecom", 4)
            ElseIf NF_Eval.cbEPromRecEP.Checked = True Then
                cmd.Parameters.AddWithValue("PromotionRecom", 5)
            Else
                cmd.Parameters.AddWithValue("PromotionRecom", DBNull.Value)
            End If
            ' RetentionYes and RetentionNo are two separate flags. Nothing here stops both, or
            ' neither, from being stored as checked.
            If NF_Eval.cbERetentionYes.Checked = True Then
                cmd.Parameters.AddWithValue("RetentionYes", -1)
            Else
                cmd.Parameters.AddWithValue("RetentionYes", 0)
            End If
            If NF_Eval.cbERetentionNo.Checked = True Then
                cmd.Parameters.AddWithValue("RetentionNo", -1)
            Else
                cmd.Parameters.AddWithValue("RetentionNo", 0)
            End If
            cmd.Parameters.AddWithValue("RSAddress", Trim$(NF_Eval.tbERSAddress.Text))
            cmd.Parameters.AddWithValue("SeniorRater", Trim$(NF_Eval.tbESeniorRater.Text))
            If NF_Eval.cbEStatementYes.Checked = True Then
                cmd.Parameters.AddWithValue("StatementYes", -1)
            Else
                cmd.Parameters.AddWithValue("StatementYes", 0)
            End If
            If NF_Eval.cbEStatementNo.Checked = True Then
                cmd.Parameters.AddWithValue("StatementNo", -1)
            Else
                cmd.Parameters.AddWithValue("StatementNo", 0)
            End If
            cmd.Parameters.AddWithValue("RSInfo", Trim$(NF_Eval.tbERSInfo.Text))
            cmd.Parameters.AddWithValue("SummarySP", Trim$(NF_Eval.tbESummarySP.Text))
            cmd.Parameters.AddWithValue("SummaryProg", Trim$(NF_Eval.tbESummaryProg.Text))
            cmd.Parameters.AddWithValue("SummaryProm", Trim$(NF_Eval.tbESummaryProm.Text))
            cmd.Parameters.AddWithValue("SummaryMP", Trim$(NF_Eval.tbESummaryMP.Text))
            cmd.Parameters.AddWithValue("SummaryEP", Trim$(NF_Eval.tbESummaryEP.Text))
            ' There is no Catch, so an exception from open, insert, lookup or update passes to the
            ' caller after the Finally block runs. ScreenAction then stays "Create".
            Try
            cn.Open()
            ' After this call the row exists, even if a later step in this block fails.
            cmd.ExecuteNonQuery()

            'Get Identity of new evaluation
            Dim getID As String = "Select max(ReportId) from Reports where parent = ?"

            cmd2.Connection = cn
            cmd2.CommandText = getID
            cmd2.Parameters.AddWithValue("Parent", "a " & Trim$(NF_Main.tbFolderSelection.Text))
            ' ExecuteScalar returns the single max value, and CInt converts it to an integer for
            ' display.
            ID = CInt(cmd2.ExecuteScalar())

            ' The main form now holds the new report's id and its type "Eval" for whatever reads
            ' those boxes later.
            NF_Main.tbRptId.Text = CStr(ID)
            NF_Main.tbRptType.Text = "Eval"

            ' The summary update runs only when the AutoSummary menu item is checked, and it
            ' reuses the connection that is still open.
            If NF_Eval.AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked Then
                Using cmdupdate As New OleDbCommand
                ' The Parent value is built into the SQL text here, not passed as a parameter.
                ' CInt requires the folder selection text to be numeric, and a non-numeric value
                ' throws an exception. The WHERE clause matches every row under that Parent, not
                ' just the new one, so each of them gets the five summary values taken from the
                ' form.
                Dim strsql2 As String = "UPDATE Reports SET SummarySP=?, SummaryProg=?, SummaryProm=?, SummaryMP=?, " & _
                         "SummaryEP=? WHERE Parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "'"
                cmdupdate.Connection = cn
                cmdupdate.CommandText = strsql2

                ' The five ? markers are filled in order with the same trimmed summary texts that
                ' the INSERT stored.
                cmdupdate.Parameters.Clear()
                cmdupdate.Parameters.AddWithValue("SummarySP", Trim$(NF_Eval.tbESummarySP.Text))
                cmdupdate.Parameters.AddWithValue("SummaryProg", Trim$(NF_Eval.tbESummaryProg.Text))
                cmdupdate.Parameters.AddWithValue("SummaryProm", Trim$(NF_Eval.tbESummaryProm.Text))
                cmdupdate.Parameters.AddWithValue("SummaryMP", Trim$(NF_Eval.tbESummaryMP.Text))
                cmdupdate.Parameters.AddWithValue("SummaryEP", Trim$(NF_Eval.tbESummaryEP.Text))
                cmdupdate.ExecuteNonQuery()
                End Using
            End If
            ' This is reached only when every statement above succeeded. From here on the screen
            ' counts as editing an existing report, and a second call to this method skips the
            ' insert.
            My.Settings.ScreenAction = "Update"
            Finally
            ' The connection and both commands are closed and disposed whether the block succeeded
            ' or threw. cmdupdate is already released by its Using block.
            cn.Close()
            cn.Dispose()
            cmd.Dispose()
            cmd2.Dispose()
            End Try
        End If
        ' Clears the local reference on every path, including when the Create branch was skipped
        ' and cn was never assigned.
        cn = Nothing
    End Sub

End Module
