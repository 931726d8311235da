' Writes values from on-screen forms into OLE DB databases. The two insert routines add one row to
' PerDates from the NF_PerDate combo boxes. They differ only in the settings entry that names the
' file under the Data folder beside the executable. UpdateSummary and OverrideAutoSummary write to
' Summary and Folders in the database named by DBPath. Each routine builds its own connection and
' positional-parameter command, executes once, and closes and disposes the connection in a Finally
' block.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.PowerPacks


Partial Module Procedures

    Sub InsertPeriodicACCDB()

        Dim CNString As String
        Dim CMD As New OleDbCommand
        Dim CTString As String

        ' The settings value is appended straight after "\Data", so it must carry its own leading
        ' separator and file name.
        CNString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & System.Windows.Forms.Application.StartupPath & "\Data" & My.Settings.DBACCDBPathDte

        ' OLE DB matches ? placeholders by position, not by name, so parameters must be added in
        ' the same order as the column list.
        CTString = "INSERT into PerDates (PerCLASS, PerGRADE, PerDATE) VALUES (?, ?, ?)"


        Dim CN As New OleDbConnection(CNString)
        CMD.Connection = CN
        CMD.CommandText = CTString
        CMD.Parameters.Clear()

        ' If the class text is none of these three, nothing is stored.
        If NF_PerDate.cboPClass.Text = "Active" Then
            CMD.Parameters.AddWithValue("PerCLASS", "A")
        ElseIf NF_PerDate.cboPClass.Text = "Reserve" Then
            CMD.Parameters.AddWithValue("PerCLASS", "I")
        ElseIf NF_PerDate.cboPClass.Text = "FTS" Then
            CMD.Parameters.AddWithValue("PerCLASS", "T")
        Else
            Exit Sub
        End If

        CMD.Parameters.AddWithValue("PerGRADE", NF_PerDate.cboPGrade.Text)

        ' The date goes in as the combo box text, and the provider converts it to the column's
        ' type.
        CMD.Parameters.AddWithValue("PerDATE", NF_PerDate.cboPDate.Text)

        Try
            ' Open sits inside the Try, so the connection is still closed and disposed if opening
            ' or executing throws.
            CN.Open()

            CMD.ExecuteNonQuery()
        Finally
            CN.Close()
            CN.Dispose()
        End Try
        CN = Nothing

    End Sub
    Sub InsertPeriodicMDB()

        Dim CNString As String
        Dim CMD As New OleDbCommand
        Dim CTString As String
        ' Identical to the ACCDB routine apart from taking the file from DBPathDte.
        CNString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & System.Windows.Forms.Application.StartupPath & "\Data" & My.Settings.DBPathDte

        CTString = "INSERT into PerDates (PerCLASS, PerGRADE, PerDATE) VALUES (?, ?, ?)"


        Dim CN As New OleDbConnection(CNString)
        CMD.Connection = CN
        CMD.CommandText = CTString
        CMD.Parameters.Clear()

        If NF_PerDate.cboPClass.Text = "Active" Then
            CMD.Parameters.AddWithValue("PerCLASS", "A")
        ElseIf NF_PerDate.cboPClass.Text = "Reserve" Then
            CMD.Parameters.AddWithValue("PerCLASS", "I")
        ElseIf NF_PerDate.cboPClass.Text = "FTS" Then
            CMD.Parameters.AddWithValue("PerCLASS", "T")
        Else
            Exit Sub
        End If

        CMD.Parameters.AddWithValue("PerGRADE", NF_PerDate.cboPGrade.Text)

        CMD.Parameters.AddWithValue("PerDATE", NF_PerDate.cboPDate.Text)

        Try
            CN.Open()

            CMD.ExecuteNonQuery()
        Finally
            CN.Close()
            CN.Dispose()
        End Try
        CN = Nothing


    End Sub

    Sub UpdateSummary()
		' Update Summary with OnTime and Address Data

		Dim CNString As String
		Dim CN As OleDbConnection
		Dim RowsAffected As Integer = 0
		Dim CTString As String = Nothing
		Dim CMD As New OleDbCommand
		Dim work As String = Nothing
		' Nothing is written unless the screen is in Update mode.
		If My.Settings.ScreenAction = "Update" Then

			' An empty DBPath skips the update silently.
			If Len(My.Settings.DBPath) > 0 Then
				CNString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

				CTString = "UPDATE Summary SET " &
							"OnTimeYes=?, " &
							"OnTimeNo=?, " &
							"ISICAddress=?, " &
							"EMail=?, " &
							"Phone=? " &
							"WHERE ProfileName = ?"

				CN = New OleDbConnection(CNString)
				CMD.Connection = CN
				CMD.CommandText = CTString
				CMD.Parameters.Clear()

				' -1 and 0 are the Access Yes/No values for true and false.
				If NF_Summary.cbSOnTimeYes.Checked = True Then
					CMD.Parameters.AddWithValue("OnTimeYes", -1)
				Else
					CMD.Parameters.AddWithValue("OnTimeYes", 0)
				End If
				If NF_Summary.cbSOnTimeNo.Checked = True Then
					CMD.Parameters.AddWithValue("OnTimeNo", -1)
				Else
					CMD.Parameters.AddWithValue("OnTimeNo", 0)
				End If
				CMD.Parameters.AddWithValue("ISICAddress", Trim(NF_Summary.tbSAddress.Text))
				CMD.Parameters.AddWithValue("EMail", Trim(NF_Summary.tbSEMail.Text))
				CMD.Parameters.AddWithValue("Phone", Trim(NF_Summary.tbSPhone.Text))
				' ProfileName is added last because it fills the sixth placeholder, in the WHERE
				' clause; a profile with no matching row updates nothing.
				CMD.Parameters.AddWithValue("ProfileName", Trim(NF_Summary.CboSProfile.Text))

				' Here Open is outside the Try, so a failed open throws before the Finally is
				' reached.
				CN.Open()
				Try
					CMD.ExecuteNonQuery()
				Finally
					CN.Close()
					CN.Dispose()
				End Try

			End If

		End If

		CN = Nothing

	End Sub
	Sub OverrideAutoSummary()
		' Override AutoSummary for all folders

		Dim CNString As String
		Dim CN As OleDbConnection
		Dim RowsAffected As Integer = 0
		Dim CTString As String = Nothing
		Dim CMD As New OleDbCommand
		Dim work As String = Nothing

		If Len(My.Settings.DBPath) > 0 Then
			CNString = "Provider=" & My.Settings.DBProvider & ";Data Source=" & My.Settings.DBPath

			' There is no WHERE clause, so every row in Folders gets AutoSummary set to -1.
			CTString = "UPDATE Folders SET " &
					   "AutoSummary=?"
			CN = New OleDbConnection(CNString)
			CMD.Connection = CN
			CMD.CommandText = CTString
			CMD.Parameters.Clear()

			CMD.Parameters.AddWithValue("AutoSummary", -1)

			CN.Open()
			Try
				CMD.ExecuteNonQuery()
			Finally
				CN.Close()
				CN.Dispose()
			End Try

		End If

		CN = Nothing

	End Sub


End Module
