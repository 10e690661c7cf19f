' Lets the user mark stringing-line master records for export and writes the chosen ones, with
' their detail rows, to a binary file. On load it fills the master and detail tables of the shared
' dataset. The grid shows master rows, and its check column follows each row's CheckExport value.
' Grid clicks, the context menu and the header check box all set CheckExport to 1 or 0 and commit
' it with EndEdit. ListChanged and CellValueChanged then call AllCheckChange, which sets the
' header box to checked, unchecked or indeterminate. A flag and the view's Disposed event keep at
' most one line-view form open from here, and Export filters the checked masters, gathers the
' matching detail rows and saves both tables.
Imports Gslsn08.Win.Forms
Imports Gslsn08.Sys

''' <summary>
''' 延線施工のエクスポート
''' </summary>
Public Class FrmExportEnsen
    Implements ISelectItem

    ''' <summary>
    ''' 延線線路に関する線路の選択状況
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum EnsenLineState
        ''' <summary>選択されている</summary>
        allCheck = 1
        ''' <summary>選択されていない</summary>
        allNoCheck = 0
        ''' <summary>選択されているものも、されていないものもある</summary>
        onlySomeChek = 2
    End Enum

#Region " 変数 "

    ''' <summary>
    ''' フォームロード中かを示す
    ''' </summary>
    ''' <remarks></remarks>
    Private _IsFormLoading As Boolean

    ''' <summary>
    ''' 線路情報を表示するフォームが開かれているか？
    ''' </summary>
    ''' <remarks></remarks>
    Private _IsFrmEnsenLineViewOpen As Boolean = False

#End Region

#Region " プロパティ "

    ''' <summary>
    ''' Read by the cell enter and leave handlers, so cell recolouring is skipped while the load
    ''' handler is filling the tables.
    ''' </summary>
    Private ReadOnly Property IsFormLoading() As Boolean Implements ISelectItem.IsFormLoading
        Get
            Return _IsFormLoading
        End Get
    End Property

    ''' <summary>
    ''' LineView sets this True after showing the view and reads it to avoid opening a second one;
    ''' FrmEnsenLineView_Disposed sets it back to False.
    ''' </summary>
    Private Property IsFrmEnsenLineViewOpen() As Boolean
        Get
            Return _IsFrmEnsenLineViewOpen
        End Get
        Set(ByVal value As Boolean)
            _IsFrmEnsenLineViewOpen = value
        End Set
    End Property

#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region " 画面イベント "

#Region " 画面表示時のイベント "

    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmExportEnsenSekou_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Raised before the Fill calls, so grid events fired while the tables fill see the form as
        ' loading and leave cell colours alone.
        Me._IsFormLoading = True

        '親のフォームのアイコンをもらう
        If Me.Owner IsNot Nothing Then
            ' Only a form shown with an owner takes the owner's icon; otherwise it keeps its own.
            Me.Icon = Me.Owner.Icon
        End If

        ' 各テーブルアダプタ設定　テーブル名
        ' EnsenSekouMaster
        ' EnsenSekou
        Me.taEnsenSekou.Fill(Me.dsDataMainte.EnsenSekou)
        Me.taEnsenSekouMaster.Fill(Me.dsDataMainte.EnsenSekouMaster)

        ' 各テーブルアダプタ設定　各テーブルにおける各フィールド
        '   FrmEnsenSekouMast.Designer.vb参照

        '各項目のslctの設定
        clmCheck.FalseValue = CheckState.Unchecked
        ' CheckState values are Unchecked 0, Checked 1, Indeterminate 2, so the CheckExport values
        ' 0 and 1 line up with Unchecked and Checked, which lets AllCheckChange cast each cell
        ' value straight to CheckState.
        clmCheck.IndeterminateValue = CheckState.Indeterminate
        clmCheck.TrueValue = CheckState.Checked

        ' From here on, CellEnter and CellLeave recolour the current cell.
        Me._IsFormLoading = False

    End Sub

    Private Sub FrmExportEnsen_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        '自分が開いた、線路情報を表す画面を閉じる
        Dim _Form As Form
        ' Only the first FrmEnsenLineView found is disposed; its Disposed handler then clears the
        ' open flag.
        For Each _Form In Application.OpenForms
            If TypeOf _Form Is FrmEnsenLineView Then
                ' Exit For follows at once, so the loop does not carry on over OpenForms after
                ' disposing has taken a form out of it.
                _Form.Dispose()
                Exit For
            End If
        Next

    End Sub

