' Lists the power line records loaded into dsDataMainte.PowerLineData in a grid and exports the
' rows whose CheckExport is 1 to a .ppme file. Rows are ticked by clicking the check cell, through
' the context menu on the selected rows, or through ckbAllSelect. ckbAllSelect is then recomputed
' from every row by AllCheckChange after each list or cell change. Export filters the ticked rows
' into a new table, wraps it in ClsPowerLineSave and hands it to FIOsn.SaveToBinaryFile with a
' configured SaveFileDialog. _IsFormLoading is set only while Load runs, so the cell highlight
' handlers skip work during loading.
Imports Gslsn08

Public Class FrmExportPowerLine
    Inherits Gslsn08.Win.Forms.Form_Cust
    Implements ISelectItem

    ''' <summary>
    ''' True only between the start and end of the Load handler, and read through IsFormLoading.
    ''' </summary>
    Private _IsFormLoading As Boolean

    Public Sub New()

        MyBase.New()

        InitializeComponent()

    End Sub

#Region "Fromイベント"

    Private Sub FrmExportPowerLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me._IsFormLoading = True

        If MyBase.Owner IsNot Nothing Then
            MyBase.Icon = MyBase.Owner.Icon
        End If

        ' The table is filled before clmCheck's values are set, so the grid already has rows when
        ' the check column is configured.
        Me.taPowerLine.Fill(Me.dsDataMainte.PowerLineData)

        ' The check column's false, indeterminate and true values are the CheckState values 0, 2
        ' and 1, so the 0 and 1 kept in CheckExport show as unchecked and checked.
        Me.clmCheck.FalseValue = CheckState.Unchecked
        Me.clmCheck.IndeterminateValue = CheckState.Indeterminate
        Me.clmCheck.TrueValue = CheckState.Checked

        Me._IsFormLoading = False
    End Sub

    ''' <summary>
    ''' Any change to the bound list, such as a row edit or reset, refreshes the state of
    ''' ckbAllSelect.
    ''' </summary>
    Private Sub bsPowerLine_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsPowerLine.ListChanged
        Me.AllCheckChange()
    End Sub

    Private Sub btnPre_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click, btnNext.Click

        Dim btn As Button = CType(sender, Button)

        ' One handler serves both buttons, and the sender decides the direction.
        If btn.Equals(Me.btnPre) Then
            Me.bsPowerLine.MovePrevious()
        ElseIf btn.Equals(Me.btnNext) Then
            Me.bsPowerLine.MoveNext()
        End If

    End Sub
#End Region

#Region "ボタンイベント"

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click

        Me.Export()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub ckbAllSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbAllSelect.Click
        Me.CheckChange()
    End Sub

#End Region

#Region "ContextMenuイベント"

    ''' <summary>
    ''' Both menu items act on every selected row at once, writing 1 or 0 into CheckExport.
    ''' </summary>
    Private Sub tsm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSelectedCheck.Click, tsmSelectedUnCheck.Click

        Dim tsm As ToolStripMenuItem = CType(sender, ToolStripMenuItem)

        Dim dgrs As DataGridViewSelectedRowCollection = Me.dgvPowerLine.SelectedRows
        Dim dr As dsDataMainte.PowerLineDataRow

        If tsm.Equals(Me.tsmSelectedCheck) Then
            For Each dgr As DataGridViewRow In dgrs
                dr = Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(dgr)
                dr.CheckExport = 1
                ' EndEdit closes any pending edit on the row so the new value is committed to the
                ' table.
                dr.EndEdit()
            Next
        ElseIf tsm.Equals(Me.tsmSelectedUnCheck) Then
            For Each dgr As DataGridViewRow In dgrs
                dr = Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(dgr)
                dr.CheckExport = 0
                dr.EndEdit()
            Next
        End If

    End Sub

#End Region

