''' <summary>
''' Gives two grids the same fixed column layout when the form loads, so their columns line up one
''' for one. A helper turns off row, column and header resizing, adding rows, multi-select, sorting
''' and wrapping on a grid. A trackbar handler sets the form's opacity.
''' </summary>
Public Class FrmDtKinsenView
    ''' <summary>初回起動時処理</summary>
    Private Sub FrmDtEnsenView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Widths are in pixels. Every name except Key is looked up without a check, so a grid that
        ' lacks one of those columns throws when the form loads.
        With Me.dgvKinsenView
            If Not (.Columns("Key") Is Nothing) Then .Columns("Key").Width = 50
            .Columns("No").Width = 30
            .Columns("鉄塔番号").Width = 60
            .Columns("L1(ｍ)").Width = 44
            .Columns("L2(ｍ)").Width = 44
            .Columns("L3(ｍ)").Width = 44
            .Columns("L4(ｍ)").Width = 44
            .Columns("L5(ｍ)").Width = 44
            .Columns("L6(ｍ)").Width = 44
            .Columns("L7(ｍ)").Width = 43
            .Columns("e(ｍ)").Width = 38
            .Columns("B1(ｍ)").Width = 46
            .Columns("B2(ｍ)").Width = 46
            .Columns("B3(ｍ)").Width = 46
            .Columns("＊").Width = 53
            .Columns("θ(°)").Width = 25
            .Columns("θ(’)").Width = 26
            .Columns("＃").Width = 42
            .Columns("I1(kg)").Width = 53
            .Columns("I2(kg)").Width = 53
            .Columns("鉄塔～鉄塔").Width = 100
            .Columns("S(ｍ)").Width = 52
            ' H takes whatever width is left after the fixed columns, so it stretches with the
            ' grid.
            .Columns("H(ｍ)").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        End With
        ' These widths match the block above. Changing one block without the other stops the two
        ' grids' columns from lining up.
        With Me.dgvKinsenEditView
            If Not (.Columns("Key") Is Nothing) Then .Columns("Key").Width = 50
            .Columns("No").Width = 30
            .Columns("鉄塔番号").Width = 60
            .Columns("L1(ｍ)").Width = 44
            .Columns("L2(ｍ)").Width = 44
            .Columns("L3(ｍ)").Width = 44
            .Columns("L4(ｍ)").Width = 44
            .Columns("L5(ｍ)").Width = 44
            .Columns("L6(ｍ)").Width = 44
            .Columns("L7(ｍ)").Width = 43
            .Columns("e(ｍ)").Width = 38
            .Columns("B1(ｍ)").Width = 46
            .Columns("B2(ｍ)").Width = 46
            .Columns("B3(ｍ)").Width = 46
            .Columns("＊").Width = 53
            .Columns("θ(°)").Width = 25
            .Columns("θ(’)").Width = 26
            .Columns("＃").Width = 42
            .Columns("I1(kg)").Width = 53
            .Columns("I2(kg)").Width = 53
            .Columns("鉄塔～鉄塔").Width = 100
            .Columns("S(ｍ)").Width = 52
            .Columns("H(ｍ)").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        End With
    End Sub

    ''' <summary>
    ''' datagridviewの設定
    ''' </summary>
    ''' <param name="dgv">設定するグリッド</param>
    Private Sub dgvSetting(ByRef dgv As DataGridView_Cust)
        Dim clm As DataGridViewColumn
        With dgv
            ' Users can't resize rows, columns or headers, add a row, or select more than one item
            ' at a time, and IME input is turned off.
            .AllowUserToResizeRows = False
            .AllowUserToResizeColumns = False
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            .AllowUserToAddRows = False
            .MultiSelect = False
            .ImeMode = Windows.Forms.ImeMode.Disable

            ' Only the columns that exist now are changed. Columns added later keep their own sort
            ' and wrap settings.
            For Each clm In .Columns
                'ソート不可
                clm.SortMode = DataGridViewColumnSortMode.NotSortable
                'ワードラッピング
                clm.DefaultCellStyle.WrapMode = DataGridViewTriState.False
            Next
        End With
    End Sub

    ''' <summary>
    ''' trackbar 透過調整
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tbr As TrackBar = CType(sender, TrackBar)
        ' The trackbar value is read as a percent and divided as a Decimal, so a value of 75 gives
        ' an opacity of 0.75.
        Me.Opacity = Convert.ToDouble(Convert.ToDecimal(tbr.Value) / 100)
    End Sub

End Class
