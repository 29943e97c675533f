' Stand-in for System.Data.OleDb and the Jet engine, which do not run under Mono. It holds the
' three classes the program uses and hands their work on to SQLite (Mono.Data.Sqlite): the data
' stay in the file that Data Source names, created from the Access DDL (*.sql) beside it when it
' is missing, and the Jet SQL the program sends is turned into SQLite SQL before it runs.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Public Property ConnectionString As String
        Private Shared registered As Boolean
        Friend Sqlite As SqliteConnection
        ''' <summary>Column names per table, in order, and the names of all date columns.</summary>
        Friend Columns As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
        Friend DateColumns As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        ''' <summary>The LONG columns, each as "table.column".</summary>
        Friend NumberColumns As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Sub Open()
            Dim path As String = Regex.Match(ConnectionString, "Data Source=([^;]+)", RegexOptions.IgnoreCase).Groups(1).Value.Replace("\", "/")
            Dim create As Boolean = Not File.Exists(path)
            Sqlite = New SqliteConnection("Data Source=" & path & ";Version=3;Default Timeout=30;Journal Mode=Wal")
            Sqlite.Open()
            If Not registered Then SqliteFunction.RegisterFunction(GetType(JetShortDate))
            registered = True
            If create Then
                For Each schema In Directory.GetFiles(IO.Path.GetDirectoryName(path), "*.sql")
                    For Each statement In Regex.Split(File.ReadAllText(schema), ";\s*(?:\r?\n|$)")
                        statement = Regex.Replace(statement, "^\s*--.*$", "", RegexOptions.Multiline).Trim()
                        If statement <> "" Then Execute(Jet.Translate(Jet.Ddl(statement)))
                    Next
                Next
            End If
            Using cmd As New SqliteCommand("select name from sqlite_master where type='table'", Sqlite), tables = cmd.ExecuteReader()
                While tables.Read()
                    Dim names As New List(Of String)
                    Using info As New SqliteCommand("pragma table_info(" & tables.GetString(0) & ")", Sqlite), cols = info.ExecuteReader()
                        While cols.Read()
                            names.Add(cols.GetString(1))
                            If cols.GetString(2).ToUpperInvariant().StartsWith("DATETIME") Then DateColumns.Add(cols.GetString(1))
                            If cols.GetString(2).ToUpperInvariant().StartsWith("INTEGER") Then NumberColumns.Add(tables.GetString(0) & "." & cols.GetString(1))
                        End While
                    End Using
                    Columns(tables.GetString(0)) = names
                End While
            End Using
        End Sub

        Private Sub Execute(ByVal sql As String)
            Using cmd As New SqliteCommand(sql, Sqlite)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly CommandText As String
        Private ReadOnly Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameters

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' The SQLite command: the SQL translated, ? markers bound by position. Like Jet, it
        ''' refuses text that is not a date for a date column, or not a number for a LONG one.
        ''' </summary>
        Private Function Prepare() As SqliteCommand
            Dim markers As New List(Of String)
            Dim sql As String = Jet.Translate(CommandText, markers)
            Dim cmd As New SqliteCommand(sql, Connection.Sqlite)
            Dim table As String = Regex.Match(CommandText, "^\s*insert\s+into\s+(\w+)\s+values", RegexOptions.IgnoreCase).Groups(1).Value
            Dim target As String = Regex.Match(CommandText, "^\s*(?:insert\s+into|update|delete\s+from|select\b.*?\bfrom)\s+(\w+)", RegexOptions.IgnoreCase Or RegexOptions.Singleline).Groups(1).Value
            For i As Integer = 0 To markers.Count - 1
                Dim value As Object = DBNull.Value
                If i < Parameters.Count Then value = Parameters(i).Value
                Dim column As String = markers(i)
                If table <> "" AndAlso Connection.Columns.ContainsKey(table) Then
                    Dim position As Integer = Integer.Parse(column)
                    column = If(position < Connection.Columns(table).Count, Connection.Columns(table)(position), "")
                End If
                If TypeOf value Is String AndAlso (Connection.DateColumns.Contains(column) AndAlso Not IsDate(value) OrElse Connection.NumberColumns.Contains(target & "." & column) AndAlso Not IsNumeric(value)) Then
                    Throw New InvalidOperationException("Data type mismatch in criteria expression.")
                End If
                If TypeOf value Is String AndAlso Connection.DateColumns.Contains(column) Then value = CDate(value)
                If TypeOf value Is Date Then value = Jet.DateText(CDate(value))
                If value Is Nothing Then value = DBNull.Value
                cmd.Parameters.Add(New SqliteParameter("@p" & i, value))
            Next
            Return cmd
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Prepare().ExecuteReader())
        End Function

        Public Function ExecuteScalar() As Object
            Using reader = ExecuteReader()
                If reader.Read() Then Return reader.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd = Prepare()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function
    End Class

    ''' <summary>The command's parameters, bound to the ? markers in the order they were added.</summary>
    Public Class OleDbParameters
        Inherits List(Of SqliteParameter)

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As SqliteParameter
            Dim parameter As New SqliteParameter(name, value)
            Add(parameter)
            Return parameter
        End Function

        Public Overloads Function Add(ByVal name As String, ByVal type As OleDbType) As SqliteParameter
            Return AddWithValue(name, Nothing)
        End Function
    End Class

    ''' <summary>
    ''' The rows of a query, read whole when it runs: Jet lets a program write on the connection
    ''' while a reader is open, and an SQLite statement left open would hold its snapshot.
    ''' </summary>
    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly names As New List(Of String)
        Private ReadOnly rows As New List(Of Object())
        Private position As Integer = -1

        Friend Sub New(ByVal reader As SqliteDataReader)
            Using reader
                Dim types As New List(Of String)
                For i As Integer = 0 To reader.FieldCount - 1
                    names.Add(reader.GetName(i))
                    types.Add(If(reader.GetDataTypeName(i), "").ToUpperInvariant())
                Next
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As Object
                    For i As Integer = 0 To row.Length - 1
                        row(i) = JetValue(reader.GetValue(i), types(i))
                    Next
                    rows.Add(row)
                End While
            End Using
        End Sub

        ''' <summary>The value as Jet gives it: dates as Date, yes/no as Boolean, numbers as Integer.</summary>
        Private Shared Function JetValue(ByVal value As Object, ByVal type As String) As Object
            If TypeOf value Is String AndAlso type.StartsWith("DATETIME") Then
                Return Date.Parse(CStr(value), CultureInfo.InvariantCulture)
            ElseIf TypeOf value Is Long AndAlso type = "BIT" Then
                Return CLng(value) <> 0
            ElseIf TypeOf value Is Long AndAlso CLng(value) <= Integer.MaxValue AndAlso CLng(value) >= Integer.MinValue Then
                Return CInt(value)
            End If
            Return value
        End Function

        Public Function Read() As Boolean
            position += 1
            Return position < rows.Count
        End Function

        Public ReadOnly Property FieldCount As Integer
            Get
                Return names.Count
            End Get
        End Property

        Public Function GetName(ByVal i As Integer) As String
            Return names(i)
        End Function

        Public Function GetValue(ByVal i As Integer) As Object
            Return rows(position)(i)
        End Function

        Default Public ReadOnly Property Item(ByVal i As Integer) As Object
            Get
                Return GetValue(i)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase)))
            End Get
        End Property

        Public Sub Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>Format(x, 'Short Date'): the date part in the current culture, as Access gives it.</summary>
    <SqliteFunction(Name:="jetshortdate", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class JetShortDate
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse IsDBNull(args(0)) Then Return DBNull.Value
            Return Date.Parse(CStr(args(0)), CultureInfo.InvariantCulture).ToShortDateString()
        End Function
    End Class

    ''' <summary>Turns the Jet SQL that the program sends into SQLite SQL.</summary>
    Friend Module Jet
        Friend Function DateText(ByVal value As Date) As String
            Return value.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Access column types in a CREATE TABLE become SQLite's.</summary>
        Friend Function Ddl(ByVal statement As String) As String
            statement = Regex.Replace(statement, "\b(TEXT(\(\d+\))?|MEMO)", "TEXT COLLATE NOCASE", RegexOptions.IgnoreCase)
            statement = Regex.Replace(statement, "\bLONG\b", "INTEGER", RegexOptions.IgnoreCase)
            Return Regex.Replace(statement, "\bYESNO\b", "BIT", RegexOptions.IgnoreCase)
        End Function

        Friend Function Translate(ByVal sql As String) As String
            Return Translate(sql, New List(Of String))
        End Function

        ''' <summary>
        ''' The SQLite form of a Jet statement. Each ? becomes @p0, @p1, ...; markers gets, for
        ''' each, the column it is compared with or, in an INSERT ... VALUES, its position.
        ''' </summary>
        Friend Function Translate(ByVal sql As String, ByVal markers As List(Of String)) As String
            sql = Regex.Replace(sql, "Format\s*\(\s*([\w\.]+)\s*,\s*'Short Date'\s*\)", "jetshortdate($1)", RegexOptions.IgnoreCase)
            ' Outside string literals only: dates, yes/no, LCase and the ? markers.
            Dim parts() As String = Regex.Split(sql, "('(?:[^']|'')*')")
            Dim position As Integer = 0
            For p As Integer = 0 To parts.Length - 1 Step 2
                parts(p) = Regex.Replace(parts(p), "#([^#]+)#", Function(m) "'" & DateText(Date.Parse(m.Groups(1).Value, CultureInfo.InvariantCulture)) & "'")
                parts(p) = Regex.Replace(parts(p), "\bTrue\b", "1", RegexOptions.IgnoreCase)
                parts(p) = Regex.Replace(parts(p), "\bFalse\b", "0", RegexOptions.IgnoreCase)
                parts(p) = Regex.Replace(parts(p), "\bLCase\s*\(", "lower(", RegexOptions.IgnoreCase)
                Dim part As Integer = p
                parts(p) = Regex.Replace(parts(p), "\?", Function(m) "@p" & markers.Count & Mark(markers, parts, part, m.Index))
            Next
            sql = String.Join("", parts)
            ' [Select ...; ]. as t1 derived tables, innermost first, then select top N.
            Dim inner As Match = Regex.Match(sql, "\[\s*(select[^\[\]]*?);?\s*\]\.", RegexOptions.IgnoreCase)
            While inner.Success
                sql = sql.Substring(0, inner.Index) & "(" & Top(inner.Groups(1).Value) & ")" & sql.Substring(inner.Index + inner.Length)
                inner = Regex.Match(sql, "\[\s*(select[^\[\]]*?);?\s*\]\.", RegexOptions.IgnoreCase)
            End While
            Return Top(sql)
        End Function

        ''' <summary>Records what a ? stands for and returns nothing to insert.</summary>
        Private Function Mark(ByVal markers As List(Of String), ByVal parts() As String, ByVal p As Integer, ByVal index As Integer) As String
            Dim before As String = String.Join("", parts, 0, p) & parts(p).Substring(0, index)
            Dim values As Match = Regex.Match(before, "^\s*insert\s+into\s+\w+\s+values\s*\((.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If values.Success Then
                Dim text As String = Regex.Replace(values.Groups(1).Value, "'(?:[^']|'')*'", "''")
                markers.Add(CStr(text.Split(","c).Length - 1))
            Else
                markers.Add(Regex.Match(before, "(\w+)\s*(?:=|<>|<=|>=|<|>|\blike|\bbetween|\bbetween\s+(?:@p\d+|\?)\s+and)\s*$", RegexOptions.IgnoreCase).Groups(1).Value)
            End If
            Return ""
        End Function

        ''' <summary>select top N ... becomes select ... limit N.</summary>
        Private Function Top(ByVal sql As String) As String
            Dim m As Match = Regex.Match(sql, "^\s*select\s+top\s+(-?\d+)\s+", RegexOptions.IgnoreCase)
            If Not m.Success Then Return sql
            Return "select " & sql.Substring(m.Length).TrimEnd().TrimEnd(";"c) & " limit " & Math.Max(0, Integer.Parse(m.Groups(1).Value))
        End Function
    End Module
End Namespace
