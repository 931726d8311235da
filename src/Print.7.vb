Partial Module Print

    ''' <summary>
    ''' Each setup routine builds a new document and dialog, so the handler is attached once per
    ''' document and never doubles up across repeated prints.
    ''' </summary>
    Sub PrintEvalPg1()
        ' Setup to print eval page 1 only
        ' 27 Nov 07
        Dim prt_doc As Drawing.Printing.PrintDocument
        Dim prt_dlg As New Windows.Forms.PrintDialog
        Dim result As DialogResult
        ' This reset is required because a two-page handler leaves the counter at 2 when it
        ' finishes. A stale 2 would make the next two-page job skip straight to page 2 and print
        ' only that page.
        PrintPage = 1
        ' Create a print document, point print dialog box to it
        prt_doc = New Drawing.Printing.PrintDocument
        ' The dialog is bound to the document before ShowDialog so the printer and settings the
        ' user picks go into this document's PrinterSettings.
        prt_dlg.Document = prt_doc
        ' Name document
        prt_doc.DocumentName = "NAVFIT98A Evaluation Page 1"
        ' Link to the print event handler
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtUnits
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtEvalPg1
        ' Print document
        result = prt_dlg.ShowDialog()
        ' Cancelling the dialog prints nothing.
        If result = DialogResult.OK Then prt_doc.Print()
    End Sub

    Sub PrintEvalPg2()
        ' Setup to print only eval page 2
        ' 27 Nov 07
        Dim prt_doc As Drawing.Printing.PrintDocument
        Dim prt_dlg As New Windows.Forms.PrintDialog
        Dim result As DialogResult
        ' The page-2-only handler never reads PrintPage. The reset still leaves the counter at 1
        ' for any later two-page job.
        PrintPage = 1
        ' Create a print document, point print dialog box to it
        prt_doc = New Drawing.Printing.PrintDocument
        prt_dlg.Document = prt_doc
        ' Name document
        prt_doc.DocumentName = "NAVFIT98A Evaluation Page 2"
        ' Link to the print event handler
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtUnits
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtEvalPg2
        ' Print document
        result = prt_dlg.ShowDialog()
        If result = DialogResult.OK Then prt_doc.Print()
    End Sub

    Sub PrintChiefPg1()
        ' Setup to print chief page 1 only
        ' 27 Nov 07
        Dim prt_doc As Drawing.Printing.PrintDocument
        Dim prt_dlg As New Windows.Forms.PrintDialog
        Dim result As DialogResult
        PrintPage = 1
        ' Create a print document, point print dialog box to it
        prt_doc = New Drawing.Printing.PrintDocument
        prt_dlg.Document = prt_doc
        ' Name document
        prt_doc.DocumentName = "NAVFIT98A Chief Evaluation Report Page 1"
        ' Link to the print event handler
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtUnits
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtChiefPg1
        ' Print document
        result = prt_dlg.ShowDialog()
        If result = DialogResult.OK Then prt_doc.Print()
    End Sub

    Sub PrintChiefPg2()
        ' Setup to print chief page 2 only
        ' 27 Nov 07
        Dim prt_doc As Drawing.Printing.PrintDocument
        Dim prt_dlg As New Windows.Forms.PrintDialog
        Dim result As DialogResult
        PrintPage = 1
        ' Create a print document, point print dialog box to it
        prt_doc = New Drawing.Printing.PrintDocument
        prt_dlg.Document = prt_doc
        ' Name document
        prt_doc.DocumentName = "NAVFIT98A Chief Evaluation Report Page 2"
        ' Link to the print event handler
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtUnits
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtChiefPg2
        ' Print document
        result = prt_dlg.ShowDialog()
        If result = DialogResult.OK Then prt_doc.Print()
    End Sub

    Sub PrintFitRepPg1()
        ' Setup to print FitRep page 1 only
        ' 27 Nov 07
        Dim prt_doc As Drawing.Printing.PrintDocument
        Dim prt_dlg As New Windows.Forms.PrintDialog
        Dim result As DialogResult
        PrintPage = 1
        ' Create a print document, point print dialog box to it
        prt_doc = New Drawing.Printing.PrintDocument
        prt_dlg.Document = prt_doc
        ' Name document
        prt_doc.DocumentName = "NAVFIT98A Fitness Report Page 1"
        ' Link to the print event handler
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtUnits
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtFitRepPg1
        ' Print document
        result = prt_dlg.ShowDialog()
        If result = DialogResult.OK Then prt_doc.Print()
    End Sub

    Sub PrintFitRepPg2()
        ' Setup to print FitRep page 2 only
        ' 27 Nov 07
        Dim prt_doc As Drawing.Printing.PrintDocument
        Dim prt_dlg As New Windows.Forms.PrintDialog
        Dim result As DialogResult
        PrintPage = 1
        ' Create a print document, point print dialog box to it
        prt_doc = New Drawing.Printing.PrintDocument
        prt_dlg.Document = prt_doc
        ' Name document
        prt_doc.DocumentName = "NAVFIT98A Fitness Report Page 2"
        ' Link to the print event handler
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtUnits
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtFitRepPg2
        ' Print document
        result = prt_dlg.ShowDialog()
        If result = DialogResult.OK Then prt_doc.Print()
    End Sub

    Sub PrintBlankFitRep()
        ' Setup to print blank FitRep
        ' 27 Nov 07
        Dim prt_doc As Drawing.Printing.PrintDocument
        Dim prt_dlg As New Windows.Forms.PrintDialog
        Dim result As DialogResult
        ' The blank FitRep handler walks pages with the shared counter, so this reset decides
        ' whether page 1 is printed.
        PrintPage = 1
        ' Create a print document, point print dialog box to it
        prt_doc = New Drawing.Printing.PrintDocument
        prt_dlg.Document = prt_doc
        ' Name document
        prt_doc.DocumentName = "NAVFIT98A Blank Fitness Report"
        ' Link to the print event handler
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtUnits
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtBlankFitRep
        ' Print document
        result = prt_dlg.ShowDialog()
        If result = DialogResult.OK Then prt_doc.Print()
    End Sub

    ''' <summary>
    ''' Follows the same page flow as NF_PrtChief but draws only form text and frame, which gives a
    ''' blank form. If PrintPage is neither 1 nor 2, nothing is drawn and HasMorePages keeps its
    ''' default of False, so the job ends.
    ''' </summary>
    Sub NF_PrtBlankChief(ByVal sender As Object, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        ' Print a blank chief evaluation
        If PrintPage = 1 Then
            ' Chief evaluation page 1
            NF_ChiefPage1Text(sender, ev)
            ' Text goes down first, then the frame; each call draws over whatever earlier calls
            ' put on the same page.
            NF_ChiefPage1Frame(sender, ev)
            ' Tell print control to keep printing after page 1 done
            ev.HasMorePages = True
            ' Set to print page 2
            PrintPage = 2
        ElseIf PrintPage = 2 Then
            ' Chief evaluation page 2
            NF_ChiefPage2Text(sender, ev)
            NF_ChiefPage2Frame(sender, ev)
            ' Tell print control that is the end of document
            ev.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' Draws a blank two-page fitness report with the same counter rules as NF_PrtFitRep, minus the
    ''' entered data.
    ''' </summary>
    Sub NF_PrtBlankFitRep(ByVal sender As Object, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        ' Print a blank fitness report
        If PrintPage = 1 Then
            ' FitRep page 1
            NF_FitRepPage1Text(sender, ev)
            NF_FitRepPage1Frame(sender, ev)
            ' Tell print control to keep printing after page 1 done
            ev.HasMorePages = True
            ' Set to print page 2
            PrintPage = 2
        ElseIf PrintPage = 2 Then
            ' FitRep page 2
            NF_FitRepPage2Text(sender, ev)
            NF_FitRepPage2Frame(sender, ev)
            ' Tell print control that is the end of document
            ev.HasMorePages = False
        End If
    End Sub

    Sub PrintChief()
        ' Print a chief evaluation (entire document)
        Dim prt_dlg As New Windows.Forms.PrintDialog
        Dim prt_doc As Drawing.Printing.PrintDocument
        Dim result As DialogResult
        PrintPage = 1
        ' Create a print document, point print dialog box to it
        prt_doc = New Drawing.Printing.PrintDocument
        prt_dlg.Document = prt_doc
        ' Name document
        prt_doc.DocumentName = "NAVFIT98A Chief Evaluation Report"
        ' Link to the print event handler
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtUnits
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtChief
        ' Print document
        result = prt_dlg.ShowDialog()
        If result = DialogResult.OK Then prt_doc.Print()
    End Sub

    Sub PrintFitRep()
        ' Print a Fitness Report
        Dim prt_dlg As New Windows.Forms.PrintDialog
        Dim prt_doc As Drawing.Printing.PrintDocument
        Dim result As DialogResult
        PrintPage = 1
        ' Create a print document, point print dialog box to it
        prt_doc = New Drawing.Printing.PrintDocument
        prt_dlg.Document = prt_doc
        ' Name document
        prt_doc.DocumentName = "NAVFIT98A Fitness Report"
        ' Link to the print event handler
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtUnits
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtFitRep
        ' Print document
        result = prt_dlg.ShowDialog()
        If result = DialogResult.OK Then prt_doc.Print()
    End Sub

    ''' <summary>
    ''' The PrintDocument raises PrintPage again only while HasMorePages is True. Page 1 sets it and
    ''' advances the counter, and page 2 clears it to end the job.
    ''' </summary>
    Sub NF_PrtChief(ByVal sender As Object, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        ' Print a chief evaluation
        If PrintPage = 1 Then
            ' Chief evaluation page 1
            NF_ChiefPage1Text(sender, ev)
            NF_ChiefPage1Frame(sender, ev)
            ' Entered data is drawn last so it sits on top of the form text and frame.
            NF_ChiefPage1Data(sender, ev)
            ' Tell print control to keep printing after page 1 done
            ev.HasMorePages = True
            ' Set to print page 2
            PrintPage = 2
        ElseIf PrintPage = 2 Then
            ' Chief evaluation page 2
            NF_ChiefPage2Text(sender, ev)
            NF_ChiefPage2Frame(sender, ev)
            NF_ChiefPage2Data(sender, ev)
            ' Tell print control that is the end of document
            ev.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' Same two-page flow as NF_PrtChief, using the fitness report layout.
    ''' </summary>
    Sub NF_PrtFitRep(ByVal sender As Object, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        ' Print a fitness report
        If PrintPage = 1 Then
            ' FitRep page 1
            NF_FitRepPage1Text(sender, ev)
            NF_FitRepPage1Frame(sender, ev)
            NF_FitRepPage1Data(sender, ev)
            ' Tell print control to keep printing after page 1 done
            ev.HasMorePages = True
            ' Set to print page 2
            PrintPage = 2
        ElseIf PrintPage = 2 Then
            ' FitRep page 2
            NF_FitRepPage2Text(sender, ev)
            NF_FitRepPage2Frame(sender, ev)
            NF_FitRepPage2Data(sender, ev)
            ' Tell print control that is the end of document
            ev.HasMorePages = False
        End If
    End Sub

    Sub PrintEval()
        ' Print eval
        ' Setup the document to print
        Dim prt_dlg As New Windows.Forms.PrintDialog
        Dim prt_doc As Drawing.Printing.PrintDocument
        Dim result As DialogResult
        PrintPage = 1
        ' Create a print document, point print dialog box to it
        prt_doc = New Drawing.Printing.PrintDocument
        prt_dlg.Document = prt_doc
        ' Name document
        prt_doc.DocumentName = "NAVFIT98A Evaluation"
        ' Link to the print event handler
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtUnits
        AddHandler prt_doc.PrintPage, AddressOf NF_PrtEval
        ' Print document
        result = prt_dlg.ShowDialog()
        If result = DialogResult.OK Then prt_doc.Print()
    End Sub

    ''' <summary>
    ''' Blank two-page evaluation, with the same counter rules as NF_PrtEval but no entered data.
    ''' </summary>
    Sub NF_PrtBlankEval(ByVal sender As Object, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        ' Print a blank eval
        If PrintPage = 1 Then
            ' Eval page 1
            NF_EvalPage1Text(sender, ev)
            NF_EvalPage1Frame(sender, ev)
            ' Tell print control to keep printing after page 1 done
            ev.HasMorePages = True
            ' Set to print page 2
            PrintPage = 2
        ElseIf PrintPage = 2 Then
            ' Eval page 2
            NF_EvalPage2Text(sender, ev)
            NF_EvalPage2Frame(sender, ev)
            ' Tell print control that is the end of document
            ev.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' Same two-page flow as NF_PrtChief, using the evaluation layout.
    ''' </summary>
    Sub NF_PrtEval(ByVal sender As Object, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        ' Print an eval
        If PrintPage = 1 Then
            ' Eval page 1
            NF_EvalPage1Text(sender, ev)
            NF_EvalPage1Frame(sender, ev)
            NF_EvalPage1Data(sender, ev)
            ' Tell print control to keep printing after page 1 done
            ev.HasMorePages = True
            ' Set to print page 2
            PrintPage = 2
        ElseIf PrintPage = 2 Then
            ' Eval page 2
            NF_EvalPage2Text(sender, ev)
            NF_EvalPage2Frame(sender, ev)
            NF_EvalPage2Data(sender, ev)
            ' Tell print control that is the end of document
            ev.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' Single-page handler: it draws one page and ends the job whatever PrintPage holds.
    ''' </summary>
    Sub NF_PrtEvalPg1(ByVal sender As Object, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        ' Print eval page 1 only
        NF_EvalPage1Text(sender, ev)
        NF_EvalPage1Frame(sender, ev)
        NF_EvalPage1Data(sender, ev)
        ' Ending here keeps the PrintPage event from firing again, so the document is exactly one
        ' page.
        ev.HasMorePages = False
        ' End print document
    End Sub

    ''' <summary>
    ''' Works like NF_PrtEvalPg1 but for page 2. No counter is needed because the document has only
    ''' one page.
    ''' </summary>
    Sub NF_PrtEvalPg2(ByVal sender As Object, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        ' Print eval page 2 only
        NF_EvalPage2Text(sender, ev)
        NF_EvalPage2Frame(sender, ev)
        NF_EvalPage2Data(sender, ev)
        ev.HasMorePages = False
        ' End print document
    End Sub

    Sub NF_PrtChiefPg1(ByVal sender As Object, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        ' Print chief page 1 only
        NF_ChiefPage1Text(sender, ev)
        NF_ChiefPage1Frame(sender, ev)
        NF_ChiefPage1Data(sender, ev)
        ev.HasMorePages = False
        ' End print document
    End Sub

    Sub NF_PrtChiefPg2(ByVal sender As Object, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        ' Print chief page 2 only
        NF_ChiefPage2Text(sender, ev)
        NF_ChiefPage2Frame(sender, ev)
        NF_ChiefPage2Data(sender, ev)
        ev.HasMorePages = False
        ' End print document
    End Sub

    Sub NF_PrtFitRepPg1(ByVal sender As Object, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        ' Print fitrep page 1 only
        NF_FitRepPage1Text(sender, ev)
        NF_FitRepPage1Frame(sender, ev)
        NF_FitRepPage1Data(sender, ev)
        ev.HasMorePages = False
        ' End print document
    End Sub

    Sub NF_PrtFitRepPg2(ByVal sender As Object, ByVal ev As Drawing.Printing.PrintPageEventArgs)
        ' Print fitrep page 2 only
        NF_FitRepPage2Text(sender, ev)
        NF_FitRepPage2Frame(sender, ev)
        NF_FitRepPage2Data(sender, ev)
        ev.HasMorePages = False
        ' End print document
    End Sub

End Module
