' Validates one stored report record field by field and writes the findings into the problems text
' box on the NF_Validate form. NF_ValidateReport reads the matching Reports row through OLE DB,
' writes a header, then calls a chain of ReportCheck procedures, each reporting failures through
' LogMsg under its block number. LogMsg and LogLine append at the end of the problems box, and
' LogMsg also sets the form's tbErrors box to "Yes". After each row, NF_ValidateReport reads that
' flag to decide whether to print "No errors found", then resets it to "No", so the flag must read
' "No" before the first row for that message to appear.
Imports System.Data.OleDb

Partial Module Validation

#Region "Procedures"

  ''' <summary>
  ''' Appends one failure line of the form "Block n: msg". When the validation type is "Report",
  ''' name and SSN are left out. Otherwise a DBNull name or SSN is dropped and a present SSN is
  ''' dashed by ParseSSN.
  ''' </summary>
  Public Sub LogMsg(ByVal block As String, ByVal Status As String, ByVal SSN As Object, ByVal name As Object, ByVal msg As String)

    If NF_Validate.tbValidType.Text = "Report" Then
      ' Putting the caret at the end and assigning SelectedText appends the text rather than
      ' replacing what the box already holds.
      NF_Validate.tbProblems.SelectionStart = Len(NF_Validate.tbProblems.Text)
      NF_Validate.tbProblems.ForeColor = Color.Black
      NF_Validate.tbProblems.SelectedText = vbNewLine & "Block " & block & ": " & _
                                            msg
      ' Marks that at least one check failed for the current report; NF_ValidateReport reads this
      ' flag and resets it after each row.
      NF_Validate.tbErrors.Text = "Yes"
    Else
      NF_Validate.tbProblems.SelectionStart = Len(NF_Validate.tbProblems.Text)
      NF_Validate.tbProblems.ForeColor = Color.Black
      ' With block "1", name "AB, CD E" and SSN "123456789" this yields "Block 1:  AB, CD E
      ' (123-45-6789) msg", with two spaces after the colon.
      NF_Validate.tbProblems.SelectedText = vbNewLine & "Block " & block & ": " & _
                                            " " + _
                                            IIf(IsDBNull(name), "", name + " ") + _
                                            IIf(IsDBNull(SSN), "", "(" + ParseSSN(SSN) + ") ") + _
                                            msg
      NF_Validate.tbErrors.Text = "Yes"
    End If

  End Sub

  ''' <summary>
  ''' Appends a plain line without touching the error flag; used for headers, separators and the
  ''' closing summary.
  ''' </summary>
  Public Sub LogLine(ByRef text As String)

    NF_Validate.tbProblems.SelectionStart = Len(NF_Validate.tbProblems.Text)
    NF_Validate.tbProblems.ForeColor = Color.Black
    NF_Validate.tbProblems.SelectedText = vbNewLine & text

  End Sub

  ''' <summary>
  ''' Inserts dashes after the third and fifth characters, e.g. "123456789" becomes "123-45-6789".
  ''' Mid returns fewer characters on short input, so "1234" becomes "123-4-", and DBNull gives an
  ''' empty string.
  ''' </summary>
  Public Function ParseSSN(ByVal SSN As Object) As Object

    If Not IsDBNull(SSN) Then
      ParseSSN = Mid(SSN, 1, 3) & "-" & Mid(SSN, 4, 2) & "-" & Mid(SSN, 6, 4)
    Else
      ParseSSN = ""
    End If

  End Function