#Region "DataGridView_CustCellイベント"

    Private Sub dgvPowerLine_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPowerLine.CellClick

        ' A header click reports index -1, and it must not reach Rows or Columns below.
        If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
            Exit Sub
        End If

        If Me.dgvPowerLine.Columns(e.ColumnIndex).Name <> Me.clmCheck.Name Then
            Exit Sub
        End If

        Dim dr As dsDataMainte.PowerLineDataRow = Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(Me.dgvPowerLine.Rows(e.RowIndex))

        ' Only 1 and 0 are toggled, so any other value in CheckExport is left as it is.
        If dr.CheckExport = 1 Then
            dr.CheckExport = 0
        ElseIf dr.CheckExport = 0 Then
            dr.CheckExport = 1
        End If

        dr.EndEdit()

    End Sub

    Private Sub dgvPowerLineData_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPowerLine.CellEnter
        ' The selected cell gets a light cyan highlight once loading is over, and CellLeave clears
        ' it again.
        If Me.IsFormLoading = False Then
            Me.dgvPowerLine.CurrentCell.Style.SelectionBackColor = System.Drawing.Color.FromArgb(230, 255, 255)
        End If

    End Sub

    Private Sub dgvPowerLineData_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPowerLine.CellLeave
        If Me.IsFormLoading = False Then
            Me.dgvPowerLine.CurrentCell.Style.SelectionBackColor = Nothing
        End If
    End Sub

    Private Sub dgvPowerLine_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPowerLine.CellValueChanged
        Me.AllCheckChange()
    End Sub

#End Region

    Private Sub dgvPowerLine_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvPowerLine.MouseDown

        If Me.dgvPowerLine.Focused = False Then
            Me.dgvPowerLine.Select()
        End If

        ' With several rows selected, a right click keeps the selection, so the context menu still
        ' applies to all of them.
        If Me.dgvPowerLine.SelectedRows.Count > 1 Then
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Right Then

            Dim hti As DataGridView.HitTestInfo = Me.dgvPowerLine.HitTest(e.X, e.Y)

            If hti.Type = DataGridViewHitTestType.Cell Then
                ' A right click on a cell that is not current clears the selection and makes the
                ' clicked cell current, so the menu acts on that row.
                If Not Me.dgvPowerLine.CurrentCell Is Me.dgvPowerLine.Item(hti.ColumnIndex, hti.RowIndex) Then
                    Me.dgvPowerLine.ClearSelection()
                    Me.dgvPowerLine.CurrentCell = Me.dgvPowerLine.Item(hti.ColumnIndex, hti.RowIndex)
                End If
            End If

        End If

    End Sub

    Private Sub dgvPowerLine_RowHeadersWidthChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvPowerLine.RowHeadersWidthChanged

        Dim x As Int32 = Me.dgvPowerLine.Location.X
        Dim w As Int32 = Me.dgvPowerLine.RowHeadersWidth
        Dim c As Int32 = Me.clmCheck.Width
        Dim cw As Int32 = Me.ckbAllSelect.Width + 5
        ' The check box's right edge ends 5 pixels left of x + w + c. For example x=10, w=40, c=50
        ' and a 15-pixel box give cw=20 and X=80.
        Dim p As New Point(x + w + c - cw, Me.ckbAllSelect.Location.Y)

        Me.ckbAllSelect.Location = p

    End Sub

