' Reads and writes the Reports and Folders tables of an OLE DB database and shows the results on
' the NF_Main and NF_Summary forms. Each routine builds its connection string from the DBPath and
' DBProvider settings, opens its own connection, runs one query or command and closes the
' connection before returning. The selected folder id is read from NF_Main.tbFolderSelection, and
' reports are linked to a folder through a parent column holding "a " followed by that id. No
' connection or reader is shared between routines, so they can be called in any order.
Imports System.Data.OleDb

Partial Module Procedures


    'Calculate Chief of Section Summary Group
    Public Sub CalcChiefSumGrp()
        Dim dbConnectionStr As String
        Dim OleCnt1 As OleDbConnection
        Dim OleCmd1 As New OleDbCommand
        Dim strSQL As String
        Dim dr1 As OleDbDataReader
        Dim avg As Double
        Dim Trait As Integer
        Dim TraitSum As Integer

        ' Trait counts every positive grade found and TraitSum adds those grades, so their ratio
        ' is the average of the graded traits; avg is set here but not used further.
        Trait = 0
        TraitSum = 0
        avg = 0.0

        If Len(My.Settings.DBPath) > 0 Then
            dbConnectionStr = "Provider=" & My.Settings.DBProvider + ";Data Source=" + My.Settings.DBPath
            ' CInt makes the folder id an integer before it is joined into the SQL text, and
            ' throws if the text box is not numeric.
            strSQL = "Select * from Reports where parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "' and reporttype = 'Chief' "

            OleCnt1 = New OleDbConnection(dbConnectionStr)

            OleCnt1.Open()

            OleCmd1.Connection = OleCnt1
            OleCmd1.CommandText = strSQL

            dr1 = OleCmd1.ExecuteReader()
            ' For each Chief report, each of the seven trait columns adds to the totals only when
            ' it is not null and greater than zero. For example, prof 3, eo 4, mil null and the
            ' rest 0 give Trait 2 and TraitSum 7.
            Do While dr1.Read = True
                If IsDBNull(dr1("prof")) <> True Then
                    If dr1("prof") > 0 Then
                        Trait = Trait + 1
                        TraitSum = TraitSum + CInt(dr1("prof"))
                    End If
                End If
                If IsDBNull(dr1("eo")) <> True Then
                    If dr1("eo") > 0 Then
                        Trait = Trait + 1
                        TraitSum = TraitSum + CInt(dr1("eo"))
                    End If
                End If
                If IsDBNull(dr1("mil")) <> True Then
                    If dr1("mil") > 0 Then
                        Trait = Trait + 1
                        TraitSum = TraitSum + CInt(dr1("mil"))
                    End If
                End If
                If IsDBNull(dr1("team")) <> True Then
                    If dr1("team") > 0 Then
                        Trait = Trait + 1
                        TraitSum = TraitSum + CInt(dr1("team"))
                    End If
                End If
                If IsDBNull(dr1("mis")) <> True Then
                    If dr1("mis") > 0 Then
                        Trait = Trait + 1
                        TraitSum = TraitSum + CInt(dr1("mis"))
                    End If
                End If
                If IsDBNull(dr1("lead")) <> True Then
                    If dr1("lead") > 0 Then
                        Trait = Trait + 1
                        TraitSum = TraitSum + CInt(dr1("lead"))
                    End If
                End If
                If IsDBNull(dr1("tac")) <> True Then
                    If dr1("tac") > 0 Then
                        Trait = Trait + 1
                        TraitSum = TraitSum + CInt(dr1("tac"))
                    End If
                End If
            Loop
            dr1.Close()
            OleCnt1.Close()
            OleCnt1.Dispose()
        End If
        ' Reached even when DBPath is empty, in which case both boxes show 0.
        NF_Summary.tbSTrait.Text = CStr(Trait)
        NF_Summary.tbSTraitSum.Text = CStr(TraitSum)

        OleCnt1 = Nothing
    End Sub

    'Delete an Eval or FitRep report
    Public Sub DeleteEvalFitRepRpt()
        Dim dbConnectionStr As String
        Dim OleCmd1 As New OleDbCommand
        Dim OleCnt1 As OleDbConnection
        Dim strSQL As String

        If Len(My.Settings.DBPath) <= 0 Then Exit Sub
        dbConnectionStr = "Provider=" & My.Settings.DBProvider + ";Data Source=" + My.Settings.DBPath
        ' Removes only the one report whose id is in tbRptId.
        strSQL = "Delete from Reports where reportid = " & CInt(NF_Main.tbRptId.Text)

        OleCnt1 = New OleDbConnection(dbConnectionStr)
        OleCmd1.Connection = OleCnt1
        OleCmd1.CommandText = strSQL
        ' Open is outside the Try, so a failed open throws before there is anything for the
        ' Finally block to close.
        OleCnt1.Open()
        Try
            OleCmd1.ExecuteNonQuery()
        Finally
            OleCnt1.Close()
            OleCnt1.Dispose()
        End Try
        OleCnt1 = Nothing


    End Sub

    'Promotion Summary
    Public Sub CalcPromSummary()
        Dim dbConnectionStr As String
        Dim OleCnt1 As OleDbConnection
        Dim OleCmd1 As New OleDbCommand
        Dim strSQL As String
        Dim dr1 As OleDbDataReader
        Dim Strong As Integer = 0
        Dim Promotable As Integer = 0
        Dim MustPromote As Integer = 0
        Dim Progesspromote As Integer = 0
        Dim EarlyPromote As Integer = 0

        If Len(My.Settings.DBPath) > 0 Then
            dbConnectionStr = "Provider=" & My.Settings.DBProvider + ";Data Source=" + My.Settings.DBPath
            ' Counts reports of the same type in the selected folder but leaves out the current
            ' report, so its own recommendation is not included in the summary.
            strSQL = "Select * from Reports where parent = 'a " & CInt(NF_Main.tbFolderSelection.Text) & "' and reporttype = ? and reportid <> " & CInt(NF_Main.tbRptId.Text)

            OleCnt1 = New OleDbConnection(dbConnectionStr)

            OleCnt1.Open()

            OleCmd1.Connection = OleCnt1
            OleCmd1.CommandText = strSQL
            OleCmd1.Parameters.Clear()
            ' OLE DB matches ? placeholders by position, not by name, so this single value fills
            ' the one placeholder for reporttype.
            OleCmd1.Parameters.AddWithValue("reporttype", CStr(NF_Main.tbRptType.Text))

            dr1 = OleCmd1.ExecuteReader()
            ' Each row adds one to the counter for its PromotionRecom code 1 through 5. A null or
            ' any other value is skipped, so the five totals can add up to fewer than the number
            ' of rows.
            Do While dr1.Read = True
                If IsDBNull(dr1("PromotionRecom")) <> True Then
                    If dr1("PromotionRecom") = 1 Then
                        Strong = Strong + 1
                    ElseIf dr1("PromotionRecom") = 2 Then
                        Promotable = Promotable + 1
                    ElseIf dr1("PromotionRecom") = 3 Then
                        MustPromote = MustPromote + 1
                    ElseIf dr1("PromotionRecom") = 4 Then
                        Progesspromote = Progesspromote + 1
                    ElseIf dr1("PromotionRecom") = 5 Then
                        EarlyPromote = EarlyPromote + 1
                    End If
                End If
            Loop
            dr1.Close()
            OleCnt1.Close()
            OleCnt1.Dispose()
        End If
        ' The five counts are written even when DBPath is empty, and in that case each shows 0.
        NF_Main.tbPromSP.Text = CStr(Strong)
        NF_Main.tbPromPG.Text = CStr(Promotable)
        NF_Main.tbPromPM.Text = CStr(MustPromote)
        NF_Main.tbPromMP.Text = CStr(Progesspromote)
        NF_Main.tbPromEP.Text = CStr(EarlyPromote)
        OleCnt1 = Nothing
    End Sub

    'Update Folder Auto Summary
    Public Sub UpdateFolderAutoSummary(intValue As Integer)
        Dim dbConnectionStr As String
        Dim OleCnt1 As OleDbConnection
        Dim OleCmd1 As New OleDbCommand
        Dim strSQL As String
        Dim Recs As Integer = 0
        Dim MonDay, YearDay As String

        YearDay = Nothing
        MonDay = Nothing

        If Len(My.Settings.DBPath) <= 0 Then Exit Sub
        dbConnectionStr = "Provider=" & My.Settings.DBProvider + ";Data Source=" + My.Settings.DBPath
        ' Only the folder currently selected in tbFolderSelection is updated, and intValue goes in
        ' through the positional parameter.
        strSQL = "UPDATE Folders SET AutoSummary=? WHERE FolderId = " & CInt(NF_Main.tbFolderSelection.Text)

        OleCnt1 = New OleDbConnection(dbConnectionStr)
        OleCmd1.Connection = OleCnt1
        OleCmd1.CommandText = strSQL
        OleCmd1.Parameters.Clear()
        OleCmd1.Parameters.AddWithValue("AutoSummary", intValue)

        OleCnt1.Open()
        Try
            OleCmd1.ExecuteNonQuery()
        Finally
            OleCnt1.Close()
            OleCnt1.Dispose()
        End Try
        OleCnt1 = Nothing
    End Sub

    'Check if a folder has Auto Summary Off or On
    Public Function CheckAutoSummary()
        Dim dbConnectionStr As String
        Dim OleCnt1 As OleDbConnection
        Dim OleCmd1 As New OleDbCommand
        Dim strSQL As String
        Dim dr1 As OleDbDataReader = Nothing
        ' Keeps -1 when no folder row matches, which lets callers tell a missing folder from a
        ' stored value.
        Dim blnValue As Integer = -1

        dbConnectionStr = "Provider=" & My.Settings.DBProvider + ";Data Source=" + My.Settings.DBPath
        strSQL = "Select AutoSummary from Folders where FolderID = " & CInt(NF_Main.tbFolderSelection.Text)

        OleCnt1 = New OleDbConnection(dbConnectionStr)

        OleCnt1.Open()
        Try
            OleCmd1.Connection = OleCnt1
            OleCmd1.CommandText = strSQL

            ' If the query returns more than one row, the value from the last row read is the one
            ' returned.
            dr1 = OleCmd1.ExecuteReader()
            Do While dr1.Read = True
                blnValue = dr1("AutoSummary")
            Loop
        Finally
            ' dr1 starts as Nothing, so this check stops Close from failing when ExecuteReader
            ' threw before a reader was assigned.
            If dr1 IsNot Nothing Then dr1.Close()
            OleCnt1.Close()
            OleCnt1.Dispose()
        End Try
        OleCnt1 = Nothing

        Return blnValue
    End Function

    'Delete a Folder and its Reports
    Public Sub DeleteFolderParentChild()
        Dim dbConnectionStr As String
        Dim OleCnt1 As OleDbConnection
        Dim OleCmd1 As New OleDbCommand
        Dim strSQL As String

        If Len(My.Settings.DBPath) <= 0 Then Exit Sub
        dbConnectionStr = "Provider=" & My.Settings.DBProvider + ";Data Source=" + My.Settings.DBPath
        ' Reports are deleted before the folder, and their parent value is built the same way as
        ' in the other queries, as "a " plus the folder id.
        strSQL = "Delete from Reports where parent = ?"

        OleCnt1 = New OleDbConnection(dbConnectionStr)
        OleCmd1.Connection = OleCnt1
        OleCmd1.CommandText = strSQL
        OleCmd1.Parameters.Clear()
        OleCmd1.Parameters.AddWithValue("parent", "a " & NF_Main.tbFolderSelection.Text)
        OleCnt1.Open()
        Try
            OleCmd1.ExecuteNonQuery()
        Finally
            OleCnt1.Close()
            OleCnt1.Dispose()
        End Try


        'delete the folder
        strSQL = "Delete from Folders where folderid = " & CInt(NF_Main.tbFolderSelection.Text)
        OleCnt1 = New OleDbConnection(dbConnectionStr)
        OleCmd1.Connection = OleCnt1
        OleCmd1.CommandText = strSQL
        OleCmd1.Parameters.Clear()
        OleCnt1.Open()
        Try
            OleCmd1.ExecuteNonQuery()
        Finally
            OleCnt1.Close()
            OleCnt1.Dispose()
        End Try


        ' After the delete the selection moves to iParent, and the folder tree and report list are
        ' then reloaded from that selection.
        NF_Main.tbFolderSelection.Text = iParent
        PopulateFolders(NF_Main.tvFolders)
        PopulateReports(NF_Main.tbFolderSelection.Text, NF_Main.ListView1)

        ' Turns the controls for adding an Eval or FitRep and for New back on for the newly
        ' selected folder.
        NF_Main.AddEval.Enabled = True
        NF_Main.AddFitRep.Enabled = True
        NF_Main.NewToolStripMenuItem.Enabled = True

        OleCnt1 = Nothing
    End Sub

End Module
