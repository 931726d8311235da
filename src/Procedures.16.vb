' Loads one row of the Folders table, picked by a numeric id, into the controls of the evaluation
' form NF_Eval so that a saved record can serve as a template. The connection string comes from
' the DBProvider and DBPath settings, and the whole load is skipped when DBPath is empty. A single
' OleDbDataReader is walked row by row, and each column is copied into its text box, combo box,
' date picker or check box. Five summary boxes are copied from NF_Main rather than from the
' database. The reader and the connection are released in a Finally block, so an exception partway
' through a row leaves the form filled only up to the failing column.
Partial Module Procedures

    ''' <summary>
    ''' Controls whose column is null are not touched, so they keep whatever they held before the
    ''' call. Rating check boxes are only ever set to True, never cleared. Loading over a form that
    ''' is already filled therefore mixes old and new values unless the caller clears the form
    ''' first.
    ''' </summary>
    Public Sub LoadEvalFromTemplate(ByVal RptId As String)

        '-----------------------------------------------------------------------------
        ' Purpose:  Load eval information from indicated id
        ' Inputs:   RptID indicating id
        '-----------------------------------------------------------------------------

        Dim mySqlStr As String
        Dim myODBCConnection As OleDb.OleDbConnection
        ' Starts as Nothing so the Finally block can tell whether ExecuteReader was ever reached
        ' before closing the reader.
        Dim myDataReader As OleDb.OleDbDataReader = Nothing

        Dim myDBConnection As String
        ' Created before the settings check, but it is given its connection and query text only
        ' inside the Try.
        Dim mySQLCmd As OleDb.OleDbCommand = New OleDb.OleDbCommand

        ' An empty DBPath skips everything without any message, and the form is left exactly as it
        ' was.
        If Len(My.Settings.DBPath) > 0 Then
            ' The provider name and the file path are inserted as stored, with no quoting, so a
            ' path containing a semicolon would split the connection string.
            myDBConnection = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

            ' The id is trimmed and converted with CInt before any connection exists. For example,
            ' " 42 " becomes 42 and gives "Select * from Folders where FolderId = 42". Text that
            ' is not numeric raises InvalidCastException here, and a fractional value is rounded
            ' to an integer.
            mySqlStr = "Select * from Folders where FolderId = " & CInt(Trim(RptId))

            myODBCConnection = New OleDb.OleDbConnection(myDBConnection)
            ' Opened before the Try, so if Open throws, the Finally block is never reached and
            ' there is nothing to close.
            myODBCConnection.Open()
            Try

            mySQLCmd.Connection = myODBCConnection
            mySQLCmd.CommandText = mySqlStr

            myDataReader = mySQLCmd.ExecuteReader

            ' If no row matches the id, the loop body never runs and the form is unchanged. If
            ' several rows match, each one overwrites the controls and the last row wins.
            Do While myDataReader.Read

                '-----------------------------------------------------------
                ' populate controls from table data
                '-----------------------------------------------------------

                If Not IsDBNull(myDataReader("name")) Then
                    '***************************************************
                    ' name is last, first, mi
                    ' must be stored in the same field
                    '***************************************************
                    NF_Eval.tbEName1.Text = CType(myDataReader("name"), String)
                    NF_Eval.tbEName2.Text = CType(myDataReader("name"), String)
                End If
                ' Text columns all follow this pattern: a null check, then a string cast into the
                ' control, with a null leaving the control's previous text in place.
                If Not IsDBNull(myDataReader("rate")) Then
                    NF_Eval.tbERate1.Text = CType(myDataReader("rate"), String)
                    NF_Eval.tbERate2.Text = CType(myDataReader("rate"), String)
                End If
                If Not IsDBNull(myDataReader("desig")) Then
                    NF_Eval.tbEDesig1.Text = CType(myDataReader("desig"), String)
                    NF_Eval.tbEDesig2.Text = CType(myDataReader("desig"), String)
                End If
                If Not IsDBNull(myDataReader("ssn")) Then
                    NF_Eval.tbESSN1.Text = CType(myDataReader("ssn"), String)
                    NF_Eval.tbESSN2.Text = CType(myDataReader("ssn"), String)
                End If
                ' Flag columns are not null-checked and are compared late-bound with -1. Only -1
                ' checks the box, and any other number, including 1, unchecks it, so these columns
                ' are expected always to hold a value.
                If myDataReader("active") = -1 Then
                    NF_Eval.cbEActive.Checked = True
                Else : NF_Eval.cbEActive.Checked = False
                End If
                If myDataReader("tar") = -1 Then
                    NF_Eval.cbETAR.Checked = True
                Else : NF_Eval.cbETAR.Checked = False
                End If
                If myDataReader("inactive") = -1 Then
                    NF_Eval.cbEInactive.Checked = True
                Else : NF_Eval.cbEInactive.Checked = False
                End If
                If myDataReader("atadsw") = -1 Then
                    NF_Eval.cbEATADSW.Checked = True
                Else : NF_Eval.cbEATADSW.Checked = False
                End If
                If Not IsDBNull(myDataReader("uic")) Then
                    ' The guard tests "uic" and the read uses "UIC". Both resolve to the same
                    ' column because the reader's name lookup falls back to a case-insensitive
                    ' match.
                    NF_Eval.tbEUIC.Text = CType(myDataReader("UIC"), String)
                End If
                If Not IsDBNull(myDataReader("shipstation")) Then
                    NF_Eval.tbEShipStation.Text = CType(myDataReader("shipstation"), String)
                End If
                If Not IsDBNull(myDataReader("promotionstatus")) Then
                    NF_Eval.coEPromotionStatus.Text = CType(myDataReader("promotionstatus"), String)
                End If
                If Not IsDBNull(myDataReader("datereported")) Then
                    ' The format is set before the value, so the picker shows a two-digit year, an
                    ' abbreviated month name and a two-digit day.
                    NF_Eval.dteEDateReported.CustomFormat = "yyMMMdd"
                    NF_Eval.dteEDateReported.Value = CDate(myDataReader("datereported"))
                End If
                If myDataReader("periodic") = -1 Then
                    NF_Eval.cbEPeriodic.Checked = True
                Else : NF_Eval.cbEPeriodic.Checked = False
                End If
                If myDataReader("detind") = -1 Then
                    NF_Eval.cbEDetInd.Checked = True
                Else
                    NF_Eval.cbEDetInd.Checked = False
                End If
                If myDataReader("frocking") = -1 Then
                    NF_Eval.cbEFrocking.Checked = True
                Else : NF_Eval.cbEFrocking.Checked = False
                End If
                If myDataReader("special") = -1 Then
                    NF_Eval.cbESpecial.Checked = True
                Else : NF_Eval.cbESpecial.Checked = False
                End If
                If Not IsDBNull(myDataReader("fromdate")) Then
                    NF_Eval.dteEFromDate.CustomFormat = "yyMMMdd"
                    ' From and to dates are converted with CDate independently, and nothing checks
                    ' that the from date precedes the to date.
                    NF_Eval.dteEFromDate.Value = CDate(myDataReader("fromdate"))
                End If
                If Not IsDBNull(myDataReader("todate")) Then
                    NF_Eval.dteEToDate.CustomFormat = "yyMMMdd"
                    NF_Eval.dteEToDate.Value = CDate(myDataReader("todate"))
                End If
                If myDataReader("nob") = -1 Then
                    NF_Eval.cbENOB.Checked = True
                Else : NF_Eval.cbENOB.Checked = False
                End If
                If myDataReader("regular") = -1 Then
                    NF_Eval.cbERegular.Checked = True
                Else : NF_Eval.cbERegular.Checked = False
                End If
                If myDataReader("concurrent") = -1 Then
                    NF_Eval.cbEConcurrent.Checked = True
                Else : NF_Eval.cbEConcurrent.Checked = False
                End If
                If Not IsDBNull(myDataReader("physicalreadiness")) Then
                    NF_Eval.tbEPhysicalReadiness.Text = CType(myDataReader("physicalreadiness"), String)
                End If
                If Not IsDBNull(myDataReader("billetsubcat")) Then
                    NF_Eval.coEBilletSubcat.Text = CType(myDataReader("billetsubcat"), String)
                End If
                If Not IsDBNull(myDataReader("reportingsenior")) Then
                    NF_Eval.tbEReportingSenior.Text = CType(myDataReader("reportingsenior"), String)
                End If
                If Not IsDBNull(myDataReader("rsgrade")) Then
                    NF_Eval.tbERSGrade.Text = CType(myDataReader("rsgrade"), String)
                End If
                If Not IsDBNull(myDataReader("rsdesig")) Then
                    NF_Eval.tbERSDesig.Text = CType(myDataReader("rsdesig"), String)
                End If
                If Not IsDBNull(myDataReader("rstitle")) Then
                    NF_Eval.tbERSTitle.Text = CType(myDataReader("rstitle"), String)
                End If
                If Not IsDBNull(myDataReader("rsuic")) Then
                    NF_Eval.tbERSUIC.Text = CType(myDataReader("rsuic"), String)
                End If
                If Not IsDBNull(myDataReader("rsssn")) Then
                    NF_Eval.tbERSSSN.Text = CType(myDataReader("rsssn"), String)
                End If

                If Not IsDBNull(myDataReader("achievements")) Then
                    NF_Eval.tbEAchievements.Text = CType(myDataReader("achievements"), String)
                End If
                If Not IsDBNull(myDataReader("primaryduty")) Then
                    NF_Eval.tbEPrimaryDuty.Text = CType(myDataReader("primaryduty"), String)
                End If

                If Not IsDBNull(myDataReader("duties")) Then
                    ' The trimmed duties text is prefixed with 21 spaces. For example, "Maintain
                    ' logs" becomes 21 spaces followed by those 13 characters, 34 in all. Existing
                    ' leading and trailing blanks in the stored text are discarded.
                    NF_Eval.tbEDuties.Text = Space(21) & Trim(CType(myDataReader("duties"), String))
                    ' Places the caret at position 20, which is inside the 21-space padding and
                    ' just before the last pad space.
                    NF_Eval.tbEDuties.SelectionStart = 20
                End If

                If Not IsDBNull(myDataReader("datecounseled")) Then
                    NF_Eval.coEDateCounseled.Text = CType(myDataReader("datecounseled"), String)
                End If
                If Not IsDBNull(myDataReader("counseler")) Then
                    ' The column is spelled "counseler" while the control is named Counselor. The
                    ' string must match the table's column name, not the control.
                    NF_Eval.tbECounselor.Text = CType(myDataReader("counseler"), String)
                End If
                If Not IsDBNull(myDataReader("prof")) Then
                    ' Rating columns hold 0 to 5. A 0 checks the NOB box and 1 to 5 check the box
                    ' with that number. Any other value checks nothing. The column is re-read for
                    ' each comparison, and boxes of the same group that were checked earlier are
                    ' not cleared.
                    If myDataReader("prof") = 0 Then
                        NF_Eval.cbEProfNOB.Checked = True
                    ElseIf myDataReader("prof") = 1 Then
                        NF_Eval.cbEProf1.Checked = True
                    ElseIf myDataReader("prof") = 2 Then
                        NF_Eval.cbEProf2.Checked = True
                    ElseIf myDataReader("prof") = 3 Then
                        NF_Eval.cbEProf3.Checked = True
                    ElseIf myDataReader("prof") = 4 Then
                        NF_Eval.cbEProf4.Checked = True
                    ElseIf myDataReader("prof") = 5 Then
                        NF_Eval.cbEProf5.Checked = True
                    End If
                End If
                If Not IsDBNull(myDataReader("qual")) Then
                    ' Same 0-to-5 mapping as prof, applied to the Qual boxes.
                    If myDataReader("qual") = 0 Then
                        NF_Eval.cbEQualNOB.Checked = True
                    ElseIf myDataReader("qual") = 1 Then
                        NF_Eval.cbEQual1.Checked = True
                    ElseIf myDataReader("qual") = 2 Then
                        NF_Eval.cbEQual2.Checked = True
                    ElseIf myDataReader("qual") = 3 Then
                        NF_Eval.cbEQual3.Checked = True
                    ElseIf myDataReader("qual") = 4 Then
                        NF_Eval.cbEQual4.Checked = True
                    ElseIf myDataReader("qual") = 5 Then
                        NF_Eval.cbEQual5.Checked = True
                    End If
                End If
                If Not IsDBNull(myDataReader("eo")) Then
                    ' Same 0-to-5 mapping as prof, applied to the EO boxes.
                    If myDataReader("eo") = 0 Then
                        NF_Eval.cbEEONOB.Checked = True
                    ElseIf myDataReader("eo") = 1 Then
                        NF_Eval.cbEEO1.Checked = True
                    ElseIf myDataReader("eo") = 2 Then
                        NF_Eval.cbEEO2.Checked = True
                    ElseIf myDataReader("eo") = 3 Then
                        NF_Eval.cbEEO3.Checked = True
                    ElseIf myDataReader("eo") = 4 Then
                        NF_Eval.cbEEO4.Checked = True
                    ElseIf myDataReader("eo") = 5 Then
                        NF_Eval.cbEEO5.Checked = True
                    End If
                End If
                If Not IsDBNull(myDataReader("mil")) Then
                    ' Same 0-to-5 mapping as prof, applied to the Mil boxes.
                    If myDataReader("mil") = 0 Then
                        NF_Eval.cbEMilNOB.Checked = True
                    ElseIf myDataReader("mil") = 1 Then
                        NF_Eval.cbEMil1.Checked = True
                    ElseIf myDataReader("mil") = 2 Then
                        NF_Eval.cbEMil2.Checked = True
                    ElseIf myDataReader("mil") = 3 Then
                        NF_Eval.cbEMil3.Checked = True
                    ElseIf myDataReader("mil") = 4 Then
                        NF_Eval.cbEMil4.Checked = True
                    ElseIf myDataReader("mil") = 5 Then
                        NF_Eval.cbEMil5.Checked = True
                    End If
                End If
                If Not IsDBNull(myDataReader("pa")) Then
                    ' Same 0-to-5 mapping as prof, applied to the PA boxes.
                    If myDataReader("pa") = 0 Then
                        NF_Eval.cbEPANOB.Checked = True
                    ElseIf myDataReader("pa") = 1 Then
                        NF_Eval.cbEPA1.Checked = True
                    ElseIf myDataReader("pa") = 2 Then
                        NF_Eval.cbEPA2.Checked = True
                    ElseIf myDataReader("pa") = 3 Then
                        NF_Eval.cbEPA3.Checked = True
                    ElseIf myDataReader("pa") = 4 Then
                        NF_Eval.cbEPA4.Checked = True
                    ElseIf myDataReader("pa") = 5 Then
                        NF_Eval.cbEPA5.Checked = True
                    End If
                End If
                If Not IsDBNull(myDataReader("team")) Then
                    ' Same 0-to-5 mapping as prof, applied to the Team boxes.
                    If myDataReader("team") = 0 Then
                        NF_Eval.cbETeamNOB.Checked = True
                    ElseIf myDataReader("team") = 1 Then
                        NF_Eval.cbETeam1.Checked = True
                    ElseIf myDataReader("team") = 2 Then
                        NF_Eval.cbETeam2.Checked = True
                    ElseIf myDataReader("team") = 3 Then
                        NF_Eval.cbETeam3.Checked = True
                    ElseIf myDataReader("team") = 4 Then
                        NF_Eval.cbETeam4.Checked = True
                    ElseIf myDataReader("team") = 5 Then
                        NF_Eval.cbETeam5.Checked = True
                    End If
                End If
                If Not IsDBNull(myDataReader("lead")) Then
                    ' Same 0-to-5 mapping as prof, applied to the Lead boxes.
                    If myDataReader("lead") = 0 Then
                        NF_Eval.cbELeadNOB.Checked = True
                    ElseIf myDataReader("lead") = 1 Then
                        NF_Eval.cbELead1.Checked = True
                    ElseIf myDataReader("lead") = 2 Then
                        NF_Eval.cbELead2.Checked = True
                    ElseIf myDataReader("lead") = 3 Then
                        NF_Eval.cbELead3.Checked = True
                    ElseIf myDataReader("lead") = 4 Then
                        NF_Eval.cbELead4.Checked = True
                    ElseIf myDataReader("lead") = 5 Then
                        NF_Eval.cbELead5.Checked = True
                    End If
                End If
                If Not IsDBNull(myDataReader("recommenda")) Then
                    ' Recommendation, rater and comment fields below follow the plain null-guarded
                    ' text pattern.
                    NF_Eval.tbERecommendA.Text = CType(myDataReader("recommenda"), String)
                End If
                If Not IsDBNull(myDataReader("recommendb")) Then
                    NF_Eval.tbERecommendB.Text = CType(myDataReader("recommendb"), String)
                End If
                If Not IsDBNull(myDataReader("rater")) Then
                    NF_Eval.tbERater.Text = CType(myDataReader("rater"), String)
                End If
                If Not IsDBNull(myDataReader("commentspitch")) Then
                    NF_Eval.coECommentsPitch.Text = CType(myDataReader("commentspitch"), String)
                End If
                If Not IsDBNull(myDataReader("comments")) Then
                    NF_Eval.tbEComments.Text = CType(myDataReader("comments"), String)
                End If
                If Not IsDBNull(myDataReader("qualifications")) Then
                    NF_Eval.tbEQualifications.Text = CType(myDataReader("qualifications"), String)
                End If

                ' These five boxes ignore the database and take the current promotion values shown
                ' on NF_Main. They are reassigned on every row, so they reflect NF_Main at the
                ' time of loading, not the saved record.
                NF_Eval.tbESummarySP.Text = NF_Main.tbPromSP.Text
                NF_Eval.tbESummaryProg.Text = NF_Main.tbPromPG.Text
                NF_Eval.tbESummaryProm.Text = NF_Main.tbPromPM.Text
                NF_Eval.tbESummaryMP.Text = NF_Main.tbPromMP.Text
                NF_Eval.tbESummaryEP.Text = NF_Main.tbPromEP.Text

                If Not IsDBNull(myDataReader("PromotionRecom")) Then
                    ' A 0 checks the NOB box, and 1 through 5 map in order to the SP, Prog, Prom,
                    ' MP and EP boxes. Other values check nothing, and earlier checks are not
                    ' cleared.
                    If myDataReader("PromotionRecom") = 0 Then
                        NF_Eval.cbEPromRecNOB.Checked = True
                    ElseIf myDataReader("PromotionRecom") = 1 Then
                        NF_Eval.cbEPromRecSP.Checked = True
                    ElseIf myDataReader("PromotionRecom") = 2 Then
                        NF_Eval.cbEPromRecProg.Checked = True
                    ElseIf myDataReader("PromotionRecom") = 3 Then
                        NF_Eval.cbEPromRecProm.Checked = True
                    ElseIf myDataReader("PromotionRecom") = 4 Then
                        NF_Eval.cbEPromRecMP.Checked = True
                    ElseIf myDataReader("PromotionRecom") = 5 Then
                        NF_Eval.cbEPromRecEP.Checked = True
                    End If
                End If
                ' RetentionYes and RetentionNo are set independently from their own columns, so
                ' both, one or neither box can end up checked depending on the stored flags.
                If myDataReader("RetentionYes") = -1 Then
                    NF_Eval.cbERetentionYes.Checked = True
                Else : NF_Eval.cbERetentionYes.Checked = False
                End If
                If myDataReader("RetentionNo") = -1 Then
                    NF_Eval.cbERetentionNo.Checked = True
                Else : NF_Eval.cbERetentionNo.Checked = False
                End If
                If Not IsDBNull(myDataReader("rsaddress")) Then
                    NF_Eval.tbERSAddress.Text = CType(myDataReader("rsaddress"), String)
                End If

                If Not IsDBNull(myDataReader("seniorrater")) Then
                    NF_Eval.tbESeniorRater.Text = CType(myDataReader("seniorrater"), String)
                End If
                ' The two statement boxes are likewise driven by separate columns, with no rule
                ' that exactly one of them is checked.
                If myDataReader("StatementYes") = -1 Then
                    NF_Eval.cbEStatementYes.Checked = True
                Else : NF_Eval.cbEStatementYes.Checked = False
                End If
                If myDataReader("statementno") = -1 Then
                    NF_Eval.cbEStatementNo.Checked = True
                Else : NF_Eval.cbEStatementNo.Checked = False
                End If

                If Not IsDBNull(myDataReader("rsinfo")) Then
                    NF_Eval.tbERSInfo.Text = CType(myDataReader("rsinfo"), String)
                End If
                If myDataReader("AutoSummary") = -1 Then
                    ' The flag drives the CheckState of a menu item rather than a check box: -1
                    ' gives Checked and anything else gives Unchecked.
                    NF_Eval.AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked
                Else : NF_Eval.AutoSummaryToolStripMenuItem.CheckState = CheckState.Unchecked

                End If

            Loop

            Finally
            ' The reader is closed before its connection. It is still Nothing if ExecuteReader
            ' threw, which is why it is tested first.
            If myDataReader IsNot Nothing Then myDataReader.Close()
            myODBCConnection.Close()
            ' Runs after every read, whether it succeeded or failed, once the connection has been
            ' opened.
            myODBCConnection.Dispose()
            End Try

        End If
        ' Reached whether or not DBPath was set, and it only drops the local reference. The
        ' connection itself was already closed in the Finally block whenever it had been opened.
        myODBCConnection = Nothing

    End Sub

End Module
