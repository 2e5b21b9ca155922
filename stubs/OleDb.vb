' STAND-IN: the Access database engine (the Jet OLE DB provider of System.Data.OleDb), which cannot
' be had here; Mono's own OleDb throws "OleDb is not implemented". Compiled into MaterialsList and
' Bramevan, these Friend classes replace Mono's. They hand the work on to SQLite through
' Mono.Data.Sqlite: the connection's Data Source names the database file (a .cdb is then a SQLite
' file), the given SQL runs unchanged and ? parameters bind in order. Fill and Update come from
' System.Data.Common's DbDataAdapter, as with the real provider.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' This stub has only these seven members, whereas System.Data.OleDb's OleDbType has many more.
    ''' The values given match the real ones.
    ''' </summary>
    Friend Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        [Date] = 7
        VarWChar = 202
        LongVarWChar = 203
    End Enum

    Friend Class OleDbConnection
        Inherits DbConnection

        Private m_ConnectionString As String = ""
        Friend Engine As SqliteConnection

        Public Overrides Property ConnectionString() As String
            Get
                Return m_ConnectionString
            End Get
            Set(ByVal Value As String)
                ' Stored without parsing or checking, unlike the real class, which parses the
                ' string when it is set.
                m_ConnectionString = Value
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim Builder As New DbConnectionStringBuilder()
                Builder.ConnectionString = m_ConnectionString
                If Not Builder.ContainsKey("Data Source") Then Return ""
                Return CStr(Builder("Data Source"))
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return DataSource
            End Get
        End Property

        ''' <summary>
        ''' In this stub this is the SQLite engine's version and not that of an OLE DB provider.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Engine.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Engine Is Nothing Then Return ConnectionState.Closed
                Return Engine.State
            End Get
        End Property

        ''' <summary>
        ''' Like Jet, a missing database file is an error rather than a new empty database.
        ''' </summary>
        Public Overrides Sub Open()
            ' Every key of the connection string except Data Source is dropped here, including
            ' Provider and any Jet options.
            Dim Builder As New DbConnectionStringBuilder()
            Builder("Data Source") = DataSource
            Builder("FailIfMissing") = "True"
            Engine = New SqliteConnection(Builder.ConnectionString)
            Engine.Open()
        End Sub

        Public Overrides Sub Close()
            If Engine IsNot Nothing Then Engine.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Engine.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Engine.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand With {.Connection = Me}
        End Function
    End Class

    Friend Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        ''' <summary>
        ''' In this stub dataType is ignored and DbType stays Object, whereas the real
        ''' OleDbParameter sets OleDbType and DbType from it.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            ParameterName = name
            Me.Size = size
            Me.SourceColumn = sourceColumn
        End Sub

        ''' <summary>
        ''' In this stub precision and scale are ignored, unlike in the real class, which stores
        ''' them.
        ''' </summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, direction, precision, scale, srcColumn, srcVersion, False, value)
            Me.IsNullable = isNullable
        End Sub

        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Friend Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly Items As New List(Of DbParameter)

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return Items
            End Get
        End Property

        ''' <summary>
        ''' In this stub only this object-typed Add exists. The real collection also has typed
        ''' overloads and AddWithValue.
        ''' </summary>
        Public Overrides Function Add(ByVal value As Object) As Integer
            Items.Add(CType(value, DbParameter))
            Return Items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each Item As Object In values
                Add(Item)
            Next
        End Sub

        Public Overrides Sub Clear()
            Items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return Items.Contains(TryCast(value, DbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(Items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return Items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return Items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return Items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return Items.IndexOf(TryCast(value, DbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return Items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            Items.Insert(index, CType(value, DbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            Items.Remove(CType(value, DbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            Items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            Items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            Items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            Items(IndexOf(parameterName)) = value
        End Sub
    End Class

    Friend Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly m_Parameters As New OleDbParameterCollection

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Public Shadows Property Connection As OleDbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return m_Parameters
            End Get
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal Value As DbConnection)
                Connection = CType(Value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return m_Parameters
            End Get
        End Property

        ''' <summary>
        ''' The same SQL on the SQLite connection, each parameter bound to the next ? in turn.
        ''' </summary>
        Private Function EngineCommand() As SqliteCommand
            ' Only each parameter's Value is passed on. Direction, DbType and Size have no effect,
            ' and CommandType and the command's Transaction are never handed to SQLite.
            Dim Command As New SqliteCommand(CommandText, Connection.Engine)
            For Each Parameter As DbParameter In m_Parameters
                Command.Parameters.Add(New SqliteParameter() With {.Value = Parameter.Value})
            Next
            Return Command
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return EngineCommand().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return EngineCommand().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return EngineCommand().ExecuteScalar()
        End Function

        ''' <summary>
        ''' Cancel and Prepare do nothing in this stub.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function
    End Class

    ''' <summary>
    ''' In this stub the adapter has only the default constructor and none of the real class's
    ''' command and connection overloads.
    ''' </summary>
    Friend Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
