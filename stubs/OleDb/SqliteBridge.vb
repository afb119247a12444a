' Stand-in plumbing shared by the OleDb (Access) and SqlClient (SQL Server) stand-ins: both hand their
' work to SQLite through Mono.Data.Sqlite. Here: the SQL tokenizer both translators use, opening a
' SQLite file, and the data reader, parameter and parameter collection both build on.
Imports System.Data.Common
Imports System.IO
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Enum SqlTokenKind
        Space
        Word        ' identifier or keyword
        Number
        Text        ' 'string literal'
        Bracket     ' [quoted name]
        Quoted      ' "..." (a string in Access SQL, a name in T-SQL)
        DateLiteral ' #...# (Access)
        Param       ' ? or @name
        Punct
    End Enum

    Friend Class SqlToken
        Public Kind As SqlTokenKind
        Public Text As String
        Public Slot As Integer = -1   ' for Param tokens: which bound value fills it

        Public Sub New(kind As SqlTokenKind, text As String)
            Me.Kind = kind
            Me.Text = text
        End Sub

        Public Function IsWord(ParamArray words() As String) As Boolean
            If Kind <> SqlTokenKind.Word Then Return False
            For Each w In words
                If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function

        Public Function IsPunct(p As String) As Boolean
            Return Kind = SqlTokenKind.Punct AndAlso Text = p
        End Function
    End Class

    ''' <summary>Splits SQL text into tokens without ever looking inside string literals.</summary>
    Friend Module SqlTokenizer

        Public Function Tokenize(sql As String, accessDialect As Boolean) As List(Of SqlToken)
            Dim list As New List(Of SqlToken)
            Dim i As Integer = 0
            Dim n As Integer = sql.Length
            While i < n
                Dim c As Char = sql(i)
                Dim start As Integer = i
                If Char.IsWhiteSpace(c) Then
                    While i < n AndAlso Char.IsWhiteSpace(sql(i)) : i += 1 : End While
                    list.Add(New SqlToken(SqlTokenKind.Space, sql.Substring(start, i - start)))
                ElseIf c = "'"c OrElse c = """"c Then
                    i += 1
                    While i < n
                        If sql(i) = c Then
                            If i + 1 < n AndAlso sql(i + 1) = c Then
                                i += 2
                                Continue While
                            End If
                            i += 1
                            Exit While
                        End If
                        i += 1
                    End While
                    list.Add(New SqlToken(If(c = "'"c, SqlTokenKind.Text, SqlTokenKind.Quoted), sql.Substring(start, i - start)))
                ElseIf c = "["c Then
                    Dim close As Integer = sql.IndexOf("]"c, i)
                    i = If(close < 0, n, close + 1)
                    list.Add(New SqlToken(SqlTokenKind.Bracket, sql.Substring(start, i - start)))
                ElseIf c = "#"c AndAlso accessDialect AndAlso sql.IndexOf("#"c, i + 1) > 0 Then
                    i = sql.IndexOf("#"c, i + 1) + 1
                    list.Add(New SqlToken(SqlTokenKind.DateLiteral, sql.Substring(start, i - start)))
                ElseIf c = "?"c Then
                    i += 1
                    list.Add(New SqlToken(SqlTokenKind.Param, "?"))
                ElseIf c = "@"c AndAlso i + 1 < n AndAlso IsNameChar(sql(i + 1)) Then
                    i += 1
                    While i < n AndAlso IsNameChar(sql(i)) : i += 1 : End While
                    list.Add(New SqlToken(SqlTokenKind.Param, sql.Substring(start, i - start)))
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                    While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                    list.Add(New SqlToken(SqlTokenKind.Number, sql.Substring(start, i - start)))
                ElseIf IsNameChar(c) Then
                    While i < n AndAlso IsNameChar(sql(i)) : i += 1 : End While
                    list.Add(New SqlToken(SqlTokenKind.Word, sql.Substring(start, i - start)))
                Else
                    Dim two As String = If(i + 1 < n, sql.Substring(i, 2), "")
                    If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" Then
                        i += 2
                    Else
                        i += 1
                    End If
                    list.Add(New SqlToken(SqlTokenKind.Punct, sql.Substring(start, i - start)))
                End If
            End While
            Return list
        End Function

        Private Function IsNameChar(c As Char) As Boolean
            Return Char.IsLetterOrDigit(c) OrElse c = "_"c
        End Function

        Public Function Join(tokens As IEnumerable(Of SqlToken)) As String
            Dim sb As New StringBuilder
            For Each t In tokens
                sb.Append(t.Text)
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Index of the next non-space token after i, or -1.</summary>
        Public Function NextSolid(tokens As List(Of SqlToken), i As Integer) As Integer
            For j = i + 1 To tokens.Count - 1
                If tokens(j).Kind <> SqlTokenKind.Space Then Return j
            Next
            Return -1
        End Function

        ''' <summary>Index of the previous non-space token before i, or -1.</summary>
        Public Function PrevSolid(tokens As List(Of SqlToken), i As Integer) As Integer
            For j = i - 1 To 0 Step -1
                If tokens(j).Kind <> SqlTokenKind.Space Then Return j
            Next
            Return -1
        End Function

        ''' <summary>Index of the parenthesis closing the one opened at index open.</summary>
        Public Function MatchingParen(tokens As List(Of SqlToken), open As Integer) As Integer
            Dim depth As Integer = 0
            For j = open To tokens.Count - 1
                If tokens(j).IsPunct("(") Then depth += 1
                If tokens(j).IsPunct(")") Then
                    depth -= 1
                    If depth = 0 Then Return j
                End If
            Next
            Return tokens.Count - 1
        End Function

        ''' <summary>Index of the first word (one of words) at the paren depth of index from, searching from there; -1 if none.</summary>
        Public Function FindWordAtDepth(tokens As List(Of SqlToken), from As Integer, ParamArray words() As String) As Integer
            Dim depth As Integer = 0
            For j = from To tokens.Count - 1
                If tokens(j).IsPunct("(") Then depth += 1
                If tokens(j).IsPunct(")") Then
                    depth -= 1
                    If depth < 0 Then Return -1
                End If
                If depth = 0 AndAlso tokens(j).IsWord(words) Then Return j
            Next
            Return -1
        End Function

        ''' <summary>Splits tokens(from..upto-1) at commas of the top level.</summary>
        Public Function SplitTopLevel(tokens As List(Of SqlToken), from As Integer, upto As Integer) As List(Of List(Of SqlToken))
            Dim parts As New List(Of List(Of SqlToken))
            Dim current As New List(Of SqlToken)
            Dim depth As Integer = 0
            For j = from To upto - 1
                Dim t = tokens(j)
                If t.IsPunct("(") Then depth += 1
                If t.IsPunct(")") Then depth -= 1
                If depth = 0 AndAlso t.IsPunct(",") Then
                    parts.Add(current)
                    current = New List(Of SqlToken)
                Else
                    current.Add(t)
                End If
            Next
            parts.Add(current)
            Return parts
        End Function

        Public Function Trimmed(part As List(Of SqlToken)) As List(Of SqlToken)
            Dim a As Integer = 0
            Dim b As Integer = part.Count - 1
            While a <= b AndAlso part(a).Kind = SqlTokenKind.Space : a += 1 : End While
            While b >= a AndAlso part(b).Kind = SqlTokenKind.Space : b -= 1 : End While
            Return part.GetRange(a, b - a + 1)
        End Function

        Public Function Tok(kind As SqlTokenKind, text As String) As SqlToken
            Return New SqlToken(kind, text)
        End Function

    End Module

    ''' <summary>Opens the SQLite file behind a stand-in connection.</summary>
    Friend Module SqliteFiles

        ''' <summary>
        ''' A backslash path as Windows code writes it, on this machine's file system: separators
        ''' turned round and, when the exact name is not there, a file whose name differs only in
        ''' case (native SQLite does not see MONO_IOMAP).
        ''' </summary>
        Public Function LocalPath(path As String) As String
            If IO.Path.DirectorySeparatorChar = "/"c Then path = path.Replace("\"c, "/"c)
            If Not File.Exists(path) Then
                Dim dir As String = IO.Path.GetDirectoryName(IO.Path.GetFullPath(path))
                If Directory.Exists(dir) Then
                    For Each f In Directory.GetFiles(dir)
                        If String.Equals(IO.Path.GetFileName(f), IO.Path.GetFileName(path), StringComparison.OrdinalIgnoreCase) Then Return f
                    Next
                End If
            End If
            Return path
        End Function

        Public Function Open(path As String) As SqliteConnection
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = path
            builder.FailIfMissing = True
            ' Write-ahead logging lets one connection write while another still has a reader
            ' open, as the Access engine allows.
            Dim connection As New SqliteConnection(builder.ToString() & ";Journal Mode=WAL")
            connection.Open()
            Return connection
        End Function
    End Module

    ''' <summary>
    ''' The data reader of both stand-ins: Mono's SQLite reader underneath, the values typed from the
    ''' declared column types (YESNO/BIT Boolean, DATETIME DateTime, CURRENCY/MONEY Decimal).
    ''' Closing it also ends the command underneath and, when asked, the connection.
    ''' </summary>
    Public MustInherit Class SqliteBackedReader
        Inherits DbDataReader

        Private ReadOnly _inner As SqliteDataReader
        Private ReadOnly _command As SqliteCommand

        Friend Sub New(inner As SqliteDataReader, command As SqliteCommand)
            _inner = inner
            _command = command
        End Sub

        ''' <summary>How the stand-in reports an engine error to the program.</summary>
        Protected MustOverride Function EngineError(ex As Exception) As Exception

        ''' <summary>Called once the reader is closed.</summary>
        Protected Overridable Sub OnClosed()
        End Sub

        Public Overrides Function Read() As Boolean
            Try
                Return _inner.Read()
            Catch ex As SqliteException
                Throw EngineError(ex)
            End Try
        End Function

        Public Overrides Function NextResult() As Boolean
            Try
                Return _inner.NextResult()
            Catch ex As SqliteException
                Throw EngineError(ex)
            End Try
        End Function

        Public Overrides Sub Close()
            If _inner.IsClosed Then Return
            _inner.Close()
            _command.Dispose()
            OnClosed()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _inner.IsClosed
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return _inner.GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return _inner.GetValue(_inner.GetOrdinal(name))
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return _inner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _inner.RecordsAffected
            End Get
        End Property

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return _inner.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return _inner.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return _inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return _inner.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return _inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return _inner.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return _inner.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return _inner.GetDouble(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return _inner.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return _inner.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return _inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return _inner.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return _inner.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return _inner.GetInt64(ordinal)
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return _inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return _inner.GetSchemaTable()
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return _inner.GetString(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return _inner.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Return _inner.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return _inner.IsDBNull(ordinal)
        End Function
    End Class

    ''' <summary>A parameter of either stand-in: a name, a value, and what DbDataAdapter.Update fills it from.</summary>
    Public MustInherit Class SqliteBackedParameter
        Inherits DbParameter

        Private _name As String = ""
        Private _sourceColumn As String = ""

        Public Overrides Property DbType As DbType = DbType.Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub

        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input

        Public Overrides Property IsNullable As Boolean

        Public Overrides Property ParameterName As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Overrides Property Size As Integer

        Public Overrides Property SourceColumn As String
            Get
                Return _sourceColumn
            End Get
            Set(value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current

        Public Overrides Property Value As Object

        ''' <summary>The value as SQLite gets it (Nothing is Null).</summary>
        Friend Overridable Function BoundValue() As Object
            If Value Is Nothing Then Return DBNull.Value
            Return Value
        End Function
    End Class

    ''' <summary>The parameters of a stand-in command, in the order they were added.</summary>
    Public MustInherit Class SqliteBackedParameterCollection(Of TParameter As SqliteBackedParameter)
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of TParameter)

        Public Overloads Function Add(parameter As TParameter) As TParameter
            _items.Add(parameter)
            Return parameter
        End Function

        Public Overrides Function Add(value As Object) As Integer
            Add(DirectCast(value, TParameter))
            Return _items.Count - 1
        End Function

        Default Public Shadows Property Item(index As Integer) As TParameter
            Get
                Return _items(index)
            End Get
            Set(value As TParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(name As String) As TParameter
            Get
                Return _items(IndexOf(name))
            End Get
            Set(value As TParameter)
                _items(IndexOf(name)) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Sub AddRange(values As Array)
            For Each value In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, TParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            DirectCast(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, TParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, DirectCast(value, TParameter))
        End Sub

        Public Overrides ReadOnly Property IsFixedSize As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsSynchronized As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Sub Remove(value As Object)
            _items.Remove(DirectCast(value, TParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = DirectCast(value, TParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOf(parameterName)) = DirectCast(value, TParameter)
        End Sub
    End Class

End Namespace
