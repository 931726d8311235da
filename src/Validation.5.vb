' Validates a folder's reports, read from an OLE DB database, and writes each failure to the error
' log through LogMsg and progress text through LogLine. NF_ValidateFolder builds one query for
' every report whose Parent matches the selected folder, then re-executes that same command before
' each check, so each FolderCheck sub gets a fresh forward-only reader, walks all its rows and
' closes it before the next one opens on the shared connection. Field checks run first, then
' consistency checks, with NF_Validate.tbErrors read as a flag between the two passes.
' ReportCheckRSInfo separately parses a reporting-senior text laid out as "LAST, F M, GRADE,
' COMMAND, UIC".
Imports System.Data.OleDb

Partial Module Validation

#Region "Folder Validation Subs New"
    Sub ReportCheckRSInfo(ByVal RATE As Object, ByVal concur As Boolean, ByVal RSInfo As Object, ByVal rpttype As Object)
        Dim strRS_name As String
        Dim strRS_grade As String
        Dim strRS_com As String
        Dim i As Integer
        Dim Msg As String = Nothing
        Dim Field As String

        ' The log field number depends on the report type: "52" when rpttype is "Eval", "47" for
        ' any other type.
        Field = IIf(rpttype = "Eval", "52", "47")
        ' Concurrent Report and RSInfo is null or spaces then add error to error log
        If concur = True Then
            If Not IsDBNull(RSInfo) Then
                '   remove extra lines (carriage returns) from the information
                RSInfo = Replace(RSInfo, Chr(10), " ")
                RSInfo = Replace(RSInfo, Chr(13), " ")
                '   Check for non-printable characters
                For i = 1 To Len(RSInfo)
                    ' Each character outside uppercase letters, digits, space and comma is added
                    ' to Msg, quoted and comma-separated; for example "O-NEIL, J." gives Msg =
                    ' "'-', '.'". One message lists them all, and parsing still goes on.
                    If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789 ,", Mid(RSInfo, i, 1)) = 0 Then Msg = Msg + IIf(IsNothing(Msg), "", ", ") + "'" + Mid(RSInfo, i, 1) + "'"
                Next i
                If Not IsNothing(Msg) Then LogMsg(Field, "Failed", "", "", "Contains illegal characters: " & Msg)
                '   Check for last name
                If InStr(RSInfo, ",") = 0 Then
                    LogMsg(Field, "Failed", "", "", "Requires a comma following the last name")
                Else
                    ' The last name is everything before the first comma, so "VAN DYKE, J, ..."
                    ' fails because of its space.
                    strRS_name = Mid$(RSInfo, 1, InStr(RSInfo, ",") - 1)
                    If InStr(strRS_name, " ") > 0 Then LogMsg(Field, "Failed", "", "", "Last name contains a space")
                    '   Check for first and middle name
                    If Mid$(RSInfo, InStr(RSInfo, ",") + 1, 1) <> " " Then LogMsg(Field, "Failed", "", "", "A space is required following the comma") : Exit Sub
                    ' The remainder starts two characters after the comma, for example "J, CPO,
                    ' USS X, 12345" from "DOE, J, CPO, USS X, 12345".
                    strRS_name = Mid$(RSInfo, InStr(RSInfo, ",") + 2)
                    ' A remainder with no space is a single token: "J" passes and "JOHN" fails,
                    ' and no grade, command or UIC is looked for in that case.
                    If InStr(strRS_name, " ") = 0 Then
                        If Len(strRS_name) > 1 Then LogMsg(Field, "Failed", "", "", "Only the initial of the first and middle name is allowed")
                    Else
                        If InStr(strRS_name, ",") = 0 Then
                            LogMsg(Field, "Failed", "", "", "Reporting Senior name must be followed by a comma and the rate/grade of the reporting senior")
                        Else
                            Dim RS_first As String
                            ' The initials before the next comma get a trailing space so InStr
                            ' always finds one; "J" becomes "J " with first token "J" and nothing
                            ' left over, while "J M" yields tokens "J" and "M", each one
                            ' character.
                            RS_first = Mid$(strRS_name, 1, InStr(strRS_name, ",") - 1) & " "
                            If Len(Mid$(RS_first, 1, InStr(RS_first, " ") - 1)) > 1 Then LogMsg(Field, "Failed", "", "", "Only the initial of the first and middle name is allowed")
                            RS_first = Trim(Mid$(RS_first, InStr(RS_first, " ") + 1))
                            If Len(RS_first) > 1 Then LogMsg(Field, "Failed", "", "", "Only the initial of the first and middle name is allowed")
                            '   Check for Grade
                            strRS_name = Mid$(strRS_name, InStr(strRS_name, ","))
                            If InStr(strRS_name, ", ") = 0 Then
                                LogMsg(Field, "Failed", "", "", "A space must follow the comma preceding the rate/grade")
                            Else
                                ' Skipping ", " leaves "CPO, USS X, 12345"; an empty result means
                                ' nothing followed the comma.
                                strRS_name = Mid$(strRS_name, InStr(strRS_name, ",") + 2)
                                If Len(strRS_name) = 0 Then
                                    LogMsg(Field, "Failed", "", "", "Must supply the reporting senior's rate/grade")
                                Else
                                    If InStr(strRS_name, ",") = 0 Then
                                        LogMsg(Field, "Failed", "", "", "Reporting senior rate/grade must be followed by a comma and the command of the reporting senior")
                                    Else
                                        strRS_grade = Mid$(strRS_name, 1, InStr(strRS_name, ",") - 1)
                                        '   Check for Command
                                        If InStr(strRS_name, ", ") = 0 Then
                                            LogMsg(Field, "Failed", "", "", "A space must follow the comma preceding the reporting senior rate/grade")
                                        Else
                                            ' The command part continues the example as "USS X,
                                            ' 12345", and the command is the text before its
                                            ' comma.
                                            strRS_name = Mid$(strRS_name, InStr(strRS_name, ",") + 2)
                                            If InStr(strRS_name, ",") = 0 Then
                                                LogMsg(Field, "Failed", "", "", "Reporting senior command must be followed by a comma and the UIC of the reporting senior")
                                            Else
                                                strRS_com = Mid$(strRS_name, 1, InStr(strRS_name, ",") - 1)
                                                '   Check for UIC
                                                If InStr(strRS_name, ", ") = 0 Then
                                                    LogMsg(Field, "Failed", "", "", "A space must follow the comma preceding the reporting senior command")
                                                Else
                                                    ' What remains after the last ", " is taken as the
                                                    ' UIC; "12345" passes, and anything longer than five
                                                    ' characters fails.
                                                    strRS_name = Mid$(strRS_name, InStr(strRS_name, ",") + 2)
                                                    If Len(strRS_name) > 5 Then
                                                        LogMsg(Field, "Failed", "", "", "Only the reporting senior UIC may follow the comma preceding the reporting senior command")
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                ' A concurrent report needs this value. A value made only of spaces is not null,
                ' so it is parsed instead and fails the comma check.
                LogMsg(Field, "Failed", "", "", "Not marked")
            End If
            '   Not concurrent report and RSInfo is not null and not spaces then add error to error log.
        Else
            ' A non-concurrent report passes when the value is null or only spaces.
            If Not IsDBNull(RSInfo) AndAlso Len(Trim(RSInfo)) > 0 Then
                LogMsg(Field, "Failed", "", "", "Must be blank on a non-concurrent report")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The header and footer lines are always logged, even when DBPath is empty and no check runs.
    ''' </summary>
    Sub NF_ValidateFolder()
        Dim strUS As String
        Dim cn As OleDbConnection
        Dim rs As OleDbDataReader
        Dim cmdObj As OleDbCommand
        Dim strSQL As String
        Dim rpttype As String

        rpttype = Nothing
        cmdObj = New OleDbCommand()
        'set up the heading for the error log file and write to the file 
        LogLine("Folder - " & NF_Main.tbFolderFullPath.Text)
        LogLine("Starting Validation")
        LogLine("-------------------")
        'build the connection string 
        If Len(My.Settings.DBPath) > 0 Then
            ' The connection string is built only from the two settings, provider and data source
            ' path.
            strUS = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
            'set SQL string to select all reports for the this unit from the table 
            'we will go through each of these records and then check for errors. 
            strSQL = "Select * from Reports where Parent = 'a " & CInt(Trim(NF_Main.tbFolderSelection.Text)) & "'"
            cn = New OleDbConnection(strUS)
            ' Finally disposes the connection whether or not a check throws.
            Try
            cn.Open()
            cmdObj.Connection = cn

            cmdObj.CommandText = strSQL
            rs = cmdObj.ExecuteReader

            ' This first reader is used to test for rows and is then handed to FolderCheckName;
            ' later checks rely on rows existing, such as FolderCheckPeriodic reading its first
            ' row without testing.
            If rs.HasRows Then
                LogLine("Checking field values")
                FolderCheckName(rs)
                ' Re-running the command gives a new reader from the first row, because the
                ' previous check has read to the end and closed its reader.
                rs = cmdObj.ExecuteReader
                FolderCheckRate(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckDesig(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckSSN(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckDutyStatus(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckUIC(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckShipStation(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckPromotionStatus(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckDateReported(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckOccasionForReport(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckPeriodic(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckPeriodicDates(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckSpecial(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckFromDate(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckToDate(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckTypeOfReport(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckPhysicalReadiness(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckBilletSubcat(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckReportingSenior(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckRSGrade(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckRSTitle(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckRSUIC(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckAchievements(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckPrimaryDuty(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckDuties(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckDateCounseled(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckCounselor(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckTraits(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckCareerRecommend(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckRetention(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckRSAddress(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckRSInfo(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckPromotionRecommend(rs)

                ' Still "No" means the field pass logged nothing; otherwise it is reset to "No" so
                ' the test after the consistency pass reflects only that pass.
                If NF_Validate.tbErrors.Text = "No" Then
                    LogLine("No errors found")
                Else
                    NF_Validate.tbErrors.Text = "No"
                End If
                LogLine("Checking field consistency")
                ' The consistency checks use the same command in the same way, each on a fresh
                ' reader.
                rs = cmdObj.ExecuteReader
                FolderCheckRateconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckDesigconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckDutyStatusconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckUICconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckPromotionStatusconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckToDateconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckNOBconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckRegularconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckBilletSubcatconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckReportingSeniorconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckRSGradeconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckRSDesigconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckRSTitleconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckRSUICconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckRSSSNconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCalcSummaryconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckSummaryconsistency(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckSummaryNumbers(rs)
                rs = cmdObj.ExecuteReader
                FolderCheckPromRecSummary(rs)

                If NF_Validate.tbErrors.Text = "No" Then
                    LogLine("No errors found")
                End If
            Else
                ' No matching rows means no checks run and the reader is left unclosed until the
                ' connection is disposed.
                LogLine("No reports in folder")
            End If
            Finally
                cn.Dispose()
            End Try
        End If
        LogLine("--------------------------")
        LogLine("Finished Validation")
        cn = Nothing
    End Sub
    ''' <summary>
    ''' Each FolderCheck sub reads every row of the reader it is given and closes it at the end,
    ''' which lets the caller run ExecuteReader again on the same connection. Here the name only has
    ''' to be non-blank and contain a comma.
    ''' </summary>
    Sub FolderCheckName(ByVal rs As OleDbDataReader)
        While rs.Read
            If Len(Trim(rs("Name"))) = 0 Then
                LogMsg("1", "Failed", rs("SSN"), rs("Name"), "Not marked")
            Else
                '   Check for last name
                If InStr(rs("Name"), ",") = 0 Then
                    LogMsg("1", "Failed", rs("SSN"), rs("Name"), "Requires a comma following the last name")
                End If
            End If
        End While
        rs.Close()
    End Sub
    Sub FolderCheckRate(ByVal rs As OleDbDataReader)
        While rs.Read
            ' A rate that RateToPayGrade turns into an empty or blank string counts as an invalid
            ' paygrade.
            If Len(Trim(RateToPayGrade(rs("Rate")))) = 0 Then
                LogMsg("2", "Failed", rs("SSN"), rs("Name"), "Not a valid paygrade")
            End If
        End While
        rs.Close()
    End Sub
    Sub FolderCheckDesig(ByVal rs As OleDbDataReader)
        While rs.Read
            ' Rows flagged NOB and rows with a null desig are skipped.
            If Not rs("NOB") AndAlso Not IsDBNull(rs("desig")) Then
                ' For an Eval, one "/" is allowed (two desigs) and no spaces. For other types only
                ' a four-character desig is tested, and it must be all digits.
                If Len(Trim(rs("desig"))) > 0 And rs("reporttype") = "Eval" Then
                    If InStr(rs("Desig"), " ") > 0 Then LogMsg("3", "Failed", rs("SSN"), rs("Name"), "Contains a space")
                    If Occurrences(rs("Desig"), "/") > 1 Then LogMsg("3", "Failed", rs("SSN"), rs("Name"), "More than 2 desigs listed")
                Else
                    If Len(Trim(rs("desig"))) > 0 Then
                        If Len(rs("Desig")) = 4 AndAlso (Not IsNumeric(Mid$(rs("Desig"), 1, 1)) Or Not IsNumeric(Mid$(rs("Desig"), 2, 1)) Or Not IsNumeric(Mid$(rs("Desig"), 3, 1)) Or Not IsNumeric(Mid$(rs("Desig"), 4, 1))) Then
                            LogMsg("3", "Failed", rs("SSN"), rs("Name"), "Not valid officer desig")
                        End If
                    End If
                End If
            End If
        End While
        rs.Close()
    End Sub
    Sub FolderCheckSSN(ByVal rs As OleDbDataReader)
        While rs.Read
            ' The SSN passed to the log is the same null value that failed the test.
            If IsDBNull(rs("ssn")) Then
                LogMsg("4", "Failed", rs("SSN"), rs("Name"), "Not marked")
            End If
        End While
        rs.Close()
    End Sub
    Sub FolderCheckDutyStatus(ByVal rs As OleDbDataReader)
        Dim cnt As Integer

        While rs.Read
            ' The four duty-status flags are counted, and only a count of zero is reported here.
            cnt = IIf(rs("Active"), 1, 0) + IIf(rs("Inactive"), 1, 0) + IIf(rs("TAR"), 1, 0) + IIf(rs("ATADSW"), 1, 0)
            If cnt = 0 Then LogMsg("5", "Failed", rs("SSN"), rs("Name"), "Not marked")
        End While
        rs.Close()
    End Sub
    Sub FolderCheckUIC(ByVal rs As OleDbDataReader)
        While rs.Read
            If Len(Trim(rs("uic"))) = 0 Then
                LogMsg("6", "Failed", rs("SSN"), rs("Name"), "Not marked")
            End If
        End While
        rs.Close()
    End Sub
    Sub FolderCheckShipStation(ByVal rs As OleDbDataReader)
        While rs.Read
            If Len(Trim(rs("shipstation"))) = 0 Then
                LogMsg("7", "Failed", rs("SSN"), rs("Name"), "Not marked")
            End If
        End While
        rs.Close()
    End Sub
    Sub FolderCheckPromotionStatus(ByVal rs As OleDbDataReader)
        While rs.Read
            If Not rs("NOB") Then
                If Len(Trim(rs("PromotionStatus"))) = 0 Then
                    LogMsg("8", "Failed", rs("SSN"), rs("Name"), "Not marked")
                End If
                ' The status must appear in the asterisk-separated list. An empty status is
                ' reported only by the test above, because InStr with an empty search string
                ' returns the start position, not 0.
                If InStr("REGULAR*FROCKED*SELECTED*SPOT", rs("PromotionStatus")) = 0 Then
                    LogMsg("8", "Failed", rs("SSN"), rs("Name"), "Not a valid Promotion Status")
                End If
            End If
        End While
        rs.Close()
    End Sub
    Sub FolderCheckDateReported(ByVal rs As OleDbDataReader)
        While rs.Read
            If IsDBNull(rs("DateReported")) Then
                LogMsg("9", "Failed", rs("SSN"), rs("Name"), "Not marked")
            End If
        End While
        rs.Close()
    End Sub
    Sub FolderCheckOccasionForReport(ByVal rs As OleDbDataReader)
        Dim cnt As Integer

        While rs.Read
            cnt = IIf(rs("Periodic"), 1, 0) + IIf(rs("DetInd"), 1, 0) + IIf(rs("Frocking"), 1, 0) + IIf(rs("Special"), 1, 0)
            ' The count covers the four occasion flags, logged under the combined field range
            ' "10-13".
            If cnt = 0 Then LogMsg("10-13", "Failed", rs("SSN"), rs("Name"), "Not marked")
        End While
        rs.Close()
    End Sub
    Sub FolderCheckPeriodic(ByVal rs As OleDbDataReader)
        Dim ckval As Boolean

        ' The first row's Periodic flag becomes the reference, and every later row must match it;
        ' the first row itself is never reported.
        rs.Read()
        ckval = rs("Periodic")
        While rs.Read
            If ckval <> rs("Periodic") Then
                LogMsg("10", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
            End If
        End While
        rs.Close()
    End Sub
    Sub FolderCheckPeriodicDates(ByVal rs As OleDbDataReader)
        Dim periodicdate As String

        While rs.Read
            If rs("Periodic") AndAlso Not IsDBNull(rs("todate")) Then
                ' The ToDate is formatted as a two-digit year, month abbreviation and two-digit
                ' day, then uppercased, before it is compared.
                periodicdate = UCase(Format(rs("ToDate"), "yyMMMdd"))
                ' Whether the date counts as periodic depends on the rate and the four duty-status
                ' flags, all passed on to IsPeriodicToDate.
                If Not IsPeriodicToDate(rs("RATE"), periodicdate, rs("active"), rs("inactive"), rs("tar"), rs("atadsw")) Then
                    LogMsg("15", "Failed", rs("SSN"), rs("Name"), "xx ToDate not periodic date")
                End If
            End If
        End While
        rs.Close()
    End Sub
    Sub FolderCheckSpecial(ByVal rs As OleDbDataReader)
        Dim ckval As Boolean

        ' This uses the same first-row reference as FolderCheckPeriodic, applied to the Special
        ' flag.
        rs.Read()
        ckval = rs("Special")
        While rs.Read
            If ckval <> rs("Special") Then
                LogMsg("13", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
            End If
        End While
        rs.Close()
    End Sub

#End Region ' "Folder Validation Subs"

End Module
