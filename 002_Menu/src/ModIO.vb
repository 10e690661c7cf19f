Imports System.Data.OleDb

''' <summary>Reading the databases.</summary>
Module ModIO

    ''' <summary>Fills the table with what the SQL selects from the database of the connection string.</summary>
    Public Sub GetDtFromMdb(ByVal connectionString As String, ByVal dt As DataTable, ByVal sql As String)
        Using cn As New OleDbConnection(connectionString), cmd As New OleDbCommand(sql, cn), da As New OleDbDataAdapter(cmd)
            dt.Clear()
            da.Fill(dt)
        End Using
    End Sub

End Module
