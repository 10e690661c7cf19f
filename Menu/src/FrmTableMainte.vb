Imports Gslsn08.Win.Forms

''' <summary>
''' The maintenance of one table of one database: its records in a grid, to add, change, delete
''' and save in one transaction; closing with unsaved edits asks first. The screen for a table
''' inherits this and names the table and its adapter.
''' </summary>
Public Class FrmTableMainte

    Private _adapter As dsDataMainteTableAdapters.TableAdapterBase
    Private _table As DataTable

    Friend Sub Bind(ByVal adapter As dsDataMainteTableAdapters.TableAdapterBase, ByVal table As DataTable, ByVal title As String)
        _adapter = adapter
        _table = table
        Me.bsTable.DataMember = table.TableName
        Me.Text = title
    End Sub

    Private Sub Frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.Owner IsNot Nothing Then Me.Icon = Me.Owner.Icon
        _adapter.Fill(_table)
        Me.dgvTable.Columns("Key").Visible = False
        Me.dgvTable.Columns("CheckExport").Visible = False
    End Sub

    '列の型に合わない値は使わず、そのセルの編集を続けさせる
    Private Sub dgvTable_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvTable.DataError
        MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        e.Cancel = True
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        _table.Rows.Add(_table.NewRow())
        Me.bsTable.Position = Me.bsTable.Count - 1
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Me.bsTable.Current IsNot Nothing Then Me.bsTable.RemoveCurrent()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not Me.dgvTable.EndEdit() Then Exit Sub
        Me.bsTable.EndEdit()
        If UpdateInTransaction({_adapter}, {_table}) Then
            ' Reloaded so that added records show the keys the database gave them.
            _adapter.Fill(_table)
            MessageBoxCust.Show("保存が完了しました。", "保存成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub Frm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.bsTable.EndEdit()
        If _table.GetChanges() IsNot Nothing AndAlso MessageBoxCust.Show("現在の内容は編集後、保存されていません。" & Environment.NewLine & _
                "このまま終了してもよろしいですか？", "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                MessageBoxDefaultButton.Button2) = DialogResult.No Then
            e.Cancel = True
        End If
    End Sub

End Class
