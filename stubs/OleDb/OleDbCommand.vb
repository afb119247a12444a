' Stand-in for System.Data.OleDb's command and data reader (Access engine): the Access SQL is
' translated (AccessSql) and run by SQLite through Mono.Data.Sqlite. As with Jet, the parameters are
' bound by position and their names are ignored.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Unlike the real OleDbCommand, CommandType and CommandTimeout are stored but never read, so
    ''' every text runs as a translated SQL statement and no timeout is passed on.
    ''' </summary>
    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _commandText As String = ""
        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection, transaction As OleDbTransaction)
            CommandText = cmdText
            _connection = connection
            _transaction = transaction
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(value As String)
                _commandText = If(value, "")
            End Set
        End Property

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

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                If _transaction IsNot Nothing AndAlso _transaction.Done Then _transaction = Nothing
                Return _transaction
            End Get
            Set(value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As DbTransaction)
                _transaction = DirectCast(value, OleDbTransaction)
            End Set
        End Property

        ''' <summary>
        ''' Does nothing; the real OleDbCommand asks the provider to stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing; the real OleDbCommand has the provider prepare the statement and throws if
        ''' the connection is not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Try
                    Return command.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw New OleDbException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Try
                    Return command.ExecuteScalar()
                Catch ex As SqliteException
                    Throw New OleDbException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        ''' <summary>
        ''' The behavior argument is ignored, so CloseConnection, SingleRow and SchemaOnly have no
        ''' effect and the reader always holds every row, unlike the real OleDbCommand.
        ''' </summary>
        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            Using command As SqliteCommand = ToSqlite()
                Try
                    Return New OleDbDataReader(command.ExecuteReader())
                Catch ex As SqliteException
                    Throw New OleDbException(ex.Message, ex)
                End Try
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' The SQLite command for this Access statement: the n-th placeholder gets the n-th parameter's
        ''' value whatever its name, and text given for a date column is read as a date, as Jet does.
        ''' </summary>
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing Then Throw New InvalidOperationException("Connection property has not been initialized.")
            Dim statement As AccessStatement = AccessSql.Translate(_commandText)
            If statement.SlotCount > _parameters.Count Then Throw New OleDbException("No value given for one or more required parameters.", Nothing)
            Dim command As New SqliteCommand(statement.Text, _connection.Inner)
            If Transaction IsNot Nothing Then command.Transaction = Transaction.Inner
            For slot = 0 To statement.SlotCount - 1
                Dim value As Object = _parameters(slot).BoundValue()
                Dim column As String = Nothing
                Dim asDate As Date
                If TypeOf value Is String AndAlso statement.SlotColumns.TryGetValue(slot, column) _
                    AndAlso _connection.IsDateColumn(column) AndAlso AccessSql.TextAsDate(CStr(value), asDate) Then
                    value = asDate
                End If
                command.Parameters.AddWithValue("@p" & slot, value)
            Next
            For d = 0 To statement.Dates.Count - 1
                command.Parameters.AddWithValue("@d" & d, statement.Dates(d))
            Next
            If statement.ChangesSchema Then _connection.ForgetColumns()
            Return command
        End Function
    End Class

    ''' <summary>Rows from the Access stand-in.</summary>
    Public NotInheritable Class OleDbDataReader
        Inherits SqliteBackedReader

        Friend Sub New(inner As SqliteDataReader)
            MyBase.New(inner)
        End Sub
    End Class

End Namespace
