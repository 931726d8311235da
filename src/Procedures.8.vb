' Saves the fitness report form into one Reports row, chosen by the id shown on the main form,
' with a single parameterized OleDb UPDATE. The form's controls are read in the same order as the
' ? placeholders, because OleDb binds parameters by position and ignores their names. Checkboxes
' become -1 or 0, each group of rating boxes becomes 0 to 5 or null, and blank dates or badly
' shaped SSNs become null. When the form's auto-summary menu item is checked, the same open
' connection then copies the five summary fields to every report whose Parent names the selected
' folder.
Imports System.Data.OleDb
Partial Module Procedures
    ''' <summary>
    ''' Reads controls directly from the NF_FitRep and NF_Main forms, so those forms must already
    ''' hold the record being saved when this is called; it returns nothing to the caller and does
    ''' not report how many rows changed.
    ''' </summary>
    Public Sub UpdateFitRep()
        'Procedure : UpdateFitRep
        'Called By : FitRep
        'Calls     : None
        'Tables    : Reports
        'Purpose   : Update values to member database
        'Created   : 01/03/03
        'Modified  : for NF98 v1
        '            03 Nov 2005, revised for FW ver.

        Dim ConnectionString As String
        ' Assigned only inside the Update branch, then cleared at the end whether or not that
        ' branch ran.
        Dim ThisConnect As OleDbConnection
        ' Created as soon as the procedure starts, even when no update happens; its parameters are
        ' filled positionally below.
        Dim UpdateCommand As New OleDbCommand
        Dim SelectString As String
        Dim RowsAffected As Integer
        Dim FitRepSSN As String
        Dim FitRepSSNRS As String

        'Counter for number of records updated
        RowsAffected = 0
        ' Both SSN strings are rebuilt from the form on every call, so no value from an earlier
        ' save carries over.
        FitRepSSN = Nothing
        FitRepSSNRS = Nothing

        ' Nothing is written unless the screen is in Update mode and a database path is set;
        ' otherwise the procedure only clears ThisConnect and returns.
        If My.Settings.ScreenAction = "Update" AndAlso Len(My.Settings.DBPATH) > 0 Then
            'Build the SQL update command
            ConnectionString = "Provider=" & My.Settings.DBProvider & _
                                ";Data Source=" & My.Settings.DBPATH
            ' The 56 placeholders must stay in the same order as the AddWithValue calls below.
            ' Only the ReportId is built into the text, through CInt: a box holding 57 gives
            ' "WHERE ReportId = 57", and non-numeric text throws here, before any connection
            ' exists.
            SelectString = "UPDATE Reports SET Name=?, Rate=?, Desig=?, SSN=?, " & _
                            "Active=?, TAR=?, Inactive=?, ATADSW=?, UIC=?, " & _
                            "ShipStation=?, PromotionStatus=?, DateReported=?, " & _
                            "Periodic=?, DetInd=?, Frocking=?, Special=?, " & _
                            "FromDate=?, ToDate=?, NOB=?, Regular=?, " & _
                            "Concurrent=?, OpsCdr=?, PhysicalReadiness=?, " & _
                            "BilletSubcat=?, ReportingSenior=?, RSGrade=?, " & _
                            "RSDesig=?, RSTitle=?, RSUIC=?, RSSSN=?, " & _
                            "Achievements=?, PrimaryDuty=?, Duties=?, " & _
                            "DateCounseled=?, Counseler=?, PROF=?, " & _
                            "EO=?, MIL=?, TEAM=?, MIS=?, LEAD=?, TAC=?, " & _
                            "RecommendA=?, RecommendB=?, CommentsPitch=?, " & _
                            "Comments=?, PromotionRecom=?, RSAddress=?, " & _
                            "StatementYes=?, StatementNo=?, RSInfo=?, " & _
                            "SummarySP=?, SummaryProg=?, SummaryProm=?, " & _
                            "SummaryMP=?, SummaryEP=? " & _
                            "WHERE ReportId = " & CInt(NF_Main.tbRptId.Text)

            ' With the provider and path from settings, the string reads "Provider=<provider>;Data
            ' Source=<path>", so both settings must be valid for Open to succeed later.
            ThisConnect = New OleDbConnection(ConnectionString)

            'Configure command object
            UpdateCommand.Connection = ThisConnect
            UpdateCommand.CommandText = SelectString

            ' After this the collection holds only the values added below, one for each
            ' placeholder.
            UpdateCommand.Parameters.Clear()

            'Member information
            UpdateCommand.Parameters.AddWithValue("Name", Trim(NF_FitRep.tbFName1.Text))
            UpdateCommand.Parameters.AddWithValue("Rate", Trim(NF_FitRep.tbFRate1.Text))
            UpdateCommand.Parameters.AddWithValue("Desig", Trim(NF_FitRep.tbFDesig1.Text))

            'SSN - clean up and save as text string of 9 numbers with no dashes
            FitRepSSN = Trim(Mid(NF_FitRep.tbFSSN1.Text, 1, 3)) & _
                        Trim(Mid(NF_FitRep.tbFSSN1.Text, 5, 2)) & _
                        Trim(Mid(NF_FitRep.tbFSSN1.Text, 8, 4))
            ' Characters 1-3, 5-6 and 8-11 are taken, which skips the dashes: "111-22-3333" gives
            ' "111223333" and is stored. Typed without dashes, "111223333" gives "111"+"23"+"33" =
            ' "1112333", seven characters, so null is stored instead.
            If Len(FitRepSSN) = 9 Then
                UpdateCommand.Parameters.AddWithValue("SSN", FitRepSSN)
            Else
                UpdateCommand.Parameters.AddWithValue("SSN", System.DBNull.Value)
            End If

            'Member status indicators
            If NF_FitRep.cbFActive.Checked Then
                'set Access yes/no control
                UpdateCommand.Parameters.AddWithValue("Active", -1)
            Else
                'set Access yes/no control
                UpdateCommand.Parameters.AddWithValue("Active", 0)
            End If
            ' Every yes/no column follows the same pattern: -1 when checked and 0 when not, never
            ' null.
            If NF_FitRep.cbFTAR.Checked Then
                UpdateCommand.Parameters.AddWithValue("TAR", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("TAR", 0)
            End If
            If NF_FitRep.cbFInactive.Checked Then
                UpdateCommand.Parameters.AddWithValue("Inactive", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("Inactive", 0)
            End If
            ' NF_fitrep and NF_FitRep are the same form, because Visual Basic names are not
            ' case-sensitive.
            If NF_fitrep.cbFATADSW.Checked Then
                UpdateCommand.Parameters.AddWithValue("ATADSW", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("ATADSW", 0)
            End If
            UpdateCommand.Parameters.AddWithValue("UIC", Trim(NF_fitrep.tbFUIC.Text))
            UpdateCommand.Parameters.AddWithValue("ShipStation", Trim(NF_fitrep.tbFShipStation.Text))
            ' The combo box's visible text is stored, trimmed, rather than a selected index.
            UpdateCommand.Parameters.AddWithValue("PromotionStatus", Trim(NF_FitRep.coFPromotionStatus.Text))

            'Fit rep indicators
            'Date Reported formatting is in "ShortDate" format
            If NF_FitRep.dteFDateReported.CustomFormat = " " Then
                ' A picker whose CustomFormat is a single space counts as holding no date, so null
                ' is stored; with any other format the picker's Value is stored, time part
                ' included.
                UpdateCommand.Parameters.AddWithValue("DateReported", System.DBNull.Value)
            Else
                UpdateCommand.Parameters.AddWithValue("DateReported", NF_fitrep.dteFDateReported.Value)
            End If
            If NF_FitRep.cbFPeriodic.Checked Then
                UpdateCommand.Parameters.AddWithValue("Periodic", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("Periodic", 0)
            End If
            If NF_FitRep.cbFDetInd.Checked Then
                UpdateCommand.Parameters.AddWithValue("DetInd", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("DetInd", 0)
            End If
            If NF_fitrep.cbFFrocking.Checked Then
                UpdateCommand.Parameters.AddWithValue("Frocking", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("Frocking", 0)
            End If
            If NF_FitRep.cbFSpecial.Checked Then
                UpdateCommand.Parameters.AddWithValue("Special", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("Special", 0)
            End If
            'Dates are in "ShortDate" format
            If NF_FitRep.dteFFromDate.CustomFormat = " " Then
                ' The same single-space test decides between null and the picker's value for both
                ' period dates.
                UpdateCommand.Parameters.AddWithValue("FromDate", System.DBNull.Value)
            Else
                UpdateCommand.Parameters.AddWithValue("FromDate", NF_FitRep.dteFFromDate.Value)
            End If
            If NF_FitRep.dteFToDate.CustomFormat = " " Then
                UpdateCommand.Parameters.AddWithValue("ToDate", System.DBNull.Value)
            Else
                UpdateCommand.Parameters.AddWithValue("ToDate", NF_FitRep.dteFToDate.Value)
            End If
            If NF_FitRep.cbFNOB.Checked Then
                UpdateCommand.Parameters.AddWithValue("NOB", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("NOB", 0)
            End If
            If NF_fitrep.cbFRegular.Checked Then
                UpdateCommand.Parameters.AddWithValue("Regular", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("Regular", 0)
            End If
            If NF_fitrep.cbFConcurrent.Checked Then
                UpdateCommand.Parameters.AddWithValue("Concurrent", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("Concurrent", 0)
            End If
            If NF_fitrep.cbFOpsCdr.Checked Then
                UpdateCommand.Parameters.AddWithValue("OpsCdr", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("OpsCdr", 0)
            End If
            ' Stored as typed text, trimmed; no numeric check is made.
            UpdateCommand.Parameters.AddWithValue("PhysicalReadiness", Trim(NF_FitRep.tbFPhysicalReadiness.Text))
            'Changed to point to the new ComboBox copy of
            'BilletSubcat values instead of the BilletSubcat text in Notes
            'textbox 08.26.09
            UpdateCommand.Parameters.AddWithValue("BilletSubcat", NF_FitRep.coFBilletSubcat.Text)

            'Reporting Senior information 
            UpdateCommand.Parameters.AddWithValue("ReportingSenior", Trim(NF_fitrep.tbFReportingSenior.Text))
            ' The reporting senior's text fields are trimmed and stored as strings; empty boxes
            ' store empty strings, not null.
            UpdateCommand.Parameters.AddWithValue("RSGrade", Trim(NF_fitrep.tbFRSGrade.Text))
            UpdateCommand.Parameters.AddWithValue("RSDesig", Trim(NF_fitrep.tbFRSDesig.Text))
            UpdateCommand.Parameters.AddWithValue("RSTitle", Trim(NF_FitRep.tbFRSTitle.Text))
            UpdateCommand.Parameters.AddWithValue("RSUIC", Trim(NF_FitRep.tbFRSUIC.Text))

            ' The reporting senior's SSN uses the same slicing and nine-character rule as the
            ' member's.
            FitRepSSNRS = Trim(Mid(NF_FitRep.tbFRSSSN.Text, 1, 3)) & _
                          Trim(Mid(NF_FitRep.tbFRSSSN.Text, 5, 2)) & _
                          Trim(Mid(NF_FitRep.tbFRSSSN.Text, 8, 4))
            If Len(FitRepSSNRS) = 9 Then
                UpdateCommand.Parameters.AddWithValue("RSSSN", FitRepSSNRS)
            Else
                UpdateCommand.Parameters.AddWithValue("RSSSN", System.DBNull.Value)
            End If


            'Performance information
            UpdateCommand.Parameters.AddWithValue("Achievements", NF_FitRep.tbFAchievements.Text)
            ' Achievements on the line above and Comments further down are stored exactly as
            ' typed, with no trimming, so leading spaces and trailing line breaks are kept.
            UpdateCommand.Parameters.AddWithValue("PrimaryDuty", Trim(NF_FitRep.tbFPrimaryDuty.Text))
            UpdateCommand.Parameters.AddWithValue("Duties", Trim(NF_FitRep.tbFDuties.Text))
            ' Taken from the combo box's text as a string, so whatever appears there is saved
            ' without being parsed as a date.
            UpdateCommand.Parameters.AddWithValue("DateCounseled", Trim(NF_FitRep.coFDateCounseled.Text))
            UpdateCommand.Parameters.AddWithValue("Counseler", Trim(NF_FitRep.tbFCounselor.Text))

            ' Each chain adds exactly one parameter, which keeps the positional count right. The
            ' first checked box in the order NOB, 1, 2, 3, 4, 5 wins: with cbFProf2 and cbFProf4
            ' both checked, 2 is stored. NOB stores 0, and no checked box stores null.
            If NF_FitRep.cbFProfNOB.Checked = True Then UpdateCommand.Parameters.AddWithValue("PROF", 0) _
            Else If NF_FitRep.cbFProf1.Checked = True Then UpdateCommand.Parameters.AddWithValue("PROF", 1) _
            Else If NF_FitRep.cbFProf2.Checked = True Then UpdateCommand.Parameters.AddWithValue("PROF", 2) _
            Else If NF_FitRep.cbFProf3.Checked = True Then UpdateCommand.Parameters.AddWithValue("PROF", 3) _
            Else If NF_FitRep.cbFProf4.Checked = True Then UpdateCommand.Parameters.AddWithValue("PROF", 4) _
            Else If NF_FitRep.cbFProf5.Checked = True Then UpdateCommand.Parameters.AddWithValue("PROF", 5) _
            Else UpdateCommand.Parameters.AddWithValue("PROF", System.DBNull.Value)
            ' Same ranking as PROF: the first checked box gives 0 for NOB or 1 to 5, and none
            ' gives null.
            If NF_FitRep.cbFEONOB.Checked = True Then UpdateCommand.Parameters.AddWithValue("EO", 0) _
            Else If NF_FitRep.cbFEO1.Checked = True Then UpdateCommand.Parameters.AddWithValue("EO", 1) _
            Else If NF_FitRep.cbFEO2.Checked = True Then UpdateCommand.Parameters.AddWithValue("EO", 2) _
            Else If NF_FitRep.cbFEO3.Checked = True Then UpdateCommand.Parameters.AddWithValue("EO", 3) _
            Else If NF_FitRep.cbFEO4.Checked = True Then UpdateCommand.Parameters.AddWithValue("EO", 4) _
            Else If NF_FitRep.cbFEO5.Checked = True Then UpdateCommand.Parameters.AddWithValue("EO", 5) _
            Else UpdateCommand.Parameters.AddWithValue("EO", System.DBNull.Value)
            ' Same first-checked-wins mapping for MIL.
            If NF_FitRep.cbFMILNOB.Checked = True Then UpdateCommand.Parameters.AddWithValue("MIL", 0) _
            Else If NF_FitRep.cbFMIL1.Checked = True Then UpdateCommand.Parameters.AddWithValue("MIL", 1) _
            Else If NF_FitRep.cbFMIL2.Checked = True Then UpdateCommand.Parameters.AddWithValue("MIL", 2) _
            Else If NF_FitRep.cbFMIL3.Checked = True Then UpdateCommand.Parameters.AddWithValue("MIL", 3) _
            Else If NF_FitRep.cbFMIL4.Checked = True Then UpdateCommand.Parameters.AddWithValue("MIL", 4) _
            Else If NF_FitRep.cbFMIL5.Checked = True Then UpdateCommand.Parameters.AddWithValue("MIL", 5) _
            Else UpdateCommand.Parameters.AddWithValue("MIL", System.DBNull.Value)
            ' Same first-checked-wins mapping for TEAM.
            If NF_FitRep.cbFTeamNOB.Checked = True Then UpdateCommand.Parameters.AddWithValue("TEAM", 0) _
            Else If NF_FitRep.cbFTeam1.Checked = True Then UpdateCommand.Parameters.AddWithValue("TEAM", 1) _
            Else If NF_FitRep.cbFTeam2.Checked = True Then UpdateCommand.Parameters.AddWithValue("TEAM", 2) _
            Else If NF_FitRep.cbFTeam3.Checked = True Then UpdateCommand.Parameters.AddWithValue("TEAM", 3) _
            Else If NF_FitRep.cbFTeam4.Checked = True Then UpdateCommand.Parameters.AddWithValue("TEAM", 4) _
            Else If NF_FitRep.cbFTeam5.Checked = True Then UpdateCommand.Parameters.AddWithValue("TEAM", 5) _
            Else UpdateCommand.Parameters.AddWithValue("TEAM", System.DBNull.Value)
            ' Same first-checked-wins mapping for MIS.
            If NF_FitRep.cbFMISNOB.Checked = True Then UpdateCommand.Parameters.AddWithValue("MIS", 0) _
            Else If NF_FitRep.cbFMIS1.Checked = True Then UpdateCommand.Parameters.AddWithValue("MIS", 1) _
            Else If NF_FitRep.cbFMIS2.Checked = True Then UpdateCommand.Parameters.AddWithValue("MIS", 2) _
            Else If NF_FitRep.cbFMIS3.Checked = True Then UpdateCommand.Parameters.AddWithValue("MIS", 3) _
            Else If NF_FitRep.cbFMIS4.Checked = True Then UpdateCommand.Parameters.AddWithValue("MIS", 4) _
            Else If NF_FitRep.cbFMIS5.Checked = True Then UpdateCommand.Parameters.AddWithValue("MIS", 5) _
            Else UpdateCommand.Parameters.AddWithValue("MIS", System.DBNull.Value)
            ' Same first-checked-wins mapping for LEAD.
            If NF_FitRep.cbFLeadNOB.Checked = True Then UpdateCommand.Parameters.AddWithValue("LEAD", 0) _
            Else If NF_FitRep.cbFLead1.Checked = True Then UpdateCommand.Parameters.AddWithValue("LEAD", 1) _
            Else If NF_FitRep.cbFLead2.Checked = True Then UpdateCommand.Parameters.AddWithValue("LEAD", 2) _
            Else If NF_FitRep.cbFLead3.Checked = True Then UpdateCommand.Parameters.AddWithValue("LEAD", 3) _
            Else If NF_FitRep.cbFLead4.Checked = True Then UpdateCommand.Parameters.AddWithValue("LEAD", 4) _
            Else If NF_fitrep.cbFLead5.Checked = True Then UpdateCommand.Parameters.AddWithValue("LEAD", 5) _
            Else UpdateCommand.Parameters.AddWithValue("LEAD", System.DBNull.Value)
            ' Same first-checked-wins mapping for TAC, the last of the seven rating groups.
            If NF_fitrep.cbFTACNOB.Checked = True Then UpdateCommand.Parameters.AddWithValue("TAC", 0) _
            Else If NF_FitRep.cbFTAC1.Checked = True Then UpdateCommand.Parameters.AddWithValue("TAC", 1) _
            Else If NF_FitRep.cbFTAC2.Checked = True Then UpdateCommand.Parameters.AddWithValue("TAC", 2) _
            Else If NF_FitRep.cbFTAC3.Checked = True Then UpdateCommand.Parameters.AddWithValue("TAC", 3) _
            Else If NF_FitRep.cbFTAC4.Checked = True Then UpdateCommand.Parameters.AddWithValue("TAC", 4) _
            Else If NF_FitRep.cbFTAC5.Checked = True Then UpdateCommand.Parameters.AddWithValue("TAC", 5) _
            Else UpdateCommand.Parameters.AddWithValue("TAC", System.DBNull.Value)

            ' Trimmed first, then cut to at most 20 characters: a 25-character entry keeps its
            ' first 20, and an empty box stores an empty string.
            UpdateCommand.Parameters.AddWithValue("RecommendA", Mid(Trim(NF_fitrep.tbFRecommendA.Text), 1, 20))
            UpdateCommand.Parameters.AddWithValue("RecommendB", Mid(Trim(NF_fitrep.tbFRecommendB.Text), 1, 20))
            UpdateCommand.Parameters.AddWithValue("CommentsPitch", Trim(NF_FitRep.coFCommentsPitch.Text))
            ' Free-text comments are saved untrimmed.
            UpdateCommand.Parameters.AddWithValue("Comments", NF_FitRep.tbFComments.Text)

            ' Maps the promotion boxes to NOB 0, SP 1, Prog 2, Prom 3, MP 4 and EP 5, checked in
            ' that order, so the earliest checked box decides; with none checked, null is stored.
            If NF_FitRep.cbFPromRecNOB.Checked = True Then UpdateCommand.Parameters.AddWithValue("PromotionRecom", 0) _
            Else If NF_FitRep.cbFPromRecSP.Checked = True Then UpdateCommand.Parameters.AddWithValue("PromotionRecom", 1) _
            Else If NF_FitRep.cbFPromRecProg.Checked = True Then UpdateCommand.Parameters.AddWithValue("PromotionRecom", 2) _
            Else If NF_FitRep.cbFPromRecProm.Checked = True Then UpdateCommand.Parameters.AddWithValue("PromotionRecom", 3) _
            Else If NF_FitRep.cbFPromRecMP.Checked = True Then UpdateCommand.Parameters.AddWithValue("PromotionRecom", 4) _
            Else If NF_FitRep.cbFPromRecEP.Checked = True Then UpdateCommand.Parameters.AddWithValue("PromotionRecom", 5) _
            Else UpdateCommand.Parameters.AddWithValue("PromotionRecom", System.DBNull.Value)
            UpdateCommand.Parameters.AddWithValue("RSAddress", Trim(NF_FitRep.tbFRSAddress.Text))
            ' StatementYes and StatementNo are separate flags, so each is saved from its own box
            ' and both may be -1 or both 0.
            If NF_FitRep.cbFStatementYes.Checked Then
                UpdateCommand.Parameters.AddWithValue("StatementYes", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("StatementYes", 0)
            End If
            If NF_FitRep.cbFStatementNo.Checked Then
                UpdateCommand.Parameters.AddWithValue("StatementNo", -1)
            Else
                UpdateCommand.Parameters.AddWithValue("StatementNo", 0)
            End If
            UpdateCommand.Parameters.AddWithValue("RSInfo", Trim(NF_FitRep.tbFRSInfo.Text))
            ' These five summary values are also reused, read again from the same text boxes, by
            ' the folder update below.
            UpdateCommand.Parameters.AddWithValue("SummarySP", Trim(NF_FitRep.tbFSummarySP.Text))
            UpdateCommand.Parameters.AddWithValue("SummaryProg", Trim(NF_FitRep.tbFSummaryProg.Text))
            UpdateCommand.Parameters.AddWithValue("SummaryProm", Trim(NF_FitRep.tbFSummaryProm.Text))
            UpdateCommand.Parameters.AddWithValue("SummaryMP", Trim(NF_FitRep.tbFSummaryMP.Text))
            UpdateCommand.Parameters.AddWithValue("SummaryEP", Trim(NF_FitRep.tbFSummaryEP.Text))

            'Open data connection and execute
            Try
            ' Open sits inside Try, so the Finally block closes the connection even if Open,
            ' either ExecuteNonQuery or a CInt conversion throws; the exception still propagates
            ' to the caller.
            ThisConnect.Open()
            UpdateCommand.ExecuteNonQuery()

            ' Only when auto-summary is checked are the current summary values pushed to the other
            ' reports in the selected folder.
            If NF_FitRep.AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked Then
                Dim FolderChildUpdateCommand As New OleDbCommand
                Dim FolderChildUpdateString As String
                'Update the summary information on the children of this folder (if there is one)
                FolderChildUpdateString = "UPDATE Reports SET SummarySP=?, SummaryProg=?, SummaryProm=?, SummaryMP=?, SummaryEP=? WHERE Parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "'"

                'Configure command object
                FolderChildUpdateCommand.Connection = ThisConnect
                ' The folder id is built into the text after CInt: a selection of 12 matches rows
                ' whose Parent is 'a 12'. A non-numeric selection throws here, after the main
                ' update has already run.
                FolderChildUpdateCommand.CommandText = FolderChildUpdateString

                ' Leaves only the five summary values, in the order of their placeholders.
                FolderChildUpdateCommand.Parameters.Clear()

                'Summary information
                FolderChildUpdateCommand.Parameters.AddWithValue("SummarySP", Trim(NF_FitRep.tbFSummarySP.Text))
                ' Trimmed the same way as in the main update, so parent and children end up with
                ' identical text.
                FolderChildUpdateCommand.Parameters.AddWithValue("SummaryProg", Trim(NF_FitRep.tbFSummaryProg.Text))
                FolderChildUpdateCommand.Parameters.AddWithValue("SummaryProm", Trim(NF_FitRep.tbFSummaryProm.Text))
                FolderChildUpdateCommand.Parameters.AddWithValue("SummaryMP", Trim(NF_FitRep.tbFSummaryMP.Text))
                FolderChildUpdateCommand.Parameters.AddWithValue("SummaryEP", Trim(NF_FitRep.tbFSummaryEP.Text))

                ' Runs on the connection already opened for the main update; if the folder has no
                ' child rows it changes nothing and raises no error.
                FolderChildUpdateCommand.ExecuteNonQuery()
            End If

            Finally
            'Close data connection
            ThisConnect.Close()
            ' Dispose follows Close, so the connection object is not used again after this point.
            ThisConnect.Dispose()
            End Try
        End If
        ' Runs on both paths; when the Update branch was skipped, ThisConnect was never assigned
        ' and is already Nothing.
        ThisConnect = Nothing
    End Sub
End Module
