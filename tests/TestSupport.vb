Imports System.IO

' Shared by the tests: databases made the way the program makes them, and answers to its dialogs.
Friend Module TestSupport

    Friend ReadOnly Property Main As NAVFIT98A.NF_Main
        Get
            Return NAVFIT98A.My.MyProject.Forms.NF_Main
        End Get
    End Property

    Friend Function TempPath(ByVal extension As String) As String
        Return Path.Combine(Path.GetTempPath(), "nf_" & Guid.NewGuid().ToString("N") & extension)
    End Function

    ' Runs action while answering, in turn, the modal dialogs it opens. An answer is the caption of
    ' the button to click ("Yes", "OK", "Save"), for a file dialog with the file name after a "|".
    ' Returns how many dialogs were answered.
    Friend Function Answering(ByVal answers As String(), ByVal action As Action) As Integer
        Dim queue As New Queue(Of String)(answers)
        Dim answered As Integer = 0
        Dim t As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                               If dialog Is Nothing OrElse queue.Count = 0 Then Return
                               Dim parts As String() = queue.Dequeue().Split("|"c)
                               If parts.Length > 1 Then
                                   Dim name As ComboBox = AllControls(dialog).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox))
                                   name.Text = parts(1)
                               End If
                               answered += 1
                               AllControls(dialog).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = parts(0)).PerformClick()
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return answered
    End Function

    ' What a mouse click and leaving a box raise on the control.
    Friend Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Friend Sub Type(ByVal c As Control, ByVal text As String)
        c.Text = text
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each k As Control In AllControls(c)
                Yield k
            Next
        Next
    End Function

    ' A new database made by File > Create Database's own procedure, and made current.
    Friend Function NewDatabase(Optional ByVal extension As String = ".mdb") As String
        Dim file As String = TempPath(extension)
        Answering({"Save|" & file}, Sub() Assert.True(NAVFIT98A.Procedures.CreateDatabase()))
        NAVFIT98A.My.MySettings.Default.DBPath = file
        Return file
    End Function

End Module
