' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which cannot be had on Linux.
' Only the classes and members that the program calls. The work is handed on to SQLite through
' Mono.Data.Sqlite; this file opens the .sdf file and gives SQLite's columns of type DATETIME the
' date semantics that SQL Server Compact has, and LIKE its [ ] sets.

''' <summary>
''' A connection to the database file named by Data Source. |DataDirectory| is the AppDomain's
''' DataDirectory, or the program's folder where none is set; a backslash works on Linux too.
''' </summary>
Public NotInheritable Class SqlCeConnection
    Inherits DbConnection

    Private _connectionString As String = ""
    Private _tables As New Dictionary(Of String, List(Of KeyValuePair(Of String, Boolean)))(StringComparer.OrdinalIgnoreCase)
    Friend Inner As SqliteConnection

    Public Overrides Property ConnectionString As String
        Get
            Return _connectionString
        End Get
        Set(ByVal value As String)
            _connectionString = If(value, "")
        End Set
    End Property

    Public Overrides ReadOnly Property DataSource As String
        Get
            Dim file As String = Regex.Match(_connectionString, "Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim()
            Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
            file = file.Replace("|DataDirectory|", folder & "\").Replace("\"c, IO.Path.DirectorySeparatorChar)
            Return IO.Path.GetFullPath(file)
        End Get
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return DataSource
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return "SQLite " & SqliteConnection.SQLiteVersion
        End Get
    End Property

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
        End Get
    End Property

    ''' <summary>
    ''' A missing file is an error, as with SQL Server Compact: the file ships with the program.
    ''' </summary>
    Public Overrides Sub Open()
        Dim file As String = DataSource
        If Not IO.File.Exists(file) Then
            Throw New IO.FileNotFoundException("The database file cannot be found. Check the path to the database. [ Data Source = " & file & " ]", file)
        End If
        Inner = New SqliteConnection("Data Source=" & file & ";Version=3")
        Inner.Open()
    End Sub

    Public Overrides Sub Close()
        If Inner IsNot Nothing Then
            Inner.Dispose()
            Inner = Nothing
        End If
    End Sub

    Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
        Throw New NotSupportedException()
    End Sub

    Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
        Return New SqlCeTransaction(Me, Inner.BeginTransaction())
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New SqlCeCommand("", Me)
    End Function

    ''' <summary>
    ''' The table's columns in order, each with True where SQLite holds it as DATETIME.
    ''' </summary>
    Private Function Columns(ByVal table As String) As List(Of KeyValuePair(Of String, Boolean))
        If Not _tables.ContainsKey(table) Then
            Dim list As New List(Of KeyValuePair(Of String, Boolean))
            Using cmd As New SqliteCommand("PRAGMA table_info([" & table & "])", Inner)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        list.Add(New KeyValuePair(Of String, Boolean)(r("name").ToString(), r("type").ToString().ToUpperInvariant().Contains("DATE")))
                    End While
                End Using
            End Using
            _tables(table) = list
        End If
        Return _tables(table)
    End Function

    ''' <summary>
    ''' SQL Server Compact reads a string compared with or stored in a datetime column as a date in
    ''' the program's culture. SQLite keeps DATETIME as sortable text, so a quoted date compared
    ''' with such a column is rewritten as that text, and each parameter stored in or compared with
    ''' one is named in dateParameters, for SqlCeCommand to convert its value.
    ''' </summary>
    Friend Function DateAware(ByVal sql As String, ByVal dateParameters As HashSet(Of String)) As String
        Dim table As Match = Regex.Match(sql, "\b(?:FROM|INTO|UPDATE)\s+\[?(\w+)", RegexOptions.IgnoreCase)
        If Not table.Success Then Return sql
        Dim cols = Columns(table.Groups(1).Value)
        If Not cols.Exists(Function(c) c.Value) Then Return sql

        Dim operand As Func(Of String, String) =
            Function(text As String)
                Dim d As DateTime
                If text.StartsWith("@") Then
                    dateParameters.Add(text)
                ElseIf text.StartsWith("'") AndAlso DateTime.TryParse(text.Trim("'"c), CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then
                    Return "'" & SqlCeCommand.DateText(d) & "'"
                End If
                Return text
            End Function
        Dim isDate As Func(Of String, Boolean) = Function(name) cols.Exists(Function(c) c.Value AndAlso c.Key.Equals(name, StringComparison.OrdinalIgnoreCase))

        ' INSERT ... VALUES without a column list: the n-th value goes into the n-th column.
        Dim insert As Match = Regex.Match(sql, "^\s*INSERT\s+INTO\s+\[?\w+\]?\s*VALUES\s*\((.*)\)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If insert.Success Then
            Dim values As String() = insert.Groups(1).Value.Split(","c)
            For i As Integer = 0 To Math.Min(values.Length, cols.Count) - 1
                If cols(i).Value Then operand(values(i).Trim())
            Next
        End If
        sql = Regex.Replace(sql, "\[?(\w+)\]?(\s*(?:=|<>|<=|>=|<|>)\s*)('[^']*'|@\w+)",
                            Function(m) If(isDate(m.Groups(1).Value), m.Groups(1).Value & m.Groups(2).Value & operand(m.Groups(3).Value), m.Value))
        sql = Regex.Replace(sql, "\[?(\w+)\]?(\s+BETWEEN\s+)('[^']*'|@\w+)(\s+AND\s+)('[^']*'|@\w+)",
                            Function(m) If(isDate(m.Groups(1).Value), m.Groups(1).Value & m.Groups(2).Value & operand(m.Groups(3).Value) & m.Groups(4).Value & operand(m.Groups(5).Value), m.Value),
                            RegexOptions.IgnoreCase)
        Return sql
    End Function
End Class

Public NotInheritable Class SqlCeTransaction
    Inherits DbTransaction

    Private ReadOnly _connection As SqlCeConnection
    Friend ReadOnly Inner As SqliteTransaction

    Friend Sub New(ByVal connection As SqlCeConnection, ByVal inner As SqliteTransaction)
        _connection = connection
        Me.Inner = inner
    End Sub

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
        Inner.Commit()
    End Sub

    Public Overrides Sub Rollback()
        Inner.Rollback()
    End Sub
End Class

''' <summary>
''' SQL Server Compact's LIKE, which SQLite then calls for every LIKE: % and _ as in SQLite, [abc]
''' or [a-c] one character of the set, [^abc] one outside it, letters in either case.
''' </summary>
<SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public NotInheritable Class SqlCeLike
    Inherits SqliteFunction

    ''' <summary>SQLite hands the pattern first and the text second.</summary>
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsDBNull(args(0)) OrElse IsDBNull(args(1)) Then Return DBNull.Value
        Dim pattern As String = Regex.Replace(CStr(args(0)), "\[(\^?)([^\]]*)\]|%|_|[^%_\[]+|\[",
            Function(m As Match) As String
                If m.Value = "%" Then Return ".*"
                If m.Value = "_" Then Return "."
                If m.Groups(2).Success Then Return "[" & m.Groups(1).Value & Regex.Escape(m.Groups(2).Value) & "]"
                Return Regex.Escape(m.Value)
            End Function)
        Return If(Regex.IsMatch(CStr(args(1)), "\A" & pattern & "\z", RegexOptions.IgnoreCase Or RegexOptions.Singleline), 1, 0)
    End Function
End Class
