Imports Gslsn08.Win.Forms

Namespace DMPowerLine

    ''' <summary>
    ''' 電力線情報のメンテナンス: the records of PowerLine.mdb in a grid, to add, change, delete and
    ''' save in one transaction.
    ''' </summary>
    Public Class FrmPowerLineDataMainte

        Private Sub Frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            If Me.Owner IsNot Nothing Then Me.Icon = Me.Owner.Icon
            Me.taPowerLine.Fill(Me.dsDataMainte.PowerLineData)
            Me.dgvPowerLine.Columns(Me.dsDataMainte.PowerLineData.KeyColumn.ColumnName).Visible = False
            Me.dgvPowerLine.Columns(Me.dsDataMainte.PowerLineData.CheckExportColumn.ColumnName).Visible = False
        End Sub

        Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
            Me.bsPowerLine.AddNew()
        End Sub

        Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
            If Me.bsPowerLine.Current IsNot Nothing Then Me.bsPowerLine.RemoveCurrent()
        End Sub

        Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
            Me.bsPowerLine.EndEdit()
            If UpdateInTransaction({Me.taPowerLine}, {Me.dsDataMainte.PowerLineData}) Then
                ' Reloaded so that added records show the keys the database gave them.
                Me.taPowerLine.Fill(Me.dsDataMainte.PowerLineData)
                MessageBoxCust.Show("保存が完了しました。", "保存成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Sub

        Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
            Me.Close()
        End Sub

        Private Sub Frm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
            Me.bsPowerLine.EndEdit()
            If Me.dsDataMainte.PowerLineData.GetChanges() IsNot Nothing AndAlso MessageBoxCust.Show("現在の内容は編集後、保存されていません。" & Environment.NewLine & _
                    "このまま終了してもよろしいですか？", "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button2) = DialogResult.No Then
                e.Cancel = True
            End If
        End Sub

    End Class

End Namespace
