' Stand-in for the Access (Jet/ACE) SQL dialect: turns the Access SQL the program sends into SQLite
' SQL, keeping what Jet does with it. Only the constructs the program's statements use are handled.
Imports Mono.Data.Sqlite
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Linq

Namespace Global.System.Data.OleDb

    ''' <summary>One Access statement, translated.</summary>
    Friend Class AccessStatement
        ''' <summary>The SQLite text. Placeholders are @p0, @p1, ... and #date# literals @d0, @d1, ...</summary>
        Public Text As String
        ''' <summary>How many values the statement takes; slot n is filled by the n-th parameter added.</summary>
        Public SlotCount As Integer
        Public Dates As New List(Of Date)
        ''' <summary>Slot -> the column it is compared with or assigned to (for text given to a date column).</summary>
        Public SlotColumns As New Dictionary(Of Integer, String)
        Public ChangesSchema As Boolean
    End Class

    Friend NotInheritable Class AccessSql

        Public Shared Function Translate(sql As String) As AccessStatement
            Dim st As New AccessStatement
            Dim t As List(Of SqlToken) = SqlTokenizer.Tokenize(sql, True)
            While t.Count > 0 AndAlso (t(t.Count - 1).Kind = SqlTokenKind.Space OrElse t(t.Count - 1).IsPunct(";"))
                t.RemoveAt(t.Count - 1)
            End While

            BindByPosition(t, st)
            TranslateExpressions(t)
            JoinText(t)

            Dim first As Integer = SqlTokenizer.NextSolid(t, -1)
            If first >= 0 Then
                If t(first).IsWord("ALTER", "CREATE", "DROP") Then st.ChangesSchema = True
                If t(first).IsWord("ALTER") Then
                    t = AlterTable(t, first)
                ElseIf t(first).IsWord("CREATE") Then
                    CreateTable(t, first)
                ElseIf t(first).IsWord("UPDATE") Then
                    t = UpdateJoin(t, first)
                End If
            End If
            RewriteSelects(t)
            FindSlotColumns(t, st)

            st.Text = SqlTokenizer.Join(t)
            Return st
        End Function

        ''' <summary>
        ''' Jet fills the placeholders by position and ignores the parameters' names: every ? is a
        ''' new place, and an @name takes a place at its first use (a name used again is the same
        ''' value). Each place becomes @p(n); #date# literals become @d(n).
        ''' </summary>
        Private Shared Sub BindByPosition(t As List(Of SqlToken), st As AccessStatement)
            Dim names As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
            For Each tk In t
                If tk.Kind = SqlTokenKind.Param Then
                    Dim slot As Integer
                    If tk.Text = "?" OrElse Not names.TryGetValue(tk.Text, slot) Then
                        slot = st.SlotCount
                        st.SlotCount += 1
                        If tk.Text <> "?" Then names(tk.Text) = slot
                    End If
                    tk.Slot = slot
                    tk.Text = "@p" & slot
                ElseIf tk.Kind = SqlTokenKind.DateLiteral Then
                    st.Dates.Add(DateLiteral(tk.Text.Trim("#"c)))
                    tk.Kind = SqlTokenKind.Param
                    tk.Text = "@d" & (st.Dates.Count - 1)
                End If
            Next
        End Sub

        ''' <summary>
        ''' The program writes #date# literals from a Date in the machine's own format (and Jet's
        ''' US format when that is the machine's).
        ''' </summary>
        Private Shared Function DateLiteral(text As String) As Date
            Dim d As Date
            If Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            If Date.TryParse(text, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            Throw New OleDbException("Syntax error in date in query expression '#" & text & "#'.", Nothing)
        End Function

        ''' <summary>
        ''' Yes/No/True/False, + on strings, IsNull(x). Val() and Format() are functions
        ''' registered with SQLite (AccessFunctions).
        ''' </summary>
        Private Shared Sub TranslateExpressions(t As List(Of SqlToken))
            For i = 0 To t.Count - 1
                Dim tk = t(i)
                Dim prev As Integer = SqlTokenizer.PrevSolid(t, i)
                Dim nxt As Integer = SqlTokenizer.NextSolid(t, i)
                If tk.IsWord("Yes", "True", "No", "False") Then
                    Dim qualified As Boolean = prev >= 0 AndAlso t(prev).IsPunct(".")
                    Dim called As Boolean = nxt >= 0 AndAlso (t(nxt).IsPunct("(") OrElse t(nxt).IsPunct("."))
                    If Not qualified AndAlso Not called Then
                        ' Access stores Yes as -1; the program reads these columns as Boolean and
                        ' compares them with the same literals, so 1 serves.
                        tk.Text = If(tk.IsWord("Yes", "True"), "1", "0")
                        tk.Kind = SqlTokenKind.Number
                    End If
                ElseIf tk.IsPunct("+") Then
                    ' '%' + @p + '%': next to a string, + joins strings
                    If (prev >= 0 AndAlso t(prev).Kind = SqlTokenKind.Text) OrElse (nxt >= 0 AndAlso t(nxt).Kind = SqlTokenKind.Text) Then tk.Text = "||"
                ElseIf tk.IsWord("IsNull") AndAlso nxt >= 0 AndAlso t(nxt).IsPunct("(") Then
                    ' IsNull(x) -> (x IS NULL)
                    Dim close As Integer = SqlTokenizer.MatchingParen(t, nxt)
                    t(close).Text = " IS NULL)"
                    tk.Text = ""
                End If
            Next
        End Sub

        ''' <summary>a &amp; b: joins the two as text, a Null counting as empty text.</summary>
        Private Shared Sub JoinText(t As List(Of SqlToken))
            For i = t.Count - 1 To 0 Step -1
                If Not t(i).IsPunct("&") Then Continue For
                Dim rightStart As Integer = SqlTokenizer.NextSolid(t, i)
                Dim leftEnd As Integer = SqlTokenizer.PrevSolid(t, i)
                If rightStart < 0 OrElse leftEnd < 0 Then Continue For
                Dim rightEnd As Integer = OperandEnd(t, rightStart)
                Dim leftStart As Integer = OperandStart(t, leftEnd)
                t(i).Text = "||"
                If Not t(rightStart).IsWord("IFNULL") Then
                    t.InsertRange(rightEnd + 1, SqlTokenizer.Tokenize(",'')", True))
                    t.InsertRange(rightStart, SqlTokenizer.Tokenize("IFNULL(", True))
                End If
                t.InsertRange(leftEnd + 1, SqlTokenizer.Tokenize(",'')", True))
                t.InsertRange(leftStart, SqlTokenizer.Tokenize("IFNULL(", True))
            Next
        End Sub

        ''' <summary>First token of the operand that ends at index last: a name (a.b), a literal, a call or a parenthesis.</summary>
        Private Shared Function OperandStart(t As List(Of SqlToken), last As Integer) As Integer
            Dim start As Integer = last
            If t(last).IsPunct(")") Then
                Dim depth As Integer = 0
                For j = last To 0 Step -1
                    If t(j).IsPunct(")") Then depth += 1
                    If t(j).IsPunct("(") Then depth -= 1
                    If depth = 0 Then
                        start = j
                        Exit For
                    End If
                Next
                Dim fn As Integer = SqlTokenizer.PrevSolid(t, start)
                If fn >= 0 AndAlso t(fn).Kind = SqlTokenKind.Word Then start = fn
            End If
            While start >= 2 AndAlso t(start - 1).IsPunct(".")
                start -= 2
            End While
            Return start
        End Function

        ''' <summary>Last token of the operand that starts at index first.</summary>
        Private Shared Function OperandEnd(t As List(Of SqlToken), first As Integer) As Integer
            Dim last As Integer = first
            While last + 2 < t.Count AndAlso t(last + 1).IsPunct(".")
                last += 2
            End While
            Dim open As Integer = SqlTokenizer.NextSolid(t, last)
            If t(first).IsPunct("(") Then
                last = SqlTokenizer.MatchingParen(t, first)
            ElseIf t(last).Kind = SqlTokenKind.Word AndAlso open >= 0 AndAlso t(open).IsPunct("(") Then
                last = SqlTokenizer.MatchingParen(t, open)
            End If
            Return last
        End Function

        ''' <summary>
        ''' ALTER TABLE t ALTER COLUMN c ...: SQLite's columns take any type, so only the column is
        ''' checked. ALTER TABLE t ADD [COLUMN] a type, b type: one ADD COLUMN each, with the Access
        ''' types made SQLite's.
        ''' </summary>
        Private Shared Function AlterTable(t As List(Of SqlToken), first As Integer) As List(Of SqlToken)
            Dim tbl As Integer = SqlTokenizer.NextSolid(t, first)
            If tbl < 0 OrElse Not t(tbl).IsWord("TABLE") Then Return t
            Dim name As Integer = SqlTokenizer.NextSolid(t, tbl)
            Dim action As Integer = SqlTokenizer.NextSolid(t, name)
            If name < 0 OrElse action < 0 Then Return t
            Dim rest As Integer = SqlTokenizer.NextSolid(t, action)
            If rest >= 0 AndAlso t(rest).IsWord("COLUMN") Then rest = SqlTokenizer.NextSolid(t, rest)
            If rest < 0 Then Return t

            Dim result As New List(Of SqlToken)
            If t(action).IsWord("ALTER") Then
                result.Add(SqlTokenizer.Tok(SqlTokenKind.Word, "SELECT "))
                result.Add(t(rest))
                result.Add(SqlTokenizer.Tok(SqlTokenKind.Word, " FROM "))
                result.Add(t(name))
                result.Add(SqlTokenizer.Tok(SqlTokenKind.Word, " LIMIT 0"))
                Return result
            End If
            If Not t(action).IsWord("ADD") Then Return t
            For Each def In SqlTokenizer.SplitTopLevel(t, rest, t.Count)
                Dim column = SqlTokenizer.Trimmed(def)
                If column.Count > 0 AndAlso column(0).IsWord("COLUMN") Then column = SqlTokenizer.Trimmed(column.GetRange(1, column.Count - 1))
                If result.Count > 0 Then result.Add(SqlTokenizer.Tok(SqlTokenKind.Punct, "; "))
                result.Add(SqlTokenizer.Tok(SqlTokenKind.Word, "ALTER TABLE "))
                result.Add(t(name))
                result.Add(SqlTokenizer.Tok(SqlTokenKind.Word, " ADD COLUMN "))
                result.AddRange(ColumnDefinition(column))
            Next
            Return result
        End Function

        ''' <summary>CREATE TABLE t (...): the Access column types made SQLite's.</summary>
        Private Shared Sub CreateTable(t As List(Of SqlToken), first As Integer)
            Dim tbl As Integer = SqlTokenizer.NextSolid(t, first)
            If tbl < 0 OrElse Not t(tbl).IsWord("TABLE") Then Return
            Dim open As Integer = t.FindIndex(tbl, Function(x) x.IsPunct("("))
            If open < 0 Then Return
            Dim close As Integer = SqlTokenizer.MatchingParen(t, open)
            Dim defs As New List(Of SqlToken)
            For Each def In SqlTokenizer.SplitTopLevel(t, open + 1, close)
                If defs.Count > 0 Then defs.Add(SqlTokenizer.Tok(SqlTokenKind.Punct, ","))
                Dim column = SqlTokenizer.Trimmed(def)
                If column.Count > 0 AndAlso column(0).IsWord("PRIMARY", "CONSTRAINT", "UNIQUE", "FOREIGN", "CHECK") Then
                    defs.AddRange(def)
                Else
                    defs.Add(SqlTokenizer.Tok(SqlTokenKind.Space, " "))
                    defs.AddRange(ColumnDefinition(column))
                End If
            Next
            t.RemoveRange(open + 1, close - open - 1)
            t.InsertRange(open + 1, defs)
        End Sub

        ''' <summary>
        ''' One column: MEMO is TEXT; COUNTER / AUTOINCREMENT the autonumber key; a Yes/No column is
        ''' never Null in Access (False unless given a default).
        ''' </summary>
        Private Shared Function ColumnDefinition(column As List(Of SqlToken)) As List(Of SqlToken)
            Dim typ As Integer = SqlTokenizer.NextSolid(column, 0)
            If typ < 0 Then Return column
            Dim text As String = SqlTokenizer.Join(column).ToUpperInvariant()
            If column(typ).IsWord("MEMO") Then
                column(typ).Text = "TEXT"
            ElseIf column(typ).IsWord("COUNTER", "AUTOINCREMENT") Then
                column(typ).Text = "INTEGER PRIMARY KEY AUTOINCREMENT"
                For k = typ + 1 To column.Count - 1
                    If column(k).IsWord("PRIMARY", "KEY") Then column(k).Text = ""
                Next
            ElseIf column(typ).IsWord("YESNO") Then
                If Not text.Contains("NOT NULL") Then column.Add(SqlTokenizer.Tok(SqlTokenKind.Word, " NOT NULL"))
                If Not text.Contains("DEFAULT") Then column.Add(SqlTokenizer.Tok(SqlTokenKind.Word, " DEFAULT 0"))
            End If
            Return column
        End Function

        ''' <summary>
        ''' UPDATE a AS x INNER JOIN b AS y ON cond SET x.c = ... [WHERE w]
        ''' -> UPDATE a AS x SET c = ... FROM b AS y WHERE (cond) [AND (w)]
        ''' </summary>
        Private Shared Function UpdateJoin(t As List(Of SqlToken), first As Integer) As List(Of SqlToken)
            Dim setAt As Integer = SqlTokenizer.FindWordAtDepth(t, first + 1, "SET")
            Dim innerAt As Integer = SqlTokenizer.FindWordAtDepth(t, first + 1, "INNER")
            If setAt < 0 OrElse innerAt < 0 OrElse innerAt > setAt Then Return t
            Dim joinAt As Integer = SqlTokenizer.NextSolid(t, innerAt)
            Dim onAt As Integer = SqlTokenizer.FindWordAtDepth(t, joinAt + 1, "ON")
            If Not t(joinAt).IsWord("JOIN") OrElse onAt < 0 OrElse onAt > setAt Then Return t
            Dim whereAt As Integer = SqlTokenizer.FindWordAtDepth(t, setAt + 1, "WHERE")
            Dim setEnd As Integer = If(whereAt < 0, t.Count, whereAt)

            Dim result As New List(Of SqlToken)
            result.AddRange(t.GetRange(first, innerAt - first))
            result.Add(SqlTokenizer.Tok(SqlTokenKind.Word, "SET "))
            Dim assignments = SqlTokenizer.SplitTopLevel(t, setAt + 1, setEnd)
            For a = 0 To assignments.Count - 1
                Dim assignment = SqlTokenizer.Trimmed(assignments(a))
                ' SQLite names the target column without its table
                If assignment.Count > 2 AndAlso assignment(1).IsPunct(".") Then assignment = assignment.GetRange(2, assignment.Count - 2)
                If a > 0 Then result.Add(SqlTokenizer.Tok(SqlTokenKind.Punct, ", "))
                result.AddRange(assignment)
            Next
            result.Add(SqlTokenizer.Tok(SqlTokenKind.Word, " FROM "))
            result.AddRange(t.GetRange(joinAt + 1, onAt - joinAt - 1))
            result.Add(SqlTokenizer.Tok(SqlTokenKind.Word, " WHERE ("))
            result.AddRange(t.GetRange(onAt + 1, setAt - onAt - 1))
            result.Add(SqlTokenizer.Tok(SqlTokenKind.Punct, ")"))
            If whereAt >= 0 Then
                result.Add(SqlTokenizer.Tok(SqlTokenKind.Word, " AND ("))
                result.AddRange(t.GetRange(whereAt + 1, t.Count - whereAt - 1))
                result.Add(SqlTokenizer.Tok(SqlTokenKind.Punct, ")"))
            End If
            Return result
        End Function

        ''' <summary>
        ''' In every SELECT: TOP n becomes LIMIT n, and a name given with AS earlier in the same
        ''' select list stands for its expression later in the list, as Jet allows.
        ''' </summary>
        Private Shared Sub RewriteSelects(t As List(Of SqlToken))
            For i = t.Count - 1 To 0 Step -1
                If Not t(i).IsWord("SELECT") Then Continue For
                Dim selectEnd As Integer = ScopeEnd(t, i)
                Dim listStart As Integer = i + 1
                Dim j As Integer = SqlTokenizer.NextSolid(t, i)
                If j >= 0 AndAlso t(j).IsWord("DISTINCT", "ALL") Then
                    listStart = j + 1
                    j = SqlTokenizer.NextSolid(t, j)
                End If
                If j >= 0 AndAlso t(j).IsWord("TOP") Then
                    Dim count As Integer = SqlTokenizer.NextSolid(t, j)
                    t.Insert(selectEnd, SqlTokenizer.Tok(SqlTokenKind.Word, " LIMIT " & t(count).Text))
                    Blank(t(j))
                    Blank(t(count))
                    listStart = count + 1
                End If
                Dim listEnd As Integer = SqlTokenizer.FindWordAtDepth(t, listStart, "FROM")
                If listEnd < 0 OrElse listEnd > selectEnd Then listEnd = selectEnd
                Dim rebuilt = ReuseAliases(SqlTokenizer.SplitTopLevel(t, listStart, listEnd))
                If rebuilt IsNot Nothing Then
                    t.RemoveRange(listStart, listEnd - listStart)
                    t.InsertRange(listStart, rebuilt)
                End If
            Next
        End Sub

        Private Shared Sub Blank(tk As SqlToken)
            tk.Kind = SqlTokenKind.Space
            tk.Text = ""
        End Sub

        ''' <summary>Where the SELECT at index i ends: the parenthesis around it, or the end.</summary>
        Private Shared Function ScopeEnd(t As List(Of SqlToken), i As Integer) As Integer
            Dim depth As Integer = 0
            For j = i + 1 To t.Count - 1
                If t(j).IsPunct("(") Then depth += 1
                If t(j).IsPunct(")") Then
                    depth -= 1
                    If depth < 0 Then Return j
                End If
            Next
            Return t.Count
        End Function

        ''' <summary>The select list with earlier aliases replaced by their expressions; Nothing when none is used.</summary>
        Private Shared Function ReuseAliases(items As List(Of List(Of SqlToken))) As List(Of SqlToken)
            Dim aliases As New Dictionary(Of String, List(Of SqlToken))(StringComparer.OrdinalIgnoreCase)
            Dim used As Boolean = False
            Dim result As New List(Of SqlToken)
            For n = 0 To items.Count - 1
                Dim item = items(n)
                Dim expanded As New List(Of SqlToken)
                For k = 0 To item.Count - 1
                    Dim tk = item(k)
                    Dim prev As Integer = SqlTokenizer.PrevSolid(item, k)
                    Dim nxt As Integer = SqlTokenizer.NextSolid(item, k)
                    If tk.Kind = SqlTokenKind.Word AndAlso aliases.ContainsKey(tk.Text) _
                        AndAlso Not (prev >= 0 AndAlso (item(prev).IsPunct(".") OrElse item(prev).IsWord("AS"))) _
                        AndAlso Not (nxt >= 0 AndAlso (item(nxt).IsPunct("(") OrElse item(nxt).IsPunct("."))) Then
                        expanded.Add(SqlTokenizer.Tok(SqlTokenKind.Punct, "("))
                        expanded.AddRange(aliases(tk.Text))
                        expanded.Add(SqlTokenizer.Tok(SqlTokenKind.Punct, ")"))
                        used = True
                    Else
                        expanded.Add(tk)
                    End If
                Next
                Dim name As Integer = SqlTokenizer.PrevSolid(expanded, expanded.Count)
                Dim asWord As Integer = If(name > 0, SqlTokenizer.PrevSolid(expanded, name), -1)
                If asWord > 0 AndAlso expanded(asWord).IsWord("AS") AndAlso
                   (expanded(name).Kind = SqlTokenKind.Word OrElse expanded(name).Kind = SqlTokenKind.Bracket) Then
                    aliases(expanded(name).Text.Trim("["c, "]"c)) = SqlTokenizer.Trimmed(expanded.GetRange(0, asWord))
                End If
                If n > 0 Then result.Add(SqlTokenizer.Tok(SqlTokenKind.Punct, ","))
                result.AddRange(expanded)
            Next
            Return If(used, result, Nothing)
        End Function

        ''' <summary>
        ''' The column a placeholder is compared with (col = @p, col BETWEEN @p AND @q) or assigned
        ''' to (SET col = @p): Jet reads text given there as a date when the column holds dates.
        ''' </summary>
        Private Shared Sub FindSlotColumns(t As List(Of SqlToken), st As AccessStatement)
            For i = 0 To t.Count - 1
                If t(i).Kind <> SqlTokenKind.Param OrElse t(i).Slot < 0 Then Continue For
                Dim op As Integer = SqlTokenizer.PrevSolid(t, i)
                If op < 0 Then Continue For
                If t(op).IsWord("AND") Then
                    ' second operand of BETWEEN
                    Dim firstOperand As Integer = SqlTokenizer.PrevSolid(t, op)
                    If firstOperand < 0 OrElse t(firstOperand).Kind <> SqlTokenKind.Param Then Continue For
                    op = SqlTokenizer.PrevSolid(t, firstOperand)
                    If op < 0 OrElse Not t(op).IsWord("BETWEEN") Then Continue For
                ElseIf Not (t(op).IsWord("BETWEEN") OrElse (t(op).Kind = SqlTokenKind.Punct AndAlso "= < > <= >= <>".Split(" "c).Contains(t(op).Text))) Then
                    Continue For
                End If
                Dim column As Integer = SqlTokenizer.PrevSolid(t, op)
                If column >= 0 AndAlso (t(column).Kind = SqlTokenKind.Word OrElse t(column).Kind = SqlTokenKind.Bracket) Then
                    st.SlotColumns(t(i).Slot) = t(column).Text.Trim("["c, "]"c)
                End If
            Next
        End Sub

        ''' <summary>Text that Jet, on the day/month/year Windows the program is made for, reads as a date.</summary>
        Public Shared Function TextAsDate(text As String, ByRef value As Date) As Boolean
            Return Date.TryParseExact(text.Trim(), {"dd/MM/yyyy", "d/M/yyyy", "dd/MM/yyyy HH:mm:ss"}, CultureInfo.CurrentCulture, DateTimeStyles.None, value) _
                OrElse Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, value)
        End Function
    End Class

    ''' <summary>Access's Val(): the number at the start of the text (Null stays Null).</summary>
    <SqliteFunction(Name:="Val", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class AccessValFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
            If TypeOf args(0) Is String Then Return Microsoft.VisualBasic.Conversion.Val(CStr(args(0)))
            Return Convert.ToDouble(args(0), CultureInfo.InvariantCulture)
        End Function
    End Class

    ''' <summary>
    ''' Access's Format(value, format): VB's Format. A number given as the format, Format(x, 0.00), is
    ''' turned into text first, as Access does ("0").
    ''' </summary>
    <SqliteFunction(Name:="Format", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class AccessFormatFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            Dim value As Object = args(0)
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            If TypeOf value Is String AndAlso Microsoft.VisualBasic.Information.IsNumeric(value) Then value = CDbl(value)
            Dim style As String = If(TypeOf args(1) Is String, CStr(args(1)), Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Convert.ToDouble(args(1), CultureInfo.InvariantCulture)))
            Return Microsoft.VisualBasic.Strings.Format(value, style)
        End Function
    End Class

End Namespace
