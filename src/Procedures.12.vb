Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.PowerPacks


Partial Module Procedures


    ''' <summary>
    ''' Fills the NF_Template screen from the Folders row whose FolderID matches FolderId, then
    ''' switches the screen to update mode. If no database path is configured, nothing is read and
    ''' ScreenAction keeps its current value.
    ''' </summary>
    Public Sub LoadTemplateForm(ByVal FolderId As String)
        ' Holds the OLE DB connection string, which is built only inside the DBPath check, so it
        ' stays unset when no path is configured.
        Dim strConnection As String
        ' The command is created even when DBPath is empty, but it is bound to a connection and
        ' run only inside the DBPath branch.
        Dim cmdDB As New OleDb.OleDbCommand
        ' Assigned only inside the DBPath branch, and set to Nothing by the last line on both
        ' paths.
        Dim cnDB As OleDb.OleDbConnection
        ' The reader is forward-only: each Read call moves to the next row of the Folders query
        ' and returns False once the rows run out.
        Dim rdDB As System.Data.OleDb.OleDbDataReader

        ' An empty DBPath skips the whole load, including the switch to update mode below.
        If Len(My.Settings.DBPath) > 0 Then
            ' The two settings are joined exactly as stored. For example, a provider setting of P
            ' and a path setting of D give "Provider=P;Data Source=D". Any further connection
            ' options would have to be added to this string.
            strConnection = "Provider=" & My.Settings.DBProvider & ";" & _
                    "Data Source=" & My.Settings.DBPath

            ' CInt throws if the trimmed FolderId is empty or not numeric, so callers must pass a
            ' numeric id. Only the converted integer goes into the SQL text.
            Dim strSQL As String = "Select * from Folders where FolderID = " & CInt(Trim(FolderId))
            ' No exception handler surrounds this code. A failure to open or query goes up to the
            ' caller, and ScreenAction keeps its old value because the last step is never reached.
            cnDB = New OleDb.OleDbConnection(strConnection)
            ' Open throws if the provider named in settings is not available or the file at DBPath
            ' cannot be opened.
            cnDB.Open()
            ' The command must be bound to an open connection before ExecuteReader is called, or
            ' executing it throws.
            cmdDB.Connection = cnDB
            cmdDB.CommandText = strSQL

            ' Runs the Select built above. Because FolderID went through Trim and CInt, an
            ' argument of " 12 " becomes 12 and the text reads "Select * from Folders where
            ' FolderID = 12".
            rdDB = cmdDB.ExecuteReader()
            ' FolderID is expected to match one row. With several matches, each row overwrites the
            ' controls and the last one read wins. With none, the loop never runs, the controls
            ' keep what they held, and the screen still goes into update mode below.
            While rdDB.Read()
                ' A null column leaves the control untouched, so text from a folder loaded earlier
                ' stays on screen for any field that is null here.
                If Not IsDBNull(rdDB("foldername")) Then NF_Template.tbTFolderName.Text = rdDB("foldername")
                ' Each column is looked up by name on every access. A name missing from Folders
                ' throws before the null check can act.
                If Not IsDBNull(rdDB("name")) Then NF_Template.tbTName.Text = rdDB("name")
                ' The reader returns an Object, and assigning it to Text converts it to a string
                ' under the current culture. A numeric rate of 3.5 may show as "3,5" where the
                ' culture uses a comma separator.
                If Not IsDBNull(rdDB("rate")) Then NF_Template.tbTRate.Text = rdDB("rate")
                If Not IsDBNull(rdDB("desig")) Then NF_Template.tbTDesig.Text = rdDB("desig")
                ' Whatever the ssn column holds is shown unchanged, with no formatting applied
                ' here.
                If Not IsDBNull(rdDB("ssn")) Then NF_Template.tbTSSN.Text = rdDB("ssn")
                ' These yes/no columns are compared without a null check, so they must always hold
                ' a value. Only -1 (the stored True) ticks the box; any other value clears it.
                If rdDB("active") = -1 Then
                    ' A yes/no column comes back as a Boolean, and VB converts True to -1 for the
                    ' comparison, which is why True ticks the box.
                    NF_Template.cbTActive.Checked = True
                Else
                    NF_Template.cbTActive.Checked = False
                End If
                ' tar uses the same -1 test as active, and False, which converts to 0, clears the
                ' box.
                If rdDB("tar") = -1 Then
                    NF_Template.cbTTAR.Checked = True
                Else
                    NF_Template.cbTTAR.Checked = False
                End If

                ' Each flag is set only from its own column, and nothing here stops active and
                ' inactive from both being ticked.
                If rdDB("inactive") = -1 Then
                    NF_Template.cbTInactive.Checked = True
                Else
                    NF_Template.cbTInactive.Checked = False
                End If

                ' The explicit Else clears any tick left by a folder loaded earlier, unlike the
                ' text fields, which keep old text on null.
                If rdDB("atadsw") = -1 Then
                    NF_Template.cbTATADSW.Checked = True
                Else
                    NF_Template.cbTATADSW.Checked = False
                End If

                ' The null check uses "uic" and the read uses "UIC". The reader falls back to a
                ' case-insensitive name lookup, so both refer to the same column.
                If Not IsDBNull(rdDB("uic")) Then NF_Template.tbTUIC.Text = rdDB("UIC")
                ' Plain text field, where a null keeps the previous folder's value.
                If Not IsDBNull(rdDB("shipstation")) Then NF_Template.tbTShipStation.Text = rdDB("shipstation")
                ' The combo box is filled through its Text property rather than by choosing an
                ' item index, so the stored string itself is what is set.
                If Not IsDBNull(rdDB("promotionstatus")) Then NF_Template.coTPromotionStatus.Text = rdDB("promotionstatus")
                ' Only a non-null date changes the picker's format and value. With a null, the
                ' picker keeps both its earlier value and its earlier format.
                If Not IsDBNull(rdDB("datereported")) Then
                    ' Displays dates as two-digit year, short month name, then day; for example, 7
                    ' March 2015 shows as 15Mar07.
                    NF_Template.dteTDateReported.CustomFormat = "yyMMMdd"
                    ' The stored date must lie within the picker's MinDate and MaxDate range, or
                    ' the assignment throws.
                    NF_Template.dteTDateReported.Value = rdDB("datereported")
                End If
                ' periodic, detind, frocking and special below each use the same -1 rule, and each
                ' box is cleared when its column is not True.
                If rdDB("periodic") = -1 Then
                    NF_Template.cbTPeriodic.Checked = True
                Else
                    NF_Template.cbTPeriodic.Checked = False
                End If

                ' Same pattern as periodic, with its own column and its own box.
                If rdDB("detind") = -1 Then
                    NF_Template.cbTDetInd.Checked = True
                Else
                    NF_Template.cbTDetInd.Checked = False
                End If

                If rdDB("frocking") = -1 Then
                    NF_Template.cbTFrocking.Checked = True
                Else
                    NF_Template.cbTFrocking.Checked = False
                End If

                If rdDB("special") = -1 Then
                    NF_Template.cbTSpecial.Checked = True
                Else
                    NF_Template.cbTSpecial.Checked = False
                End If
                ' The custom pattern shows on screen only while the picker's Format is set to
                ' Custom, which this code does not set.
                If Not IsDBNull(rdDB("fromdate")) Then
                    NF_Template.dteTFromDate.CustomFormat = "yyMMMdd"
                    ' As with datereported, a stored date outside the picker's MinDate to MaxDate
                    ' range throws and stops the load partway through the row.
                    NF_Template.dteTFromDate.Value = rdDB("fromdate")
                End If
                ' todate gets the same pattern as fromdate. The two dates load independently, and
                ' nothing here checks that fromdate comes before todate.
                If Not IsDBNull(rdDB("todate")) Then
                    NF_Template.dteTToDate.CustomFormat = "yyMMMdd"
                    NF_Template.dteTToDate.Value = rdDB("todate")
                End If
                ' nob, regular and concurrent are three separate flags, each mirrored from its own
                ' column without reference to the others.
                If rdDB("nob") = -1 Then
                    NF_Template.cbTNOB.Checked = True
                Else
                    NF_Template.cbTNOB.Checked = False
                End If
                If rdDB("regular") = -1 Then
                    NF_Template.cbTRegular.Checked = True
                Else
                    NF_Template.cbTRegular.Checked = False
                End If
                If rdDB("concurrent") = -1 Then
                    NF_Template.cbTConcurrent.Checked = True
                Else
                    NF_Template.cbTConcurrent.Checked = False
                End If

                ' physicalreadiness is shown as text even if the column is numeric, through the
                ' same Object to string conversion as rate.
                If Not IsDBNull(rdDB("physicalreadiness")) Then NF_Template.tbTPhysicalReadiness.Text = rdDB("physicalreadiness")
                ' Like the other combo boxes, the subcategory is set by its text.
                If Not IsDBNull(rdDB("billetsubcat")) Then NF_Template.coTBilletSubcat.Text = rdDB("billetsubcat")


                ' The reporting senior fields from here through rsssn fill plain text boxes, and
                ' each null column leaves the earlier text in place.
                If Not IsDBNull(rdDB("reportingsenior")) Then NF_Template.tbTReportingSenior.Text = rdDB("reportingsenior")
                If Not IsDBNull(rdDB("rsgrade")) Then NF_Template.tbTRSGrade.Text = rdDB("rsgrade")
                If Not IsDBNull(rdDB("rsdesig")) Then NF_Template.tbTRSDesig.Text = rdDB("rsdesig")
                If Not IsDBNull(rdDB("rstitle")) Then NF_Template.tbTRSTitle.Text = rdDB("rstitle")
                If Not IsDBNull(rdDB("rsuic")) Then NF_Template.tbTRSUIC.Text = rdDB("rsuic")
                If Not IsDBNull(rdDB("rsssn")) Then NF_Template.tbTRSSSN.Text = rdDB("rsssn")
                ' achievements and primaryduty are shown exactly as stored, without the trimming
                ' that duties gets below.
                If Not IsDBNull(rdDB("achievements")) Then NF_Template.tbTAchievements.Text = rdDB("achievements")
                If Not IsDBNull(rdDB("primaryduty")) Then NF_Template.tbTPrimaryDuty.Text = rdDB("primaryduty")
                ' Unlike the other text fields, duties is trimmed of leading and trailing spaces
                ' before it is shown.
                If Not IsDBNull(rdDB("duties")) Then NF_Template.tbTDuties.Text = Trim(rdDB("duties"))
                ' datecounseled goes into a combo box, not a date picker. A date-typed value
                ' therefore shows as its culture-formatted string, not in the yyMMMdd pattern.
                If Not IsDBNull(rdDB("datecounseled")) Then NF_Template.coTDateCounseled.Text = rdDB("datecounseled")
                If Not IsDBNull(rdDB("counseler")) Then NF_Template.tbTCounseler.Text = rdDB("counseler")

                ' Trait grades use 0 for the NOB box and 1 through 5 for the matching grade box. A
                ' null or any other value ticks nothing. Every box in the group is cleared first,
                ' so only the stored grade ends up ticked. The trait groups that follow use the
                ' same mapping.
                NF_Template.cbTPROFNOB.Checked = False
                ' For example, with prof equal to 3 the tests for 0, 1 and 2 fail and cbTPROF3 is
                ' ticked. The other five boxes stay cleared from the lines just above.
                NF_Template.cbTPROF1.Checked = False
                NF_Template.cbTPROF2.Checked = False
                NF_Template.cbTPROF3.Checked = False
                NF_Template.cbTPROF4.Checked = False
                NF_Template.cbTPROF5.Checked = False
                ' A null grade skips every test below and leaves the whole group cleared. A stored
                ' 6 or -1 gives the same result.
                If Not IsDBNull(rdDB("prof")) Then
                    ' The column is read again for each comparison, and each read returns the same
                    ' value for the current row.
                    If rdDB("prof") = 0 Then
                        NF_Template.cbTPROFNOB.Checked = True
                    ElseIf rdDB("prof") = 1 Then
                        NF_Template.cbTPROF1.Checked = True
                    ElseIf rdDB("prof") = 2 Then
                        NF_Template.cbTPROF2.Checked = True
                    ElseIf rdDB("prof") = 3 Then
                        NF_Template.cbTPROF3.Checked = True
                    ElseIf rdDB("prof") = 4 Then
                        NF_Template.cbTPROF4.Checked = True
                    ElseIf rdDB("prof") = 5 Then
                        NF_Template.cbTPROF5.Checked = True
                    End If
                End If
                ' The qual group repeats the prof steps: clear all six boxes, then tick the one
                ' whose number matches.
                NF_Template.cbTQUALNOB.Checked = False
                NF_Template.cbTQUAL1.Checked = False
                NF_Template.cbTQual2.Checked = False
                NF_Template.cbTQual3.Checked = False
                NF_Template.cbTQual4.Checked = False
                NF_Template.cbTQual5.Checked = False
                ' A fractional value such as 2.5 equals none of 0 to 5, so it ticks nothing in
                ' this group.
                If Not IsDBNull(rdDB("qual")) Then
                    If rdDB("qual") = 0 Then
                        NF_Template.cbTQUALNOB.Checked = True
                    ElseIf rdDB("qual") = 1 Then
                        NF_Template.cbTQUAL1.Checked = True
                    ElseIf rdDB("qual") = 2 Then
                        NF_Template.cbTQual2.Checked = True
                    ElseIf rdDB("qual") = 3 Then
                        NF_Template.cbTQual3.Checked = True
                    ElseIf rdDB("qual") = 4 Then
                        NF_Template.cbTQual4.Checked = True
                    ElseIf rdDB("qual") = 5 Then
                        NF_Template.cbTQual5.Checked = True
                    End If
                End If


                ' eo uses the same mapping. For example, eo equal to 0 ticks only cbTEONOB.
                NF_Template.cbTEONOB.Checked = False
                NF_Template.cbTEO1.Checked = False
                NF_Template.cbTEO2.Checked = False
                NF_Template.cbTEO3.Checked = False
                NF_Template.cbTEO4.Checked = False
                NF_Template.cbTEO5.Checked = False
                If Not IsDBNull(rdDB("eo")) Then
                    If rdDB("eo") = 0 Then
                        NF_Template.cbTEONOB.Checked = True
                    ElseIf rdDB("eo") = 1 Then
                        NF_Template.cbTEO1.Checked = True
                    ElseIf rdDB("eo") = 2 Then
                        NF_Template.cbTEO2.Checked = True
                    ElseIf rdDB("eo") = 3 Then
                        NF_Template.cbTEO3.Checked = True
                    ElseIf rdDB("eo") = 4 Then
                        NF_Template.cbTEO4.Checked = True
                    ElseIf rdDB("eo") = 5 Then
                        NF_Template.cbTEO5.Checked = True
                    End If
                End If

                ' mil follows the same clear-then-tick order. A stored 5 ends with cbTMIL5 as the
                ' only ticked box.
                NF_Template.cbTMILNOB.Checked = False
                NF_Template.cbTMIL1.Checked = False
                NF_Template.cbTMIL2.Checked = False
                NF_Template.cbTMIL3.Checked = False
                NF_Template.cbTMIL4.Checked = False
                NF_Template.cbTMIL5.Checked = False
                If Not IsDBNull(rdDB("mil")) Then
                    If rdDB("mil") = 0 Then
                        NF_Template.cbTMILNOB.Checked = True
                    ElseIf rdDB("mil") = 1 Then
                        NF_Template.cbTMIL1.Checked = True
                    ElseIf rdDB("mil") = 2 Then
                        NF_Template.cbTMIL2.Checked = True
                    ElseIf rdDB("mil") = 3 Then
                        NF_Template.cbTMIL3.Checked = True
                    ElseIf rdDB("mil") = 4 Then
                        NF_Template.cbTMIL4.Checked = True
                    ElseIf rdDB("mil") = 5 Then
                        NF_Template.cbTMIL5.Checked = True
                    End If
                End If

                ' pa uses the same 0 to 5 mapping onto its NOB and numbered boxes.
                NF_Template.cbTPANOB.Checked = False
                NF_Template.cbTPA1.Checked = False
                NF_Template.cbTPA2.Checked = False
                NF_Template.cbTPA3.Checked = False
                NF_Template.cbTPA4.Checked = False
                NF_Template.cbTPA5.Checked = False
                If Not IsDBNull(rdDB("pa")) Then
                    If rdDB("pa") = 0 Then
                        NF_Template.cbTPANOB.Checked = True
                    ElseIf rdDB("pa") = 1 Then
                        NF_Template.cbTPA1.Checked = True
                    ElseIf rdDB("pa") = 2 Then
                        NF_Template.cbTPA2.Checked = True
                    ElseIf rdDB("pa") = 3 Then
                        NF_Template.cbTPA3.Checked = True
                    ElseIf rdDB("pa") = 4 Then
                        NF_Template.cbTPA4.Checked = True
                    ElseIf rdDB("pa") = 5 Then
                        NF_Template.cbTPA5.Checked = True
                    End If
                End If

                ' team uses the same mapping. Clearing first means a grade left by an earlier
                ' folder disappears even when this row's team is null.
                NF_Template.cbTTeamNOB.Checked = False
                NF_Template.cbTTeam1.Checked = False
                NF_Template.cbTTeam2.Checked = False
                NF_Template.cbTTeam3.Checked = False
                NF_Template.cbTTeam4.Checked = False
                NF_Template.cbTTeam5.Checked = False
                If Not IsDBNull(rdDB("team")) Then
                    If rdDB("team") = 0 Then
                        NF_Template.cbTTeamNOB.Checked = True
                    ElseIf rdDB("team") = 1 Then
                        NF_Template.cbTTeam1.Checked = True
                    ElseIf rdDB("team") = 2 Then
                        NF_Template.cbTTeam2.Checked = True
                    ElseIf rdDB("team") = 3 Then
                        NF_Template.cbTTeam3.Checked = True
                    ElseIf rdDB("team") = 4 Then
                        NF_Template.cbTTeam4.Checked = True
                    ElseIf rdDB("team") = 5 Then
                        NF_Template.cbTTeam5.Checked = True
                    End If
                End If

                ' lead uses the same 0 to 5 mapping.
                NF_Template.cbTLeadNOB.Checked = False
                NF_Template.cbTLead1.Checked = False
                NF_Template.cbTLead2.Checked = False
                NF_Template.cbTLead3.Checked = False
                NF_Template.cbTLead4.Checked = False
                NF_Template.cbTLead5.Checked = False
                If Not IsDBNull(rdDB("lead")) Then
                    If rdDB("lead") = 0 Then
                        NF_Template.cbTLeadNOB.Checked = True
                    ElseIf rdDB("lead") = 1 Then
                        NF_Template.cbTLead1.Checked = True
                    ElseIf rdDB("lead") = 2 Then
                        NF_Template.cbTLead2.Checked = True
                    ElseIf rdDB("lead") = 3 Then
                        NF_Template.cbTLead3.Checked = True
                    ElseIf rdDB("lead") = 4 Then
                        NF_Template.cbTLead4.Checked = True
                    ElseIf rdDB("lead") = 5 Then
                        NF_Template.cbTLead5.Checked = True
                    End If
                End If


                ' mis uses the same 0 to 5 mapping.
                NF_Template.cbTMISNOB.Checked = False
                NF_Template.cbTMIS1.Checked = False
                NF_Template.cbTMIS2.Checked = False
                NF_Template.cbTMIS3.Checked = False
                NF_Template.cbTMIS4.Checked = False
                NF_Template.cbTMIS5.Checked = False
                If Not IsDBNull(rdDB("mis")) Then
                    If rdDB("mis") = 0 Then
                        NF_Template.cbTMISNOB.Checked = True
                    ElseIf rdDB("mis") = 1 Then
                        NF_Template.cbTMIS1.Checked = True
                    ElseIf rdDB("mis") = 2 Then
                        NF_Template.cbTMIS2.Checked = True
                    ElseIf rdDB("mis") = 3 Then
                        NF_Template.cbTMIS3.Checked = True
                    ElseIf rdDB("mis") = 4 Then
                        NF_Template.cbTMIS4.Checked = True
                    ElseIf rdDB("mis") = 5 Then
                        NF_Template.cbTMIS5.Checked = True
                    End If
                End If


                ' tac is the last trait group and uses the same mapping as the groups before it.
                NF_Template.cbTTACNOB.Checked = False
                NF_Template.cbTTAC1.Checked = False
                NF_Template.cbTTAC2.Checked = False
                NF_Template.cbTTAC3.Checked = False
                NF_Template.cbTTAC4.Checked = False
                NF_Template.cbTTAC5.Checked = False
                If Not IsDBNull(rdDB("tac")) Then
                    If rdDB("tac") = 0 Then
                        NF_Template.cbTTACNOB.Checked = True
                    ElseIf rdDB("tac") = 1 Then
                        NF_Template.cbTTAC1.Checked = True
                    ElseIf rdDB("tac") = 2 Then
                        NF_Template.cbTTAC2.Checked = True
                    ElseIf rdDB("tac") = 3 Then
                        NF_Template.cbTTAC3.Checked = True
                    ElseIf rdDB("tac") = 4 Then
                        NF_Template.cbTTAC4.Checked = True
                    ElseIf rdDB("tac") = 5 Then
                        NF_Template.cbTTAC5.Checked = True
                    End If
                End If

                ' The two recommendation fields and rater are plain text, filled only when their
                ' columns are non-null.
                If Not IsDBNull(rdDB("recommenda")) Then NF_Template.tbTRecommendA.Text = rdDB("recommenda")
                If Not IsDBNull(rdDB("recommendb")) Then NF_Template.tbTRecommendB.Text = rdDB("recommendb")
                If Not IsDBNull(rdDB("rater")) Then NF_Template.tbTRater.Text = rdDB("rater")

                ' The pitch value is set through the combo box's Text, as with the other combo
                ' fields.
                If Not IsDBNull(rdDB("commentspitch")) Then NF_Template.coTCommentsPitch.Text = rdDB("commentspitch")
                If Not IsDBNull(rdDB("comments")) Then NF_Template.tbTComments.Text = rdDB("comments")
                If Not IsDBNull(rdDB("qualifications")) Then NF_Template.tbTQualifications.Text = rdDB("qualifications")
                ' The five summary columns fill five text boxes one to one, and a null leaves that
                ' box's earlier text.
                If Not IsDBNull(rdDB("summarysp")) Then NF_Template.tbTSummarySP.Text = rdDB("summarysp")
                If Not IsDBNull(rdDB("summaryprog")) Then NF_Template.tbTSummaryProg.Text = rdDB("summaryprog")
                If Not IsDBNull(rdDB("summaryprom")) Then NF_Template.tbTSummaryProm.Text = rdDB("summaryprom")
                If Not IsDBNull(rdDB("summarymp")) Then NF_Template.tbTSummaryMP.Text = rdDB("summarymp")
                If Not IsDBNull(rdDB("summaryep")) Then NF_Template.tbTSummaryEP.Text = rdDB("summaryep")

                ' Same 0 to 5 scheme: 0 is NOB, then 1 SP, 2 Prog, 3 Prom, 4 MP, 5 EP. As with the
                ' traits, every box is cleared before the stored choice is ticked.
                NF_Template.cbTPromRecNOB.Checked = False
                ' For example, a PromotionRecom of 4 ticks only cbTPromRecMP, and a null leaves
                ' all six cleared.
                NF_Template.cbTPromRecSP.Checked = False
                NF_Template.cbTPromRecProg.Checked = False
                NF_Template.cbTPromRecProm.Checked = False
                NF_Template.cbTPromRecMP.Checked = False
                NF_Template.cbTPromRecEP.Checked = False
                If Not IsDBNull(rdDB("PromotionRecom")) Then
                    If rdDB("PromotionRecom") = 0 Then
                        NF_Template.cbTPromRecNOB.Checked = True
                    ElseIf rdDB("PromotionRecom") = 1 Then
                        NF_Template.cbTPromRecSP.Checked = True
                    ElseIf rdDB("PromotionRecom") = 2 Then
                        NF_Template.cbTPromRecProg.Checked = True
                    ElseIf rdDB("PromotionRecom") = 3 Then
                        NF_Template.cbTPromRecProm.Checked = True
                    ElseIf rdDB("PromotionRecom") = 4 Then
                        NF_Template.cbTPromRecMP.Checked = True
                    ElseIf rdDB("PromotionRecom") = 5 Then
                        NF_Template.cbTPromRecEP.Checked = True
                    End If
                End If


                ' Retention yes and no are stored as two independent flags and are mirrored as
                ' stored. Nothing here stops both, or neither, from being ticked. The statement
                ' yes/no pair below works the same way.
                If rdDB("RetentionYes") = -1 Then
                    NF_Template.cbTRetentionYes.Checked = True
                Else
                    NF_Template.cbTRetentionYes.Checked = False
                End If

                If rdDB("RetentionNo") = -1 Then
                    NF_Template.cbTRetentionNo.Checked = True
                Else
                    NF_Template.cbTRetentionNo.Checked = False
                End If

                ' rsaddress and seniorrater are plain text fields and keep earlier text on null.
                If Not IsDBNull(rdDB("rsaddress")) Then NF_Template.tbTRSAddress.Text = rdDB("rsaddress")
                If Not IsDBNull(rdDB("seniorrater")) Then NF_Template.tbTSeniorRater.Text = rdDB("seniorrater")

                ' StatementYes uses the same -1 test as the other yes/no columns, with no null
                ' check.
                If rdDB("StatementYes") = -1 Then
                    NF_Template.cbTStatementYes.Checked = True
                Else
                    NF_Template.cbTStatementYes.Checked = False
                End If

                If rdDB("statementno") = -1 Then
                    NF_Template.cbTStatementNo.Checked = True
                Else
                    NF_Template.cbTStatementNo.Checked = False
                End If

                ' rsinfo is plain text and keeps earlier text on null.
                If Not IsDBNull(rdDB("rsinfo")) Then NF_Template.tbTRSInfo.Text = rdDB("rsinfo")

                ' autosummary is the last column read for each row. Like the other yes/no columns,
                ' it has no null check.
                If rdDB("autosummary") = -1 Then
                    NF_Template.cbTAutoSummary.Checked = True
                Else
                    NF_Template.cbTAutoSummary.Checked = False
                End If

            End While

            ' The reader is closed before its connection, because the connection cannot be closed
            ' cleanly while a reader is still open on it.
            rdDB.Close()
            ' Close releases the connection, and Dispose then frees the connection object itself.
            cnDB.Close()
            cnDB.Dispose()

            ' This is reached only when a database path is set and every read above completed
            ' without throwing.
            My.Settings.ScreenAction = "Update"
        End If
        ' This runs on both paths. When DBPath is empty, the variable was never assigned, so it
        ' already held Nothing.
        cnDB = Nothing
    End Sub


End Module
