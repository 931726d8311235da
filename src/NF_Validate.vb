' Form that runs a validation, calling NF_ValidateReport with NF_Main's report id and type when
' tbValidType reads "Report", otherwise NF_ValidateFolder.
Option Explicit On
Option Strict On

Public Class NF_Validate

    Private Sub cmdStart_Click(sender As Object, e As EventArgs) Handles cmdStart.Click

        ' Results are reset before each run so text from an earlier run does not remain.
        tbErrors.Text = "No"
        tbProblems.Text = vbNullString
        Cursor = Cursors.WaitCursor

        If tbValidType.Text = "Report" Then

            NF_ValidateReport(NF_Main.tbRptId.Text, NF_Main.tbRptType.Text)

        Else

            NF_ValidateFolder()

        End If

        Cursor = Cursors.Default
        ' Printing is enabled once a run completes.
        cmdPrint.Enabled = True

    End Sub

    Private Sub cmdDone_Click(sender As Object, e As EventArgs) Handles cmdDone.Click

        Visible = False
        Me.Close()

    End Sub

    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click

        PrintValidation()

    End Sub

End Class
