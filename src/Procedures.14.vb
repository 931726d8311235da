' Module-level procedures that copy what the user entered on two forms into new database rows over
' OLE DB. InsertTemplate reads the template form's text boxes, checkboxes, date pickers and grade
' checkbox groups, turns each into one positional parameter, and inserts a Folders row. After that
' insert it switches the shared ScreenAction setting from Create to Update. InsertSummary writes
' six fields of the summary form into the Summary table and has no screen-action guard. Both build
' the connection string from the DBPath and DBProvider settings and do nothing when DBPath is
' empty. Both open the connection only around their single ExecuteNonQuery call.
Partial Module Procedures

    ''' <summary>
    ''' Inserts data into template table in NAVFIT database
    ''' </summary>
    Public Sub InsertTemplate()

        Dim strDBPath As String
        Dim myConnection As OleDb.OleDbConnection
        Dim myCommand As New OleDb.OleDbCommand
        Dim strSQLCommand As String
        Dim MemberSSN As Integer = 0
        Dim RSSSN As String
        Dim RandomSSN As String
        RandomSSN = Nothing
        RSSSN = Nothing

        ' The insert runs only while the screen is in Create mode and a database path is set;
        ' otherwise nothing is written and the method just clears its connection variable. A
        ' successful insert sets ScreenAction to Update, so repeated calls add one row until
        ' something sets Create again.
        If My.Settings.ScreenAction = "Create" AndAlso Len(My.Settings.DBPath) > 0 Then

            ' The connection string is the provider setting and the path setting joined as
            ' "Provider=...;Data Source=...", so both settings must already hold usable values.
            strDBPath = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

            ' OLE DB binds each ? by position, so the parameters below must be added in exactly
            ' the order of this column list; their names do not choose the column. Adding or
            ' removing a column means changing the list, a placeholder and a parameter at the
            ' matching spot.
            strSQLCommand = "INSERT into Folders (FolderName, Parent, Name, Rate, Desig, SSN, Active, TAR, Inactive, ATADSW, UIC, ShipStation, PromotionStatus, DateReported, Periodic, DetInd, Frocking, Special, FromDate, ToDate, NOB, Regular, Concurrent, OpsCdr, PhysicalReadiness, BilletSubcat, ReportingSenior, RSGrade, RSDesig, RSTitle, RSUIC, RSSSN, Achievements, PrimaryDuty, Duties, DateCounseled, Counseler, PROF, QUAL, EO, MIL, PA, TEAM, LEAD, MIS, TAC, RecommendA, RecommendB, Rater, CommentsPitch, Comments, Qualifications, PromotionRecom, RetentionYes, RetentionNo, RSAddress, SeniorRater, StatementYes, StatementNo, RSInfo, SummarySP, SummaryProg, SummaryProm, SummaryMP, SummaryEP, AutoSummary) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

            myConnection = New OleDb.OleDbConnection(strDBPath)
            myCommand.Connection = myConnection
            myCommand.CommandText = strSQLCommand

            myCommand.Parameters.Clear()
            ' FolderName goes in as typed, without the Trim applied to most other text fields.
            myCommand.Parameters.AddWithValue("FolderName", NF_Template.tbTFolderName.Text)

            ' When DBHasRows is true, the parent comes from the folder-selection box. CInt throws
            ' on text that is not a number, which ends the method before any connection is opened.
            ' With no rows, the new record gets parent 0.
            If DBHasRows Then
                myCommand.Parameters.AddWithValue("Parent", CInt(NF_Main.tbFolderSelection.Text))
            Else : myCommand.Parameters.AddWithValue("Parent", 0)
            End If

            myCommand.Parameters.AddWithValue("Name", Trim(NF_Template.tbTName.Text))
            myCommand.Parameters.AddWithValue("Rate", Trim(NF_Template.tbTRate.Text))
            myCommand.Parameters.AddWithValue("Desig", Trim(NF_Template.tbTDesig.Text))

            'remove dashes and blanks
            RandomSSN = Trim(Mid(NF_Template.tbTSSN.Text, 1, 3)) & Trim(Mid(NF_Template.tbTSSN.Text, 5, 2)) & Trim(Mid(NF_Template.tbTSSN.Text, 8, 4))
            ' The previous line takes characters 1–3, 5–6 and 8–11, skipping positions 4 and 7
            ' where the dashes sit, so "111-22-3333" becomes "111223333". Only a full
            ' nine-character result is stored; a partly filled box such as "111-22-" yields
            ' "11122" (five characters) and stores null.
            If Len(RandomSSN) = 9 Then
                myCommand.Parameters.AddWithValue("SSN", RandomSSN)
            Else : myCommand.Parameters.AddWithValue("SSN", DBNull.Value)
            End If

            ' Each flag checkbox becomes -1 when checked and 0 when not, -1 being the integer
            ' value of Visual Basic True. The same pattern repeats for every yes/no column below.
            If NF_Template.cbTActive.Checked Then
                myCommand.Parameters.AddWithValue("Active", -1)
            Else : myCommand.Parameters.AddWithValue("Active", 0)
            End If

            If NF_Template.cbTTAR.Checked Then
                myCommand.Parameters.AddWithValue("TAR", -1)
            Else : myCommand.Parameters.AddWithValue("TAR", 0)
            End If

            If NF_Template.cbTInactive.Checked Then
                myCommand.Parameters.AddWithValue("Inactive", -1)
            Else : myCommand.Parameters.AddWithValue("Inactive", 0)
            End If

            If NF_Template.cbTATADSW.Checked Then
                myCommand.Parameters.AddWithValue("ATADSW", -1)
            Else : myCommand.Parameters.AddWithValue("ATADSW", 0)
            End If

            ' UIC, station and promotion status are trimmed at both ends, so surrounding spaces
            ' typed by the user never reach the table.
            myCommand.Parameters.AddWithValue("UIC", Trim(NF_Template.tbTUIC.Text))
            myCommand.Parameters.AddWithValue("ShipStation", Trim(NF_Template.tbTShipStation.Text))
            myCommand.Parameters.AddWithValue("PromotionStatus", Trim(NF_Template.coTPromotionStatus.Text))

            ' A DateTimePicker's Value always holds some date, so a blank picker is shown by
            ' setting CustomFormat to a single space. That case stores null instead of the hidden
            ' date.
            If NF_Template.dteTDateReported.CustomFormat = " " Then
                myCommand.Parameters.AddWithValue("DateReported", DBNull.Value)
            Else : myCommand.Parameters.AddWithValue("DateReported", NF_Template.dteTDateReported.Value)
            End If

            If NF_Template.cbTPeriodic.Checked Then
                myCommand.Parameters.AddWithValue("Periodic", -1)
            Else : myCommand.Parameters.AddWithValue("Periodic", 0)
            End If

            If NF_Template.cbTDetInd.Checked Then
                myCommand.Parameters.AddWithValue("DetInd", -1)
            Else : myCommand.Parameters.AddWithValue("DetInd", 0)
            End If

            If NF_Template.cbTFrocking.Checked Then
                myCommand.Parameters.AddWithValue("Frocking", -1)
            Else : myCommand.Parameters.AddWithValue("Frocking", 0)
            End If

            If NF_Template.cbTSpecial.Checked Then
                myCommand.Parameters.AddWithValue("Special", -1)
            Else : myCommand.Parameters.AddWithValue("Special", 0)
            End If

            ' This parameter fills the FromDate column because of its position; the name it
            ' carries does not matter to OLE DB.
            If NF_Template.dteTFromDate.CustomFormat = " " Then
                myCommand.Parameters.AddWithValue("DateReported", DBNull.Value)
            Else : myCommand.Parameters.AddWithValue("DateReported", NF_Template.dteTFromDate.Value)
            End If

            ' By position this value lands in ToDate, with the same single-space blank rule as the
            ' other pickers.
            If NF_Template.dteTToDate.CustomFormat = " " Then
                myCommand.Parameters.AddWithValue("DateReported", DBNull.Value)
            Else : myCommand.Parameters.AddWithValue("DateReported", NF_Template.dteTToDate.Value)
            End If

            If NF_Template.cbTNOB.Checked Then
                myCommand.Parameters.AddWithValue("NOB", -1)
            Else : myCommand.Parameters.AddWithValue("NOB", 0)
            End If

            If NF_Template.cbTRegular.Checked Then
                myCommand.Parameters.AddWithValue("Regular", -1)
            Else : myCommand.Parameters.AddWithValue("Regular", 0)
            End If

            If NF_Template.cbTConcurrent.Checked Then
                myCommand.Parameters.AddWithValue("Concurrent", -1)
            Else : myCommand.Parameters.AddWithValue("Concurrent", 0)
            End If

            If NF_Template.cbTOpsCdr.Checked Then
                myCommand.Parameters.AddWithValue("OpsCdr", -1)
            Else : myCommand.Parameters.AddWithValue("OpsCdr", 0)
            End If

            ' Physical readiness is passed as trimmed text, while BilletSubcat on the next line
            ' keeps the combo text untrimmed.
            myCommand.Parameters.AddWithValue("PhysicalReadiness", Trim(NF_Template.tbTPhysicalReadiness.Text))
            myCommand.Parameters.AddWithValue("BilletSubcat", NF_Template.coTBilletSubcat.Text)
            myCommand.Parameters.AddWithValue("ReportingSenior", Trim(NF_Template.tbTReportingSenior.Text))
            myCommand.Parameters.AddWithValue("RSGrade", Trim(NF_Template.tbTRSGrade.Text))
            myCommand.Parameters.AddWithValue("RSDesig", Trim(NF_Template.tbTRSDesig.Text))
            myCommand.Parameters.AddWithValue("RSTitle", Trim(NF_Template.tbTRSTitle.Text))
            myCommand.Parameters.AddWithValue("RSUIC", Trim(NF_Template.tbTRSUIC.Text))

            'remove dashes and blanks
            RSSSN = Trim(Mid(NF_Template.tbTRSSSN.Text, 1, 3)) & Trim(Mid(NF_Template.tbTRSSSN.Text, 5, 2)) & Trim(Mid(NF_Template.tbTRSSSN.Text, 8, 4))
            ' The same dash-stripping and nine-character rule as the member SSN, applied to the
            ' reporting senior's box; anything other than nine kept characters becomes null.
            If Len(RSSSN) = 9 Then
                myCommand.Parameters.AddWithValue("RSSSN", RSSSN)
            Else : myCommand.Parameters.AddWithValue("RSSSN", DBNull.Value)
            End If

            ' Achievements keeps leading and trailing spaces and line breaks, unlike the trimmed
            ' duty fields that follow.
            myCommand.Parameters.AddWithValue("Achievements", NF_Template.tbTAchievements.Text)
            myCommand.Parameters.AddWithValue("PrimaryDuty", Trim(NF_Template.tbTPrimaryDuty.Text))
            myCommand.Parameters.AddWithValue("Duties", Trim(NF_Template.tbTDuties.Text))
            ' DateCounseled is taken as the combo's text, not as a date value, so whatever string
            ' is shown is what gets stored.
            myCommand.Parameters.AddWithValue("DateCounseled", Trim(NF_Template.coTDateCounseled.Text))
            myCommand.Parameters.AddWithValue("Counseler", Trim(NF_Template.tbTCounseler.Text))

            ' Each trait group is a set of checkboxes tested in order NOB, 1, 2, 3, 4, 5, and the
            ' first checked one wins. NOB stores 0, a grade stores 1–5, and none checked stores
            ' null. If boxes 2 and 4 were both checked, the ElseIf chain stops at 2 and stores 2.
            ' Every trait group below follows this rule.
            If NF_Template.cbTPROFNOB.Checked Then
                myCommand.Parameters.AddWithValue("PROF", 0)
            ElseIf NF_Template.cbTPROF1.Checked Then
                myCommand.Parameters.AddWithValue("PROF", 1)
            ElseIf NF_Template.cbTPROF2.Checked Then
                myCommand.Parameters.AddWithValue("PROF", 2)
            ElseIf NF_Template.cbTPROF3.Checked Then
                myCommand.Parameters.AddWithValue("PROF", 3)
            ElseIf NF_Template.cbTPROF4.Checked Then
                myCommand.Parameters.AddWithValue("PROF", 4)
            ElseIf NF_Template.cbTPROF5.Checked Then
                myCommand.Parameters.AddWithValue("PROF", 5)
            Else : myCommand.Parameters.AddWithValue("PROF", DBNull.Value)
            End If

            If NF_Template.cbTQUALNOB.Checked Then
                myCommand.Parameters.AddWithValue("QUAL", 0)
            ElseIf NF_Template.cbTQUAL1.Checked Then
                myCommand.Parameters.AddWithValue("QUAL", 1)
            ElseIf NF_Template.cbTQual2.Checked Then
                myCommand.Parameters.AddWithValue("QUAL", 2)
            ElseIf NF_Template.cbTQual3.Checked Then
                myCommand.Parameters.AddWithValue("QUAL", 3)
            ElseIf NF_Template.cbTQual4.Checked Then
                myCommand.Parameters.AddWithValue("QUAL", 4)
            ElseIf NF_Template.cbTQual5.Checked Then
                myCommand.Parameters.AddWithValue("QUAL", 5)
            Else : myCommand.Parameters.AddWithValue("QUAL", DBNull.Value)
            End If

            If NF_Template.cbTEONOB.Checked Then
                myCommand.Parameters.AddWithValue("EO", 0)
            ElseIf NF_Template.cbTEO1.Checked Then
                myCommand.Parameters.AddWithValue("EO", 1)
            ElseIf NF_Template.cbTEO2.Checked Then
                myCommand.Parameters.AddWithValue("EO", 2)
            ElseIf NF_Template.cbTEO3.Checked Then
                myCommand.Parameters.AddWithValue("EO", 3)
            ElseIf NF_Template.cbTEO4.Checked Then
                myCommand.Parameters.AddWithValue("EO", 4)
            ElseIf NF_Template.cbTEO5.Checked Then
                myCommand.Parameters.AddWithValue("EO", 5)
            Else : myCommand.Parameters.AddWithValue("EO", DBNull.Value)
            End If

            If NF_Template.cbTMILNOB.Checked Then
                myCommand.Parameters.AddWithValue("MIL", 0)
            ElseIf NF_Template.cbTMIL1.Checked Then
                myCommand.Parameters.AddWithValue("MIL", 1)
            ElseIf NF_Template.cbTMIL2.Checked Then
                myCommand.Parameters.AddWithValue("MIL", 2)
            ElseIf NF_Template.cbTMIL3.Checked Then
                myCommand.Parameters.AddWithValue("MIL", 3)
            ElseIf NF_Template.cbTMIL4.Checked Then
                myCommand.Parameters.AddWithValue("MIL", 4)
            ElseIf NF_Template.cbTMIL5.Checked Then
                myCommand.Parameters.AddWithValue("MIL", 5)
            Else : myCommand.Parameters.AddWithValue("MIL", DBNull.Value)
            End If

            If NF_Template.cbTPANOB.Checked Then
                myCommand.Parameters.AddWithValue("PA", 0)
            ElseIf NF_Template.cbTPA1.Checked Then
                myCommand.Parameters.AddWithValue("PA", 1)
            ElseIf NF_Template.cbTPA2.Checked Then
                myCommand.Parameters.AddWithValue("PA", 2)
            ElseIf NF_Template.cbTPA3.Checked Then
                myCommand.Parameters.AddWithValue("PA", 3)
            ElseIf NF_Template.cbTPA4.Checked Then
                myCommand.Parameters.AddWithValue("PA", 4)
            ElseIf NF_Template.cbTPA5.Checked Then
                myCommand.Parameters.AddWithValue("PA", 5)
            Else : myCommand.Parameters.AddWithValue("PA", DBNull.Value)
            End If

            If NF_Template.cbTTeamNOB.Checked Then
                myCommand.Parameters.AddWithValue("TEAM", 0)
            ElseIf NF_Template.cbTTeam1.Checked Then
                myCommand.Parameters.AddWithValue("TEAM", 1)
            ElseIf NF_Template.cbTTeam2.Checked Then
                myCommand.Parameters.AddWithValue("TEAM", 2)
            ElseIf NF_Template.cbTTeam3.Checked Then
                myCommand.Parameters.AddWithValue("TEAM", 3)
            ElseIf NF_Template.cbTTeam4.Checked Then
                myCommand.Parameters.AddWithValue("TEAM", 4)
            ElseIf NF_Template.cbTTeam5.Checked Then
                myCommand.Parameters.AddWithValue("TEAM", 5)
            Else : myCommand.Parameters.AddWithValue("TEAM", DBNull.Value)
            End If

            If NF_Template.cbTLeadNOB.Checked Then
                myCommand.Parameters.AddWithValue("LEAD", 0)
            ElseIf NF_Template.cbTLead1.Checked Then
                myCommand.Parameters.AddWithValue("LEAD", 1)
            ElseIf NF_Template.cbTLead2.Checked Then
                myCommand.Parameters.AddWithValue("LEAD", 2)
            ElseIf NF_Template.cbTLead3.Checked Then
                myCommand.Parameters.AddWithValue("LEAD", 3)
            ElseIf NF_Template.cbTLead4.Checked Then
                myCommand.Parameters.AddWithValue("LEAD", 4)
            ElseIf NF_Template.cbTLead5.Checked Then
                myCommand.Parameters.AddWithValue("LEAD", 5)
            Else : myCommand.Parameters.AddWithValue("LEAD", DBNull.Value)
            End If

            If NF_Template.cbTMISNOB.Checked Then
                myCommand.Parameters.AddWithValue("MIS", 0)
            ElseIf NF_Template.cbTMIS1.Checked Then
                myCommand.Parameters.AddWithValue("MIS", 1)
            ElseIf NF_Template.cbTMIS2.Checked Then
                myCommand.Parameters.AddWithValue("MIS", 2)
            ElseIf NF_Template.cbTMIS3.Checked Then
                myCommand.Parameters.AddWithValue("MIS", 3)
            ElseIf NF_Template.cbTMIS4.Checked Then
                myCommand.Parameters.AddWithValue("MIS", 4)
            ElseIf NF_Template.cbTMIS5.Checked Then
                myCommand.Parameters.AddWithValue("MIS", 5)
            Else : myCommand.Parameters.AddWithValue("MIS", DBNull.Value)
            End If

            If NF_Template.cbTTACNOB.Checked Then
                myCommand.Parameters.AddWithValue("TAC", 0)
            ElseIf NF_Template.cbTTAC1.Checked Then
                myCommand.Parameters.AddWithValue("TAC", 1)
            ElseIf NF_Template.cbTTAC2.Checked Then
                myCommand.Parameters.AddWithValue("TAC", 2)
            ElseIf NF_Template.cbTTAC3.Checked Then
                myCommand.Parameters.AddWithValue("TAC", 3)
            ElseIf NF_Template.cbTTAC4.Checked Then
                myCommand.Parameters.AddWithValue("TAC", 4)
            ElseIf NF_Template.cbTTAC5.Checked Then
                myCommand.Parameters.AddWithValue("TAC", 5)
            Else : myCommand.Parameters.AddWithValue("TAC", DBNull.Value)
            End If

            ' Trim runs before Mid, so the 20-character cap counts only the kept text. A
            ' 25-character entry stores its first 20 characters; shorter entries pass whole.
            myCommand.Parameters.AddWithValue("RecommendA", Mid(Trim(NF_Template.tbTRecommendA.Text), 1, 20))
            myCommand.Parameters.AddWithValue("RecommendB", Mid(Trim(NF_Template.tbTRecommendB.Text), 1, 20))
            myCommand.Parameters.AddWithValue("Rater", Trim(NF_Template.tbTRater.Text))

            myCommand.Parameters.AddWithValue("CommentsPitch", Trim(NF_Template.coTCommentsPitch.Text))
            ' Comments and Qualifications are stored as typed, without Trim, so leading and
            ' trailing spaces and line breaks survive.
            myCommand.Parameters.AddWithValue("Comments", NF_Template.tbTComments.Text)
            myCommand.Parameters.AddWithValue("Qualifications", NF_Template.tbTQualifications.Text)

            ' PromotionRecom uses the same first-checked rule with the order NOB (0), SP (1), Prog
            ' (2), Prom (3), MP (4), EP (5); none checked stores null.
            If NF_Template.cbTPromRecNOB.Checked Then
                myCommand.Parameters.AddWithValue("PromotionRecom", 0)
            ElseIf NF_Template.cbTPromRecSP.Checked Then
                myCommand.Parameters.AddWithValue("PromotionRecom", 1)
            ElseIf NF_Template.cbTPromRecProg.Checked Then
                myCommand.Parameters.AddWithValue("PromotionRecom", 2)
            ElseIf NF_Template.cbTPromRecProm.Checked Then
                myCommand.Parameters.AddWithValue("PromotionRecom", 3)
            ElseIf NF_Template.cbTPromRecMP.Checked Then
                myCommand.Parameters.AddWithValue("PromotionRecom", 4)
            ElseIf NF_Template.cbTPromRecEP.Checked Then
                myCommand.Parameters.AddWithValue("PromotionRecom", 5)
            Else : myCommand.Parameters.AddWithValue("PromotionRecom", DBNull.Value)
            End If

            ' RetentionYes and RetentionNo are written independently from their own boxes, so both
            ' or neither checked is stored as given; the StatementYes and StatementNo pair below
            ' works the same way.
            If NF_Template.cbTRetentionYes.Checked Then
                myCommand.Parameters.AddWithValue("RetentionYes", -1)
            Else : myCommand.Parameters.AddWithValue("RetentionYes", 0)
            End If

            If NF_Template.cbTRetentionNo.Checked Then
                myCommand.Parameters.AddWithValue("RetentionNo", -1)
            Else : myCommand.Parameters.AddWithValue("RetentionNo", 0)
            End If

            ' RSAddress and SeniorRater are trimmed text; their position between the retention and
            ' statement flags must match the column list.
            myCommand.Parameters.AddWithValue("RSAddress", Trim(NF_Template.tbTRSAddress.Text))
            myCommand.Parameters.AddWithValue("SeniorRater", Trim(NF_Template.tbTSeniorRater.Text))

            If NF_Template.cbTStatementYes.Checked Then
                myCommand.Parameters.AddWithValue("StatementYes", -1)
            Else : myCommand.Parameters.AddWithValue("StatementYes", 0)
            End If

            If NF_Template.cbTStatementNo.Checked Then
                myCommand.Parameters.AddWithValue("StatementNo", -1)
            Else : myCommand.Parameters.AddWithValue("StatementNo", 0)
            End If

            myCommand.Parameters.AddWithValue("RSInfo", Trim(NF_Template.tbTRSInfo.Text))
            ' The five summary text boxes map in order to SummarySP, SummaryProg, SummaryProm,
            ' SummaryMP and SummaryEP, the same category order as PromotionRecom.
            myCommand.Parameters.AddWithValue("SummarySP", Trim(NF_Template.tbTSummarySP.Text))
            myCommand.Parameters.AddWithValue("SummaryProg", Trim(NF_Template.tbTSummaryProg.Text))
            myCommand.Parameters.AddWithValue("SummaryProm", Trim(NF_Template.tbTSummaryProm.Text))
            myCommand.Parameters.AddWithValue("SummaryMP", Trim(NF_Template.tbTSummaryMP.Text))
            myCommand.Parameters.AddWithValue("SummaryEP", Trim(NF_Template.tbTSummaryEP.Text))

            ' AutoSummary is the last parameter, matching the final column and the final
            ' placeholder.
            If NF_Template.cbTAutoSummary.Checked Then
                myCommand.Parameters.AddWithValue("AutoSummary", -1)
            Else : myCommand.Parameters.AddWithValue("AutoSummary", 0)
            End If

            ' The connection opens only here, after every parameter is built, so an error while
            ' reading the form never leaves it open. Finally closes and disposes it whether the
            ' insert succeeds or throws. With no Catch, an error from Open or ExecuteNonQuery
            ' reaches the caller.
            Try
                myConnection.Open()
                myCommand.ExecuteNonQuery()
                ' ScreenAction switches to Update only after ExecuteNonQuery returns. If the
                ' insert throws, it stays Create and a later call can try the insert again.
                My.Settings.ScreenAction = "Update"
            Finally
                myConnection.Close()
                myConnection.Dispose()
            End Try
        End If

        ' The reference is cleared on both paths; when the guard was false, the variable had never
        ' been assigned.
        myConnection = Nothing

    End Sub

    ''' <summary>
    ''' Inserts data into Summary table in NAVFIT database
    ''' </summary>
    Public Sub InsertSummary()

        Dim strDBPath As String
        Dim myConnection As OleDb.OleDbConnection
        Dim myCommand As New OleDb.OleDbCommand
        Dim strSQLCommand As String

        ' Unlike InsertTemplate, there is no ScreenAction check, so every call made while a path
        ' is set adds another Summary row.
        If Len(My.Settings.DBPath) > 0 Then

            strDBPath = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

            ' Six placeholders bound by position in the order ProfileName, OnTimeYes, OnTimeNo,
            ' ISICAddress, EMail, Phone; the parameters below must keep that order.
            strSQLCommand = "INSERT into Summary (ProfileName, OnTimeYes, OnTimeNo, ISICAddress, EMail, Phone) VALUES (?, ?, ?, ?, ?, ?)"

            myConnection = New OleDb.OleDbConnection(strDBPath)
            myCommand.Connection = myConnection
            myCommand.CommandText = strSQLCommand

            myCommand.Parameters.Clear()
            ' The profile name is the combo's text as shown, without trimming.
            myCommand.Parameters.AddWithValue("ProfileName", NF_Summary.CboSProfile.Text)

            ' CheckState is compared with Checked, so a box left Indeterminate stores 0 just like
            ' an unchecked one.
            If NF_Summary.cbSOnTimeYes.CheckState = CheckState.Checked Then
                myCommand.Parameters.AddWithValue("OnTimeYes", -1)
            Else : myCommand.Parameters.AddWithValue("OnTimeYes", 0)
            End If

            ' OnTimeNo is read independently of OnTimeYes, so the two columns can both be -1 or
            ' both be 0.
            If NF_Summary.cbSOnTimeNo.CheckState = CheckState.Checked Then
                myCommand.Parameters.AddWithValue("OnTimeNo", -1)
            Else : myCommand.Parameters.AddWithValue("OnTimeNo", 0)
            End If

            ' The address, e-mail and phone values are trimmed; an empty box stores an empty
            ' string, not null.
            myCommand.Parameters.AddWithValue("ISICAddress", Trim(NF_Summary.tbSAddress.Text))
            myCommand.Parameters.AddWithValue("EMail", Trim(NF_Summary.tbSEMail.Text))
            myCommand.Parameters.AddWithValue("Phone", Trim(NF_Summary.tbSPhone.Text))

            ' The same open-execute-close pattern as InsertTemplate: the connection is always
            ' closed and disposed, and any error reaches the caller.
            Try
                myConnection.Open()
                myCommand.ExecuteNonQuery()
            Finally
                myConnection.Close()
                myConnection.Dispose()
            End Try

        End If

        ' Clears the reference whether or not a connection was created.
        myConnection = Nothing

    End Sub

End Module
