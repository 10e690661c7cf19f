' Stand-in for the OLE DB provider (see OleDbConnection.vb): commands, parameters and the data
' adapter, run through SQLite.
Imports System.Data.Common
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' An SQL statement. As with the OLE DB provider, placeholders bind by position: each ? or
    ''' @Name in the text takes the next parameter, whatever its name.
    ''' </summary>
    Friend NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' Only text is run in this stub: CommandText goes to SQLite as SQL whatever this says,
        ''' while the real command also handles StoredProcedure and TableDirect.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        ''' <summary>
        ''' None by default here; the real command defaults to Both.
        ''' </summary>
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Public Shadows Property Connection As OleDbConnection
        Public Shadows Property Transaction As OleDbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(ByVal value As DbTransaction)
                Transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' Empty here, so nothing is stopped; the real command asks the provider to cancel the
        ''' command being run.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Empty here; the real command has the data source make a prepared version of the
        ''' statement.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Return OleDbException.Wrap(Function() ToSqlite().ExecuteNonQuery())
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return OleDbException.Wrap(Function() ToSqlite().ExecuteScalar())
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return OleDbException.Wrap(Function() CType(ToSqlite().ExecuteReader(behavior), DbDataReader))
        End Function

        ''' <summary>The same statement for SQLite, with the placeholders made positional.</summary>
        Private Function ToSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.Inner Is Nothing Then
                Throw New InvalidOperationException("接続が開いていません。")
            End If
            Dim sql As New StringBuilder
            Dim count As Integer = 0
            Dim quote As Char = Nothing
            Dim i As Integer = 0
            Dim text As String = CommandText
            While i < text.Length
                Dim c As Char = text(i)
                If quote <> Nothing Then
                    If c = quote Then quote = Nothing
                ElseIf c = "'"c OrElse c = """"c Then
                    quote = c
                ElseIf c = "["c Then
                    quote = "]"c
                ElseIf c = "?"c OrElse (c = "@"c AndAlso i + 1 < text.Length AndAlso (Char.IsLetterOrDigit(text(i + 1)) OrElse text(i + 1) = "_"c)) Then
                    If c = "@"c Then
                        While i + 1 < text.Length AndAlso (Char.IsLetterOrDigit(text(i + 1)) OrElse text(i + 1) = "_"c)
                            i += 1
                        End While
                    End If
                    c = "?"c
                    count += 1
                End If
                sql.Append(c)
                i += 1
            End While
            If count > _parameters.Count Then Throw New OleDbException("1 つ以上の必要なパラメータに値が設定されていません。", Nothing)

            ' Unlike the real command, nothing throws when Transaction is unset while the
            ' connection has an open transaction, or when it belongs to another connection; such a
            ' transaction is just left off.
            Dim cmd As New SqliteCommand(sql.ToString(), Connection.Inner)
            '終了したトランザクションは使わない
            If Transaction IsNot Nothing AndAlso Transaction.Connection Is Connection Then cmd.Transaction = Transaction.Inner
            For n As Integer = 0 To count - 1
                Dim v As Object = _parameters(n).Value
                ' OleDbType, DbType and Size are only stored: the value goes to SQLite as it is,
                ' where the real provider binds it as the parameter's OleDbType.
                cmd.Parameters.Add(New SqliteParameter() With {.Value = If(v, DBNull.Value)})
            Next
            Return cmd
        End Function

    End Class

    Friend Enum OleDbType
        [Integer] = 3
        [Decimal] = 14
        SmallInt = 2
        VarWChar = 202
        WChar = 130
    End Enum

    ''' <summary>A parameter; its name is kept but does not decide where it binds.</summary>
    Friend NotInheritable Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal type As OleDbType, Optional ByVal size As Integer = 0, Optional ByVal sourceColumn As String = "")
            ParameterName = name
            OleDbType = type
            Me.Size = size
            Me.SourceColumn = sourceColumn
        End Sub

        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean = True
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub

    End Class

    ''' <summary>The parameters of a command, in the order they bind.</summary>
    Friend NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal parameter As OleDbParameter) As OleDbParameter
            ' No check here: Nothing, or a parameter already in this or another collection, is
            ' added, where the real collection throws ArgumentNullException or ArgumentException.
            _items.Add(parameter)
            Return parameter
        End Function

        Public Overloads Function Add(ByVal name As String, ByVal type As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(name, type))
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, value))
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal name As String) As OleDbParameter
            Get
                ' A name not found gives IndexOf -1, so this throws ArgumentOutOfRangeException;
                ' the real collection throws IndexOutOfRangeException.
                Return _items(IndexOf(name))
            End Get
            Set(ByVal value As OleDbParameter)
                _items(IndexOf(name)) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            ' A parameter not in the list is passed over quietly here; the real collection throws
            ' ArgumentException.
            _items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

    End Class

    ''' <summary>Fills tables through its select command and writes rows back through the others.</summary>
    Friend NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

    End Class

End Namespace