#End Region

#Region " ボタンクリック時のイベント "

    ''' <summary>
    ''' リストの項目のチェック状態が変化したら、呼び出される
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub bsEnsenSekouMaster_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsEnsenSekouMaster.ListChanged

        ' Any change in the master list, such as a CheckExport value committed by the check
        ' handlers, lands here, so the header box tracks the row values.
        Call Me.AllCheckChange()

    End Sub

    ''' <summary>
    ''' エクスポートボタンをクリックすると、呼び出される処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click

        Call Me.Export()

    End Sub

    ''' <summary>
    ''' 閉じるボタンをクリックすると、呼び出される処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Closing raises FormClosing, which also disposes the line view.
        Me.Close()

    End Sub

    ''' <summary>
    ''' 全項目選択のボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ckbAllSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbAllSelect.Click
        ' By the time Click fires the box has already moved to its new CheckState, which
        ' CheckChange reads.
        Me.CheckChange()
    End Sub

    ''' <summary>
    ''' メニューが クリックされた時に発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSelectedCheck.Click, tsmSelectedUnCheck.Click, tsmLineView.Click

        '押されたメニューを保持
        Dim tsm As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)

        '選択行
        Dim drv As DataGridViewSelectedRowCollection
        ' SelectedRows lists only rows selected as whole rows; the mark and unmark items act on
        ' just those.
        drv = Me.dgvEnsenLine.SelectedRows

        '線路情報マスタレコード
        Dim drEnsenSekouMaster As dsDataMainte.EnsenSekouMasterRow

        'DGVの行
        Dim dgr As DataGridViewRow

        ' One handler serves three menu items, so the sender is compared with each in turn.
        If tsm.Equals(tsmSelectedCheck) Then

            For Each dgr In drv

                'マスタの行を取得
                drEnsenSekouMaster = DirectCast(ConvertSn.ConversionFromDgrToDr(dgr), dsDataMainte.EnsenSekouMasterRow)

                With drEnsenSekouMaster

                    ' The value 1 equals EnsenLineState.allCheck, the value Export filters on.
                    .CheckExport = 1

                    .EndEdit()

                End With

            Next

        ElseIf tsm.Equals(tsmSelectedUnCheck) Then

            For Each dgr In drv

                'マスタの行を取得
                drEnsenSekouMaster = DirectCast(ConvertSn.ConversionFromDgrToDr(dgr), dsDataMainte.EnsenSekouMasterRow)

                With drEnsenSekouMaster

                    ' The value 0 equals EnsenLineState.allNoCheck; Export leaves such rows out.
                    .CheckExport = 0

                    .EndEdit()

                End With

            Next


        ElseIf tsm.Equals(tsmLineView) Then
            Call Me.LineView()
        End If

    End Sub

#End Region

