' Stand-in for SQL Server Compact (System.Data.SqlServerCe): the data reader and the data adapter
' with its command builder, over SQLite through Mono.Data.Sqlite.

''' <summary>
''' The rows are read from SQLite at once, so no statement stays open after ExecuteReader and a
''' reader that the program never closes holds no lock on the file.
''' </summary>
Public NotInheritable Class SqlCeDataReader
    Inherits DbDataReader

    Private ReadOnly _names As New List(Of String)
    Private ReadOnly _types As New List(Of Type)
    Private ReadOnly _typeNames As New List(Of String)
    Private ReadOnly _rows As New List(Of Object())
    Private ReadOnly _schema As DataTable
    Private ReadOnly _recordsAffected As Integer
    Private _position As Integer = -1
    Private _closed As Boolean

    Friend Sub New(ByVal reader As SqliteDataReader, ByVal behavior As CommandBehavior)
        If (behavior And (CommandBehavior.KeyInfo Or CommandBehavior.SchemaOnly)) <> 0 Then _schema = reader.GetSchemaTable()
        For i As Integer = 0 To reader.FieldCount - 1
            _names.Add(reader.GetName(i))
            _types.Add(reader.GetFieldType(i))
            _typeNames.Add(reader.GetDataTypeName(i))
        Next
        If (behavior And CommandBehavior.SchemaOnly) = 0 Then
            While reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                _rows.Add(values)
            End While
        End If
        reader.Close()
        _recordsAffected = reader.RecordsAffected
    End Sub

    Public Overrides Function Read() As Boolean
        If _position < _rows.Count Then _position += 1
        Return _position < _rows.Count
    End Function

    Public Overrides Function NextResult() As Boolean
        Return False
    End Function

    Public Overrides Sub Close()
        ' Closing only sets the flag. Rows can still be read afterwards, and
        ' CommandBehavior.CloseConnection leaves the connection open. SQL Server Compact's reader
        ' refuses reads after Close and closes the connection for that behavior.
        _closed = True
    End Sub

    Public Overrides ReadOnly Property IsClosed As Boolean
        Get
            Return _closed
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

    Public Overrides ReadOnly Property Depth As Integer
        Get
            Return 0
        End Get
    End Property

    Public Overrides ReadOnly Property FieldCount As Integer
        Get
            Return _names.Count
        End Get
    End Property

    Public Overrides Function GetSchemaTable() As DataTable
        ' Gives Nothing unless the command ran with KeyInfo or SchemaOnly, since only then did the
        ' constructor read the schema. SQL Server Compact gives a schema table without either.
        Return _schema
    End Function

    Public Overrides Function GetName(ByVal ordinal As Integer) As String
        Return _names(ordinal)
    End Function

    Public Overrides Function GetOrdinal(ByVal name As String) As Integer
        Dim i As Integer = _names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
        If i < 0 Then Throw New IndexOutOfRangeException(name)
        Return i
    End Function

    Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
        Return _types(ordinal)
    End Function

    Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
        Return _typeNames(ordinal)
    End Function

    Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
        If _position < 0 OrElse _position >= _rows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
        Return _rows(_position)(ordinal)
    End Function

    Public Overrides Function GetValues(ByVal values As Object()) As Integer
        Dim n As Integer = Math.Min(values.Length, FieldCount)
        ' Unlike GetValue, this does not check the position. Calling it before the first Read or
        ' after the last fails with ArgumentOutOfRangeException rather than the
        ' InvalidOperationException that a real reader throws.
        Array.Copy(_rows(_position), values, n)
        Return n
    End Function

    Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
        Get
            Return GetValue(ordinal)
        End Get
    End Property

    Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
        Get
            Return GetValue(GetOrdinal(name))
        End Get
    End Property

    Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
        Return GetValue(ordinal) Is DBNull.Value
    End Function

    Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
        Return Convert.ToBoolean(GetValue(ordinal))
    End Function

    Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
        Return Convert.ToByte(GetValue(ordinal))
    End Function

    Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
        Return Convert.ToChar(GetValue(ordinal))
    End Function

    Public Overrides Function GetDateTime(ByVal ordinal As Integer) As DateTime
        Return Convert.ToDateTime(GetValue(ordinal))
    End Function

    Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
        Return Convert.ToDecimal(GetValue(ordinal))
    End Function

    Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
        Return Convert.ToDouble(GetValue(ordinal))
    End Function

    Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
        Return Convert.ToSingle(GetValue(ordinal))
    End Function

    Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
        Return CType(GetValue(ordinal), Guid)
    End Function

    Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
        Return Convert.ToInt16(GetValue(ordinal))
    End Function

    Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
        Return Convert.ToInt32(GetValue(ordinal))
    End Function

    Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
        Return Convert.ToInt64(GetValue(ordinal))
    End Function

    Public Overrides Function GetString(ByVal ordinal As Integer) As String
        Return Convert.ToString(GetValue(ordinal))
    End Function

    Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
        Dim data As Byte() = CType(GetValue(ordinal), Byte())
        If buffer Is Nothing Then Return data.Length
        Dim n As Integer = CInt(Math.Min(length, data.Length - dataOffset))
        Array.Copy(data, dataOffset, buffer, bufferOffset, n)
        Return n
    End Function

    Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
        Dim data As Char() = GetString(ordinal).ToCharArray()
        If buffer Is Nothing Then Return data.Length
        Dim n As Integer = CInt(Math.Min(length, data.Length - dataOffset))
        Array.Copy(data, dataOffset, buffer, bufferOffset, n)
        Return n
    End Function

    Public Overrides Function GetEnumerator() As IEnumerator
        Return New DbEnumerator(Me)
    End Function
