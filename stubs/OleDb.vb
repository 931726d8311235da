' Stand-in for the System.Data.OleDb classes of the Access database engine (OLE DB provider
' Microsoft.ACE.OLEDB.12.0), which Mono does not implement ("OleDb is not implemented"). Only the
' members the program calls are here. They hand every call on to SQLite through Mono.Data.Sqlite:
' a database file keeps its .mdb/.accdb name and holds SQLite inside (schema in src/Data/*.sql).
' Kept from Access: opening a file that does not exist fails; "?" parameters bind by position;
' Yes/No columns read back as Boolean, dates as Date, whole numbers as Integer; text compares
' without case (the schema declares it so). A reader takes all its rows at ExecuteReader, so
' another connection may write to the same file while the reader is still open.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Private mConnectionString As String
        Private mSqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            mConnectionString = connectionString
        End Sub

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                Return mSqlite
            End Get
        End Property

        ''' <summary>
        ''' The file named by "Data Source=" in an OLE DB connection string, with the Windows
        ''' separators the program builds its paths with turned into "/".
        ''' </summary>
        Friend Shared Function DataSourceOf(ByVal connectionString As String) As String
            For Each part As String In Split(If(connectionString, ""), ";")
                Dim i As Integer = InStr(part, "=")
                If i > 0 AndAlso String.Equals(Trim(Left(part, i - 1)), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                    Return Trim(Mid(part, i + 1)).Trim(""""c, "'"c).Replace("\"c, "/"c)
                End If
            Next
            Return ""
        End Function

        Public Sub Open()
            If mSqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim path As String = DataSourceOf(mConnectionString)
            ' Access never makes a database by opening it.
            If path = "" OrElse Not File.Exists(path) Then
                Throw New FileNotFoundException("Could not find file '" & path & "'.", path)
            End If
            Dim builder As New SqliteConnectionStringBuilder
            builder.DataSource = path
            builder.FailIfMissing = True
            builder.DefaultTimeout = 30
            Dim cn As New SqliteConnection(builder.ConnectionString)
            Try
                cn.Open()
                Dim cmd As SqliteCommand = cn.CreateCommand()
                ' Waits for a lock held by another connection instead of failing at once, and fails
                ' here, as Access does, when the file is not a database.
                cmd.CommandText = "PRAGMA busy_timeout = 30000"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "SELECT count(*) FROM sqlite_master"
                cmd.ExecuteScalar()
                cmd.Dispose()
            Catch
                cn.Dispose()
                Throw
            End Try
            mSqlite = cn
        End Sub

        Public Sub Close()
            If mSqlite IsNot Nothing Then
                mSqlite.Dispose()
                mSqlite = Nothing
            End If
        End Sub

        Public Sub Dispose()
            Close()
        End Sub

    End Class

    Public Class OleDbParameter

        Public Property ParameterName As String
        Public Property Value As Object

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.ParameterName = name
            Me.Value = value
        End Sub

    End Class

    Public Class OleDbParameterCollection

        Private ReadOnly mItems As New List(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter(parameterName, value)
            mItems.Add(p)
            Return p
        End Function

        Public Sub Clear()
            mItems.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return mItems(index)
            End Get
        End Property

    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly mParameters As New OleDbParameterCollection

        Public Property Connection As OleDbConnection
        Public Property CommandText As String

        Public ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = MakeCommand("ExecuteNonQuery")
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Dim rdr As OleDbDataReader = ExecuteReader()
            If rdr.Read() Then Return rdr(0)
            Return Nothing
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Using cmd As SqliteCommand = MakeCommand("ExecuteReader")
                Using rdr As SqliteDataReader = cmd.ExecuteReader()
                    Return New OleDbDataReader(rdr)
                End Using
            End Using
        End Function

        ''' <summary>
        ''' The SQLite command for CommandText: each "?" outside quotes becomes @p1, @p2, ... and
        ''' takes the parameter at the same position, as OLE DB binds them.
        ''' </summary>
        Private Function MakeCommand(ByVal caller As String) As SqliteCommand
            If Connection Is Nothing OrElse Connection.Sqlite Is Nothing Then
                Throw New InvalidOperationException(caller & " requires an open and available Connection. The connection's current state is closed.")
            End If
            Dim sql As New StringBuilder
            Dim quote As Char = Nothing
            Dim count As Integer = 0
            For Each ch As Char In If(CommandText, "")
                If quote <> Nothing Then
                    If ch = quote Then quote = Nothing
                    sql.Append(ch)
                ElseIf ch = "'"c OrElse ch = """"c Then
                    quote = ch
                    sql.Append(ch)
                ElseIf ch = "?"c Then
                    count += 1
                    sql.Append("@p" & count)
                Else
                    sql.Append(ch)
                End If
            Next
            If mParameters.Count < count Then
                Throw New InvalidOperationException("No value given for one or more required parameters.")
            End If
            Dim cmd As SqliteCommand = Connection.Sqlite.CreateCommand()
            cmd.CommandText = sql.ToString()
            For i As Integer = 1 To count
                cmd.Parameters.AddWithValue("@p" & i, ToSqlite(mParameters(i - 1).Value))
            Next
            Return cmd
        End Function

        ' Yes/No as Access stores it (-1/0), dates as ISO text that the DATETIME columns read back.
        Private Shared Function ToSqlite(ByVal value As Object) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is Boolean Then Return If(CBool(value), -1, 0)
            If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            Return value
        End Function

        ' Each Execute call makes and frees its own SQLite command, so nothing is held here.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    Public Class OleDbDataReader

        Private ReadOnly mNames As String()
        Private ReadOnly mRows As New List(Of Object())
        Private mRow As Integer = -1
        Private mClosed As Boolean

        ''' <summary>
        ''' Reads every row at once, typed by the columns' declared types: YESNO as Boolean (never
        ''' null, as in Access), DATETIME as Date, whole numbers as Integer, text as String.
        ''' </summary>
        Friend Sub New(ByVal rdr As SqliteDataReader)
            Dim n As Integer = rdr.FieldCount
            ReDim mNames(n - 1)
            Dim yesNo(n - 1) As Boolean
            For i As Integer = 0 To n - 1
                mNames(i) = rdr.GetName(i)
                yesNo(i) = (UCase(rdr.GetDataTypeName(i)) = "YESNO")
            Next
            While rdr.Read()
                Dim values(n - 1) As Object
                For i As Integer = 0 To n - 1
                    Dim v As Object = rdr.GetValue(i)
                    If yesNo(i) Then
                        v = Not IsDBNull(v) AndAlso CBool(v)
                    ElseIf TypeOf v Is Long AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue Then
                        v = CInt(v)
                    End If
                    values(i) = v
                Next
                mRows.Add(values)
            End While
        End Sub

        Public Function Read() As Boolean
            If mClosed Then Throw New InvalidOperationException("Invalid attempt to call Read when reader is closed.")
            If mRow < mRows.Count Then mRow += 1
            Return mRow < mRows.Count
        End Function

        Public ReadOnly Property HasRows As Boolean
            Get
                Return mRows.Count > 0
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                If mClosed OrElse mRow < 0 OrElse mRow >= mRows.Count Then
                    Throw New InvalidOperationException("No data exists for the row/column.")
                End If
                Return mRows(mRow)(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                For i As Integer = 0 To mNames.Length - 1
                    If String.Equals(mNames(i), name, StringComparison.OrdinalIgnoreCase) Then Return Item(i)
                Next
                Throw New IndexOutOfRangeException(name)
            End Get
        End Property

        Public Sub Close()
            mClosed = True
        End Sub

    End Class

End Namespace