#Region " ダブルクリック時のイベント "

    ''' <summary>
    ''' 項目の選択状況を把握
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvEnsenLine_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvEnsenLine.CellClick

        ' A row or column index of -1 marks a header click, which is ignored.
        If e.RowIndex <> -1 AndAlso e.ColumnIndex <> -1 Then

            ' Only clicks in the check column toggle; other columns leave the row as it is.
            If Me.dgvEnsenLine.Columns(e.ColumnIndex).Name <> clmCheck.Name Then
                Exit Sub
            End If


            '選択されているセルの行を、DataRowに変換
            Dim dr As dsDataMainte.EnsenSekouMasterRow
            ' The grid row is mapped back to its master row, so the toggle is written to
            ' CheckExport, the stored value, and not only to the cell.
            dr = DirectCast(ConvertSn.ConversionFromDgrToDr(Me.dgvEnsenLine.Rows(e.RowIndex)), dsDataMainte.EnsenSekouMasterRow)

            ' Flips 1 to 0 and 0 to 1; any other stored value is left unchanged.
            With dr

                'チェック状態を変更
                If .CheckExport = 1 Then
                    .CheckExport = 0
                ElseIf .CheckExport = 0 Then
                    .CheckExport = 1
                End If

                ' EndEdit commits the change, so the grid and the list-change handler see the new
                ' value.
                .EndEdit()

            End With

        End If

    End Sub

    ''' <summary>
    ''' セル入力時、フォームがロード中でなければ選択中のセルの色を変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgv_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles _
        dgvEnsenLine.CellEnter

        ' Skipped during load, while the tables are being filled.
        If Me.IsFormLoading = False Then

            Dim dgv As DataGridView = DirectCast(sender, DataGridView)
            ' The colour is set on the current cell's own Style, so it stays until CellLeave
            ' resets it.
            dgv.CurrentCell.Style.SelectionBackColor = Color.FromArgb(230, 255, 255)

        End If

    End Sub

    ''' <summary>
    ''' セルから離れるときに色を戻す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgv_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles _
        dgvEnsenLine.CellLeave

        If Me.IsFormLoading = False Then

            Dim dgv As DataGridView = DirectCast(sender, DataGridView)
            ' Color.Empty clears this cell's override so the grid's own selection colour applies
            ' again.
            dgv.CurrentCell.Style.SelectionBackColor = Color.Empty

        End If

    End Sub


    ''' <summary>
    ''' 個別選択のボタンが、クリックされた場合に呼び出される
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvEnsenLine_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvEnsenLine.CellValueChanged

        ' Changes that reach a grid cell directly come through here and recompute the header box,
        ' like list changes do.
        Call Me.AllCheckChange()

    End Sub

    ''' <summary>
    ''' 線路情報を開く
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvEnsenLine_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvEnsenLine.CellDoubleClick

        ' Header double-clicks are ignored; any data cell opens or activates the line view.
        If e.RowIndex <> -1 AndAlso e.ColumnIndex <> -1 Then

            Call Me.LineView()

        End If

    End Sub

    ''' <summary>
    ''' マウスのボタンが押されたとき、呼び出される
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvEnsenLine_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvEnsenLine.MouseDown

        ' The grid takes focus on any mouse button, before the multi-row check can return.
        If Me.dgvEnsenLine.Focused = False Then
            '最初にフォーカスを持つ
            Me.dgvEnsenLine.Select()
        End If

        '選択された行が複数の場合は、何もしない
        If Me.dgvEnsenLine.SelectedRows.Count > 1 Then
            ' Returning here keeps a multi-row selection intact on a right click, so the menu
            ' items act on all selected rows.
            Return
        End If

        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo = Me.dgvEnsenLine.HitTest(e.X, e.Y)
            ' Only a hit on a data cell moves the selection; clicks on headers or empty space
            ' leave it.
            If hti.Type = DataGridViewHitTestType.Cell Then
                ' When the right-clicked cell is not current, the selection is cleared and that
                ' cell is made current, so the menu acts on the row under the pointer.
                If Me.dgvEnsenLine.CurrentCell IsNot Me.dgvEnsenLine(hti.ColumnIndex, hti.RowIndex) Then
                    Me.dgvEnsenLine.ClearSelection()
                    Me.dgvEnsenLine.CurrentCell = Me.dgvEnsenLine(hti.ColumnIndex, hti.RowIndex)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' RowHeaderのサイズを変更するときに呼び出される
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvEnsenLine_RowHeadersWidthChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvEnsenLine.RowHeadersWidthChanged

        Dim x As Integer = Me.dgvEnsenLine.Location.X                   'dgvの座標取ってきてる
        Dim RHWidth As Integer = Me.dgvEnsenLine.RowHeadersWidth        'マス目の数字部分の幅
        Dim CheckWidth As Integer = Me.clmCheck.Width                   'チェックボックスまでの座標
        Dim CBHWidth As Integer = Me.ckbAllSelect.Width + 5             'チェックボックスの幅

        ' Places the box so that its right edge, plus a 5-pixel gap, meets the check column's
        ' right edge. For example, a grid at x 10 with 40-pixel row headers, a 50-pixel check
        ' column and a 15-pixel box (20 with the gap) puts the box at 10 + 40 + 50 - 20 = 80.
        Dim newPoint As New Point(x + RHWidth + CheckWidth - CBHWidth, Me.ckbAllSelect.Location.Y)
        Me.ckbAllSelect.Location = newPoint

    End Sub

#End Region

#End Region

