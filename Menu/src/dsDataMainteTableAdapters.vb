Imports System.Data.OleDb

Namespace dsDataMainteTableAdapters

    ''' <summary>
    ''' What the table adapters of dsDataMainte share: an OleDbDataAdapter over one table of one
    ''' database, selecting Key and the given columns, inserting and updating those columns, and
    ''' updating and deleting by Key. Several adapters can share a connection and a transaction.
    ''' </summary>
    <System.ComponentModel.DesignerCategory("code")> _
    Friend MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' One adapter per instance. Its four commands are built once in the constructor, and later
        ''' only their connection and transaction change.
        ''' </summary>
        Private ReadOnly _adapter As New OleDbDataAdapter
        Private _connection As OleDbConnection

        Protected Sub New(ByVal connectionString As String, ByVal dbTable As String, ByVal ParamArray columns() As String)
            ' For columns LineName and ControlCode of Master, names is [LineName], [ControlCode],
            ' marks is ?, ? and sets is [LineName] = ?, [ControlCode] = ?.
            Dim names As String = "[" & String.Join("], [", columns) & "]"
            Dim marks As String = String.Join(", ", columns.Select(Function(c) "?"))
            Dim sets As String = String.Join(", ", columns.Select(Function(c) "[" & c & "] = ?"))
            _adapter.SelectCommand = New OleDbCommand("SELECT [Key], " & names & " FROM [" & dbTable & "]")
            ' Key is left out of INSERT and SET, so it is only selected and matched in WHERE.
            _adapter.InsertCommand = New OleDbCommand("INSERT INTO [" & dbTable & "] (" & names & ") VALUES (" & marks & ")")
            _adapter.UpdateCommand = New OleDbCommand("UPDATE [" & dbTable & "] SET " & sets & " WHERE [Key] = ?")
            _adapter.DeleteCommand = New OleDbCommand("DELETE FROM [" & dbTable & "] WHERE [Key] = ?")
            ' OleDb binds ? markers by position, so parameters are added in column order, and the
            ' Key parameter comes last to match the final WHERE marker.
            For Each c As String In columns
                ' Each value is sent as wide text, taken from the DataRow column of the same name.
                _adapter.InsertCommand.Parameters.Add(New OleDbParameter(c, OleDbType.VarWChar, 0, c))
                _adapter.UpdateCommand.Parameters.Add(New OleDbParameter(c, OleDbType.VarWChar, 0, c))
            Next
            ' The Original version is needed because a deleted row has no Current version, and the
            ' Original version matches the row as it was loaded.
            _adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Key", OleDbType.Integer, 0, "Key") With {.SourceVersion = DataRowVersion.Original})
            _adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Key", OleDbType.Integer, 0, "Key") With {.SourceVersion = DataRowVersion.Original})
            ' Assigning through the property gives all four commands the new connection.
            Me.Connection = New OleDbConnection(connectionString)
        End Sub

        ''' <summary>
        ''' OleDbDataAdapter.Fill adds to the rows already in the table, so Fill clears the table
        ''' first unless this is turned off.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Friend Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
                ' UpdateInTransaction sets this on every adapter after the first, which puts all
                ' their commands on one shared connection.
                For Each cmd As OleDbCommand In Commands()
                    cmd.Connection = value
                Next
            End Set
        End Property

        Friend Property ConnectionString As String
            Get
                Return _connection.ConnectionString
            End Get
            Set(ByVal value As String)
                _connection.ConnectionString = value
            End Set
        End Property

        Private Function Commands() As OleDbCommand()
            Return {_adapter.SelectCommand, _adapter.InsertCommand, _adapter.UpdateCommand, _adapter.DeleteCommand}
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return _adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataRows() As DataRow) As Integer
            ' Each row goes to the insert, update or delete command according to its RowState.
            ' Accepted rows become Unchanged, so a later rollback does not restore them in the
            ' table.
            Return _adapter.Update(dataRows)
        End Function

        '接続を開いて返す(他のアダプタと共有する)
        Friend Function OpenConnection() As OleDbConnection
            ' Only a closed connection is opened, so a connection that is already open for sharing
            ' is reused.
            If _connection.State <> ConnectionState.Open Then _connection.Open()
            Return _connection
        End Function

        Friend Sub CloseConnection()
            _connection.Close()
        End Sub

        'トランザクションを開始し、このアダプタのコマンドに設定する
        Friend Function BeginTransaction(ByVal connection As OleDbConnection) As OleDbTransaction
            ' The connection must be open. Once a transaction is pending, OleDb rejects any
            ' command on that connection whose Transaction is not set, which is why Transaction is
            ' called next.
            Dim tran As OleDbTransaction = connection.BeginTransaction()
            Transaction(tran)
            Return tran
        End Function

        Friend Sub Transaction(ByVal tran As OleDbTransaction)
            For Each cmd As OleDbCommand In Commands()
                cmd.Transaction = tran
            Next
        End Sub

    End Class

    Friend Class PowerLineDataTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Each name must match both a database field and a DataTable column, because it is
            ' used in the SQL and as the parameter's source column.
            MyBase.New(_CnPowerLineName, "PowerLineData", "No", "種別", "サイズ", "弾性係数_CGS", "弾性係数_SI", "線膨張係数", _
                       "合計断面積", "直径", "重量", "張力_CGS", "張力_SI")
        End Sub
    End Class

    Friend Class WireRopeDataTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New(_CnWireName, "WireData", "No", "種別", "線種", "径", "上層素線径", "計算断面積", "切断荷重_SI", "切断荷重_CGS", "単位重量")
        End Sub
    End Class

    Friend Class EnsenSekouMasterTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Both Master adapters use the same table name, each in its own database.
            MyBase.New(_CnEnsenSekouName, "Master", "LineName", "ControlCode")
        End Sub
    End Class

    Friend Class EnsenSekouTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New(_CnEnsenSekouName, "EnsenSekou", "No", "TettouNo", "L1", "L2", "L3", "Shita1", "Shita2", "NoToNo", "H", "S", "a", "b", "ControlCode")
        End Sub
    End Class

    Friend Class KinsenSekouMasterTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New(_CnKinsenSekouName, "Master", "LineName", "ControlCode")
        End Sub
    End Class

    Friend Class KinsenSekouTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New(_CnKinsenSekouName, "KinsenSekou", "No", "TettouNo", "L1", "L2", "L3", "L4", "L5", "L6", "L7", "e", "B1", "B2", "B3", _
                       "gaishi", "curve", "shita1", "shita2", "I1", "I2", "NoToNo", "S", "H", "ControlCode")
        End Sub
    End Class

End Namespace
