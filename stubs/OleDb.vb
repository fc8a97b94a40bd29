' Stand-in for the Access database engine: System.Data.OleDb with the Microsoft.ACE.OLEDB.12.0
' provider, which Mono does not implement ("OleDb is not implemented"). These types take the
' place of System.Data's (a source type wins over a referenced one) and hand on to SQLite through
' Debian's Mono.Data.Sqlite. The file that "Data Source" names is a SQLite database; where it does
' not exist it is made by running FlaxBill.sql from the same folder. The Access SQL the forms send
' is taken as sent: ? bound by position, `name` and [name], cdate('2026-1-5'), a number run into a
' keyword ("=3AND"), d-M-yyyy and yyyy-M-d text stored as ISO yyyy-MM-dd so dates compare, sort
' and read back as DateTime, and Jet's column names for joins. Only the members src/ calls exist.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        Public Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim dbFile As String = DataSource()
            Dim isNew As Boolean = Not File.Exists(dbFile)
            Sqlite = New SqliteConnection("Data Source=" & dbFile & ";Version=3;")
            Sqlite.Open()
            Try
                If isNew Then RunScript(Path.Combine(Path.GetDirectoryName(dbFile), "FlaxBill.sql"))
                ' Column names as "ALIAS.NAME"; OleDbDataReader keeps the alias only where needed.
                Using cmd As New SqliteCommand("PRAGMA full_column_names=ON; PRAGMA short_column_names=OFF;", Sqlite)
                    cmd.ExecuteNonQuery()
                End Using
            Catch
                Close()
                If isNew Then File.Delete(dbFile)
                Throw
            End Try
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose()
            Close()
        End Sub

        ''' <summary>
        ''' The "Data Source" part of the ACE connection string, with backslashes made '/'.
        ''' </summary>
        Private Function DataSource() As String
            For Each part As String In If(ConnectionString, "").Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 AndAlso part.Substring(0, eq).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    Return part.Substring(eq + 1).Trim().Replace("\"c, "/"c)
                End If
            Next
            Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
        End Function

        Private Sub RunScript(ByVal script As String)
            Using tr As SqliteTransaction = Sqlite.BeginTransaction()
                Using cmd As New SqliteCommand(File.ReadAllText(script), Sqlite, tr)
                    cmd.ExecuteNonQuery()
                End Using
                tr.Commit()
            End Using
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ''' <summary>
        ''' Access binds ? by position, so the name is not used.
        ''' </summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub

        Public Sub Clear()
            Values.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        Private Function ToSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open and available Connection.")
            End If
            Dim cmd As New SqliteCommand(JetSql.Translate(CommandText), Connection.Sqlite)
            For i As Integer = 0 To Parameters.Values.Count - 1
                cmd.Parameters.AddWithValue("@p" & i, JetSql.ParameterValue(Parameters.Values(i)))
            Next
            Return cmd
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader
        Private ReadOnly names() As String
        Private ReadOnly types() As Type

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
            names = JetSql.ColumnNames(reader)
            ReDim types(names.Length - 1)
            For i As Integer = 0 To types.Length - 1
                types(i) = JetSql.DeclaredType(reader, i)
            Next
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Sub Close()
            reader.Close()
        End Sub

        ''' <summary>
        ''' Whole numbers come back as Integer, as Access's Long Integer and AutoNumber do.
        ''' </summary>
        Public Function GetValue(ByVal ordinal As Integer) As Object
            Dim value As Object = reader.GetValue(ordinal)
            If TypeOf value Is Long Then Return CInt(value)
            Return value
        End Function

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Friend ReadOnly Property FieldCount As Integer
            Get
                Return names.Length
            End Get
        End Property

        Friend Function GetName(ByVal ordinal As Integer) As String
            Return names(ordinal)
        End Function

        Friend Function DeclaredType(ByVal ordinal As Integer) As Type
            Return types(ordinal)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Load(dataTable)
        End Function

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Fill(dataSet, "Table")
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            If dataSet.Tables.Contains(srcTable) Then Return Load(dataSet.Tables(srcTable))
            ' A new table joins the DataSet only when the query has run.
            Dim table As New DataTable(srcTable)
            Dim count As Integer = Load(table)
            dataSet.Tables.Add(table)
            Return count
        End Function

        ''' <summary>
        ''' Like ADO.NET: a closed connection is opened for the fill and closed again after it.
        ''' Rows are added to the table, and columns it lacks are added first.
        ''' </summary>
        Private Function Load(ByVal table As DataTable) As Integer
            Dim conn As OleDbConnection = SelectCommand.Connection
            Dim opened As Boolean = conn.State <> ConnectionState.Open
            If opened Then conn.Open()
            Try
                Dim reader As OleDbDataReader = SelectCommand.ExecuteReader()
                Dim rows As New List(Of Object())
                Try
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        For i As Integer = 0 To values.Length - 1
                            values(i) = reader.GetValue(i)
                        Next
                        rows.Add(values)
                    End While
                Finally
                    reader.Close()
                End Try
                For i As Integer = 0 To reader.FieldCount - 1
                    If Not table.Columns.Contains(reader.GetName(i)) Then
                        table.Columns.Add(reader.GetName(i), ColumnType(reader.DeclaredType(i), rows, i))
                    End If
                Next
                For Each values As Object() In rows
                    Dim row As DataRow = table.NewRow()
                    For i As Integer = 0 To values.Length - 1
                        row(reader.GetName(i)) = values(i)
                    Next
                    table.Rows.Add(row)
                Next
                Return rows.Count
            Finally
                If opened Then conn.Close()
            End Try
        End Function

        ''' <summary>
        ''' An expression column takes the type of its values: one type as it is, whole and
        ''' fractional numbers together as Double, anything else as Object.
        ''' </summary>
        Private Shared Function ColumnType(ByVal declared As Type, ByVal rows As List(Of Object()), ByVal ordinal As Integer) As Type
            If declared IsNot Nothing Then Return declared
            Dim found As Type = Nothing
            For Each values As Object() In rows
                Dim value As Object = values(ordinal)
                If value Is DBNull.Value Then Continue For
                If found Is Nothing OrElse found Is value.GetType() Then
                    found = value.GetType()
                ElseIf IsNumber(found) AndAlso IsNumber(value.GetType()) Then
                    found = GetType(Double)
                Else
                    Return GetType(Object)
                End If
            Next
            Return If(found, GetType(Object))
        End Function

        Private Shared Function IsNumber(ByVal t As Type) As Boolean
            Return t Is GetType(Integer) OrElse t Is GetType(Double) OrElse t Is GetType(Decimal)
        End Function
    End Class

    ''' <summary>
    ''' What turns the Access SQL and values into SQLite's, and SQLite's column names into Jet's.
    ''' </summary>
    Friend Class JetSql
        Private Shared ReadOnly DayFirst As New Regex("^(\d{1,2})-(\d{1,2})-(\d{4})$")
        Private Shared ReadOnly YearFirst As New Regex("^(\d{4})-(\d{1,2})-(\d{1,2})$")

        ''' <summary>
        ''' Outside quotes: `name` and [name] become "name", ? becomes @p0, @p1 ... in order, the
        ''' word cdate before "(" is dropped (its argument is the date text), and a space goes
        ''' between a number and a word run into it. A quoted date text becomes yyyy-MM-dd.
        ''' </summary>
        Public Shared Function Translate(ByVal sql As String) As String
            Dim sb As New StringBuilder
            Dim param As Integer = 0
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If c = "'"c Then
                    Dim text As New StringBuilder
                    i += 1
                    While i < sql.Length
                        If sql(i) = "'"c Then
                            If i + 1 < sql.Length AndAlso sql(i + 1) = "'"c Then
                                i += 1
                            Else
                                Exit While
                            End If
                        End If
                        text.Append(sql(i))
                        i += 1
                    End While
                    sb.Append("'").Append(IsoDate(text.ToString()).Replace("'", "''")).Append("'")
                    i += 1
                ElseIf c = "`"c OrElse c = "["c Then
                    Dim close As Integer = sql.IndexOf(If(c = "["c, "]"c, "`"c), i + 1)
                    If close < 0 Then close = sql.Length
                    sb.Append("""").Append(sql, i + 1, close - i - 1).Append("""")
                    i = close + 1
                ElseIf c = "?"c Then
                    sb.Append("@p").Append(param)
                    param += 1
                    i += 1
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Dim start As Integer = i
                    While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c)
                        i += 1
                    End While
                    Dim word As String = sql.Substring(start, i - start)
                    If Not (word.Equals("cdate", StringComparison.OrdinalIgnoreCase) AndAlso sql.Substring(i).TrimStart().StartsWith("(")) Then
                        sb.Append(word)
                    End If
                ElseIf Char.IsDigit(c) Then
                    While i < sql.Length AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                        sb.Append(sql(i))
                        i += 1
                    End While
                    If i < sql.Length AndAlso (Char.IsLetter(sql(i)) OrElse sql(i) = "_"c) Then sb.Append(" ")
                Else
                    sb.Append(c)
                    i += 1
                End If
            End While
            Return sb.ToString()
        End Function

        ''' <summary>
        ''' Dates go in as yyyy-MM-dd (with the time when there is one), as date text does.
        ''' </summary>
        Public Shared Function ParameterValue(ByVal value As Object) As Object
            If TypeOf value Is DateTime Then
                Dim d As DateTime = CType(value, DateTime)
                Return d.ToString(If(d.TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), CultureInfo.InvariantCulture)
            End If
            If TypeOf value Is String Then Return IsoDate(CStr(value))
            Return value
        End Function

        ''' <summary>
        ''' "5-1-2026" (day first, as the forms write dd-MM-yyyy) and "2026-1-5" (Date_Pass_ToDB)
        ''' give "2026-01-05"; any other text is returned as it is.
        ''' </summary>
        Private Shared Function IsoDate(ByVal text As String) As String
            Dim y, m, d As Integer
            Dim match As Match = DayFirst.Match(text)
            If match.Success Then
                d = CInt(match.Groups(1).Value) : m = CInt(match.Groups(2).Value) : y = CInt(match.Groups(3).Value)
            Else
                match = YearFirst.Match(text)
                If Not match.Success Then Return text
                y = CInt(match.Groups(1).Value) : m = CInt(match.Groups(2).Value) : d = CInt(match.Groups(3).Value)
            End If
            If m < 1 OrElse m > 12 OrElse d < 1 OrElse d > DateTime.DaysInMonth(y, m) Then Return text
            Return New DateTime(y, m, d).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' The type a table column is declared with, whole numbers as Integer; Nothing for an
        ''' expression (MAX, SUM, a literal).
        ''' </summary>
        Public Shared Function DeclaredType(ByVal reader As SqliteDataReader, ByVal ordinal As Integer) As Type
            If String.IsNullOrEmpty(reader.GetDataTypeName(ordinal)) Then Return Nothing
            Dim t As Type = reader.GetFieldType(ordinal)
            If t Is GetType(Long) Then Return GetType(Integer)
            Return t
        End Function

        ''' <summary>
        ''' Jet's names: "ALIAS.NAME" (as SQLite gives it under full_column_names) only where
        ''' several columns of the result have that NAME, the bare NAME where one has.
        ''' </summary>
        Public Shared Function ColumnNames(ByVal reader As SqliteDataReader) As String()
            Dim names(reader.FieldCount - 1) As String
            Dim bare(reader.FieldCount - 1) As String
            Dim count As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
            For i As Integer = 0 To names.Length - 1
                names(i) = reader.GetName(i)
                bare(i) = names(i)
                If Regex.IsMatch(names(i), "^\w+\.\w+$") Then bare(i) = names(i).Substring(names(i).IndexOf("."c) + 1)
                count(bare(i)) = If(count.ContainsKey(bare(i)), count(bare(i)), 0) + 1
            Next
            For i As Integer = 0 To names.Length - 1
                If count(bare(i)) = 1 Then names(i) = bare(i)
            Next
            Return names
        End Function
    End Class

End Namespace