#Region " 画面チェックボックスのチェック状態が変わった時に処理をする "

    ''' <summary>
    ''' 全選択、全解除のチェックが押されたときにすべて選択、解除する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CheckChange() Implements ISelectItem.CheckChange

        ' An empty grid has no rows to mark.
        If Me.dgvEnsenLine.RowCount = 0 Then
            Exit Sub
        End If

        ' Rows change only when the header box is the active control, so a call arriving while
        ' another control has focus changes nothing.
        If Me.ActiveControl IsNot Me.ckbAllSelect Then
            Exit Sub
        End If

        Dim dr As dsDataMainte.EnsenSekouMasterRow

        ' Indeterminate has no case here, so that state changes no rows.
        Select Case Me.ckbAllSelect.CheckState

            Case CheckState.Checked

                ' Walks the rows the grid currently shows and marks each master row with 1.
                For index As Integer = 0 To Me.dgvEnsenLine.RowCount - 1

                    dr = DirectCast(ConvertSn.ConversionFromDgrToDr(Me.dgvEnsenLine.Rows(index)), dsDataMainte.EnsenSekouMasterRow)

                    dr.CheckExport = 1
                    dr.EndEdit()

                Next

            Case CheckState.Unchecked

                For index As Integer = 0 To Me.dgvEnsenLine.RowCount - 1

                    dr = DirectCast(ConvertSn.ConversionFromDgrToDr(Me.dgvEnsenLine.Rows(index)), dsDataMainte.EnsenSekouMasterRow)

                    dr.CheckExport = 0
                    dr.EndEdit()

                Next

        End Select

    End Sub

    ''' <summary>
    ''' 個々の項目が操作された時に呼ばれる
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub AllCheckChange() Implements ISelectItem.AllCheckChange

        'DGVに行がなければ、抜ける
        If Me.dgvEnsenLine.RowCount = 0 Then
            Exit Sub
        End If

        ' One flag records that a checked cell was seen, the other an unchecked one; together they
        ' decide the header state.
        Dim allCheckFlag As Boolean = False
        Dim allNoCheckFlag As Boolean = False

        For index As Integer = 0 To Me.dgvEnsenLine.RowCount - 1

            If DirectCast(Me.dgvEnsenLine.Rows(index).Cells(clmCheck.Name).Value, CheckState) = CheckState.Unchecked Then

                allNoCheckFlag = True

            ElseIf DirectCast(Me.dgvEnsenLine.Rows(index).Cells(clmCheck.Name).Value, CheckState) = CheckState.Checked Then

                allCheckFlag = True

            End If

        Next

        ' For example, rows 1, 0, 1 set both flags and give Indeterminate, and rows 1, 1 give
        ' Checked. If no cell held Checked or Unchecked, neither flag is set and the header keeps
        ' its state.
        If allCheckFlag = True AndAlso allNoCheckFlag = True Then
            Me.ckbAllSelect.CheckState = CheckState.Indeterminate
        ElseIf allCheckFlag = True Then
            Me.ckbAllSelect.CheckState = CheckState.Checked
        ElseIf allNoCheckFlag = True Then
            Me.ckbAllSelect.CheckState = CheckState.Unchecked
        End If

    End Sub

#End Region