#Region "New Validation Section"

  Public Sub NF_ValidateReport(ByVal RptId As String, ByVal RptType As String)

    Dim strSQL As String
    Dim cnn As OleDbConnection
    Dim rdr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim ConString As String
    Dim txt As String
    Dim SSN As String = Nothing

    ' Nothing is validated or logged when no database path is configured.
    If Len(My.Settings.DBPath) > 0 Then

      ConString = "Provider=" + My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath
      ' RptId is trimmed and converted with CInt before it is concatenated, so a non-numeric id
      ' throws here, before any connection is opened.
      strSQL = "Select * from Reports where reportid = " & CInt(Trim(RptId))
      cnn = New OleDbConnection(ConString)
      Try
      cnn.Open()
      cmd.Connection = cnn

      cmd.CommandText = strSQL
      rdr = cmd.ExecuteReader()
      ' Every row returned for the id gets its own header, full check sequence and closing lines.
      While rdr.Read()

        SSN = ParseSSN(rdr("SSN"))

        txt = "Folder - " + NF_Main.tbFolder.Text
        LogLine(txt)

        txt = "Report - " & rdr("Rate") & " " & rdr("Name") & " (" & SSN & ")"
        LogLine(txt)

        txt = "Starting Validation"
        LogLine(txt)

        txt = "-------------------"
        LogLine(txt)

        txt = "Check field values"
        LogLine(txt)

        ' Each check logs its own failures under its block number, so the problems box lists them
        ' in the order they are called here.
        ReportCheckName(rdr("Name"))

        ReportCheckRate(rdr("Rate"))

        ReportCheckDesig(rdr("Rate"), rdr("Desig"), RptType)

        ReportCheckSSN(rdr("SSN"))

        ReportCheckDutyStatus(rdr("Active"), rdr("Inactive"), rdr("TAR"), rdr("ATADSW"))

        ReportCheckUIC(rdr("UIC"))

        ReportCheckShipStation(rdr("ShipStation"))

        ReportCheckPromotionStatus(rdr("PromotionStatus"))

        ReportCheckDateReported(rdr("DateReported"))

        ReportCheckOccasionForReport(rdr("Periodic"), rdr("DetInd"), rdr("Frocking"), rdr("Special"))

        ReportCheckFromDate(rdr("FromDate"), rdr("ToDate"))

        ReportCheckToDate(rdr("Rate"), rdr("FromDate"), rdr("ToDate"), rdr("Periodic"), rdr("Active"), rdr("Inactive"), rdr("TAR"), rdr("ATADSW"))

        ReportCheckTypeOfReport(rdr("Regular"), rdr("Concurrent"), rdr("OpsCdr"))

        ReportCheckPhysicalReadiness(rdr("PhysicalReadiness"))

        ReportCheckBilletSubcat(rdr("NOB"), rdr("BilletSubcat"))

        ReportCheckRSName(rdr("ReportingSenior"))

        ReportCheckRSGrade(rdr("RSGrade"))

        ReportCheckRSDesig(rdr("RSDesig"))

        ReportCheckRSTitle(rdr("RSTitle"))

        ReportCheckRSUIC(rdr("RSUIC"))

        ReportCheckRSSSN(rdr("RSSSN"))

        ReportCheckAchievements(rdr("Achievements"))

        ReportCheckDuty(rdr("PrimaryDuty"), rdr("Duties"))

        ReportCheckDateCounseled(rdr("DateCounseled"))

        ReportCheckCounselor(rdr("DateCounseled"), rdr("Counseler"), rdr("NOB"))

        ' Each report type passes its trait columns in its own block order (33 to 39). Any other
        ' RptType skips the trait check, but later checks still use the non-Eval columns.
        If Trim(RptType) = "Eval" Then
          ReportCheckTraits(rdr("NOB"), rdr("Rate"), rdr("PROF"), rdr("QUAL"), rdr("EO"), rdr("MIL"), rdr("PA"), rdr("TEAM"), rdr("LEAD"), rdr("PhysicalReadiness"))
        ElseIf Trim(RptType) = "FitRep" Then
          ReportCheckTraits(rdr("NOB"), rdr("Rate"), rdr("PROF"), rdr("EO"), rdr("MIL"), rdr("TEAM"), rdr("MIS"), rdr("LEAD"), rdr("TAC"), rdr("PhysicalReadiness"))
        ElseIf Trim(RptType) = "Chief" Then
          ReportCheckTraits(rdr("NOB"), rdr("Rate"), rdr("LEAD"), rdr("TAC"), rdr("PROF"), rdr("MIS"), rdr("EO"), rdr("TEAM"), rdr("MIL"), rdr("PhysicalReadiness"))
        End If

        ReportCheckRecommendations(rdr("NOB"), rdr("Rate"), rdr("RecommendA"), rdr("RecommendB"), RptType)

        ' The rater check runs only for "Eval"; the retention check further down has the same
        ' restriction.
        If Trim(RptType) = "Eval" Then
          ReportCheckRater(rdr("Rater"), rdr("SeniorRater"))
        End If

        ' Only "Eval" passes its own trait set here; "FitRep", "Chief" and any other type pass
        ' PROF, EO, MIL, TEAM, MIS, LEAD and TAC.
        If Trim(RptType) = "Eval" Then
          ReportCheckComments(rdr("Rate"), rdr("Comments"), rdr("PROF"), rdr("QUAL"), rdr("EO"), rdr("MIL"), rdr("PA"), rdr("TEAM"), rdr("LEAD"), RptType)
        Else
          ReportCheckComments(rdr("Rate"), rdr("Comments"), rdr("PROF"), rdr("EO"), rdr("MIL"), rdr("TEAM"), rdr("MIS"), rdr("LEAD"), rdr("TAC"), RptType)
        End If

        If Trim(RptType) = "Eval" Then
          ReportCheckPromotionRecom(rdr("NOB"), rdr("Rate"), rdr("PhysicalReadiness"), rdr("PROF"), rdr("QUAL"), rdr("EO"), rdr("MIL"), rdr("PA"), rdr("TEAM"), rdr("LEAD"), rdr("PromotionRecom"), rdr("Desig"), RptType)
        Else
          ReportCheckPromotionRecom(rdr("NOB"), rdr("Rate"), rdr("PhysicalReadiness"), rdr("PROF"), rdr("EO"), rdr("MIL"), rdr("TEAM"), rdr("MIS"), rdr("LEAD"), rdr("TAC"), rdr("PromotionRecom"), rdr("Desig"), RptType)
        End If

        ReportCheckSummary(rdr("NOB"), rdr("Rate"), rdr("PromotionRecom"), rdr("SummarySP"), rdr("SummaryProg"), rdr("SummaryProm"), rdr("SummaryMP"), rdr("SummaryEP"), RptType)

        If Trim(RptType) = "Eval" Then
          ReportCheckRetention(rdr("NOB"), rdr("RetentionYes"), rdr("RetentionNo"))
        End If

        ReportCheckRSAddress(rdr("Rate"), rdr("RSAddress"), RptType)

        ReportCheckRSInfo(rdr("Rate"), rdr("Concurrent"), rdr("RSInfo"), RptType)

        ' The flag still reads "No" only if no LogMsg call ran for this row; otherwise it is reset
        ' so the next row starts clean.
        If NF_Validate.tbErrors.Text = "No" Then
          txt = "No errors found"
          LogLine(txt)
        Else
          NF_Validate.tbErrors.Text = "No"
        End If

        txt = "--------------------------"
        LogLine(txt)

        txt = "Finished Validation"
        LogLine(txt)

      End While
      Finally
        ' The reader and connection are closed even when a check throws partway through a row.
        If rdr IsNot Nothing Then rdr.Close()
        cnn.Close()
      End Try

    End If

    cnn = Nothing

  End Sub

