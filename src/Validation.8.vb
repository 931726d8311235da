Imports System.Data.OleDb

Partial Module Validation

#Region "Folder Check Results"
'Name: FolderCheckReportingSeniorconsistency
'Description: Does this group have the same Reporting Senior throughout?
'Inputs: Recordset voeID
'Returns: void
    Public Sub FolderCheckReportingSeniorconsistency(ByVal rs As OleDbDataReader)
        Dim firstValue As Object
        ' The first row sets the expected value and is never logged itself. Each later row that
        ' differs is logged against its own SSN and Name. The same pattern is used in the
        ' consistency checks below.
        rs.Read()
        firstValue = rs("ReportingSenior")
        While rs.Read
            If rs("ReportingSenior") <> firstValue Then LogMsg("22", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
        End While
        ' The reader is closed here, so the caller must supply a fresh reader for each check.
        rs.Close()
    End Sub
'Name: FolderCheckRSGradeconsistency
'Created: 7/11
'Modifications:
'Description: Does this SSN have consistent RS Grade throughout?
'Inputs: Recordset voeID
'Returns: void
    Public Sub FolderCheckRSGradeconsistency(ByVal rs As OleDbDataReader)
        Dim firstValue As Object
        rs.Read()
        firstValue = rs("RSGrade")
        While rs.Read
            If rs("RSGrade") <> firstValue Then LogMsg("23", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
        End While
        rs.Close()
    End Sub
'Name: FolderCheckRSDesigconsistency
'Description: Does this group have the same RS Designator throughout?
'Inputs: Recordset voeID
'Returns: void
    Public Sub FolderCheckRSDesigconsistency(ByVal rs As OleDbDataReader)
        Dim firstValue As Object
        rs.Read()
        firstValue = rs("RSDesig")
        While rs.Read
            If rs("RSDesig") <> firstValue Then LogMsg("24", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
        End While
        rs.Close()
    End Sub
'Name: FolderCheckRSTitleconsistency
'Description: Does this group have the same RS Title throughout?
'Inputs: Recordset voeID
'Returns: void
    Public Sub FolderCheckRSTitleconsistency(ByVal rs As OleDbDataReader)
        Dim firstValue As Object
        rs.Read()
        firstValue = rs("RSTitle")
        While rs.Read
            If rs("RSTitle") <> firstValue Then LogMsg("25", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
        End While
        rs.Close()
    End Sub
'Name: FolderCheckRSUICconsistency
'Description: Does this group have the same RS UIC throughout?
'Inputs: Recordset voeID
'Returns: void
    Public Sub FolderCheckRSUICconsistency(ByVal rs As OleDbDataReader)
        Dim firstValue As Object
        rs.Read()
        firstValue = rs("RSUIC")
        While rs.Read
            If rs("RSUIC") <> firstValue Then LogMsg("26", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
        End While
        rs.Close()
    End Sub
'Name: FolderCheckRSSSNconsistency
'Description: Does this group have the same RS SSN throughout? A missing RS SSN fails.
'Inputs: Recordset voeID
'Returns: void
    Public Sub FolderCheckRSSSNconsistency(ByVal rs As OleDbDataReader)
        Dim firstValue As Object = Nothing
        rs.Read()
        ' A missing RS SSN on the first row leaves firstValue as Nothing.
        If Not IsDBNull(rs("rsssn")) Then firstValue = rs("rsssn")
        While rs.Read
            ' A later row with a missing RS SSN always logs, whatever the first row held.
            If Not IsDBNull(rs("rsssn")) Then
                If rs("RSSSN") <> firstValue Then LogMsg("27", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
            Else
                LogMsg("27", "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
            End If
        End While
        rs.Close()
    End Sub
'Name: FolderCalcSummaryconsistency
'Created: 7/11
'Modifications:
'Description: count up promotion recommendations and fill the text boxes with totals
'Inputs: Recordset voeID
'Returns: void
    Public Sub FolderCalcSummaryconsistency(ByVal rs As OleDbDataReader)
        Dim countSP As Integer = 0
        Dim countProg As Integer = 0
        Dim countProm As Integer = 0
        Dim countMP As Integer = 0
        Dim countEP As Integer = 0
        Dim countGroup As Integer = 0
        While rs.Read
            ' Rows with no recommendation are skipped entirely and do not count toward the group
            ' size. A value outside 1 to 5 still counts toward the group but toward no category.
            If IsDBNull(rs("PromotionRecom")) Then Continue While
            Select Case rs("PromotionRecom")
                Case 1 : countSP += 1
                Case 2 : countProg += 1
                Case 3 : countProm += 1
                Case 4 : countMP += 1
                Case 5 : countEP += 1
            End Select
            countGroup += 1
        End While
        ' The totals are kept only in these text boxes. FolderCheckPromRecSummary and
        ' FolderCheckSummaryconsistency read them back, so this sub must run before them.
        NF_Validate.tbSP.Text = countSP.ToString
        NF_Validate.tbProg.Text = countProg.ToString
        NF_Validate.tbProm.Text = countProm.ToString
        NF_Validate.tbMP.Text = countMP.ToString
        NF_Validate.tbEP.Text = countEP.ToString
        NF_Validate.tbGroup.Text = countGroup.ToString
        rs.Close()
    End Sub
'Name: FolderCheckPromRecSummary
'Created:
'Modifications:
'Description: make sure promotion recommendations in the summary match those listed in the group
'Inputs: Recordset voeID
'Returns: void
    Public Sub FolderCheckPromRecSummary(ByVal rs As OleDbDataReader)
        Dim reportID As String
        Dim sumSP, sumProg, sumProm, sumMP, sumEP As Integer
        Dim cSP As Object = 0
        Dim cProg As Object = 0
        Dim cProm As Object = 0
        Dim cMP As Object = 0
        Dim cEP As Object = 0
        ' CInt throws if a box is empty or not numeric, so the summary has to be calculated first.
        cSP = CInt(NF_Validate.tbSP.Text)
        cProg = CInt(NF_Validate.tbProg.Text)
        cProm = CInt(NF_Validate.tbProm.Text)
        cMP = CInt(NF_Validate.tbMP.Text)
        cEP = CInt(NF_Validate.tbEP.Text)
        While rs.Read
            ' Eval reports log under ID 46 and all other types log under 43.
            reportID = IIf(rs("reporttype") = "Eval", "46", "43")
            ' Val turns non-numeric text into 0 instead of throwing, so such a box compares as 0.
            sumSP = If(IsDBNull(rs("SummarySP")), 0, Val(rs("SummarySP")))
            sumProg = If(IsDBNull(rs("SummaryProg")), 0, Val(rs("SummaryProg")))
            sumProm = If(IsDBNull(rs("SummaryProm")), 0, Val(rs("SummaryProm")))
            sumMP = If(IsDBNull(rs("SummaryMP")), 0, Val(rs("SummaryMP")))
            sumEP = If(IsDBNull(rs("SummaryEP")), 0, Val(rs("SummaryEP")))
            If cSP <> sumSP Or cProg <> sumProg Or cProm <> sumProm Or _
                cMP <> sumMP Or cEP <> sumEP Then LogMsg(reportID, "Failed", rs("SSN"), rs("Name"), "Group promotion recommendations do not match Summary Line")
        End While
        rs.Close()
    End Sub
' Function: FolderCheckSummaryconsistency
' Description: does the summary conduct match the number of RS?
Public Sub FolderCheckSummaryconsistency(ByVal rs As OleDbDataReader)
    Dim reportID As String
    Dim sumSP, sumProg, sumProm, sumMP, sumEP As Integer
    Dim cSP As Integer = NF_Validate.tbSP.Text
    Dim cProg As Integer = NF_Validate.tbProg.Text
    Dim cProm As Integer = NF_Validate.tbProm.Text
    Dim cMP As Integer = NF_Validate.tbMP.Text
    Dim cEP As Integer = NF_Validate.tbEP.Text
    Dim cGroup As Integer = NF_Validate.tbGroup.Text
    While rs.Read
        reportID = IIf(rs("reporttype") = "Eval", "46", "43")
        ' A member who was on board must have summary boxes matching the group counts. Their sum
        ' must also equal the group size. For example, counts 1,2,3,1,1 require a total of 8.
        If Not rs("nob") Then 'Only check the summary if the member was on board
            sumSP = If(IsDBNull(rs("SummarySP")), 0, Val(rs("SummarySP")))
            sumProg = If(IsDBNull(rs("SummaryProg")), 0, Val(rs("SummaryProg")))
            sumProm = If(IsDBNull(rs("SummaryProm")), 0, Val(rs("SummaryProm")))
            sumMP = If(IsDBNull(rs("SummaryMP")), 0, Val(rs("SummaryMP")))
            sumEP = If(IsDBNull(rs("SummaryEP")), 0, Val(rs("SummaryEP")))
            If cSP <> sumSP _
                Or cProg <> sumProg _
                Or cProm <> sumProm _
                Or cMP <> sumMP _
                Or cEP <> sumEP _
                Then
                LogMsg(reportID, "Failed", rs("SSN"), rs("Name"), "Not consistent within group")
            End If
            If (sumSP + sumProg + sumProm + sumMP + sumEP) <> cGroup Then LogMsg(reportID, "Failed", rs("SSN"), rs("Name"), "Summary total not same as group size")
        Else 'the sailor was not on board, make sure nothing is entered in the summary boxes
            ' A member not on board must leave every summary box empty or zero. Any nonzero total
            ' is logged.
            If (If(IsDBNull(rs("SummarySP")), 0, Val(rs("SummarySP"))) + If(IsDBNull(rs("SummaryProg")), 0, Val(rs("SummaryProg"))) + _
                If(IsDBNull(rs("SummaryProm")), 0, Val(rs("SummaryProm"))) + If(IsDBNull(rs("SummaryMP")), 0, Val(rs("SummaryMP"))) + _
                If(IsDBNull(rs("SummaryEP")), 0, Val(rs("SummaryEP")))) <> 0 Then
                LogMsg(reportID, "Failed", rs("SSN"), rs("Name"), "Summary total not same as group size")
            End If
        End If
    End While
    rs.Close()
End Sub
'Name: FolderCheckSummaryNumbers
'Created:
'Modifications: EP limited to 20% of the summary group
'Inputs: Recordset voeID
'Description:Are the numbers on the summary line consistent with numbers allowed on promotion scale?
Public Sub FolderCheckSummaryNumbers(ByVal rs As OleDbDataReader)
    Dim reportID As String
    Dim cSum As Integer
    Dim pNoPromote, pEP As Integer
    Dim fail As Boolean

    While rs.Read

        ' as NOB data is only issue here, exclude others.
        If rs("NOB") = 0 Then

            ' Get type of eval
            reportID = IIf(rs("reporttype") = "Eval", "46", "43")

            'get sum of summary total from each report
            cSum = 0
            ' The sum of the five summary boxes is the size of the group this report claims, and
            ' every percentage limit below is taken from it.
            cSum += If(IsDBNull(rs("SummarySP")), 0, Val(rs("SummarySP")))
            cSum += If(IsDBNull(rs("SummaryProg")), 0, Val(rs("SummaryProg")))
            cSum += If(IsDBNull(rs("SummaryProm")), 0, Val(rs("SummaryProm")))
            cSum += If(IsDBNull(rs("SummaryMP")), 0, Val(rs("SummaryMP")))
            cSum += If(IsDBNull(rs("SummaryEP")), 0, Val(rs("SummaryEP")))

            pNoPromote = If(IsDBNull(rs("SummaryMP")), 0, Val(rs("SummaryMP")))
            pEP = If(IsDBNull(rs("SummaryEP")), 0, Val(rs("SummaryEP")))

            ' Reset for each row so that one report's failure is not logged again against later
            ' reports.
            fail = False

        Select Case cSum
            ' Totals of 0 or 1 never fail here. With exactly 2, at most 1 EP is allowed, and no
            ' combined MP+EP limit applies.
            Case Is < 3
                'smaller sample allows 1 :2
                If cSum = 2 Then
                    If pEP > 1 Then fail = True
                End If
            Case Else
                'EP is limited to 20% of sample
                If pEP > Math.Ceiling(cSum * 0.2) Then fail = True

                'get rate group from rate
                ' The below is only an approximation.
                If InStr("E1E2E3E4O1O2W1W2", rateToPayGrade((rs("Rate")))) = 0 Then 'no combined limit for these pay grades
                    If rateToPayGrade((rs("Rate"))) = "E5" _
                    Or rateToPayGrade((rs("Rate"))) = "E6" _
                    Or rateToPayGrade((rs("Rate"))) = "O3" Then
                        'MP and EP together limited to 60% of sample
                        If pNoPromote + pEP > Math.Ceiling(cSum * 0.6) Then fail = True
                    ElseIf InStr("O5O6", rateToPayGrade((rs("Rate")))) > 0 Then
                        'MP and EP together limited to 40% of sample
                        If pNoPromote + pEP > Math.Ceiling(cSum * 0.4) Then fail = True
                    Else
                        'MP and EP together limited to 50% of sample
                        If pNoPromote + pEP > Math.Ceiling(cSum * 0.5) Then fail = True
                    End If
                End If
        End Select

        ' Only reports with NOB = 0 reach this point, so reportID has already been set for this
        ' row.
        If fail Then LogMsg(reportID, "Failed", rs("SSN"), rs("Name"), "Not within NPC guidelines")


        End If

    End While
    rs.Close()
End Sub


#End Region

End Module