#Region " 線路情報を表示 "

    ''' <summary>
    ''' Opens a FrmEnsenLineView over this form's dataset and binding sources in Export mode, or
    ''' brings an open one to the front.
    ''' </summary>
    Private Sub LineView()

        Try

            If Me.IsFrmEnsenLineViewOpen = False Then

                Dim frm As New FrmEnsenLineView(Me.dsDataMainte, Me.bsEnsenSekouMaster, Me.bsEnsenSekouTettou, Me.bsEnsenSekouJyuudan, FrmEnsenLineView.LoadType.Export, Me.Icon)

                frm.Show()

                ' The flag is set only after Show returns; if building or showing the view throws,
                ' it stays False and the catch reports the message.
                IsFrmEnsenLineViewOpen = True

                ' This handler is what clears the flag again when the view goes away.
                AddHandler frm.Disposed, AddressOf FrmEnsenLineView_Disposed

            Else

                'すでに開いている時、ウィンドウをアクティブに
                Dim _Form As Form
                ' Every open FrmEnsenLineView is activated, not only one opened from this form.
                For Each _Form In Application.OpenForms
                    If TypeOf _Form Is FrmEnsenLineView Then
                        _Form.Activate()
                    End If
                Next

            End If

        Catch ex As Exception
            MessageBoxCust.Show("線路情報を表示できませんでした。" & Environment.NewLine & Environment.NewLine & ex.Message, _
                                "線路情報の表示エラー", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try


    End Sub

    ''' <summary>
    ''' Clearing the flag lets the next LineView call build a new view.
    ''' </summary>
    Private Sub FrmEnsenLineView_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.IsFrmEnsenLineViewOpen = False

    End Sub

#End Region

    Private Sub Export()

        Dim selectedTable As DataTable
        Dim selectedLine As DataTable

        ' The enum concatenates as its number, giving a filter of the form <CheckExport column> =
        ' '1', which selects only rows marked 1.
        Dim filter As String = Me.dsDataMainte.EnsenSekouMaster.CheckExportColumn.ColumnName & " = '" & EnsenLineState.allCheck & "'"
        Dim selectedLineView As New DataView(Me.dsDataMainte.EnsenSekouMaster)

        selectedLineView.RowFilter = filter

        ' ToTable copies the filtered rows into a new table, so removing its CheckExport column
        ' later leaves the dataset untouched.
        selectedLine = selectedLineView.ToTable()

        'チェックがついてなかったら、エラー
        If selectedLineView.Count = 0 Then

            ' With no row marked 1, the user is told to choose lines and nothing is saved.
            MessageBoxCust.Show("エクスポートする延線線路を選択してください。", "項目が未選択です。", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'フィルターを生成
        filter = Me.dsDataMainte.EnsenSekouMaster.ControlCodeColumn.ColumnName & " IN ("
        ' The detail table is filtered by a column with the same name as the master's ControlCode
        ' column.
        Dim selectedTetyouView As New DataView(Me.dsDataMainte.EnsenSekou)

        For index As Integer = 0 To selectedLineView.Count - 1

            ' Every code but the last ends with a comma, and the last closes the list. For codes
            ' A1, B2 and C3 the filter becomes ControlCode IN ('A1','B2','C3').
            If index = selectedLineView.Count - 1 Then
                filter &= "'" & selectedLineView.Item(index).Item(Me.dsDataMainte.EnsenSekouMaster.ControlCodeColumn.ColumnName).ToString() & "')"
            Else
                filter &= "'" & selectedLineView.Item(index).Item(Me.dsDataMainte.EnsenSekouMaster.ControlCodeColumn.ColumnName).ToString() & "',"
            End If

        Next

        selectedTetyouView.RowFilter = filter

        selectedTable = selectedTetyouView.ToTable()

        '選択された行にある"チェック済み"の列を削除する
        selectedLine.Columns.Remove(Me.dsDataMainte.EnsenSekouMaster.CheckExportColumn.ColumnName)

        ' The saved object pairs the chosen master rows, without their CheckExport column, with
        ' their matching detail rows.
        Dim SaveData As New ClsEnsenSekouSave(selectedLine, selectedTable)

        Using sfd As New SaveFileDialog()

            sfd.AddExtension = True
            sfd.DefaultExt = "peme"
            ' The suggested name carries a yyyyMMdd_HHmmss timestamp, so repeated exports propose
            ' different names.
            sfd.FileName = "延線施工[" & DateTime.Now.ToString("yyyyMMdd_HHmmss") & "].peme"
            sfd.Filter = "延線施工データデータ(*.peme)|*.peme"
            sfd.Title = "エクスポート先を選択してください。"
            sfd.RestoreDirectory = True

            Dim SaveFName As String = sfd.FileName

            ' SaveToBinaryFile gets both the data and the configured dialog. Only the Success and
            ' Failed results show a message, and any other result ends without one.
            Select Case FIOsn.SaveToBinaryFile(SaveData, sfd)
                Case FIOsn.FileSOResult.Success
                    MessageBoxCust.Show("選択項目のエクスポートが完了しました。", "エクスポートの完了", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case FIOsn.FileSOResult.Failed
                    MessageBoxCust.Show("エクスポートに失敗しました。", "エクスポート失敗", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Select

        End Using

    End Sub

End Class
