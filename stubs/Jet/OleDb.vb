' Stand-in for the Jet database engine (Microsoft.Jet.OLEDB.4.0) that the program reaches through
' System.Data.OleDb. Mono has no OleDb and Jet is a Windows component, so these few types, compiled
' into the program, take the place of System.Data's and hand the work to SQLite (Mono.Data.Sqlite):
' data.mdb is an SQLite file made from src/data.sql. Only the members the program calls are here.
' Done as Jet does for this program:
' - Data Source from the connection string, |DataDirectory| resolved; a missing file is an error.
' - Parameters bind by position: each distinct @name in the SQL is one parameter, numbered in order
'   of first appearance; extra values are ignored, missing ones are an error.
' - Text values written into number columns become numbers (rounded for whole-number columns);
'   text is read in the user's locale, digit separators allowed ("1,250,000"), as Jet reads it;
'   text that is no number is a type mismatch.
' - The Jet SQL the program sends is turned into SQLite (see JetSql.Translate).
' - Fill gives numbers as numbers (Integer for whole-number columns, Double otherwise), text as String.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        WChar = 130
        VarChar = 200
    End Enum

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property OleDbType As OleDbType
        Public Property Value As Object

        Public Sub New(name As String, type As OleDbType)
            ParameterName = name
            OleDbType = type
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly items As New List(Of OleDbParameter)

        Public Function Add(parameter As OleDbParameter) As OleDbParameter
            items.Add(parameter)
            Return parameter
        End Function

        Public Function Add(name As String, type As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(name, type))
        End Function

        Public Sub Clear()
            items.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As OleDbParameter
            Get
                Return items(index)
            End Get
        End Property
    End Class

    Public Class OleDbConnection
        Private _connectionString As String = ""
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                If Sqlite IsNot Nothing Then Throw New InvalidOperationException("Not allowed to change the 'ConnectionString' property. The connection's current state is open.")
                _connectionString = If(value, "")
            End Set
        End Property

        Public Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim file As String = DataSourcePath()
            If Not IO.File.Exists(file) Then Throw New InvalidOperationException("Could not find file '" & file & "'.")
            Dim c As New SqliteConnection("Data Source=" & file & ";Version=3")
            c.Open()
            Sqlite = c
        End Sub

        Public Sub Close()
            If Sqlite Is Nothing Then Return
            Sqlite.Close()
            Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        ' The Data Source part of the connection string as a path on this machine.
        Private Function DataSourcePath() As String
            If _connectionString = "" Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            For Each part As String In _connectionString.Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq < 0 OrElse Not String.Equals(part.Substring(0, eq).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim path As String = part.Substring(eq + 1).Trim().Trim(""""c, "'"c).Replace("\", "/")
                Const dd As String = "|DataDirectory|"
                If path.StartsWith(dd, StringComparison.OrdinalIgnoreCase) Then
                    Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                    path = IO.Path.Combine(dir, path.Substring(dd.Length).TrimStart("/"c))
                End If
                Return path
            Next
            Throw New InvalidOperationException("The connection string has no Data Source.")
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String = ""
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, Optional connection As OleDbConnection = Nothing)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using c As SqliteCommand = Prepare("ExecuteNonQuery")
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using c As SqliteCommand = Prepare("ExecuteScalar")
                Return c.ExecuteScalar()
            End Using
        End Function

        ' The SQLite command for CommandText: translated, with the values bound by position.
        Friend Function Prepare(caller As String) As SqliteCommand
            If Connection Is Nothing OrElse Connection.Sqlite Is Nothing Then
                Throw New InvalidOperationException(caller & " requires an open and available Connection. The connection's current state is closed.")
            End If
            Dim names As New List(Of String)
            Dim sql As String = JetSql.Translate(CommandText, names)
            If Parameters.Count < names.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
            Dim columns As Dictionary(Of String, String) = JetSql.TargetColumnTypes(CommandText, Connection.Sqlite)
            Dim c As New SqliteCommand(sql, Connection.Sqlite)
            For i As Integer = 0 To names.Count - 1
                Dim type As String = Nothing
                columns.TryGetValue(names(i), type)
                c.Parameters.Add(New SqliteParameter("@p" & (i + 1), JetSql.ToColumnValue(Parameters(i).Value, type)))
            Next
            Return c
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            If Not dataSet.Tables.Contains(srcTable) Then dataSet.Tables.Add(srcTable)
            Return Fill(dataSet.Tables(srcTable))
        End Function

        ' Rows are added to the table; result columns it lacks are added, the values of columns it
        ' has (a typed table's) are converted to their type.
        Public Function Fill(dataTable As DataTable) As Integer
            If SelectCommand Is Nothing Then Throw New InvalidOperationException("The SelectCommand property has not been initialized before calling 'Fill'.")
            Dim con As OleDbConnection = SelectCommand.Connection
            If con Is Nothing Then Throw New InvalidOperationException("Fill: SelectCommand.Connection property has not been initialized.")
            Dim opened As Boolean = False
            If con.Sqlite Is Nothing Then con.Open() : opened = True
            Try
                Dim rows As New List(Of Object())
                Dim names As New List(Of String)
                Dim declared As New List(Of String)
                Using c As SqliteCommand = SelectCommand.Prepare("Fill")
                    Using r As SqliteDataReader = c.ExecuteReader()
                        For i As Integer = 0 To r.FieldCount - 1
                            Dim name As String = r.GetName(i), n As Integer = 0
                            While names.Contains(If(n = 0, name, name & n), StringComparer.OrdinalIgnoreCase)
                                n += 1
                            End While
                            names.Add(If(n = 0, name, name & n))
                            declared.Add(If(r.GetDataTypeName(i), ""))
                        Next
                        While r.Read()
                            Dim values(r.FieldCount - 1) As Object
                            r.GetValues(values)
                            rows.Add(values)
                        End While
                    End Using
                End Using
                Dim cols As New List(Of DataColumn)
                Dim expr As Integer = 1000
                Dim queryText As String = SelectCommand.CommandText & " " & JetSql.ViewsText(con.Sqlite)
                For i As Integer = 0 To names.Count - 1
                    Dim kind As Type = Nothing
                    If declared(i) = "" Then kind = JetSql.AggregateType(queryText, names(i))
                    If kind Is Nothing Then kind = JetSql.ColumnType(declared(i), rows, i)
                    ' Jet calls an expression without a name Expr1000, Expr1001, ...
                    If Not Regex.IsMatch(names(i), "^\w+$") Then names(i) = "Expr" & expr : expr += 1
                    If dataTable.Columns.Contains(names(i)) Then
                        cols.Add(dataTable.Columns(names(i)))
                    Else
                        cols.Add(dataTable.Columns.Add(names(i), kind))
                    End If
                Next
                dataTable.BeginLoadData()
                For Each values As Object() In rows
                    Dim row As DataRow = dataTable.NewRow()
                    For i As Integer = 0 To cols.Count - 1
                        row(cols(i)) = JetSql.ToType(values(i), cols(i).DataType)
                    Next
                    dataTable.Rows.Add(row)
                Next
                dataTable.EndLoadData()
                dataTable.AcceptChanges()
                Return rows.Count
            Finally
                If opened Then con.Close()
            End Try
        End Function
    End Class

    ' Jet SQL to SQLite, and Jet's conversions of values.
    Friend Module JetSql
        Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

        ' String literals, bracketed names, @parameters, then single characters and words.
        Private ReadOnly Tokens As New Regex("'(?:[^']|'')*'|\[[^\]]*\]|@\w+|\w+|\s+|.", RegexOptions.Singleline)

        ' Turns Jet SQL into SQLite; names gets the distinct parameter names (lower case) in order of
        ' first appearance, the i-th written as @p(i+1).
        Function Translate(jet As String, names As List(Of String)) As String
            Dim parts As New List(Of String)
            jet = Regex.Replace(If(jet, ""), "@@identity\b", "last_insert_rowid()", RegexOptions.IgnoreCase)   ' the last id this connection added
            For Each m As Match In Tokens.Matches(jet)
                Dim t As String = m.Value
                If t.StartsWith("@") Then
                    Dim key As String = t.ToLowerInvariant()
                    If Not names.Contains(key) Then names.Add(key)
                    t = "@p" & (names.IndexOf(key) + 1)
                ElseIf t.StartsWith("[") AndAlso t.Contains(".") Then
                    t = "[" & t.Substring(1, t.Length - 2).Replace(".", "].[") & "]"   ' [t.c] is column c of t
                ElseIf t = "&" Then
                    t = "||"
                End If
                parts.Add(t)
            Next
            ' + beside a string literal joins text.
            For i As Integer = 0 To parts.Count - 1
                If parts(i) <> "+" Then Continue For
                If IsLiteral(Neighbour(parts, i, -1)) OrElse IsLiteral(Neighbour(parts, i, 1)) Then parts(i) = "||"
            Next
            Dim sql As String = String.Concat(parts)
            ' SELECT TOP n ... is SELECT ... LIMIT n.
            Dim top As Match = Regex.Match(sql, "^(\s*select\s+(?:distinct\s+)?)top\s+(\d+)\s+", RegexOptions.IgnoreCase)
            If top.Success Then sql = top.Groups(1).Value & sql.Substring(top.Length) & " LIMIT " & top.Groups(2).Value
            ' Saved queries are views.
            sql = Regex.Replace(sql, "^(\s*(?:create|drop)\s+)proc(?:edure)?\b", "$1VIEW", RegexOptions.IgnoreCase)
            If Regex.IsMatch(sql, "^\s*create\s+table\b", RegexOptions.IgnoreCase) Then
                sql = Regex.Replace(sql, "\bcounter\b", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
            End If
            Return sql
        End Function

        Private Function Neighbour(parts As List(Of String), i As Integer, stepBy As Integer) As String
            i += stepBy
            While i >= 0 AndAlso i < parts.Count AndAlso parts(i).Trim() = ""
                i += stepBy
            End While
            Return If(i >= 0 AndAlso i < parts.Count, parts(i), "")
        End Function

        Private Function IsLiteral(t As String) As Boolean
            Return t.StartsWith("'")
        End Function

        ' For INSERT ... (columns) VALUES (@a, ...) and UPDATE ... SET column=@a: the declared type of
        ' the column each parameter (lower case name) is written into.
        Function TargetColumnTypes(jet As String, con As SqliteConnection) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            Dim pairs As New List(Of KeyValuePair(Of String, String))
            Dim table As String = Nothing
            Dim ins As Match = Regex.Match(jet, "^\s*insert\s+into\s+\[?(\w+)\]?\s*\(([^)]*)\)\s*values\s*\(([^)]*)\)", RegexOptions.IgnoreCase)
            Dim upd As Match = Regex.Match(jet, "^\s*update\s+\[?(\w+)\]?\s+set\s+(.*?)(?:\swhere\s.*)?$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If ins.Success Then
                table = ins.Groups(1).Value
                Dim cs As String() = ins.Groups(2).Value.Split(","c), vs As String() = ins.Groups(3).Value.Split(","c)
                For i As Integer = 0 To Math.Min(cs.Length, vs.Length) - 1
                    pairs.Add(New KeyValuePair(Of String, String)(cs(i), vs(i)))
                Next
            ElseIf upd.Success Then
                table = upd.Groups(1).Value
                For Each a As String In upd.Groups(2).Value.Split(","c)
                    Dim eq As Integer = a.IndexOf("="c)
                    If eq > 0 Then pairs.Add(New KeyValuePair(Of String, String)(a.Substring(0, eq), a.Substring(eq + 1)))
                Next
            End If
            If table Is Nothing Then Return result
            Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using c As New SqliteCommand("PRAGMA table_info(""" & table & """)", con)
                Using r As SqliteDataReader = c.ExecuteReader()
                    While r.Read()
                        types(CStr(r("name"))) = CStr(r("type"))
                    End While
                End Using
            End Using
            For Each p As KeyValuePair(Of String, String) In pairs
                Dim column As String = p.Key.Trim().Trim("["c, "]"c), value As String = p.Value.Trim()
                If value.StartsWith("@") AndAlso types.ContainsKey(column) Then result(value.ToLowerInvariant()) = types(column)
            Next
            Return result
        End Function

        ' A parameter value as Jet stores it in a column of the declared type (Nothing: not written
        ' into a column, so plain text as WChar gives it).
        Function ToColumnValue(value As Object, declaredType As String) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            Dim kind As Type = ColumnType(If(declaredType, "TEXT"), Nothing, 0)
            If kind Is GetType(String) Then Return Convert.ToString(value, Inv)
            Dim number As Double
            If TypeOf value Is String Then
                Dim s As String = CStr(value).Trim()
                If Not Double.TryParse(s, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, number) Then Throw New InvalidOperationException("Data type mismatch in criteria expression.")
            Else
                number = Convert.ToDouble(value, Inv)
            End If
            If kind Is GetType(Integer) Then Return CLng(Math.Round(number, MidpointRounding.ToEven))
            Return number
        End Function

        ' The .NET type Jet gives a column: from its declared type, else (an expression such as Sum)
        ' from its values: text if any is text, else Double.
        Function ColumnType(declared As String, rows As List(Of Object()), i As Integer) As Type
            Dim d As String = declared.ToUpperInvariant()
            If d.Contains("INT") OrElse d = "COUNTER" Then Return GetType(Integer)
            If d.Contains("REAL") OrElse d.Contains("FLOA") OrElse d.Contains("DOUB") OrElse d.Contains("NUM") OrElse d.Contains("DEC") Then Return GetType(Double)
            If d.Contains("CHAR") OrElse d.Contains("TEXT") OrElse d.Contains("CLOB") OrElse d.Contains("MEMO") Then Return GetType(String)
            If d.Contains("BLOB") Then Return GetType(Byte())
            If rows Is Nothing Then Return GetType(String)
            Dim anyValue As Boolean = False
            For Each values As Object() In rows
                If TypeOf values(i) Is String Then Return GetType(String)
                If TypeOf values(i) Is Byte() Then Return GetType(Byte())
                If Not TypeOf values(i) Is DBNull Then anyValue = True
            Next
            Return If(anyValue, GetType(Double), GetType(String))
        End Function

        ' The SQL of the saved queries (views), where the expressions of SELECT * From a view are.
        Function ViewsText(con As SqliteConnection) As String
            Using c As New SqliteCommand("SELECT group_concat(sql, ' ') FROM sqlite_master WHERE type = 'view'", con)
                Return Convert.ToString(c.ExecuteScalar())
            End Using
        End Function

        ' Count(...) is a whole number, Sum(...) and Avg(...) a Double (Jet's types), whether or not
        ' there are rows to tell; Nothing for other expressions. jet: the query and the views' SQL.
        Function AggregateType(jet As String, name As String) As Type
            Dim m As Match = Regex.Match(name, "^(count|sum|avg)\s*\(", RegexOptions.IgnoreCase)
            If Not m.Success Then m = Regex.Match(jet, "\b(count|sum|avg)\s*\([^,]*?\)\s+as\s+\[?" & Regex.Escape(name) & "\]?(?!\w)", RegexOptions.IgnoreCase)
            If Not m.Success Then Return Nothing
            Return If(m.Groups(1).Value.ToLowerInvariant() = "count", GetType(Integer), GetType(Double))
        End Function

        ' A value read from SQLite as a value of the column's type.
        Function ToType(value As Object, kind As Type) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            If kind Is GetType(Object) OrElse kind.IsInstanceOfType(value) Then Return value
            If kind Is GetType(Byte()) Then Return Text.Encoding.Unicode.GetBytes(Convert.ToString(value, Inv))
            If kind Is GetType(String) Then Return Convert.ToString(value, Inv)
            If TypeOf value Is String AndAlso CStr(value).Trim() = "" Then Return DBNull.Value
            If kind Is GetType(Integer) OrElse kind Is GetType(Long) OrElse kind Is GetType(Short) Then
                Return Convert.ChangeType(Math.Round(Convert.ToDouble(value, Inv), MidpointRounding.ToEven), kind, Inv)
            End If
            Return Convert.ChangeType(value, kind, Inv)
        End Function
    End Module

End Namespace
