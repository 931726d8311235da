Imports System.Drawing.Printing
Imports NAVFIT98A

' Printing, the summary letter, Print Folder and validation. Reports get into
' the database through the editors' own Create / File > Save / File > Close; each print job is
' set up by the program's own print routine (its print dialog answered Cancel), then its pages
' are drawn as the PrintDocument would: NF_PrtUnits, then the job's page handler, while
' HasMorePages, each page on a Bitmap.
Public Class PrintValidationTests

    ''' <summary>
    ''' Drives the program's own menu items, buttons and editor forms to put reports into a fresh
    ''' database, then checks printed pages and validation text against what those commands produce.
    ''' Save fills an editor through a callback, saves and closes it, then reads back the highest
    ''' report id from the main list, so tests refer to each report by that id string. Printed runs
    ''' a job's setup and then renders its pages into 850 by 1100 bitmaps, calling NF_PrtUnits and
    ''' the job's handler until HasMorePages is false or eight pages exist. Shows, Ink and Same
    ''' compare those bitmaps pixel by pixel, with the blank-form jobs supplying the background that
    ''' a filled page is compared over. State is shared through the project's default form instances
    ''' and the main window, so the report tests open a new database first and close NF_Validate and
    ''' the summary screen with their own buttons.
    ''' </summary>
    Private Shared ReadOnly Property Forms As NAVFIT98A.My.MyProject.MyForms
        Get
            Return NAVFIT98A.My.MyProject.Forms
        End Get
    End Property

    ' ---- reports, saved the way a user saves them ----

    ' File > Create Database, as the main window runs it: the new file becomes current, its root
    ' folder is selected and the folder commands are enabled.
    Private Shared Sub OpenNewDatabase()
        Assert.Equal(1, Answering({"Save|" & TempPath(".mdb")}, Sub() Main.CreateDatabaseToolStripMenuItem.PerformClick()))
    End Sub

    ''' <summary>
    ''' Shared by SaveEval, SaveFitRep, SaveChief and one inline save below: ScreenAction, tbRptId
    ''' and tbRptType are set on the main window before the editor is shown, and fill runs after
    ''' Show, so any values the editor's load code puts in its fields are overwritten by the test's.
    ''' </summary>
    Private Shared Function Save(ByVal kind As String, ByVal editor As Form, ByVal fill As Action, ByVal saveItem As ToolStripItem, ByVal closeItem As ToolStripItem) As String
        NAVFIT98A.My.MySettings.Default.ScreenAction = "Create"
        Main.tbRptId.Text = "0"
        Main.tbRptType.Text = kind
        editor.Show()
        fill()
        saveItem.PerformClick()
        closeItem.PerformClick()
        ' The main window is hidden again after the editor closes; OpenSummary is the only helper
        ' that shows it, and only around one click.
        Main.Visible = False
        ' The newest report is taken to be the largest numeric id in the sixth column: ids 1, 2
        ' and 3 give "3". Max throws on an empty list, and CInt throws on a non-numeric id cell.
        Return CStr(Main.ListView1.Items.Cast(Of ListViewItem).Max(Function(i) CInt(i.SubItems(5).Text)))
    End Function

    ' An evaluation that passes every report check unless a test changes a field.
    Private Shared Function SaveEval(ByVal name As String, Optional ByVal rate As String = "ET2", Optional ByVal fromDate As Date = #1/16/2024#, Optional ByVal uic As String = "12345", Optional ByVal change As Action = Nothing) As String
        ' The default instance is reused across saves, so fill sets every field the checks look at
        ' instead of relying on a fresh form.
        Dim f As NF_Eval = Forms.NF_Eval
        Return Save("Eval", f, Sub()
                                   f.tbEName1.Text = name
                                   f.tbERate1.Text = rate
                                   f.tbESSN1.Text = "123456789"
                                   f.cbEActive.Checked = True
                                   f.tbEUIC.Text = uic
                                   f.tbEShipStation.Text = "USS TEST"
                                   f.coEPromotionStatus.Text = "REGULAR"
                                   f.dteEDateReported.Value = #3/1/2022#
                                   f.cbESpecial.Checked = True
                                   f.dteEFromDate.Value = fromDate
                                   f.dteEToDate.Value = #11/15/2024#
                                   f.cbERegular.Checked = True
                                   f.tbEPhysicalReadiness.Text = "P"
                                   f.coEBilletSubcat.Text = "NA"
                                   f.tbEReportingSenior.Text = "SMITH, R B"
                                   f.tbERSGrade.Text = "CDR"
                                   f.tbERSDesig.Text = "1110"
                                   f.tbERSTitle.Text = "CO"
                                   f.tbERSUIC.Text = "12345"
                                   f.tbERSSSN.Text = "987654321"
                                   f.tbEAchievements.Text = "LED THE DIVISION THROUGH INSPECTION."
                                   f.tbEPrimaryDuty.Text = "LPO"
                                   f.tbEDuties.Text = "DIVISION LPO."
                                   f.coEDateCounseled.Text = "24NOV15"
                                   f.tbECounselor.Text = "BROWN, A C"
                                   ' Grades 3 in all seven traits, so no trait is left ungraded
                                   ' and none is graded 1, which would need justifying comments.
                                   For Each c As CheckBox In {f.cbEProf3, f.cbEQual3, f.cbEEO3, f.cbEMil3, f.cbEPA3, f.cbETeam3, f.cbELead3}
                                       c.Checked = True
                                   Next
                                   f.tbERater.Text = "JONES, A B, ETC"
                                   f.tbESeniorRater.Text = "SMITH, R B"
                                   f.tbEComments.Text = "A SOLID PERFORMER."
                                   f.cbEPromRecProm.Checked = True
                                   f.tbESummaryProm.Text = "1"
                                   f.cbERetentionYes.Checked = True
                                   f.tbERSAddress.Text = "COMMANDING OFFICER"
                                   ' change runs last, so a test can override any value set above,
                                   ' such as emptying tbEComments.
                                   If change IsNot Nothing Then change()
                               End Sub, f.SaveEvaluationToolStripMenuItem, f.CloseToolStripMenuItem)
    End Function

    Private Shared Function SaveFitRep(ByVal name As String) As String
        ' The smallest fitness report the tests need: name, grade, designator and a single graded
        ' trait, PROF, so validation reports its other trait blocks as ungraded.
        Dim f As NF_FitRep = Forms.NF_FitRep
        Return Save("FitRep", f, Sub()
                                     f.tbFName1.Text = name
                                     f.tbFRate1.Text = "LT"
                                     f.tbFDesig1.Text = "1110"
                                     f.cbFProf3.Checked = True
                                 End Sub, f.SaveFitRepToolStripMenuItem, f.CloseToolStripMenuItem)
    End Function

    ' A chief evaluation graded 3 in the traits named (LEAD, TAC, PROF, MIS, EO, TEAM, MIL).
    Private Shared Function SaveChief(ByVal name As String, Optional ByVal graded As String() = Nothing) As String
        Dim f As NF_Chief = Forms.NF_Chief
        Return Save("Chief", f, Sub()
                                    f.tbCName1.Text = name
                                    f.tbCRate1.Text = "ETC"
                                    ' Without graded only Lead is marked. Each name builds a
                                    ' control name such as cbCTac3, searched through nested
                                    ' containers; Single throws if no control or more than one
                                    ' control matches.
                                    For Each trait As String In If(graded, {"Lead"})
                                        DirectCast(f.Controls.Find("cbC" & trait & "3", True).Single(), CheckBox).Checked = True
                                    Next
                                End Sub, f.SaveChiefToolStripMenuItem, f.CloseToolStripMenuItem)
    End Function

    Private Shared Sub SelectReport(ByVal id As String)
        ' Clearing first leaves exactly one row selected; First throws if no row carries the id.
        Main.ListView1.SelectedItems.Clear()
        Main.ListView1.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(5).Text = id).Selected = True
    End Sub

    ' Main window's Print Summary button: the summary letter screen.
    Private Shared Function OpenSummary() As NF_Summary
        Main.Visible = True
        Main.PrintSummary.PerformClick()
        Main.Visible = False
        Return Forms.NF_Summary
    End Function

    ' Validate Report on a row of the list, or Validate Folder, then Start; returns the result.
    Private Shared Function Validate(Optional ByVal id As String = Nothing) As String
        ' No id runs Validate Folder over the current folder; an id selects that row and runs
        ' Validate Report.
        If id Is Nothing Then
            Main.ValidateFolderToolStripMenuItem.PerformClick()
        Else
            SelectReport(id)
            Main.ValidateReportToolStripMenuItem.PerformClick()
        End If
        ' The NF_Validate screen stays open after Start; every caller clicks cmdDone once it has
        ' the text.
        Forms.NF_Validate.cmdStart.PerformClick()
        Return Forms.NF_Validate.tbProblems.Text
    End Function

    ' ---- pages ----

    Private Shared Function PageArgs(ByVal g As Graphics) As PrintPageEventArgs
        ' Margins of 25 on every side: 25 + 800 + 25 = 850 wide and 25 + 1050 + 25 = 1100 high,
        ' matching the bitmaps Printed and Shows draw on.
        Return New PrintPageEventArgs(g, New Rectangle(25, 25, 800, 1050), New Rectangle(0, 0, 850, 1100), New PageSettings())
    End Function

    ' Runs a print job's setup (its print dialog cancelled), then draws its pages.
    Private Shared Function Printed(ByVal setup As Action, ByVal handler As PrintPageEventHandler) As List(Of Bitmap)
        ' The job's own setup runs first, with its print dialog answered Cancel, so only the setup
        ' runs and the pages below are drawn by hand.
        Answering({"Cancel"}, setup)
        Dim pages As New List(Of Bitmap)
        Do
            ' A white page the size of the page bounds; it is added to the list before drawing, so
            ' the page the handler ends on is kept.
            Dim bmp As New Bitmap(850, 1100)
            pages.Add(bmp)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                Dim ev As PrintPageEventArgs = PageArgs(g)
                ' NF_PrtUnits runs before the handler on every page, as in the printing pipeline;
                ' Shows repeats it so expected text is drawn in the same units.
                Print.NF_PrtUnits(Nothing, ev)
                handler(Nothing, ev)
                ' Return inside Using still disposes g; the bitmaps themselves are handed to the
                ' caller undisposed.
                If Not ev.HasMorePages Then Return pages
            End Using
        Loop While pages.Count < 8
        Return pages
    End Function

    Private Shared Function Pixels(ByVal page As Bitmap) As Integer()
        ' 32bpp ARGB gives one Integer per pixel; at 850 pixels a row is 3400 bytes with no
        ' padding, so copying width times height values reads the whole image.
        Dim data As Imaging.BitmapData = page.LockBits(New Rectangle(0, 0, page.Width, page.Height), Imaging.ImageLockMode.ReadOnly, Imaging.PixelFormat.Format32bppArgb)
        Dim values(page.Width * page.Height - 1) As Integer
        Runtime.InteropServices.Marshal.Copy(data.Scan0, values, 0, values.Length)
        page.UnlockBits(data)
        Return values
    End Function

    ' True when page shows text at (x, y) as the program draws it (same font, same page units)
    ' over the form under it (Nothing: a white page): every pixel the text darkens is at least as
    ' dark on the page (text drawn twice in one place comes out darker at its edges).
    Private Shared Function Shows(ByVal page As Bitmap, ByVal under As Bitmap, ByVal text As String, ByVal x As Single, ByVal y As Single, Optional ByVal font As Font = Nothing) As Boolean
        ' Expected image: the background, the same page units, then the text in the program's
        ' label font unless another font is given.
        Using expected As New Bitmap(page.Width, page.Height)
            Using g As Graphics = Graphics.FromImage(expected)
                g.Clear(Color.White)
                If under IsNot Nothing Then g.DrawImageUnscaled(under, 0, 0)
                Print.NF_PrtUnits(Nothing, PageArgs(g))
                g.DrawString(text, If(font, Print.PrintLblData), Brushes.Black, x, y, New StringFormat)
            End Using
            Dim want As Integer() = Pixels(expected)
            ' Without a background the reference is an all-white page of the same size.
            Dim was As Integer() = If(under Is Nothing, Enumerable.Repeat(Color.White.ToArgb(), want.Length).ToArray(), Pixels(under))
            Dim got As Integer() = Pixels(page)
            Dim changed As Integer = 0
            For i As Integer = 0 To want.Length - 1
                ' Only pixels the text itself changes are checked; the rest of the page may differ
                ' freely.
                If want(i) <> was(i) Then
                    ' Compares red channels only: expected red 40 with page red 60 fails, while
                    ' page red 20, left by text drawn twice, passes.
                    If Color.FromArgb(got(i)).R > Color.FromArgb(want(i)).R Then Return False
                    changed += 1
                End If
            Next
            ' Text that changes no pixel, such as an empty string or a position off the page,
            ' counts as not shown.
            Return changed > 0
        End Using
    End Function

    ' Dark pixels on a page.
    Private Shared Function Ink(ByVal page As Bitmap) As Integer
        ' A pixel is dark when its red channel is below 128.
        Return Pixels(page).Count(Function(p) Color.FromArgb(p).R < 128)
    End Function

    Private Shared Function Same(ByVal a As Bitmap, ByVal b As Bitmap) As Boolean
        ' Pages are the same only when every ARGB value matches exactly.
        Return Pixels(a).SequenceEqual(Pixels(b))
    End Function

    ' ---- tests ----

    Private Shared Function H(ByVal handler As PrintPageEventHandler) As PrintPageEventHandler
        ' Returns its argument unchanged; AddressOf needs a delegate type to convert to, and
        ' inside tuple literals this parameter supplies it.
        Return handler
    End Function

    <Fact>
    Public Sub PrintReportShowsEachKindsValuesOnBothPages()
        OpenNewDatabase()
        ' (report, name, blank form setup and pages, whole report, front page, back page)
        Dim kinds = {(SaveEval("DOE, JOHN A"), "DOE, JOHN A", New Action(AddressOf Print.PrintBlankEval), H(AddressOf Print.NF_PrtBlankEval),
                      H(AddressOf Print.NF_PrtEval), H(AddressOf Print.NF_PrtEvalPg1), H(AddressOf Print.NF_PrtEvalPg2)),
                     (SaveFitRep("ROE, JANE B"), "ROE, JANE B", New Action(AddressOf Print.PrintBlankFitRep), H(AddressOf Print.NF_PrtBlankFitRep),
                      H(AddressOf Print.NF_PrtFitRep), H(AddressOf Print.NF_PrtFitRepPg1), H(AddressOf Print.NF_PrtFitRepPg2)),
                     (SaveChief("POE, EDGAR A"), "POE, EDGAR A", New Action(AddressOf Print.PrintBlankChief), H(AddressOf Print.NF_PrtBlankChief),
                      H(AddressOf Print.NF_PrtChief), H(AddressOf Print.NF_PrtChiefPg1), H(AddressOf Print.NF_PrtChiefPg2))}
        ' Per kind: Item1 report id, Item2 name, Item3 and Item4 blank-form setup and page
        ' handler, Item5 to Item7 handlers for the whole report, front page and back page.
        For Each k In kinds
            SelectReport(k.Item1)
            ' File > Print > Print Report / Front Page / Back Page, as the main window runs them.
            Dim whole As List(Of Bitmap) = Printed(Sub() Main.PrintReportToolStripMenuItem.PerformClick(), k.Item5)
            Dim front As List(Of Bitmap) = Printed(Sub() Main.PrintReportFrontPageToolStripMenuItem.PerformClick(), k.Item6)
            Dim back As List(Of Bitmap) = Printed(Sub() Main.PrintReportBackPageToolStripMenuItem.PerformClick(), k.Item7)
            ' Blank pages of the same kind are the background that the name is compared over.
            Dim blank As List(Of Bitmap) = Printed(k.Item3, k.Item4)
            Assert.Equal(2, whole.Count)
            ' The name is expected at (29, 46) in page units on both pages of every kind.
            Assert.True(Shows(whole(0), blank(0), k.Item2, 29, 46), k.Item2 & " page 1")
            Assert.True(Shows(whole(1), blank(1), k.Item2, 29, 46), k.Item2 & " page 2")
            Assert.Single(front)
            Assert.Single(back)
            ' The single-page jobs have to draw exactly what the two-page job draws on the
            ' matching page.
            Assert.True(Same(whole(0), front(0)) AndAlso Same(whole(1), back(0)), k.Item2 & " front/back pages")
        Next
    End Sub

    <Fact>
    Public Sub BlankFormsPrintTwoEmptyPages()
        For Each job In {(New Action(AddressOf Print.PrintBlankEval), H(AddressOf Print.NF_PrtBlankEval)),
                         (New Action(AddressOf Print.PrintBlankFitRep), H(AddressOf Print.NF_PrtBlankFitRep)),
                         (New Action(AddressOf Print.PrintBlankChief), H(AddressOf Print.NF_PrtBlankChief)),
                         (New Action(AddressOf Print.PrintBlankSummaryLtr), H(AddressOf Print.NF_PrtBlankSumLtr))}
            ' A finished two-page job leaves the page counter at 2; the setup starts again at 1.
            Print.PrintPage = 2
            Dim pages As List(Of Bitmap) = Printed(job.Item1, job.Item2)
            Assert.Equal(2, pages.Count)
            ' Each page needs more than 5000 dark pixels and the two pages have to differ, so a
            ' handler that draws the first page twice fails; the message names the setup method.
            Assert.True(Ink(pages(0)) > 5000 AndAlso Ink(pages(1)) > 5000, job.Item1.Method.Name)
            Assert.False(Same(pages(0), pages(1)), job.Item1.Method.Name)
        Next
    End Sub

    <Fact>
    Public Sub SummaryProfileIsSavedAndReplacingAsksFirst()
        OpenNewDatabase()
        Dim s As NF_Summary = OpenSummary()
        s.CboSProfile.Text = "WARDROOM"
        s.cbSOnTimeYes.Checked = True
        s.tbSAddress.Text = "COMMANDER, GROUP TWO"
        s.tbSEMail.Text = "OLD@EXAMPLE.MIL"
        ' Saving a new profile name is expected to use none of the prepared answers; the two saves
        ' under the same name below are each expected to use one.
        Assert.Equal(0, Answering({"OK"}, Sub() s.cmdSSave.PerformClick()))
        Assert.Equal({"WARDROOM"}, s.CboSProfile.Items.Cast(Of Object).Select(Function(i) CStr(i)).ToArray())
        s.tbSEMail.Text = "NEW@EXAMPLE.MIL"
        Assert.Equal(1, Answering({"Cancel"}, Sub() s.cmdSSave.PerformClick()))
        s.tbSEMail.Text = "NEWER@EXAMPLE.MIL"
        Assert.Equal(1, Answering({"OK"}, Sub() s.cmdSSave.PerformClick()))
        s.cmdSCancel.PerformClick()
        Main.Visible = False
        ' Reopened, the profile is listed once and picking it fills the form with what was kept.
        s = OpenSummary()
        ' A reopened screen starts with an empty address until a profile is picked from the list.
        Assert.Equal("", s.tbSEMail.Text)
        Assert.Equal(1, s.CboSProfile.Items.Count)
        s.CboSProfile.SelectedIndex = 0
        Assert.Equal("NEWER@EXAMPLE.MIL", s.tbSEMail.Text)
        Assert.Equal("COMMANDER, GROUP TWO", s.tbSAddress.Text)
        Assert.True(s.cbSOnTimeYes.Checked)
        s.cmdSCancel.PerformClick()
        Main.Visible = False
    End Sub

    <Fact>
    Public Sub SummaryLetterListsTheFoldersReports()
        OpenNewDatabase()
        SaveEval("DOE, JOHN A")
        SaveEval("ADAMS, JOHN Q")
        SaveEval("ZED JOHN")
        Dim s As NF_Summary = OpenSummary()
        s.cbSOnTimeYes.Checked = True
        ' Blank summary letter pages are the background the names are compared over.
        Dim blank As List(Of Bitmap) = Printed(AddressOf Print.PrintBlankSummaryLtr, AddressOf Print.NF_PrtBlankSumLtr)
        Dim pages As List(Of Bitmap) = Printed(Sub() s.CmdSPrint.PerformClick(), AddressOf Print.NF_PrtSummary)
        s.Close()
        Assert.Single(pages)
        ' Members by name, last names only, one line apart; the on-time box marked.
        Assert.True(Shows(pages(0), blank(0), "ADAMS", 29, 267), "ADAMS")
        Assert.True(Shows(pages(0), blank(0), "DOE", 29, 282), "DOE")
        ' A name without a comma is printed whole.
        Assert.True(Shows(pages(0), blank(0), "ZED JOHN", 29, 297), "ZED JOHN")
        Assert.True(Shows(pages(0), blank(0), "X", 258, 631), "on time")
    End Sub

    <Fact>
    Public Sub PrintFolderPrintsEveryReportInNameOrder()
        OpenNewDatabase()
        SaveFitRep("ROE, JANE B")
        SaveEval("DOE, JOHN A")
        ' Blank pages for both kinds, since each report in the folder is compared over its own
        ' form.
        Dim blankEval As List(Of Bitmap) = Printed(AddressOf Print.PrintBlankEval, AddressOf Print.NF_PrtBlankEval)
        Dim blankFitRep As List(Of Bitmap) = Printed(AddressOf Print.PrintBlankFitRep, AddressOf Print.NF_PrtBlankFitRep)
        Dim pages As List(Of Bitmap) = Printed(Sub() Main.PrintFolderToolStripMenuItem.PerformClick(), AddressOf Print.NF_PrtFolder)
        ' Two reports of two pages each; the evaluation saved second prints first because DOE
        ' sorts before ROE.
        Assert.Equal(4, pages.Count)
        Assert.True(Shows(pages(0), blankEval(0), "DOE, JOHN A", 29, 46))
        Assert.True(Shows(pages(1), blankEval(1), "DOE, JOHN A", 29, 46))
        Assert.True(Shows(pages(2), blankFitRep(0), "ROE, JANE B", 29, 46))
        Assert.True(Shows(pages(3), blankFitRep(1), "ROE, JANE B", 29, 46))
    End Sub

    <Fact>
    Public Sub ValidateReportListsEachFaultWithItsBlock()
        OpenNewDatabase()
        Dim clean As String = SaveEval("DOE, JOHN A")
        ' Each change breaks one check: no comma in the name, rate XYZ, a From date of 1 Dec 2024
        ' after the To date of 15 Nov 2024, reporting senior grade X, and PROF graded 1 with the
        ' comments emptied.
        Dim faulty As String = SaveEval("DOE JOHN", rate:="XYZ", fromDate:=#12/1/2024#,
                                        change:=Sub()
                                                    Forms.NF_Eval.tbERSGrade.Text = "X"
                                                    Forms.NF_Eval.cbEProf1.Checked = True
                                                    Forms.NF_Eval.tbEComments.Text = ""
                                                End Sub)
        Dim result As String = Validate(faulty)
        Assert.Contains("Block 1: Requires a comma following the last name", result)
        Assert.Contains("Block 2: Grade/Rate is not valid", result)
        Assert.Contains("Block 14: From date cannot be later than the date in Block 15", result)
        Assert.Contains("Block 23: Grade is not valid", result)
        Assert.Contains("Block 43: Comments are required to justify any Performance Trait = 1.0", result)
        Assert.DoesNotContain("No errors found", result)
        Forms.NF_Validate.cmdDone.PerformClick()
        ' The evaluation with the unchanged fields has to pass with no Block line at all.
        result = Validate(clean)
        Forms.NF_Validate.cmdDone.PerformClick()
        Assert.DoesNotContain("Block ", result)
        Assert.Contains("No errors found", result)
    End Sub

    <Fact>
    Public Sub ValidateFolderChecksEveryReportAndTheirConsistency()
        OpenNewDatabase()
        ' Before any report exists the folder check reports an empty folder.
        Assert.Contains("No reports in folder", Validate())
        Forms.NF_Validate.cmdDone.PerformClick()
        SaveEval("DOE, JOHN A")
        ' ROE lacks the comma and has UIC 54321 where the other evaluations keep 12345, which
        ' Validate Folder reports against block 6 as inconsistent within the group.
        SaveEval("ROE JANE B", uic:="54321")
        ' A summary box the user has emptied counts as 0.
        Dim f As NF_Eval = Forms.NF_Eval
        Save("Eval", f, Sub()
                            f.tbEName1.Text = "POE, EDGAR A"
                            f.tbESummarySP.Text = ""
                        End Sub, f.SaveEvaluationToolStripMenuItem, f.CloseToolStripMenuItem)
        Dim result As String = Validate()
        Forms.NF_Validate.cmdDone.PerformClick()
        ' Folder lines read "Block n:", two spaces, the name, then the SSN as 123-45-6789 from the
        ' 123456789 that was entered.
        Assert.Contains("Block 1:  ROE JANE B (123-45-6789) Requires a comma following the last name", result)
        Assert.Contains("Block 6:  ROE JANE B (123-45-6789) Not consistent within group", result)
        Assert.DoesNotContain("Block 1:  DOE", result)
    End Sub

    ' A chief evaluation's traits are blocks 33 LEAD to 39 MIL; a fitness report's 33 PROF to 39 TAC.
    <Fact>
    Public Sub ValidationNamesTheChiefTraitBlocks()
        OpenNewDatabase()
        Dim noLead As String = SaveChief("POE, EDGAR A", {"Tac", "Prof", "Mis", "EO", "Team", "Mil"})
        Dim noMil As String = SaveChief("POE, ALLAN B", {"Lead", "Tac", "Prof", "Mis", "EO", "Team"})
        SaveFitRep("ROE, JANE B")
        Const Ungraded As String = ": Must have a grade or mark as NOB"
        Dim result As String = Validate(noLead)
        Forms.NF_Validate.cmdDone.PerformClick()
        Assert.Contains("Block 33" & Ungraded, result)
        ' Splitting on the message yields one more piece than it has matches, so this requires
        ' exactly one ungraded block.
        Assert.Equal(1, result.Split({Ungraded}, StringSplitOptions.None).Length - 1)
        result = Validate(noMil)
        Forms.NF_Validate.cmdDone.PerformClick()
        Assert.Contains("Block 39" & Ungraded, result)
        Assert.Equal(1, result.Split({Ungraded}, StringSplitOptions.None).Length - 1)
        ' Lines are split on CRLF or LF with empty lines dropped, so either line ending gives the
        ' same list.
        Dim lines As String() = Validate().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Forms.NF_Validate.cmdDone.PerformClick()
        ' The first eight characters are the block label, such as "Block 33", of each ungraded
        ' line naming that member.
        Dim blocks = Function(name As String) lines.Where(Function(l) l.Contains(name) AndAlso l.EndsWith("Must have a grade or mark as NOB")).Select(Function(l) l.Substring(0, 8)).ToArray()
        Assert.Equal({"Block 33"}, blocks("POE, EDGAR A"))
        Assert.Equal({"Block 39"}, blocks("POE, ALLAN B"))
        ' The fitness report has only PROF, block 33, graded, so blocks 34 to 39 are ungraded.
        Assert.Equal({"Block 34", "Block 35", "Block 36", "Block 37", "Block 38", "Block 39"}, blocks("ROE, JANE B"))
    End Sub

End Class
