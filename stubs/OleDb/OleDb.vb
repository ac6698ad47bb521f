' Stand-in for the Jet OLE DB provider's System.Data.OleDb classes (Mono's only throw). Compiled into
' the program, they hand the SQL on unchanged to a SQLite file through Mono.Data.Sqlite: the file the
' Jet connection string's Data Source names, created from productos.sql beside the program when it
' is missing. As Jet does, parameters bind by position whatever their names.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits Common.DbConnection

        Private connection As Mono.Data.Sqlite.SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String

        ''' <summary>The file the connection string names, |DataDirectory| read as Jet reads it.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New Common.DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}
                Dim dataDirectory = If(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), AppDomain.CurrentDomain.BaseDirectory)
                Dim file = CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory.TrimEnd("\"c, "/"c))
                Return file.Replace("\"c, IO.Path.DirectorySeparatorChar)
            End Get
        End Property

        Friend ReadOnly Property Sqlite As Mono.Data.Sqlite.SqliteConnection
            Get
                If connection Is Nothing Then Throw New InvalidOperationException("La conexión no está abierta.")
                Return connection
            End Get
        End Property

        Public Overrides Sub Open()
            If connection IsNot Nothing Then Throw New InvalidOperationException("La conexión ya está abierta.")
            Dim file = DataSource
            Dim script = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "productos.sql")
            ' Jet's provider fails on a missing file with an OleDbException, while this stub
            ' builds the file from the script instead, and throws FileNotFoundException only when
            ' the script is missing as well.
            Dim create = Not IO.File.Exists(file)
            If create AndAlso Not IO.File.Exists(script) Then
                Throw New IO.FileNotFoundException("No se encuentra la base de datos " & file & " ni " & script & " para crearla.", file)
            End If
            connection = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            connection.Open()
            If create Then
                Try
                    Using command As New Mono.Data.Sqlite.SqliteCommand(IO.File.ReadAllText(script), connection)
                        command.ExecuteNonQuery()
                    End Using
                Catch
                    ' If the script fails, the half-made file is closed and deleted, so the next
                    ' Open tries to create it again rather than opening an incomplete database.
                    Close()
                    IO.File.Delete(file)
                    Throw
                End Try
            End If
        End Sub

        Public Overrides Sub Close()
            If connection IsNot Nothing Then connection.Dispose()
            connection = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(connection Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As Common.DbTransaction
            ' The transaction handed back is Mono.Data.Sqlite's own object, not an
            ' OleDbTransaction as the real OleDbConnection gives.
            Return Sqlite.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits Common.DbCommand

        Private ReadOnly parameterList As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(commandText As String)
            Me.CommandText = commandText
        End Sub

        Public Sub New(commandText As String, connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Protected Overrides Property DbTransaction As Common.DbTransaction
        Public Shadows Property Connection As OleDbConnection

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return Connection
            End Get
            Set(value As Common.DbConnection)
                Connection = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return parameterList
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return parameterList
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' The same command for SQLite. The i-th parameter goes to the i-th marker of the SQL (? or a
        ''' name; a name used twice is one marker), whatever the parameter's own name.
        ''' </summary>
        Private Function ToSqlite() As Mono.Data.Sqlite.SqliteCommand
            ' Unlike the real OleDbCommand, CommandTimeout, CommandType and the Transaction set on
            ' the command play no part here: the text always runs as plain SQL on the connection's
            ' SQLite link.
            Dim command As New Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.Sqlite)
            Dim markers = ParameterMarkers(CommandText)
            If Parameters.Count <> markers.Count Then
                Throw New InvalidOperationException(String.Format("La consulta espera {0} parámetros y se dieron {1}.", markers.Count, Parameters.Count))
            End If
            For i = 0 To markers.Count - 1
                Dim value = Parameters(i).Value
                If value Is Nothing Then value = DBNull.Value
                ' Decimal goes as a number: SQLite would get it as text in the current culture.
                If TypeOf value Is Decimal Then value = CDbl(value)
                ' Mono.Data.Sqlite names a ? marker ";" and its place among the markers.
                command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter(If(markers(i), ";" & i), value))
            Next
            Return command
        End Function

        ''' <summary>The parameter markers of sql in order, skipping quoted text and names.</summary>
        Private Shared Function ParameterMarkers(sql As String) As List(Of String)
            Dim markers As New List(Of String)
            Dim i = 0
            Do While i < sql.Length
                Dim c = sql(i)
                If c = "'"c OrElse c = """"c OrElse c = "["c OrElse c = "`"c Then
                    i = sql.IndexOf(If(c = "["c, "]"c, c), i + 1)
                    If i < 0 Then Exit Do
                ElseIf c = "?"c Then
                    markers.Add(Nothing)
                ElseIf c = "@"c OrElse c = ":"c OrElse c = "$"c Then
                    Dim j = i + 1
                    Do While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                        j += 1
                    Loop
                    Dim name = sql.Substring(i, j - i)
                    If Not markers.Contains(name) Then markers.Add(name)
                    i = j - 1
                End If
                i += 1
            Loop
            Return markers
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ExecuteDbDataReader(CommandBehavior.Default))
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As Common.DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        ' SQLite runs a statement to its end; there is nothing to cancel or prepare ahead.
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub
    End Class

    ''' <summary>
    ''' The real OleDbDataReader derives from DbDataReader and reads column values; this one offers
    ''' only Read, Close and Dispose, the last only through IDisposable, as in a Using block.
    ''' </summary>
    Public NotInheritable Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly reader As Common.DbDataReader

        Friend Sub New(reader As Common.DbDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Sub Close()
            reader.Close()
        End Sub

        Private Sub Dispose() Implements IDisposable.Dispose
            reader.Dispose()
        End Sub
    End Class

    Public NotInheritable Class OleDbParameter
        Inherits Common.DbParameter

        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits Common.DbParameterCollection

        Private ReadOnly items As New List(Of Common.DbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter() With {.ParameterName = parameterName, .Value = value}
            items.Add(parameter)
            Return parameter
        End Function

        Public Overrides Function Add(value As Object) As Integer
            items.Add(DirectCast(value, Common.DbParameter))
            Return items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value In values
                Add(value)
            Next
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return items
            End Get
        End Property

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Function IndexOf(value As Object) As Integer
            Return items.IndexOf(TryCast(value, Common.DbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Function Contains(value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            items.Insert(index, DirectCast(value, Common.DbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            items.Remove(DirectCast(value, Common.DbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As Common.DbParameter)
            items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As Common.DbParameter)
            items(IndexOf(parameterName)) = value
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As Common.DbParameter
            Return items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As Common.DbParameter
            Return items(IndexOf(parameterName))
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            DirectCast(items, ICollection).CopyTo(array, index)
        End Sub
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        ''' <summary>Raised before each row is saved; OleDbCommandBuilder supplies missing commands here.</summary>
        Public Event RowUpdating As EventHandler(Of Common.RowUpdatingEventArgs)

        ''' <summary>
        ''' The real OleDbDataAdapter also has a parameterless constructor and one taking two
        ''' connection strings; here a select command, or its text and an OleDbConnection, must be
        ''' given.
        ''' </summary>
        Public Sub New(selectCommand As OleDbCommand)
            MyBase.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, selectConnection))
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return MyBase.SelectCommand
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Protected Overrides Sub OnRowUpdating(value As Common.RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, value)
        End Sub
    End Class

    ''' <summary>Gives an OleDbDataAdapter the insert, update and delete commands of its select.</summary>
    Public NotInheritable Class OleDbCommandBuilder
        Inherits Common.DbCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            QuotePrefix = "["
            QuoteSuffix = "]"
            DataAdapter = adapter
        End Sub

        Protected Overrides Sub SetRowUpdatingHandler(adapter As Common.DbDataAdapter)
            Dim oleDbAdapter = DirectCast(adapter, OleDbDataAdapter)
            If adapter Is DataAdapter Then
                RemoveHandler oleDbAdapter.RowUpdating, AddressOf OnRowUpdating
            Else
                AddHandler oleDbAdapter.RowUpdating, AddressOf OnRowUpdating
            End If
        End Sub

        Private Sub OnRowUpdating(sender As Object, e As Common.RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub

        Protected Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal
        End Function

        Protected Overrides Function GetParameterName(parameterName As String) As String
            Return parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "?"
        End Function

        ' SQLite takes any value in any column, so a parameter needs no type of its column.
        Protected Overrides Sub ApplyParameterInfo(parameter As Common.DbParameter, row As DataRow, statementType As StatementType, whereClause As Boolean)
        End Sub
    End Class
End Namespace
