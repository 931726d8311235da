' Loads one saved report row from the Reports table through OLE DB and copies its columns into the
' controls of the NF_Eval form, so a stored evaluation can be shown again. The connection string
' comes from the DBProvider and DBPath settings, and a Finally block closes the reader and the
' connection once the rows are read. Text columns are copied only when they are not null, flag
' columns drive check boxes, and each 0-to-5 rating column checks one box in its group. The
' promotion summary counts are seeded either with zeros or from the totals shown on NF_Main, then
' raised by this report's own recommendation. After loading, the ScreenAction setting becomes
' "Update".
Imports System.Data.OleDb

Partial Module Procedures

    ''' <summary>
    ''' RptId is the report key as text. Surrounding spaces are trimmed, and it must convert to an
    ''' integer or CInt throws before any connection is opened. No control is cleared beforehand, so
    ''' a control keeps its earlier value when its column is null.
    ''' </summary>
    Public Sub LoadEvaluationForm(ByVal RptId As String)
        Dim ConnectionString As String, conn As OleDbConnection
        Dim comm As New OleDbCommand()
        ' Starts as Nothing so the Finally block can tell whether ExecuteReader got as far as
        ' returning a reader.
        Dim reader As OleDbDataReader = Nothing

        Dim Sql As String

        ' With no database path configured the whole load is skipped, the form is left as it was,
        ' and ScreenAction is not changed.
        If Len(My.Settings.DBPath) > 0 Then
            ' Both parts come straight from settings, so changing the provider setting changes the
            ' OLE DB driver that is used.
            ConnectionString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            ' The key is converted to an integer before it is concatenated, so the SQL text gets a
            ' whole number: " 42 " yields "reportid = 42", and "42.6" is rounded to 43.
            Sql = "Select * from Reports where reportid = " & CInt(Trim(RptId))

            conn = New OleDbConnection(ConnectionString)
            ' Open runs before the Try, so if it fails the exception propagates without reaching
            ' the Finally block.
            conn.Open()
            Try

            comm.Connection = conn
            comm.CommandText = Sql

            reader = comm.ExecuteReader()

            ' Every returned row writes to the same controls, so if more than one row matched, the
            ' last one read wins. With no rows the loop body never runs, but ScreenAction is still
            ' set afterwards.
            While reader.Read
                ' START Member Info - Populate Member Info Tab with DB data
                If Not IsDBNull(reader("name")) Then
                    ' Each member field is shown in two text boxes, and both are filled from the
                    ' same column so they stay in step.
                    NF_Eval.tbEName1.Text = reader("name")
                    NF_Eval.tbEName2.Text = reader("name")
                End If
                If Not IsDBNull(reader("rate")) Then
                    NF_Eval.tbERate1.Text = reader("rate")
                    NF_Eval.tbERate2.Text = reader("rate")
                End If
                If Not IsDBNull(reader("desig")) Then
                    NF_Eval.tbEDesig1.Text = reader("desig")
                    NF_Eval.tbEDesig2.Text = reader("desig")
                End If
                If Not IsDBNull(reader("ssn")) Then
                    NF_Eval.tbESSN1.Text = reader("ssn")
                    NF_Eval.tbESSN2.Text = reader("ssn")
                End If

                ' Flag columns are compared with -1 and have no null check. A value of -1 checks
                ' the box and any other value, including 0, clears it, so every flag box in this
                ' pattern is reset on each load.
                If reader("active") = -1 Then
                    NF_Eval.cbEActive.Checked = True
                Else
                    NF_Eval.cbEActive.Checked = False
                End If
                If reader("tar") = -1 Then
                    NF_Eval.cbETAR.Checked = True
                Else
                    NF_Eval.cbETAR.Checked = False
                End If
                If reader("inactive") = -1 Then
                    NF_Eval.cbEInactive.Checked = True
                Else
                    NF_Eval.cbEInactive.Checked = False
                End If
                If reader("atadsw") = -1 Then
                    NF_Eval.cbEATADSW.Checked = True
                Else
                    NF_Eval.cbEATADSW.Checked = False
                End If

                If Not IsDBNull(reader("uic")) Then
                    ' The null check uses "uic" and the read uses "UIC". The reader's column
                    ' lookup falls back to a case-insensitive match, so both names reach the same
                    ' column.
                    NF_Eval.tbEUIC.Text = reader("UIC")
                End If
                If Not IsDBNull(reader("shipstation")) Then
                    NF_Eval.tbEShipStation.Text = reader("shipstation")
                End If

                If Not IsDBNull(reader("promotionstatus")) Then
                    NF_Eval.coEPromotionStatus.Text = reader("promotionstatus")
                End If
                If Not IsDBNull(reader("datereported")) Then
                    ' The custom format is set just before the value so the picker shows a
                    ' two-digit year, an abbreviated month name and a two-digit day. A null column
                    ' leaves both the format and the value as they were.
                    NF_Eval.dteEDateReported.CustomFormat = "yyMMMdd"
                    NF_Eval.dteEDateReported.Value = reader("datereported")
                End If

                If reader("periodic") = -1 Then
                    NF_Eval.cbEPeriodic.Checked = True
                Else
                    NF_Eval.cbEPeriodic.Checked = False
                End If
                If reader("detind") = -1 Then
                    NF_Eval.cbEDetInd.Checked = True
                Else
                    NF_Eval.cbEDetInd.Checked = False
                End If
                If reader("frocking") = -1 Then
                    NF_Eval.cbEFrocking.Checked = True
                Else
                    NF_Eval.cbEFrocking.Checked = False
                End If
                If reader("special") = -1 Then
                    NF_Eval.cbESpecial.Checked = True
                Else
                    NF_Eval.cbESpecial.Checked = False
                End If

                If Not IsDBNull(reader("fromdate")) Then
                    NF_Eval.dteEFromDate.CustomFormat = "yyMMMdd"
                    NF_Eval.dteEFromDate.Value = reader("fromdate")
                End If
                If Not IsDBNull(reader("todate")) Then
                    NF_Eval.dteEToDate.CustomFormat = "yyMMMdd"
                    NF_Eval.dteEToDate.Value = reader("todate")
                End If

                ' nob is read here as a check-box flag, and again further down as the condition
                ' that picks how the promotion summary counts are seeded.
                If reader("nob") = -1 Then
                    NF_Eval.cbENOB.Checked = True
                Else
                    NF_Eval.cbENOB.Checked = False
                End If
                If reader("regular") = -1 Then
                    NF_Eval.cbERegular.Checked = True
                Else
                    NF_Eval.cbERegular.Checked = False
                End If
                If reader("concurrent") = -1 Then
                    NF_Eval.cbEConcurrent.Checked = True
                Else
                    NF_Eval.cbEConcurrent.Checked = False
                End If

                If Not IsDBNull(reader("physicalreadiness")) Then
                    NF_Eval.tbEPhysicalReadiness.Text = reader("physicalreadiness")
                End If

                If Not IsDBNull(reader("billetsubcat")) Then
                    NF_Eval.coEBilletSubcat.Text = reader("billetsubcat")
                End If

                If Not IsDBNull(reader("reportingsenior")) Then
                    NF_Eval.tbEReportingSenior.Text = reader("reportingsenior")
                End If
                If Not IsDBNull(reader("rsgrade")) Then
                    NF_Eval.tbERSGrade.Text = reader("rsgrade")
                End If
                If Not IsDBNull(reader("rsdesig")) Then
                    NF_Eval.tbERSDesig.Text = reader("rsdesig")
                End If
                If Not IsDBNull(reader("rstitle")) Then
                    NF_Eval.tbERSTitle.Text = reader("rstitle")
                End If
                If Not IsDBNull(reader("rsuic")) Then
                    NF_Eval.tbERSUIC.Text = reader("rsuic")
                End If
                If Not IsDBNull(reader("rsssn")) Then
                    NF_Eval.tbERSSSN.Text = reader("rsssn")
                End If

                If Not IsDBNull(reader("achievements")) Then
                    NF_Eval.tbEAchievements.Text = reader("achievements")
                End If
                If Not IsDBNull(reader("primaryduty")) Then
                    NF_Eval.tbEPrimaryDuty.Text = reader("primaryduty")
                End If
                If Not IsDBNull(reader("duties")) Then
                    ' The stored text is trimmed of leading and trailing spaces and then prefixed
                    ' with exactly 21 spaces, so the indent is the same however the value was
                    ' saved.
                    NF_Eval.tbEDuties.Text = Space(21) & Trim(reader("duties"))
                    ' The caret is placed at position 20, which is inside the 21-space indent
                    ' rather than after it.
                    NF_Eval.tbEDuties.SelectionStart = 20
                End If

                If Not IsDBNull(reader("datecounseled")) Then
                    NF_Eval.coEDateCounseled.Text = reader("datecounseled")
                End If
                If Not IsDBNull(reader("counseler")) Then
                    NF_Eval.tbECounselor.Text = reader("counseler")
                End If

                ' Rating columns hold 0 to 5: 0 checks the NOB box and 1 to 5 check the box with
                ' the same number. Only the matching box is set to True and the others in the
                ' group are not touched, so a box checked by an earlier load stays checked. A
                ' value outside 0 to 5 checks nothing.
                If Not IsDBNull(reader("prof")) Then
                    If reader("prof") = 0 Then
                        NF_Eval.cbEProfNOB.Checked = True
                    ElseIf reader("prof") = 1 Then
                        NF_Eval.cbEProf1.Checked = True
                    ElseIf reader("prof") = 2 Then
                        NF_Eval.cbEProf2.Checked = True
                    ElseIf reader("prof") = 3 Then
                        NF_Eval.cbEProf3.Checked = True
                    ElseIf reader("prof") = 4 Then
                        NF_Eval.cbEProf4.Checked = True
                    ElseIf reader("prof") = 5 Then
                        NF_Eval.cbEProf5.Checked = True
                    End If
                End If
                If Not IsDBNull(reader("qual")) Then
                    If reader("qual") = 0 Then
                        NF_Eval.cbEQualNOB.Checked = True
                    ElseIf reader("qual") = 1 Then
                        NF_Eval.cbEQual1.Checked = True
                    ElseIf reader("qual") = 2 Then
                        NF_Eval.cbEQual2.Checked = True
                    ElseIf reader("qual") = 3 Then
                        NF_Eval.cbEQual3.Checked = True
                    ElseIf reader("qual") = 4 Then
                        NF_Eval.cbEQual4.Checked = True
                    ElseIf reader("qual") = 5 Then
                        NF_Eval.cbEQual5.Checked = True
                    End If
                End If

                ' The eo, mil, pa, team and lead groups follow the same 0-to-5 mapping as prof and
                ' qual, each with its own NOB box and numbered boxes.
                If Not IsDBNull(reader("eo")) Then
                    If reader("eo") = 0 Then
                        NF_Eval.cbEEONOB.Checked = True
                    ElseIf reader("eo") = 1 Then
                        NF_Eval.cbEEO1.Checked = True
                    ElseIf reader("eo") = 2 Then
                        NF_Eval.cbEEO2.Checked = True
                    ElseIf reader("eo") = 3 Then
                        NF_Eval.cbEEO3.Checked = True
                    ElseIf reader("eo") = 4 Then
                        NF_Eval.cbEEO4.Checked = True
                    ElseIf reader("eo") = 5 Then
                        NF_Eval.cbEEO5.Checked = True
                    End If
                End If
                If Not IsDBNull(reader("mil")) Then
                    If reader("mil") = 0 Then
                        NF_Eval.cbEMilNOB.Checked = True
                    ElseIf reader("mil") = 1 Then
                        NF_Eval.cbEMil1.Checked = True
                    ElseIf reader("mil") = 2 Then
                        NF_Eval.cbEMil2.Checked = True
                    ElseIf reader("mil") = 3 Then
                        NF_Eval.cbEMil3.Checked = True
                    ElseIf reader("mil") = 4 Then
                        NF_Eval.cbEMil4.Checked = True
                    ElseIf reader("mil") = 5 Then
                        NF_Eval.cbEMil5.Checked = True
                    End If
                End If
                If Not IsDBNull(reader("pa")) Then
                    If reader("pa") = 0 Then
                        NF_Eval.cbEPANOB.Checked = True
                    ElseIf reader("pa") = 1 Then
                        NF_Eval.cbEPA1.Checked = True
                    ElseIf reader("pa") = 2 Then
                        NF_Eval.cbEPA2.Checked = True
                    ElseIf reader("pa") = 3 Then
                        NF_Eval.cbEPA3.Checked = True
                    ElseIf reader("pa") = 4 Then
                        NF_Eval.cbEPA4.Checked = True
                    ElseIf reader("pa") = 5 Then
                        NF_Eval.cbEPA5.Checked = True
                    End If
                End If
                If Not IsDBNull(reader("team")) Then
                    If reader("team") = 0 Then
                        NF_Eval.cbETeamNOB.Checked = True
                    ElseIf reader("team") = 1 Then
                        NF_Eval.cbETeam1.Checked = True
                    ElseIf reader("team") = 2 Then
                        NF_Eval.cbETeam2.Checked = True
                    ElseIf reader("team") = 3 Then
                        NF_Eval.cbETeam3.Checked = True
                    ElseIf reader("team") = 4 Then
                        NF_Eval.cbETeam4.Checked = True
                    ElseIf reader("team") = 5 Then
                        NF_Eval.cbETeam5.Checked = True
                    End If
                End If
                If Not IsDBNull(reader("lead")) Then
                    If reader("lead") = 0 Then
                        NF_Eval.cbELeadNOB.Checked = True
                    ElseIf reader("lead") = 1 Then
                        NF_Eval.cbELead1.Checked = True
                    ElseIf reader("lead") = 2 Then
                        NF_Eval.cbELead2.Checked = True
                    ElseIf reader("lead") = 3 Then
                        NF_Eval.cbELead3.Checked = True
                    ElseIf reader("lead") = 4 Then
                        NF_Eval.cbELead4.Checked = True
                    ElseIf reader("lead") = 5 Then
                        NF_Eval.cbELead5.Checked = True
                    End If
                End If

                If Not IsDBNull(reader("recommenda")) Then
                    NF_Eval.tbERecommendA.Text = reader("recommenda")
                End If
                If Not IsDBNull(reader("recommendb")) Then
                    NF_Eval.tbERecommendB.Text = reader("recommendb")
                End If

                If Not IsDBNull(reader("rater")) Then
                    NF_Eval.tbERater.Text = reader("rater")
                End If

                If Not IsDBNull(reader("commentspitch")) Then
                    NF_Eval.coECommentsPitch.Text = reader("commentspitch")
                End If

                If Not IsDBNull(reader("comments")) Then
                    NF_Eval.tbEComments.Text = reader("comments")
                End If

                If Not IsDBNull(reader("qualifications")) Then
                    NF_Eval.tbEQualifications.Text = reader("qualifications")
                End If

                ' If this is a Not Observed Report, define Promo Summary based on this eval
                ' Else, Promo Points are based on eval that has following "Not Observed" evals and starts a new cycle
                If reader("nob") Then
                    ' reader("nob") is used directly as the condition, so any nonzero value, such
                    ' as -1, takes this branch. It sets all five counts to "0", so the
                    ' recommendation step below leaves at most one count at 1.
                    NF_Eval.tbESummarySP.Text = "0"
                    NF_Eval.tbESummaryProg.Text = "0"
                    NF_Eval.tbESummaryProm.Text = "0"
                    NF_Eval.tbESummaryMP.Text = "0"
                    NF_Eval.tbESummaryEP.Text = "0"
                Else
                    ' Otherwise the counts are copied as text from the promotion totals on
                    ' NF_Main, so whatever that form shows at this moment becomes the starting
                    ' point.
                    NF_Eval.tbESummarySP.Text = NF_Main.tbPromSP.Text
                    NF_Eval.tbESummaryProg.Text = NF_Main.tbPromPG.Text
                    NF_Eval.tbESummaryProm.Text = NF_Main.tbPromPM.Text
                    NF_Eval.tbESummaryMP.Text = NF_Main.tbPromMP.Text
                    NF_Eval.tbESummaryEP.Text = NF_Main.tbPromEP.Text
                End If

                ' Each recommendation value from 1 to 5 checks its box and adds one to the
                ' matching summary count. For example, if tbPromSP on NF_Main shows "3" and
                ' PromotionRecom is 1, tbESummarySP ends as "4". This step must follow the seeding
                ' above because it adds to the seeded text, and that text must convert with CInt
                ' or the exception leaves through the Finally block.
                If Not IsDBNull(reader("PromotionRecom")) Then
                    If reader("PromotionRecom") = 0 Then
                        NF_Eval.cbEPromRecNOB.Checked = True
                    ElseIf reader("PromotionRecom") = 1 Then
                        NF_Eval.cbEPromRecSP.Checked = True
                        NF_Eval.tbESummarySP.Text = CInt(NF_Eval.tbESummarySP.Text) + 1
                    ElseIf reader("PromotionRecom") = 2 Then
                        NF_Eval.cbEPromRecProg.Checked = True
                        NF_Eval.tbESummaryProg.Text = CInt(NF_Eval.tbESummaryProg.Text) + 1
                    ElseIf reader("PromotionRecom") = 3 Then
                        NF_Eval.cbEPromRecProm.Checked = True
                        NF_Eval.tbESummaryProm.Text = CInt(NF_Eval.tbESummaryProm.Text) + 1
                    ElseIf reader("PromotionRecom") = 4 Then
                        NF_Eval.cbEPromRecMP.Checked = True
                        NF_Eval.tbESummaryMP.Text = CInt(NF_Eval.tbESummaryMP.Text) + 1
                    ElseIf reader("PromotionRecom") = 5 Then
                        NF_Eval.cbEPromRecEP.Checked = True
                        NF_Eval.tbESummaryEP.Text = CInt(NF_Eval.tbESummaryEP.Text) + 1
                    End If
                End If

                ' RetentionYes and RetentionNo are read independently, so the two boxes can both
                ' end up checked or both cleared, exactly as the stored flags say.
                If reader("RetentionYes") = -1 Then
                    NF_Eval.cbERetentionYes.Checked = True
                Else
                    NF_Eval.cbERetentionYes.Checked = False
                End If
                If reader("RetentionNo") = -1 Then
                    NF_Eval.cbERetentionNo.Checked = True
                Else
                    NF_Eval.cbERetentionNo.Checked = False
                End If

                If Not IsDBNull(reader("rsaddress")) Then
                    NF_Eval.tbERSAddress.Text = reader("rsaddress")
                End If

                If Not IsDBNull(reader("seniorrater")) Then
                    NF_Eval.tbESeniorRater.Text = reader("seniorrater")
                End If

                ' The statement pair works like the retention pair: each box follows its own
                ' column with the same -1 test.
                If reader("StatementYes") = -1 Then
                    NF_Eval.cbEStatementYes.Checked = True
                Else
                    NF_Eval.cbEStatementYes.Checked = False
                End If
                If reader("statementno") = -1 Then
                    NF_Eval.cbEStatementNo.Checked = True
                Else
                    NF_Eval.cbEStatementNo.Checked = False
                End If

                If Not IsDBNull(reader("rsinfo")) Then
                    NF_Eval.tbERSInfo.Text = reader("rsinfo")
                End If

            End While

            Finally
            ' The reader is closed before its connection. The Nothing check covers a failure
            ' inside ExecuteReader, when no reader was assigned.
            If reader IsNot Nothing Then reader.Close()

            ' Closing and disposing here release the connection even when a column read or a CInt
            ' conversion inside the loop throws.
            conn.Close()
            conn.Dispose()
            End Try
            ' This is reached only when the Try block finishes without an exception, and it is
            ' also reached when no row matched the key.
            My.Settings.ScreenAction = "Update"
        End If

        ' This runs whether or not the path setting was empty. In the empty case conn was never
        ' assigned, so it simply stays Nothing.
        conn = Nothing

    End Sub

End Module
