Imports Gslsn08.Win.Forms

Namespace DMEnsenSekou

    ''' <summary>
    ''' 延線施工情報のメンテナンス: the lines of EnsenSekou.mdb and the towers of the chosen line, to
    ''' add, change, delete and save in one transaction.
    ''' </summary>
    Public Class FrmEnsenTop

        ''' <summary>
        ''' Relation from a line row to its tower rows. GetChildRows uses it both to delete a line's
        ''' towers and to number a new tower.
        ''' </summary>
        Private Const RELATION As String = "EnsenSekouMaster_EnsenSekou"

        Private Sub Frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Only a form shown with an owner takes the owner's icon.
            If Me.Owner IsNot Nothing Then Me.Icon = Me.Owner.Icon
            Me.taEnsenSekou.Fill(Me.dsDataMainte.EnsenSekou)
            Me.taEnsenSekouMaster.Fill(Me.dsDataMainte.EnsenSekouMaster)

            ' The key, control code and export flag stay in the line table but are hidden from the
            ' grid.
            For Each name As String In {"Key", "ControlCode", "CheckExport"}
                Me.dgvLine.Columns(name).Visible = False
            Next
            Me.dgvTettou.Columns("Key").Visible = False
            Me.dgvTettou.Columns("ControlCode").Visible = False
            ' Sets the tower filter for the line that is current after the fill.
            Me.ShowTowers()
        End Sub

        ''' <summary>The towers shown are those of the chosen line.</summary>
        Private Sub ShowTowers() Handles bsEnsenSekouMaster.CurrentChanged
            Dim drv As DataRowView = TryCast(Me.bsEnsenSekouMaster.Current, DataRowView)
            If drv Is Nothing OrElse drv.Row.RowState = DataRowState.Deleted Then
                ' "1 = 0" matches no row, so the tower grid is empty when there is no line or the
                ' line has been deleted.
                Me.bsEnsenSekou.Filter = "1 = 0"
            Else
                ' Single quotes are doubled so the code stays inside the filter literal. For
                ' example, a'b becomes 'a''b'.
                Me.bsEnsenSekou.Filter = "ControlCode = '" & drv("ControlCode").ToString().Replace("'", "''") & "'"
            End If
        End Sub

        '列の型に合わない値は使わず、そのセルの編集を続けさせる
        Private Sub dgv_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvLine.DataError, dgvTettou.DataError
            MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True
        End Sub

        Private Sub btnLineAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLineAdd.Click
            Dim dr As dsDataMainte.EnsenSekouMasterRow = Me.dsDataMainte.EnsenSekouMaster.NewEnsenSekouMasterRow
            dr.LineName = ""
            'コントロールコードは緊線施工(FrmKinsenTop)と同じ作り方。表にあるコードと重なれば数を一つずつ増やす
            Dim time As String = Date.Now.ToString
            Dim mem As ULong = My.Computer.Info.AvailablePhysicalMemory
            dr.ControlCode = time + "+" + mem.ToString
            ' Deleted rows are also compared, through their Original version, because reading the
            ' Current version of a deleted row throws.
            While Me.dsDataMainte.EnsenSekouMaster.Rows.Cast(Of DataRow).Any(Function(r) dr.ControlCode.Equals(r("ControlCode", If(r.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Current))))
                mem += 1UL
                dr.ControlCode = time + "+" + mem.ToString
            End While
            Me.dsDataMainte.EnsenSekouMaster.Rows.Add(dr)
            ' Moves to the last position in the list, where the new row appears when the list is
            ' not sorted.
            Me.bsEnsenSekouMaster.Position = Me.bsEnsenSekouMaster.Count - 1
            Me.ShowTowers()
        End Sub

        Private Sub btnLineDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLineDelete.Click
            Dim drv As DataRowView = CType(Me.bsEnsenSekouMaster.Current, DataRowView)
            If drv Is Nothing Then Exit Sub
            '線路と一緒にその鉄塔も削除する
            For Each tower As DataRow In drv.Row.GetChildRows(RELATION)
                tower.Delete()
            Next
            drv.Row.Delete()
            Me.ShowTowers()
        End Sub

        Private Sub btnTettouAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTettouAdd.Click
            Dim drv As DataRowView = CType(Me.bsEnsenSekouMaster.Current, DataRowView)
            If drv Is Nothing Then Exit Sub
            Dim dr As dsDataMainte.EnsenSekouRow = Me.dsDataMainte.EnsenSekou.NewEnsenSekouRow
            '線路の鉄塔の最大のNoの次
            dr.No = CShort(drv.Row.GetChildRows(RELATION).Select(Function(t) If(t.IsNull("No"), 0, CInt(t("No")))).DefaultIfEmpty(0).Max() + 1)
            ' The line's control code makes the new tower pass the tower filter of the current
            ' line.
            dr.ControlCode = CType(drv.Row, dsDataMainte.EnsenSekouMasterRow).ControlCode
            Me.dsDataMainte.EnsenSekou.Rows.Add(dr)
        End Sub

        Private Sub btnTettouDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTettouDelete.Click
            If Me.bsEnsenSekou.Current IsNot Nothing Then Me.bsEnsenSekou.RemoveCurrent()
        End Sub

        Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
            ' EndEdit returns False when a cell value cannot be committed. Because of AndAlso, the
            ' tower grid is not ended when the line grid fails, and nothing is saved.
            If Not (Me.dgvLine.EndEdit() AndAlso Me.dgvTettou.EndEdit()) Then Exit Sub
            Me.bsEnsenSekouMaster.EndEdit()
            Me.bsEnsenSekou.EndEdit()
            ' The adapters and the tables are paired by position, masters first and then towers.
            If UpdateInTransaction({Me.taEnsenSekouMaster, Me.taEnsenSekou}, {Me.dsDataMainte.EnsenSekouMaster, Me.dsDataMainte.EnsenSekou}) Then
                ' Reloaded so that added records show the keys the database gave them.
                Me.taEnsenSekou.Fill(Me.dsDataMainte.EnsenSekou)
                Me.taEnsenSekouMaster.Fill(Me.dsDataMainte.EnsenSekouMaster)
                Me.ShowTowers()
                MessageBoxCust.Show("保存が完了しました。", "保存成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Sub

        Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
            Me.Close()
        End Sub

        Private Sub Frm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
            Me.bsEnsenSekouMaster.EndEdit()
            Me.bsEnsenSekou.EndEdit()
            ' GetChanges returns Nothing for a table with no pending changes, so the question is
            ' asked only when something is unsaved. No is the default button, so pressing Enter
            ' keeps the form open.
            If (Me.dsDataMainte.EnsenSekouMaster.GetChanges() IsNot Nothing OrElse Me.dsDataMainte.EnsenSekou.GetChanges() IsNot Nothing) AndAlso _
                MessageBoxCust.Show("現在の内容は編集後、保存されていません。" & Environment.NewLine & _
                    "このまま終了してもよろしいですか？", "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button2) = DialogResult.No Then
                e.Cancel = True
            End If
        End Sub

    End Class

End Namespace
