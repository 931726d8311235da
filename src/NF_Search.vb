''' <summary>
''' A search form whose Find button sets Print.FirstPass, resets the report id in tbSRptId to "0"
''' when the button reads "Find", and then calls Find_Report. On load it clears the criteria and
''' unchecks both search boxes. Clicking either box unchecks the other, and any check change clears
''' the criteria.
''' </summary>
Public Class NF_Search

    Private Sub cmdSCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSCancel.Click
        Me.Close()
    End Sub

    Private Sub NF_Search_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub


    Private Sub NF_Search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tbSCriteria.Text = ""
        cmdSFind.Text = "Find"
        cbSName.Checked = False
        cbSSSN.Checked = False
    End Sub

    Private Sub cmdSFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSFind.Click
        Print.FirstPass = True
        ' Any caption other than "Find" leaves the current report id for Find_Report to use.
        If cmdSFind.Text = "Find" Then
            tbSRptId.Text = "0"
        End If

        Find_Report()
    End Sub

    Private Sub cbSName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSName.CheckedChanged
        tbSCriteria.Text = ""
    End Sub

    Private Sub cbSSSN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSSSN.CheckedChanged
        tbSCriteria.Text = ""
    End Sub

    ''' <summary>
    ''' Click handlers fire only on user clicks, so setting Checked in code does not uncheck the
    ''' other box.
    ''' </summary>
    Private Sub cbSName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSName.Click
        cbSSSN.Checked = False
    End Sub

    Private Sub cbSSSN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSSSN.Click
        cbSName.Checked = False
    End Sub
End Class
