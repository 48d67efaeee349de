' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which cannot be had here: the classes WDay
' uses, wrapped over SQLite through Mono.Data.Sqlite. The .sdf files are plain SQLite databases.
'
' Connection strings are SQL Server Compact's ("Data Source=|DataDirectory|\Wd.db.sdf;Password=..."):
' |DataDirectory| is AppDomain data "DataDirectory", else the application folder; "\" becomes the
' platform separator; the password is accepted and ignored; a missing file is an error (FailIfMissing).
'
' SQL translations (statement text SQLite reads differently from SQL Server Compact):
' - "DELETE <table> ..." without FROM becomes "DELETE FROM <table> ...": sent by frm_Main (X_Sql_Azz),
'   frm_Gestio_Log, frm_Import_Log, frm_Log_Modif, frm_Anag_Mod_Ins.
' - A number written against the next word ("NUM_LOG = 5AND ..."), outside quoted text, gets a space
'   ("5 AND"), as SQL Server Compact reads it: sent by frm_Log_Modif (sSQL(6), sSQL(8)).
' Everything else the program sends ([brackets], @name parameters, COUNT/MAX/DISTINCT, LIKE) is read
' alike by both.
'
' A reader holds its rows in memory and lets SQLite go at once, so, as with SQL Server Compact, a reader
' left open or a connection closed under it does not lock the file for other connections.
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
                Inner.ConnectionString = ToSqlite(_cs)
            End Set
        End Property

        ' SQL Server Compact's connection string as Mono.Data.Sqlite reads it.
        Private Shared Function ToSqlite(ByVal cs As String) As String
            If cs.Trim() = "" Then Return ""
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = cs
            Dim src As String = ""
            If b.ContainsKey("Data Source") Then src = CStr(b("Data Source"))
            Const DD As String = "|DataDirectory|"
            If src.StartsWith(DD, StringComparison.OrdinalIgnoreCase) Then
                Dim dir = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                src = dir.TrimEnd("\"c, "/"c) & "\" & src.Substring(DD.Length).TrimStart("\"c, "/"c)
            End If
            Dim t As New DbConnectionStringBuilder()
            t("Data Source") = src.Replace("\"c, IO.Path.DirectorySeparatorChar)
            t("FailIfMissing") = "True"
            Return t.ConnectionString
        End Function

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

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            If isolationLevel = IsolationLevel.Unspecified Then Return New SqlCeTransaction(Me, Inner.BeginTransaction())
            Return New SqlCeTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand("", Me)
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

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            _con = connection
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

        Private Shared ReadOnly DeleteNoFrom As New Text.RegularExpressions.Regex("^\s*DELETE\s+(?!FROM\b)",
            Text.RegularExpressions.RegexOptions.IgnoreCase)

        Private Shared ReadOnly NumberThenWord As New Text.RegularExpressions.Regex("(?<=[\s=<>(,])(\d+)(?=[A-Za-z])")

        ' The statement as SQLite reads it (the translations in the file's header).
        Private Function Translate() As String
            Dim parts() As String = DeleteNoFrom.Replace(CommandText, "DELETE FROM ", 1).Split("'"c)
            For i As Integer = 0 To parts.Length - 1 Step 2
                parts(i) = NumberThenWord.Replace(parts(i), "$1 ")
            Next
            Return String.Join("'", parts)
        End Function

        ' Builds the SQLite command that does the work.
        Private Function Make() As SqliteCommand
            If _con Is Nothing Then Throw New InvalidOperationException("Connection property has not been initialized.")
            Dim c As New SqliteCommand(Translate(), _con.Inner)
            If _tr IsNot Nothing Then c.Transaction = _tr.Inner
            ' Only each parameter's name and value reach SQLite; SqlDbType, DbType, Size,
            ' Precision, Scale and Direction are kept but never used, unlike SQL Server Compact,
            ' which sends the value as the declared type. A Nothing value is sent as DBNull.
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
            Dim rdr As SqlCeDataReader
            Using c = Make()
                rdr = New SqlCeDataReader(c.ExecuteReader(behavior And Not CommandBehavior.CloseConnection))
            End Using
            ' The connection closes as soon as the rows are buffered, before the caller reads any
            ' of them. SQL Server Compact closes it only when the reader itself is closed. The
            ' caller sees the same rows either way.
            If (behavior And CommandBehavior.CloseConnection) <> 0 Then _con.Close()
            Return rdr
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function
    End Class

    Public Class SqlCeDataReader
        Inherits DbDataReader
        Private _names() As String
        Private _types() As Type
        Private _typeNames() As String
        Private _schema As DataTable
        Private _rows As New Collections.Generic.List(Of Object())
        Private _pos As Integer = -1
        Private _affected As Integer
        Private _closed As Boolean

        ' Reads all rows of the SQLite reader, then closes it.
        Friend Sub New(ByVal r As SqliteDataReader)
            Dim n = r.FieldCount
            ReDim _names(n - 1), _types(n - 1), _typeNames(n - 1)
            If n > 0 Then _schema = r.GetSchemaTable()
            While r.Read()
                Dim v(n - 1) As Object
                r.GetValues(v)
                _rows.Add(v)
                If _rows.Count = 1 Then ReadColumns(r)
            End While
            If _rows.Count = 0 Then ReadColumns(r)
            r.Close()
            _affected = r.RecordsAffected
        End Sub

        Private Sub ReadColumns(ByVal r As SqliteDataReader)
            For i = 0 To r.FieldCount - 1
                _names(i) = r.GetName(i)
                _types(i) = r.GetFieldType(i)
                _typeNames(i) = r.GetDataTypeName(i)
            Next
        End Sub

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

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _closed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _affected
            End Get
        End Property

        Public Overrides Sub Close()
            _closed = True
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return _schema
        End Function

        Public Overrides Function Read() As Boolean
            If _closed Then Throw New InvalidOperationException("The reader is closed.")
            If _pos < _rows.Count Then _pos += 1
            Return _pos < _rows.Count
        End Function

        Public Overrides Function NextResult() As Boolean
            _pos = _rows.Count
            Return False
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            If _pos < 0 OrElse _pos >= _rows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
            Return _rows(_pos)(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n = Math.Min(values.Length, FieldCount)
            For i = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return TypeOf GetValue(ordinal) Is DBNull
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _names(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Dim i = Array.FindIndex(_names, Function(x) String.Equals(x, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return _types(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _typeNames(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As Collections.IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As DateTime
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
            Dim v = GetValue(ordinal)
            Return If(TypeOf v Is Guid, CType(v, Guid), New Guid(v.ToString()))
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

        Public Overrides Function GetString(ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Dim v = CType(GetValue(ordinal), Byte())
            If buffer Is Nothing Then Return v.Length
            Dim n = CInt(Math.Max(0, Math.Min(length, v.Length - dataOffset)))
            Array.Copy(v, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Dim v = GetString(ordinal)
            If buffer Is Nothing Then Return v.Length
            Dim n = CInt(Math.Max(0, Math.Min(length, v.Length - dataOffset)))
            v.CopyTo(CInt(dataOffset), buffer, bufferOffset, n)
            Return n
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

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection,
                       ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String,
                       ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            Me.ParameterName = parameterName
            ' Setting SqlDbType here leaves DbType at String. In SQL Server Compact, setting
            ' either one changes the other to match.
            Me.SqlDbType = dbType
            Me.Size = size
            Me.SourceColumn = sourceColumn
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

End Namespace