End Class

Public NotInheritable Class SqlCeDataAdapter
    Inherits DbDataAdapter

    ''' <summary>
    ''' Raised before each row is written back; SqlCeCommandBuilder makes the command here.
    ''' </summary>
    Public Event RowUpdating As EventHandler(Of RowUpdatingEventArgs)

    Public Sub New()
    End Sub

    Public Sub New(ByVal selectCommand As SqlCeCommand)
        Me.SelectCommand = selectCommand
    End Sub

    Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As SqlCeConnection)
        Me.SelectCommand = New SqlCeCommand(selectCommandText, selectConnection)
    End Sub

    Public Shadows Property SelectCommand As SqlCeCommand
        Get
            Return CType(MyBase.SelectCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.SelectCommand = value
        End Set
    End Property

    Public Shadows Property InsertCommand As SqlCeCommand
        Get
            Return CType(MyBase.InsertCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.InsertCommand = value
        End Set
    End Property

    Public Shadows Property UpdateCommand As SqlCeCommand
        Get
            Return CType(MyBase.UpdateCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.UpdateCommand = value
        End Set
    End Property

    Public Shadows Property DeleteCommand As SqlCeCommand
        Get
            Return CType(MyBase.DeleteCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.DeleteCommand = value
        End Set
    End Property

    Protected Overrides Sub OnRowUpdating(ByVal value As RowUpdatingEventArgs)
        RaiseEvent RowUpdating(Me, value)
    End Sub
End Class

''' <summary>
''' Makes the INSERT, UPDATE and DELETE of a data adapter from its SELECT, keyed on the table's
''' primary key.
''' </summary>
Public NotInheritable Class SqlCeCommandBuilder
    Inherits DbCommandBuilder

    Public Sub New(ByVal adapter As SqlCeDataAdapter)
        QuotePrefix = "["
        QuoteSuffix = "]"
        ConflictOption = ConflictOption.OverwriteChanges
        DataAdapter = adapter
    End Sub

    Protected Overrides Sub ApplyParameterInfo(ByVal parameter As DbParameter, ByVal row As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
        parameter.DbType = CType(row(SchemaTableColumn.ProviderType), DbType)
    End Sub

    Protected Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
        Return "@p" & parameterOrdinal
    End Function

    Protected Overrides Function GetParameterName(ByVal parameterName As String) As String
        Return "@" & parameterName
    End Function

    Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
        Return "@p" & parameterOrdinal
    End Function

    Private Sub Adapter_RowUpdating(ByVal sender As Object, ByVal e As RowUpdatingEventArgs)
        RowUpdatingHandler(e)
    End Sub

    Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As DbDataAdapter)
        Dim ce As SqlCeDataAdapter = CType(adapter, SqlCeDataAdapter)
        If adapter Is DataAdapter Then
            RemoveHandler ce.RowUpdating, AddressOf Adapter_RowUpdating
        Else
            AddHandler ce.RowUpdating, AddressOf Adapter_RowUpdating
        End If
    End Sub
End Class
