Namespace DMWire

    ''' <summary>ワイヤ・ロープ情報のメンテナンス: the records of Wire.mdb, 線種 chosen from its list.</summary>
    Public Class FrmWireMainte
        Inherits FrmTableMainte

        Public Sub New()
            MyBase.New()
            Me.Bind(New dsDataMainteTableAdapters.WireRopeDataTableAdapter, Me.dsDataMainte.WireRopeData, "ワイヤ・ロープのメンテナンス")

            '-----（ワイヤ・ロープ種類のリスト、FrmExportWireRope と同じ）-----------------
            Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {0, ""})
            ' Each row is a key and a name. The combo column shows the name and writes the key
            ' into 線種.
            Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {1, "A種"})
            Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {2, "B種"})
            Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {3, "C種"})
            Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {4, "G種"})
            Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {5, "特種"})
        End Sub

        '線種はリストから選ぶ
        Private Sub Frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' The grid's generated 線種 column is replaced by a combo column that lists WireSensyu.
            Dim sensyu As DataGridViewColumn = Me.dgvTable.Columns(Me.dsDataMainte.WireRopeData.線種Column.ColumnName)
            Dim cmb As New DataGridViewComboBoxColumn With {.CellTemplate = New PritaNex.ComboBoxCell_Cust}
            cmb.DataSource = Me.dsDataMainte.WireSensyu
            cmb.DisplayMember = Me.dsDataMainte.WireSensyu.SensyuColumn.ColumnName
            cmb.ValueMember = Me.dsDataMainte.WireSensyu.keyColumn.ColumnName
            ' Copying the binding field, header and name keeps the combo tied to the same data and
            ' lets code find it by the old column name.
            cmb.DataPropertyName = sensyu.DataPropertyName
            cmb.HeaderText = sensyu.HeaderText
            cmb.Name = sensyu.Name
            Me.dgvTable.Columns.Remove(sensyu)
            ' The index of 種別 is read after the removal, so the combo lands right after 種別
            ' wherever 線種 stood.
            Me.dgvTable.Columns.Insert(Me.dgvTable.Columns(Me.dsDataMainte.WireRopeData.種別Column.ColumnName).Index + 1, cmb)
        End Sub

    End Class

End Namespace
