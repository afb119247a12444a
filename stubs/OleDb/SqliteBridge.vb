' Stand-in plumbing shared by the OleDb (Access) and SqlClient (SQL Server) stand-ins: both hand their
' work to SQLite through Mono.Data.Sqlite. Here: the SQL tokenizer both translators use, opening a
' SQLite file, and the data reader, parameter and parameter collection both build on.
Imports Mono.Data.Sqlite
Imports System.Collections
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.IO
Imports System.Text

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
    Friend NotInheritable Class SqlTokenizer

        Public Shared Function Tokenize(sql As String, accessDialect As Boolean) As List(Of SqlToken)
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

        Private Shared Function IsNameChar(c As Char) As Boolean
            Return Char.IsLetterOrDigit(c) OrElse c = "_"c
        End Function

        Public Shared Function Join(tokens As IEnumerable(Of SqlToken)) As String
            Dim sb As New StringBuilder
            For Each t In tokens
                sb.Append(t.Text)
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Index of the next non-space token after i, or -1.</summary>
        Public Shared Function NextSolid(tokens As List(Of SqlToken), i As Integer) As Integer
            For j = i + 1 To tokens.Count - 1
                If tokens(j).Kind <> SqlTokenKind.Space Then Return j
            Next
            Return -1
        End Function

        ''' <summary>Index of the previous non-space token before i, or -1.</summary>
        Public Shared Function PrevSolid(tokens As List(Of SqlToken), i As Integer) As Integer
            For j = i - 1 To 0 Step -1
                If tokens(j).Kind <> SqlTokenKind.Space Then Return j
            Next
            Return -1
        End Function

        ''' <summary>Index of the parenthesis closing the one opened at index open.</summary>
        Public Shared Function MatchingParen(tokens As List(Of SqlToken), open As Integer) As Integer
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
        Public Shared Function FindWordAtDepth(tokens As List(Of SqlToken), from As Integer, ParamArray words() As String) As Integer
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
        Public Shared Function SplitTopLevel(tokens As List(Of SqlToken), from As Integer, upto As Integer) As List(Of List(Of SqlToken))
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

        Public Shared Function Trimmed(part As List(Of SqlToken)) As List(Of SqlToken)
            Dim a As Integer = 0
            Dim b As Integer = part.Count - 1
            While a <= b AndAlso part(a).Kind = SqlTokenKind.Space : a += 1 : End While
            While b >= a AndAlso part(b).Kind = SqlTokenKind.Space : b -= 1 : End While
            Return part.GetRange(a, b - a + 1)
        End Function

        Public Shared Function Tok(kind As SqlTokenKind, text As String) As SqlToken
            Return New SqlToken(kind, text)
        End Function

    End Class

    ''' <summary>Opens the SQLite file behind a stand-in connection.</summary>
    Friend NotInheritable Class SqliteFiles

        ''' <summary>
        ''' A backslash path as Windows code writes it, on this machine's file system: separators
        ''' turned round and, when the exact name is not there, a file whose name differs only in
        ''' case (native SQLite does not see MONO_IOMAP).
        ''' </summary>
        Public Shared Function LocalPath(path As String) As String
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

        Public Shared Function Open(path As String) As SqliteConnection
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = path
            builder.FailIfMissing = True
            ' Write-ahead logging lets one connection write while another still has a reader
            ' open, as the Access engine allows.
            Dim connection As New SqliteConnection(builder.ToString() & ";Journal Mode=WAL")
            connection.Open()
            Return connection
        End Function
    End Class

    ''' <summary>
    ''' The data reader of both stand-ins: the rows of Mono's SQLite reader, typed from the declared
    ''' column types (YESNO/BIT Boolean, DATETIME DateTime, CURRENCY/MONEY Decimal). They are read in
    ''' full when the command runs, so a reader the program leaves open holds no lock on the file
    ''' (Access lets other connections write meanwhile).
    ''' </summary>
    Public MustInherit Class SqliteBackedReader
        Inherits DbDataReader

        Private ReadOnly _names() As String
        Private ReadOnly _types() As Type
        Private ReadOnly _typeNames() As String
        Private ReadOnly _rows As New List(Of Object())
        Private ReadOnly _recordsAffected As Integer
        Private _position As Integer = -1
        Private _closed As Boolean

        Friend Sub New(inner As SqliteDataReader)
            Try
                Dim count As Integer = inner.FieldCount
                ReDim _names(count - 1)
                ReDim _types(count - 1)
                ReDim _typeNames(count - 1)
                For i = 0 To count - 1
                    _names(i) = inner.GetName(i)
                    _types(i) = inner.GetFieldType(i)
                    _typeNames(i) = inner.GetDataTypeName(i)
                Next
                While inner.Read()
                    Dim values(count - 1) As Object
                    inner.GetValues(values)
                    _rows.Add(values)
                End While
                _recordsAffected = inner.RecordsAffected
            Finally
                inner.Close()
            End Try
        End Sub

        Public Overrides Function Read() As Boolean
            If _position < _rows.Count Then _position += 1
            Return _position < _rows.Count
        End Function

        Public Overrides Function NextResult() As Boolean
            ' Only the first result set is kept, so later SELECTs in a batch are never seen,
            ' unlike SqlDataReader, which moves on to them.
            Return False
        End Function

        Public Overrides Sub Close()
            ' Only marks the reader closed: Read and the getters still work afterwards, where the
            ' real readers throw InvalidOperationException, and the connection is never closed
            ' with it.
            _closed = True
        End Sub

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _closed
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _names.Length
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _rows.Count > 0
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _recordsAffected
            End Get
        End Property

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _names(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Dim i As Integer = Array.IndexOf(_names, name)
            If i < 0 Then i = Array.FindIndex(_names, Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return _types(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _typeNames(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            If _position < 0 OrElse _position >= _rows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
            Return _rows(_position)(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, _names.Length)
            For i = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return TypeOf GetValue(ordinal) Is DBNull
        End Function

        ''' <summary>
        ''' Each typed getter converts with Convert, so a value of another type is converted where
        ''' the real readers throw InvalidCastException; for example GetInt32 on a Double 2.7 gives
        ''' 3.
        ''' </summary>
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Dim data() As Byte = DirectCast(GetValue(ordinal), Byte())
            If buffer Is Nothing Then Return data.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, data.Length - dataOffset)))
            Array.Copy(data, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Dim data As String = GetString(ordinal)
            If buffer Is Nothing Then Return data.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, data.Length - dataOffset)))
            data.CopyTo(CInt(dataOffset), buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Dim value As Object = GetValue(ordinal)
            Return If(TypeOf value Is Guid, DirectCast(value, Guid), New Guid(value.ToString()))
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        ''' <summary>
        ''' Convert.ToString turns DBNull into an empty string, whereas the real readers throw on a
        ''' null field.
        ''' </summary>
        Public Overrides Function GetString(ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal))
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        ''' <summary>Name, position and type of each column (no keys are told), for DataTable.Load.</summary>
        Public Overrides Function GetSchemaTable() As DataTable
            ' Every column is reported nullable, not a key, not unique and with size -1, and
            ' columns the real readers add, such as BaseTableName and BaseColumnName, are absent.
            Dim table As New DataTable("SchemaTable")
            table.Columns.Add(SchemaTableColumn.ColumnName, GetType(String))
            table.Columns.Add(SchemaTableColumn.ColumnOrdinal, GetType(Integer))
            table.Columns.Add(SchemaTableColumn.ColumnSize, GetType(Integer))
            table.Columns.Add(SchemaTableColumn.DataType, GetType(Type))
            table.Columns.Add(SchemaTableColumn.AllowDBNull, GetType(Boolean))
            table.Columns.Add(SchemaTableColumn.IsKey, GetType(Boolean))
            table.Columns.Add(SchemaTableColumn.IsUnique, GetType(Boolean))
            For i = 0 To _names.Length - 1
                table.Rows.Add(_names(i), i, -1, _types(i), True, False, False)
            Next
            Return table
        End Function
    End Class

    ''' <summary>A parameter of either stand-in: a name, a value, and what DbDataAdapter.Update fills it from.</summary>
    Public MustInherit Class SqliteBackedParameter
        Inherits DbParameter

        Private _name As String = ""
        Private _sourceColumn As String = ""

        ''' <summary>
        ''' DbType is stored but never used when binding: the value goes to SQLite as it is, while
        ''' the real parameters convert it to the type set.
        ''' </summary>
        Public Overrides Property DbType As DbType = DbType.Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub

        ''' <summary>
        ''' Direction is stored but never acted on: the value is always bound as input and never
        ''' written back, so Output and ReturnValue parameters keep their value, unlike the real
        ''' ones.
        ''' </summary>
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
            ' Nothing, a duplicate, or a parameter already in another collection is accepted; the
            ' real OleDb and SqlClient collections throw for each.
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
                ' A name that is not there gives index -1 and List throws
                ' ArgumentOutOfRangeException, where the real collections throw
                ' IndexOutOfRangeException.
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
            ' A parameter not in the collection is silently ignored, where the real collections
            ' throw ArgumentException.
            _items.Remove(DirectCast(value, TParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            ' A name not present gives -1 and ArgumentOutOfRangeException, where the real
            ' collections throw IndexOutOfRangeException.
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
