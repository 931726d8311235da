' Fills the NF_FitRep form from one row of the Folders table of an OLE DB database whose provider
' and path come from application settings. The report id is turned into an integer and placed in a
' SELECT, then a data reader walks the matching rows and copies each column into its text box,
' check box, date picker or combo box. Five summary boxes are copied from NF_Main rather than the
' database, so NF_Main must already hold those values. The connection and reader are closed in a
' Finally block whether or not loading throws.
Imports System.Data.OleDb

Module Procedures
    ''' <summary>
    ''' RptId must trim to a whole number, since CInt converts it before any connection opens; for
    ''' example " 12 " becomes 12. Both NF_FitRep and NF_Main are used through their VB default form
    ''' instances.
    ''' </summary>
    Public Sub LoadFitRepFromTemplate(ByVal RptId As String)
        'Module to load FitRep Data from DB
        Dim sCn As String
        Dim sSQL As String
        Dim Cn As OleDbConnection
        Dim Cmd As New OleDbCommand
        Dim Rs As OleDbDataReader = Nothing

        ' With no database path set, the whole load is skipped and the form keeps its current
        ' contents.
        If Len(My.Settings.DBPath) > 0 Then     'If db path is present then
            ' Gives a string of the form "Provider=<DBProvider>;Data Source=<DBPath>"; the
            ' trailing empty string adds nothing.
            sCn = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath & ""

            ' Continuing the example, RptId " 12 " yields "Select * from Folders where FolderId =
            ' 12". A value that cannot convert, such as "abc", throws here, before the Try, so no
            ' connection is made.
            sSQL = "Select * from Folders where FolderId = " & CInt(Trim(RptId))

            'Open Connection
            Cn = New OleDbConnection(sCn)
            ' Everything from Open onward sits in the Try so the Finally block can release the
            ' reader and connection on failure as well as on success.
            Try
            Cn.Open()

            Cmd.Connection = Cn
            Cmd.CommandText = sSQL

            'Assign First Database Record to Recordset
            Rs = Cmd.ExecuteReader()

            ' Each row read overwrites the controls, so if more than one row matched, the last
            ' row's values remain; if none matched, the form is left as it was.
            While Rs.Read()
                ' Text columns are copied only when not null; a null column leaves the control's
                ' earlier text in place rather than clearing it.
                If Not IsDBNull(Rs.Item("name")) Then
                    ' Name, rate, designator and SSN each feed two text boxes, so both copies show
                    ' the same stored value.
                    NF_FitRep.tbFName1.Text = Rs.Item("name")
                    NF_FitRep.tbFName2.Text = Rs.Item("name")
                End If
                If Not IsDBNull(Rs.Item("rate")) Then
                    NF_FitRep.tbFRate1.Text = Rs.Item("rate")
                    NF_FitRep.tbFRate2.Text = Rs.Item("rate")
                End If
                If Not IsDBNull(Rs.Item("desig")) Then
                    NF_FitRep.tbFDesig1.Text = Rs.Item("desig")
                    NF_FitRep.tbFDesig2.Text = Rs.Item("desig")
                End If
                If Not IsDBNull(Rs.Item("ssn")) Then
                    NF_FitRep.tbFSSN1.Text = Rs.Item("ssn")
                    NF_FitRep.tbFSSN2.Text = Rs.Item("ssn")
                End If
                ' Flag columns are compared with -1, the number VB gives True when converted; any
                ' other value unchecks the box, so each flag box is set on every row read, unlike
                ' the text fields, which may be left untouched.
                If Rs.Item("active") = -1 Then
                    NF_FitRep.cbFActive.Checked = True
                Else
                    NF_FitRep.cbFActive.Checked = False
                End If
                If Rs.Item("tar") = -1 Then
                    NF_FitRep.cbFTAR.Checked = True
                Else
                    NF_FitRep.cbFTAR.Checked = False
                End If
                If Rs.Item("inactive") = -1 Then
                    NF_FitRep.cbFInactive.Checked = True
                Else
                    NF_FitRep.cbFInactive.Checked = False
                End If
                If Rs.Item("atadsw") = -1 Then
                    NF_FitRep.cbFATADSW.Checked = True
                Else
                    NF_FitRep.cbFATADSW.Checked = False
                End If
                If Not IsDBNull(Rs.Item("uic")) Then
                    ' The null test uses "uic" and the read uses "UIC"; the reader's name lookup
                    ' falls back to a case-insensitive match, so both find the same column.
                    NF_FitRep.tbFUIC.Text = Rs.Item("UIC")
                End If
                If Not IsDBNull(Rs.Item("shipstation")) Then
                    NF_FitRep.tbFShipStation.Text = Rs.Item("shipstation")
                End If
                If Not IsDBNull(Rs.Item("promotionstatus")) Then
                    ' Promotion status goes into the combo box through its Text property, the same
                    ' way as billet subcategory and comments pitch further down.
                    NF_FitRep.coFPromotionStatus.Text = Rs.Item("promotionstatus")
                End If
                If Not IsDBNull(Rs.Item("datereported")) Then
                    ' The custom format shows a two-digit year, abbreviated month name and
                    ' two-digit day. The stored value passes through CDate before reaching the
                    ' picker.
                    NF_FitRep.dteFDateReported.CustomFormat = "yyMMMdd"
                    NF_FitRep.dteFDateReported.Value = CDate(Rs.Item("datereported"))
                End If
                If Rs.Item("periodic") = -1 Then
                    NF_FitRep.cbFPeriodic.Checked = True
                Else
                    NF_FitRep.cbFPeriodic.Checked = False
                End If
                If Rs.Item("detind") = -1 Then
                    NF_FitRep.cbFDetInd.Checked = True
                Else
                    NF_FitRep.cbFDetInd.Checked = False
                End If
                If Rs.Item("frocking") = -1 Then
                    NF_FitRep.cbFFrocking.Checked = True
                Else
                    NF_FitRep.cbFFrocking.Checked = False
                End If
                If Rs.Item("special") = -1 Then
                    NF_FitRep.cbFSpecial.Checked = True
                Else
                    NF_FitRep.cbFSpecial.Checked = False
                End If
                ' From and to dates follow the same pattern as date reported; a null column leaves
                ' the picker's previous value and format unchanged.
                If Not IsDBNull(Rs.Item("fromdate")) Then
                    NF_FitRep.dteFFromDate.CustomFormat = "yyMMMdd"
                    NF_FitRep.dteFFromDate.Value = CDate(Rs.Item("fromdate"))
                End If
                If Not IsDBNull(Rs.Item("todate")) Then
                    NF_FitRep.dteFToDate.CustomFormat = "yyMMMdd"
                    NF_FitRep.dteFToDate.Value = CDate(Rs.Item("todate"))
                End If
                If Rs.Item("nob") = -1 Then
                    NF_FitRep.cbFNOB.Checked = True
                Else
                    NF_FitRep.cbFNOB.Checked = False
                End If
                If Rs.Item("regular") = -1 Then
                    NF_FitRep.cbFRegular.Checked = True
                Else
                    NF_FitRep.cbFRegular.Checked = False
                End If
                If Rs.Item("concurrent") = -1 Then
                    NF_FitRep.cbFConcurrent.Checked = True
                Else
                    NF_FitRep.cbFConcurrent.Checked = False
                End If
                If Rs.Item("opscdr") = -1 Then
                    NF_FitRep.cbFOpsCdr.Checked = True
                Else
                    NF_FitRep.cbFOpsCdr.Checked = False
                End If
                If Not IsDBNull(Rs.Item("physicalreadiness")) Then
                    NF_FitRep.tbFPhysicalReadiness.Text = Rs.Item("physicalreadiness")
                End If
                If Not IsDBNull(Rs.Item("billetsubcat")) Then
                    NF_FitRep.coFBilletSubcat.Text = Rs.Item("billetsubcat")
                End If
                If Not IsDBNull(Rs.Item("reportingsenior")) Then
                    NF_FitRep.tbFReportingSenior.Text = Rs.Item("reportingsenior")
                End If
                If Not IsDBNull(Rs.Item("rsgrade")) Then
                    NF_FitRep.tbFRSGrade.Text = Rs.Item("rsgrade")
                End If
                If Not IsDBNull(Rs.Item("rsdesig")) Then
                    NF_FitRep.tbFRSDesig.Text = Rs.Item("rsdesig")
                End If
                If Not IsDBNull(Rs.Item("rstitle")) Then
                    NF_FitRep.tbFRSTitle.Text = Rs.Item("rstitle")
                End If
                If Not IsDBNull(Rs.Item("rsuic")) Then
                    NF_FitRep.tbFRSUIC.Text = Rs.Item("rsuic")
                End If
                If Not IsDBNull(Rs.Item("rsssn")) Then
                    NF_FitRep.tbFRSSSN.Text = Rs.Item("rsssn")
                End If
                If Not IsDBNull(Rs.Item("achievements")) Then
                    NF_FitRep.tbFAchievements.Text = Rs.Item("achievements")
                End If
                If Not IsDBNull(Rs.Item("primaryduty")) Then
                    NF_FitRep.tbFPrimaryDuty.Text = Rs.Item("primaryduty")
                End If
                If Not IsDBNull(Rs.Item("duties")) Then
                    ' Stored duties are trimmed and then prefixed with 21 spaces, so leading
                    ' spaces saved with earlier text do not pile up on reload; "Led team" becomes
                    ' 29 characters. The caret is then put at index 20, inside the padding.
                    NF_FitRep.tbFDuties.Text = Space(21) + Trim(Rs.Item("duties"))
                    NF_FitRep.tbFDuties.SelectionStart = 20
                End If
                If Not IsDBNull(Rs.Item("datecounseled")) Then
                    ' Date counseled is placed as plain text into a combo box, not converted to a
                    ' date.
                    NF_FitRep.coFDateCounseled.Text = Rs.Item("datecounseled")
                End If
                If Not IsDBNull(Rs.Item("counseler")) Then
                    NF_FitRep.tbFCounselor.Text = Rs.Item("counseler")
                End If
                ' Ratings 0 to 5 each check one box, 0 going to the NOB box and 1 to 5 to the
                ' numbered boxes; for example a stored 3 checks cbFProf3. No box is unchecked
                ' here, and any other value checks nothing, so the remaining boxes keep whatever
                ' state they had. The same scheme repeats for the eo, mil, team, mis, lead and tac
                ' columns below.
                If Not IsDBNull(Rs.Item("prof")) Then
                    If Rs.Item("prof") = 0 Then
                        NF_FitRep.cbFProfNOB.Checked = True
                    ElseIf Rs.Item("prof") = 1 Then
                        NF_FitRep.cbFProf1.Checked = True
                    ElseIf Rs.Item("prof") = 2 Then
                        NF_FitRep.cbFProf2.Checked = True
                    ElseIf Rs.Item("prof") = 3 Then
                        NF_FitRep.cbFProf3.Checked = True
                    ElseIf Rs.Item("prof") = 4 Then
                        NF_FitRep.cbFProf4.Checked = True
                    ElseIf Rs.Item("prof") = 5 Then
                        NF_FitRep.cbFProf5.Checked = True
                    End If
                End If
                If Not IsDBNull(Rs.Item("eo")) Then
                    If Rs.Item("eo") = 0 Then
                        NF_FitRep.cbFEONOB.Checked = True
                    ElseIf Rs.Item("eo") = 1 Then
                        NF_FitRep.cbFEO1.Checked = True
                    ElseIf Rs.Item("eo") = 2 Then
                        NF_FitRep.cbFEO2.Checked = True
                    ElseIf Rs.Item("eo") = 3 Then
                        NF_FitRep.cbFEO3.Checked = True
                    ElseIf Rs.Item("eo") = 4 Then
                        NF_FitRep.cbFEO4.Checked = True
                    ElseIf Rs.Item("eo") = 5 Then
                        NF_FitRep.cbFEO5.Checked = True
                    End If
                End If
                If Not IsDBNull(Rs.Item("mil")) Then
                    If Rs.Item("mil") = 0 Then
                        NF_FitRep.cbFMILNOB.Checked = True
                    ElseIf Rs.Item("mil") = 1 Then
                        NF_FitRep.cbFMIL1.Checked = True
                    ElseIf Rs.Item("mil") = 2 Then
                        NF_FitRep.cbFMIL2.Checked = True
                    ElseIf Rs.Item("mil") = 3 Then
                        NF_FitRep.cbFMIL3.Checked = True
                    ElseIf Rs.Item("mil") = 4 Then
                        NF_FitRep.cbFMIL4.Checked = True
                    ElseIf Rs.Item("mil") = 5 Then
                        NF_FitRep.cbFMIL5.Checked = True
                    End If
                End If
                If Not IsDBNull(Rs.Item("team")) Then
                    If Rs.Item("team") = 0 Then
                        NF_FitRep.cbFTeamNOB.Checked = True
                    ElseIf Rs.Item("team") = 1 Then
                        NF_FitRep.cbFTeam1.Checked = True
                    ElseIf Rs.Item("team") = 2 Then
                        NF_FitRep.cbFTeam2.Checked = True
                    ElseIf Rs.Item("team") = 3 Then
                        NF_FitRep.cbFTeam3.Checked = True
                    ElseIf Rs.Item("team") = 4 Then
                        NF_FitRep.cbFTeam4.Checked = True
                    ElseIf Rs.Item("team") = 5 Then
                        NF_FitRep.cbFTeam5.Checked = True
                    End If
                End If
                If Not IsDBNull(Rs.Item("mis")) Then
                    If Rs.Item("mis") = 0 Then
                        NF_FitRep.cbFMISNOB.Checked = True
                    ElseIf Rs.Item("mis") = 1 Then
                        NF_FitRep.cbFMIS1.Checked = True
                    ElseIf Rs.Item("mis") = 2 Then
                        NF_FitRep.cbFMIS2.Checked = True
                    ElseIf Rs.Item("mis") = 3 Then
                        NF_FitRep.cbFMIS3.Checked = True
                    ElseIf Rs.Item("mis") = 4 Then
                        NF_FitRep.cbFMIS4.Checked = True
                    ElseIf Rs.Item("mis") = 5 Then
                        NF_FitRep.cbFMIS5.Checked = True
                    End If
                End If
                If Not IsDBNull(Rs.Item("lead")) Then
                    If Rs.Item("lead") = 0 Then
                        NF_FitRep.cbFLeadNOB.Checked = True
                    ElseIf Rs.Item("lead") = 1 Then
                        NF_FitRep.cbFLead1.Checked = True
                    ElseIf Rs.Item("lead") = 2 Then
                        NF_FitRep.cbFLead2.Checked = True
                    ElseIf Rs.Item("lead") = 3 Then
                        NF_FitRep.cbFLead3.Checked = True
                    ElseIf Rs.Item("lead") = 4 Then
                        NF_FitRep.cbFLead4.Checked = True
                    ElseIf Rs.Item("lead") = 5 Then
                        NF_FitRep.cbFLead5.Checked = True
                    End If
                End If
                If Not IsDBNull(Rs.Item("tac")) Then
                    If Rs.Item("tac") = 0 Then
                        NF_FitRep.cbFTACNOB.Checked = True
                    ElseIf Rs.Item("tac") = 1 Then
                        NF_FitRep.cbFTAC1.Checked = True
                    ElseIf Rs.Item("tac") = 2 Then
                        NF_FitRep.cbFTAC2.Checked = True
                    ElseIf Rs.Item("tac") = 3 Then
                        NF_FitRep.cbFTAC3.Checked = True
                    ElseIf Rs.Item("tac") = 4 Then
                        NF_FitRep.cbFTAC4.Checked = True
                    ElseIf Rs.Item("tac") = 5 Then
                        NF_FitRep.cbFTAC5.Checked = True
                    End If
                End If
                ' Recommendation, comment and reporting-senior text below follow the null-skip
                ' rule used for the earlier text fields.
                If Not IsDBNull(Rs.Item("recommenda")) Then
                    NF_FitRep.tbFRecommendA.Text = Rs.Item("recommenda")
                End If
                If Not IsDBNull(Rs.Item("recommendb")) Then
                    NF_FitRep.tbFRecommendB.Text = Rs.Item("recommendb")
                End If
                If Not IsDBNull(Rs.Item("commentspitch")) Then
                    NF_FitRep.coFCommentsPitch.Text = Rs.Item("commentspitch")
                End If
                If Not IsDBNull(Rs.Item("comments")) Then
                    NF_FitRep.tbFComments.Text = Rs.Item("comments")
                End If

                ' These five summary boxes come from NF_Main's promotion text boxes, not from the
                ' row, and are copied again for every row read.
                NF_FitRep.tbFSummarySP.Text = NF_Main.tbPromSP.Text
                NF_FitRep.tbFSummaryProg.Text = NF_Main.tbPromPG.Text
                NF_FitRep.tbFSummaryProm.Text = NF_Main.tbPromPM.Text
                NF_FitRep.tbFSummaryMP.Text = NF_Main.tbPromMP.Text
                NF_FitRep.tbFSummaryEP.Text = NF_Main.tbPromEP.Text
                ' Codes 1 to 5 map in order to SP, Prog, Prom, MP and EP, matching the five
                ' summary boxes just filled, and 0 maps to NOB; as with the ratings, nothing is
                ' unchecked here.
                If Not IsDBNull(Rs.Item("PromotionRecom")) Then
                    If Rs.Item("PromotionRecom") = 0 Then
                        NF_FitRep.cbFPromRecNOB.Checked = True
                    ElseIf Rs.Item("PromotionRecom") = 1 Then
                        NF_FitRep.cbFPromRecSP.Checked = True
                    ElseIf Rs.Item("PromotionRecom") = 2 Then
                        NF_FitRep.cbFPromRecProg.Checked = True
                    ElseIf Rs.Item("PromotionRecom") = 3 Then
                        NF_FitRep.cbFPromRecProm.Checked = True
                    ElseIf Rs.Item("PromotionRecom") = 4 Then
                        NF_FitRep.cbFPromRecMP.Checked = True
                    ElseIf Rs.Item("PromotionRecom") = 5 Then
                        NF_FitRep.cbFPromRecEP.Checked = True
                    End If
                End If
                If Not IsDBNull(Rs.Item("rsaddress")) Then
                    NF_FitRep.tbFRSAddress.Text = Rs.Item("rsaddress")
                End If
                ' StatementYes and statementno are read separately, so both boxes can end up
                ' checked, or both unchecked, depending on the two stored flags.
                If Rs.Item("StatementYes") = -1 Then
                    NF_FitRep.cbFStatementYes.Checked = True
                Else
                    NF_FitRep.cbFStatementYes.Checked = False
                End If
                If Rs.Item("statementno") = -1 Then
                    NF_FitRep.cbFStatementNo.Checked = True
                Else
                    NF_FitRep.cbFStatementNo.Checked = False
                End If
                If Not IsDBNull(Rs.Item("rsinfo")) Then
                    NF_FitRep.tbFRSInfo.Text = Rs.Item("rsinfo")
                End If
                ' The AutoSummary flag drives the check state of the form's menu item rather than
                ' a check box, using the same -1 test as the other flags.
                If Rs.Item("AutoSummary") = -1 Then
                    NF_FitRep.AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked
                Else
                    NF_FitRep.AutoSummaryToolStripMenuItem.CheckState = CheckState.Unchecked
                End If
            End While
            Finally
            ' The reader is still Nothing when Open or ExecuteReader threw, hence the test before
            ' closing it.
            If Rs IsNot Nothing Then Rs.Close() 'Close the recordset 
            ' Close then Dispose releases the connection whether the loop finished or an exception
            ' is passing up to the caller.
            Cn.Close()
            Cn.Dispose()
            End Try
        End If
        ' Clears the local reference after the If; it runs even when the path was empty and no
        ' connection was created.
        Cn = Nothing
    End Sub

End Module
