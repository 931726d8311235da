' Stand-in for JRO (Jet Replication Objects), whose JetEngine.CompactDatabase CreateDatabase uses to
' write a fresh copy of the empty template database to the chosen file. With the database files
' held as SQLite (see OleDb.vb) the compacted copy is a plain copy of the source file. As with the
' real engine, the source must exist and the destination must not.
Namespace Global.JRO

    Public Class JetEngine

        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Dim source As String = Global.System.Data.OleDb.OleDbConnection.DataSourceOf(SourceConnection)
            Dim destination As String = Global.System.Data.OleDb.OleDbConnection.DataSourceOf(Destconnection)
            If Not IO.File.Exists(source) Then
                Throw New IO.FileNotFoundException("Could not find file '" & source & "'.", source)
            End If
            If IO.File.Exists(destination) Then
                Throw New IO.IOException("Database already exists.")
            End If
            IO.File.Copy(source, destination)
        End Sub

    End Class

End Namespace