#Region "ISelectItemインターフェースの実装"

    Private ReadOnly Property IsFormLoading() As Boolean Implements ISelectItem.IsFormLoading
        Get
            Return Me._IsFormLoading
        End Get
    End Property

    ''' <summary>
    ''' Proceeds only when the grid has rows and ckbAllSelect is the active control. When the box is
    ''' Indeterminate, neither case matches and no row changes.
    ''' </summary>
    Private Sub CheckChange() Implements ISelectItem.CheckChange
        If Me.dgvPowerLine.RowCount = 0 Then
            Exit Sub
        End If

        If Not ActiveControl Is Me.ckbAllSelect Then
            Exit Sub
        End If

        Dim i As Int32
        Dim r As dsDataMainte.PowerLineDataRow

        Select Case Me.ckbAllSelect.CheckState
            Case CheckState.Checked
                For i = 0 To Me.dgvPowerLine.RowCount - 1
                    r = Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(Me.dgvPowerLine.Rows(i))
                    r.CheckExport = 1
                    r.EndEdit()
                Next
            Case CheckState.Unchecked
                For i = 0 To Me.dgvPowerLine.RowCount - 1
                    r = Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(Me.dgvPowerLine.Rows(i))
                    r.CheckExport = 0
                    r.EndEdit()
                Next
        End Select

    End Sub

    ''' <summary>
    ''' Scans every row's check cell and sets ckbAllSelect to match. For example rows 1, 0, 1 give
    ''' Indeterminate, rows 1, 1 give Checked and rows 0, 0 give Unchecked. If no row is 0 or 1, or
    ''' the grid is empty, the box keeps its state.
    ''' </summary>
    Private Sub AllCheckChange() Implements ISelectItem.AllCheckChange

        If Me.dgvPowerLine.RowCount = 0 Then
            Exit Sub
        End If

        Dim checked As Boolean = False
        Dim unchecked As Boolean = False
        Dim i As Int32
        For i = 0 To Me.dgvPowerLine.RowCount - 1
            If DirectCast(Me.dgvPowerLine.Rows(i).Cells.Item(Me.clmCheck.Name).Value, CheckState) = CheckState.Unchecked Then
                '「選択」のチェックがオフならtrue
                unchecked = True
            ElseIf DirectCast(Me.dgvPowerLine.Rows(i).Cells.Item(Me.clmCheck.Name).Value, CheckState) = CheckState.Checked Then
                checked = True
            End If
        Next

        If checked = True AndAlso unchecked = True Then
            Me.ckbAllSelect.CheckState = CheckState.Indeterminate
        ElseIf checked = True Then
            Me.ckbAllSelect.CheckState = CheckState.Checked
        ElseIf unchecked = True Then
            Me.ckbAllSelect.CheckState = CheckState.Unchecked
        End If

    End Sub

#End Region

    Private Sub Export()

        'エクスポート対象のデータビュー生成
        Dim strFilter As String = Me.dsDataMainte.PowerLineData.CheckExportColumn.ColumnName & " = '" & CInt(1) & "'"
        Dim dv1 As New DataView(Me.dsDataMainte.PowerLineData)
        dv1.RowFilter = strFilter

        'エクスポート対象データが存在しない場合は処理終了
        If dv1.Count = 0 Then
            Win.Forms.MessageBoxCust.Show("エクスポートする電力線を選択してください。", "項目が未選択です。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'エクスポート対象のデータテーブル生成
        Dim dt1 As DataTable = dv1.ToTable("電力線データ")
        'エクスポートするデータテーブルから不要な列を削除
        dt1.Columns.Remove(Me.dsDataMainte.PowerLineData.CheckExportColumn.ColumnName)

        'エクスポート対象のデータテーブルを保持するクラスの生成
        Dim csv As New ClsPowerLineSave(dt1)

        'ファイル選択ダイアログの設定
        Using dialog As New SaveFileDialog()

            dialog.AddExtension = True
            dialog.DefaultExt = "ppme"
            ' The default name is the power line label plus a timestamp in brackets, in the form
            ' yyyyMMdd_HHmmss, with the .ppme extension.
            dialog.FileName = "電力線" & "[" & Date.Now.ToString("yyyyMMdd_HHmmss") & "]" & ".ppme"
            dialog.Filter = "電力線データ(*.ppme)|*.ppme"
            dialog.Title = "エクスポート先を選択してください。"
            dialog.RestoreDirectory = True

            '保存先を取得して保持
            Dim path As String = dialog.FileName

            'データテーブルオブジェクトをExport(バイナリでシリアライズし拡張子を変更して保存)
            Select Case Gslsn08.Sys.FIOsn.SaveToBinaryFile(csv, dialog)
                ' Only Success and Failed show a message, and any other result ends silently.
                Case Gslsn08.Sys.FIOsn.FileSOResult.Success
                    Win.Forms.MessageBoxCust.Show("選択項目のエクスポートが完了しました。", "エクスポートの完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case Gslsn08.Sys.FIOsn.FileSOResult.Failed
                    Win.Forms.MessageBoxCust.Show("エクスポートに失敗しました。", "エクスポート失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Select

        End Using

    End Sub

End Class
