Imports Gslsn08.Win.Forms

Namespace DMWire

    ''' <summary>
    ''' ワイヤ・ロープ情報のメンテナンス: the records of Wire.mdb in a grid, 線種 chosen from its
    ''' list, to add, change, delete and save in one transaction.
    ''' </summary>
    Public Class FrmWireMainte

        Public Sub New()

            ' この呼び出しはデザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            '-----（ワイヤ・ロープ種類のリスト、FrmExportWireRope と同じ）-----------------
            Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {0, ""})
            Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {1, "A種"})
            Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {2, "B種"})
            Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {3, "C種"})
            Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {4, "G種"})
            Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {5, "特種"})

        End Sub

        Private Sub Frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            If Me.Owner IsNot Nothing Then Me.Icon = Me.Owner.Icon
            Me.taWireRope.Fill(Me.dsDataMainte.WireRopeData)
            Me.dgvWireRope.Columns(Me.dsDataMainte.WireRopeData.KeyColumn.ColumnName).Visible = False
            Me.dgvWireRope.Columns(Me.dsDataMainte.WireRopeData.CheckExportColumn.ColumnName).Visible = False

            '線種はリストから選ぶ
            Dim sensyu As DataGridViewColumn = Me.dgvWireRope.Columns(Me.dsDataMainte.WireRopeData.線種Column.ColumnName)
            Dim cmb As New DataGridViewComboBoxColumn With {.CellTemplate = New PritaNex.ComboBoxCell_Cust}
            cmb.DataSource = Me.dsDataMainte.WireSensyu
            cmb.DisplayMember = Me.dsDataMainte.WireSensyu.SensyuColumn.ColumnName
            cmb.ValueMember = Me.dsDataMainte.WireSensyu.keyColumn.ColumnName
            cmb.DataPropertyName = sensyu.DataPropertyName
            cmb.HeaderText = sensyu.HeaderText
            cmb.Name = sensyu.Name
            Me.dgvWireRope.Columns.Remove(sensyu)
            Me.dgvWireRope.Columns.Insert(Me.dgvWireRope.Columns(Me.dsDataMainte.WireRopeData.種別Column.ColumnName).Index + 1, cmb)
        End Sub

        Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
            Me.bsWireRope.AddNew()
        End Sub

        Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
            If Me.bsWireRope.Current IsNot Nothing Then Me.bsWireRope.RemoveCurrent()
        End Sub

        Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
            Me.bsWireRope.EndEdit()
            If UpdateInTransaction({Me.taWireRope}, {Me.dsDataMainte.WireRopeData}) Then
                ' Reloaded so that added records show the keys the database gave them.
                Me.taWireRope.Fill(Me.dsDataMainte.WireRopeData)
                MessageBoxCust.Show("保存が完了しました。", "保存成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Sub

        Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
            Me.Close()
        End Sub

        Private Sub Frm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
            Me.bsWireRope.EndEdit()
            If Me.dsDataMainte.WireRopeData.GetChanges() IsNot Nothing AndAlso MessageBoxCust.Show("現在の内容は編集後、保存されていません。" & Environment.NewLine & _
                    "このまま終了してもよろしいですか？", "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button2) = DialogResult.No Then
                e.Cancel = True
            End If
        End Sub

    End Class

End Namespace
