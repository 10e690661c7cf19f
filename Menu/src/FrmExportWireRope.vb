''' <summary>
''' Lets the user tick wire-rope records in a grid and export the ticked ones to a binary file. Each
''' record's CheckExport value (1 or 0) drives the check column, and the header checkbox
''' ckbAllSelect stays in step with it both ways. CheckChange pushes the header state down to every
''' row, and AllCheckChange pulls the rows' states back up after each list or cell change. Export
''' filters the whole WireRopeData table on CheckExport = 1, removes that column from a copy, and
''' serializes it through ClsWireRopeSave to a path chosen in a save dialog.
''' </summary>
Public Class FrmExportWireRope
    Inherits Gslsn08.Win.Forms.Form_Cust
    Implements ISelectItem

    ''' <summary>
    ''' True only while the Load handler runs, so CellEnter and CellLeave skip restyling cells as
    ''' data is bound.
    ''' </summary>
    Private _IsFormLoading As Boolean

    ''' <summary>
    ''' Exposes the loading flag through ISelectItem.
    ''' </summary>
    Private ReadOnly Property IsFormLoading() As Boolean Implements ISelectItem.IsFormLoading
        Get
            Return _IsFormLoading
        End Get
    End Property

#Region " 初期処理 "

    ''' <summary>
    ''' Seeds the WireSensyu list with key 0 mapped to an empty name, then keys 1 to 5 for the named
    ''' kinds, so the list starts with a blank choice.
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        '-----（ワイヤ・ロープ種類のリスト）-----------------
        Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {0, ""})
        Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {1, "A種"})
        Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {2, "B種"})
        Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {3, "C種"})
        Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {4, "G種"})
        Me.dsDataMainte.WireSensyu.Rows.Add(New Object() {5, "特種"})

    End Sub

    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmExportWireRope_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Set before Fill because binding the grid moves the current cell and fires CellEnter.
        _IsFormLoading = True

        '編集用ダイアログアイコン
        If Me.Owner IsNot Nothing Then Me.Icon = Me.Owner.Icon
        'データ取得
        Me.taWireRope.Fill(dsDataMainte.WireRopeData)      '[dsDataMainte.WireRopeData]データテーブルにデータ取得

        '-----チェックボックス列の設定をDB設定に-----------------
        'チェックがない場合の値 
        clmCheck.FalseValue = CheckState.Unchecked
        '中途半端な場合の値 
        clmCheck.IndeterminateValue = CheckState.Indeterminate
        'チェックがある場合の値
        clmCheck.TrueValue = CheckState.Checked

        ' Cleared only after the check column knows which values mean checked, unchecked and
        ' indeterminate.
        _IsFormLoading = False
    End Sub