#End Region

#Region "Report Validation Procedures"

#Region "Section A"

  ''' <summary>
  ''' Expects the form "LAST, FIRST MI". It lists every character outside the allowed letters, space
  ''' and comma, then requires a comma, no space before it, ", " after it, and a space in the rest.
  ''' For example, "AB, CD" fails the middle-initial check, and a blank name logs only "Not marked".
  ''' </summary>
  Public Sub ReportCheckName(ByVal name As Object)

    Dim n As Integer = 0
    Dim haderror As String = Nothing
    If Len(Trim(name)) > 0 Then
      For n = 1 To Len(name)
        If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ ,", Mid(name, n, 1)) = 0 Then
          If Not IsNothing(haderror) Then haderror = haderror & ", "
          ' Each offending character is quoted and followed by a line break, so a name with
          ' several bad characters spreads over several lines of the message.
          haderror = haderror & "'" & Mid(name, n, 1) & "'" & vbNewLine
        End If
      Next
      If Not IsNothing(haderror) Then LogMsg("1", "Failed", "", "", "Contains illegal characters: " & haderror)
      If InStr(name, ",") = 0 Then
        LogMsg("1", "Failed", "", "", "Requires a comma following the last name")
      Else
        Dim zlname As String = Mid(name, 1, InStr(name, ",") - 1)
        If InStr(zlname, " ") > 0 Then
          LogMsg("1", "Failed", "", "", "Last name contains a space")
        End If
        If InStr(name, ", ") = 0 Then
          LogMsg("1", "Failed", "", "", "A space is required following the comma")
        End If
        ' When ", " is missing, InStr returns 0 and Mid starts at position 2, so the
        ' middle-initial test runs on almost the whole name.
        Dim zfnmi As String = Mid(name, InStr(name, ", ") + 2)
        If InStr(zfnmi, " ") = 0 Then
          LogMsg("1", "Failed", "", "", "Must contain a middle initial or NMN")
        End If
      End If
    Else
      LogMsg("1", "Failed", "", "", "Not marked")
    End If

  End Sub

  ''' <summary>
  ''' A DBNull or blank value logs "Not marked" under block 2. Otherwise any character outside the
  ''' letters and digits 1 to 5 is listed (a "0" or "6" is flagged), and the value must be accepted
  ''' by IsEnlisted, IsOfficer or IsChief.
  ''' </summary>
  Public Sub ReportCheckRate(ByVal RATE As Object)

    Dim n As Integer
    Dim haderror As String = Nothing
    If Not IsDBNull(RATE) AndAlso Len(Trim(RATE)) > 0 Then
      For n = 1 To Len(RATE)
        If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ12345", Mid(RATE, n, 1)) = 0 Then
          If Not IsNothing(haderror) Then haderror = haderror & ", "
          haderror = haderror & "'" & Mid(RATE, n, 1) & "'"
        End If
      Next
      If Not IsNothing(haderror) Then LogMsg("2", "Failed", "", "", "Contains illegal characters: " & haderror)
      If Not IsEnlisted(RATE) And _
         Not IsOfficer(RATE) And _
         Not IsChief(RATE) Then
        LogMsg("2", "Failed", "", "", "Grade/Rate is not valid")
      End If
    Else
      LogMsg("2", "Failed", "", "", "Not marked")
    End If

  End Sub

#End Region

#End Region

#End Region

End Module
