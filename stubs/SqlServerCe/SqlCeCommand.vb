' Stand-in for SQL Server Compact (System.Data.SqlServerCe): commands, parameters and the data
' reader, handed on to SQLite through Mono.Data.Sqlite. The SQL runs as the program writes it.

Public NotInheritable Class SqlCeCommand
    Inherits DbCommand

    Private _connection As SqlCeConnection
    Private _transaction As SqlCeTransaction
    Private ReadOnly _parameters As New SqlCeParameterCollection()

    Public Sub New()
    End Sub

    Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
        Me.CommandText = commandText
        _connection = connection
    End Sub

    Public Overrides Property CommandText As String = ""
    Public Overrides Property CommandTimeout As Integer = 0
    ''' <summary>
    ''' CommandType is never read, so the text always runs as SQL. SQL Server Compact instead opens
    ''' the table named by the text when the type is TableDirect.
    ''' </summary>
    Public Overrides Property CommandType As CommandType = CommandType.Text
    Public Overrides Property DesignTimeVisible As Boolean
    Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

    Public Shadows Property Connection As SqlCeConnection
        Get
            Return _connection
        End Get
        Set(ByVal value As SqlCeConnection)
            _connection = value
        End Set
    End Property

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
        Set(ByVal value As DbConnection)
            _connection = CType(value, SqlCeConnection)
        End Set
    End Property

    Public Shadows Property Transaction As SqlCeTransaction
        Get
            Return _transaction
        End Get
        Set(ByVal value As SqlCeTransaction)
            _transaction = value
        End Set
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return _transaction
        End Get
        Set(ByVal value As DbTransaction)
            _transaction = CType(value, SqlCeTransaction)
        End Set
    End Property

    Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return New SqlCeParameter()
    End Function

    ''' <summary>
    ''' Dates go to SQLite as sortable text, the form that its DATETIME columns hold.
    ''' </summary>
    Friend Shared Function DateText(ByVal value As DateTime) As String
        ' Fractions of a second are dropped, so 10:15:30.750 is stored as 10:15:30. A SQL Server
        ' Compact datetime keeps them to about a three-hundredth of a second.
        Return value.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    Private Function ToSqlite() As SqliteCommand
        If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
            Throw New InvalidOperationException("The connection is not open.")
        End If
        Dim dateParameters As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Dim cmd As SqliteCommand = _connection.Inner.CreateCommand()
        cmd.CommandText = _connection.DateAware(CommandText, dateParameters)
        If _transaction IsNot Nothing Then cmd.Transaction = _transaction.Inner
        For Each p As SqlCeParameter In _parameters
            Dim value As Object = If(p.Value, DBNull.Value)
            Dim d As DateTime
            If TypeOf value Is DateTime Then
                value = DateText(CDate(value))
            ElseIf TypeOf value Is String AndAlso (p.DbType = DbType.DateTime OrElse dateParameters.Contains(p.ParameterName)) _
                AndAlso DateTime.TryParse(CStr(value), CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then
                value = DateText(d)
            End If
            cmd.Parameters.AddWithValue(p.ParameterName, value)
        Next
        Return cmd
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Using cmd = ToSqlite()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Using r = ExecuteReader()
            Return If(r.Read(), r.GetValue(0), Nothing)
        End Using
    End Function

    Public Shadows Function ExecuteReader() As SqlCeDataReader
        Return ExecuteReader(CommandBehavior.Default)
    End Function

    Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As SqlCeDataReader
        Using cmd = ToSqlite()
            Using r = cmd.ExecuteReader(behavior)
                Return New SqlCeDataReader(r, behavior)
            End Using
        End Using
    End Function

    Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
        Return ExecuteReader(behavior)
    End Function

    Public Overrides Sub Cancel()
    End Sub

    ''' <summary>
    ''' Prepare does nothing here, while SQL Server Compact makes a prepared version of the command
    ''' on the data source. Each execution here builds and runs a fresh SQLite command anyway.
    ''' </summary>
    Public Overrides Sub Prepare()
    End Sub
End Class

Public NotInheritable Class SqlCeParameter
    Inherits DbParameter

    Public Sub New()
    End Sub

    Public Sub New(ByVal parameterName As String, ByVal value As Object)
        Me.ParameterName = parameterName
        Me.Value = value
    End Sub

    Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection,
                   ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String,
                   ByVal sourceVersion As DataRowVersion, ByVal value As Object)
        Me.ParameterName = parameterName
        ' Only SqlDbType.DateTime is carried over, and every other type leaves DbType at String,
        ' where SQL Server Compact sets the matching type. Here the value's own type decides how
        ' SQLite stores it.
        If dbType = SqlDbType.DateTime Then Me.DbType = Global.System.Data.DbType.DateTime
        Me.Size = size
        Me.Direction = direction
        Me.IsNullable = isNullable
        Me.SourceColumn = sourceColumn
        Me.SourceVersion = sourceVersion
        Me.Value = value
    End Sub

    Public Overrides Property DbType As DbType = Global.System.Data.DbType.String
    Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
    Public Overrides Property IsNullable As Boolean
    Public Overrides Property ParameterName As String = ""
    Public Overrides Property Size As Integer
    Public Overrides Property SourceColumn As String = ""
    Public Overrides Property SourceColumnNullMapping As Boolean
    Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
    Public Overrides Property Value As Object

    Public Overrides Sub ResetDbType()
        DbType = Global.System.Data.DbType.String
    End Sub
End Class

Public NotInheritable Class SqlCeParameterCollection
    Inherits DbParameterCollection

    Private ReadOnly _list As New List(Of SqlCeParameter)

    Public Overloads Function Add(ByVal parameter As SqlCeParameter) As SqlCeParameter
        _list.Add(parameter)
        Return parameter
    End Function

    Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqlCeParameter
        Return Add(New SqlCeParameter(parameterName, value))
    End Function

    Public Overloads Overrides Function Add(ByVal value As Object) As Integer
        _list.Add(CType(value, SqlCeParameter))
        Return _list.Count - 1
    End Function

    Public Overrides Sub AddRange(ByVal values As Array)
        For Each value As Object In values
            Add(value)
        Next
    End Sub

    Public Overrides ReadOnly Property Count As Integer
        Get
            Return _list.Count
        End Get
    End Property

    Public Overrides ReadOnly Property SyncRoot As Object
        Get
            Return _list
        End Get
    End Property

    Public Overrides Sub Clear()
        _list.Clear()
    End Sub

    Public Overrides Function Contains(ByVal value As Object) As Boolean
        Return _list.Contains(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function Contains(ByVal value As String) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
        CType(_list, ICollection).CopyTo(array, index)
    End Sub

    Public Overrides Function GetEnumerator() As IEnumerator
        Return _list.GetEnumerator()
    End Function

    Public Overrides Function IndexOf(ByVal value As Object) As Integer
        Return _list.IndexOf(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
        Return _list.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
        _list.Insert(index, CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub Remove(ByVal value As Object)
        _list.Remove(TryCast(value, SqlCeParameter))
    End Sub

    Public Overrides Sub RemoveAt(ByVal index As Integer)
        _list.RemoveAt(index)
    End Sub

    Public Overrides Sub RemoveAt(ByVal parameterName As String)
        _list.RemoveAt(IndexOf(parameterName))
    End Sub

    Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
        Return _list(index)
    End Function

    Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
        Return _list(IndexOf(parameterName))
    End Function

    Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
        _list(index) = CType(value, SqlCeParameter)
    End Sub

    Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
        _list(IndexOf(parameterName)) = CType(value, SqlCeParameter)
    End Sub
End Class
