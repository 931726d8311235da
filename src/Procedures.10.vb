' Folders of reports are reduced to a count and a sum of their graded trait values, either by
' reading saved reports from the database or by reading the checkboxes on the Chief form. The
' folder-trait subs skip the report being edited and write their totals to
' NF_Main.tbFolderTraitCnt and tbFolderTraitSum. CalcChiefIndTrait later reads those two fields
' and merges them with the on-screen marks, so CalcChiefFolderTraits has to run first. The
' summary-group subs count every saved report of a type and write to NF_Summary instead. A trait
' adds to the totals only when it is non-null and above zero, so the count is one per graded
' trait, not one per report.
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks

Partial Module Procedures
'=============================================================================================================================
    'Subroutines and Functions located in this file:
    'CalcEvalFolderTraits
    'CalcFitRepFolderTraits
    'CalcEvalSumGrp
    'CalcFitRepSumGrp
    'CalcChiefFolderTraits
    'CalcChiefIndTrait
    '
'=============================================================================================================================
    Public Sub CalcEvalFolderTraits()
        'This subroutine queries the database and sums or averages each independent trait value saving the result for the
        'entire folder, the value is used to determine if a calculated trait will satisfy the 50% rule. This procedure is
        'used when the user is creating or editing a Eval report.
        Dim cmd As New OleDbCommand
        Dim connStr, sqlstr As String
        Dim con As OleDbConnection
        Dim dataRead As OleDbDataReader
        Dim tSum As Integer
        Dim tCnt As Integer

        ' Totals start at zero, so a missing database path or an empty folder writes 0 and 0 to
        ' the folder fields rather than leaving older values there.
        tCnt = 0
        tSum = 0

        ' With no configured path the query is skipped completely and only the zero totals are
        ' published.
        If Len(My.Settings.DBPath) > 0 Then
            'Open a db connection
            connStr = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            'Select only a portion of the table associated with the active provider
            sqlstr = "Select * from Reports where parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "' and reporttype = 'Eval' and reportid <> " & CInt(NF_Main.tbRptId.Text)
            ' The command above selects Eval reports whose parent is the text "a " followed by the
            ' folder number. For example, folder 12 matches parent 'a 12'. It also leaves out the
            ' report whose id is in tbRptId, so that report's values are not counted twice when
            ' they are later added from the form. CInt throws if either textbox does not hold a
            ' number.
            con = New OleDbConnection(connStr)
            con.Open()
            cmd.Connection = con
            cmd.CommandText = sqlstr
            dataRead = cmd.ExecuteReader()
            While dataRead.Read()
                ' A null column and a zero both mean the trait was not graded, and neither one
                ' changes the count or the sum. For example, prof 3, qual 4, eo null and mil 0 add
                ' 2 to tCnt and 7 to tSum.
                If Not IsDBNull(dataRead("prof")) Then
                    ' The comparison is made on the raw column value. The value is converted with
                    ' CInt only when it is added to tSum.
                    If dataRead("prof") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("prof"))
                    End If
                End If
                If Not IsDBNull(dataRead("qual")) Then
                    If dataRead("qual") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("qual"))
                    End If
                End If
                If Not IsDBNull(dataRead("eo")) Then
                    If dataRead("eo") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("eo"))
                    End If
                End If
                If Not IsDBNull(dataRead("mil")) Then
                    If dataRead("mil") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("mil"))
                    End If
                End If
                If Not IsDBNull(dataRead("pa")) Then
                    If dataRead("pa") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("pa"))
                    End If
                End If
                If Not IsDBNull(dataRead("team")) Then
                    If dataRead("team") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("team"))
                    End If
                End If
                If Not IsDBNull(dataRead("lead")) Then
                    If dataRead("lead") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("lead"))
                    End If
                End If
            End While
            ' The reader is closed before its connection, because an open reader keeps the
            ' connection busy.
            dataRead.Close()
            con.Close()
            con.Dispose()
        End If
        ' The Integer totals become text through implicit conversion. The Eval, FitRep and Chief
        ' folder subs all write these same two fields, so only the last one called is kept.
        NF_Main.tbFolderTraitCnt.Text = tCnt
        NF_Main.tbFolderTraitSum.Text = tSum
        con = Nothing
    End Sub


    ''' <summary>
    ''' Works like CalcEvalFolderTraits but for FitRep reports, with a different trait set. It reads
    ''' mis and tac in place of qual and pa, so there are seven columns, same as the Eval version.
    ''' </summary>
    Public Sub CalcFitRepFolderTraits()
        'This subroutine queries the database and sums or averages each independent trait value saving the result for the
        'entire folder, the value is used to determine if a calculated trait will satisfy the 50% rule. This procedure is
        'used when the user is creating or editing a FitRep report.
        Dim cmd As New OleDbCommand
        Dim connStr, sqlstr As String
        Dim con As OleDbConnection
        Dim dataRead As OleDbDataReader
        Dim tSum As Integer
        Dim tCnt As Integer

        tCnt = 0
        tSum = 0

        If Len(My.Settings.DBPath) > 0 Then
            'Open a db connection
            connStr = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            'Select only a portion of the table associated with the active provider
            sqlstr = "Select * from Reports where parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "' and reporttype = 'FitRep' and reportid <> " & CInt(NF_Main.tbRptId.Text)
            con = New OleDbConnection(connStr)
            con.Open()
            cmd.Connection = con
            cmd.CommandText = sqlstr
            dataRead = cmd.ExecuteReader()
            While dataRead.Read()
                ' Each trait is counted only when it has a positive value, so a partly graded
                ' report adds fewer than seven to tCnt.
                If Not IsDBNull(dataRead("prof")) Then
                    If dataRead("prof") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("prof"))
                    End If
                End If
                If Not IsDBNull(dataRead("eo")) Then
                    If dataRead("eo") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("eo"))
                    End If
                End If
                If Not IsDBNull(dataRead("mil")) Then
                    If dataRead("mil") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("mil"))
                    End If
                End If
                If Not IsDBNull(dataRead("team")) Then
                    If dataRead("team") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("team"))
                    End If
                End If
                If Not IsDBNull(dataRead("mis")) Then
                    If dataRead("mis") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("mis"))
                    End If
                End If
                If Not IsDBNull(dataRead("lead")) Then
                    If dataRead("lead") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("lead"))
                    End If
                End If

                ' tac is one of the traits that the Eval version does not read.
                If Not IsDBNull(dataRead("tac")) Then
                    If dataRead("tac") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("tac"))
                    End If
                End If

            End While
            ' The reader is released first and then the connection, so no database handle stays
            ' open after the sub returns.
            dataRead.Close()
            con.Close()
            con.Dispose()
        End If
        ' The results go to the same NF_Main fields that the Eval and Chief versions use.
        NF_Main.tbFolderTraitCnt.Text = tCnt
        NF_Main.tbFolderTraitSum.Text = tSum
        con = Nothing
    End Sub


    ''' <summary>
    ''' Counts and sums the same seven Eval traits as CalcEvalFolderTraits, over every Eval report
    ''' in the folder. No report id is excluded, so the report that is open is counted here once it
    ''' has been saved.
    ''' </summary>
    Public Sub CalcEvalSumGrp()
        'This subroutine queries the database and sums or averages each independent trait value saving the result for the
        'entire folder, the value is used to determine if a calculated trait will satisfy the 50% rule. This procedure is
        'used when the user is creating or editing a Eval report.  The pre-calculated values represent reports that have
        'previously been saved in the db which is contrary to a similar procedure which only looks at reports that have
        'not yet been saved.
        Dim cmd As New OleDbCommand
        Dim connStr, sqlstr As String
        Dim con As OleDbConnection
        Dim dataRead As OleDbDataReader
        Dim tSum As Integer
        Dim tCnt As Integer
        Dim tAvg As Double

        tCnt = 0
        tSum = 0
        tAvg = 0

        If Len(My.Settings.DBPath) > 0 Then
            'Open a db connection
            connStr = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            'Select only a portion of the table associated with the active provider
            sqlstr = "Select * from Reports where parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "' and reporttype = 'Eval' "
            ' The query has no reportid condition, unlike the folder-trait version. For example, a
            ' folder holding two saved Eval reports, each with all seven traits graded, gives a
            ' count of 14.
            con = New OleDbConnection(connStr)
            con.Open()
            cmd.Connection = con
            cmd.CommandText = sqlstr
            dataRead = cmd.ExecuteReader()
            While dataRead.Read()
                ' The same null-and-zero rule applies, so ungraded traits do not lower the later
                ' average.
                If Not IsDBNull(dataRead("prof")) Then
                    If dataRead("prof") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("prof"))
                    End If
                End If
                If Not IsDBNull(dataRead("qual")) Then
                    If dataRead("qual") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("qual"))
                    End If
                End If
                If Not IsDBNull(dataRead("eo")) Then
                    If dataRead("eo") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("eo"))
                    End If
                End If
                If Not IsDBNull(dataRead("mil")) Then
                    If dataRead("mil") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("mil"))
                    End If
                End If
                If Not IsDBNull(dataRead("pa")) Then
                    If dataRead("pa") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("pa"))
                    End If
                End If
                If Not IsDBNull(dataRead("team")) Then
                    If dataRead("team") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("team"))
                    End If
                End If
                If Not IsDBNull(dataRead("lead")) Then
                    If dataRead("lead") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("lead"))
                    End If
                End If
            End While
            ' Closing happens only inside the path check, because the connection and reader exist
            ' only when a query ran.
            dataRead.Close()
            con.Close()
            con.Dispose()
        End If
        ' The totals go to the summary form rather than to NF_Main, so this sub does not disturb
        ' the folder fields used while editing.
        NF_Summary.tbSTrait.Text = tCnt
        NF_Summary.tbSTraitSum.Text = tSum
        con = Nothing
    End Sub


    ''' <summary>
    ''' This is the FitRep form of the summary-group count. It covers all saved FitRep reports in
    ''' the folder, including the one that is open, and uses the FitRep trait set of prof, eo, mil,
    ''' team, mis, lead and tac.
    ''' </summary>
    Public Sub CalcFitRepSumGrp()
        'This subroutine queries the database and sums or averages each independent trait value saving the result for the
        'entire folder, the value is used to determine if a calculated trait will satisfy the 50% rule. This procedure is
        'used when the user is creating or editing a FitRep report.
        Dim cmd As New OleDbCommand
        Dim connStr, sqlstr As String
        Dim con As OleDbConnection
        Dim dataRead As OleDbDataReader
        Dim tSum As Integer
        Dim tCnt As Integer
        Dim tAvg As Double

        tCnt = 0
        tSum = 0
        tAvg = 0

        If Len(My.Settings.DBPath) > 0 Then
            'Open a db connection
            connStr = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            'Select only a portion of the table associated with the active provider
            sqlstr = "Select * from Reports where parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "' and reporttype = 'FitRep' "
            ' The query filters only on folder and type, with no reportid condition.
            con = New OleDbConnection(connStr)
            con.Open()
            cmd.Connection = con
            cmd.CommandText = sqlstr
            dataRead = cmd.ExecuteReader()
            While dataRead.Read()
                ' A trait adds one to the count and its value to the sum only when it is present
                ' and positive.
                If Not IsDBNull(dataRead("prof")) Then
                    If dataRead("prof") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("prof"))
                    End If
                End If
                If Not IsDBNull(dataRead("eo")) Then
                    If dataRead("eo") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("eo"))
                    End If
                End If
                If Not IsDBNull(dataRead("mil")) Then
                    If dataRead("mil") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("mil"))
                    End If
                End If
                If Not IsDBNull(dataRead("team")) Then
                    If dataRead("team") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("team"))
                    End If
                End If
                If Not IsDBNull(dataRead("mis")) Then
                    If dataRead("mis") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("mis"))
                    End If
                End If
                If Not IsDBNull(dataRead("lead")) Then
                    If dataRead("lead") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("lead"))
                    End If
                End If

                If Not IsDBNull(dataRead("tac")) Then
                    If dataRead("tac") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("tac"))
                    End If
                End If

            End While
            dataRead.Close()
            con.Close()
            con.Dispose()
        End If
        ' With no database path this writes 0 and 0 to the summary fields.
        NF_Summary.tbSTrait.Text = tCnt
        NF_Summary.tbSTraitSum.Text = tSum
        con = Nothing
    End Sub


    ''' <summary>
    ''' Folder totals for Chief reports, using the same seven traits as the FitRep version and also
    ''' excluding the report being edited. The counterpart CalcChiefIndTrait reads the fields this
    ''' sub writes, so call this sub before it.
    ''' </summary>
    Public Sub CalcChiefFolderTraits()
        'This subroutine queries the database and sums or averages each independent trait value saving the result for the
        'entire folder, the value is used to determine if a calculated trait will satisfy the 50% rule.
        Dim cmd As New OleDbCommand
        Dim connStr, sqlstr As String
        Dim con As OleDbConnection
        Dim dataRead As OleDbDataReader
        Dim tSum As Integer
        Dim tCnt As Integer
        tCnt = 0
        tSum = 0

        If Len(My.Settings.DBPath) > 0 Then
            'Open a db connection
            connStr = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            'Select only a portion of the table associated with the active provider
            sqlstr = "Select * from Reports where parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "' and reporttype = 'Chief' and reportid <> " & CInt(NF_Main.tbRptId.Text)
            ' The command text limits the rows to Chief reports in the selected folder whose id
            ' differs from tbRptId.
            con = New OleDbConnection(connStr)
            con.Open()
            cmd.Connection = con
            cmd.CommandText = sqlstr
            dataRead = cmd.ExecuteReader()
            While dataRead.Read()
                ' Null or non-positive values are skipped, so a trait left ungraded on a saved
                ' report does not count.
                If Not IsDBNull(dataRead("prof")) Then
                    If dataRead("prof") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("prof"))
                    End If
                End If
                If Not IsDBNull(dataRead("eo")) Then
                    If dataRead("eo") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("eo"))
                    End If
                End If
                If Not IsDBNull(dataRead("mil")) Then
                    If dataRead("mil") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("mil"))
                    End If
                End If
                If Not IsDBNull(dataRead("team")) Then
                    If dataRead("team") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("team"))
                    End If
                End If
                If Not IsDBNull(dataRead("mis")) Then
                    If dataRead("mis") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("mis"))
                    End If
                End If
                If Not IsDBNull(dataRead("lead")) Then
                    If dataRead("lead") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("lead"))
                    End If
                End If

                If Not IsDBNull(dataRead("tac")) Then
                    If dataRead("tac") > 0 Then
                        tCnt = tCnt + 1
                        tSum = tSum + CInt(dataRead("tac"))
                    End If
                End If

            End While
            ' The reader is closed before the connection is closed and disposed.
            dataRead.Close()
            con.Close()
            con.Dispose()
        End If
        ' These two fields carry the folder totals, not counting the open report, over to
        ' CalcChiefIndTrait.
        NF_Main.tbFolderTraitCnt.Text = tCnt
        NF_Main.tbFolderTraitSum.Text = tSum
        con = Nothing
    End Sub


    ''' <summary>
    ''' The function has no declared return type, so it returns an Object holding the formatted
    ''' average string.
    ''' </summary>
    Public Function CalcChiefIndTrait()
        'This function sums and averages the trait values checked on the Chief report, shows the summary group average
        'together with the rest of the folder and returns the report's own trait average.
        Dim tCnt, tSum As Integer
        Dim tAvg, tFolderAvg As Double
        ' All accumulators start at zero, so a report with no boxes checked averages 0.
        tCnt = 0
        tSum = 0
        tAvg = 0
        tFolderAvg = 0

        'Trait average calculations based on performance
        If NF_Chief.cbCProf1.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 1
        ElseIf NF_Chief.cbCProf2.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 2
        ElseIf NF_Chief.cbCProf3.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 3
        ElseIf NF_Chief.cbCProf4.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 4
        ElseIf NF_Chief.cbCProf5.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 5
        End If

        ' The same one-mark-per-trait rule applies to every chain below, and an unchecked trait
        ' adds nothing to tCnt.
        If NF_Chief.cbCEO1.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 1
        ElseIf NF_Chief.cbCEO2.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 2
        ElseIf NF_Chief.cbCEO3.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 3
        ElseIf NF_Chief.cbCEO4.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 4
        ElseIf NF_Chief.cbCEO5.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 5
        End If

        If NF_Chief.cbCMIL1.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 1
        ElseIf NF_Chief.cbCMIL2.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 2
        ElseIf NF_Chief.cbCMIL3.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 3
        ElseIf NF_Chief.cbCMIL4.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 4
        ElseIf NF_Chief.cbCMIL5.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 5
        End If

        If NF_Chief.cbCTeam1.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 1
        ElseIf NF_Chief.cbCTeam2.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 2
        ElseIf NF_Chief.cbCTeam3.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 3
        ElseIf NF_Chief.cbCTeam4.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 4
        ElseIf NF_Chief.cbCTeam5.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 5
        End If

        If NF_Chief.cbCMis1.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 1
        ElseIf NF_Chief.cbCMis2.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 2
        ElseIf NF_Chief.cbCMis3.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 3
        ElseIf NF_Chief.cbCMis4.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 4
        ElseIf NF_Chief.cbCMis5.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 5
        End If

        If NF_Chief.cbCLead1.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 1
        ElseIf NF_Chief.cbCLead2.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 2
        ElseIf NF_Chief.cbCLead3.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 3
        ElseIf NF_Chief.cbCLead4.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 4
        ElseIf NF_Chief.cbCLead5.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 5
        End If

        ' There are seven chains in all, matching the seven columns counted by
        ' CalcChiefFolderTraits.
        If NF_Chief.cbCTac1.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 1
        ElseIf NF_Chief.cbCTac2.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 2
        ElseIf NF_Chief.cbCTac3.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 3
        ElseIf NF_Chief.cbCTac4.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 4
        ElseIf NF_Chief.cbCTac5.Checked Then
            tCnt = tCnt + 1
            tSum = tSum + 5
        End If

        ' The guard prevents division by zero when nothing is checked. "/" on Integers gives a
        ' Double, so 7 / 2 is 3.5 rather than 3.
        If tCnt > 0 Then
            tAvg = tSum / tCnt
        End If
        ' NOB on the form overrides any average shown in the summary-group box. The report's own
        ' average is still returned.
        If NF_Chief.cbCNOB.Checked Then
            NF_Chief.tbCSumGrpAvg.Text = "NOB"
        ElseIf Len(Trim(NF_Main.tbFolderTraitCnt.Text)) > 0 Then
            If (CInt(NF_Main.tbFolderTraitCnt.Text) + tCnt) > 0 Then
                ' The folder and the report are pooled by summing before dividing, not by
                ' averaging the two averages. For example, a folder count of 10 and sum of 38,
                ' plus a report with tCnt 2 and tSum 7, gives 45 / 12 = 3.75.
                tFolderAvg = (CInt(NF_Main.tbFolderTraitSum.Text) + tSum) / (CInt(NF_Main.tbFolderTraitCnt.Text) + tCnt)
            End If
            ' Format "f" gives fixed-point text with the culture's default decimal places, so 3.75
            ' shows as "3.75" in a culture that uses two decimals.
            NF_Chief.tbCSumGrpAvg.Text = tFolderAvg.ToString("f")
        Else
            NF_Chief.tbCSumGrpAvg.Text = tAvg.ToString("f")
        End If

        ' The report's own average is returned in the same fixed-point format. For example, prof 3
        ' and eo 4 alone return "3.50" in such a culture.
        CalcChiefIndTrait = tAvg.ToString("f")
    End Function

End Module
