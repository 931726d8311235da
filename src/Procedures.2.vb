' Fills a report list view from an OLE DB database and provides helpers that build a to-date
' string and sort rate codes into pay grades and into enlisted, chief and officer groups.
' PopulateReports queries the Reports table for one folder and loads each row into the list view.
' It also tallies report types into a label on NF_Main and disables the report actions.
' PopulateToDate opens a date database, falling back from one file setting to another and
' recording which one opened in DBType. The rate helpers share one officer code table, and
' IsEnlisted calls IsOfficer first so officer codes never reach its last-character test.
Imports System.Data.OleDb

Partial Module Procedures

    '  Global variables

    Public Sub PopulateReports(ByVal iFolderTag As Integer, ByVal ListView1 As ListView)

        ' Rebuilds the list view for the folder whose tag is given; the three counters stay zero
        ' when no database path is set, so the label still shows zero totals.
        Dim dbPath As String, Db As OleDbConnection, Cmd As OleDbCommand
        Dim Dr As OleDbDataReader, sSQL As String

        Dim myItem As ListViewItem
        Dim iEvals As Integer
        Dim iChiefEvals As Integer
        Dim iFitReps As Integer

        Cmd = New OleDbCommand
        iEvals = 0
        iChiefEvals = 0
        iFitReps = 0

        ' An empty DBPath setting means no database is configured, and the Else branch then only
        ' clears the rows.
        If Len(My.Settings.DBPath) > 0 Then

            dbPath = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

            ' Parent holds the folder tag with an 'a ' prefix, so tag 7 matches Parent = 'a 7';
            ' rows come back sorted by name.
            sSQL = "Select * from Reports where Parent = 'a " & iFolderTag & "' order by name"

            Db = New OleDbConnection(dbPath)
            ' BeginUpdate suspends repainting while columns and rows are rebuilt; the Finally
            ' block calls EndUpdate and closes the reader and connection even if the query throws.
            ListView1.BeginUpdate()
            Try
            Db.Open()
            ' Set the command object to use this connection and fetch the data
            Cmd.Connection = Db
            Cmd.CommandText = sSQL
            Dr = Cmd.ExecuteReader

            With ListView1
                .View = View.Details
                .Columns.Clear()
                .Items.Clear()
                ' A width of -2 sizes each column to its header text until AutoResizeColumns runs
                ' after the rows are loaded.
                .Columns.Add("Rank/Rate", -2, HorizontalAlignment.Left)
                .Columns.Add("Name", -2, HorizontalAlignment.Left)
                .Columns.Add("SSN", -2, HorizontalAlignment.Left)
                .Columns.Add("Report", -2, HorizontalAlignment.Left)
                .Columns.Add("ToDate", -2, HorizontalAlignment.Left)
                .Columns.Add("Record ID", -2, HorizontalAlignment.Left)

                ' DBHasRows gates the read loop; when it is false the list keeps only its headers.
                If DBHasRows Then

                    While Dr.Read

                        myItem = New ListViewItem
                        myItem.Text = Dr.Item("rate")

                        ' Null name, SSN, report type or to-date values are shown as runs of
                        ' spaces, so every row keeps six cells aligned with the six columns.
                        myItem.SubItems.Add(IIf(IsDBNull(Dr.Item("name")), Space(5), (Dr.Item("name"))))
                        myItem.SubItems.Add(IIf(IsDBNull(Dr.Item("ssn")), Space(5), (Dr.Item("ssn"))))
                        myItem.SubItems.Add(IIf(IsDBNull(Dr.Item("reporttype")), Space(4), (Dr.Item("reporttype"))))
                        myItem.SubItems.Add(IIf(IsDBNull(Dr.Item("todate")), Space(5), (Dr.Item("todate"))))
                        myItem.SubItems.Add(Dr.Item("reportid"))

                        ListView1.Items.Add(myItem)

                        ' Null report types are skipped before the comparisons; any type other
                        ' than Eval, Chief or FitRep is listed but not counted.
                        If IsDBNull(Dr.Item("reporttype")) Then
                        ElseIf Dr.Item("reporttype") = "Eval" Then
                            iEvals = iEvals + 1
                        ElseIf Dr.Item("reporttype") = "Chief" Then
                            iChiefEvals = iChiefEvals + 1
                        ElseIf Dr.Item("reporttype") = "FitRep" Then
                            iFitReps = iFitReps + 1
                        End If

                    End While
                End If

                ' Sizing to content runs after loading so each column fits its widest value.
                .AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)

            End With
            Finally
            ListView1.EndUpdate()
            If Dr IsNot Nothing Then Dr.Close()
            Db.Close()
            Db.Dispose()
            End Try
        Else
            ' Existing columns are kept here; only the items are cleared, and the columns shrink
            ' to their headers.
            With ListView1
                .BeginUpdate()
                .View = View.Details
                .Items.Clear()
                .AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
                .EndUpdate()
            End With
        End If

        ' For example two Eval rows and one FitRep row give 'Reports (2 Evals / 0 Chief Evals / 1
        ' Fit Reps)'.
        NF_Main.LblReports.Text = "Reports (" & iEvals.ToString & " Evals / " + iChiefEvals.ToString & " Chief Evals / " & iFitReps.ToString & " Fit Reps)"

        ' The list was just rebuilt with nothing selected, so every report action on NF_Main is
        ' disabled here.
        NF_Main.EditReport.Enabled = False
        NF_Main.EditReportToolStripMenuItem.Enabled = False
        NF_Main.DeleteReport.Enabled = False
        NF_Main.DeleteReportsToolStripMenuItem.Enabled = False
        NF_Main.PrintReport.Enabled = False
        NF_Main.PrintReportToolStripMenuItem.Enabled = False
        NF_Main.ExportReport.Enabled = False
        NF_Main.ExportReportToolStripMenuItem.Enabled = False
        NF_Main.PrintReportFrontPageToolStripMenuItem.Enabled = False
        NF_Main.PrintReportBackPageToolStripMenuItem.Enabled = False

        Db = Nothing

    End Sub

    Public Function PopulateToDate(ByVal r As String, ByVal active As Boolean, ByVal inactive As Boolean, ByVal tar As Boolean, ByVal atadsw As Boolean) As Object

        Dim dbPath As String, Db As OleDbConnection, Cmd As OleDbCommand
        Dim Dr As OleDbDataReader, sSQL As String

        Dim sClass As String

        Cmd = New OleDbCommand

        ' Set up which class(es)
        If active Then
            sClass = "A"
        ElseIf tar Then
            sClass = "T"
        Else
            sClass = "I"
        End If

        ' This five-space value is replaced on every path that reaches the end; if opening the
        ' fallback database throws, the exception leaves the function.
        PopulateToDate = "     "
        Dim sDate As String, sDtLast As String
        sDtLast = "   "
        sDate = "00"

        ' Set the path for the connection string.
        Try
            ' The first attempt uses the DBPathDte file under the Data folder. Any exception, not
            ' only a missing file, sends control to the Catch branch, which opens DBACCDBPathDte
            ' instead. DBType records which one opened.
            dbPath = "Provider=" & My.Settings.DBProvider & ";Data Source=" & Application.StartupPath & "\Data" & My.Settings.DBPathDte
            sSQL = "Select * from PerDates where PerCLASS = ? and PerGRADE = ?"
            ' Open the connection
            Db = New OleDbConnection(dbPath)
            Db.Open()
            DBType = "MDB"
        Catch
            dbPath = "Provider=" & My.Settings.DBProvider & ";Data Source=" & Application.StartupPath & "\Data" & My.Settings.DBACCDBPathDte
            sSQL = "Select * from PerDates where PerCLASS = ? and PerGRADE = ?"
            ' Open the new accdb connection.
            Db = New OleDbConnection(dbPath)
            Db.Open()
            DBType = "ACCDB"
        End Try

        ' Set the command object to use this connection and fetch the data
        Cmd.Connection = Db
        Cmd.CommandText = sSQL
        Cmd.Parameters.AddWithValue("PerCLASS", sClass)
        ' OLE DB parameters are positional, so they must be added in the order of the ? markers; a
        ' Nothing grade is sent as an empty string.
        Cmd.Parameters.AddWithValue("PerGRADE", If(r, String.Empty))
        Dr = Cmd.ExecuteReader

        ' Only the last row read is kept, so with several matches the result depends on the order
        ' the provider returns them.
        While Dr.Read
            sDtLast = Dr.Item("PerDATE")
        End While

        Dr.Close()
        Db.Close()
        Db.Dispose()
        Db = Nothing

        ' PerDATE is read as a month abbreviation with the day in its last two characters, e.g.
        ' 'MAR31' gives month 03 and day 31. With no matching row sDtLast stays three spaces, no
        ' case matches, and the result becomes '00/  /' plus the year.
        Select Case Left(sDtLast, 3)
            Case "JAN"
                sDate = "01"
            Case "FEB"
                sDate = "02"
            Case "MAR"
                sDate = "03"
            Case "APR"
                sDate = "04"
            Case "MAY"
                sDate = "05"
            Case "JUN"
                sDate = "06"
            Case "JUL"
                sDate = "07"
            Case "AUG"
                sDate = "08"
            Case "SEP"
                sDate = "09"
            Case "OCT"
                sDate = "10"
            Case "NOV"
                sDate = "11"
            Case "DEC"
                sDate = "12"
        End Select

        ' Use the two-digit current year
        Dim iYear As Integer
        Dim iMod As Integer
        Dim sTmp As String
        ' Takes characters three and four of the four-digit year, so 2024 gives 24.
        sTmp = Mid(CStr(DatePart("yyyy", Now)), 3, 2)
        iYear = CInt(sTmp)

        ' February ignores the stored day: a year divisible by four gives day 29, otherwise 28.
        ' For example year 24 gives '02/29/24' and year 25 gives '02/28/25'.
        If Left(sDtLast, 3) = "FEB" Then
            iMod = iYear Mod 4
            If iMod = 0 Then
                PopulateToDate = sDate + "/29/" + CType(iYear, String)
            Else
                PopulateToDate = sDate + "/28/" + CType(iYear, String)
            End If
        Else
            PopulateToDate = sDate + "/" + Right(sDtLast, 2) + "/" + CType(iYear, String)
        End If

    End Function

    ''' <summary>
    ''' Maps a rate or rank code to its pay grade as a string, and unknown codes return two spaces.
    ''' Officer and warrant codes are matched whole first, so codes like CDR that end in R never
    ''' reach the enlisted test.
    ''' </summary>
    Public Function RateToPayGrade(ByVal rate As String) As Object

        Dim sNewPayGrade As String

        sNewPayGrade = "  "

        Select Case rate
            'Commisoned/Warrant Officers
            Case "ENS"
                sNewPayGrade = "O1"
            Case "LTJG"
                sNewPayGrade = "O2"
            Case "LT"
                sNewPayGrade = "O3"
            Case "LCDR"
                sNewPayGrade = "O4"
            Case "CDR"
                sNewPayGrade = "O5"
            Case "CAPT"
                sNewPayGrade = "O6"
            Case "RDML"
                sNewPayGrade = "O7"
            Case "RADM"
                sNewPayGrade = "O8"
            Case "VADM"
                sNewPayGrade = "O9"
            Case "WO"
                sNewPayGrade = "W1"
            Case "CWO2"
                sNewPayGrade = "W2"
            Case "CWO3"
                sNewPayGrade = "W3"
            Case "CWO4"
                sNewPayGrade = "W4"
            Case "CWO5"
                sNewPayGrade = "W5"
            Case Else
                'Enlisted/Chief
                Select Case Trim(Right(rate, 1))
                    'Non-Rated
                    Case "R"
                        sNewPayGrade = "E1"
                    Case "A"
                        sNewPayGrade = "E2"
                    Case "N"
                        sNewPayGrade = "E3"
                    Case "3"
                        ' Digit endings need more than two characters, so a bare code like E3
                        ' stays unmapped.
                        If Len(rate) > 2 Then
                            sNewPayGrade = "E4"
                        End If
                    Case "2"
                        If Len(rate) > 2 Then
                            sNewPayGrade = "E5"
                        End If
                    Case "1"
                        If Len(rate) > 2 Then
                            sNewPayGrade = "E6"
                        End If
                    Case "C"
                        sNewPayGrade = "E7"
                    Case "S"
                        sNewPayGrade = "E8"
                    Case "M"
                        sNewPayGrade = "E9"
                End Select
        End Select

        RateToPayGrade = sNewPayGrade

    End Function

    ''' <summary>
    ''' Returns a Boolean as an Object: True for non-rated and petty officer codes, and False for
    ''' chief endings C, S and M and for every officer code.
    ''' </summary>
    Public Function IsEnlisted(ByVal rate As String) As Object

        Dim blnIsEnlisted As Boolean = False

        'Enlisted/Chief
        Select Case If(CBool(IsOfficer(rate)), "", Trim(Right(rate, 1)))
            'Non-Rated
            Case "R"
                blnIsEnlisted = True
            Case "A"
                blnIsEnlisted = True
            Case "N"
                blnIsEnlisted = True
            Case "3"
                If Len(rate) > 2 Then
                    blnIsEnlisted = True
                End If
            Case "2"
                If Len(rate) > 2 Then
                    blnIsEnlisted = True
                End If
            Case "1"
                If Len(rate) > 2 Then
                    blnIsEnlisted = True
                End If
            Case Else
                blnIsEnlisted = False
        End Select

        IsEnlisted = blnIsEnlisted

    End Function

    ''' <summary>
    ''' Returns True as an Object when the final character is C, S or M, e.g. BMC or BMCS. It checks
    ''' only that character and does not call IsOfficer.
    ''' </summary>
    Public Function IsChief(ByVal rate As String) As Object

        Dim blnIsChief As Boolean = False

        Select Case Trim(Right(rate, 1))
            Case "C"
                blnIsChief = True
            Case "S"
                blnIsChief = True
            Case "M"
                blnIsChief = True
            Case Else
                blnIsChief = False
        End Select

        IsChief = blnIsChief

    End Function

    ''' <summary>
    ''' Returns True only for exact matches on the fourteen officer and warrant codes that
    ''' RateToPayGrade also maps; anything else, including a code with trailing spaces, gives False.
    ''' </summary>
    Public Function IsOfficer(ByVal rate As String) As Object

        Dim blnIsOfficer As Boolean = False
        Select Case rate
            'Commisoned/Warrant Officers
            Case "ENS"
                blnIsOfficer = True
            Case "LTJG"
                blnIsOfficer = True
            Case "LT"
                blnIsOfficer = True
            Case "LCDR"
                blnIsOfficer = True
            Case "CDR"
                blnIsOfficer = True
            Case "CAPT"
                blnIsOfficer = True
            Case "RDML"
                blnIsOfficer = True
            Case "RADM"
                blnIsOfficer = True
            Case "VADM"
                blnIsOfficer = True
            Case "WO"
                blnIsOfficer = True
            Case "CWO2"
                blnIsOfficer = True
            Case "CWO3"
                blnIsOfficer = True
            Case "CWO4"
                blnIsOfficer = True
            Case "CWO5"
                blnIsOfficer = True
            Case Else
                blnIsOfficer = False
        End Select
        IsOfficer = blnIsOfficer

    End Function

End Module
