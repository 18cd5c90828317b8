' Replacement for Oracle's data provider (Oracle.DataAccess.Client), which can't be had here.
' It hands every call on to PostgreSQL through Npgsql. The database is named by the connection
' string's Data Source; host, port, user and password come from the environment variables
' PGHOST, PGPORT, PGUSER and PGPASSWORD. The few Oracle-only forms the program's SQL uses
' (NVL, SEQ.NEXTVAL, FROM DUAL, SYSDATE) are turned into PostgreSQL before a command runs.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Npgsql

Namespace Oracle.DataAccess.Client

    Public Class OracleConnection
        Inherits DbConnection

        Friend ReadOnly mcnnPg As New NpgsqlConnection
        Private mstrConnectionString As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return mstrConnectionString
            End Get
            Set(value As String)
                ' Unlike Oracle's provider, which logs on with the User Id and Password keys of
                ' this string, those keys are read by nothing here, so "Data Source=SALES;User
                ' Id=X" connects to PostgreSQL database SALES as whatever user PGUSER gives.
                mstrConnectionString = value
                Dim ora As New DbConnectionStringBuilder
                ora.ConnectionString = value
                Dim pg As New NpgsqlConnectionStringBuilder
                If ora.ContainsKey("Data Source") Then pg.Database = CStr(ora("Data Source"))
                pg.Host = Environment.GetEnvironmentVariable("PGHOST")
                If Environment.GetEnvironmentVariable("PGPORT") <> "" Then pg.Port = CInt(Environment.GetEnvironmentVariable("PGPORT"))
                pg.Username = Environment.GetEnvironmentVariable("PGUSER")
                pg.Password = Environment.GetEnvironmentVariable("PGPASSWORD")
                ' Oracle's provider pools connections by default; here every Open makes a fresh
                ' server connection.
                pg.Pooling = False
                mcnnPg.ConnectionString = pg.ConnectionString
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return mcnnPg.Database
            End Get
        End Property

        ''' <summary>
        ''' Unlike Oracle's provider, which gives back the connection string's Data Source here,
        ''' this returns Npgsql's server name; the Data Source value shows up in Database instead.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Return mcnnPg.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Gives the PostgreSQL server's version string, not an Oracle one.
                Return mcnnPg.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return mcnnPg.State
            End Get
        End Property

        Public Overrides Sub Open()
            mcnnPg.Open()
        End Sub

        Public Overrides Sub Close()
            mcnnPg.Close()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then mcnnPg.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            mcnnPg.ChangeDatabase(databaseName)
        End Sub

        Public Shadows Function BeginTransaction() As OracleTransaction
            Return New OracleTransaction(Me, mcnnPg.BeginTransaction())
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New OracleTransaction(Me, mcnnPg.BeginTransaction(isolationLevel))
        End Function

        Public Shadows Function CreateCommand() As OracleCommand
            Return New OracleCommand With {.Connection = Me}
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function
    End Class

    Public Class OracleTransaction
        Inherits DbTransaction

        Private ReadOnly mcnnOwner As OracleConnection
        Friend ReadOnly mtrnPg As NpgsqlTransaction

        Friend Sub New(ByVal owner As OracleConnection, ByVal pg As NpgsqlTransaction)
            mcnnOwner = owner
            mtrnPg = pg
        End Sub

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return mtrnPg.IsolationLevel
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return mcnnOwner
            End Get
        End Property

        Public Overrides Sub Commit()
            mtrnPg.Commit()
        End Sub

        Public Overrides Sub Rollback()
            mtrnPg.Rollback()
        End Sub
    End Class

    Public Class OracleParameter
        Inherits DbParameter

        Friend ReadOnly mprmPg As New NpgsqlParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub

        Public Overrides Property ParameterName As String
            Get
                Return mprmPg.ParameterName
            End Get
            Set(value As String)
                mprmPg.ParameterName = value.TrimStart(":"c)
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return mprmPg.Value
            End Get
            Set(value As Object)
                mprmPg.Value = If(value, DBNull.Value)
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Return mprmPg.DbType
            End Get
            Set(value As DbType)
                mprmPg.DbType = value
            End Set
        End Property

        Public Overrides Property Direction As ParameterDirection
            Get
                Return mprmPg.Direction
            End Get
            Set(value As ParameterDirection)
                mprmPg.Direction = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean
            Get
                Return mprmPg.IsNullable
            End Get
            Set(value As Boolean)
                mprmPg.IsNullable = value
            End Set
        End Property

        Public Overrides Property SourceColumn As String
            Get
                Return mprmPg.SourceColumn
            End Get
            Set(value As String)
                mprmPg.SourceColumn = value
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean
            Get
                Return mprmPg.SourceColumnNullMapping
            End Get
            Set(value As Boolean)
                mprmPg.SourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property Size As Integer
            Get
                Return mprmPg.Size
            End Get
            Set(value As Integer)
                mprmPg.Size = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            mprmPg.ResetDbType()
        End Sub
    End Class

    Public Class OracleParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly mlst As New List(Of OracleParameter)

        Public Overloads Function Add(ByVal parameter As OracleParameter) As OracleParameter
            mlst.Add(parameter)
            Return parameter
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal value As Object) As OracleParameter
            Return Add(New OracleParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(value As Object) As Integer
            mlst.Add(DirectCast(value, OracleParameter))
            Return mlst.Count - 1
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return mlst.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return mlst
            End Get
        End Property

        Public Overrides Sub AddRange(values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            mlst.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return mlst.Contains(TryCast(value, OracleParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            DirectCast(mlst, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return mlst.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return mlst.IndexOf(TryCast(value, OracleParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return mlst.FindIndex(Function(p) p.ParameterName = parameterName.TrimStart(":"c))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            mlst.Insert(index, DirectCast(value, OracleParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            mlst.Remove(DirectCast(value, OracleParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            mlst.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            mlst.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            mlst(index) = DirectCast(value, OracleParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            mlst(IndexOf(parameterName)) = DirectCast(value, OracleParameter)
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return mlst(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return mlst(IndexOf(parameterName))
        End Function
    End Class

    Public Class OracleCommand
        Inherits DbCommand

        Private mcnnOwner As OracleConnection
        Private mtrnOwner As OracleTransaction
        Private ReadOnly mprms As New OracleParameterCollection

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OracleConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Shadows Property Connection As OracleConnection
            Get
                Return mcnnOwner
            End Get
            Set(value As OracleConnection)
                mcnnOwner = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return mcnnOwner
            End Get
            Set(value As DbConnection)
                mcnnOwner = DirectCast(value, OracleConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OracleTransaction
            Get
                Return mtrnOwner
            End Get
            Set(value As OracleTransaction)
                mtrnOwner = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return mtrnOwner
            End Get
            Set(value As DbTransaction)
                mtrnOwner = DirectCast(value, OracleTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OracleParameterCollection
            Get
                Return mprms
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return mprms
            End Get
        End Property

        ''' <summary>Turns the Oracle-only forms the program's SQL uses into PostgreSQL.</summary>
        Friend Shared Function ToPostgres(ByVal sql As String) As String
            ' Where Oracle's provider sends SQL unchanged, this rewrites it by pattern, string
            ' literals included: "SELECT NVL(MAX(NO),0), ORD_SEQ.NEXTVAL, SYSDATE FROM DUAL"
            ' becomes "SELECT COALESCE(MAX(NO),0), nextval('ORD_SEQ'), LOCALTIMESTAMP", the
            ' whitespace before FROM DUAL going with it.
            sql = Regex.Replace(sql, "\bNVL\s*\(", "COALESCE(", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "\b(\w+)\.NEXTVAL\b", "nextval('$1')", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "\s+FROM\s+DUAL\b", "", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "\bSYSDATE\b", "LOCALTIMESTAMP", RegexOptions.IgnoreCase)
            Return sql
        End Function

        Private Function CreatePg() As NpgsqlCommand
            Dim cmd As New NpgsqlCommand(ToPostgres(CommandText), mcnnOwner.mcnnPg)
            If mtrnOwner IsNot Nothing Then cmd.Transaction = mtrnOwner.mtrnPg
            cmd.CommandTimeout = CommandTimeout
            For Each p As OracleParameter In mprms
                ' Clones are sent, so any output or return value Npgsql writes back lands on the
                ' clone and never reaches the caller's OracleParameter, whereas Oracle's provider
                ' fills such parameters in after the call.
                cmd.Parameters.Add(p.mprmPg.Clone())
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As NpgsqlCommand = CreatePg()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As NpgsqlCommand = CreatePg()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OracleDataReader
            Return New OracleDataReader(CreatePg().ExecuteReader())
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return New OracleDataReader(CreatePg().ExecuteReader(behavior))
        End Function

        ''' <summary>
        ''' Empty body: unlike Oracle's provider, which tries to stop a running command, Cancel does
        ''' nothing here.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OracleParameter
        End Function
    End Class

    Public Class OracleDataReader
        Inherits DbDataReader

        Private ReadOnly mdrdPg As NpgsqlDataReader

        Friend Sub New(ByVal pg As NpgsqlDataReader)
            mdrdPg = pg
        End Sub

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return mdrdPg(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return mdrdPg(name)
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return mdrdPg.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return mdrdPg.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return mdrdPg.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return mdrdPg.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return mdrdPg.RecordsAffected
            End Get
        End Property

        Public Overrides Sub Close()
            mdrdPg.Close()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return mdrdPg.GetSchemaTable()
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return mdrdPg.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return mdrdPg.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return mdrdPg.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return mdrdPg.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return mdrdPg.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return mdrdPg.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return mdrdPg.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return mdrdPg.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return mdrdPg.GetDouble(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return mdrdPg.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return mdrdPg.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return mdrdPg.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return mdrdPg.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return mdrdPg.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return mdrdPg.GetInt64(ordinal)
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return mdrdPg.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return mdrdPg.GetOrdinal(name)
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return mdrdPg.GetString(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return mdrdPg.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Return mdrdPg.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return mdrdPg.IsDBNull(ordinal)
        End Function

        Public Overrides Function NextResult() As Boolean
            Return mdrdPg.NextResult()
        End Function

        Public Overrides Function Read() As Boolean
            Return mdrdPg.Read()
        End Function
    End Class

End Namespace

Namespace Oracle.DataAccess.Types
    ''' <summary>Oracle's value types; the program imports the namespace and uses none of them.</summary>
    Friend Module OracleTypes
    End Module
End Namespace