#End Region

    '' <summary>
    '' datagridに表示されているデータのリスト変更時にAllCheckを更新
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks></remarks>
    Private Sub bsWireRope_ListChanged(ByVal sender As Object, _
    ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsWireRope.ListChanged
        ' Any change to the bound list, such as the initial fill or a row edit committed with
        ' EndEdit, recomputes the header checkbox.
        AllCheckChange()
    End Sub

    '' <summary>
    '' レコード移動ボタンクリック時に該当レコードへ移動
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks></remarks>
    Private Sub btnPre_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click, btnNext.Click
        ' Both navigation buttons share this handler, so the sender tells them apart.
        Dim clickbutton As Button = CType(sender, Button)

        ' MovePrevious at the first record and MoveNext at the last leave the position where it
        ' is.
        If clickbutton.Equals(btnPre) Then
            bsWireRope.MovePrevious()
        ElseIf clickbutton.Equals(btnNext) Then
            bsWireRope.MoveNext()
        End If
    End Sub

#Region " ボタンイベント "

    ''' <summary>
    ''' Exportボタンクリック時にチェックがあるレコードをエクスポートするイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        'エクスポート処理
        Export()
    End Sub

    ''' <summary>
    ''' Cancelボタンクリック時にフォームを閉じるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closes without exporting; ticks made here are not saved anywhere.
        Me.Close()
    End Sub

#End Region

#Region " チェックボックス用イベント "

    ''' <summary>
    ''' 全体選択チェックボックスクリック時用 チェックの状態変更用メソッドを呼び出し
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ckbAllSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbAllSelect.Click
        ' CheckChange applies the header's new state only when the header box is the active
        ' control.
        CheckChange()
    End Sub

#End Region

#Region " コンテクストメニュー用イベント "

    ''' <summary>
    ''' 選択項目にチェックを入れるor外すメニュークリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSelectedCheck.Click, tsmSelectedUnCheck.Click
        ' The check and uncheck menu items share this handler and differ only in the value they
        ' write.
        Dim clickItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)

        '選択行をコレクションで保持
        Dim select_rowCollection As DataGridViewSelectedRowCollection = dgvWireRope.SelectedRows
        'データグリッドビューに関連しているデータソースのレコード
        Dim drWireRopeData As dsDataMainte.WireRopeDataRow

        '選択項目にチェックを入れる場合
        If clickItem.Equals(tsmSelectedCheck) Then
            ' Only the grid rows selected at click time are changed. Each one is mapped to its
            ' WireRopeDataRow, and EndEdit commits the change so the grid and header checkbox
            ' update.
            For Each dgr As DataGridViewRow In select_rowCollection
                drWireRopeData = CType(Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(dgr), dsDataMainte.WireRopeDataRow)
                drWireRopeData.CheckExport = 1  'チェックあり
                drWireRopeData.EndEdit()
            Next

            '選択項目のチェックを外す場合
        ElseIf clickItem.Equals(tsmSelectedUnCheck) Then
            ' Same loop as above, writing 0 instead of 1.
            For Each dgr As DataGridViewRow In select_rowCollection
                drWireRopeData = CType(Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(dgr), dsDataMainte.WireRopeDataRow)
                drWireRopeData.CheckExport = 0  'チェックなし
                drWireRopeData.EndEdit()
            Next
        End If

    End Sub

#End Region

