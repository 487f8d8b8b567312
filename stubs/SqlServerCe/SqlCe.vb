' Stand-in for System.Data.SqlServerCe (Microsoft SQL Server Compact 4.0): the same classes over SQLite (Mono.Data.Sqlite).
Imports System.Data
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Enum RepairOption
        DeleteCorruptedRows = 0
        RecoverCorruptedRows = 1
        RecoverAllPossibleRows = 2
        RecoverAllOrFail = 3
    End Enum

    Public Class SqlCeException
        Inherits DbException
        Public Sub New(message As String, Optional inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class SqlCeLockException
        Inherits SqlCeException
        Public Sub New(message As String, Optional inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class SqlCeConnection
        Inherits DbConnection
        Friend ReadOnly Inner As New SqliteConnection()
        Private _cs As String = ""
        Private _file As String = ""

        Shared Sub New()
            For Each t In {GetType(SqlCeNocase), GetType(SqlCeLike), GetType(SqlCeLikeEscape)}
                SqliteFunction.RegisterFunction(t)
            Next
        End Sub
        Public Sub New()
        End Sub
        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ' file named by "Data Source=" / "datasource=", |DataDirectory| expanded; passwords and other keys are ignored
        Friend Shared Function Datei(cs As String) As String
            For Each teil In If(cs, "").Split(";"c)
                Dim i = teil.IndexOf("="c)
                If i < 0 Then Continue For
                Dim key = teil.Substring(0, i).Replace(" ", "").ToLowerInvariant()
                If key <> "datasource" Then Continue For
                Dim f = teil.Substring(i + 1).Trim().Trim("'"c, """"c).Trim()
                Dim dd = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dd) Then dd = AppDomain.CurrentDomain.BaseDirectory
                f = Regex.Replace(f, "\|DataDirectory\|[\\/]?", dd.TrimEnd("\"c, "/"c) & "/", RegexOptions.IgnoreCase)
                If Path.DirectorySeparatorChar = "/"c Then f = f.Replace("\"c, "/"c)
                Return f
            Next
            Return ""
        End Function

        Public Overrides Property ConnectionString As String
            Get
                Return _cs
            End Get
            Set(value As String)
                _cs = If(value, "")
                _file = Datei(_cs)
                Inner.ConnectionString = "Data Source=" & _file & ";FailIfMissing=True;Pooling=False;Journal Mode=WAL"
            End Set
        End Property
        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property
        Public Overrides ReadOnly Property DataSource As String
            Get
                Return _file
            End Get
        End Property
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' A fixed string in this stub, not read from the engine, whereas SQL Server
                ' Compact reports the version of the engine actually loaded.
                Return "4.0.8876.1"
            End Get
        End Property
        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property
        Public Overrides Sub Open()
            If Not File.Exists(_file) Then Throw New SqlCeException("The database file cannot be found. Check the path to the database. [ Data Source = " & _file & " ]")
            Inner.Open()
            SqlCeCommand.Pragma(Inner, "PRAGMA busy_timeout=30000")
        End Sub
        Public Overrides Sub Close()
            Inner.Close()
        End Sub
        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub
        Public Shadows Function BeginTransaction() As SqlCeTransaction
            Return New SqlCeTransaction(Me, Inner.BeginTransaction())
        End Function
        ''' <summary>
        ''' The isolation level is ignored here, so every transaction is a plain SQLite transaction;
        ''' SQL Server Compact honours ReadCommitted, RepeatableRead and Serializable.
        ''' </summary>
        Public Shadows Function BeginTransaction(isolationLevel As IsolationLevel) As SqlCeTransaction
            Return BeginTransaction()
        End Function
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction()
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
        Private ReadOnly _con As SqlCeConnection
        Friend ReadOnly Inner As SqliteTransaction
        Friend Sub New(con As SqlCeConnection, inner As SqliteTransaction)
            _con = con : Me.Inner = inner
        End Sub
        Public Shadows ReadOnly Property Connection As SqlCeConnection
            Get
                Return _con
            End Get
        End Property
        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _con
            End Get
        End Property
        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                ' Always ReadCommitted in this stub, even for a transaction requested as
                ' Serializable, whereas SQL Server Compact reports the level the transaction was
                ' started with.
                Return IsolationLevel.ReadCommitted
            End Get
        End Property
        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub
        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter
        Private _sqlDbType As SqlDbType = SqlDbType.NVarChar
        Private _dbType As DbType = DbType.String
        Private _name As String = ""
        Private _source As String = ""

        Public Sub New()
        End Sub
        Public Sub New(parameterName As String, value As Object)
            _name = parameterName : Me.Value = value
        End Sub
        Public Sub New(parameterName As String, dbType As SqlDbType)
            _name = parameterName : SqlDbType = dbType
        End Sub
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer)
            Me.New(parameterName, dbType) : Me.Size = size
        End Sub
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, sourceColumn As String)
            Me.New(parameterName, dbType, size) : Me.SourceColumn = sourceColumn
        End Sub
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction : Me.IsNullable = isNullable : Me.Precision = precision : Me.Scale = scale
            Me.SourceVersion = sourceVersion : Me.Value = value
        End Sub

        Public Property SqlDbType As SqlDbType
            Get
                Return _sqlDbType
            End Get
            Set(value As SqlDbType)
                _sqlDbType = value
                ' Only these types get a matching DbType. Any other, such as UniqueIdentifier,
                ' TinyInt or Real, falls to String here, whereas SQL Server Compact maps
                ' UniqueIdentifier to Guid, TinyInt to Byte and Real to Single.
                Select Case value
                    Case SqlDbType.BigInt : _dbType = DbType.Int64
                    Case SqlDbType.Int : _dbType = DbType.Int32
                    Case SqlDbType.SmallInt : _dbType = DbType.Int16
                    Case SqlDbType.Bit : _dbType = DbType.Boolean
                    Case SqlDbType.DateTime : _dbType = DbType.DateTime
                    Case SqlDbType.Float : _dbType = DbType.Double
                    Case SqlDbType.Decimal, SqlDbType.Money : _dbType = DbType.Decimal
                    Case SqlDbType.Image, SqlDbType.VarBinary : _dbType = DbType.Binary
                    Case Else : _dbType = DbType.String
                End Select
            End Set
        End Property
        Public Overrides Property DbType As DbType
            Get
                Return _dbType
            End Get
            Set(value As DbType)
                _dbType = value
                ' This mapping is narrower than the SqlDbType setter. Int16, Double or Guid all
                ' set SqlDbType to NVarChar, so setting DbType.Double leaves SqlDbType as NVarChar
                ' while DbType reads back as Double. SQL Server Compact would choose SmallInt,
                ' Float or UniqueIdentifier.
                Select Case value
                    Case DbType.Int64 : _sqlDbType = SqlDbType.BigInt
                    Case DbType.Int32 : _sqlDbType = SqlDbType.Int
                    Case DbType.Boolean : _sqlDbType = SqlDbType.Bit
                    Case DbType.DateTime, DbType.Date : _sqlDbType = SqlDbType.DateTime
                    Case Else : _sqlDbType = SqlDbType.NVarChar
                End Select
            End Set
        End Property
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
                Return _source
            End Get
            Set(value As String)
                _source = If(value, "")
            End Set
        End Property
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object
        Public Shadows Property Precision As Byte
        Public Shadows Property Scale As Byte
        Public Overrides Sub ResetDbType()
            SqlDbType = SqlDbType.NVarChar
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection
        Private ReadOnly _list As New List(Of SqlCeParameter)

        Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
            _list.Add(value)
            Return value
        End Function
        Public Overloads Function Add(parameterName As String, type As SqlDbType) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, type))
        End Function
        Public Overloads Function Add(parameterName As String, type As SqlDbType, size As Integer) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, type, size))
        End Function
        Public Overloads Overrides Function Add(value As Object) As Integer
            _list.Add(DirectCast(value, SqlCeParameter))
            Return _list.Count - 1
        End Function
        Public Function AddWithValue(parameterName As String, value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function
        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub
        Public Overrides Sub Clear()
            _list.Clear()
        End Sub
        Public Overloads Overrides Function Contains(value As Object) As Boolean
            Return _list.Contains(TryCast(value, SqlCeParameter))
        End Function
        Public Overloads Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function
        Public Overrides Sub CopyTo(array As Array, index As Integer)
            DirectCast(_list, ICollection).CopyTo(array, index)
        End Sub
        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property
        Public Overrides Function GetEnumerator() As IEnumerator
            Return _list.GetEnumerator()
        End Function
        Public Overloads Overrides Function IndexOf(value As Object) As Integer
            Return _list.IndexOf(TryCast(value, SqlCeParameter))
        End Function
        Public Overloads Overrides Function IndexOf(parameterName As String) As Integer
            Return _list.FindIndex(Function(p) String.Equals(p.ParameterName.TrimStart("@"c), If(parameterName, "").TrimStart("@"c), StringComparison.OrdinalIgnoreCase))
        End Function
        Public Overrides Sub Insert(index As Integer, value As Object)
            _list.Insert(index, DirectCast(value, SqlCeParameter))
        End Sub
        Public Overrides Sub Remove(value As Object)
            _list.Remove(TryCast(value, SqlCeParameter))
        End Sub
        Public Overloads Overrides Sub RemoveAt(index As Integer)
            _list.RemoveAt(index)
        End Sub
        Public Overloads Overrides Sub RemoveAt(parameterName As String)
            RemoveAt(IndexOf(parameterName))
        End Sub
        Public Shadows Property Item(index As Integer) As SqlCeParameter
            Get
                Return _list(index)
            End Get
            Set(value As SqlCeParameter)
                _list(index) = value
            End Set
        End Property
        Public Shadows Property Item(parameterName As String) As SqlCeParameter
            Get
                Return _list(IndexOf(parameterName))
            End Get
            Set(value As SqlCeParameter)
                _list(IndexOf(parameterName)) = value
            End Set
        End Property
        Protected Overloads Overrides Function GetParameter(index As Integer) As DbParameter
            Return _list(index)
        End Function
        Protected Overloads Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _list(IndexOf(parameterName))
        End Function
        Protected Overloads Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _list(index) = DirectCast(value, SqlCeParameter)
        End Sub
        Protected Overloads Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _list(IndexOf(parameterName)) = DirectCast(value, SqlCeParameter)
        End Sub
        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _list
            End Get
        End Property
    End Class

    Public Class SqlCeDataReader
        Inherits DbDataReader
        Private ReadOnly _r As SqliteDataReader
        Private ReadOnly _cmd As SqliteCommand
        Friend Sub New(cmd As SqliteCommand, behavior As CommandBehavior)
            _cmd = cmd : _r = cmd.ExecuteReader(behavior)
        End Sub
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
        Default Public Overloads Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property
        Default Public Overloads Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property
        Public Overrides Sub Close()
            _r.Close()
            _cmd.Dispose()
        End Sub
        ''' <summary>
        ''' The typed getters that go through GetValue convert the value with Convert. So an integer
        ''' 1 or the text 'True' both give True here, and the text '12' gives 12 from GetInt32. SQL
        ''' Server Compact's reader throws InvalidCastException when the column's type does not
        ''' match.
        ''' </summary>
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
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
        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return Convert.ToDateTime(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function
        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function
        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return _r.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function
        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return _r.GetGuid(ordinal)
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
        Public Overrides Function GetName(ordinal As Integer) As String
            Return _r.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(name As String) As Integer
            Return _r.GetOrdinal(name)
        End Function
        Public Overrides Function GetSchemaTable() As DataTable
            Return _r.GetSchemaTable()
        End Function
        Public Overrides Function GetString(ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal))
        End Function
        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return SqlCeCommand.Wert(_r, ordinal)
        End Function
        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n = Math.Min(values.Length, FieldCount)
            For i = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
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

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter
        Public Sub New()
        End Sub
        Public Sub New(selectCommand As SqlCeCommand)
            Me.SelectCommand = selectCommand
        End Sub
        Public Sub New(selectCommandText As String, selectConnection As SqlCeConnection)
            Me.New(New SqlCeCommand(selectCommandText, selectConnection))
        End Sub
        Public Sub New(selectCommandText As String, selectConnectionString As String)
            Me.New(selectCommandText, New SqlCeConnection(selectConnectionString))
        End Sub
        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return DirectCast(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return DirectCast(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property
        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property
        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
