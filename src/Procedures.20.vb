' Saves the Chief evaluation screen as a new row in the Reports table, but only while the screen
' is in "Create" mode and a database path is set. InsertChief reads every field from the NF_Chief
' form and the selected folder from NF_Main, binds them as positional parameters to one INSERT,
' and runs it on a connection opened inside Try. It then looks up the highest ReportId under the
' same parent and writes it and the report type back to NF_Main. If auto-summary is checked, it
' also rewrites the summary columns. It finally switches ScreenAction to "Update", so calling it
' again does nothing, and closes the connection in Finally whether or not the statements succeed.
Partial Module Procedures

    Sub InsertChief()
        Dim strConnect As String
        Dim dbconnect As OleDb.OleDbConnection
        Dim command As New OleDb.OleDbCommand
        Dim insertquery As String
        ' Receives the ReportId returned by the max lookup after the insert, and stays 0 if that
        ' lookup never runs.
        Dim counter As Integer = 0
        Dim countcommand As OleDb.OleDbCommand
        Dim countquery As String
        ' Each holds a social security number with its separator characters removed; it is sent to
        ' the database only when exactly nine characters remain.
        Dim SSNReformatted As String = Nothing
        Dim RSSSNReformatted As String = Nothing
        countcommand = New OleDb.OleDbCommand
        ' Both guards must pass: a screen in any other mode, or an empty DBPath, leaves the method
        ' doing nothing beyond clearing dbconnect at the end.
        If My.Settings.ScreenAction = "Create" Then
            If Len(My.Settings.DBPath) > 0 Then
                ' The provider and the data source file both come from user settings, so this
                ' connection string changes if either setting is edited.
                strConnect = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

                'Screen passed edits.  Time to add it to the database.

                insertquery = "INSERT into Reports (Parent, ReportType, Name, Rate, Desig, SSN, Active, TAR, Inactive, ATADSW, UIC, ShipStation, PromotionStatus, " & _
                    "DateReported, Periodic, DetInd, Frocking, Special, FromDate, ToDate, NOB, Regular, Concurrent, OpsCdr, PhysicalReadiness, " & _
                    "BilletSubcat, ReportingSenior, RSGrade, RSDesig, RSTitle, RSUIC, RSSSN, Achievements, PrimaryDuty, Duties, DateCounseled, " & _
                    "Counseler, PROF, EO, MIL, TEAM, MIS, LEAD, TAC, RecommendA, RecommendB, CommentsPitch, Comments, PromotionRecom, " & _
                    "RSAddress, StatementYes, StatementNo, RSInfo, SummarySP, SummaryProg, SummaryProm, SummaryMP, SummaryEP) " & _
                    "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                    "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

                ' OLE DB binds "?" markers by position and ignores the names given to
                ' AddWithValue, so the Add calls below must stay in the same order as the column
                ' list in insertquery.
                dbconnect = New OleDb.OleDbConnection(strConnect)
                command.Connection = dbconnect
                command.CommandText = insertquery
                ' Clearing first guarantees the parameter list holds exactly the 58 values added
                ' below, matching the 58 markers.
                command.Parameters.Clear()
                'Identifying information
                command.Parameters.AddWithValue("Parent", "a " & Trim(NF_Main.tbFolderSelection.Text))
                command.Parameters.AddWithValue("ReportType", "Chief")
                If IsDBNull(NF_Chief.tbCName1.Text) = False Then
                    command.Parameters.AddWithValue("Name", Trim(NF_Chief.tbCName1.Text))
                Else
                    command.Parameters.AddWithValue("Name", DBNull.Value)
                End If
                If IsDBNull(NF_Chief.tbCRate1.Text) = False Then
                    command.Parameters.AddWithValue("Rate", Trim(NF_Chief.tbCRate1.Text))
                Else
                    command.Parameters.AddWithValue("Rate", DBNull.Value)
                End If
                If IsDBNull(NF_Chief.tbCDesig1.Text) = False Then
                    command.Parameters.AddWithValue("Desig", Trim(NF_Chief.tbCDesig1.Text))
                Else
                    command.Parameters.AddWithValue("Desig", DBNull.Value)
                End If
                ' Characters 1-3, 5-6 and 8-11 are kept and those at positions 4 and 7 are
                ' dropped, so "111-22-3333" becomes "111223333" (length 9) and is stored. A
                ' partial entry such as "111-2" gives "1112" (length 4), and an entry that is all
                ' spaces trims to "", so both store NULL.
                SSNReformatted = Trim(Mid(NF_Chief.tbCSSN1.Text, 1, 3)) & Trim(Mid(NF_Chief.tbCSSN1.Text, 5, 2)) & Trim(Mid(NF_Chief.tbCSSN1.Text, 8, 4))
                If Len(SSNReformatted) = 9 Then
                    command.Parameters.AddWithValue("SSN", SSNReformatted)
                Else
                    command.Parameters.AddWithValue("SSN", DBNull.Value)
                End If
                If NF_Chief.cbCActive.Checked = True Then
                    ' Checkboxes are stored as -1 for checked and 0 for unchecked, the Yes/No
                    ' convention where True is -1; every flag below follows this pattern.
                    command.Parameters.AddWithValue("Active", -1)
                Else
                    command.Parameters.AddWithValue("Active", 0)
                End If
                If NF_Chief.cbCTAR.Checked = True Then
                    command.Parameters.AddWithValue("TAR", -1)
                Else
                    command.Parameters.AddWithValue("TAR", 0)
                End If
                If NF_Chief.cbCInactive.Checked = True Then
                    command.Parameters.AddWithValue("Inactive", -1)
                Else
                    command.Parameters.AddWithValue("Inactive", 0)
                End If
                If NF_Chief.cbCATADSW.Checked = True Then
                    command.Parameters.AddWithValue("ATADSW", -1)
                Else
                    command.Parameters.AddWithValue("ATADSW", 0)
                End If
                If IsDBNull(NF_Chief.tbCUIC.Text) = False Then
                    command.Parameters.AddWithValue("UIC", Trim(NF_Chief.tbCUIC.Text))
                Else
                    command.Parameters.AddWithValue("UIC", DBNull.Value)
                End If
                If IsDBNull(NF_Chief.tbCShipStation.Text) = False Then
                    command.Parameters.AddWithValue("ShipStation", Trim(NF_Chief.tbCShipStation.Text))
                Else
                    command.Parameters.AddWithValue("ShipStation", DBNull.Value)
                End If
                If IsDBNull(NF_Chief.coCPromotionStatus.Text) = False Then
                    command.Parameters.AddWithValue("PromotionStatus", Trim(NF_Chief.coCPromotionStatus.Text))
                Else
                    command.Parameters.AddWithValue("PromotionStatus", DBNull.Value)
                End If
                ' A CustomFormat of a single space marks the picker as blank. In that case NULL is
                ' stored and the picker's Value is ignored; otherwise the picker's date is stored
                ' as is. The same test applies to FromDate and ToDate.
                If NF_Chief.dteCDateReported.CustomFormat = " " Then
                    command.Parameters.AddWithValue("DateReported", DBNull.Value)
                Else
                    command.Parameters.AddWithValue("DateReported", NF_Chief.dteCDateReported.Value)
                End If
                If NF_Chief.cbCPeriodic.Checked = True Then
                    command.Parameters.AddWithValue("Periodic", -1)
                Else
                    command.Parameters.AddWithValue("Periodic", 0)
                End If
                If NF_Chief.cbCDetInd.Checked = True Then
                    command.Parameters.AddWithValue("DetInd", -1)
                Else
                    command.Parameters.AddWithValue("DetInd", 0)
                End If
                If NF_Chief.cbCFrocking.Checked = True Then
                    command.Parameters.AddWithValue("Frocking", -1)
                Else
                    command.Parameters.AddWithValue("Frocking", 0)
                End If
                If NF_Chief.cbCSpecial.Checked = True Then
                    command.Parameters.AddWithValue("Special", -1)
                Else
                    command.Parameters.AddWithValue("Special", 0)
                End If
                If NF_Chief.dteCFromDate.CustomFormat = " " Then
                    command.Parameters.AddWithValue("FromDate", DBNull.Value)
                Else
                    command.Parameters.AddWithValue("FromDate", NF_Chief.dteCFromDate.Value)
                End If
                If NF_Chief.dteCToDate.CustomFormat = " " Then
                    command.Parameters.AddWithValue("ToDate", DBNull.Value)
                Else
                    command.Parameters.AddWithValue("ToDate", NF_Chief.dteCToDate.Value)
                End If
                If NF_Chief.cbCNOB.Checked = True Then
                    command.Parameters.AddWithValue("NOB", -1)
                Else
                    command.Parameters.AddWithValue("NOB", 0)
                End If
                If NF_Chief.cbCRegular.Checked = True Then
                    command.Parameters.AddWithValue("Regular", -1)
                Else
                    command.Parameters.AddWithValue("Regular", 0)
                End If
                If NF_Chief.cbCConcurrent.Checked = True Then
                    command.Parameters.AddWithValue("Concurrent", -1)
                Else
                    command.Parameters.AddWithValue("Concurrent", 0)
                End If
                If NF_Chief.cbCOpsCdr.Checked = True Then
                    command.Parameters.AddWithValue("OpsCdr", -1)
                Else
                    command.Parameters.AddWithValue("OpsCdr", 0)
                End If
                If IsDBNull(NF_Chief.tbCPhysicalReadiness.Text) = False Then
                    command.Parameters.AddWithValue("PhysicalReadiness", Trim(NF_Chief.tbCPhysicalReadiness.Text))
                Else
                    command.Parameters.AddWithValue("PhysicalReadiness", DBNull.Value)
                End If
                ' Unlike the neighbouring fields, the billet subcategory text is stored without
                ' trimming.
                command.Parameters.AddWithValue("BilletSubcat", NF_Chief.coCBilletSubcat.Text)
                command.Parameters.AddWithValue("ReportingSenior", Trim(NF_Chief.tbCReportingSenior.Text))
                command.Parameters.AddWithValue("RSGrade", Trim(NF_Chief.tbCRSGrade.Text))
                command.Parameters.AddWithValue("RSDesig", Trim(NF_Chief.tbCRSDesig.Text))
                command.Parameters.AddWithValue("RSTitle", Trim(NF_Chief.tbCRSTitle.Text))
                command.Parameters.AddWithValue("RSUIC", Trim(NF_Chief.tbCRSUIC.Text))
                ' Same reformatting as the member's SSN: positions 4 and 7 are dropped, and
                ' anything other than nine remaining characters stores NULL.
                RSSSNReformatted = Trim(Mid(NF_Chief.tbCRSSSN.Text, 1, 3)) & Trim(Mid(NF_Chief.tbCRSSSN.Text, 5, 2)) & Trim(Mid(NF_Chief.tbCRSSSN.Text, 8, 4))
                If Len(RSSSNReformatted) = 9 Then
                    command.Parameters.AddWithValue("RSSSN", RSSSNReformatted)
                Else
                    command.Parameters.AddWithValue("RSSSN", DBNull.Value)
                End If
                ' Achievements text is stored untrimmed, so leading and trailing whitespace and
                ' line breaks are kept.
                command.Parameters.AddWithValue("Achievements", NF_Chief.tbCAchievements.Text)
                command.Parameters.AddWithValue("PrimaryDuty", Trim(NF_Chief.tbCPrimaryDuty.Text))
                command.Parameters.AddWithValue("Duties", Trim(NF_Chief.tbCDuties.Text))
                ' The counselling date is stored as the trimmed combo box text, not as a date
                ' value.
                command.Parameters.AddWithValue("DateCounseled", Trim(NF_Chief.coCDateCounseled.Text))
                command.Parameters.AddWithValue("Counseler", Trim(NF_Chief.tbCCounselor.Text))

                ' The boxes are tested in order NOB, 1, 2, 3, 4, 5, and the first checked one
                ' wins. NOB stores 0 and the grades store 1-5; if 2 and 4 were both checked, 2
                ' would be stored. With none checked the value is NULL. The EO, MIL, TEAM, MIS,
                ' LEAD and TAC blocks below use the same rule.
                If NF_Chief.cbCProfNOB.Checked = True Then
                    command.Parameters.AddWithValue("PROF", 0)
                ElseIf NF_Chief.cbCProf1.Checked = True Then
                    command.Parameters.AddWithValue("PROF", 1)
                ElseIf NF_Chief.cbCProf2.Checked = True Then
                    command.Parameters.AddWithValue("PROF", 2)
                ElseIf NF_Chief.cbCProf3.Checked = True Then
                    command.Parameters.AddWithValue("PROF", 3)
                ElseIf NF_Chief.cbCProf4.Checked = True Then
                    command.Parameters.AddWithValue("PROF", 4)
                ElseIf NF_Chief.cbCProf5.Checked = True Then
                    command.Parameters.AddWithValue("PROF", 5)
                Else
                    command.Parameters.AddWithValue("PROF", DBNull.Value)
                End If

                If NF_Chief.cbCEONOB.Checked = True Then
                    command.Parameters.AddWithValue("EO", 0)
                ElseIf NF_Chief.cbCEO1.Checked = True Then
                    command.Parameters.AddWithValue("EO", 1)
                ElseIf NF_Chief.cbCEO2.Checked = True Then
                    command.Parameters.AddWithValue("EO", 2)
                ElseIf NF_Chief.cbCEO3.Checked = True Then
                    command.Parameters.AddWithValue("EO", 3)
                ElseIf NF_Chief.cbCEO4.Checked = True Then
                    command.Parameters.AddWithValue("EO", 4)
                ElseIf NF_Chief.cbCEO5.Checked = True Then
                    command.Parameters.AddWithValue("EO", 5)
                Else
                    command.Parameters.AddWithValue("EO", DBNull.Value)
                End If
                If NF_Chief.cbCMILNOB.Checked = True Then
                    command.Parameters.AddWithValue("MIL", 0)
                ElseIf NF_Chief.cbCMIL1.Checked = True Then
                    command.Parameters.AddWithValue("MIL", 1)
                ElseIf NF_Chief.cbCMIL2.Checked = True Then
                    command.Parameters.AddWithValue("MIL", 2)
                ElseIf NF_Chief.cbCMIL3.Checked = True Then
                    command.Parameters.AddWithValue("MIL", 3)
                ElseIf NF_Chief.cbCMIL4.Checked = True Then
                    command.Parameters.AddWithValue("MIL", 4)
                ElseIf NF_Chief.cbCMIL5.Checked = True Then
                    command.Parameters.AddWithValue("MIL", 5)
                Else
                    command.Parameters.AddWithValue("MIL", DBNull.Value)
                End If
                If NF_Chief.cbCTeamNOB.Checked = True Then
                    command.Parameters.AddWithValue("TEAM", 0)
                ElseIf NF_Chief.cbCTeam1.Checked = True Then
                    command.Parameters.AddWithValue("TEAM", 1)
                ElseIf NF_Chief.cbCTeam2.Checked = True Then
                    command.Parameters.AddWithValue("TEAM", 2)
                ElseIf NF_Chief.cbCTeam3.Checked = True Then
                    command.Parameters.AddWithValue("TEAM", 3)
                ElseIf NF_Chief.cbCTeam4.Checked = True Then
                    command.Parameters.AddWithValue("TEAM", 4)
                ElseIf NF_Chief.cbCTeam5.Checked = True Then
                    command.Parameters.AddWithValue("TEAM", 5)
                Else
                    command.Parameters.AddWithValue("TEAM", DBNull.Value)
                End If
                If NF_Chief.cbCMisNOB.Checked = True Then
                    command.Parameters.AddWithValue("MIS", 0)
                ElseIf NF_Chief.cbCMis1.Checked = True Then
                    command.Parameters.AddWithValue("MIS", 1)
                ElseIf NF_Chief.cbCMis2.Checked = True Then
                    command.Parameters.AddWithValue("MIS", 2)
                ElseIf NF_Chief.cbCMis3.Checked = True Then
                    command.Parameters.AddWithValue("MIS", 3)
                ElseIf NF_Chief.cbCMis4.Checked = True Then
                    command.Parameters.AddWithValue("MIS", 4)
                ElseIf NF_Chief.cbCMis5.Checked = True Then
                    command.Parameters.AddWithValue("MIS", 5)
                Else
                    command.Parameters.AddWithValue("MIS", DBNull.Value)
                End If
                If NF_Chief.cbCLeadNOB.Checked = True Then
                    command.Parameters.AddWithValue("LEAD", 0)
                ElseIf NF_Chief.cbCLead1.Checked = True Then
                    command.Parameters.AddWithValue("LEAD", 1)
                ElseIf NF_Chief.cbCLead2.Checked = True Then
                    command.Parameters.AddWithValue("LEAD", 2)
                ElseIf NF_Chief.cbCLead3.Checked = True Then
                    command.Parameters.AddWithValue("LEAD", 3)
                ElseIf NF_Chief.cbCLead4.Checked = True Then
                    command.Parameters.AddWithValue("LEAD", 4)
                ElseIf NF_Chief.cbCLead5.Checked = True Then
                    command.Parameters.AddWithValue("LEAD", 5)
                Else
                    command.Parameters.AddWithValue("LEAD", DBNull.Value)
                End If
                If NF_Chief.cbCTacNOB.Checked = True Then
                    command.Parameters.AddWithValue("TAC", 0)
                ElseIf NF_Chief.cbCTac1.Checked = True Then
                    command.Parameters.AddWithValue("TAC", 1)
                ElseIf NF_Chief.cbCTac2.Checked = True Then
                    command.Parameters.AddWithValue("TAC", 2)
                ElseIf NF_Chief.cbCTac3.Checked = True Then
                    command.Parameters.AddWithValue("TAC", 3)
                ElseIf NF_Chief.cbCTac4.Checked = True Then
                    command.Parameters.AddWithValue("TAC", 4)
                ElseIf NF_Chief.cbCTac5.Checked = True Then
                    command.Parameters.AddWithValue("TAC", 5)
                Else
                    command.Parameters.AddWithValue("TAC", DBNull.Value)
                End If
                ' The text is trimmed first and then cut to its first 20 characters. Shorter text
                ' passes through unchanged, and empty text stores "".
                command.Parameters.AddWithValue("RecommendA", Mid(Trim(NF_Chief.tbCRecommendA.Text), 1, 20))
                command.Parameters.AddWithValue("RecommendB", Mid(Trim(NF_Chief.tbCRecommendB.Text), 1, 20))
                command.Parameters.AddWithValue("CommentsPitch", Trim(NF_Chief.coCCommentsPitch.Text))
                ' Comments are stored exactly as typed, without trimming.
                command.Parameters.AddWithValue("Comments", NF_Chief.tbCComments.Text)
                ' Promotion recommendation uses the same first-checked-wins rule: NOB 0, SP 1,
                ' Prog 2, Prom 3, MP 4, EP 5. NULL is stored when none is checked.
                If NF_Chief.cbCPromRecNOB.Checked = True Then
                    command.Parameters.AddWithValue("PromotionRecom", 0)
                ElseIf NF_Chief.cbCPromRecSP.Checked = True Then
                    command.Parameters.AddWithValue("PromotionRecom", 1)
                ElseIf NF_Chief.cbCPromRecProg.Checked = True Then
                    command.Parameters.AddWithValue("PromotionRecom", 2)
                ElseIf NF_Chief.cbCPromRecProm.Checked = True Then
                    command.Parameters.AddWithValue("PromotionRecom", 3)
                ElseIf NF_Chief.cbCPromRecMP.Checked = True Then
                    command.Parameters.AddWithValue("PromotionRecom", 4)
                ElseIf NF_Chief.cbCPromRecEP.Checked = True Then
                    command.Parameters.AddWithValue("PromotionRecom", 5)
                Else
                    command.Parameters.AddWithValue("PromotionRecom", DBNull.Value)
                End If
                command.Parameters.AddWithValue("RSAddress", Trim(NF_Chief.tbCRSAddress.Text))
                ' StatementYes and StatementNo are stored independently, so both or neither may be
                ' set in the row.
                If NF_Chief.cbCStatementYes.Checked = True Then
                    command.Parameters.AddWithValue("StatementYes", -1)
                Else
                    command.Parameters.AddWithValue("StatementYes", 0)
                End If
                If NF_Chief.cbCStatementNo.Checked = True Then
                    command.Parameters.AddWithValue("StatementNo", -1)
                Else
                    command.Parameters.AddWithValue("StatementNo", 0)
                End If
                command.Parameters.AddWithValue("RSInfo", Trim(NF_Chief.tbCRSInfo.Text))
                command.Parameters.AddWithValue("SummarySP", Trim(NF_Chief.tbCSummarySP.Text))
                command.Parameters.AddWithValue("SummaryProg", Trim(NF_Chief.tbCSummaryProg.Text))
                command.Parameters.AddWithValue("SummaryProm", Trim(NF_Chief.tbCSummaryProm.Text))
                command.Parameters.AddWithValue("SummaryMP", Trim(NF_Chief.tbCSummaryMP.Text))
                ' This is the 58th parameter, the last one, matching the final column in the
                ' INSERT list.
                command.Parameters.AddWithValue("SummaryEP", Trim(NF_Chief.tbCSummaryEP.Text))
                Try
                ' Opening inside Try lets the Finally block close the connection even if the open,
                ' the insert or the later statements throw. No exception is caught here, so it
                ' still reaches the caller.
                dbconnect.Open()
                command.ExecuteNonQuery()

                'Determine the ReportId of the record just inserted

                countquery = "Select max(ReportId) from Reports where parent = ?"
                countcommand.Connection = dbconnect
                countcommand.CommandText = countquery
                ' The parameter is built the same way as Parent in the insert, so the lookup finds
                ' the row that was just added.
                countcommand.Parameters.AddWithValue("Parent", "a " & Trim(NF_Main.tbFolderSelection.Text))
                ' ExecuteScalar returns an Object, which is converted to Integer on assignment.
                ' After a successful insert at least one row matches, so the maximum is not NULL.
                counter = countcommand.ExecuteScalar
                ' Publishing the id and type on NF_Main records which report the screen now refers
                ' to once the row exists.
                NF_Main.tbRptId.Text = counter
                NF_Main.tbRptType.Text = "Chief"

                'Auto-generate the Summary section if the auto-summarize checkbox is set
                If NF_Chief.AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked Then
                    Dim summarycmd As New OleDb.OleDbCommand
                    ' The WHERE clause matches on Parent only, so every report row under the
                    ' selected folder receives these five summary values. CInt requires numeric
                    ' folder text: a non-numeric value throws here after the insert has already
                    ' been saved, and ScreenAction then stays "Create".
                    Dim summaryquery As String = "UPDATE Reports SET SummarySP=?, SummaryProg=?, SummaryProm=?, SummaryMP=?, SummaryEP=? WHERE " & _
                        "Parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "'"
                    ' The command reuses the open connection; it needs its own parameter list
                    ' because the positional markers differ from the insert's.
                    summarycmd.Connection = dbconnect
                    summarycmd.CommandText = summaryquery
                    summarycmd.Parameters.Clear()
                    summarycmd.Parameters.AddWithValue("SummarySP", Trim(NF_Chief.tbCSummarySP.Text))
                    summarycmd.Parameters.AddWithValue("SummaryProg", Trim(NF_Chief.tbCSummaryProg.Text))
                    summarycmd.Parameters.AddWithValue("SummaryProm", Trim(NF_Chief.tbCSummaryProm.Text))
                    summarycmd.Parameters.AddWithValue("SummaryMP", Trim(NF_Chief.tbCSummaryMP.Text))
                    summarycmd.Parameters.AddWithValue("SummaryEP", Trim(NF_Chief.tbCSummaryEP.Text))
                    summarycmd.ExecuteNonQuery()
                End If

                ' This switch is reached only when every statement above succeeded; any exception
                ' skips it, leaving the screen in "Create" mode.
                My.Settings.ScreenAction = "Update"
                Finally
                ' This runs on both success and failure. Close is harmless even if Open failed,
                ' and Dispose releases the connection's resources.
                dbconnect.Close()
                dbconnect.Dispose()
                End Try
            End If
        End If
        ' This clears the reference on every path, including when the guards skipped the work and
        ' dbconnect was never assigned.
        dbconnect = Nothing
    End Sub

End Module