#Region " データグリッドビューイベント "

    ''' <summary>
    ''' クリックされたセルがチェックボックス列の場合チェックの状態変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvWireRope_CellClick(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWireRope.CellClick

        ' An index of -1 means the click hit a column header or row header, not a data cell.
        If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Exit Sub
        ' Clicks outside the check column change nothing.
        If Not dgvWireRope.Columns(e.ColumnIndex).Name = clmCheck.Name Then Exit Sub
        'クリックされたセルが[clmCheck]列ならば   

        Dim drWireRopeData As dsDataMainte.WireRopeDataRow = _
        CType(Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(dgvWireRope.Rows(e.RowIndex)), dsDataMainte.WireRopeDataRow)
        'データグリッドビューに関連しているデータソースのレコード

        'チェックの状態変更
        If drWireRopeData.CheckExport = 1 Then
            ' Toggles between the two known values, so 1 becomes 0 and 0 becomes 1. Any other
            ' stored value is left untouched.
            drWireRopeData.CheckExport = 0  'チェックなし
        ElseIf drWireRopeData.CheckExport = 0 Then
            drWireRopeData.CheckExport = 1  'チェックあり
        End If

        ' Commits the toggle so the change reaches the bound list.
        drWireRopeData.EndEdit()

    End Sub

    ''' <summary>
    ''' 選択されたデータグリッドビューセルの背景色変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvWireRope_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWireRope.CellEnter
        ' Skipped during loading, while binding is still moving the current cell.
        If Me.IsFormLoading = False Then
            ' Tints only the current cell's selection background with a pale cyan, leaving the
            ' rest of the row at the grid default.
            dgvWireRope.CurrentCell.Style.SelectionBackColor = Color.FromArgb(230, 255, 255)
        End If
    End Sub

    ''' <summary>
    ''' 選択されていたデータグリッドビューセルの背景色を元に戻す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvWireRope_CellLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWireRope.CellLeave
        ' Mirrors CellEnter so that only one cell carries the tint at a time.
        If Me.IsFormLoading = False Then
            ' Color.Empty makes the cell fall back to the grid's RowsDefaultCellStyle selection color.
            dgvWireRope.CurrentCell.Style.SelectionBackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' セル内の値が変更された場合チェックの状態を確認して全体チェックのステート変更メソッドを呼び出す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvWireRope_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWireRope.CellValueChanged
        ' A value change in any cell, including the check column, re-derives the header checkbox
        ' from all rows.
        AllCheckChange()
    End Sub

    ''' <summary>
    ''' マウスの右ボタンクリック時にデータグリッドビューが選択状態なら位置を取得してのコンテクストメニューを表示
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvWireRope_MouseDown(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvWireRope.MouseDown
        ' Focuses the grid on any mouse press so keyboard and menu actions target it.
        If Not dgvWireRope.Focused Then
            dgvWireRope.Select()
        End If
        ' With several rows selected, a right-click leaves the selection alone so the context menu
        ' acts on all of them.
        If dgvWireRope.SelectedRows.Count > 1 Then Exit Sub

        ' A right-click on a cell that is not current clears the selection and makes that cell
        ' current, so the menu acts on the clicked row.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim ht As DataGridView.HitTestInfo = dgvWireRope.HitTest(e.X, e.Y)

            'セルが選択されている場合
            If ht.Type = DataGridViewHitTestType.Cell Then
                'CurrentCellの更新
                If dgvWireRope.CurrentCell IsNot dgvWireRope(ht.ColumnIndex, ht.RowIndex) Then
                    dgvWireRope.ClearSelection()
                    dgvWireRope.CurrentCell = dgvWireRope(ht.ColumnIndex, ht.RowIndex)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' データグリッドビューの行番号がかぶらなくなったら位置直してやる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvWireRope_RowHeadersWidthChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvWireRope.RowHeadersWidthChanged
        ' Places the header checkbox so its right edge sits 5 pixels inside the right edge of the
        ' check column. For example, grid X 10, row headers 41, column 30 and box 15 give 10 + 41
        ' + 30 - (15 + 5) = 61.
        Dim left_tab_locationX As Integer = Me.dgvWireRope.Location.X _
        + Me.dgvWireRope.RowHeadersWidth + Me.clmCheck.Width - (Me.ckbAllSelect.Width + 5)

        ' Only the X position changes; the vertical position is kept.
        Me.ckbAllSelect.Location = New Point(left_tab_locationX, Me.ckbAllSelect.Location.Y)
    End Sub

#End Region

#Region " メソッド "

    ''' <summary>
    ''' 全体選択チェックの状態によってデータグリッドビューのレコードのチェック状態を変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckChange() Implements ISelectItem.CheckChange

        '保持しているレコードがない場合はreturn
        If dgvWireRope.RowCount = 0 Then Exit Sub
        'クリックしたのが全体チェックボックスではない場合return
        If Not Me.ActiveControl Is Me.ckbAllSelect Then Exit Sub

        '全体選択チェックの状態によってdgrチェック状態を変更
        Select Case ckbAllSelect.CheckState
            ' Checked writes 1 to every grid row. Indeterminate matches neither case and changes
            ' no rows.
            Case CheckState.Checked
                Dim drWireRopeData As dsDataMainte.WireRopeDataRow
                '保持している全てのレコードにチェックをする
                For i As Integer = 0 To dgvWireRope.RowCount - 1
                    ' Iterates the grid's rows, so only records shown through the binding source
                    ' are changed.
                    drWireRopeData = CType(Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(dgvWireRope.Rows(i)), dsDataMainte.WireRopeDataRow)
                    drWireRopeData.CheckExport = 1  'チェックあり
                    drWireRopeData.EndEdit()
                Next

            ' Unchecked writes 0 to every grid row.
            Case CheckState.Unchecked
                Dim drWireRopeData As dsDataMainte.WireRopeDataRow
                '保持している全てのレコードのチェックを外す
                For i As Integer = 0 To dgvWireRope.RowCount - 1
                    drWireRopeData = CType(Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(dgvWireRope.Rows(i)), dsDataMainte.WireRopeDataRow)
                    drWireRopeData.CheckExport = 0  'チェックなし
                    drWireRopeData.EndEdit()
                Next

        End Select

    End Sub

    ''' <summary>
    ''' データグリッドビューのレコードのチェック状態によって全体選択チェックの状態を変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllCheckChange() Implements ISelectItem.AllCheckChange

        '保持しているレコードがない場合はreturn
        If dgvWireRope.RowCount = 0 Then Exit Sub

        ' These flags record which states appear among the rows. Together they pick Checked,
        ' Unchecked or Indeterminate for the header.
        Dim CheckVal As Boolean = False
        Dim UnCheckVal As Boolean = False
        Dim dgr As DataGridViewRow
        For i As Integer = 0 To dgvWireRope.RowCount - 1
            dgr = dgvWireRope.Rows(i)
            ' The check column's cell value is read as a CheckState, which matches because the
            ' column uses the CheckState values for false, true and indeterminate.
            If DirectCast(dgr.Cells(clmCheck.Name).Value, CheckState) = CheckState.Unchecked Then
                UnCheckVal = True
            ElseIf DirectCast(dgr.Cells(clmCheck.Name).Value, CheckState) = CheckState.Checked Then
                CheckVal = True
            End If
        Next

        ' Mixed rows win over the single-state cases. For example, rows 1, 0, 1 set both flags and
        ' give Indeterminate, while rows 1, 1 give Checked. If no row holds 0 or 1, the header
        ' keeps its previous state.
        If CheckVal AndAlso UnCheckVal = True Then
            Me.ckbAllSelect.CheckState = CheckState.Indeterminate
        ElseIf CheckVal = True Then
            Me.ckbAllSelect.CheckState = CheckState.Checked
        ElseIf UnCheckVal = True Then
            Me.ckbAllSelect.CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Writes every checked record to a file the user picks, and reports success or failure in a
    ''' message box.
    ''' </summary>
    Private Sub Export()
        '条件で選択されたワイヤ・ロープの基データテーブルからデータ取得(BindingSourceで設定された条件に沿ったデータ)
        Dim strFilter As String = Me.dsDataMainte.WireRopeData.CheckExportColumn.ColumnName & " = '" & CStr(1) & "'"
        ' The view is built on the whole table, not on bsWireRope, so checked rows that the grid
        ' does not show are exported too.
        Dim viewWireRopeData As DataView = New DataView(Me.dsDataMainte.WireRopeData)
        viewWireRopeData.RowFilter = strFilter

        'エクスポートするデータ
        Dim sDT As DataTable

        'チェックがあるデータの件数が0なら保存しない
        If viewWireRopeData.Count = 0 Then
            ' With nothing checked, the user is told to select a wire rope and no dialog or file
            ' is produced.
            Gslsn08.Win.Forms.MessageBoxCust.Show( _
            "エクスポートするワイヤ・ロープを選択してください。", "項目が未選択です。", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'ビューよりデータを抽出してテーブルを取得()
        sDT = viewWireRopeData.ToTable("ワイヤ・ロープデータ")
        ' ToTable returns a separate copy, so removing CheckExport here keeps the flag out of the
        ' file without touching the grid's table.
        sDT.Columns.Remove(Me.dsDataMainte.WireRopeData.CheckExportColumn.ColumnName)

        'クラス生成
        Dim wiroeRopeSave As New ClsWireRopeSave(sDT)


        'データの書き込み---------------------------------------

        'Using定義
        Using sfd As SaveFileDialog = New SaveFileDialog()
            'SaveFileDialogクラスのインスタンスを作成

            sfd.AddExtension = True
            ' The default name embeds the current time as yyyyMMdd_HHmmss, so repeated exports
            ' suggest distinct names.
            sfd.DefaultExt = "pwme"
            sfd.FileName = "ワイヤ・ロープ[" & Date.Now.ToString("yyyyMMdd_HHmmss") & "].pwme"
            sfd.Filter = "ワイヤ・ロープデータ(*.pwme)|*.pwme"
            sfd.Title = "エクスポート先を選択してください。"
            sfd.RestoreDirectory = True

            Dim fname As String = sfd.FileName
            '次に、標準機能を使ってクラスを内部に持つコレクションをシリアライズ
            Select Case Gslsn08.Sys.FIOsn.SaveToBinaryFile(wiroeRopeSave, sfd)

                ' Success and failure each show a message box.
                Case Gslsn08.Sys.FIOsn.FileSOResult.Success
                    Gslsn08.Win.Forms.MessageBoxCust.Show( _
                    "選択項目のエクスポートが完了しました。", "エクスポートの完了", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case Gslsn08.Sys.FIOsn.FileSOResult.Failed
                    Gslsn08.Win.Forms.MessageBoxCust.Show( _
                    "エクスポートに失敗しました。", "エクスポート失敗", _
                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Any other result ends the export without a message. The Using block still
                ' disposes the dialog.
                Case Else
                    Exit Sub
            End Select

        End Using

    End Sub

#End Region

End Class
