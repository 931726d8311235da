' Validates one form block, or a small group of blocks, per routine, working from rows read out of
' a database. Each routine takes an open OleDbDataReader, reads every row, and checks one or more
' columns. Each failure goes to LogMsg with the block number, "Failed", the row's SSN and Name,
' and a message. Each routine closes the reader when it finishes, so the caller must pass a new
' reader for every call, and that reader must expose SSN, Name and the columns the routine checks.
Partial Module Validation

#Region " FOLDER CHECKS "
    '-- 14 Check ------------------------------------------------------------------------------------------------
    Sub FolderCheckFromDate(ByVal rs As OleDb.OleDbDataReader)
        ' The loop runs once per row and ends when Read returns False, so an empty reader logs
        ' nothing.
        Do Until rs.Read = False
            If IsDBNull(rs("FromDate")) Then
                LogMsg("14", "Failed", rs("SSN"), rs("Name"), "Not marked")
            Else
                If IsDBNull(rs("ToDate")) = False Then
                    ' The order is compared only when both dates are present. FolderCheckToDate
                    ' runs the same comparison, so a reversed range is reported under block 14 and
                    ' again under block 15.
                    If rs("FromDate") > rs("ToDate") Then
                        LogMsg("14", "Failed", rs("SSN"), rs("Name"), "From date cannot be later than the date in Block 15")
                    End If
                End If
            End If
        Loop
        ' The reader is closed here, so it cannot be read again after this call.
        rs.Close()
    End Sub

    '-- 15 Check ------------------------------------------------------------------------------------------------
    Sub FolderCheckToDate(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            If IsDBNull(rs("ToDate")) Then
                LogMsg("15", "Failed", rs("SSN"), rs("Name"), "Not marked")
            Else
                If IsDBNull(rs("FromDate")) = False Then
                    ' DateDiff "m" counts month boundaries crossed. More than 15 fails outright.
                    ' At exactly 15, the check fails when day(From) - 1 - day(To) is below zero.
                    ' Example: From on the 16th and To on the 15th of the month fifteen months
                    ' later gives 16 - 1 - 15 = 0, which passes; To on the 16th gives -1, which
                    ' fails. The period therefore ends no later than the day before the same day
                    ' of the month fifteen months on.
                    If (DateDiff("m", rs("FromDate"), rs("ToDate")) > 15) Or (DateDiff("m", rs("FromDate"), rs("ToDate")) = 15 And (DatePart("d", rs("FromDate")) -1 - DatePart("d", rs("ToDate")) < 0)) Then LogMsg("15", "Failed", rs("SSN"), rs("Name"), "Invalid period of report, cannot be over 15 months")
                End If
            End If
            ' This runs whether or not the length check above fired, so one row can log two
            ' block-15 messages.
            If IsDBNull(rs("FromDate")) = False And IsDBNull(rs("ToDate")) = False Then
                If rs("FromDate") > rs("ToDate") Then
                    LogMsg("15", "Failed", rs("SSN"), rs("Name"), "To date cannot be earlier than the date in Block 14")
                End If
            End If
        Loop
        rs.Close()
    End Sub

    '-- 17-19 CHECK ---------------------------------------------------------------------------------------------------
    Sub FolderCheckTypeOfReport(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            ' Each flag adds 1 when true. Only a total of zero is rejected, so marking more than
            ' one report type is not caught here.
            Dim Checks As Integer = IIf(rs("Regular"), 1, 0) + IIf(rs("Concurrent"), 1, 0) + IIf(rs("OpsCdr"), 1, 0)
            If Checks = 0 Then
                LogMsg("17-19", "Failed", rs("SSN"), rs("Name"), "Not marked")
            End If
        Loop
        rs.Close()
    End Sub

    '-- 20 CHECK ------------------------------------------------------------------------------------------------------
    Sub FolderCheckPhysicalReadiness(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            If IsDBNull(rs("PhysicalReadiness")) Then
                ' Physical readiness is required only when the report is neither OPSCDR nor
                ' Concurrent; for those two report types a missing value is accepted.
                If Not rs("OPSCDR") And Not rs("Concurrent") Then
                    LogMsg("20", "Failed", rs("SSN"), rs("Name"), "Not marked")
                End If
            Else
                ' A value that is empty or only spaces counts as not marked, under the same
                ' report-type condition as the null case.
                If Len(Trim(rs("PhysicalReadiness"))) = 0 AndAlso (Not rs("OPSCDR") And Not rs("Concurrent")) Then LogMsg("20", "Failed", rs("SSN"), rs("Name"), "Not marked")
            End If
        Loop
        rs.Close()
    End Sub

    '-- 21 CHECK ------------------------------------------------------------------------------------------------------
    Sub FolderCheckBilletSubcat(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            If IsDBNull(rs("BilletSubcat")) Then LogMsg("21", "Failed", rs("SSN"), rs("Name"), "Not marked")
            ' Validity is decided entirely by ValidSubcat; this routine only logs its verdict.
            If Not ValidSubcat(rs("BilletSubcat")) Then LogMsg("21", "Failed", rs("SSN"), rs("Name"), "Not a valid Billet Subcat")
        Loop
        rs.Close()
    End Sub

    '-- 22 CHECK ------------------------------------------------------------------------------------------------------
    Sub FolderCheckReportingSenior(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            ' Only DBNull counts as missing here, so an empty string passes. FolderCheckRSGrade
            ' also rejects blank strings.
            If IsDBNull(rs("ReportingSenior")) Then LogMsg("22", "Failed", rs("SSN"), rs("Name"), "Not marked")
        Loop
        rs.Close()
    End Sub

    '-- 23 CHECK ------------------------------------------------------------------------------------------------------
    Sub FolderCheckRSGrade(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            If IsDBNull(rs("RSGrade")) Then
                LogMsg("23", "Failed", rs("SSN"), rs("Name"), "Not marked")
            Else
                ' Trim makes a value of only spaces fail the same way as an empty one.
                If Len(Trim(rs("RSGrade"))) = 0 Then LogMsg("23", "Failed", rs("SSN"), rs("Name"), "Not marked")
            End If
        Loop
        rs.Close()
    End Sub

    ''' <summary>
    ''' Failures are logged under block 25, and only DBNull is treated as missing.
    ''' </summary>
    Sub FolderCheckRSTitle(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            If IsDBNull(rs("RSTitle")) Then LogMsg("25", "Failed", rs("SSN"), rs("Name"), "Not marked")
        Loop
        rs.Close()
    End Sub

    '-- 26 CHECK ------------------------------------------------------------------------------------------------------
    Sub FolderCheckRSUIC(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            If IsDBNull(rs("RSUIC")) Then LogMsg("26", "Failed", rs("SSN"), rs("Name"), "Not marked")
        Loop
        rs.Close()
    End Sub

    '-- 28 CHECK ------------------------------------------------------------------------------------------------------
    Sub FolderCheckAchievements(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            If IsDBNull(rs("Achievements")) Then LogMsg("28", "Failed", rs("SSN"), rs("Name"), "Not marked")
        Loop
        rs.Close()
    End Sub

    '-- 29 CHECK ------------------------------------------------------------------------------------------------------
    Sub FolderCheckPrimaryDuty(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            ' This routine and FolderCheckDuties both log under block 29, so the log does not show
            ' which of the two columns failed.
            If IsDBNull(rs("PrimaryDuty")) Then LogMsg("29", "Failed", rs("SSN"), rs("Name"), "Not marked")
        Loop
        rs.Close()
    End Sub

    '-- 29 CHECK ------------------------------------------------------------------------------------------------------
    Sub FolderCheckDuties(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            If IsDBNull(rs("Duties")) Then LogMsg("29", "Failed", rs("SSN"), rs("Name"), "Not marked")
        Loop
        rs.Close()
    End Sub

    '-- 30 CHECK ------------------------------------------------------------------------------------------------------
    Sub FolderCheckDateCounseled(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            ' OPSCDR takes priority: the counseling date must be empty there. Otherwise it is
            ' required unless the report is NOB. A NOB report that is not OPSCDR has no
            ' requirement.
            If rs("OPSCDR") Then
                If IsDBNull(rs("DateCounseled")) = False Then LogMsg("30", "Failed", rs("SSN"), rs("Name"), "Must be blank on OPSCDR report")
            ElseIf Not rs("NOB") Then
                If IsDBNull(rs("DateCounseled")) Then LogMsg("30", "Failed", rs("SSN"), rs("Name"), "Cannot be blank")
            End If
        Loop
        rs.Close()
    End Sub

    '-- 31 CHECK ------------------------------------------------------------------------------------------------------
    Sub FolderCheckCounselor(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            If rs("OPSCDR") Then
                ' The column is spelled "Counseler", and the reader's column name must match that
                ' spelling.
                If IsDBNull(rs("Counseler")) = False Then LogMsg("31", "Failed", rs("SSN"), rs("Name"), "Must be blank on OPSCDR report")
            Else
                ' The Block 31 rule depends on the form of DateCounseled. A military date or "NOT
                ' PERF" requires counselor text, and "NOT REQ" requires it to be empty or only
                ' spaces. Any other value, and a missing date, produce no block 31 message here.
                If IsDBNull(rs("DateCounseled")) = False Then
                    If IsMilitaryDate(rs("DateCounseled")) Then
                        If IsDBNull(rs("Counseler")) Then LogMsg("31", "Failed", rs("SSN"), rs("Name"), "Cannot be blank")
                    ElseIf rs("DateCounseled") = "NOT PERF" Then
                        If IsDBNull(rs("Counseler")) Then LogMsg("31", "Failed", rs("SSN"), rs("Name"), "Must contain explanation for 'NOT PERF' in Block 30")
                    ElseIf rs("DateCounseled") = "NOT REQ" Then
                        If IsDBNull(rs("Counseler")) = False AndAlso Len(Trim(rs("Counseler"))) > 0 Then LogMsg("31", "Failed", rs("SSN"), rs("Name"), "Cannot contain a value if Block 30 is 'NOT REQ'")
                    End If
                End If
            End If
        Loop
        rs.Close()
    End Sub

    '-- 33 - 46 CHECK -------------------------------------------------------------------------------------------------
    Sub FolderCheckTraits(ByVal rs As OleDb.OleDbDataReader)
        Do Until rs.Read = False
            ' For "Eval" reports, the fields PROF, QUAL, EO, MIL, PA, TEAM and LEAD map in order
            ' to blocks 33 through 39.
            If rs("reporttype") = "Eval" Then
                ' On a NOB report every trait must be 0, so zero is the unmarked value. On other
                ' reports only DBNull is rejected, so a zero grade is not flagged as missing.
                If rs("NOB") Then
                    If rs("PROF") <> 0 Then LogMsg("33", "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                    If rs("QUAL") <> 0 Then LogMsg("34", "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                    If rs("EO") <> 0 Then LogMsg("35", "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                    If rs("MIL") <> 0 Then LogMsg("36", "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                    If rs("PA") <> 0 Then LogMsg("37", "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                    If rs("TEAM") <> 0 Then LogMsg("38", "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                    If rs("LEAD") <> 0 Then LogMsg("39", "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                Else
                    If IsDBNull(rs("PROF")) Then LogMsg("33", "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                    If IsDBNull(rs("QUAL")) Then LogMsg("34", "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                    If IsDBNull(rs("EO")) Then LogMsg("35", "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                    If IsDBNull(rs("MIL")) Then LogMsg("36", "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                    If IsDBNull(rs("PA")) Then LogMsg("37", "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                    If IsDBNull(rs("TEAM")) Then LogMsg("38", "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                    If IsDBNull(rs("LEAD")) Then LogMsg("39", "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                End If
            Else
                ' Reports other than "Eval" use a different trait set with its own block numbers:
                ' PROF 33, EO 34, MIL 35, TEAM 36, MIS 37, LEAD 38, TAC 39; a "Chief" report has
                ' LEAD 33, TAC 34, PROF 35, MIS 36, EO 37, TEAM 38, MIL 39.
                Dim chief As Boolean = rs("reporttype") = "Chief"
                ' The chief flag chooses between the two block maps through IIf, so each trait is
                ' logged under one block number for its report type. For example, LEAD logs 33 on
                ' a "Chief" report and 38 on any other non-Eval report. Any reporttype that is
                ' neither "Eval" nor "Chief" falls to the second map.
                If rs("NOB") Then
                    If rs("PROF") <> 0 Then LogMsg(IIf(chief, "35", "33"), "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                    If rs("EO") <> 0 Then LogMsg(IIf(chief, "37", "34"), "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                    If rs("MIL") <> 0 Then LogMsg(IIf(chief, "39", "35"), "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                    If rs("TEAM") <> 0 Then LogMsg(IIf(chief, "38", "36"), "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                    If rs("MIS") <> 0 Then LogMsg(IIf(chief, "36", "37"), "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                    If rs("LEAD") <> 0 Then LogMsg(IIf(chief, "33", "38"), "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                    If rs("TAC") <> 0 Then LogMsg(IIf(chief, "34", "39"), "Failed", rs("SSN"), rs("Name"), "Trait marked on NOB report")
                Else
                    ' The null checks use the same block mapping as the NOB checks above, so each
                    ' trait always logs under one block number for a given report type.
                    If IsDBNull(rs("PROF")) Then LogMsg(IIf(chief, "35", "33"), "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                    If IsDBNull(rs("EO")) Then LogMsg(IIf(chief, "37", "34"), "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                    If IsDBNull(rs("MIL")) Then LogMsg(IIf(chief, "39", "35"), "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                    If IsDBNull(rs("TEAM")) Then LogMsg(IIf(chief, "38", "36"), "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                    If IsDBNull(rs("MIS")) Then LogMsg(IIf(chief, "36", "37"), "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                    If IsDBNull(rs("LEAD")) Then LogMsg(IIf(chief, "33", "38"), "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                    If IsDBNull(rs("TAC")) Then LogMsg(IIf(chief, "34", "39"), "Failed", rs("SSN"), rs("Name"), "Must have a grade or mark as NOB")
                End If
            End If
        Loop
        ' All trait messages for a row are logged before the next row is read, and the reader is
        ' closed only after the last row.
        rs.Close()
    End Sub
#End Region

End Module
