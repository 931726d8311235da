' Two routines work against an OLE DB database whose provider and file path come from My.Settings,
' and both return at once when no path is stored. LoadSummaryDD reads profile names from the
' Summary table into the profile dropdown on NF_Summary. UpdateTemplate runs only when the
' ScreenAction setting is "Update". It copies every field of NF_Template into positional
' parameters and overwrites the Folders row whose id is typed in NF_Main's folder-selection box.
' Each routine opens its own connection and closes and disposes it in a Finally block, so an error
' still releases the connection while the exception passes up to the caller.
Imports System.Data.OleDb
Imports System.Data.SqlTypes
Imports System.Windows.Forms
Imports System.IO.Path


Partial Module Procedures

    ''' <summary>
    ''' Names are added in whatever order the query returns them, since there is no ORDER BY, and a
    ''' name stored on several rows appears several times in the dropdown.
    ''' </summary>
    Sub LoadSummaryDD()
        ' Populates Dropdown ComboBox with Summary Profile names

        Dim strConnection As String
        Dim dbcsAccess As OleDbConnection
        Dim dbcmAccess As New OleDbCommand
        ' Starting the reader as Nothing lets the Finally block tell whether ExecuteReader got far
        ' enough to need closing.
        Dim dbrsAccess As OleDbDataReader = Nothing

        ' With no database path the routine leaves without touching the dropdown, so any items
        ' already in it stay.
        If Len(My.Settings.DBPath) <= 0 Then Exit Sub

        ' The connection string is built by plain concatenation, giving "Provider=<provider
        ' setting>;Data Source=<path setting>".
        strConnection = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
        Dim strSqlQuery As String = "Select ProfileName from Summary"
        ' The connection is created before the Try, so the Finally can always reach it; a failure
        ' in Open or ExecuteReader still gets it closed.
        dbcsAccess = New OleDbConnection(strConnection)
        Try
        dbcsAccess.Open()

        dbcmAccess.Connection = dbcsAccess
        dbcmAccess.CommandText = strSqlQuery

        ' The open reader holds the connection until it is closed in the Finally block.
        dbrsAccess = dbcmAccess.ExecuteReader

        ' The list is cleared before reading, so an empty Summary table leaves the dropdown empty.
        NF_Summary.CboSProfile.Items.Clear()
        If dbrsAccess.HasRows Then
            While dbrsAccess.Read
                ' Rows whose ProfileName is NULL are skipped, so the dropdown can hold fewer items
                ' than the table has rows.
                If IsDBNull(dbrsAccess("ProfileName")) = False Then
                    ' The field value object itself is added, and the ComboBox shows its text
                    ' form.
                    NF_Summary.CboSProfile.Items.Add(dbrsAccess("ProfileName"))
                End If
            End While
        End If

        Finally
        ' The reader is closed before its connection; the Nothing test covers the case where the
        ' query failed before a reader existed.
        If dbrsAccess IsNot Nothing Then dbrsAccess.Close()
        dbcsAccess.Close()
        dbcsAccess.Dispose()
        End Try

        dbcsAccess = Nothing

    End Sub

    ''' <summary>
    ''' Builds one parameterized UPDATE from the NF_Template controls and runs it against the
    ''' selected Folders row, then releases the connection.
    ''' </summary>
    Sub UpdateTemplate()

        Dim c1 As Integer
        Dim Temp_SSN As String = Nothing
        Dim Temp_RSSSN As String = Nothing
        Dim strConnection As String
        Dim OleDbConn As OleDbConnection
        Dim OleDbI As New OleDbCommand
        Dim strSqlQuery As String

        c1 = 0

        ' Any ScreenAction other than the text "Update" leaves the routine before anything is
        ' built or written.
        If My.Settings.ScreenAction <> "Update" Then Exit Sub

        ' With no database path set, the routine returns without reading the form.
        If Len(My.Settings.DBPath) <= 0 Then Exit Sub

        strConnection = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

        ' OLE DB binds each ? by position, not by name, so the 64 AddWithValue calls below must
        ' stay in exactly this SET order; the names passed with them are only labels. The folder
        ' id is converted with CInt and joined into the text: "12" gives WHERE FolderId = 12, and
        ' an empty or non-numeric box throws before any connection exists.
        strSqlQuery = "UPDATE Folders SET " & _
        "FolderName=?, Name=?, Rate=?, Desig=?, SSN=?, " & _
        "Active=?, TAR=?, Inactive=?, ATADSW=?, UIC=?, " & _
        "ShipStation=?, PromotionStatus=?, DateReported=?, Periodic=?, DetInd=?, " & _
        "Frocking=?, Special=?, FromDate=?, ToDate=?, NOB=?, " & _
        "Regular=?, Concurrent=?, OpsCdr=?, PhysicalReadiness=?, BilletSubcat=?, " & _
        "ReportingSenior=?,  RSGrade=?, RSDesig=?, RSTitle=?, RSUIC=?, " & _
        "RSSSN=?, Achievements=?, PrimaryDuty=?, Duties=?, DateCounseled=?, " & _
        "Counseler=?, PROF=?, QUAL=?, EO=?, MIL=?, " & _
        "PA=?, TEAM=?, LEAD=?, MIS=?, TAC=?, " & _
        "RecommendA=?, RecommendB=?, Rater=?, CommentsPitch=?, Comments=?, " & _
        "Qualifications=?, PromotionRecom=?, RetentionYes=?, RetentionNo=?, " & _
        "RSAddress=?, SeniorRater=?, StatementYes=?, StatementNo=?, RSInfo=?, " & _
        "SummarySP=?, SummaryProg=?, SummaryProm=?, SummaryMP=?, SummaryEP=? " & _
        "WHERE FolderId = " & CInt(NF_Main.tbFolderSelection.Text)
        OleDbConn = New OleDbConnection(strConnection)

        OleDbI.Connection = OleDbConn
        OleDbI.CommandText = strSqlQuery

        ' The command was just created, so the list starts empty and the first value added lines
        ' up with the first placeholder.
        OleDbI.Parameters.Clear()

        OleDbI.Parameters.AddWithValue("FolderName", Trim(NF_Template.tbTFolderName.Text))
        OleDbI.Parameters.AddWithValue("Name", Trim(NF_Template.tbTName.Text))
        OleDbI.Parameters.AddWithValue("Rate", Trim(NF_Template.tbTRate.Text))
        OleDbI.Parameters.AddWithValue("Desig", Trim(NF_Template.tbTDesig.Text))

        ' The SSN box is read as three digit groups at positions 1-3, 5-6 and 8-11, skipping the
        ' separators at 4 and 7: "111-22-3333" becomes "111223333" (9 characters) and is stored. A
        ' partial entry such as "111-2" becomes "1112" and is stored as NULL.
        Temp_SSN = Trim(Mid(NF_Template.tbTSSN.Text, 1, 3)) & Trim(Mid(NF_Template.tbTSSN.Text, 5, 2)) & Trim(Mid(NF_Template.tbTSSN.Text, 8, 4))
        If Len(Temp_SSN) = 9 Then
            OleDbI.Parameters.AddWithValue("SSN", Temp_SSN)
        Else
            OleDbI.Parameters.AddWithValue("SSN", DBNull.Value)
        End If

        ' Each check box is stored as -1 when checked and 0 when not, matching the convention
        ' where True is -1.
        If NF_Template.cbTActive.Checked = True Then
            OleDbI.Parameters.AddWithValue("Active", -1)
        Else
            OleDbI.Parameters.AddWithValue("Active", 0)
        End If

        If NF_Template.cbTTAR.Checked = True Then
            OleDbI.Parameters.AddWithValue("TAR", -1)
        Else
            OleDbI.Parameters.AddWithValue("TAR", 0)
        End If

        If NF_Template.cbTInactive.Checked = True Then
            OleDbI.Parameters.AddWithValue("Inactive", -1)
        Else
            OleDbI.Parameters.AddWithValue("Inactive", 0)
        End If

        If NF_Template.cbTATADSW.Checked = True Then
            OleDbI.Parameters.AddWithValue("ATADSW", -1)
        Else
            OleDbI.Parameters.AddWithValue("ATADSW", 0)
        End If

        OleDbI.Parameters.AddWithValue("UIC", Trim(NF_Template.tbTUIC.Text))
        OleDbI.Parameters.AddWithValue("ShipStation", Trim(NF_Template.tbTShipStation.Text))

        OleDbI.Parameters.AddWithValue("PromotionStatus", Trim(NF_Template.coTPromotionStatus.Text))

        ' A date picker whose CustomFormat is a single space counts as blank and is stored as
        ' NULL; otherwise its full Value is stored, time of day included.
        If NF_Template.dteTDateReported.CustomFormat = " " Then
            OleDbI.Parameters.AddWithValue("DateReported", DBNull.Value)
        Else
            OleDbI.Parameters.AddWithValue("DateReported", NF_Template.dteTDateReported.Value)
        End If


        If NF_Template.cbTPeriodic.Checked = True Then
            OleDbI.Parameters.AddWithValue("Periodic", -1)
        Else
            OleDbI.Parameters.AddWithValue("Periodic", 0)
        End If

        If NF_Template.cbTDetInd.Checked = True Then
            OleDbI.Parameters.AddWithValue("DetInd", -1)
        Else
            OleDbI.Parameters.AddWithValue("DetInd", 0)
        End If

        If NF_Template.cbTFrocking.Checked = True Then
            OleDbI.Parameters.AddWithValue("Frocking", -1)
        Else
            OleDbI.Parameters.AddWithValue("Frocking", 0)
        End If

        If NF_Template.cbTSpecial.Checked = True Then
            OleDbI.Parameters.AddWithValue("Special", -1)
        Else
            OleDbI.Parameters.AddWithValue("Special", 0)
        End If

        ' FromDate and ToDate each follow the same single-space blank rule on their own, so either
        ' can be NULL while the other holds a date.
        If NF_Template.dteTFromDate.CustomFormat = " " Then
            OleDbI.Parameters.AddWithValue("FromDate", DBNull.Value)
        Else
            OleDbI.Parameters.AddWithValue("FromDate", NF_Template.dteTFromDate.Value)
        End If
        If NF_Template.dteTToDate.CustomFormat = " " Then
            OleDbI.Parameters.AddWithValue("ToDate", DBNull.Value)
        Else
            OleDbI.Parameters.AddWithValue("ToDate", NF_Template.dteTToDate.Value)
        End If

        If NF_Template.cbTNOB.Checked = True Then
            OleDbI.Parameters.AddWithValue("NOB", -1)
        Else
            OleDbI.Parameters.AddWithValue("NOB", 0)
        End If

        If NF_Template.cbTRegular.Checked = True Then
            OleDbI.Parameters.AddWithValue("Regular", -1)
        Else
            OleDbI.Parameters.AddWithValue("Regular", 0)
        End If

        If NF_Template.cbTConcurrent.Checked = True Then
            OleDbI.Parameters.AddWithValue("Concurrent", -1)
        Else
            OleDbI.Parameters.AddWithValue("Concurrent", 0)
        End If

        If NF_Template.cbTOpsCdr.Checked = True Then
            OleDbI.Parameters.AddWithValue("OpsCdr", -1)
        Else
            OleDbI.Parameters.AddWithValue("OpsCdr", 0)
        End If

        OleDbI.Parameters.AddWithValue("PhysicalReadiness", Trim(NF_Template.tbTPhysicalReadiness.Text))
        ' BilletSubcat is stored without trimming, so any leading or trailing spaces in the combo
        ' text are kept.
        OleDbI.Parameters.AddWithValue("BilletSubcat", NF_Template.coTBilletSubcat.Text)
        OleDbI.Parameters.AddWithValue("ReportingSenior", Trim(NF_Template.tbTReportingSenior.Text))
        OleDbI.Parameters.AddWithValue("RSGrade", Trim(NF_Template.tbTRSGrade.Text))
        OleDbI.Parameters.AddWithValue("RSDesig", Trim(NF_Template.tbTRSDesig.Text))
        OleDbI.Parameters.AddWithValue("RSTitle", Trim(NF_Template.tbTRSTitle.Text))
        OleDbI.Parameters.AddWithValue("RSUIC", Trim(NF_Template.tbTRSUIC.Text))
        ' The reporting senior's SSN is sliced the same way as the member's: it is stored only
        ' when exactly 9 characters remain, otherwise as NULL.
        Temp_RSSSN = Trim(Mid(NF_Template.tbTRSSSN.Text, 1, 3)) & Trim(Mid(NF_Template.tbTRSSSN.Text, 5, 2)) & Trim(Mid(NF_Template.tbTRSSSN.Text, 8, 4))
        If Len(Temp_RSSSN) = 9 Then
            OleDbI.Parameters.AddWithValue("RSSSN", Temp_RSSSN)
        Else
            OleDbI.Parameters.AddWithValue("RSSSN", DBNull.Value)
        End If

        ' Achievements is stored untrimmed, which keeps multi-line text exactly as typed.
        OleDbI.Parameters.AddWithValue("Achievements", NF_Template.tbTAchievements.Text)
        OleDbI.Parameters.AddWithValue("PrimaryDuty", Trim(NF_Template.tbTPrimaryDuty.Text))
        OleDbI.Parameters.AddWithValue("Duties", Trim(NF_Template.tbTDuties.Text))
        ' DateCounseled is stored as the trimmed combo text, not as a date value, so no blank-date
        ' check applies here.
        OleDbI.Parameters.AddWithValue("DateCounseled", Trim(NF_Template.coTDateCounseled.Text))
        OleDbI.Parameters.AddWithValue("Counseler", Trim(NF_Template.tbTCounseler.Text))

        ' In each rating group the boxes are tested in order NOB, 1, 2, 3, 4, 5 and the first
        ' checked one wins. NOB stores 0 and no checked box stores NULL. If both 2 and 4 are
        ' checked, 2 is stored.
        If NF_Template.cbTPROFNOB.Checked = True Then
            OleDbI.Parameters.AddWithValue("PROF", 0)
        ElseIf NF_Template.cbTPROF1.Checked = True Then
            OleDbI.Parameters.AddWithValue("PROF", 1)
        ElseIf NF_Template.cbTPROF2.Checked = True Then
            OleDbI.Parameters.AddWithValue("PROF", 2)
        ElseIf NF_Template.cbTPROF3.Checked = True Then
            OleDbI.Parameters.AddWithValue("PROF", 3)
        ElseIf NF_Template.cbTPROF4.Checked = True Then
            OleDbI.Parameters.AddWithValue("PROF", 4)
        ElseIf NF_Template.cbTPROF5.Checked = True Then
            OleDbI.Parameters.AddWithValue("PROF", 5)
        Else
            OleDbI.Parameters.AddWithValue("PROF", DBNull.Value)
        End If

        ' The same first-checked-wins scale of 0 to 5, or NULL, is applied to QUAL and to each of
        ' the rating groups after it.
        If NF_Template.cbTQUALNOB.Checked = True Then
            OleDbI.Parameters.AddWithValue("QUAL", 0)
        ElseIf NF_Template.cbTQUAL1.Checked = True Then
            OleDbI.Parameters.AddWithValue("QUAL", 1)
        ElseIf NF_Template.cbTQual2.Checked = True Then
            OleDbI.Parameters.AddWithValue("QUAL", 2)
        ElseIf NF_Template.cbTQual3.Checked = True Then
            OleDbI.Parameters.AddWithValue("QUAL", 3)
        ElseIf NF_Template.cbTQual4.Checked = True Then
            OleDbI.Parameters.AddWithValue("QUAL", 4)
        ElseIf NF_Template.cbTQual5.Checked = True Then
            OleDbI.Parameters.AddWithValue("QUAL", 5)
        Else
            OleDbI.Parameters.AddWithValue("QUAL", DBNull.Value)
        End If

        If NF_Template.cbTEONOB.Checked = True Then
            OleDbI.Parameters.AddWithValue("EO", 0)
        ElseIf NF_Template.cbTEO1.Checked = True Then
            OleDbI.Parameters.AddWithValue("EO", 1)
        ElseIf NF_Template.cbTEO2.Checked = True Then
            OleDbI.Parameters.AddWithValue("EO", 2)
        ElseIf NF_Template.cbTEO3.Checked = True Then
            OleDbI.Parameters.AddWithValue("EO", 3)
        ElseIf NF_Template.cbTEO4.Checked = True Then
            OleDbI.Parameters.AddWithValue("EO", 4)
        ElseIf NF_Template.cbTEO5.Checked = True Then
            OleDbI.Parameters.AddWithValue("EO", 5)
        Else
            OleDbI.Parameters.AddWithValue("EO", DBNull.Value)
        End If

        If NF_Template.cbTMILNOB.Checked = True Then
            OleDbI.Parameters.AddWithValue("MIL", 0)
        ElseIf NF_Template.cbTMIL1.Checked = True Then
            OleDbI.Parameters.AddWithValue("MIL", 1)
        ElseIf NF_Template.cbTMIL2.Checked = True Then
            OleDbI.Parameters.AddWithValue("MIL", 2)
        ElseIf NF_Template.cbTMIL3.Checked = True Then
            OleDbI.Parameters.AddWithValue("MIL", 3)
        ElseIf NF_Template.cbTMIL4.Checked = True Then
            OleDbI.Parameters.AddWithValue("MIL", 4)
        ElseIf NF_Template.cbTMIL5.Checked = True Then
            OleDbI.Parameters.AddWithValue("MIL", 5)
        Else
            OleDbI.Parameters.AddWithValue("MIL", DBNull.Value)
        End If

        If NF_Template.cbTPANOB.Checked = True Then
            OleDbI.Parameters.AddWithValue("PA", 0)
        ElseIf NF_Template.cbTPA1.Checked = True Then
            OleDbI.Parameters.AddWithValue("PA", 1)
        ElseIf NF_Template.cbTPA2.Checked = True Then
            OleDbI.Parameters.AddWithValue("PA", 2)
        ElseIf NF_Template.cbTPA3.Checked = True Then
            OleDbI.Parameters.AddWithValue("PA", 3)
        ElseIf NF_Template.cbTPA4.Checked = True Then
            OleDbI.Parameters.AddWithValue("PA", 4)
        ElseIf NF_Template.cbTPA5.Checked = True Then
            OleDbI.Parameters.AddWithValue("PA", 5)
        Else
            OleDbI.Parameters.AddWithValue("PA", DBNull.Value)
        End If

        If NF_Template.cbTTeamNOB.Checked = True Then
            OleDbI.Parameters.AddWithValue("TEAM", 0)
        ElseIf NF_Template.cbTTeam1.Checked = True Then
            OleDbI.Parameters.AddWithValue("TEAM", 1)
        ElseIf NF_Template.cbTTeam2.Checked = True Then
            OleDbI.Parameters.AddWithValue("TEAM", 2)
        ElseIf NF_Template.cbTTeam3.Checked = True Then
            OleDbI.Parameters.AddWithValue("TEAM", 3)
        ElseIf NF_Template.cbTTeam4.Checked = True Then
            OleDbI.Parameters.AddWithValue("TEAM", 4)
        ElseIf NF_Template.cbTTeam5.Checked = True Then
            OleDbI.Parameters.AddWithValue("TEAM", 5)
        Else
            OleDbI.Parameters.AddWithValue("TEAM", DBNull.Value)
        End If

        If NF_Template.cbTLeadNOB.Checked = True Then
            OleDbI.Parameters.AddWithValue("LEAD", 0)
        ElseIf NF_Template.cbTLead1.Checked = True Then
            OleDbI.Parameters.AddWithValue("LEAD", 1)
        ElseIf NF_Template.cbTLead2.Checked = True Then
            OleDbI.Parameters.AddWithValue("LEAD", 2)
        ElseIf NF_Template.cbTLead3.Checked = True Then
            OleDbI.Parameters.AddWithValue("LEAD", 3)
        ElseIf NF_Template.cbTLead4.Checked = True Then
            OleDbI.Parameters.AddWithValue("LEAD", 4)
        ElseIf NF_Template.cbTLead5.Checked = True Then
            OleDbI.Parameters.AddWithValue("LEAD", 5)
        Else
            OleDbI.Parameters.AddWithValue("LEAD", DBNull.Value)
        End If

        If NF_Template.cbTMISNOB.Checked = True Then
            OleDbI.Parameters.AddWithValue("MIS", 0)
        ElseIf NF_Template.cbTMIS1.Checked = True Then
            OleDbI.Parameters.AddWithValue("MIS", 1)
        ElseIf NF_Template.cbTMIS2.Checked = True Then
            OleDbI.Parameters.AddWithValue("MIS", 2)
        ElseIf NF_Template.cbTMIS3.Checked = True Then
            OleDbI.Parameters.AddWithValue("MIS", 3)
        ElseIf NF_Template.cbTMIS4.Checked = True Then
            OleDbI.Parameters.AddWithValue("MIS", 4)
        ElseIf NF_Template.cbTMIS5.Checked = True Then
            OleDbI.Parameters.AddWithValue("MIS", 5)
        Else
            OleDbI.Parameters.AddWithValue("MIS", DBNull.Value)
        End If

        If NF_Template.cbTTACNOB.Checked = True Then
            OleDbI.Parameters.AddWithValue("TAC", 0)
        ElseIf NF_Template.cbTTAC1.Checked = True Then
            OleDbI.Parameters.AddWithValue("TAC", 1)
        ElseIf NF_Template.cbTTAC2.Checked = True Then
            OleDbI.Parameters.AddWithValue("TAC", 2)
        ElseIf NF_Template.cbTTAC3.Checked = True Then
            OleDbI.Parameters.AddWithValue("TAC", 3)
        ElseIf NF_Template.cbTTAC4.Checked = True Then
            OleDbI.Parameters.AddWithValue("TAC", 4)
        ElseIf NF_Template.cbTTAC5.Checked = True Then
            OleDbI.Parameters.AddWithValue("TAC", 5)
        Else
            OleDbI.Parameters.AddWithValue("TAC", DBNull.Value)
        End If

        ' Trimming comes before cutting, so leading spaces do not use up the 20-character limit. A
        ' 25-character entry keeps only its first 20 characters, and a shorter one is stored
        ' whole.
        OleDbI.Parameters.AddWithValue("RecommendA", Mid(Trim(NF_Template.tbTRecommendA.Text), 1, 20))
        OleDbI.Parameters.AddWithValue("RecommendB", Mid(Trim(NF_Template.tbTRecommendB.Text), 1, 20))
        OleDbI.Parameters.AddWithValue("Rater", Trim(NF_Template.tbTRater.Text))
        OleDbI.Parameters.AddWithValue("CommentsPitch", Trim(NF_Template.coTCommentsPitch.Text))
        ' Comments and Qualifications are stored untrimmed, keeping their line breaks and spacing.
        OleDbI.Parameters.AddWithValue("Comments", NF_Template.tbTComments.Text)
        OleDbI.Parameters.AddWithValue("Qualifications", NF_Template.tbTQualifications.Text)

        ' Promotion recommendation maps NOB to 0 and SP, Prog, Prom, MP and EP to 1 through 5,
        ' taking the first checked box in that order; none checked stores NULL.
        If NF_Template.cbTPromRecNOB.Checked = True Then
            OleDbI.Parameters.AddWithValue("PromotionRecom", 0)
        ElseIf NF_Template.cbTPromRecSP.Checked = True Then
            OleDbI.Parameters.AddWithValue("PromotionRecom", 1)
        ElseIf NF_Template.cbTPromRecProg.Checked = True Then
            OleDbI.Parameters.AddWithValue("PromotionRecom", 2)
        ElseIf NF_Template.cbTPromRecProm.Checked = True Then
            OleDbI.Parameters.AddWithValue("PromotionRecom", 3)
        ElseIf NF_Template.cbTPromRecMP.Checked = True Then
            OleDbI.Parameters.AddWithValue("PromotionRecom", 4)
        ElseIf NF_Template.cbTPromRecEP.Checked = True Then
            OleDbI.Parameters.AddWithValue("PromotionRecom", 5)
        Else
            OleDbI.Parameters.AddWithValue("PromotionRecom", DBNull.Value)
        End If

        ' RetentionYes and RetentionNo are written from their own boxes, so the row can record
        ' both as set, or neither.
        If NF_Template.cbTRetentionYes.Checked = True Then
            OleDbI.Parameters.AddWithValue("RetentionYes", -1)
        Else
            OleDbI.Parameters.AddWithValue("RetentionYes", 0)
        End If

        If NF_Template.cbTRetentionNo.Checked = True Then
            OleDbI.Parameters.AddWithValue("RetentionNo", -1)
        Else
            OleDbI.Parameters.AddWithValue("RetentionNo", 0)
        End If

        OleDbI.Parameters.AddWithValue("RSAddress", Trim(NF_Template.tbTRSAddress.Text))
        OleDbI.Parameters.AddWithValue("SeniorRater", Trim(NF_Template.tbTSeniorRater.Text))

        ' StatementYes and StatementNo are likewise stored independently of each other.
        If NF_Template.cbTStatementYes.Checked = True Then
            OleDbI.Parameters.AddWithValue("StatementYes", -1)
        Else
            OleDbI.Parameters.AddWithValue("StatementYes", 0)
        End If

        If NF_Template.cbTStatementNo.Checked = True Then
            OleDbI.Parameters.AddWithValue("StatementNo", -1)
        Else
            OleDbI.Parameters.AddWithValue("StatementNo", 0)
        End If
        OleDbI.Parameters.AddWithValue("RSInfo", Trim(NF_Template.tbTRSInfo.Text))

        ' The five summary text boxes fill the last five placeholders, ending just before the
        ' WHERE clause.
        OleDbI.Parameters.AddWithValue("SummarySP", Trim(NF_Template.tbTSummarySP.Text))
        OleDbI.Parameters.AddWithValue("SummaryProg", Trim(NF_Template.tbTSummaryProg.Text))
        OleDbI.Parameters.AddWithValue("SummaryProm", Trim(NF_Template.tbTSummaryProm.Text))
        OleDbI.Parameters.AddWithValue("SummaryMP", Trim(NF_Template.tbTSummaryMP.Text))
        OleDbI.Parameters.AddWithValue("SummaryEP", Trim(NF_Template.tbTSummaryEP.Text))

        ' The connection opens only after every parameter is built, so an error while reading the
        ' form never opens it. The row count from ExecuteNonQuery is not checked, so a FolderId
        ' that matches no row finishes without any sign.
        Try
        OleDbConn.Open()
        OleDbI.ExecuteNonQuery()
        Finally
        ' Close and Dispose run whether or not the update succeeded, and any database error still
        ' reaches the caller.
        OleDbConn.Close()
        OleDbConn.Dispose()
        End Try

        OleDbConn = Nothing

    End Sub

End Module
