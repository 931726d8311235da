''' <summary>
''' A form for keeping rows of class, grade and date. On load it calls PopulatePerDate and then the
''' class, grade and date populate routines. Adding and editing each use a panel that is shown to
''' collect input and hidden on cancel or save. Save, edit-save and delete each call the ACCDB or
''' MDB version of a Procedures routine, chosen from the DBType string. After each write, the form
''' calls PopulatePerDate again. Edit and delete read columns 0, 1 and 2 of one selected row as
''' class, grade and date.
''' </summary>
Public Class NF_PerDate

    Private Sub NF_PerDate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Call NAVFIT98A.Procedures.PopulatePerDate()

        Call NAVFIT98A.Procedures.PopulatePDClass()
        Call NAVFIT98A.Procedures.PopulatePDGrade()
        Call NAVFIT98A.Procedures.PopulatePDDate()

    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click

        AddPanel.Visible = True

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        AddPanel.Visible = False

    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click

        Me.Visible = False


        Call Me.Close()

    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        ' Only the exact string "ACCDB" picks the ACCDB insert. Any other DBType value, including
        ' an empty one, falls through to the MDB insert.
        If NAVFIT98A.Procedures.DBType = "ACCDB" Then

            Call NAVFIT98A.Procedures.InsertPeriodicACCDB()

        Else

            Call NAVFIT98A.Procedures.InsertPeriodicMDB()

        End If

        AddPanel.Visible = False

        Call NAVFIT98A.Procedures.PopulatePerDate()

    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click

        ' With no cell selected there is no row to read, so the handler returns before the edit
        ' panel is shown.
        If Me.DataGridView1.SelectedCells.Count = 0 Then Exit Sub

        ' The row comes from the cell at index 0 of SelectedCells. If cells in several rows are
        ' selected, only that one row is edited.
        Dim rowindex As Integer = Me.DataGridView1.SelectedCells(0).RowIndex.ToString

        Dim strClass As String = Nothing

        EditPanel.Visible = True

        strClass = DataGridView1.Item(0, rowindex).Value

        If strClass = "A" Then

            tbPClass.Text = "Active"

        End If

        If strClass = "I" Then

            tbPClass.Text = "Reserve"

        End If

        If strClass = "T" Then

            tbPClass.Text = "FTS"

        End If

        tbPGrade.Text = DataGridView1.Item(1, rowindex).Value
        tbPDate.Text = DataGridView1.Item(2, rowindex).Value

    End Sub

    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click

        EditPanel.Visible = False

    End Sub

    Private Sub cmdSaveEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveEdit.Click

        If NAVFIT98A.Procedures.DBType = "ACCDB" Then

            Call NAVFIT98A.Procedures.UpdatePeriodicACCDB()

        Else

            Call NAVFIT98A.Procedures.UpdatePeriodicMDB()

        End If

        EditPanel.Visible = False

        Call NAVFIT98A.Procedures.PopulatePerDate()

    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        If Me.DataGridView1.SelectedCells.Count = 0 Then Exit Sub

        Dim intResponse As Integer = 0
        Dim rowindex As Integer = Me.DataGridView1.SelectedCells(0).RowIndex.ToString
        Dim strClass As String = Nothing
        Dim strGrade As String = Nothing
        Dim strDate As String = Nothing

        strClass = DataGridView1.Item(0, rowindex).Value
        strGrade = DataGridView1.Item(1, rowindex).Value
        ' The row's values are read before the prompt. This way the delete uses the row that was
        ' selected when the button was pressed.
        strDate = DataGridView1.Item(2, rowindex).Value

        intResponse = MsgBox("Are you sure you want to delete?", vbYesNo, "NAVFIT98A")

        ' Only a Yes answer deletes and refreshes. Answering No leaves both the stored rows and
        ' the grid untouched.
        If intResponse = vbYes Then

            If NAVFIT98A.Procedures.DBType = "ACCDB" Then

                Call NAVFIT98A.Procedures.DeletePeriodicACCDB(strClass, strGrade, strDate)

            Else

                Call NAVFIT98A.Procedures.DeletePeriodicMDB(strClass, strGrade, strDate)

            End If

            Call NAVFIT98A.Procedures.PopulatePerDate()

        End If

    End Sub

End Class
