' Stand-in for System.Data.SqlClient and the online SQL Server, which this machine cannot reach:
' each catalog of a connection string (Initial Catalog / Database) is a SQLite file <catalog>.db,
' worked on through Mono.Data.Sqlite, in the folder named by the environment variable
' EGRAMSEVAK_ONLINE_DB_DIR (else OnlineDB beside the program). A catalog file that does not exist yet
' is made with the online tables (OnlineSchema). The server name, user and password are not used.
' Parameters are bound by name, as SqlClient does; T-SQL's OUTPUT INSERTED.x becomes RETURNING x.
Imports Mono.Data.Sqlite
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.IO
Imports System.Linq

Namespace Global.System.Data.SqlClient

    ''' <summary>
    ''' Each statement reaches SQLite only through SqlCommand.ToSqlite. It runs on its connection's
    ''' Inner SQLite connection, which must be open or it throws, and on the transaction's Inner
    ''' transaction when one is set. Readers, parameters and the parameter collection take their
    ''' behavior from shared SQLite-backed base classes.
    ''' </summary>
    Public NotInheritable Class SqlConnection
        Inherits DbConnection

        ''' <summary>The setting: the folder that holds the online catalogs' files.</summary>
        Friend Const FolderSetting As String = "EGRAMSEVAK_ONLINE_DB_DIR"

        Private _connectionString As String = ""
        Private _inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = If(connectionString, "")
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                If State <> ConnectionState.Closed Then Throw New InvalidOperationException("Not allowed to change the 'ConnectionString' property. The connection's current state is open.")
                _connectionString = If(value, "")
            End Set
        End Property

        Private Function Setting(ParamArray keys() As String) As String
            For Each part In _connectionString.Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 AndAlso keys.Any(Function(k) String.Equals(part.Substring(0, eq).Trim(), k, StringComparison.OrdinalIgnoreCase)) Then Return part.Substring(eq + 1).Trim()
            Next
            Return ""
        End Function

        Public Overrides ReadOnly Property Database As String
            Get
                Dim catalog As String = Setting("Initial Catalog", "Database")
                Return If(catalog = "", "master", catalog)
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Setting("Data Source", "Server")
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' This gives the SQLite library's version, where SqlClient gives the SQL Server
                ' version string.
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If _inner Is Nothing OrElse _inner.State <> ConnectionState.Open Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        ''' <summary>Opens the catalog's file, making it with the online tables the first time.</summary>
        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim folder As String = Environment.GetEnvironmentVariable(FolderSetting)
            If String.IsNullOrEmpty(folder) Then folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "OnlineDB")
            Directory.CreateDirectory(folder)
            Dim file As String = Path.Combine(folder, Path.GetFileName(Database) & ".db")
            If Not IO.File.Exists(file) Then
                Dim building As String = file & ".new"
                IO.File.Delete(building)
                Using create As New SqliteConnection(New SqliteConnectionStringBuilder() With {.DataSource = building}.ToString())
                    create.Open()
                    Using script As New SqliteCommand(OnlineSchema.Script, create)
                        script.ExecuteNonQuery()
                    End Using
                End Using
                If Not IO.File.Exists(file) Then IO.File.Move(building, file)
            End If
            _inner = SqliteFiles.Open(file)
        End Sub

        Public Overrides Sub Close()
            If _inner IsNot Nothing Then
                _inner.Dispose()
                _inner = Nothing
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Shadows Function BeginTransaction() As SqlTransaction
            Return New SqlTransaction(Me, Inner.BeginTransaction())
        End Function

        ''' <summary>
        ''' The isolation level is ignored here, whereas SqlClient starts the transaction at the
        ''' level asked for.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction()
        End Function

        ''' <summary>
        ''' This always throws here, whereas SqlClient switches an open connection to the named
        ''' database.
        ''' </summary>
        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function CreateCommand() As SqlCommand
            Return New SqlCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                If State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection's current state is closed.")
                Return _inner
            End Get
        End Property
    End Class

    Public NotInheritable Class SqlTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As SqlConnection
        Friend ReadOnly Inner As SqliteTransaction
        Friend Done As Boolean

        Friend Sub New(connection As SqlConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Public Shadows ReadOnly Property Connection As SqlConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Done = True
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Done = True
            Inner.Rollback()
        End Sub

        ''' <summary>A transaction disposed without Commit is rolled back.</summary>
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso Not Done AndAlso _connection.State = ConnectionState.Open Then Inner.Dispose()
            Done = True
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public NotInheritable Class SqlCommand
        Inherits DbCommand

        Private _commandText As String = ""
        Private _connection As SqlConnection
        Private _transaction As SqlTransaction
        Private ReadOnly _parameters As New SqlParameterCollection()
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As SqlConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(value As String)
                _commandText = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' The timeout is kept but never applied here, so a statement runs as long as it takes.
        ''' SqlClient stops it with a timeout error after this many seconds, 30 by default.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30

        Public Overrides Property CommandType As CommandType = CommandType.Text

        Public Overrides Property DesignTimeVisible As Boolean = True

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        Public Shadows Property Connection As SqlConnection
            Get
                Return _connection
            End Get
            Set(value As SqlConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = DirectCast(value, SqlConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Shadows Property Transaction As SqlTransaction
            Get
                If _transaction IsNot Nothing AndAlso _transaction.Done Then _transaction = Nothing
                Return _transaction
            End Get
            Set(value As SqlTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As DbTransaction)
                _transaction = DirectCast(value, SqlTransaction)
            End Set
        End Property

        ''' <summary>
        ''' This does nothing here, whereas SqlClient asks the server to stop the running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As SqlDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        ''' <summary>
        ''' The behavior is ignored here, so CloseConnection, SingleRow and the other flags have no
        ''' effect, unlike SqlClient.
        ''' </summary>
        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As SqlDataReader
            Using command As SqliteCommand = ToSqlite()
                Return New SqlDataReader(command.ExecuteReader())
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' The SQLite command for this T-SQL statement: each @name gets the value of the parameter of
        ''' that name (an @name with no parameter is an error, as on the server), and
        ''' OUTPUT INSERTED.col before VALUES becomes RETURNING col.
        ''' </summary>
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing Then Throw New InvalidOperationException("Connection property has not been initialized.")
            Dim t As List(Of SqlToken) = SqlTokenizer.Tokenize(_commandText, False)
            Dim used As New List(Of Integer)
            For Each tk In t
                If tk.Kind <> SqlTokenKind.Param OrElse tk.Text = "?" Then Continue For
                Dim name As String = tk.Text
                Dim index As Integer = _parameters.IndexOf(name)
                If index < 0 Then index = _parameters.IndexOf(name.Substring(1))
                ' SqlClient reports this as a SqlException from the server when the command runs,
                ' not as an InvalidOperationException.
                If index < 0 Then Throw New InvalidOperationException("Must declare the scalar variable """ & name & """.")
                tk.Text = "@p" & index
                If Not used.Contains(index) Then used.Add(index)
            Next
            Dim output As Integer = SqlTokenizer.FindWordAtDepth(t, 0, "OUTPUT")
            If output >= 0 Then
                Dim values As Integer = SqlTokenizer.FindWordAtDepth(t, output + 1, "VALUES", "SELECT", "DEFAULT")
                If values < 0 Then values = t.Count
                Dim columns As New List(Of String)
                For Each item In SqlTokenizer.SplitTopLevel(t, output + 1, values)
                    Dim solid = SqlTokenizer.Trimmed(item)
                    columns.Add(solid(solid.Count - 1).Text)
                Next
                For j = output To values - 1
                    t(j).Text = ""
                Next
                t(output).Text = " "
                While t.Count > 0 AndAlso (t(t.Count - 1).Kind = SqlTokenKind.Space OrElse t(t.Count - 1).IsPunct(";"))
                    t.RemoveAt(t.Count - 1)
                End While
                t.Add(SqlTokenizer.Tok(SqlTokenKind.Word, " RETURNING " & String.Join(", ", columns)))
            End If

            Dim command As New SqliteCommand(SqlTokenizer.Join(t), _connection.Inner)
            ' Nothing here checks that a command on a connection with an open transaction is given
            ' that transaction. SqlClient throws in that case, while here the command still runs
            ' on the one SQLite connection.
            If Transaction IsNot Nothing Then command.Transaction = Transaction.Inner
            For Each index In used
                command.Parameters.AddWithValue("@p" & index, _parameters(index).BoundValue())
            Next
            Return command
        End Function
    End Class

    ''' <summary>Rows from the SQL Server stand-in.</summary>
    Public NotInheritable Class SqlDataReader
        Inherits SqliteBackedReader

        Friend Sub New(inner As SqliteDataReader)
            MyBase.New(inner)
        End Sub
    End Class

    Public NotInheritable Class SqlParameter
        Inherits SqliteBackedParameter

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub
    End Class

    Public NotInheritable Class SqlParameterCollection
        Inherits SqliteBackedParameterCollection(Of SqlParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As SqlParameter
            Return Add(New SqlParameter(parameterName, value))
        End Function
    End Class

End Namespace
