' Stand-in for System.Data.OleDb with the Access engine (Provider=Microsoft.ACE.OLEDB.12.0 / Jet),
' which Mono does not implement: the connection opens the Data Source file as a SQLite database
' through Mono.Data.Sqlite. |DataDirectory| is AppDomain data "DataDirectory" when set, else the
' program's folder; a database password is not used.
Imports Mono.Data.Sqlite
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.IO
Imports System.Linq

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Of the connection string only Data Source is read, so Provider, password and any other
    ''' keyword have no effect here, unlike the real OleDbConnection.
    ''' </summary>
    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _inner As SqliteConnection
        Private _dateColumns As HashSet(Of String)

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

        ''' <summary>The database file named by Data Source.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim source As String = ""
                For Each part In _connectionString.Split(";"c)
                    Dim eq As Integer = part.IndexOf("="c)
                    If eq > 0 AndAlso String.Equals(part.Substring(0, eq).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                        source = part.Substring(eq + 1).Trim().Trim(""""c)
                    End If
                Next
                Const dataDirectory As String = "|DataDirectory|"
                If source.StartsWith(dataDirectory, StringComparison.OrdinalIgnoreCase) Then
                    Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                    source = Path.Combine(folder, source.Substring(dataDirectory.Length).TrimStart("\"c, "/"c))
                End If
                Return source
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If _inner Is Nothing OrElse _inner.State <> ConnectionState.Open Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim file As String = SqliteFiles.LocalPath(DataSource)
            If Not IO.File.Exists(file) Then Throw New OleDbException("Could not find file '" & file & "'.", Nothing)
            Try
                _inner = SqliteFiles.Open(file)
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
            _dateColumns = Nothing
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

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        ''' <summary>
        ''' The isolation level asked for is ignored; the real OleDbConnection passes it to the
        ''' provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction()
        End Function

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        ''' <summary>Schema collections as Mono.Data.Sqlite gives them (restrictions: catalog, schema, table, column).</summary>
        Public Overrides Function GetSchema(collectionName As String, restrictionValues() As String) As DataTable
            Return Inner.GetSchema(collectionName, restrictionValues)
        End Function

        ''' <summary>
        ''' Columns: as GetSchema("Columns"). Tables: TABLE_NAME and TABLE_TYPE, the type named as Jet
        ''' names it (TABLE, VIEW, SYSTEM TABLE) and filtered by the fourth restriction.
        ''' </summary>
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions() As Object) As DataTable
            Dim names() As String = Nothing
            If restrictions IsNot Nothing Then names = restrictions.Select(Function(r) If(r Is Nothing, Nothing, r.ToString())).ToArray()
            If schema = OleDbSchemaGuid.Columns Then Return GetSchema("Columns", names)
            ' Only the Columns and Tables GUIDs are served and any other throws
            ' NotSupportedException, whereas the real method supports many more; the Columns rows
            ' have Mono.Data.Sqlite's columns, not OLE DB's.
            If schema <> OleDbSchemaGuid.Tables Then Throw New NotSupportedException("Schema " & schema.ToString())
            Dim kind As String = If(names IsNot Nothing AndAlso names.Length > 3, names(3), Nothing)
            If names IsNot Nothing AndAlso names.Length > 3 Then names = names.Take(3).ToArray()
            Dim tables As DataTable = GetSchema("Tables", names)
            For Each row As DataRow In tables.Rows.Cast(Of DataRow)().ToList()
                row("TABLE_TYPE") = row("TABLE_TYPE").ToString().ToUpperInvariant().Replace("_", " ")
                If kind IsNot Nothing AndAlso Not String.Equals(CStr(row("TABLE_TYPE")), kind, StringComparison.OrdinalIgnoreCase) Then row.Delete()
            Next
            tables.AcceptChanges()
            Return tables
        End Function

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                If State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection's current state is closed.")
                Return _inner
            End Get
        End Property

        ''' <summary>Whether a column of that name holds dates (declared DATETIME/DATE).</summary>
        Friend Function IsDateColumn(name As String) As Boolean
            If _dateColumns Is Nothing Then
                _dateColumns = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                For Each row As DataRow In Inner.GetSchema("Columns").Rows
                    Dim type As String = row("DATA_TYPE").ToString().ToUpperInvariant()
                    If type.Contains("DATE") OrElse type.Contains("TIME") Then _dateColumns.Add(CStr(row("COLUMN_NAME")))
                Next
            End If
            Return _dateColumns.Contains(name)
        End Function

        Friend Sub ForgetColumns()
            _dateColumns = Nothing
        End Sub
    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction
        ''' <summary>Committed or rolled back: commands that still name it run without it.</summary>
        Friend Done As Boolean

        Friend Sub New(connection As OleDbConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Public Shadows ReadOnly Property Connection As OleDbConnection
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
            Try
                Inner.Commit()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        Public Overrides Sub Rollback()
            Done = True
            Try
                Inner.Rollback()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>A transaction disposed without Commit is rolled back.</summary>
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso Not Done AndAlso _connection.State = ConnectionState.Open Then Inner.Dispose()
            Done = True
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>An error the engine reports (any SQLite error, a missing file, a value not given).</summary>
    Public NotInheritable Class OleDbException
        Inherits DbException

        ''' <summary>
        ''' Holds only a message and an inner exception: the real OleDbException also has an Errors
        ''' collection, and SQLite errors keep SQLite's wording rather than the Access engine's.
        ''' </summary>
        Friend Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    ''' <summary>
    ''' Only two of the real class's schema GUIDs are defined.
    ''' </summary>
    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Columns As New Guid("c8b52214-5cf3-11ce-ade5-00aa0044773d")
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

End Namespace
