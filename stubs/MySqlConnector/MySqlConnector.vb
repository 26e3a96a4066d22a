' Stand-in for the MySqlConnector 0.x driver that Pomelo.EntityFrameworkCore.MySql 3.1.2 is built
' against; NuGet no longer serves a version it accepts. It holds only the members Pomelo calls and
' hands the real work to the MySql.Data package: MySqlClientFactory.Instance makes the connection and
' the command that talk to the server. Both drivers use the namespace MySql.Data.MySqlClient, so
' MySql.Data's objects are reached as DbConnection, DbCommand and late-bound objects.
Namespace MySql.Data.MySqlClient

    Public Enum MySqlGuidFormat
        [Default] = 0
    End Enum

    ' Pomelo's check for transient errors declares a local of this type.
    Public Enum MySqlErrorCode
        UnknownDatabase = 1049
    End Enum

    Public Class MySqlException
        Inherits DbException

        Public ReadOnly Property Number As Integer

        Public Sub New(message As String, number As Integer, inner As Exception)
            MyBase.New(message, inner)
            Me.Number = number
        End Sub
    End Class

    Public Class MySqlConnectionStringBuilder
        Inherits DbConnectionStringBuilder

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Private Function Flag(key As String, fallback As Boolean) As Boolean
            Dim value As Object = Nothing
            Return If(TryGetValue(key, value), Convert.ToBoolean(value), fallback)
        End Function

        Public Property AllowUserVariables As Boolean
            Get
                Return Flag("AllowUserVariables", False)
            End Get
            Set(value As Boolean)
                Me("AllowUserVariables") = value
            End Set
        End Property

        Public Property UseAffectedRows As Boolean
            Get
                Return Flag("UseAffectedRows", False)
            End Get
            Set(value As Boolean)
                Me("UseAffectedRows") = value
            End Set
        End Property

        Public Property TreatTinyAsBoolean As Boolean
            Get
                Return Flag("TreatTinyAsBoolean", True)
            End Get
            Set(value As Boolean)
                Me("TreatTinyAsBoolean") = value
            End Set
        End Property

        Public ReadOnly Property OldGuids As Boolean
            Get
                Return Flag("OldGuids", False)
            End Get
        End Property

        Public ReadOnly Property GuidFormat As MySqlGuidFormat
            Get
                ' Always Default, whatever the connection string says. MySqlConnector reads a
                ' GuidFormat option from the string.
                Return MySqlGuidFormat.Default
            End Get
        End Property

        ''' <summary>
        ''' Write-only here, as are the options below. MySqlConnector's builder can also read them
        ''' back.
        ''' </summary>
        Public WriteOnly Property Database As String
            Set(value As String)
                Me("Database") = value
            End Set
        End Property

        Public WriteOnly Property Pooling As Boolean
            Set(value As Boolean)
                Me("Pooling") = value
            End Set
        End Property

        Public WriteOnly Property NoBackslashEscapes As Boolean
            Set(value As Boolean)
                Me("NoBackslashEscapes") = value
            End Set
        End Property

        Public WriteOnly Property DefaultCommandTimeout As UInteger
            Set(value As UInteger)
                Me("DefaultCommandTimeout") = value
            End Set
        End Property
    End Class

    Public Class MySqlConnection
        Inherits DbConnection

        Friend ReadOnly Inner As DbConnection
        Private _connectionString As String

        Public Sub New(connectionString As String)
            Inner = MySqlClientFactory.Instance.CreateConnection()
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' Runs a call on MySql.Data and throws its failure as this driver's MySqlException, whose
        ''' Number Pomelo reads (EnsureCreated tells a missing database by it).
        ''' </summary>
        Friend Shared Function Run(Of T)(action As Func(Of T)) As T
            Try
                Return action()
            Catch ex As DbException
                Throw New MySqlException(ex.Message, CObj(ex).Number, ex)
            End Try
        End Function

        Public Function CloneWith(connectionString As String) As MySqlConnection
            Return New MySqlConnection(connectionString)
        End Function

        Public Shared Sub ClearPool(connection As MySqlConnection)
            CObj(connection.Inner).ClearPool(connection.Inner)
        End Sub

        Public Shared Sub ClearAllPools()
            CObj(MySqlClientFactory.Instance.CreateConnection()).ClearAllPools()
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
                ' MySql.Data refuses keys it does not know.
                Dim builder As New DbConnectionStringBuilder() With {.ConnectionString = value}
                ' NoBackslashEscapes is removed before MySql.Data sees the string. Unlike in
                ' MySqlConnector, the option never reaches the server, while ConnectionString
                ' still returns the string as it was given.
                builder.Remove("NoBackslashEscapes")
                builder.Remove("No Backslash Escapes")
                Inner.ConnectionString = builder.ConnectionString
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

        Public Overrides Sub Open()
            ' Only Open and the three Execute calls turn failures into MySqlException. Close,
            ' ChangeDatabase and BeginTransaction let MySql.Data's own exceptions through, whereas
            ' MySqlConnector throws MySqlException from all of them.
            Run(Function()
                    Inner.Open()
                    Return True
                End Function)
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New MySqlTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New MySqlConnectorCommand(Inner.CreateCommand())
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class MySqlTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As MySqlConnection
        Friend ReadOnly Inner As DbTransaction

        Friend Sub New(connection As MySqlConnection, inner As DbTransaction)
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

        Public Function CommitAsync(Optional cancellationToken As CancellationToken = Nothing) As Task
            ' Commits synchronously and ignores the token, unlike MySqlConnector, which commits
            ' asynchronously and can be cancelled.
            Commit()
            Return Task.CompletedTask
        End Function

        Public Function RollbackAsync(Optional cancellationToken As CancellationToken = Nothing) As Task
            ' Also synchronous, and the token is ignored.
            Rollback()
            Return Task.CompletedTask
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>
    ''' EF sets this driver's connection and transaction on the command; MySql.Data's command gets
    ''' the inner ones.
    ''' </summary>
    Friend Class MySqlConnectorCommand
        Inherits DbCommand

        Private ReadOnly _inner As DbCommand
        Private _connection As MySqlConnection
        Private _transaction As MySqlTransaction

        Public Sub New(inner As DbCommand)
            _inner = inner
        End Sub

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = value
                _inner.Connection = _connection?.Inner
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = value
                _inner.Transaction = _transaction?.Inner
            End Set
        End Property

        Public Overrides Property CommandText As String
            Get
                Return _inner.CommandText
            End Get
            Set(value As String)
                _inner.CommandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return _inner.CommandTimeout
            End Get
            Set(value As Integer)
                _inner.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return _inner.CommandType
            End Get
            Set(value As CommandType)
                _inner.CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _inner.UpdatedRowSource
            End Get
            Set(value As UpdateRowSource)
                _inner.UpdatedRowSource = value
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _inner.Parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return _inner.CreateParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return MySqlConnection.Run(Function() _inner.ExecuteReader(behavior))
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return MySqlConnection.Run(Function() _inner.ExecuteNonQuery())
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return MySqlConnection.Run(Function() _inner.ExecuteScalar())
        End Function

        Public Overrides Sub Prepare()
            _inner.Prepare()
        End Sub

        Public Overrides Sub Cancel()
            _inner.Cancel()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
