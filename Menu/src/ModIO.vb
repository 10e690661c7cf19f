Imports System.Data.OleDb
Imports Gslsn08.Win.Forms

''' <summary>Reading and writing the databases.</summary>
Module ModIO

    ''' <summary>
    ''' Takes the rows staged for an import out of their table after a rollback, including those
    ''' that an Update already accepted, so the dataset matches the database again.
    ''' </summary>
    Public Sub RemoveStagedRows(ByVal rows() As DataRow)
        For Each r As DataRow In rows
            If r.RowState <> DataRowState.Detached Then r.Table.Rows.Remove(r)
        Next
    End Sub

    ''' <summary>Fills the table with what the SQL selects from the database of the connection string.</summary>
    Public Sub GetDtFromMdb(ByVal connectionString As String, ByVal dt As DataTable, ByVal sql As String)
        Using cn As New OleDbConnection(connectionString), cmd As New OleDbCommand(sql, cn), da As New OleDbDataAdapter(cmd)
            dt.Clear()
            da.Fill(dt)
        End Using
    End Sub

    ''' <summary>True when the database file is in the folder; otherwise it is reported and the caller stops.</summary>
    Public Function FileIsNotFound(ByVal dirPath As String, ByVal fileName As String) As Boolean
        Dim path As String = If(dirPath.EndsWith("/"), dirPath & fileName, dirPath & "/" & fileName)
        If IO.File.Exists(path) Then Return True
        MessageBoxCust.Show(path & "が見つかりません。", fileName & " ReadError", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Return False
    End Function

    ''' <summary>
    ''' Writes the added, changed and deleted rows of each table through the adapter at the same
    ''' index, in one transaction on the first adapter's connection. A failure rolls back, is shown,
    ''' and gives False.
    ''' </summary>
    Friend Function UpdateInTransaction(ByVal adapters() As dsDataMainteTableAdapters.TableAdapterBase, ByVal tables() As DataTable) As Boolean
        Dim tran As OleDbTransaction = Nothing
        Try
            Dim cn As OleDbConnection = adapters(0).OpenConnection()
            tran = adapters(0).BeginTransaction(cn)
            For i As Integer = 1 To adapters.Length - 1
                adapters(i).Connection = cn
                adapters(i).Transaction(tran)
            Next
            For i As Integer = 0 To adapters.Length - 1
                adapters(i).Update(tables(i).Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted))
            Next
            tran.Commit()
            Return True
        Catch ex As Exception
            If tran IsNot Nothing Then tran.Rollback()
            MessageBoxCust.Show("保存処理に失敗しました。ロールバックが実行されます。" & Environment.NewLine & Environment.NewLine & ex.Message, _
                                "保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            adapters(0).CloseConnection()
        End Try
    End Function

End Module
