' Checks one report block per public Sub, writing a "Failed" entry through LogMsg for every rule a
' value breaks, tagged with that block's number. Callers pass raw field values: Objects that may
' be DBNull, or Booleans for checkboxes. Nothing is returned and the Subs keep no state of their
' own, so they can be called in any order, and one call can log several messages. Text blocks are
' checked character by character with InStr and Mid against allowed-character strings.
' ValidSubcat, IsOfficer and IsMilitaryDate are consulted for billet subcategories, grades and
' counseling dates.
Partial Module Validation

    ''' <summary>
    ''' RptType picks the rule set. "Eval" and "Chief" designators must be letters and slashes
    ''' naming one or two entries of the legal list, "FitRep" designators must be digits only, and
    ''' any other type logs one failure. A blank Eval or Chief designator logs nothing, but a blank
    ''' FitRep designator is reported as not marked.
    ''' </summary>
    Public Sub ReportCheckDesig(ByVal RATE As Object, ByVal DESIG As Object, ByVal RptType As Object)                     ' *** Check for valid designator
        Dim i As Integer
        Dim strIllegalChars As String = Nothing
        Dim strFirstChk As String

        ' Asterisks separate the entries. The lookups below wrap both this list and the candidate
        ' in asterisks, so only whole entries match. For example, "*S*" is not found, although
        ' "SS" and "SW" both contain S.
        Const strLegalDesigs = "AW*SW*FMF*SEAL*EOD*DV*SCW*SS*PJ*NAC*SCWS*FPJ*DSWS*EXW*EIDWS"

        If RptType = "Eval" Or RptType = "Chief" Then
            If Len(Trim(DESIG)) > 0 Then
                For i = 1 To Len(DESIG)
                    ' Every offending character is collected, not just the first. For "AW-2" the
                    ' message lists '-', '2'.
                    If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ/", Mid(DESIG, i, 1)) = 0 Then
                        ' strIllegalChars starts as Nothing, so this test tells whether a
                        ' separator is needed. The & operator treats Nothing as an empty string.
                        If Not IsNothing(strIllegalChars) Then
                            strIllegalChars = strIllegalChars & ", "
                        End If
                        strIllegalChars = strIllegalChars & "'" & Mid(DESIG, i, 1) & "'"
                    End If
                Next
                If Not IsNothing(strIllegalChars) Then
                    LogMsg("3", "Failed", "", "", "Contains illegal characters: " & strIllegalChars)
                End If
                ' Only the first slash splits the value. For "AW/SW" the first part is "AW" and
                ' the second is "SW", and both are found in the list.
                If InStr(DESIG, "/") > 0 Then
                    strFirstChk = Mid(DESIG, 1, InStr(DESIG, "/") - 1)
                    If InStr("*" & strLegalDesigs & "*", "*" & strFirstChk & "*") = 0 Then
                        LogMsg("3", "Failed", "", "", "First desig is invalid (" + DESIG + ")")
                    End If
                    ' Takes everything after the first slash. For "AW/SW/FMF" this is "SW/FMF",
                    ' which logs both the two-desig limit and the invalid second desig below.
                    strFirstChk = Mid(DESIG, InStr(DESIG, "/") + 1)
                    If InStr(strFirstChk, "/") > 0 Then
                        LogMsg("3", "Failed", "", "", "Only allowed to list 2 desigs")
                    End If
                    If InStr("*" & strLegalDesigs & "*", "*" & strFirstChk & "*") = 0 Then
                        LogMsg("3", "Failed", "", "", "Second desig is invalid (" + DESIG + ")")
                    End If
                Else
                    ' With no slash, the whole value must equal one list entry exactly.
                    If InStr("*" & strLegalDesigs & "*", "*" & DESIG & "*") = 0 Then
                        LogMsg("3", "Failed", "", "", "Desig is invalid (" + DESIG + ")")
                    End If
                End If
            End If
        ElseIf RptType = "FitRep" Then
            If Len(Trim(DESIG)) > 0 Then
                For i = 1 To Len(DESIG)
                    ' Fitness report designators are accepted as digits only, with no list lookup.
                    If InStr("0123456789", Mid(DESIG, i, 1)) = 0 Then
                        If Not IsNothing(strIllegalChars) Then
                            strIllegalChars = strIllegalChars & ", "
                        End If
                        strIllegalChars = strIllegalChars & "'" & Mid(DESIG, i, 1) & "'"
                    End If
                Next
                If Not IsNothing(strIllegalChars) Then
                    LogMsg("3", "Failed", "", "", "Contains illegal characters: " & strIllegalChars)
                End If
            Else
                LogMsg("3", "Failed", "", "", "Not marked")
            End If
        Else
            LogMsg("3", "Failed", "", "", "Cannot determine Officer, Chief or Enlisted")
        End If
    End Sub

    ''' <summary>
    ''' Only a missing value is reported; the content of a present SSN is not examined here.
    ''' </summary>
    Public Sub ReportCheckSSN(ByVal SSN As Object)                     '    *** Validate SSN  *** 
        If IsDBNull(SSN) Then
            LogMsg("4", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckDutyStatus(ByVal active As Boolean, ByVal inactive As Boolean,
                                    ByVal tar As Boolean, ByVal atadsw As Boolean)     ' *** Validate report data item 5
        ' Unary minus turns each flag into a number, 1 for True and 0 for False. Comparing that
        ' with False tests for zero, so the condition holds only when all four boxes are clear.
        ' Marking more than one box is not reported.
        If -active = False And -inactive = False And -tar = False And -atadsw = False Then
            LogMsg("5", "Failed", "", "", "Must select one of Active, Inactive, FTS, or ATADSW/265")
        End If
        ' Doesn't take into account if TAR is marked, but sub cat is not a TAR sub cat
        ' Or if TAR is not marked but sub cat is a TAR sub cat
    End Sub

    Public Sub ReportCheckUIC(ByVal UIC As Object)                     '     *** Validate UIC  *** 
        Dim ltr As String

        ' A DBNull UIC logs only "Not marked"; a present one runs all three format checks, which
        ' can each log.
        If Not IsDBNull(UIC) Then  ' *** UIC is not null
            If Len(UIC) <> 5 Then
                LogMsg("6", "Failed", "", "", "Must be 5 characters long")
            End If
            ' Mid past the end of the text returns an empty string, and InStr finds an empty
            ' string at position 1. So for "12" only the length message is logged, and this digit
            ' test and the fifth-character test pass.
            If Not (InStr("0123456789", Mid(UIC, 1, 1)) <> 0 _
                        And InStr("0123456789", Mid(UIC, 2, 1)) <> 0 _
                        And InStr("0123456789", Mid(UIC, 3, 1)) <> 0 _
                        And InStr("0123456789", Mid(UIC, 4, 1)) <> 0) Then
                LogMsg("6", "Failed", "", "", "First 4 characters must be numeric")
            End If
            ' The fifth character is upper-cased first, so "1234a" passes the same as "1234A".
            ltr = UCase(Mid(UIC, 5, 1))  ' *** make condition insensitive
            If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789", ltr) = 0 Then
                LogMsg("6", "Failed", "", "", "Fifth character is illegal")
            End If
        Else
            LogMsg("6", "Failed", "", "", "Not marked")
        End If

    End Sub

    Public Sub ReportCheckShipStation(ByVal SHIPSTATION As Object)     '     *** Validate Shipstation *** 
        If IsDBNull(SHIPSTATION) Then
            LogMsg("7", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckPromotionStatus(ByVal ps As Object)          ' *** Report Check - Promotion Status   *** 
        If Not IsDBNull(ps) Then
            ' Only these four exact values pass. Any other text, including blank, is reported as
            ' invalid.
            If ps <> "REGULAR" And ps <> "FROCKED" And ps <> "SELECTED" And ps <> "SPOT" Then
                LogMsg("8", "Failed", "", "", "Invalid value")
            End If
        Else
            LogMsg("8", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckDateReported(ByVal dr As Object)             ' *** Report Check - Date Reported   *** 
        If IsDBNull(dr) Then
            LogMsg("9", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckOccasionForReport(ByVal periodic As Boolean, ByVal detind As Boolean,
                                            ByVal frock As Boolean, ByVal special As Boolean)

        ' A special report excludes every other occasion. Without it, at least one of the other
        ' three must be marked, and marking two or three of them is accepted.
        If -special = False Then
            If -periodic = False And -detind = False And -frock = False Then
                LogMsg("10-13", "Failed", "", "", "Not marked")
            End If
        Else
            If periodic = True Or detind = True Or frock = True Then
                LogMsg("10-13", "Failed", "", "", "Cannot combine special with any other occasion for report")
            End If
        End If

    End Sub

    Public Sub ReportCheckFromDate(ByVal fd As Object, ByVal td As Object)     ' *** Report Check - From Date   *** 
        If IsDBNull(fd) Then
            LogMsg("14", "Failed", "", "", "Not marked")
        ElseIf Not IsDBNull(td) Then
            ' The comparison is made only when both dates are present. ReportCheckToDate repeats
            ' it for block 15, so a reversed pair logs one message under each block.
            If fd > td Then
                LogMsg("14", "Failed", "", "", "From date cannot be later than the date in Block 15")
            End If
        End If
    End Sub

    Public Sub ReportCheckToDate(ByVal RATE As Object, ByVal fd As Object, ByVal td As Object, ByVal periodic As Boolean,
                                 ByVal active As Boolean, ByVal inactive As Boolean,
                                 ByVal tar As Boolean, ByVal atadsw As Boolean)       ' *** Report Check - To Date   *** 
        If IsDBNull(td) Then  ' *** check block 15 for null value    *** 
            LogMsg("15", "Failed", "", "", "Not marked")
        Else  ' *** block 15 was completed    ***                      
            If Not IsDBNull(fd) Then ' *** block 14 was completed   ***                       
                ' The Object values are converted to DateTime here, because DateDiff and DatePart
                ' need dates.
                Dim dFrom15 As DateTime = fd
                Dim dTo15 As DateTime = td
                ' DateDiff counts calendar month boundaries; the week arguments do not affect
                ' month or day intervals. At exactly 15 months, the to-date must fall before the
                ' from-date's day. For Jan 16 to Apr 15 of the next year, the months are 15 and
                ' (16-1)-15 = 0, so it passes. For Apr 16, 15-16 = -1, so it fails. For Jan 1 to
                ' Apr 1, (1-1)-1 = -1 fails, while Mar 31 gives 14 months and passes.
                If DateDiff(DateInterval.Month, dFrom15, dTo15, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) > 15 _
                    Or (DateDiff(DateInterval.Month, dFrom15, dTo15, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) = 15 _
                    And ((DatePart(DateInterval.Day, dFrom15, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) - 1) _
                          - (DatePart(DateInterval.Day, dTo15, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1))) < 0) Then

                    LogMsg("15", "Failed", "", "", "Invalid period of report, cannot be over 15 months")
                End If
                ' A reversed pair gives a negative month count, so only this message fires, not
                ' the 15-month one.
                If fd > td Then   ' *** to date can not be < from date     ***
                    LogMsg("15", "Failed", "", "", "To date cannot be earlier than the date in Block 14")
                End If
            End If  ' *** block 14 was completed 
        End If  ' *** block 15
    End Sub

    Public Sub ReportCheckTypeOfReport(ByVal regular As Boolean, ByVal concurrent As Boolean, ByVal opscdr As Boolean)   ' *** Report Check - Type of Report   *** 

        ' The same negate-and-compare test as the duty status check; it fires only when none of
        ' the three types is marked.
        If -regular = False And -concurrent = False And -opscdr = False Then
            LogMsg("17-19", "Failed", "", "", "Not marked")
        End If

    End Sub

    Public Sub ReportCheckPhysicalReadiness(ByVal prt As Object)       ' *** Report Check - Physical Readiness Test   *** 
        ' A present value that is empty or only spaces is treated the same as a missing one.
        If IsDBNull(prt) Then
            LogMsg("20", "Failed", "", "", "Not marked")
        ElseIf Len(Trim(prt)) = 0 Then
            LogMsg("20", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckBilletSubcat(ByVal nob As Boolean, ByVal bs As Object)           ' *** Report Check - Billet Subcategory   *** 
        If Not IsDBNull(bs) Then
            ' A NOB report must use "NA". ValidSubcat still runs afterwards, so a wrong value can
            ' log both messages.
            If nob = True Then
                If bs <> "NA" Then
                    LogMsg("21", "Failed", "", "", "Billet Subcategory must be NA for NOB report")
                End If
            End If
            If Not ValidSubcat(bs) Then
                LogMsg("21", "Failed", "", "", "Invalid Billet Subcategory")
            End If
        Else
            LogMsg("21", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckRSName(ByVal rs As Object)    ' *** Report check - Reporting Senior's Name *** 
        Dim i As Integer
        Dim strIllegalChars As String = Nothing
        Dim strLastName As String
        Dim strFirstMiddle As String

        If Not IsDBNull(rs) Then
            ' Allowed characters are upper-case letters, the digits 1 to 3, space and comma. Each
            ' other character is listed in the message.
            For i = 1 To Len(rs)                    ' Check for illegal characters 
                If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ123 ,", Mid(rs, i, 1)) = 0 Then
                    strIllegalChars = strIllegalChars + IIf(IsNothing(strIllegalChars), "", ", ") + "'" + Mid(rs, i, 1) + "'"
                End If
            Next
            If Not IsNothing(strIllegalChars) Then
                LogMsg("22", "Failed", "", "", "Contains illegal characters: " & strIllegalChars)
            End If
            ' The expected form is "LAST, F M", for example "SMITH, J A". Without a comma, the
            ' name parts cannot be located, so the remaining checks are skipped.
            If InStr(rs, ",") = 0 Then
                LogMsg("22", "Failed", "", "", "Requires a comma following the last name")
            Else
                ' The last name is everything before the first comma. "VAN DYKE, J" fails the
                ' space check below.
                strLastName = Mid(rs, 1, InStr(rs, ",") - 1)
                If InStr(strLastName, " ") > 0 Then
                    LogMsg("22", "Failed", "", "", "Last name contains a space")
                End If
                ' The character right after the comma must be a space. "SMITH," fails here,
                ' because Mid returns an empty string, and its empty first and middle part then
                ' passes the initial checks below.
                If Mid(rs, InStr(rs, ",") + 1, 1) <> " " Then
                    LogMsg("22", "Failed", "", "", "A space is required following the comma")
                End If
                ' The first and middle part starts after the first comma. For "ABC, D E" it is "D
                ' E".
                strFirstMiddle = Trim(Mid(rs, InStr(rs, ",") + 1))
                ' A single token after the comma must be one character. "SMITH, J" passes, "SMITH,
                ' JOHN" fails.
                If InStr(strFirstMiddle, " ") = 0 Then
                    If Len(strFirstMiddle) > 1 Then
                        LogMsg("22", "Failed", "", "", "Only the initial of the first and middle name is allowed")
                    End If
                Else
                    ' Both the first token and the rest after it are length-checked here.
                    If Len(Mid(strFirstMiddle, 1, InStr(strFirstMiddle, " ") - 1)) > 1 Then
                        ' The first token is longer than one character, as in "SMITH, JOHN A".
                        LogMsg("22", "Failed", "", "", "Only the initial of the first and middle name is allowed")
                    ElseIf Len(Trim(Mid(strFirstMiddle, InStr(strFirstMiddle, " ") + 1))) > 1 Then
                        ' The rest after the first token is trimmed and must be one character.
                        ' "SMITH, J AB" fails, and so does "SMITH, J A B", since "A B" has length
                        ' 3, which limits the name to two initials.
                        LogMsg("22", "Failed", "", "", "Only the initial of the first and middle name is allowed")
                    End If
                End If
            End If
        Else
            LogMsg("22", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckRSGrade(ByVal rsg As Object)   ' *** Report check - Reporting Senior's Grade *** 
        Dim i As Integer
        Dim strIllegalChars As String = Nothing

        If Not IsDBNull(rsg) Then
            ' DBNull and blank text both log "Not marked".
            If Len(Trim((rsg))) > 0 Then
                ' A grade beginning with "GS" skips every check that follows, including the
                ' character scan.
                If Mid(rsg, 1, 2) = "GS" Then
                    ' Skip this block
                Else
                    For i = 1 To Len(rsg)                    ' Check for illegal characters
                        ' Only upper-case letters and the digits 1 to 4 are allowed. An illegal
                        ' character is logged, but the grade checks below still run.
                        If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ1234", Mid(rsg, i, 1)) = 0 Then
                            If Not IsNothing(strIllegalChars) Then
                                strIllegalChars = strIllegalChars & ", "
                            End If
                            strIllegalChars = strIllegalChars & "'" & Mid(rsg, i, 1) & "'"
                        End If
                    Next
                    If Not IsNothing(strIllegalChars) Then
                        LogMsg("23", "Failed", "", "", "Contains illegal characters: " & strIllegalChars)
                    End If

                    ' Grades that IsOfficer accepts need no further check. All others must match
                    ' the list below or the second-to-last-character rule.
                    If IsOfficer(CStr(rsg)) Then
                    Else
                        Dim chkGrade As Object = rsg
                        ' These exact grades, and anything starting with "SES", are accepted with
                        ' no message.
                        If chkGrade = "GEN" Then
                        ElseIf chkGrade = "LGEN" Then
                        ElseIf chkGrade = "MGEN" Then
                        ElseIf chkGrade = "BGEN" Then
                        ElseIf chkGrade = "COL" Then
                        ElseIf chkGrade = "LTC" Then
                        ElseIf chkGrade = "MAJ" Then
                        ElseIf chkGrade = "CPT" Then
                        ElseIf chkGrade = "1LT" Then
                        ElseIf chkGrade = "2LT" Then
                        ElseIf chkGrade = "CWO5" Then
                        ElseIf chkGrade = "CWO4" Then
                        ElseIf chkGrade = "CWO3" Then
                        ElseIf chkGrade = "CWO2" Then
                        ElseIf chkGrade = "CIV" Then
                        ElseIf Mid(rsg, 1, 3) = "SES" Then
                        ElseIf Len(rsg) < 2 Then
                            ' The length test comes before the checks that follow. For a
                            ' one-character grade, Len(rsg) - 1 would be 0, and Mid raises an
                            ' ArgumentException for a start position below 1.
                            LogMsg("23", "Failed", "", "", "Grade is not valid")
                        ElseIf Mid(rsg, Len(rsg) - 1, 1) = "R" Then
                        ElseIf Mid(rsg, Len(rsg) - 1, 1) = "A" Then
                        ElseIf Mid(rsg, Len(rsg) - 1, 1) = "N" Then
                        ElseIf Mid(rsg, Len(rsg) - 1, 1) = "1" Then
                        ElseIf Mid(rsg, Len(rsg) - 1, 1) = "2" Then
                        ElseIf Mid(rsg, Len(rsg) - 1, 1) = "3" Then
                        ElseIf Mid(rsg, Len(rsg) - 1, 1) = "C" Then
                        ElseIf Mid(rsg, Len(rsg) - 1, 1) = "S" Then
                        ElseIf Mid(rsg, Len(rsg) - 1, 1) = "M" Then
                            ' Valid
                        Else
                            ' This is reached only when the second-to-last character is none of R,
                            ' A, N, 1, 2, 3, C, S or M. "YN1" passes on its "N", while "E7" fails
                            ' on its "E".
                            LogMsg("23", "Failed", "", "", "Grade is not valid")
                        End If
                    End If
                End If
            Else
                LogMsg("23", "Failed", "", "", "Not marked")
            End If
        Else
            LogMsg("23", "Failed", "", "", "Not marked")
        End If

    End Sub

    Public Sub ReportCheckRSDesig(ByVal rsd As Object)           ' *** Report check - Reporting Senior's Designator    *** 
        If IsDBNull(rsd) Then
            LogMsg("24", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckRSTitle(ByVal rst As Object)           ' *** Report check - Reporting Senior's Title    *** 
        If IsDBNull(rst) Then
            LogMsg("25", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckRSUIC(ByVal rsu As Object)             ' *** Report check - Reporting Senior's UIC    *** 
        If IsDBNull(rsu) Then
            LogMsg("26", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckRSSSN(ByVal RSSSN As Object)   ' *** Report check - Reporting Senior's SSN    *** 
        If IsDBNull(RSSSN) Then
            LogMsg("27", "Failed", "", "", "Not marked")
        ElseIf RSSSN = "000000000" Then
            LogMsg("27", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckAchievements(ByVal ACHIEVEMENTS As Object)     ' *** Report Check - Achievements   *** 
        If IsDBNull(ACHIEVEMENTS) Then
            LogMsg("28", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckDuty(ByVal primary As Object, ByVal DUTY As Object)      ' *** Report Check - Duty    *** 
        ' Both the primary duty and the duty text must be present; either one missing logs the
        ' single message.
        If IsDBNull(primary) Or IsDBNull(DUTY) Then
            LogMsg("29", "Failed", "", "", "Not marked")
        End If
    End Sub

    Public Sub ReportCheckDateCounseled(ByVal dc As Object)      ' *** Report Check - Date Counseled   *** 
        If IsDBNull(dc) Then
            LogMsg("30", "Failed", "", "", "Cannot be blank")
        Else
            ' Text that is only spaces passes with no message. "NOT PERF" and "NOT REQ" are
            ' accepted as they stand, and any other text must satisfy IsMilitaryDate.
            If Len(Trim(dc)) > 0 Then
                If dc <> "NOT PERF" And dc <> "NOT REQ" Then
                    If IsMilitaryDate(dc) = False Then
                        LogMsg("30", "Failed", "", "", "Contains an invalid value")
                    End If
                End If
            End If
        End If
    End Sub
End Module
