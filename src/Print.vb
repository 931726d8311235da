' Sends the application's reports to the printer through System.Drawing.Printing. Each Print entry
' point resets shared module state, attaches NF_PrtUnits and then a page handler to a new
' PrintDocument, and prints only if the user accepts the print dialog. PrintDocument.Print calls
' the page handler once per page until HasMorePages is False. Handlers keep their place between
' pages in module fields such as PrintPage, iPrintRow, iAdvCnt and iFolderCur, so the entry point
' must set those before Print runs. Folder and summary jobs count the folder's rows in the Reports
' table first, and the folder handler queries those rows again on every page.
Imports System.IO

Partial Module Print
    ''' <summary>
    ''' Module-wide fonts, created once and shared by every job. PrintLvlVal sets both the typeface
    ''' and the line spacing of the validation listing.
    ''' </summary>
    Public PrintLblHead As New Font("Times New Roman", 14)
    Public PrintLblSubHead As New Font("Times New Roman", 12)
    Public PrintLblBody As New Font("Times New Roman", 7.5)
    Public PrintLblSpec As New Font("Times New Roman", 7.25)            'Used for 9-2b
    Public PrintLblTrait As New Font("Times New Roman", 7)              'Used for Trait Boxes on 7-2
    Public PrintLblRecom As New Font("Times New Roman", 6.5)            'Used for Recommendation Boxes
    Public PrintLblRemark As New Font("Times New Roman", 6)

    Public PrintLblData As New Font("Courier New", 12)
    Public PrintLblData2 As New Font("Courier New", 11)
    Public PrintLblLarge As New Font("Courier New", 10)
    Public PrintLblSmall As New Font("Courier New", 9)
    Public PrintLvlVal As New Font("Courier New", 8)
    Public PrintLblMemo As New Font("Courier New", 10)
    Public PrintLblMulti As New Font("Courier New", 9.65)
    Public PrintLblAddr As New Font("Courier New", 9)

    ''' <summary>
    ''' PrintPage is the page state carried from one page event to the next; each entry point sets
    ''' it to 1 because otherwise it keeps whatever the last job left in it.
    ''' </summary>
    Public PrintPage As Integer = 0
    Public iPrintCnt As Integer = 0
    Public iCount As Integer = 0
    Public iSummaryRow As Integer = 0
    Public strName, strGrade, strSSN, strUIC, strPayGrade, strPromStat, strDesig, strDutyStat, strBilletSubcat, strReportType, strMbrUIC, strRptEndDte, strBreakOut, strSP, strProg, strProm, strMP, strEP As String
    Public strRSAddress As String
    Public FirstPass As Boolean = False
    ''' <summary>
    ''' In the validation job, iPrintRow counts the lines printed so far and iAdvCnt counts lines
    ''' skipped; the summary and folder handlers reuse both fields for their own counters.
    ''' </summary>
    Public iColumn, iPrintRow, iAdvCnt As Integer
    Public RecordsFlag As Boolean = True
    Public HoldRptId, HoldRptType As String
    ''' <summary>
    ''' iFolderCnt is the number of reports in the selected folder, and iFolderCur is the 1-based
    ''' position, in name order, of the report now being printed.
    ''' </summary>
    Public iFolderCnt, iFolderCur As Integer
    Public bNOB As Boolean = False

    ''' <summary>
    ''' Attached ahead of every job's page handler. The layouts are in hundredths of an inch (the
    ''' printer's Display unit), but Mono's printer Graphics draws text in points while lines
    ''' follow the page unit, so text lands 100/72 too far out and too large. Point units scaled by
    ''' 0.72 give both hundredths of an inch there; elsewhere nothing changes.
    ''' </summary>
    Public Sub NF_PrtUnits(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            ev.Graphics.PageUnit = GraphicsUnit.Point
            ' Mono hands every page of a job the same Graphics, so the scale is set, not added.
            ev.Graphics.ResetTransform()
            ev.Graphics.ScaleTransform(0.72, 0.72)
        End If
    End Sub

    Public Sub PrintValidation()
        Dim printDocument1 As New Drawing.Printing.PrintDocument
        Dim PrintDialog1 As New PrintDialog()

        FirstPass = True
        iAdvCnt = 0
        iPrintRow = 0

        PrintDialog1.Document = printDocument1

        ' Margins are in hundredths of an inch, so 25 gives a quarter-inch border on each side of
        ' the landscape page.
        printDocument1.DefaultPageSettings.Landscape = True
        printDocument1.DefaultPageSettings.Margins.Top = 25
        printDocument1.DefaultPageSettings.Margins.Left = 25
        printDocument1.DefaultPageSettings.Margins.Bottom = 25
        printDocument1.DefaultPageSettings.Margins.Right = 25

        printDocument1.DocumentName = "NAVFIT98A Validation Results"
        ' Handlers run in the order they were added, so the unit setup must be attached before the
        ' drawing handler.
        AddHandler printDocument1.PrintPage, AddressOf NF_PrtUnits
        AddHandler printDocument1.PrintPage, AddressOf NF_PrtValidation
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then printDocument1.Print()
    End Sub

    ''' <summary>
    ''' Every page builds a new reader over the whole results text and skips the iPrintRow lines
    ''' that earlier pages printed. An empty text prints one blank page and stops.
    ''' </summary>
    Public Sub NF_PrtValidation(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim intCurrLine As Integer = 0
        Dim stdMarginLeft As Single = ev.MarginBounds.Left
        Dim stdMarginTop As Single = ev.MarginBounds.Top
        Dim objReader As StringReader
        Dim linesPerPage As Single
        Dim strCurrLine As String = Nothing
        Dim yPos As Single

        Dim Problem_Data = NF_Validate.tbProblems.Text
        objReader = New StringReader(Problem_Data)
        'Number of lines
        ' The line height at 100 dpi is in hundredths of an inch, the unit of the margins and of
        ' every position here, whatever units NF_PrtUnits has given the Graphics.
        linesPerPage = ev.MarginBounds.Height / PrintLvlVal.GetHeight(100)

        iAdvCnt = 1

        If FirstPass = False Then
            Do While iAdvCnt <= iPrintRow
                strCurrLine = objReader.ReadLine
                iAdvCnt += 1
            Loop
        End If

        ' Only the first page of a job may start at the top of the text; PrintValidation sets the
        ' flag back to True for each new job.
        FirstPass = False

        ' Loop until whole file is read or we don't have room on the page
        Do While intCurrLine < linesPerPage
            strCurrLine = objReader.ReadLine

            If strCurrLine Is Nothing Then Exit Do

            ' Calculate the position of the current line
            yPos = stdMarginTop + (intCurrLine * PrintLvlVal.GetHeight(100))

            ev.Graphics.DrawString(strCurrLine, PrintLvlVal, Brushes.Black, stdMarginLeft, yPos, New StringFormat())

            intCurrLine = intCurrLine + 1
            iPrintRow = iPrintRow + 1
        Loop

        ' If more lines exist, print another page.
        If objReader.Peek() <> -1 Then
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If

    End Sub

    Public Sub PrintBlankEval()
        PrintPage = 1

        Dim printDocument1 As New Drawing.Printing.PrintDocument
        Dim PrintDialog1 As New PrintDialog()

        PrintDialog1.Document = printDocument1
        printDocument1.DocumentName = "NAVFIT98A Blank Evaluation"
        AddHandler printDocument1.PrintPage, AddressOf NF_PrtUnits
        AddHandler printDocument1.PrintPage, AddressOf NF_PrtBlankEval
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then printDocument1.Print()
    End Sub

    Public Sub Print_Folder()
        Dim cn1 As OleDb.OleDbConnection
        Dim cmd1 As New OleDb.OleDbCommand()
        Dim rdr1 As OleDb.OleDbDataReader
        Dim strConnect As String
        Dim strSQL As String
        Dim printDocument1 As New Drawing.Printing.PrintDocument
        Dim PrintDialog1 As New PrintDialog()

        ' The count uses the same folder filter as NF_PrtFolder, so iFolderCnt matches the rows
        ' that handler walks. CInt throws if the folder selection box is not numeric.
        strConnect = "Provider=" & My.Settings.DBProvider & ";" &
                    "Data Source=" & My.Settings.DBPath
        strSQL = "Select * from Reports " &
                "where parent = " & "'a " & CInt(NF_Main.tbFolderSelection.Text) & "'"

        cn1 = New OleDb.OleDbConnection(strConnect)
        cn1.Open()

        cmd1.Connection = cn1
        cmd1.CommandText = strSQL
        rdr1 = cmd1.ExecuteReader
        iFolderCnt = 0

        Do While rdr1.Read()
            iFolderCnt += 1
        Loop

        rdr1.Close()
        cn1.Close()
        cn1.Dispose()
        cn1 = Nothing

        PrintPage = 1
        iFolderCur = 1
        ' NF_PrtFolder overwrites these boxes with each row it reads, so their values are saved
        ' here and put back after Print returns.
        HoldRptId = NF_Main.tbRptId.Text
        HoldRptType = NF_Main.tbRptType.Text

        PrintDialog1.Document = printDocument1
        printDocument1.DocumentName = "Printing NAVFIT98A Folder"
        AddHandler printDocument1.PrintPage, AddressOf NF_PrtUnits
        AddHandler printDocument1.PrintPage, AddressOf NF_PrtFolder
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then printDocument1.Print()
        NF_Main.tbRptId.Text = HoldRptId
        NF_Main.tbRptType.Text = HoldRptType
    End Sub

    ''' <summary>
    ''' Each report takes two pages. PrintPage alternates between 1 and 2, and only the row at
    ''' position iFolderCur is drawn. With three reports the job prints six pages; after the sixth,
    ''' iFolderCur becomes 4, which exceeds iFolderCnt, and printing stops.
    ''' </summary>
    Public Sub NF_PrtFolder(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim cn1 As OleDb.OleDbConnection
        Dim rdr1 As OleDb.OleDbDataReader
        Dim strConnect As String
        Dim strSQL As String
        Dim cmd1 As New OleDb.OleDbCommand()

        strConnect = "Provider=" & My.Settings.DBProvider & ";" &
                    "Data Source=" & My.Settings.DBPath
        strSQL = "Select * from Reports " &
                "where parent = " & "'a " & CInt(NF_Main.tbFolderSelection.Text) & "' order by name"

        cn1 = New OleDb.OleDbConnection(strConnect)
        cn1.Open()

        cmd1.Connection = cn1
        cmd1.CommandText = strSQL
        rdr1 = cmd1.ExecuteReader()

        iAdvCnt = 1
        Do While rdr1.Read()
            ' These boxes are written for every row, not just the one printed; Print_Folder puts
            ' the selected report back once the job is done.
            NF_Main.tbRptType.Text = rdr1!ReportType
            NF_Main.tbRptId.Text = rdr1!ReportId

            ' iAdvCnt is the 1-based row position in name order, so it must match the count order
            ' that iFolderCur follows.
            If iFolderCur = iAdvCnt Then
                If NF_Main.tbRptType.Text = "Eval" Then
                    If PrintPage = 1 Then
                        Call NF_EvalPage1Text(sender, ev)
                        Call NF_EvalPage1Frame(sender, ev)
                        Call NF_EvalPage1Data(sender, ev)
                        PrintPage = 2
                    Else ' PrintPage = 2
                        Call NF_EvalPage2Text(sender, ev)
                        Call NF_EvalPage2Frame(sender, ev)
                        Call NF_EvalPage2Data(sender, ev)
                        PrintPage = 1
                    End If
                ElseIf NF_Main.tbRptType.Text = "Chief" Then
                    If PrintPage = 1 Then
                        Call NF_ChiefPage1Text(sender, ev)
                        Call NF_ChiefPage1Frame(sender, ev)
                        Call NF_ChiefPage1Data(sender, ev)
                        PrintPage = 2
                    Else ' PrintPage = 2
                        Call NF_ChiefPage2Text(sender, ev)
                        Call NF_ChiefPage2Frame(sender, ev)
                        Call NF_ChiefPage2Data(sender, ev)
                        PrintPage = 1
                    End If
                ElseIf NF_Main.tbRptType.Text = "FitRep" Then
                    If PrintPage = 1 Then
                        Call NF_FitRepPage1Text(sender, ev)
                        Call NF_FitRepPage1Frame(sender, ev)
                        Call NF_FitRepPage1Data(sender, ev)
                        PrintPage = 2
                    Else ' PrintPage = 2
                        Call NF_FitRepPage2Text(sender, ev)
                        Call NF_FitRepPage2Frame(sender, ev)
                        Call NF_FitRepPage2Data(sender, ev)
                        PrintPage = 1
                    End If
                End If
            End If
            iAdvCnt += 1
        Loop

        ' The folder moves on only once both pages of a report are drawn. A row whose type is not
        ' Eval, Chief or FitRep leaves PrintPage at 1, so that row gets one empty page. An empty
        ' folder also gives one empty page, because iFolderCur becomes 2 against a count of 0.
        If PrintPage = 1 Then iFolderCur += 1
        If PrintPage = 1 And iFolderCur > iFolderCnt Then
            ev.HasMorePages = False
        Else
            ev.HasMorePages = True
        End If

        cn1.Close()
        cn1.Dispose()
        cn1 = Nothing
    End Sub

    Public Sub PrintBlankChief()
        PrintPage = 1

        Dim printDocument1 As New Drawing.Printing.PrintDocument
        Dim PrintDialog1 As New PrintDialog()

        PrintDialog1.Document = printDocument1
        printDocument1.DocumentName = "NAVFIT98A Blank Chief Evaluation"
        AddHandler printDocument1.PrintPage, AddressOf NF_PrtUnits
        AddHandler printDocument1.PrintPage, AddressOf NF_PrtBlankChief
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then printDocument1.Print()
    End Sub

    Public Sub PrintSummary()
        Dim cn1 As OleDb.OleDbConnection
        Dim rdr1 As OleDb.OleDbDataReader
        Dim strConnect As String
        Dim strSQL As String
        Dim cmd1 As New OleDb.OleDbCommand()
        Dim Cnt As Integer = 0

        ' With no database path, Cnt stays 0, the count box shows zero and one summary page is
        ' planned.
        If Len(My.Settings.DBPath) > 0 Then
            strConnect = "Provider=" & My.Settings.DBProvider & ";" &
                        "Data Source=" & My.Settings.DBPath
            strSQL = "Select * from Reports " &
                    "where parent = " & "'a " & CInt(NF_Main.tbFolderSelection.Text) & "'" &
                    " order by name"

            cn1 = New OleDb.OleDbConnection(strConnect)
            cn1.Open()

            cmd1.Connection = cn1
            cmd1.CommandText = strSQL
            rdr1 = cmd1.ExecuteReader()

            Do While rdr1.Read()

                Cnt = Cnt + 1
            Loop

            cn1.Close()
            cn1.Dispose()
        End If

        ' Str puts a leading space before a non-negative number.
        NF_Summary.tbSCnt.Text = Str(Cnt)
        cn1 = Nothing

        'Determine print page count
        If Cnt <= 46 Then iPrintCnt = 1 Else iPrintCnt = Int((Cnt - 46) / 98) + 2

        PrintPage = 1
        iColumn = 1
        FirstPass = True

        Dim printDocument1 As New Drawing.Printing.PrintDocument
        Dim PrintDialog1 As New PrintDialog()

        PrintDialog1.Document = printDocument1
        printDocument1.DocumentName = "NAVFIT98A Summary Letter"
        AddHandler printDocument1.PrintPage, AddressOf NF_PrtUnits
        AddHandler printDocument1.PrintPage, AddressOf NF_PrtSummary
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then printDocument1.Print()
    End Sub
    ''' <summary>
    ''' This handler never changes PrintPage, so the branch taken on the next page depends on what
    ''' the called routines leave in it. A value outside 1 to 6 matches no branch and leaves
    ''' HasMorePages at its default of False, which ends the job.
    ''' </summary>
    Public Sub NF_PrtSummary(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        If PrintPage = 1 Then
            ' Page 1 starts the entry counters from zero; 252 is the starting value of iPrintRow
            ' for the data routines that follow.
            iAdvCnt = 0
            iCount = 0
            iSummaryRow = 0
            iPrintRow = 252
            Call NF_SumLtrPage1Text(sender, ev)
            Call NF_SumLtrPage1Frame(sender, ev)
            Call NF_SumLtrPage1Data(sender, ev)

            ' The job continues while iCount differs from iAdvCnt, which each branch resets to 0
            ' just before its data routine runs.
            If iCount = iAdvCnt Then
                ev.HasMorePages = False
            Else
                ev.HasMorePages = True
            End If
        ElseIf PrintPage = 2 Then
            iAdvCnt = 0
            ' Pages 2 to 6 share the continuation text and frame; only the data routine differs
            ' from one page to the next.
            Call NF_SumLtrPage2Text(sender, ev)
            Call NF_SumLtrPage2Frame(sender, ev)
            Call NF_SumLtrPage2Data(sender, ev)
            If iCount = iAdvCnt Then
                ev.HasMorePages = False
            Else
                ev.HasMorePages = True
            End If
        ElseIf PrintPage = 3 Then
            iAdvCnt = 0
            Call NF_SumLtrPage2Text(sender, ev)
            Call NF_SumLtrPage2Frame(sender, ev)
            Call NF_SumLtrPage3Data(sender, ev)
            If iCount = iAdvCnt Then
                ev.HasMorePages = False
            Else
                ev.HasMorePages = True
            End If
        ElseIf PrintPage = 4 Then
            iAdvCnt = 0
            Call NF_SumLtrPage2Text(sender, ev)
            Call NF_SumLtrPage2Frame(sender, ev)
            Call NF_SumLtrPage4Data(sender, ev)
            If iCount = iAdvCnt Then
                ev.HasMorePages = False
            Else
                ev.HasMorePages = True
            End If
        ElseIf PrintPage = 5 Then
            iAdvCnt = 0
            Call NF_SumLtrPage2Text(sender, ev)
            Call NF_SumLtrPage2Frame(sender, ev)
            Call NF_SumLtrPage5Data(sender, ev)
            If iCount = iAdvCnt Then
                ev.HasMorePages = False
            Else
                ev.HasMorePages = True
            End If
        ElseIf PrintPage = 6 Then
            iAdvCnt = 0
            Call NF_SumLtrPage2Text(sender, ev)
            Call NF_SumLtrPage2Frame(sender, ev)
            Call NF_SumLtrPage6Data(sender, ev)
            If iCount = iAdvCnt Then
                ev.HasMorePages = False
            Else
                ev.HasMorePages = True
            End If
        End If
    End Sub

    Public Sub PrintBlankSummaryLtr()
        PrintPage = 1

        Dim printDocument1 As New Drawing.Printing.PrintDocument
        Dim PrintDialog1 As New PrintDialog()

        PrintDialog1.Document = printDocument1
        printDocument1.DocumentName = "NAVFIT98A Blank Summary Letter"
        AddHandler printDocument1.PrintPage, AddressOf NF_PrtUnits
        AddHandler printDocument1.PrintPage, AddressOf NF_PrtBlankSumLtr
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then printDocument1.Print()
    End Sub
    ''' <summary>
    ''' A blank letter is always two pages: the first-page layout, then one continuation layout.
    ''' Neither page has data.
    ''' </summary>
    Public Sub NF_PrtBlankSumLtr(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        If PrintPage = 1 Then
            Call NF_SumLtrPage1Text(sender, ev)
            Call NF_SumLtrPage1Frame(sender, ev)
            ev.HasMorePages = True
            PrintPage = 2
        ElseIf PrintPage = 2 Then
            Call NF_SumLtrPage2Text(sender, ev)
            Call NF_SumLtrPage2Frame(sender, ev)
            ev.HasMorePages = False
        End If
    End Sub
End Module
