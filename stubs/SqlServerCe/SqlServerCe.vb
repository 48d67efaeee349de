' Stand-in for SQL Server Compact (System.Data.SqlServerCe) over SQLite: every class wraps Mono.Data.Sqlite.
Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection
        Friend Inner As New SqliteConnection()
        Private _cs As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _cs
            End Get
            Set(value As String)
                _cs = If(value, "")
                Inner.ConnectionString = _cs
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Public Shadows Function BeginTransaction() As SqlCeTransaction
            Return New SqlCeTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New SqlCeTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Public Shadows Function CreateCommand() As SqlCeCommand
            Return New SqlCeCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class SqlCeTransaction
        Inherits DbTransaction
        Private _con As SqlCeConnection
        Friend Inner As SqliteTransaction

        Friend Sub New(ByVal con As SqlCeConnection, ByVal tr As SqliteTransaction)
            _con = con
            Inner = tr
        End Sub

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _con
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand
        Private _con As SqlCeConnection
        Private _tr As SqlCeTransaction
        Private _params As New SqlCeParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String)
            Me.CommandText = commandText
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            _con = connection
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection, ByVal transaction As SqlCeTransaction)
            Me.New(commandText, connection)
            _tr = transaction
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return _con
            End Get
            Set(value As SqlCeConnection)
                _con = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _con
            End Get
            Set(value As DbConnection)
                _con = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return _tr
            End Get
            Set(value As SqlCeTransaction)
                _tr = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _tr
            End Get
            Set(value As DbTransaction)
                _tr = CType(value, SqlCeTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _params
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _params
            End Get
        End Property

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        Public Shadows Function CreateParameter() As SqlCeParameter
            Return New SqlCeParameter()
        End Function

        ' Builds the SQLite command that does the work.
        Private Function Make() As SqliteCommand
            Dim c As New SqliteCommand(CommandText, _con.Inner)
            If _tr IsNot Nothing Then c.Transaction = _tr.Inner
            For Each p As SqlCeParameter In _params
                c.Parameters.Add(New SqliteParameter(p.ParameterName, If(p.Value, DBNull.Value)))
            Next
            Return c
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using c = Make()
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using c = Make()
                Return c.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As SqlCeDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As SqlCeDataReader
            Return New SqlCeDataReader(Make().ExecuteReader(behavior))
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function
    End Class

    Public Class SqlCeDataReader
        Inherits DbDataReader
        Private _r As SqliteDataReader

        Friend Sub New(ByVal r As SqliteDataReader)
            _r = r
        End Sub

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(_r.GetOrdinal(name))
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return _r.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _r.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _r.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _r.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _r.RecordsAffected
            End Get
        End Property

        Public Overrides Sub Close()
            _r.Close()
        End Sub

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return _r.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return _r.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return _r.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return _r.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return _r.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _r.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As DateTime
            Return _r.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return _r.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return _r.GetDouble(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As Collections.IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return _r.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return _r.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return _r.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return _r.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return _r.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return _r.GetInt64(ordinal)
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _r.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return _r.GetOrdinal(name)
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return _r.GetString(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return _r.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Return _r.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return _r.IsDBNull(ordinal)
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _r.NextResult()
        End Function

        Public Overrides Function Read() As Boolean
            Return _r.Read()
        End Function
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType)
            Me.ParameterName = parameterName
            Me.SqlDbType = dbType
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer)
            Me.New(parameterName, dbType)
            Me.Size = size
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal sourceColumn As String)
            Me.New(parameterName, dbType, size)
            Me.SourceColumn = sourceColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection,
                       ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String,
                       ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Property SqlDbType As SqlDbType = SqlDbType.NVarChar
        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object
        Public Shadows Property Precision As Byte
        Public Shadows Property Scale As Byte

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection
        Private _list As New Collections.Generic.List(Of SqlCeParameter)

        Public Overloads Function Add(ByVal value As SqlCeParameter) As SqlCeParameter
            _list.Add(value)
            Return value
        End Function

        Public Overloads Overrides Function Add(value As Object) As Integer
            _list.Add(CType(value, SqlCeParameter))
            Return _list.Count - 1
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal dbType As SqlDbType) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, dbType))
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As SqlCeParameter
            Get
                Return _list(index)
            End Get
            Set(value As SqlCeParameter)
                _list(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal name As String) As SqlCeParameter
            Get
                Return _list(IndexOf(name))
            End Get
            Set(value As SqlCeParameter)
                _list(IndexOf(name)) = value
            End Set
        End Property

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

        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _list.Clear()
        End Sub

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_list, Collections.ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Sub Insert(index As Integer, value As Object)
            _list.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _list.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _list.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _list.RemoveAt(IndexOf(parameterName))
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _list.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function GetEnumerator() As Collections.IEnumerator
            Return _list.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _list.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _list.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _list(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _list(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _list(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _list(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As SqlCeCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As SqlCeConnection)
            Me.SelectCommand = New SqlCeCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.New(selectCommandText, New SqlCeConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    Public Class SqlCeException
        Inherits DbException

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
