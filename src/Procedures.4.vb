' Writes the values shown on the NF_Eval form back to one row of the Reports table, and can also
' copy that row's summary fields to other reports. UpdateEvaluation reads each control on NF_Eval
' directly. It turns each value into a positional OleDb parameter and runs one UPDATE keyed on the
' report id shown on NF_Main. Connection details come from My.Settings, and nothing is written
' unless the screen action is "Update" and a database path is set. When the AutoSummary menu item
' is checked, a second UPDATE runs on the same open connection before the Finally block closes it.
Partial Module Procedures

    '--- Update the database record for the evaluation displayed in NF_Eval form ---
    Public Sub UpdateEvaluation()

        Dim SQLString As String
        Dim cnDatabase As System.Data.OleDb.OleDbConnection
        Dim cmdUpdate As System.Data.OleDb.OleDbCommand
        Dim UpdateString As String
        Dim RecordCount As Integer
        Dim tempstring As String
        Dim RSSSN As String

        ' The command object is created before the guard below, so it exists even when no update
        ' is attempted.
        cmdUpdate = New OleDb.OleDbCommand
        RecordCount = 0
        tempstring = Nothing
        RSSSN = Nothing

        ' Both conditions must hold or the whole routine does nothing. Len of an unset (Nothing)
        ' path returns 0, so a missing path also skips the update.
        If My.Settings.ScreenAction = "Update" AndAlso Len(My.Settings.DBPath) > 0 Then

            '--- Build the connection string for the database ---
            SQLString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

            '--- Create the update query ---
            UpdateString = "UPDATE Reports SET Name=?, Rate=?, Desig=?, SSN=?, " & _
                            "Active=?, TAR=?, Inactive=?, ATADSW=?, " & _
                            "UIC=?, ShipStation=?, PromotionStatus=?, " & _
                            "DateReported=?, Periodic=?, DetInd=?, Frocking=?, " & _
                            "Special=?, FromDate=?, ToDate=?, NOB=?, Regular=?, " & _
                            "Concurrent=?, PhysicalReadiness=?, " & _
                            "BilletSubcat=?, ReportingSenior=?, RSGrade=?, " & _
                            "RSDesig=?, RSTitle=?, RSUIC=?, RSSSN=?, " & _
                            "Achievements=?, PrimaryDuty=?, Duties=?, " & _
                            "DateCounseled=?, Counseler=?, PROF=?, QUAL=?, " & _
                            "EO=?, MIL=?, PA=?, TEAM=?, LEAD=?, " & _
                            "RecommendA=?, RecommendB=?, Rater=?, " & _
                            "CommentsPitch=?, Comments=?, Qualifications=?, " & _
                            "PromotionRecom=?, " & _
                            "RetentionYes=?, RetentionNo=?, " & _
                            "RSAddress=?, SeniorRater=?, " & _
                            "StatementYes=?, StatementNo=?, " & _
                            "RSInfo=?, " & _
                            "SummarySP=?, SummaryProg=?, SummaryProm=?, " & _
                            "SummaryMP=?, SummaryEP=? " & _
                            "WHERE ReportId = " & CInt(NF_Main.tbRptId.Text)

            ' The connection is only created here, after the SQL string has been built. If CInt
            ' fails on a non-numeric or empty report id, the exception is raised before any
            ' connection exists.
            cnDatabase = New OleDb.OleDbConnection(SQLString)
            cmdUpdate.Connection = cnDatabase
            cmdUpdate.CommandText = UpdateString

            '--- Add the parameters to the command object ---
            cmdUpdate.Parameters.Clear()
            cmdUpdate.Parameters.AddWithValue("Name", Trim(NF_Eval.tbEName1.Text))
            cmdUpdate.Parameters.AddWithValue("Rate", Trim(NF_Eval.tbERate1.Text))
            cmdUpdate.Parameters.AddWithValue("Desig", Trim(NF_Eval.tbEDesig1.Text))
            ' Takes characters 1-3, 5-6 and 8-11 of the text, skipping positions 4 and 7, and
            ' trims each piece. For example "123-45-6789" becomes "123456789". Any blank or
            ' missing digit shortens the result, so the length test sends NULL instead of a
            ' partial value.
            tempstring = Trim(Mid(NF_Eval.tbESSN1.Text, 1, 3)) & Trim(Mid(NF_Eval.tbESSN1.Text, 5, 2)) & Trim(Mid(NF_Eval.tbESSN1.Text, 8, 4))
            If Len(tempstring) = 9 Then
                cmdUpdate.Parameters.AddWithValue("SSN", tempstring)
            Else
                cmdUpdate.Parameters.AddWithValue("SSN", DBNull.Value)
            End If
            ' Each checkbox is stored as -1 when checked and 0 otherwise, matching the integer
            ' value of True and False in VB.
            If NF_Eval.cbEActive.Checked Then
                cmdUpdate.Parameters.AddWithValue("Active", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("Active", 0)
            End If
            If NF_Eval.cbETAR.Checked Then
                cmdUpdate.Parameters.AddWithValue("TAR", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("TAR", 0)
            End If
            If NF_Eval.cbEInactive.Checked Then
                cmdUpdate.Parameters.AddWithValue("Inactive", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("Inactive", 0)
            End If
            If NF_Eval.cbEATADSW.Checked Then
                cmdUpdate.Parameters.AddWithValue("ATADSW", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("ATADSW", 0)
            End If
            cmdUpdate.Parameters.AddWithValue("UIC", Trim(NF_Eval.tbEUIC.Text))
            cmdUpdate.Parameters.AddWithValue("ShipStation", Trim(NF_Eval.tbEShipStation.Text))
            cmdUpdate.Parameters.AddWithValue("PromotionStatus", Trim(NF_Eval.coEPromotionStatus.Text))
            ' A CustomFormat of a single space is this form's marker for a blank date picker. In
            ' that case NULL is stored rather than whatever Value the control still holds.
            If NF_Eval.dteEDateReported.CustomFormat = " " Then
                cmdUpdate.Parameters.AddWithValue("DateReported", DBNull.Value)
            Else
                cmdUpdate.Parameters.AddWithValue("DateReported", NF_Eval.dteEDateReported.Value)
            End If
            If NF_Eval.cbEPeriodic.Checked Then
                cmdUpdate.Parameters.AddWithValue("Periodic", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("Periodic", 0)
            End If
            If NF_Eval.cbEDetInd.Checked Then
                cmdUpdate.Parameters.AddWithValue("DetInd", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("DetInd", 0)
            End If
            If NF_Eval.cbEFrocking.Checked Then
                cmdUpdate.Parameters.AddWithValue("Frocking", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("Frocking", 0)
            End If
            If NF_Eval.cbESpecial.Checked Then
                cmdUpdate.Parameters.AddWithValue("Special", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("Special", 0)
            End If
            If NF_Eval.dteEFromDate.CustomFormat = " " Then
                cmdUpdate.Parameters.AddWithValue("FromDate", DBNull.Value)
            Else
                cmdUpdate.Parameters.AddWithValue("FromDate", NF_Eval.dteEFromDate.Value)
            End If
            If NF_Eval.dteEToDate.CustomFormat = " " Then
                cmdUpdate.Parameters.AddWithValue("ToDate", DBNull.Value)
            Else
                cmdUpdate.Parameters.AddWithValue("ToDate", NF_Eval.dteEToDate.Value)
            End If
            If NF_Eval.cbENOB.Checked Then
                cmdUpdate.Parameters.AddWithValue("NOB", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("NOB", 0)
            End If
            If NF_Eval.cbERegular.Checked Then
                cmdUpdate.Parameters.AddWithValue("Regular", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("Regular", 0)
            End If
            If NF_Eval.cbEConcurrent.Checked Then
                cmdUpdate.Parameters.AddWithValue("Concurrent", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("Concurrent", 0)
            End If
            cmdUpdate.Parameters.AddWithValue("PhysicalReadiness", Trim(NF_Eval.tbEPhysicalReadiness.Text))
            ' BilletSubcat is passed without Trim, unlike the neighbouring text fields.
            cmdUpdate.Parameters.AddWithValue("BilletSubcat", NF_Eval.coEBilletSubcat.Text)
            cmdUpdate.Parameters.AddWithValue("ReportingSenior", Trim(NF_Eval.tbEReportingSenior.Text))
            cmdUpdate.Parameters.AddWithValue("RSGrade", Trim(NF_Eval.tbERSGrade.Text))
            cmdUpdate.Parameters.AddWithValue("RSDesig", Trim(NF_Eval.tbERSDesig.Text))
            cmdUpdate.Parameters.AddWithValue("RSTitle", Trim(NF_Eval.tbERSTitle.Text))
            cmdUpdate.Parameters.AddWithValue("RSUIC", Trim(NF_Eval.tbERSUIC.Text))
            ' Uses the same positional extraction and 9-character test as the evaluee's number
            ' above. A partly filled field is stored as NULL.
            RSSSN = Trim(Mid(NF_Eval.tbERSSSN.Text, 1, 3)) & Trim(Mid(NF_Eval.tbERSSSN.Text, 5, 2)) & Trim(Mid(NF_Eval.tbERSSSN.Text, 8, 4))
            If Len(RSSSN) = 9 Then
                cmdUpdate.Parameters.AddWithValue("RSSSN", RSSSN)
            Else
                cmdUpdate.Parameters.AddWithValue("RSSSN", DBNull.Value)
            End If
            ' Achievements is passed untrimmed, so its leading and trailing whitespace and line
            ' breaks reach the database unchanged.
            cmdUpdate.Parameters.AddWithValue("Achievements", NF_Eval.tbEAchievements.Text)
            cmdUpdate.Parameters.AddWithValue("PrimaryDuty", Trim(NF_Eval.tbEPrimaryDuty.Text))
            cmdUpdate.Parameters.AddWithValue("Duties", Trim(NF_Eval.tbEDuties.Text))
            ' DateCounseled is taken from the combo box text and stored as a trimmed string, not
            ' converted to a date.
            cmdUpdate.Parameters.AddWithValue("DateCounseled", Trim(NF_Eval.coEDateCounseled.Text))
            cmdUpdate.Parameters.AddWithValue("Counseler", Trim(NF_Eval.tbECounselor.Text))
            ' The rating checkboxes are tested in order: NOB first (0), then 1 to 5. The first
            ' checked box decides the value, so if boxes 2 and 4 were both checked, 2 is stored.
            ' If none is checked, NULL is written. The same pattern repeats for each trait below.
            If NF_Eval.cbEProfNOB.Checked Then
                cmdUpdate.Parameters.AddWithValue("PROF", 0)
            ElseIf NF_Eval.cbEProf1.Checked Then
                cmdUpdate.Parameters.AddWithValue("PROF", 1)
            ElseIf NF_Eval.cbEProf2.Checked Then
                cmdUpdate.Parameters.AddWithValue("PROF", 2)
            ElseIf NF_Eval.cbEProf3.Checked Then
                cmdUpdate.Parameters.AddWithValue("PROF", 3)
            ElseIf NF_Eval.cbEProf4.Checked Then
                cmdUpdate.Parameters.AddWithValue("PROF", 4)
            ElseIf NF_Eval.cbEProf5.Checked Then
                cmdUpdate.Parameters.AddWithValue("PROF", 5)
            Else
                cmdUpdate.Parameters.AddWithValue("PROF", DBNull.Value)
            End If
            If NF_Eval.cbEQualNOB.Checked Then
                cmdUpdate.Parameters.AddWithValue("QUAL", 0)
            ElseIf NF_Eval.cbEQual1.Checked Then
                cmdUpdate.Parameters.AddWithValue("QUAL", 1)
            ElseIf NF_Eval.cbEQual2.Checked Then
                cmdUpdate.Parameters.AddWithValue("QUAL", 2)
            ElseIf NF_Eval.cbEQual3.Checked Then
                cmdUpdate.Parameters.AddWithValue("QUAL", 3)
            ElseIf NF_Eval.cbEQual4.Checked Then
                cmdUpdate.Parameters.AddWithValue("QUAL", 4)
            ElseIf NF_Eval.cbEQual5.Checked Then
                cmdUpdate.Parameters.AddWithValue("QUAL", 5)
            Else
                cmdUpdate.Parameters.AddWithValue("QUAL", DBNull.Value)
            End If
            If NF_Eval.cbEEONOB.Checked Then
                cmdUpdate.Parameters.AddWithValue("EO", 0)
            ElseIf NF_Eval.cbEEO1.Checked Then
                cmdUpdate.Parameters.AddWithValue("EO", 1)
            ElseIf NF_Eval.cbEEO2.Checked Then
                cmdUpdate.Parameters.AddWithValue("EO", 2)
            ElseIf NF_Eval.cbEEO3.Checked Then
                cmdUpdate.Parameters.AddWithValue("EO", 3)
            ElseIf NF_Eval.cbEEO4.Checked Then
                cmdUpdate.Parameters.AddWithValue("EO", 4)
            ElseIf NF_Eval.cbEEO5.Checked Then
                cmdUpdate.Parameters.AddWithValue("EO", 5)
            Else
                cmdUpdate.Parameters.AddWithValue("EO", DBNull.Value)
            End If
            If NF_Eval.cbEMilNOB.Checked Then
                cmdUpdate.Parameters.AddWithValue("MIL", 0)
            ElseIf NF_Eval.cbEMil1.Checked Then
                cmdUpdate.Parameters.AddWithValue("MIL", 1)
            ElseIf NF_Eval.cbEMil2.Checked Then
                cmdUpdate.Parameters.AddWithValue("MIL", 2)
            ElseIf NF_Eval.cbEMil3.Checked Then
                cmdUpdate.Parameters.AddWithValue("MIL", 3)
            ElseIf NF_Eval.cbEMil4.Checked Then
                cmdUpdate.Parameters.AddWithValue("MIL", 4)
            ElseIf NF_Eval.cbEMil5.Checked Then
                cmdUpdate.Parameters.AddWithValue("MIL", 5)
            Else
                cmdUpdate.Parameters.AddWithValue("MIL", DBNull.Value)
            End If
            If NF_Eval.cbEPANOB.Checked Then
                cmdUpdate.Parameters.AddWithValue("PA", 0)
            ElseIf NF_Eval.cbEPA1.Checked Then
                cmdUpdate.Parameters.AddWithValue("PA", 1)
            ElseIf NF_Eval.cbEPA2.Checked Then
                cmdUpdate.Parameters.AddWithValue("PA", 2)
            ElseIf NF_Eval.cbEPA3.Checked Then
                cmdUpdate.Parameters.AddWithValue("PA", 3)
            ElseIf NF_Eval.cbEPA4.Checked Then
                cmdUpdate.Parameters.AddWithValue("PA", 4)
            ElseIf NF_Eval.cbEPA5.Checked Then
                cmdUpdate.Parameters.AddWithValue("PA", 5)
            Else
                cmdUpdate.Parameters.AddWithValue("PA", DBNull.Value)
            End If
            If NF_Eval.cbETeamNOB.Checked Then
                cmdUpdate.Parameters.AddWithValue("TEAM", 0)
            ElseIf NF_Eval.cbETeam1.Checked Then
                cmdUpdate.Parameters.AddWithValue("TEAM", 1)
            ElseIf NF_Eval.cbETeam2.Checked Then
                cmdUpdate.Parameters.AddWithValue("TEAM", 2)
            ElseIf NF_Eval.cbETeam3.Checked Then
                cmdUpdate.Parameters.AddWithValue("TEAM", 3)
            ElseIf NF_Eval.cbETeam4.Checked Then
                cmdUpdate.Parameters.AddWithValue("TEAM", 4)
            ElseIf NF_Eval.cbETeam5.Checked Then
                cmdUpdate.Parameters.AddWithValue("TEAM", 5)
            Else
                cmdUpdate.Parameters.AddWithValue("TEAM", DBNull.Value)
            End If
            If NF_Eval.cbELeadNOB.Checked Then
                cmdUpdate.Parameters.AddWithValue("LEAD", 0)
            ElseIf NF_Eval.cbELead1.Checked Then
                cmdUpdate.Parameters.AddWithValue("LEAD", 1)
            ElseIf NF_Eval.cbELead2.Checked Then
                cmdUpdate.Parameters.AddWithValue("LEAD", 2)
            ElseIf NF_Eval.cbELead3.Checked Then
                cmdUpdate.Parameters.AddWithValue("LEAD", 3)
            ElseIf NF_Eval.cbELead4.Checked Then
                cmdUpdate.Parameters.AddWithValue("LEAD", 4)
            ElseIf NF_Eval.cbELead5.Checked Then
                cmdUpdate.Parameters.AddWithValue("LEAD", 5)
            Else
                cmdUpdate.Parameters.AddWithValue("LEAD", DBNull.Value)
            End If
            ' Both recommendation fields are trimmed and then cut to their first 20 characters. A
            ' 25-character entry keeps only characters 1-20. Shorter text passes through whole,
            ' because Mid simply returns what is there.
            cmdUpdate.Parameters.AddWithValue("RecommendA", Mid(Trim(NF_Eval.tbERecommendA.Text), 1, 20))
            cmdUpdate.Parameters.AddWithValue("RecommendB", Mid(Trim(NF_Eval.tbERecommendB.Text), 1, 20))
            cmdUpdate.Parameters.AddWithValue("Rater", Trim(NF_Eval.tbERater.Text))
            cmdUpdate.Parameters.AddWithValue("CommentsPitch", Trim(NF_Eval.coECommentsPitch.Text))
            ' Comments and Qualifications are passed untrimmed, keeping their internal and
            ' trailing line breaks.
            cmdUpdate.Parameters.AddWithValue("Comments", NF_Eval.tbEComments.Text)
            cmdUpdate.Parameters.AddWithValue("Qualifications", NF_Eval.tbEQualifications.Text)
            ' Maps the promotion recommendation checkboxes to 0 (NOB) and 1 to 5 in the order
            ' tested. The first checked box wins, and NULL is written when none is checked.
            If NF_Eval.cbEPromRecNOB.Checked Then
                cmdUpdate.Parameters.AddWithValue("PromotionRecom", 0)
            ElseIf NF_Eval.cbEPromRecSP.Checked Then
                cmdUpdate.Parameters.AddWithValue("PromotionRecom", 1)
            ElseIf NF_Eval.cbEPromRecProg.Checked Then
                cmdUpdate.Parameters.AddWithValue("PromotionRecom", 2)
            ElseIf NF_Eval.cbEPromRecProm.Checked Then
                cmdUpdate.Parameters.AddWithValue("PromotionRecom", 3)
            ElseIf NF_Eval.cbEPromRecMP.Checked Then
                cmdUpdate.Parameters.AddWithValue("PromotionRecom", 4)
            ElseIf NF_Eval.cbEPromRecEP.Checked Then
                cmdUpdate.Parameters.AddWithValue("PromotionRecom", 5)
            Else
                cmdUpdate.Parameters.AddWithValue("PromotionRecom", DBNull.Value)
            End If
            ' Yes and No are stored as two independent flags. Nothing here stops both, or neither,
            ' from being written as -1.
            If NF_Eval.cbERetentionYes.Checked Then
                cmdUpdate.Parameters.AddWithValue("RetentionYes", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("RetentionYes", 0)
            End If
            If NF_Eval.cbERetentionNo.Checked Then
                cmdUpdate.Parameters.AddWithValue("RetentionNo", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("RetentionNo", 0)
            End If
            cmdUpdate.Parameters.AddWithValue("RSAddress", Trim(NF_Eval.tbERSAddress.Text))
            cmdUpdate.Parameters.AddWithValue("SeniorRater", Trim(NF_Eval.tbESeniorRater.Text))
            If NF_Eval.cbEStatementYes.Checked Then
                cmdUpdate.Parameters.AddWithValue("StatementYes", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("StatementYes", 0)
            End If
            If NF_Eval.cbEStatementNo.Checked Then
                cmdUpdate.Parameters.AddWithValue("StatementNo", -1)
            Else
                cmdUpdate.Parameters.AddWithValue("StatementNo", 0)
            End If
            cmdUpdate.Parameters.AddWithValue("RSInfo", Trim(NF_Eval.tbERSInfo.Text))
            ' The five summary values are bound last, matching their position at the end of the
            ' SET list. The same trimmed text is reused by the summary update below.
            cmdUpdate.Parameters.AddWithValue("SummarySP", Trim(NF_Eval.tbESummarySP.Text))
            cmdUpdate.Parameters.AddWithValue("SummaryProg", Trim(NF_Eval.tbESummaryProg.Text))
            cmdUpdate.Parameters.AddWithValue("SummaryProm", Trim(NF_Eval.tbESummaryProm.Text))
            cmdUpdate.Parameters.AddWithValue("SummaryMP", Trim(NF_Eval.tbESummaryMP.Text))
            cmdUpdate.Parameters.AddWithValue("SummaryEP", Trim(NF_Eval.tbESummaryEP.Text))

            '--- Execute update ---
            Try
            ' The first UPDATE runs outside any transaction. If the summary update below then
            ' fails, this row stays changed while the other reports do not.
            cnDatabase.Open()
            cmdUpdate.ExecuteNonQuery()

            '--- If the summary update box in NF_Eval is checked then update all of the eval reports with the same summary ---
            If NF_Eval.AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked Then

                Dim cmdUpdateSummary As New OleDb.OleDbCommand
                Dim UpdateSummaryString As String

                '--- Update the database to reflect the edits to this record ---
                UpdateSummaryString = "UPDATE Reports SET " & _
                                "SummarySP=?, SummaryProg=?, SummaryProm=?, SummaryMP=?, SummaryEP=? " & _
                                "WHERE Parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "'"

                ' Reuses the connection already opened for the main update, so this command must
                ' execute before the Finally block closes it.
                cmdUpdateSummary.Connection = cnDatabase
                cmdUpdateSummary.CommandText = UpdateSummaryString

                '--- Add the parameters to the command object ---
                cmdUpdateSummary.Parameters.Clear()
                cmdUpdateSummary.Parameters.AddWithValue("SummarySP", Trim(NF_Eval.tbESummarySP.Text))
                cmdUpdateSummary.Parameters.AddWithValue("SummaryProg", Trim(NF_Eval.tbESummaryProg.Text))
                cmdUpdateSummary.Parameters.AddWithValue("SummaryProm", Trim(NF_Eval.tbESummaryProm.Text))
                cmdUpdateSummary.Parameters.AddWithValue("SummaryMP", Trim(NF_Eval.tbESummaryMP.Text))
                cmdUpdateSummary.Parameters.AddWithValue("SummaryEP", Trim(NF_Eval.tbESummaryEP.Text))

                '--- Execute update summary ---
                cmdUpdateSummary.ExecuteNonQuery()

            End If

            Finally
            '--- Close database connection ---
            cnDatabase.Close()
            ' There is no Catch, so any open or execute error still closes and disposes the
            ' connection here and then propagates to the caller.
            cnDatabase.Dispose()
            End Try

        End If

        ' Runs on both paths, including when the guard skipped the update and the variable was
        ' never assigned.
        cnDatabase = Nothing

    End Sub

End Module
