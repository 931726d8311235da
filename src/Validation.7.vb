' Holds folder-level checks: each routine takes an open OleDb data reader, reads its rows and
' reports each failure through LogMsg with an item code, the row's SSN and Name, and a message.
' Some checks test each row on its own, and choose the item code from the row's reporttype. The
' consistency checks instead take the first row as the reference and compare every later row with
' it. Each routine closes the reader it was given, so the caller must supply a fresh reader, with
' the named columns, for every check.
Partial Module Validation
    ''' <summary>
    ''' Walks every row. On FitRep NOB reports the career recommendation must be empty, and on any
    ''' non-NOB report it must be filled. NOB reports of other types are not checked here. A mixed
    ''' reader logs Eval rows under "41" and every other type under "40".
    ''' </summary>
    Public Sub FolderCheckCareerRecommend(ByVal rs As OleDb.OleDbDataReader)
        Dim Item As String

        While rs.Read()
            Item = IIf(rs("reporttype") = "Eval", "41", "40") 'Determine item being checked

            If rs("NOB") Then    'If NOB block is checked, Logmsg if Recommendation block is checked
                If rs("reporttype") = "FitRep" Then
                    If Not IsDBNull(rs("RecommendA")) Then LogMsg(Item, "Failed", rs("SSN"), rs("Name"), "Marked on NOB report")
                End If
            Else 'else if block is unchecked a recommendation must be selected
                If IsDBNull(rs("RecommendA")) Then LogMsg(Item, "Failed", rs("SSN"), rs("Name"), "Not marked")
            End If
        End While
        ' Closing here means the caller cannot reuse this reader for another check.
        rs.Close()

    End Sub
    ''' <summary>
    ''' Only Eval rows are examined; other rows are read and skipped. RetentionYes and RetentionNo
    ''' are used as Booleans. A NOB report fails when either is set, and a non-NOB report fails when
    ''' both are clear. Both set on a non-NOB report is not flagged here.
    ''' </summary>
    Public Sub FolderCheckRetention(ByVal rs As OleDb.OleDbDataReader)

        While rs.Read()
            If rs("reporttype") = "Eval" Then     'Retention is only checked in Eval folder
                If rs("NOB") Then    'If NOB block is checked, Logmsg if either retention block is checked
                    If rs("RetentionYes") Or rs("RetentionNo") Then LogMsg("47", "Failed", rs("SSN"), rs("Name"), "Marked on NOB report")
                Else
                    If Not rs("RetentionYes") And Not rs("RetentionNo") Then LogMsg("47", "Failed", rs("SSN"), rs("Name"), "Not marked")
                End If
            End If
        End While
        rs.Close()
    End Sub

    ''' <summary>
    ''' Any row whose RSAddress is null fails, under item "48" for Eval rows and "44" for the rest.
    ''' </summary>
    Public Sub FolderCheckRSAddress(ByVal rs As OleDb.OleDbDataReader)
        Dim Item As String

        While rs.Read()
            Item = IIf(rs("reporttype") = "Eval", "48", "44")
            If IsDBNull(rs("RSAddress")) Then LogMsg(Item, "Failed", rs("SSN"), rs("Name"), "Not marked")
        End While
        rs.Close()
    End Sub
    ''' <summary>
    ''' RSInfo is required only when Concurrent is true; AndAlso skips the null test for
    ''' non-concurrent rows.
    ''' </summary>
    Public Sub FolderCheckRSInfo(ByVal rs As OleDb.OleDbDataReader)
        Dim Item As String

        While rs.Read()
            Item = IIf(rs("reporttype") = "Eval", "52", "47")
            If rs("Concurrent") AndAlso IsDBNull(rs("RSInfo")) Then LogMsg(Item, "Failed", rs("SSN"), rs("Name"), "Not marked")
        End While
        rs.Close()
    End Sub

    ''' <summary>
    ''' For each row it first checks that a recommendation exists and agrees with NOB. It then loads
    ''' PROF and six trait grades into temporaries, where -1 means unmarked, and applies grade-count
    ''' rules that depend on the recommendation level. The six trait slots map to different columns
    ''' by report type, so EO sits in TempTrait2 for Eval and in TempTrait1 otherwise.
    ''' </summary>
    Public Sub FolderCheckPromotionRecommend(ByVal rs As OleDb.OleDbDataReader)
        Dim ItemPromo As String
        Dim MaxCount As Integer
        Dim TempPR As String
        Dim TempPROF As Integer
        Dim TempTrait1 As Integer
        Dim TempTrait2 As Integer
        Dim TempTrait3 As Integer
        Dim TempTrait4 As Integer
        Dim TempTrait5 As Integer
        Dim TempTrait6 As Integer

        While rs.Read()
            ItemPromo = IIf(rs("reporttype") = "Eval", "45", "42") 'Determine item being checked
            If IsDBNull(rs("PromotionRecom")) Then
                LogMsg(ItemPromo, "Failed", rs("SSN"), rs("Name"), "Not marked")
            ElseIf rs("NOB") And rs("PromotionRecom") <> 0 Then
                LogMsg(ItemPromo, "Failed", rs("SSN"), rs("Name"), "Not marked NOB on NOB report")
            End If
            ' MaxCount is reset per row because it is reused as the counter for two separate rules
            ' below.
            MaxCount = 0

            ' TempPR is declared as String, so -1 and the result of Val are stored as text; the
            ' numeric comparisons further down convert it back to a number.
            If IsDBNull(rs("PromotionRecom")) Then 'Save promotion recom to TempPR, set equal to -1 if block unchecked
                TempPR = -1
            Else
                TempPR = Val(rs("PromotionRecom"))
            End If

            If IsDBNull(rs("PROF")) Then   'Save trait value to temp variable if it has been checked, -1 if trait unchecked
                TempPROF = -1
            Else
                TempPROF = Val(rs("PROF"))
            End If

            ' ItemPromo is "45" only for Eval rows, so this test chooses the Eval column layout.
            If ItemPromo = "45" Then   'Eval report grades QUAL, EO, MIL, PA, TEAM and LEAD
                If IsDBNull(rs("QUAL")) Then
                    TempTrait1 = -1
                Else
                    TempTrait1 = Val(rs("QUAL"))
                End If

                If IsDBNull(rs("EO")) Then
                    TempTrait2 = -1
                Else
                    TempTrait2 = Val(rs("EO"))
                End If

                If IsDBNull(rs("MIL")) Then
                    TempTrait3 = -1
                Else
                    TempTrait3 = Val(rs("MIL"))
                End If

                If IsDBNull(rs("PA")) Then
                    TempTrait4 = -1
                Else
                    TempTrait4 = Val(rs("PA"))
                End If

                If IsDBNull(rs("TEAM")) Then
                    TempTrait5 = -1
                Else
                    TempTrait5 = Val(rs("TEAM"))
                End If

                If IsDBNull(rs("LEAD")) Then
                    TempTrait6 = -1
                Else
                    TempTrait6 = Val(rs("LEAD"))
                End If
            Else    'Other reports grade EO, MIL, TEAM, MIS, LEAD and TAC
                If IsDBNull(rs("EO")) Then
                    TempTrait1 = -1
                Else
                    TempTrait1 = Val(rs("EO"))
                End If

                If IsDBNull(rs("MIL")) Then
                    TempTrait2 = -1
                Else
                    TempTrait2 = Val(rs("MIL"))
                End If

                If IsDBNull(rs("TEAM")) Then
                    TempTrait3 = -1
                Else
                    TempTrait3 = Val(rs("TEAM"))
                End If

                If IsDBNull(rs("MIS")) Then
                    TempTrait4 = -1
                Else
                    TempTrait4 = Val(rs("MIS"))
                End If

                If IsDBNull(rs("LEAD")) Then
                    TempTrait5 = -1
                Else
                    TempTrait5 = Val(rs("LEAD"))
                End If

                If IsDBNull(rs("TAC")) Then
                    TempTrait6 = -1
                Else
                    TempTrait6 = Val(rs("TAC"))
                End If
            End If

            If rs("NOB") Then    'If NOB block is checked, Logmsg if Recommendation is not NOB
                If TempPR <> 0 Then LogMsg(ItemPromo, "Failed", rs("SSN"), rs("Name"), "Promotion recommendation must be marked NOB for NOB report")
            Else 'else if block is unchecked, recom must be marked and traits must meet requirement
                If TempPR = -1 Then LogMsg(ItemPromo, "Failed", rs("SSN"), rs("Name"), "Not Marked")
                ' Example: PROF 3, EO 2, MIL 4 and TEAM 1 with the rest unmarked give four grades
                ' above zero, so MaxCount is 4 and the row fails. Unmarked -1 values never count.
                If TempPR = 0 Then 'NOB recommendation allows at most 3 graded traits
                    If TempPROF > 0 Then
                        MaxCount = MaxCount + 1
                    End If
                    If TempTrait1 > 0 Then
                        MaxCount = MaxCount + 1
                    End If
                    If TempTrait2 > 0 Then
                        MaxCount = MaxCount + 1
                    End If
                    If TempTrait3 > 0 Then
                        MaxCount = MaxCount + 1
                    End If
                    If TempTrait4 > 0 Then
                        MaxCount = MaxCount + 1
                    End If
                    If TempTrait5 > 0 Then
                        MaxCount = MaxCount + 1
                    End If
                    If TempTrait6 > 0 Then
                        MaxCount = MaxCount + 1
                    End If
                    If MaxCount > 3 Then
                        LogMsg(ItemPromo, "Failed", rs("SSN"), rs("Name"), "Exceeded maximum of 3 graded traits for NOB Promotion Recommendati" & _
                                    "on")
                    End If
                End If

                ' A grade of 1 in any slot fails first. Only when no slot is 1 is EO checked at 2,
                ' and only then are the grades of 2 counted. The EO test covers only Eval, Chief
                ' and FitRep rows.
                If TempPR > 2 Then 'check to ensure that traits of a Promotable or higher recommendation do not have SigProb
                    If TempPROF = 1 Or TempTrait1 = 1 Or TempTrait2 = 1 Or TempTrait3 = 1 Or TempTrait4 = 1 Or TempTrait5 = 1 Or TempTrait6 = 1 Then
                        LogMsg(ItemPromo, "Failed", rs("SSN"), rs("Name"), "Cannot mark individual as Promotable, Must or Early Promote with any trait graded as Significant Problems")
                    ElseIf (rs("reporttype") = "Eval" And TempTrait2 = 2) Or (rs("reporttype") = "Chief" And TempTrait1 = 2) Or (rs("reporttype") = "FitRep" And TempTrait1 = 2) Then
                        LogMsg(ItemPromo, "Failed", rs("SSN"), rs("Name"), "Cannot mark individual as Promotable, Must or Early Promote with the trait EO graded as Significant Problems or Progressing")
                    Else
                        ' Example: PR 4 with PROF 2, MIL 2 and EO 3 gives MaxCount 2. That is not
                        ' above 2, so the next branch runs, and with EO at 3 or more the row fails
                        ' because PR 4 exceeds Promotable. Three grades of 2 fail for any PR above
                        ' 2.
                        MaxCount = 0
                        If TempPROF = 2 Then
                            MaxCount = MaxCount + 1
                        End If
                        If TempTrait1 = 2 Then
                            MaxCount = MaxCount + 1
                        End If
                        If TempTrait2 = 2 Then
                            MaxCount = MaxCount + 1
                        End If
                        If TempTrait3 = 2 Then
                            MaxCount = MaxCount + 1
                        End If
                        If TempTrait4 = 2 Then
                            MaxCount = MaxCount + 1
                        End If
                        If TempTrait5 = 2 Then
                            MaxCount = MaxCount + 1
                        End If
                        If TempTrait6 = 2 Then
                            MaxCount = MaxCount + 1
                        End If

                        If MaxCount > 2 Then
                            LogMsg(ItemPromo, "Failed", rs("SSN"), rs("Name"), "Cannot mark individual as Promotable, Must or Early Promote with an" & _
                                        "y 3 or more traits graded as Progressing")
                        ElseIf TempPR > 3 And MaxCount > 0 And MaxCount <= 2 Then
                            If (rs("reporttype") = "Eval" And TempTrait2 >= 3) Or (rs("reporttype") = "Chief" And TempTrait1 >= 3) Or (rs("reporttype") = "FitRep" And TempTrait1 >= 3) Then
                                LogMsg(ItemPromo, "Failed", rs("SSN"), rs("Name"), "Maximum promotion recommendation allowed is Promotable with up to two trai" & _
                                            "ts graded as Progressing")
                            End If

                        End If
                    End If


                End If
                ' FitRep rows with PR above 3 fail when Rate maps to O1 or O2 and the trimmed
                ' Desig does not start with "6". This runs whether or not the trait rules above
                ' already logged.
                If TempPR > 3 And rs("reporttype") = "FitRep" Then 'Must or EP recom not allowed for O1 or O2
                    If Procedures.RateToPayGrade(rs("Rate")) = "O1" Or Procedures.RateToPayGrade(rs("Rate")) = "O2" Then
                        If Mid(Trim(rs("Desig")), 1, 1) <> "6" Then
                            LogMsg(ItemPromo, "Failed", rs("SSN"), rs("Name"), "Cannot mark individual as Must Promote or Early Promote if member is an EN" & _
                                       "S or LTJG (NON-LDO)")
                        End If
                    End If
                End If
            End If
        End While

        rs.Close()

    End Sub
    ''' <summary>
    ''' The first row's pay grade is the reference, and each later row whose Rate maps to a
    ''' different pay grade is logged under item "2". The first Read happens before the loop, so the
    ''' loop starts at the second row and the first row is never logged.
    ''' </summary>
    Public Sub FolderCheckRateconsistency(ByVal rs As OleDb.OleDbDataReader)
        Dim PayGrade As Object

        rs.Read()
        PayGrade = Procedures.RateToPayGrade(rs("Rate"))
        While rs.Read()
            If PayGrade <> Procedures.RateToPayGrade(rs("Rate")) Then LogMsg("2", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
        End While
        rs.Close()
    End Sub
    ''' <summary>
    ''' Only groups whose first row is FitRep are checked; otherwise the reader is just closed. The
    ''' first row sets the comparison width. It is 3 characters when the first three of its RSDesig
    ''' appear in the long list. Otherwise it is 2 when the first two of its Desig appear in the
    ''' short list, and 1 in all other cases.
    ''' </summary>
    Public Sub FolderCheckDesigconsistency(ByVal rs As OleDb.OleDbDataReader)
        Dim Designator As String

        rs.Read()
        If rs("reporttype") = "FitRep" Then
            If InStr("756*510*410*310*290*250*230*220*180*165*163*161*154*152*151*150", Mid(rs("RSDesig"), 1, 3)) > 0 Then  'Determine Desig size because FIT reports compare 3 char, other compare 2 char
                ' Example: a first row with RSDesig starting "310" and Desig "3100" sets
                ' Designator to "310", and a later Desig "3120" then fails.
                Designator = Mid(rs("Desig"), 1, 3)
            ElseIf InStr("65*16*14", Mid(rs("Desig"), 1, 2)) > 0 Then
                Designator = Mid(rs("Desig"), 1, 2)
            Else
                Designator = Mid(rs("Desig"), 1, 1)
            End If
            While rs.Read()
                ' Len(Designator) compares every later row on the same prefix width chosen from
                ' the first row.
                If Mid(rs("Desig"), 1, Len(Designator)) <> Designator Then LogMsg("3", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
            End While
        End If
        rs.Close()
    End Sub
    ''' <summary>
    ''' The first row sets the reference switches. For later rows, a TAR or Active difference is
    ''' accepted only for pay grades E1 through E6, and only as a swap: the first row TAR with this
    ''' row Active, or the first row Active with this row TAR. Any other difference, and any
    ''' difference for other pay grades, logs item "5".
    ''' </summary>
    Public Sub FolderCheckDutyStatusconsistency(ByVal rs As OleDb.OleDbDataReader)
        Dim TAR As Boolean 'represents the state of switches the first time through the loop
        Dim Active As Boolean
        Dim ATADSW As Boolean
        Dim Inactive As Boolean
        Dim ErrorOcc As Boolean

        rs.Read()
        TAR = rs("TAR")
        Active = rs("Active")
        Inactive = rs("Inactive")
        ATADSW = rs("ATADSW")
        While rs.Read()
            ' ErrorOcc is cleared per row so that each row logs at most one item "5" entry, even
            ' though it passes through three checks.
            ErrorOcc = False
            If rs("TAR") <> TAR Or rs("Active") <> Active Then
                ' The pay grade is looked for inside the concatenated string "E1E2E3E4E5E6", so
                ' only a match there takes the swap rule.
                If InStr("E1E2E3E4E5E6", Procedures.RateToPayGrade(rs("Rate"))) > 0 Then 'state for TAR and ACTIVE must be opposite from first record
                    If Not ((TAR And rs("Active")) Or (Active And rs("TAR"))) Then
                        ErrorOcc = True
                        LogMsg("5", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
                    End If
                Else
                    ErrorOcc = True
                    LogMsg("5", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
                End If
            End If

            ' ATADSW and Inactive differences add an entry only when no entry has yet been
            ' logged for this row.
            If ATADSW <> rs("ATADSW") Then If ErrorOcc = False Then ErrorOcc = True : LogMsg("5", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")

            If Inactive <> rs("Inactive") Then If ErrorOcc = False Then ErrorOcc = True : LogMsg("5", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")

        End While
        rs.Close()

    End Sub
    ''' <summary>
    ''' UIC is compared only when the first row is Eval; for other groups the reader is just closed.
    ''' </summary>
    Public Sub FolderCheckUICconsistency(ByVal rs As OleDb.OleDbDataReader)
        Dim UIC As Object
        rs.Read()
        ' The reporttype of the first row alone decides whether the whole group is checked.
        If rs("reporttype") = "Eval" Then
            UIC = rs("UIC")
            While rs.Read()
                If rs("UIC") <> UIC Then LogMsg("6", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
            End While
        End If
        rs.Close()
    End Sub

    ''' <summary>
    ''' Each later row's PromotionStatus is compared with the first row's, and mismatches are logged
    ''' under item "8".
    ''' </summary>
    Public Sub FolderCheckPromotionStatusconsistency(ByVal rs As OleDb.OleDbDataReader)
        rs.Read()
        Dim PromoStat As Object
        PromoStat = rs("PromotionStatus")
        While rs.Read()
            If rs("PromotionStatus") <> PromoStat Then LogMsg("8", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
        End While
        rs.Close()
    End Sub
    ''' <summary>
    ''' A null ToDate on any later row fails outright. A non-null one fails when it differs from the
    ''' first row's value.
    ''' </summary>
    Public Sub FolderCheckToDateconsistency(ByVal rs As OleDb.OleDbDataReader)
        Dim ToDate As Object
        ToDate = Nothing
        rs.Read()
        ' When the first row's ToDate is null, ToDate stays Nothing.
        If Not IsDBNull(rs("todate")) Then ToDate = rs("ToDate")
        While rs.Read()
            If Not IsDBNull(rs("todate")) Then
                If ToDate <> rs("ToDate") Then
                    LogMsg("15", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
                End If
            Else
                LogMsg("15", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
            End If
        End While

        rs.Close()
    End Sub
    ''' <summary>
    ''' The first row's NOB is read into a Boolean, and every later row that differs is logged under
    ''' item "16".
    ''' </summary>
    Public Sub FolderCheckNOBconsistency(ByVal rs As OleDb.OleDbDataReader)
        Dim NOB As Boolean
        rs.Read()
        NOB = rs("NOB")
        While rs.Read()
            If NOB <> rs("NOB") Then LogMsg("16", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
        End While
        rs.Close()

    End Sub
    ''' <summary>
    ''' Same pattern as the NOB check, using the Regular column and item "17".
    ''' </summary>
    Public Sub FolderCheckRegularconsistency(ByVal rs As OleDb.OleDbDataReader)
        Dim Regular As Boolean
        rs.Read()
        Regular = rs("Regular")
        While rs.Read()
            If Regular <> rs("Regular") Then LogMsg("17", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
        End While

        rs.Close()
    End Sub
    ''' <summary>
    ''' BilletSubcat is kept as an Object and compared with &lt;&gt; on each later row, and
    ''' mismatches are logged under item "21".
    ''' </summary>
    Public Sub FolderCheckBilletSubcatconsistency(ByVal rs As OleDb.OleDbDataReader)
        Dim BilletSubcat As Object
        rs.Read()
        BilletSubcat = rs("BilletSubcat")
        While rs.Read()
            If BilletSubcat <> rs("BilletSubcat") Then LogMsg("21", "Failed", rs("SSN"), rs("Name"), "Not consistent with group")
        End While

        rs.Close()
    End Sub

End Module
