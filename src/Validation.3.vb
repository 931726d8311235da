' Validates fields of a report record and reports each failure through LogMsg with a block number,
' a "Failed" status and a message; no routine returns a result. The routines do not call one
' another, and each receives raw field values as Object, so DBNull marks a missing field and is
' tested before any string or numeric conversion. The NOB flag and the Block 30 value decide which
' rules apply: counselor format checks are skipped on NOB reports, trait rules invert, and
' recommendations are checked only on NOB. Several routines can log more than one failure for the
' same block in one call.
Partial Module Validation

    ''' <summary>
    ''' Checks Block 31: a filled counselor name must pass the character and LAST, F M format rules
    ''' unless the report is NOB or Block 30 (dc) is 'NOT PERF' or 'NOT REQ'; those two Block 30
    ''' values get their own presence rules at the end instead.
    ''' </summary>
    Public Sub ReportCheckCounselor(ByVal dc As Object, ByVal Counselor As Object, ByVal nob As Boolean)

        Dim ii As Integer
        ' Starts as Nothing so the first illegal character is added without a leading separator;
        ' string concatenation treats Nothing as an empty string.
        Dim theName As String = Nothing

        If (Not (IsDBNull(Counselor))) Then
            If Len(Trim(CStr(Counselor))) > 0 And _
                    dc <> "NOT PERF" And dc <> "NOT REQ" And Not nob Then
                For ii = 1 To Len(Counselor)
                    ' Each character outside the allowed set is quoted and appended once per
                    ' occurrence, so "DOE, J.Q." yields the list '.', '.'.
                    If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ123() ,", Mid(Counselor, ii, 1)) = 0 Then
                        theName = theName + IIf(IsNothing(theName), "", ", ") + "'" + _
                            Mid(Counselor, ii, 1) + "'"
                    End If
                Next ii
                If Not IsNothing(theName) Then
                    Call LogMsg("31", "Failed", "", "", "Contains illegal characters: " & theName)
                End If

                ' check for format issues
                If InStr(Counselor, ",") = 0 Then
                    Call LogMsg("31", "Failed", "", "", "Requires a comma following the last name")
                Else
                    ' Takes everything before the first comma; a leading comma gives an empty last
                    ' name, which passes the space check.
                    Dim LName As String = Mid(Counselor, 1, InStr(Counselor, ",") - 1)
                    If InStr(LName, " ") > 0 Then
                        Call LogMsg("31", "Failed", "", "", "Last name contains a space")
                    End If
                    ' Looks only at the single character right after the first comma; a trailing
                    ' comma leaves an empty string here, which also fails.
                    If Mid(Counselor, InStr(Counselor, ",") + 1, 1) <> " " Then
                        Call LogMsg("31", "Failed", "", "", "A space is required following the comma")
                    End If
                    ' tmpStr is the text after the first comma, with surrounding spaces removed,
                    ' up to a second comma and the rate/grade after it.
                    Dim tmpStr As String = Trim(Mid(Counselor, InStr(Counselor, ",") + 1))
                    If InStr(tmpStr, ",") > 0 Then tmpStr = Trim(Mid(tmpStr, 1, InStr(tmpStr, ",") - 1))
                    ' A single token longer than one character, such as "JOHN" in "DOE, JOHN",
                    ' fails, while "J" or an empty remainder after "DOE," passes.
                    If InStr(tmpStr, " ") = 0 Then
                        If Len(tmpStr) > 1 Then
                            Call LogMsg("31", "Failed", "", "", "Only the initial of the first and middle name is allowed")
                        End If
                    Else
                        ' Both the first token and the rest after it are checked. Example: "DOE, JOHN Q"
                        ' and "DOE, J QUINCY" both fail.
                        If Len(Mid(tmpStr, 1, InStr(tmpStr, " ") - 1)) > 1 Then
                            Call LogMsg("31", "Failed", "", "", "Only the initial of the first and middle name is allowed")
                        ElseIf Len(Trim(Mid(tmpStr, InStr(tmpStr, " ") + 1))) > 1 Then
                            Call LogMsg("31", "Failed", "", "", "Only the initial of the first and middle name is allowed")
                        End If
                    End If
                End If
            End If
        End If
        ' A missing or blank counselor fails when Block 30 is "NOT PERF", and any value fails
        ' when Block 30 is "NOT REQ".
        If dc = "NOT PERF" Then
            If IsDBNull(Counselor) OrElse Len(Trim(CStr(Counselor))) = 0 Then
                Call LogMsg("31", "Failed", "", "", "Must contain explaination for 'NOT PERF' in Block 30")
            End If
        ElseIf dc = "NOT REQ" Then
            If Not IsDBNull(Counselor) Then
                If Len(Trim(CStr(Counselor))) > 0 Then
                    Call LogMsg("31", "Failed", "", "", "Cannot contain a value if Block 30 is 'NOT REQ'")
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Checks the seven trait blocks 33 to 39. DBNull becomes -1 and any other value goes through
    ''' Val, so a value Val reads as zero, such as an empty string, counts as 0.
    ''' </summary>
    Public Sub ReportCheckTraits(ByVal nob As Boolean, ByVal RATE As Object, _
            ByVal trait1 As Object, ByVal trait2 As Object, ByVal trait3 As Object, _
            ByVal trait4 As Object, ByVal trait5 As Object, ByVal trait6 As Object, _
            ByVal trait7 As Object, ByVal prt As Object)

        ' trait grades graded
        If IsDBNull(trait1) Then trait1 = CInt(-1) Else trait1 = Val(trait1)
        If IsDBNull(trait2) Then trait2 = CInt(-1) Else trait2 = Val(trait2)
        If IsDBNull(trait3) Then trait3 = CInt(-1) Else trait3 = Val(trait3)
        If IsDBNull(trait4) Then trait4 = CInt(-1) Else trait4 = Val(trait4)
        If IsDBNull(trait5) Then trait5 = CInt(-1) Else trait5 = Val(trait5)
        If IsDBNull(trait6) Then trait6 = CInt(-1) Else trait6 = Val(trait6)
        If IsDBNull(trait7) Then trait7 = CInt(-1) Else trait7 = Val(trait7)

        ' On a NOB report only exactly 0 passes, so a missing trait (-1) fails too; for example,
        ' trait3 = "3.0" becomes 3 and logs under block 35.
        If nob Then
            If Not trait1 = CInt(0) Then
                Call LogMsg("33", "Failed", "", "", "Trait grades marked for NOB report")
            End If
            If Not trait2 = CInt(0) Then
                Call LogMsg("34", "Failed", "", "", "Trait grades marked for NOB report")
            End If
            If Not trait3 = CInt(0) Then
                Call LogMsg("35", "Failed", "", "", "Trait grades marked for NOB report")
            End If
            If Not trait4 = CInt(0) Then
                Call LogMsg("36", "Failed", "", "", "Trait grades marked for NOB report")
            End If
            If Not trait5 = CInt(0) Then
                Call LogMsg("37", "Failed", "", "", "Trait grades marked for NOB report")
            End If
            If Not trait6 = CInt(0) Then
                Call LogMsg("38", "Failed", "", "", "Trait grades marked for NOB report")
            End If
            If Not trait7 = CInt(0) Then
                Call LogMsg("39", "Failed", "", "", "Trait grades marked for NOB report")
            End If
        Else
            ' Without NOB only the missing marker -1 fails; 0 and every other number pass.
            If trait1 = CInt(-1) Then
                Call LogMsg("33", "Failed", "", "", "Must have a grade or mark as NOB")
            End If
            If trait2 = CInt(-1) Then
                Call LogMsg("34", "Failed", "", "", "Must have a grade or mark as NOB")
            End If
            If trait3 = CInt(-1) Then
                Call LogMsg("35", "Failed", "", "", "Must have a grade or mark as NOB")
            End If
            If trait4 = CInt(-1) Then
                Call LogMsg("36", "Failed", "", "", "Must have a grade or mark as NOB")
            End If
            If trait5 = CInt(-1) Then
                Call LogMsg("37", "Failed", "", "", "Must have a grade or mark as NOB")
            End If
            If trait6 = CInt(-1) Then
                Call LogMsg("38", "Failed", "", "", "Must have a grade or mark as NOB")
            End If
            If trait7 = CInt(-1) Then
                Call LogMsg("39", "Failed", "", "", "Must have a grade or mark as NOB")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Block 40, or 41 for "Eval" reports, fails only on NOB reports that carry a non-blank
    ''' recommendation in either field; nothing is checked when nob is False.
    ''' </summary>
    Public Sub ReportCheckRecommendations(ByVal nob As Boolean, ByVal RATE As Object, ByVal reca As Object, ByVal recb As Object, ByVal rpttype As Object)
        ' career recommendations
        Dim pp As String = IIf(rpttype = "Eval", "41", "40")
        ' The outer test admits rows where at least one field is not DBNull; the inner test then
        ' ignores whitespace-only values, so reca DBNull with recb "  " passes.
        If nob AndAlso ((Not IsDBNull(reca)) Or (Not IsDBNull(recb))) Then
            If ((Not IsDBNull(reca) AndAlso Len(Trim(CStr(reca))) > 0) Or (Not IsDBNull(recb) AndAlso Len(Trim(CStr(recb))) > 0)) Then
                Call LogMsg(pp, "Failed", "", "", "Cannot list career recommendations on NOB report")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Checks Block 42: a rater other than DBNull or "NONE AVAILABLE" must differ from the senior
    ''' rater and follow the LAST, F M, RATE format, with a rate/grade required after a second
    ''' comma.
    ''' </summary>
    Public Sub ReportCheckRater(ByVal Rater As Object, ByVal sr As Object)
        ' check rater name
        Dim ii As Integer
        Dim theName As String = Nothing
        If Not IsDBNull(Rater) Then
            If Rater <> "NONE AVAILABLE" Then
                ' Compares the whole field, rate/grade included, against the senior rater value.
                If Rater = sr Then
                    Call LogMsg("42", "Failed", "", "", "Rater and Senior Rater cannot be the same person")
                End If
                For ii = 1 To Len(Rater)
                    ' The allowed set matches the counselor check except that '/' is accepted
                    ' here.
                    If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ123()/ ,", Mid(Rater, ii, 1)) = 0 Then
                        theName = theName + IIf(IsNothing(theName), "", ", ") + "'" + _
                            Mid(Rater, ii, 1) + "'"
                    End If
                Next ii
                If Not IsNothing(theName) Then
                    Call LogMsg("42", "Failed", "", "", "Contains illegal characters: " & theName)
                End If

                ' check for format issues
                If InStr(Rater, ",") = 0 Then
                    Call LogMsg("42", "Failed", "", "", "Requires a comma following the last name")
                Else
                    Dim LName As String = Mid(Rater, 1, InStr(Rater, ",") - 1)
                    If InStr(LName, " ") > 0 Then
                        Call LogMsg("42", "Failed", "", "", "Last name contains a space")
                    End If
                    If Mid(Rater, InStr(Rater, ",") + 1, 1) <> " " Then
                        Call LogMsg("42", "Failed", "", "", "A space is required following the comma")
                    End If
                    ' Unlike the counselor check, the text is not cut at a second comma, so it
                    ' still holds the rate/grade.
                    Dim tmpStr As String = Trim(Mid(Rater, InStr(Rater, ",") + 1))
                    ' With no space after the first comma there is only a single token, so no
                    ' rate/grade can follow it. "DOE, J" fails for the missing rate/grade.
                    If InStr(tmpStr, " ") = 0 Then
                        If Len(tmpStr) > 1 Then
                            Call LogMsg("42", "Failed", "", "", "Only the initial of the first and middle name is allowed")
                        End If
                        If InStr(tmpStr, ",") = 0 Then Call LogMsg("42", "Failed", "", "", "Rater name must be followed by a comma and the rate/grade of the rater")
                    Else
                        If Not InStr(tmpStr, ",") = 0 Then
                            Dim mName As String
                            ' The appended space guarantees InStr finds a space, so the length
                            ' passed to Mid below is never negative; "J Q, E5" gives mName "J Q "
                            ' and the tokens "J" and "Q".
                            mName = Mid(tmpStr, 1, InStr(tmpStr, ",") - 1) & " "
                            If Len(Mid(mName, 1, InStr(mName, " ") - 1)) > 1 Then
                                Call LogMsg("42", "Failed", "", "", "Only the initial of the first and middle name is allowed")
                            End If
                            ' Both initials checks run independently here, so one name can log two
                            ' initials messages, unlike the counselor check.
                            mName = Trim(Mid(mName, InStr(mName, " ") + 1))
                            If Len(mName) > 1 Then
                                Call LogMsg("42", "Failed", "", "", "Only the initial of the first and middle name is allowed")
                            End If

                            ' Keeps the text from the second comma on, for example ", E5", so the
                            ' separator and rate/grade can be tested on their own.
                            tmpStr = Mid(tmpStr, InStr(tmpStr, ","))
                            If InStr(tmpStr, ", ") = 0 Then
                                Call LogMsg("42", "Failed", "", "", "A space must follow the comma preceding the rate/grade")
                            Else
                                ' Skips the comma and the space after it: ", E5" leaves "E5",
                                ' while ", " leaves an empty string and fails the rate/grade
                                ' check.
                                tmpStr = Mid(tmpStr, InStr(tmpStr, ",") + 2)
                                If Len(Trim(tmpStr)) = 0 Then
                                    Call LogMsg("42", "Failed", "", "", "Must supply the Rater's rate/grade")
                                End If
                            End If
                        Else
                            ' A space but no second comma, as in "DOE, J Q", means the rate/grade
                            ' is missing.
                            Call LogMsg("42", "Failed", "", "", "Rater name must be followed by a comma and the rate/grade of the rater")
                        End If
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Requires comments under block 43 (Eval) or 41 (other types) when any trait is exactly 1,
    ''' when three or more traits fall strictly between 0 and 3, or when the EO trait is above 1 and
    ''' below 3; the EO trait is trait3 on "Eval" and trait2 on "Chief" and "FitRep".
    ''' </summary>
    Public Sub ReportCheckComments(ByVal RATE As Object, ByVal comments As Object, _
                ByVal trait1 As Object, ByVal trait2 As Object, ByVal trait3 As Object, _
                ByVal trait4 As Object, ByVal trait5 As Object, ByVal trait6 As Object, _
                ByVal trait7 As Object, ByVal rpttype As Object)
        ' trait grades graded
        If IsDBNull(trait1) Then trait1 = CInt(-1) Else trait1 = Val(trait1)
        If IsDBNull(trait2) Then trait2 = CInt(-1) Else trait2 = Val(trait2)
        If IsDBNull(trait3) Then trait3 = CInt(-1) Else trait3 = Val(trait3)
        If IsDBNull(trait4) Then trait4 = CInt(-1) Else trait4 = Val(trait4)
        If IsDBNull(trait5) Then trait5 = CInt(-1) Else trait5 = Val(trait5)
        If IsDBNull(trait6) Then trait6 = CInt(-1) Else trait6 = Val(trait6)
        If IsDBNull(trait7) Then trait7 = CInt(-1) Else trait7 = Val(trait7)

        Dim pp As String = IIf(rpttype = "Eval", "43", "41")
        ' comments
        Dim count As Integer = 0
        ' The checks run only when comments are DBNull or hold only whitespace.
        If IsDBNull(comments) OrElse Len(Trim(CStr(comments))) = 0 Then
            ' Val returns a number, so "1", "1.0" and "1.00" all equal 1 here.
            If trait1 = CInt(1) Or trait2 = CInt(1) Or trait3 = CInt(1) Or _
                    trait4 = CInt(1) Or trait5 = CInt(1) Or trait6 = CInt(1) Or _
                    trait7 = CInt(1) Then
                Call LogMsg(pp, "Failed", "", "", "Comments are required to justify any Performance Trait = 1.0")
            End If
            ' Missing traits (-1) and 0 are not counted; grades 2, 2.5, 1 and 3 count 3 because 3
            ' is excluded, so this rule fails, and the 1 also fails the rule above.
            If trait1 > CInt(0) And trait1 < CInt(3) Then count = count + 1
            If trait2 > CInt(0) And trait2 < CInt(3) Then count = count + 1
            If trait3 > CInt(0) And trait3 < CInt(3) Then count = count + 1
            If trait4 > CInt(0) And trait4 < CInt(3) Then count = count + 1
            If trait5 > CInt(0) And trait5 < CInt(3) Then count = count + 1
            If trait6 > CInt(0) And trait6 < CInt(3) Then count = count + 1
            If trait7 > CInt(0) And trait7 < CInt(3) Then count = count + 1
            If count > 2 Then
                Call LogMsg(pp, "Failed", "", "", "Comments are required to justify any 3 or more traits graded as Progressing")
            End If
            ' The lower bound above 1 leaves a 1.0 EO grade to the trait-1 rule; rpttype values
            ' other than the three named skip this rule.
            If ((rpttype = "Eval" And (trait3 > CInt(1)) And (trait3 < CInt(3))) Or _
                    (rpttype = "Chief" And (trait2 > CInt(1)) And (trait2 < CInt(3))) Or _
                    (rpttype = "FitRep" And (trait2 > CInt(1)) And (trait2 < CInt(3)))) Then
                Call LogMsg(pp, "Failed", "", "", "Comments are required to justify the trait EO graded as Progressing")
            End If
        End If
    End Sub

End Module
