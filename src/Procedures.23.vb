' Fills the NF_Chief form's controls from one row of the Folders table, which it picks by the
' numeric id passed in and reads from the database named in My.Settings. A single procedure opens
' an OleDb connection, runs a select, and copies each column into a text box, date picker, combo
' box, check box or menu item. Five summary boxes are the exception: they are copied from NF_Main
' instead of from the database. Text and date columns are written only when they are not null, so
' earlier contents survive a null column, whereas yes/no columns always overwrite their check box.
' Once the connection object exists, the reader and connection are closed in a Finally block
' however the read ends.
Imports System.Math
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Drawing.Printing

''' <summary>
''' Module members can be called from anywhere in the project without qualification. The routine
''' here writes straight into NF_Chief's controls instead of returning data, so calling it changes
''' what the form currently shows.
''' </summary>
Module Procedures
    ''' <summary>
    ''' RptId must be text that CInt can turn into a number after trimming, such as " 42 " giving
    ''' 42. Text such as "abc" raises a conversion error before any connection is created. NF_Chief
    ''' and NF_Main must be usable, since values are read from one and written to the other.
    ''' </summary>
    Public Sub LoadChiefFromTemplate(ByVal RptId As String)
        Dim Connection As OleDbConnection
        Dim reader As OleDbDataReader = Nothing
        Dim Command As New OleDbCommand
        Dim ConnectionString As String
        Dim CommandString As String

        ' With no database path configured, the routine does nothing and the form keeps whatever
        ' it already shows.
        If Len(My.Settings.DBPath) > 0 Then
            ' Both the provider and the path come from application settings, so the same code
            ' works with whichever OleDb provider is stored there.
            ConnectionString = "Provider=" & My.Settings.DBProvider & _
                               ";Data Source=" & My.Settings.DBPath
            ' The id is converted to an integer before it is appended to the SQL text, so only a
            ' number reaches the query.
            CommandString = "Select * from Folders where FolderId = " & CInt(Trim(RptId))
            Connection = New OleDbConnection(ConnectionString)
            ' The Try begins after the connection object is built, so the Finally can always close
            ' and dispose it, even when Open or ExecuteReader fails.
            Try
            Connection.Open()
            Command.Connection = Connection
            Command.CommandText = CommandString
            ' If ExecuteReader throws, reader stays Nothing, which is why the Finally tests it
            ' before closing.
            reader = Command.ExecuteReader()
            ' Each matching row is copied over the previous one, so if several rows share the id,
            ' the last one read decides the form's contents. When no row matches, the form is left
            ' unchanged.
            While reader.Read()
                ' Name, rate, desig and ssn are each shown in two text boxes that receive the same
                ' value. A null column skips the assignment and keeps the boxes' earlier text.
                If Not IsDBNull(reader("name")) Then
                    NF_Chief.tbCName1.Text = reader("name")
                    NF_Chief.tbCName2.Text = reader("name")
                End If
                If Not IsDBNull(reader("rate")) Then
                    NF_Chief.tbCRate1.Text = reader("rate")
                    NF_Chief.tbCRate2.Text = reader("rate")
                End If
                If Not IsDBNull(reader("desig")) Then
                    NF_Chief.tbCDesig1.Text = reader("desig")
                    NF_Chief.tbCDesig2.Text = reader("desig")
                End If
                If Not IsDBNull(reader("ssn")) Then
                    NF_Chief.tbCSSN1.Text = reader("ssn")
                    NF_Chief.tbCSSN2.Text = reader("ssn")
                End If
                ' Yes/no columns are compared with True and both branches set the box, so these
                ' check boxes are always overwritten, unlike the text fields.
                If reader("active") = True Then
                    NF_Chief.cbCActive.Checked = True
                Else
                    NF_Chief.cbCActive.Checked = False
                End If
                If reader("tar") = True Then
                    NF_Chief.cbCTAR.Checked = True
                Else
                    NF_Chief.cbCTAR.Checked = False
                End If
                If reader("inactive") = True Then
                    NF_Chief.cbCInactive.Checked = True
                Else
                    NF_Chief.cbCInactive.Checked = False
                End If
                If reader("atadsw") = True Then
                    NF_Chief.cbCATADSW.Checked = True
                Else
                    NF_Chief.cbCATADSW.Checked = False
                End If
                If Not IsDBNull(reader("uic")) Then
                    ' The null test uses "uic" and the read uses "UIC". The data reader's lookup
                    ' by name falls back to a case-insensitive match, so both refer to the same
                    ' column.
                    NF_Chief.tbCUIC.Text = reader("UIC")
                End If
                If Not IsDBNull(reader("shipstation")) Then
                    NF_Chief.tbCShipStation.Text = reader("shipstation")
                End If
                If Not IsDBNull(reader("promotionstatus")) Then
                    NF_Chief.coCPromotionStatus.Text = reader("promotionstatus")
                End If
                If Not IsDBNull(reader("datereported")) Then
                    ' The custom format shows a two-digit year, a three-letter month and a
                    ' two-digit day. It is set only when a date exists, so a null date leaves the
                    ' picker's format and value as they were.
                    NF_Chief.dteCDateReported.CustomFormat = "yyMMMdd"
                    NF_Chief.dteCDateReported.Value = reader("datereported")
                End If
                If reader("periodic") = True Then
                    NF_Chief.cbCPeriodic.Checked = True
                Else
                    NF_Chief.cbCPeriodic.Checked = False
                End If
                If reader("detind") = True Then
                    NF_Chief.cbCDetInd.Checked = True
                Else
                    NF_Chief.cbCDetInd.Checked = False
                End If
                If reader("frocking") = True Then
                    NF_Chief.cbCFrocking.Checked = True
                Else
                    NF_Chief.cbCFrocking.Checked = False
                End If
                If reader("special") = True Then
                    NF_Chief.cbCSpecial.Checked = True
                Else
                    NF_Chief.cbCSpecial.Checked = False
                End If
                ' The from and to dates follow the same rule as the reported date: format and
                ' value change only when the column holds a value.
                If Not IsDBNull(reader("fromdate")) Then
                    NF_Chief.dteCFromDate.CustomFormat = "yyMMMdd"
                    NF_Chief.dteCFromDate.Value = reader("fromdate")
                End If
                If Not IsDBNull(reader("todate")) Then
                    NF_Chief.dteCToDate.CustomFormat = "yyMMMdd"
                    NF_Chief.dteCToDate.Value = reader("todate")
                End If
                If reader("nob") = True Then
                    NF_Chief.cbCNOB.Checked = True
                Else
                    NF_Chief.cbCNOB.Checked = False
                End If
                If reader("regular") = True Then
                    NF_Chief.cbCRegular.Checked = True
                Else
                    NF_Chief.cbCRegular.Checked = False
                End If
                If reader("concurrent") = True Then
                    NF_Chief.cbCConcurrent.Checked = True
                Else
                    NF_Chief.cbCConcurrent.Checked = False
                End If
                If reader("opscdr") = True Then
                    NF_Chief.cbCOpsCdr.Checked = True
                Else
                    NF_Chief.cbCOpsCdr.Checked = False
                End If
                If Not IsDBNull(reader("physicalreadiness")) Then
                    NF_Chief.tbCPhysicalReadiness.Text = reader("physicalreadiness")
                End If
                If Not IsDBNull(reader("billetsubcat")) Then
                    NF_Chief.coCBilletSubcat.Text = reader("billetsubcat")
                End If
                If Not IsDBNull(reader("reportingsenior")) Then
                    NF_Chief.tbCReportingSenior.Text = reader("reportingsenior")
                End If
                If Not IsDBNull(reader("rsgrade")) Then
                    NF_Chief.tbCRSGrade.Text = reader("rsgrade")
                End If
                If Not IsDBNull(reader("rsdesig")) Then
                    NF_Chief.tbCRSDesig.Text = reader("rsdesig")
                End If
                If Not IsDBNull(reader("rstitle")) Then
                    NF_Chief.tbCRSTitle.Text = reader("rstitle")
                End If
                If Not IsDBNull(reader("rsuic")) Then
                    NF_Chief.tbCRSUIC.Text = reader("rsuic")
                End If
                If Not IsDBNull(reader("rsssn")) Then
                    NF_Chief.tbCRSSSN.Text = reader("rsssn")
                End If
                ' Achievements and primary duty are copied as stored, unlike duties below, which
                ' is reshaped before display.
                If Not IsDBNull(reader("achievements")) Then
                    NF_Chief.tbCAchievements.Text = reader("achievements")
                End If
                If Not IsDBNull(reader("primaryduty")) Then
                    NF_Chief.tbCPrimaryDuty.Text = reader("primaryduty")
                End If
                If Not IsDBNull(reader("duties")) Then
                    ' The stored duties text is trimmed and then indented by 21 spaces. For
                    ' example, "Leads team" becomes 21 spaces followed by those 10 characters, 31
                    ' characters in all.
                    NF_Chief.tbCDuties.Text = Space(21) & Trim(reader("duties"))
                    ' Index 20 puts the caret inside the indentation, just before the last of the
                    ' 21 leading spaces.
                    NF_Chief.tbCDuties.SelectionStart = 20
                End If
                If Not IsDBNull(reader("datecounseled")) Then
                    NF_Chief.coCDateCounseled.Text = reader("datecounseled")
                End If
                If Not IsDBNull(reader("counseler")) Then
                    NF_Chief.tbCCounselor.Text = reader("counseler")
                End If
                If Not IsDBNull(reader("lead")) Then
                    ' Values 0 through 5 each check one of six boxes, with 0 going to the NOB box.
                    ' Only the matching box is set checked, and none of the others is cleared
                    ' here. A value outside 0 to 5 checks nothing.
                    If reader("lead") = 0 Then
                        NF_Chief.cbCLeadNOB.Checked = True
                    ElseIf reader("lead") = 1 Then
                        NF_Chief.cbCLead1.Checked = True
                    ElseIf reader("lead") = 2 Then
                        NF_Chief.cbCLead2.Checked = True
                    ElseIf reader("lead") = 3 Then
                        NF_Chief.cbCLead3.Checked = True
                    ElseIf reader("lead") = 4 Then
                        NF_Chief.cbCLead4.Checked = True
                    ElseIf reader("lead") = 5 Then
                        NF_Chief.cbCLead5.Checked = True
                    End If
                End If
                If Not IsDBNull(reader("tac")) Then
                    ' The tac, prof, mis, eo, team and mil columns below use the same 0-to-5
                    ' mapping onto their own six boxes, with the same behaviour for nulls and
                    ' out-of-range values.
                    If reader("tac") = 0 Then
                        NF_Chief.cbCTacNOB.Checked = True
                    ElseIf reader("tac") = 1 Then
                        NF_Chief.cbCTac1.Checked = True
                    ElseIf reader("tac") = 2 Then
                        NF_Chief.cbCTac2.Checked = True
                    ElseIf reader("tac") = 3 Then
                        NF_Chief.cbCTac3.Checked = True
                    ElseIf reader("tac") = 4 Then
                        NF_Chief.cbCTac4.Checked = True
                    ElseIf reader("tac") = 5 Then
                        NF_Chief.cbCTac5.Checked = True
                    End If
                End If
                If Not IsDBNull(reader("prof")) Then
                    If reader("prof") = 0 Then
                        NF_Chief.cbCProfNOB.Checked = True
                    ElseIf reader("prof") = 1 Then
                        NF_Chief.cbCProf1.Checked = True
                    ElseIf reader("prof") = 2 Then
                        NF_Chief.cbCProf2.Checked = True
                    ElseIf reader("prof") = 3 Then
                        NF_Chief.cbCProf3.Checked = True
                    ElseIf reader("prof") = 4 Then
                        NF_Chief.cbCProf4.Checked = True
                    ElseIf reader("prof") = 5 Then
                        NF_Chief.cbCProf5.Checked = True
                    End If
                End If
                If Not IsDBNull(reader("mis")) Then

                    If reader("mis") = 0 Then
                        NF_Chief.cbCMisNOB.Checked = True
                    ElseIf reader("mis") = 1 Then
                        NF_Chief.cbCMis1.Checked = True
                    ElseIf reader("mis") = 2 Then
                        NF_Chief.cbCMis2.Checked = True
                    ElseIf reader("mis") = 3 Then
                        NF_Chief.cbCMis3.Checked = True
                    ElseIf reader("mis") = 4 Then
                        NF_Chief.cbCMis4.Checked = True
                    ElseIf reader("mis") = 5 Then
                        NF_Chief.cbCMis5.Checked = True
                    End If
                End If
                If Not IsDBNull(reader("eo")) Then
                    If reader("eo") = 0 Then
                        NF_Chief.cbCEONOB.Checked = True
                    ElseIf reader("eo") = 1 Then
                        NF_Chief.cbCEO1.Checked = True
                    ElseIf reader("eo") = 2 Then
                        NF_Chief.cbCEO2.Checked = True
                    ElseIf reader("eo") = 3 Then
                        NF_Chief.cbCEO3.Checked = True
                    ElseIf reader("eo") = 4 Then
                        NF_Chief.cbCEO4.Checked = True
                    ElseIf reader("eo") = 5 Then
                        NF_Chief.cbCEO5.Checked = True
                    End If
                End If
                If Not IsDBNull(reader("team")) Then
                    If reader("team") = 0 Then
                        NF_Chief.cbCTeamNOB.Checked = True
                    ElseIf reader("team") = 1 Then
                        NF_Chief.cbCTeam1.Checked = True
                    ElseIf reader("team") = 2 Then
                        NF_Chief.cbCTeam2.Checked = True
                    ElseIf reader("team") = 3 Then
                        NF_Chief.cbCTeam3.Checked = True
                    ElseIf reader("team") = 4 Then
                        NF_Chief.cbCTeam4.Checked = True
                    ElseIf reader("team") = 5 Then
                        NF_Chief.cbCTeam5.Checked = True
                    End If
                End If
                If Not IsDBNull(reader("mil")) Then
                    If reader("mil") = 0 Then
                        NF_Chief.cbCMILNOB.Checked = True
                    ElseIf reader("mil") = 1 Then
                        NF_Chief.cbCMIL1.Checked = True
                    ElseIf reader("mil") = 2 Then
                        NF_Chief.cbCMIL2.Checked = True
                    ElseIf reader("mil") = 3 Then
                        NF_Chief.cbCMIL3.Checked = True
                    ElseIf reader("mil") = 4 Then
                        NF_Chief.cbCMIL4.Checked = True
                    ElseIf reader("mil") = 5 Then
                        NF_Chief.cbCMIL5.Checked = True
                    End If
                End If
                ' The two recommendation boxes and the comments box keep their previous text when
                ' the matching column is null.
                If Not IsDBNull(reader("recommenda")) Then
                    NF_Chief.tbCRecommendA.Text = reader("recommenda")
                End If
                If Not IsDBNull(reader("recommendb")) Then
                    NF_Chief.tbCRecommendB.Text = reader("recommendb")
                End If
                If Not IsDBNull(reader("commentspitch")) Then
                    NF_Chief.coCCommentsPitch.Text = reader("commentspitch")
                End If
                If Not IsDBNull(reader("comments")) Then
                    NF_Chief.tbCComments.Text = reader("comments")
                End If
                ' These five boxes are filled from NF_Main's promotion boxes rather than from the
                ' database, once per row read. NF_Main must therefore already hold those values
                ' when this runs.
                NF_Chief.tbCSummarySP.Text = NF_Main.tbPromSP.Text
                NF_Chief.tbCSummaryProg.Text = NF_Main.tbPromPG.Text
                NF_Chief.tbCSummaryProm.Text = NF_Main.tbPromPM.Text
                NF_Chief.tbCSummaryMP.Text = NF_Main.tbPromMP.Text
                NF_Chief.tbCSummaryEP.Text = NF_Main.tbPromEP.Text
                If Not IsDBNull(reader("PromotionRecom")) Then
                    ' A stored value of 3, for example, checks cbCPromRecProm. 0 checks the NOB
                    ' box, and 1 to 5 run through SP, Prog, Prom, MP and EP in that order. No
                    ' other box is unchecked here.
                    If reader("PromotionRecom") = 0 Then
                        NF_Chief.cbCPromRecNOB.Checked = True
                    ElseIf reader("PromotionRecom") = 1 Then
                        NF_Chief.cbCPromRecSP.Checked = True
                    ElseIf reader("PromotionRecom") = 2 Then
                        NF_Chief.cbCPromRecProg.Checked = True
                    ElseIf reader("PromotionRecom") = 3 Then
                        NF_Chief.cbCPromRecProm.Checked = True
                    ElseIf reader("PromotionRecom") = 4 Then
                        NF_Chief.cbCPromRecMP.Checked = True
                    ElseIf reader("PromotionRecom") = 5 Then
                        NF_Chief.cbCPromRecEP.Checked = True
                    End If
                End If
                If Not IsDBNull(reader("rsaddress")) Then
                    NF_Chief.tbCRSAddress.Text = reader("rsaddress")
                End If
                ' The yes and no statement columns are read separately, so both boxes end up
                ' checked, or both unchecked, if the row holds that.
                If reader("StatementYes") = True Then
                    NF_Chief.cbCStatementYes.Checked = True
                Else
                    NF_Chief.cbCStatementYes.Checked = False
                End If
                If reader("statementno") = True Then
                    NF_Chief.cbCStatementNo.Checked = True
                Else
                    NF_Chief.cbCStatementNo.Checked = False
                End If

                If Not IsDBNull(reader("rsinfo")) Then
                    NF_Chief.tbCRSInfo.Text = reader("rsinfo")
                End If
                If reader("AutoSummary") = True Then
                    ' This flag sets the check state of a menu item on NF_Chief rather than a
                    ' check box.
                    NF_Chief.AutoSummaryToolStripMenuItem.CheckState = CheckState.Checked
                Else
                    NF_Chief.AutoSummaryToolStripMenuItem.CheckState = CheckState.Unchecked
                End If
            End While
            Finally
            ' The reader is closed first, then the connection is closed and disposed, whether the
            ' loop finished or threw. With no Catch, any exception still reaches the caller after
            ' this cleanup.
            If reader IsNot Nothing Then reader.Close()
            Connection.Close()
            Connection.Dispose()
            End Try
        End If
        ' This only drops the local reference. When no path is configured, the variable was never
        ' assigned, and this is the only statement that touches it.
        Connection = Nothing
    End Sub
End Module
