' Loads, saves and prints summary-letter profiles kept in a Summary table reached through OleDb.
' The form's mode lives in My.Settings.ScreenAction. Loading the form sets it to "Insert", and
' saving a new profile or picking one from CboSProfile switches it to "Update". Save then either
' inserts or, after confirmation, updates, and reloads the profile drop-down in both cases.
Imports System.Data.OleDb
Imports System.Windows.Forms

Public Class NF_Summary

    Private Sub cmdSCancel_Click(sender As Object, e As EventArgs) Handles cmdSCancel.Click
        NF_Main.Visible = True
        Me.Close()
    End Sub

    Private Sub CmdSPrint_Click(sender As Object, e As EventArgs) Handles CmdSPrint.Click

        PrintSummary()
        ' Hides rather than closes, so the form instance and its field values remain.
        Me.Visible = False

    End Sub

    Private Sub cmdSSave_Click(sender As Object, e As EventArgs) Handles cmdSSave.Click
        Dim mResponse As Integer = 0

        ' Any other ScreenAction value skips both branches, so only the drop-down reload runs.
        If My.Settings.ScreenAction = "Insert" Then
            InsertSummary()
            My.Settings.ScreenAction = "Update"
        ElseIf My.Settings.ScreenAction = "Update" Then
            mResponse = MsgBox("Record already exists. Replace?", MsgBoxStyle.OkCancel, "NAVFIT98A - Summary Letter Profile")
            ' MsgBox returns 1 (Ok) when the user confirms, and Cancel leaves the stored record
            ' untouched.
            If mResponse = 1 Then
                UpdateSummary()
            End If
        End If
        LoadSummaryDD()

    End Sub

    Private Sub NF_Summary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadSummaryDD()
        ' Set after LoadSummaryDD, so the form starts in insert mode until a profile is selected.
        My.Settings.ScreenAction = "Insert"
    End Sub

    Private Sub CboSProfile_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboSProfile.SelectedIndexChanged
        Dim myConnString As String
        Dim oConnection As System.Data.OleDb.OleDbConnection
        Dim mDataReader As System.Data.OleDb.OleDbDataReader = Nothing
        Dim mCommand As New OleDbCommand
        Dim mCommandString As String

        'On Profile Select
        '1)Fill the form with the record selected from the combo box
        If Len(My.Settings.DBPath) > 0 Then
            myConnString = "Provider=" & My.Settings.DBProvider & ";" & _
                           "Data Source=" & My.Settings.DBPath

            ' OleDb binds the ? placeholder by position, so the parameter name added below is not
            ' used for matching.
            mCommandString = "Select * from Summary where ProfileName = ?"

            oConnection = New System.Data.OleDb.OleDbConnection(myConnString)
            ' Opened before Try, so a failed Open exits without reaching the Finally cleanup.
            oConnection.Open()
            Try
                mCommand.Connection = oConnection
                mCommand.CommandText = mCommandString
                mCommand.Parameters.AddWithValue("ProfileName", Me.CboSProfile.Text)
                mDataReader = mCommand.ExecuteReader()

                If mDataReader.HasRows Then
                    ' If several rows share the profile name, each overwrites the controls and the
                    ' last one read stays shown.
                    While mDataReader.Read()
                        If mDataReader.Item("OnTimeYes") = True Then
                            Me.cbSOnTimeYes.CheckState = CheckState.Checked
                        Else
                            Me.cbSOnTimeYes.CheckState = CheckState.Unchecked
                        End If
                        If mDataReader.Item("OnTimeNo") = True Then
                            Me.cbSOnTimeNo.CheckState = CheckState.Checked
                        Else
                            Me.cbSOnTimeNo.CheckState = CheckState.Unchecked
                        End If
                        Me.tbSAddress.Text = mDataReader.Item("ISICAddress")
                        Me.tbSEMail.Text = mDataReader.Item("EMail")
                        Me.tbSPhone.Text = mDataReader.Item("Phone")
                        ' Only reached when a row exists, so an unmatched profile name leaves the
                        ' current mode as it was.
                        My.Settings.ScreenAction = "Update"
                    End While
                End If

            Finally
                If mDataReader IsNot Nothing Then
                    mDataReader.Close()
                End If
                oConnection.Close()
            End Try
        End If

    End Sub
End Class
