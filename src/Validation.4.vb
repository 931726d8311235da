' Checks the promotion recommendation, summary marks, retention and reporting senior address
' fields of a single report record. Each routine takes raw field values that may be DBNull, turns
' them into numbers, and reports every rule it breaks through LogMsg with a "Failed" status.
' Nothing is returned. The message code depends on rpttype: "Eval" gets its own code, and every
' other value shares a second code. The nob flag switches a routine to checks that the NOB entries
' are blank or zero.
Partial Module Validation

    '****************************************************
    ' *** Routines specific for single report records
    '****************************************************

    '****************************************************
    ' *** Promotion recommendation, Inst 1610.10x CH-1
    '****************************************************

    'NO FR REPORT SPECIFIC ITEMS DEFINED

    '****************************************************
    ' *** Trait grading summary, Inst. 1616.1
    '****************************************************

    Public Sub ReportCheckPromotionRecom(nob As Boolean, RATE As Object, prt As Object, trait1 As Object, trait2 As Object, trait3 As Object, trait4 As Object, trait5 As Object, trait6 As Object, trait7 As Object, pr As Object, DESIG As Object, rpttype As Object)
        Dim sMSG As String = Nothing
        Dim i As Integer = 0
        If IsDBNull(RATE) Then RATE = ""

        ' DBNull becomes -1, meaning not marked. Otherwise Val gives the number, so text that is
        ' not numeric becomes 0.
        If IsDBNull(pr) Then pr = -1 Else pr = Val(pr)
        If IsDBNull(trait1) Then trait1 = -1 Else trait1 = Val(trait1)
        If IsDBNull(trait2) Then trait2 = -1 Else trait2 = Val(trait2)
        If IsDBNull(trait3) Then trait3 = -1 Else trait3 = Val(trait3)
        If IsDBNull(trait4) Then trait4 = -1 Else trait4 = Val(trait4)
        If IsDBNull(trait5) Then trait5 = -1 Else trait5 = Val(trait5)
        If IsDBNull(trait6) Then trait6 = -1 Else trait6 = Val(trait6)
        If IsDBNull(trait7) Then trait7 = -1 Else trait7 = Val(trait7)

        ' Any rpttype other than "Eval", including "Chief" and "FitRep", gets code 42.
        sMSG = IIf(rpttype = "Eval", "45", "42")

        If nob Then
            ' Only a value of exactly 0 passes here, so an unmarked recommendation (-1) also
            ' fails.
            If pr <> 0 Then LogMsg(sMSG, "Failed", "", "", "Promotion recommendation must be marked NOB for NOB report")
        Else
            If pr = -1 Then
                LogMsg(sMSG, "Failed", "", "", "Not Marked")
            End If

            'otherwise, if not below standards, check for over max graded traits
            If pr = 0 Then
                ' Only grades above 0 are counted, so unmarked (-1) and zero traits are skipped.
                ' For example, grades 1,2,0,3,-1,4,2 give a count of 5, which fails.
                If trait1 > 0 Then i += 1
                If trait2 > 0 Then i += 1
                If trait3 > 0 Then i += 1
                If trait4 > 0 Then i += 1
                If trait5 > 0 Then i += 1
                If trait6 > 0 Then i += 1
                If trait7 > 0 Then i += 1

                If i > 3 Then LogMsg(sMSG, "Failed", "", "", "Exceeded maximum of 3 graded traits for NOB Promotion Recommendation")
            End If

            'check for Must or Early promote with trait graded in Significant Problem
            If pr > 2 Then
                ' The If, ElseIf and Else branches exclude each other, so at most one trait
                ' message is logged from this block.
                If trait1 = 1 Or trait2 = 1 Or trait3 = 1 Or trait4 = 1 Or trait5 = 1 Or _
                   trait6 = 1 Or trait7 = 1 Then
                    LogMsg(sMSG, "Failed", "", "", "Cannot mark individual as Promotable, Must or Early Promote with any trait graded as Significant Problems")

                ElseIf (rpttype = "Eval" And trait3 = 2) Or (rpttype = "Chief" And trait2 = 2) Or _
                    (rpttype = "FitRep" And trait2 = 2) Then
                    ' The EO trait is trait3 on Eval reports and trait2 on Chief and FitRep
                    ' reports. Any other rpttype skips this check.
                    LogMsg(sMSG, "Failed", "", "", "Cannot mark individual as Promotable, Must or Early Promote with the trait EO graded as Significant Problems or Progressing")

                Else
                    'unless mark o/s or recommend, if 3 or more traits graded progressing (max allowed for Promotable)
                    i = 0
                    ' Counts the traits graded exactly 2 (Progressing).
                    If trait1 = 2 Then i += 1
                    If trait2 = 2 Then i += 1
                    If trait3 = 2 Then i += 1
                    If trait4 = 2 Then i += 1
                    If trait5 = 2 Then i += 1
                    If trait6 = 2 Then i += 1
                    If trait7 = 2 Then i += 1

                    ' For example, traits 2,2,2,4,4,4,4 give i = 3, which fails.
                    If i > 2 Then
                        LogMsg(sMSG, "Failed", "", "", "Cannot mark individual as Promotable, Must or Early Promote with any 3 or more traits graded as Progressing")
                    Else
                        ' This applies only to recommendations 4 and 5 with one or two Progressing
                        ' traits; a recommendation of 3 passes here. For example, an Eval with pr
                        ' = 4, trait1 = 2 and trait3 = 4 fails.
                        If pr > 3 And i > 0 And i <= 2 Then
                            If (rpttype = "Eval" And trait3 >= 3) Or _
                               (rpttype = "Chief" And trait2 >= 3) Or _
                               (rpttype = "FitRep" And trait2 >= 3) Then _
                               LogMsg(sMSG, "Failed", "", "", "Maximum promotion recommendation allowed is Promotable with up to two traits graded as Progressing")
                        End If
                    End If
                End If
            End If

            'must promotable or early promotable cannot have a warrant as an ENS or LTJG
            If pr > 3 And rpttype = "FitRep" Then
                ' This check runs after the trait block whatever that block found, so one call can
                ' log two messages.
                If (Procedures.RateToPayGrade(RATE) = "O1" Or Procedures.RateToPayGrade(RATE) = "O2") Then
                    ' The designator's first non-blank character must be "6" for O1 and O2 grades
                    ' to pass.
                    If Mid(Trim(DESIG), 1, 1) <> "6" Then _
                        LogMsg(sMSG, "Failed", "", "", "Cannot mark individual as Must Promote or Early Promote if member is an ENS or LTJG (NON-LDO)")
                End If
            End If
        End If

    End Sub

    '****************************************************
    ' *** Summary of marking, Inst. 1616.1
    '****************************************************

    Public Sub ReportCheckSummary(nob As Boolean, RATE As Object, pr As Object, sp As Object, prog As Object, prom As Object, mp As Object, ep As Object, rpttype As Object)
        ' "Eval" uses code 46 and every other report type uses 43.
        Dim sMSG As String = IIf(rpttype = "Eval", "46", "43")

        'convert to numerical value
        If IsDBNull(pr) Then pr = -1 Else pr = Val(pr)
        ' As with pr, DBNull becomes -1 and other values go through Val.
        If IsDBNull(sp) Then sp = -1 Else sp = Val(sp)
        If IsDBNull(prog) Then prog = -1 Else prog = Val(prog)
        If IsDBNull(prom) Then prom = -1 Else prom = Val(prom)
        If IsDBNull(mp) Then mp = -1 Else mp = Val(mp)
        If IsDBNull(ep) Then ep = -1 Else ep = Val(ep)
        If IsDBNull(RATE) Then RATE = ""

        If nob Then
            ' A missing count (-1) also fails here. The recommendation itself is not checked on
            ' NOB reports.
            If sp <> 0 Or prog <> 0 Or prom <> 0 Or mp <> 0 Or ep <> 0 Then LogMsg(sMSG, "Failed", "", "", "Summary entries must be 0 for NOB report")
        Else
            'check for summary recommendation conflicts
            If (pr = 1 And sp = 0) Or (pr = 2 And prog = 0) Or _
               (pr = 3 And prom = 0) Or (pr = 4 And mp = 0) Or (pr = 5 And ep = 0) Then LogMsg(sMSG, "Failed", "", "", "Summary line conflict with promotion recommendation")

            'check NPC level for Early Promote
            If sp < 0 Then sp = 0
            ' Unmarked counts are clamped to 0 so they do not lower the total used by the limits
            ' below.
            If prog < 0 Then prog = 0
            If prom < 0 Then prom = 0
            If mp < 0 Then mp = 0
            If ep < 0 Then ep = 0
            Dim iTotal As Integer = sp + prog + prom + mp + ep

            'if less than 3 marked, cannot have more than one EP
            Dim bNPCError As Boolean = False
            Select Case iTotal
                Case Is < 3
                    ' A total of 2 allows at most one EP. Totals of 0 or 1 never raise the error.
                    If iTotal = 2 Then 'patch to allow proper checking for 1-1-0 or 1-0-1 case
                        If ep > 1 Then bNPCError = True
                    End If

                Case Else
                    ' EP may be at most 20% of the total, rounded up. For example, a total of 7
                    ' gives Ceiling(1.4) = 2, so 3 EPs fail.
                    If ep > Math.Ceiling(iTotal * 0.2) Then bNPCError = True

                    ' Pay grades found in this string get only the EP limit and skip the combined
                    ' MP+EP limit below.
                    If InStr("E1E2E3E4O1O2W1W2", Procedures.RateToPayGrade(RATE)) = 0 Then
                        If Procedures.RateToPayGrade(RATE) = "E5" Or Procedures.RateToPayGrade(RATE) = "E6" Or _
                           Procedures.RateToPayGrade(RATE) = "O3" Then
                            ' For a total of 7, Ceiling(4.2) = 5, so MP+EP may be at most 5.
                            If mp + ep > Math.Ceiling(iTotal * 0.6) Then bNPCError = True

                        ElseIf InStr("O5O6", Procedures.RateToPayGrade(RATE)) > 0 Then
                            ' For a total of 7, Ceiling(2.8) = 3.
                            If mp + ep > Math.Ceiling(iTotal * 0.4) Then bNPCError = True

                        Else 'all other paygrades
                            ' For a total of 7, Ceiling(3.5) = 4.
                            If mp + ep > Math.Ceiling(iTotal * 0.5) Then bNPCError = True
                        End If
                    End If
            End Select
            ' One message is logged whichever limit failed.
            If bNPCError Then LogMsg(sMSG, "Failed", "", "", "Not within NPC guidelines")
        End If

    End Sub

    Public Sub ReportCheckRetention(nob As Boolean, RetentionYes As Boolean, RetentionNo As Boolean)
        ' Checking both boxes passes. Only a non-NOB report with neither box checked fails.
        If Not nob And Not RetentionYes And Not RetentionNo Then LogMsg("47", "Failed", "", "", "Not marked")
    End Sub

    Public Sub ReportCheckRSAddress(RATE As Object, rsa As Object, rpttype As Object)
        ' "Eval" uses code 48 and every other report type uses 44.
        Dim sMSG As String = IIf(rpttype = "Eval", "48", "44")

        ' Only DBNull counts as not marked; any other value passes.
        If IsDBNull(rsa) Then LogMsg(sMSG, "Failed", "", "", "Not marked")

    End Sub

End Module
