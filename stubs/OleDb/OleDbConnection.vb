' Stand-in for the OLE DB provider with the Jet engine (Microsoft.Jet.OLEDB.4.0), which Mono does
' not have: the System.Data.OleDb classes that the program calls, handing the work on to SQLite
' through Mono.Data.Sqlite. Compiled as source into each project that uses them.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>A connection to the database file that the connection string's Data Source names.</summary>
    Friend NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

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
                For Each part As String In _connectionString.Split(";"c)
                    Dim kv() As String = part.Split(New Char() {"="c}, 2)
                    If kv.Length = 2 AndAlso kv(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then Return kv(1).Trim()
                Next
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' A fixed string in this stub, returned even while closed; OleDbConnection instead
                ' reports the provider's version and throws InvalidOperationException when the
                ' connection is closed.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ''' <summary>Opens the file; as with Jet, a missing file is an error and is not created.</summary>
        Public Overrides Sub Open()
            If Inner IsNot Nothing Then Throw New InvalidOperationException("接続は既に開いています。")
            Dim path As String = DataSource
            If path = "" OrElse Not File.Exists(path) Then Throw New OleDbException("ファイル '" & path & "' が見つかりませんでした。", Nothing)
            Dim cn As New SqliteConnection("Data Source=" & path & ";FailIfMissing=True")
            OleDbException.Wrap(Sub() cn.Open())
            Inner = cn
        End Sub

        Public Overrides Sub Close()
            If Inner Is Nothing Then Return
            Inner.Dispose()
            Inner = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me)
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The isolation level asked for is dropped here, and the transaction always reports
            ' ReadCommitted; in OleDbConnection the transaction uses and reports the level that
            ' was asked for.
            Return BeginTransaction()
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    ''' <summary>A transaction on an open connection.</summary>
    Friend NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private _connection As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection)
            If connection.Inner Is Nothing Then Throw New InvalidOperationException("接続が開いていません。")
            _connection = connection
            Inner = connection.Inner.BeginTransaction()
        End Sub

        ''' <summary>The connection, or Nothing once the transaction has been committed or rolled back.</summary>
        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return IsolationLevel.ReadCommitted
            End Get
        End Property

        Public Overrides Sub Commit()
            OleDbException.Wrap(Sub() Inner.Commit())
            _connection = Nothing
        End Sub

        Public Overrides Sub Rollback()
            OleDbException.Wrap(Sub() Inner.Rollback())
            _connection = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    ''' <summary>An error that the database reported.</summary>
    Friend NotInheritable Class OleDbException
        Inherits DbException

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub

        ''' <summary>Runs a call into SQLite, turning its errors into OleDbException.</summary>
        Friend Shared Function Wrap(Of T)(ByVal work As Func(Of T)) As T
            Try
                Return work()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Friend Shared Sub Wrap(ByVal work As Action)
            Wrap(Function()
                     work()
                     Return 0
                 End Function)
        End Sub

    End Class

End Namespace
