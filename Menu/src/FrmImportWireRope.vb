' Lists the rope records of a save-data object so the user can pick which to add to the registered
' WireRopeData table. Loading fills WireRopeData from the database first, then copies each
' save-data row into WireRopeImportData. Each copy gets a Key above the highest registered Key and
' a duplicate flag from comparing 種別, 線種 and 径 with the registered rows. Duplicates start unticked
' and cannot be ticked, while grid clicks, the context menu and the all-select box tick the rest,
' and the box's three-state value is recomputed after each change. Import copies the ticked rows
' into WireRopeData as added rows and writes only those rows, in one transaction.
Imports Gslsn08.Sys

Public Class FrmImportWireRope
    Inherits Gslsn08.Win.Forms.Form_Cust
    Implements ISelectItem

#Region " メンバー変数 "
    ''' <summary>
    ''' Given to the constructor and read once, by LoadExportData, through its DtWireRope table.
    ''' </summary>
    Private _importData As ClsWireRopeSave             ' セーブデータクラス
    ''' <summary>
    ''' True from the start of Frm_Load until its end; the CellEnter and CellLeave handlers read it
    ''' through IsFormLoading and leave cell styles alone while it is set.
    ''' </summary>
    Private _IsFormLoading As Boolean                    ' フォーム読み込み中か
#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="importData">インポートするデータ</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal importData As ClsWireRopeSave)
        MyBase.New()
        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _importData = importData
    End Sub
#End Region

#Region " フォームロード "
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <remarks>
    ''' フィルの際、WireRopeData.KeyColumn.ColumnName(=Key)の昇順で取得するようにしないと、
    ''' Key順にならなかった。多分標準のDBだと、Key順で取得されるからだと思う。
    ''' </remarks>
    Private Sub Frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before the grid gets its rows, because filling and binding raise CellEnter and
        ' CellLeave while there may be no usable current cell.
        Me._IsFormLoading = True

        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
        End If

        ' Fill must run before LoadExportData, because both key numbering and the duplicate check
        ' read WireRopeData.
        Me.taWireRope.Fill(Me.dsDataMainte.WireRopeData)
        ' LoadExportData has already shown its own error message, so the form just closes and the
        ' check column is never set up.
        If Not Me.LoadExportData() Then
            Me.Close()
            Exit Sub
        End If

        ' CheckState.Unchecked and Checked are 0 and 1, the values CheckImport holds, so the bound
        ' cell shows each row's flag as a tick.
        Me.clmCheck.FalseValue = CheckState.Unchecked
        Me.clmCheck.IndeterminateValue = CheckState.Indeterminate
        Me.clmCheck.TrueValue = CheckState.Checked

        ' Sets the all-select box to match the ticks that DuplicationCheck gave the rows just
        ' loaded.
        Me.AllCheckChange()

        Me._IsFormLoading = False
    End Sub
#End Region

#Region " bsWireRopeImportData_ListChanged"
    ''' <summary>
    ''' bsWireRopeImportData_ListChanged
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub bsWireRopeImportData_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsWireRopeImportData.ListChanged
        ' Every EndEdit on an import row raises ListChanged, so each tick change, whatever its
        ' source, also refreshes the all-select box.
        Me.AllCheckChange()
    End Sub
#End Region

#Region " btnPre_Next_Click"
    Private Sub btnPre_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click, btnNext.Click

        ' Both buttons share this handler, and the sender tells which way to move the current row.
        Dim btn As Button = CType(sender, Button)

        If btn.Equals(Me.btnPre) Then
            Me.bsWireRopeImportData.MovePrevious()
        ElseIf btn.Equals(Me.btnNext) Then
            Me.bsWireRopeImportData.MoveNext()
        End If

    End Sub
#End Region

#Region " btnImport_Click"
    Private Sub btnImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImport.Click

        Dim dvImport As New DataView(Me.dsDataMainte.WireRopeImportData)
        ' The filter text reads, for example, "CheckImport = 1", so the view holds only ticked
        ' rows; the handlers in this form keep duplicate rows at 0, so they never reach the view.
        dvImport.RowFilter = Me.dsDataMainte.WireRopeImportData.CheckImportColumn.ColumnName & " = " & 1

        If dvImport.Count = 0 Then
            Gslsn08.Win.Forms.MessageBoxCust.Show("インポート項目が選択されていません。項目を選択してください。", _
                                        "インポート項目がありません。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim drWireRopeNew As dsDataMainte.WireRopeDataRow
        Dim drSelectRow As dsDataMainte.WireRopeImportDataRow
        ' The default button is No, so pressing Enter does not import.
        Dim result As DialogResult = Gslsn08.Win.Forms.MessageBoxCust.Show("選択項目を既存データにインポートします。よろしいですか？", _
                                            "データのインポート", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If result = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' Each ticked row becomes a WireRopeData row with the same Key and values; the new rows
        ' are in the Added state, which is what Import selects to write.
        For i As Integer = 0 To dvImport.Count - 1
            drWireRopeNew = Me.dsDataMainte.WireRopeData.NewWireRopeDataRow
            drSelectRow = CType(dvImport(i).Row, dsDataMainte.WireRopeImportDataRow)
            With drWireRopeNew
                .BeginEdit()
                .Key = drSelectRow.Key
                .種別 = drSelectRow.種別
                .線種 = drSelectRow.線種
                .径 = drSelectRow.径
                .上層素線径 = drSelectRow.上層素線径
                .計算断面積 = drSelectRow.計算断面積
                .切断荷重_SI = drSelectRow.切断荷重_SI
                .切断荷重_CGS = drSelectRow.切断荷重_CGS
                .単位重量 = drSelectRow.単位重量
                .EndEdit()

                Me.dsDataMainte.WireRopeData.Rows.Add(drWireRopeNew)
            End With
        Next

        ' When the import succeeds, the form closes. On failure it stays open with the ticks
        ' unchanged, so the user can try again.
        If Me.Import() Then
            Me.Close()
        End If

    End Sub

#End Region

#Region " btnClose_Click"

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles btnClose.Click

        Me.Close()

    End Sub

#End Region

#Region " ckbAllSelect_Click"
    Private Sub ckbAllSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbAllSelect.Click
        ' The click has already changed the box's CheckState, and CheckChange applies that new
        ' state to the rows.
        Me.CheckChange()
    End Sub
#End Region

#Region " tsm_Click"
    Private Sub tsm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSelectedCheck.Click, _
                                  tsmSelectedUnCheck.Click, tsmEdit.Click

        Dim tsm As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        ' The menu items act on the grid's selected rows, which dgvWireRope_MouseDown sets up
        ' before the menu opens.
        Dim selectedRows As DataGridViewSelectedRowCollection = Me.dgvWireRope.SelectedRows
        Dim drWork As dsDataMainte.WireRopeImportDataRow
        Dim isDuplicate As Boolean = False

        ' Ticks only the non-duplicate rows of the selection; one duplicate is enough to raise a
        ' single message after the loop.
        If tsm.Equals(tsmSelectedCheck) Then
            '選択項目をチェック
            For Each row As DataGridViewRow In selectedRows
                ' 登録済みか確認
                If Not Convert.ToBoolean(ConvertSn.ConversionFromDgrToDr(row).Item(Me.dsDataMainte.WireRopeImportData.DuplicateColumn)) Then
                    drWork = CType(ConvertSn.ConversionFromDgrToDr(row), dsDataMainte.WireRopeImportDataRow)
                    drWork.CheckImport = 1
                    ' EndEdit commits the value so that the bound cell redraws and ListChanged
                    ' fires.
                    drWork.EndEdit()
                Else
                    isDuplicate = True
                End If
            Next
        ElseIf tsm.Equals(tsmSelectedUnCheck) Then
            For Each row As DataGridViewRow In selectedRows
                ' Unticking needs no duplicate test, because duplicates are already 0.
                drWork = CType(ConvertSn.ConversionFromDgrToDr(row), dsDataMainte.WireRopeImportDataRow)
                drWork.CheckImport = 0
                drWork.EndEdit()
            Next
        ElseIf tsm.Equals(tsmEdit) Then
            ' Opens the editor and returns early, because no tick changed here.
            Me.SyubetsuEdit()
            Exit Sub
        End If

        ' Recomputes the all-select box after the selected rows change.
        Me.AllCheckChange()

        If isDuplicate Then
            Gslsn08.Win.Forms.MessageBoxCust.Show("選択項目でチェックされなかった項目は既に登録されています。", _
                             "登録済み項目があります", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
#End Region

#Region " dgvWireRope_CellClick"

    Private Sub dgvWireRope_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWireRope.CellClick

        Dim drImport As dsDataMainte.WireRopeImportDataRow

        ' A click on a header gives an index of -1, and such clicks are ignored.
        If e.RowIndex <> -1 AndAlso e.ColumnIndex <> -1 Then
            ' チェックボックス列が選択されていない場合
            If Not Me.dgvWireRope.Columns(e.ColumnIndex).Equals(Me.clmCheck) Then
                Exit Sub
            End If

            ' 既に登録してある項目の場合処理終了
            If Convert.ToBoolean(ConvertSn.ConversionFromDgrToDr(Me.dgvWireRope.Rows(e.RowIndex)) _
                       .Item(Me.dsDataMainte.WireRopeImportData.DuplicateColumn)) Then

                ' A duplicate row keeps CheckImport at 0; only the message appears.
                Gslsn08.Win.Forms.MessageBoxCust.Show("この項目は既に登録されています。", "登録済みです。", _
                         MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            drImport = CType(ConvertSn.ConversionFromDgrToDr(Me.dgvWireRope.Rows(e.RowIndex)), dsDataMainte.WireRopeImportDataRow)
            ' Toggles between 0 and 1. Any other value is left as it is, though EndEdit still
            ' runs.
            If drImport.CheckImport = 1 Then
                drImport.CheckImport = 0
            ElseIf drImport.CheckImport = 0 Then
                drImport.CheckImport = 1
            End If
            ' Committing the row redraws the check cell and, through ListChanged, updates the
            ' all-select box.
            drImport.EndEdit()
        End If

    End Sub
#End Region

#Region " dgvWireRopeData_CellEnter"

    Private Sub dgvWireRopeData_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWireRope.CellEnter
        ' While a cell is current, it gets a light cyan selection background.
        If Not Me.IsFormLoading Then
            Me.dgvWireRope.CurrentCell.Style.SelectionBackColor = Color.FromArgb(230, 255, 255)
        End If
    End Sub

#End Region

#Region " dgvWireRopeData_CellLeave"

    Private Sub dgvWireRopeData_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWireRope.CellLeave
        If Not Me.IsFormLoading Then
            ' Nothing clears this cell's own selection color, so the grid's default color returns
            ' once the cell is left.
            Me.dgvWireRope.CurrentCell.Style.SelectionBackColor = Nothing
        End If
    End Sub
#End Region

#Region " dgvWireRope_CellValueChanged"
    Private Sub dgvWireRope_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWireRope.CellValueChanged
        Me.AllCheckChange()
    End Sub
#End Region

#Region " dgvWireRope_MouseDown"

    Private Sub dgvWireRope_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvWireRope.MouseDown
        ' Focuses the grid on any press so that the context menu and keyboard act on it.
        If Me.dgvWireRope.Focused = False Then
            Me.dgvWireRope.Select()
        End If

        ' 複数選択されていた場合はそのま処理終了
        If dgvWireRope.SelectedRows.Count > 1 Then
            Exit Sub
        End If

        '右クリックされた時はそのセルを選択する
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            ' A right-click on a cell that is not current clears the selection and makes that cell
            ' current, so the menu acts on the clicked row only.
            Dim ht As System.Windows.Forms.DataGridView.HitTestInfo = Me.dgvWireRope.HitTest(e.X, e.Y)
            If ht.Type = System.Windows.Forms.DataGridViewHitTestType.Cell AndAlso Me.dgvWireRope.CurrentCell IsNot Me.dgvWireRope(ht.ColumnIndex, ht.RowIndex) Then
                ' 選択範囲クリア
                Me.dgvWireRope.ClearSelection()
                Me.dgvWireRope.CurrentCell = Me.dgvWireRope(ht.ColumnIndex, ht.RowIndex)
            End If
        End If

    End Sub

#End Region

#Region " dgvWireRope_RowHeadersWidthChanged"

    ''' <summary>
    ''' Places the all-select box so that its right edge ends 5 pixels before the point at grid X
    ''' plus row-header width plus check-column width. For example, X 12, headers 41, column 30 and
    ''' box 15 give 12 + 41 + 30 - 20 = 63, so the box spans 63 to 78, against 83.
    ''' </summary>
    Private Sub dgvWireRope_RowHeadersWidthChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvWireRope.RowHeadersWidthChanged

        Dim dgvPoinstX As Integer = dgvWireRope.Location.X     ' データグリッドの位置
        Dim locatePoint As Point
        Dim width As Integer

        Dim rowHeadersWidth As Integer = Me.dgvWireRope.RowHeadersWidth
        Dim checkBoxColumnWidth As Integer = Me.clmCheck.Width
        Dim allCheckWidth As Integer = Me.ckbAllSelect.Width + 5

        width = dgvPoinstX + rowHeadersWidth + checkBoxColumnWidth - allCheckWidth
        locatePoint = New Point(width, Me.ckbAllSelect.Location.Y)

        Me.ckbAllSelect.Location = locatePoint

    End Sub

#End Region

#Region " dgvWireRopeData_CellDoubleClick"

    Private Sub dgvWireRope_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWireRope.CellDoubleClick

        ' A double-click on a header does not open the editor.
        If e.RowIndex <> -1 AndAlso e.ColumnIndex <> -1 Then
            Me.SyubetsuEdit()
        End If

    End Sub

#End Region

#Region " LoadExportData"
    ''' <summary>
    ''' エクスポートデータのロード
    ''' </summary>
    ''' <returns>データ読み込みに成功した場合はTrue</returns>
    ''' <remarks></remarks>
    Private Function LoadExportData() As Boolean
        ' Any failure, including a save-data value that does not convert, is reported here and
        ' gives False, and the caller then closes the form.
        Try
            Dim drWireRope As dsDataMainte.WireRopeImportDataRow
            ' The filter reads "Key = MAX(Key)", so the result holds the row or rows with the
            ' highest Key and is empty when no rows are registered.
            Dim dr() As System.Data.DataRow = Me.dsDataMainte.WireRopeData.Select( _
                     Me.dsDataMainte.WireRopeData.KeyColumn.ColumnName & " = " _
                   & "MAX(" & Me.dsDataMainte.WireRopeData.KeyColumn.ColumnName & ")")

            ' 先に追加されているデータのKeyの最大値を取得する。(初期データは未登録なので0)
            Dim key As Integer = 0
            If dr.Length <> 0 Then
                ' The highest registered Key is 57 in this example, so the first imported row gets
                ' 58, the next 59, and so on.
                key = Convert.ToInt32(dr(dr.Length - 1)(Me.dsDataMainte.WireRopeData.KeyColumn.ColumnName)) + 1
            End If

            ' Save-data columns are read by the import table's column names, so the save data must
            ' use the same names.
            Dim dtWireRope As DataTable = Me._importData.DtWireRope

            For i As Integer = 0 To dtWireRope.Rows.Count - 1

                drWireRope = Me.dsDataMainte.WireRopeImportData.NewWireRopeImportDataRow

                With drWireRope
                    .BeginEdit()
                    .Key = key
                    key = key + 1
                    .種別 = dtWireRope.Rows(i).Item(Me.dsDataMainte.WireRopeImportData.種別Column.ColumnName).ToString()
                    .線種 = Convert.ToInt32(dtWireRope.Rows(i).Item(Me.dsDataMainte.WireRopeImportData.線種Column.ColumnName))
                    .径 = Convert.ToDecimal(dtWireRope.Rows(i).Item(Me.dsDataMainte.WireRopeImportData.径Column.ColumnName))
                    .上層素線径 = Convert.ToDecimal(dtWireRope.Rows(i).Item(Me.dsDataMainte.WireRopeImportData.上層素線径Column.ColumnName))
                    .計算断面積 = Convert.ToDecimal(dtWireRope.Rows(i).Item(Me.dsDataMainte.WireRopeImportData.計算断面積Column.ColumnName))
                    .切断荷重_SI = Convert.ToDecimal(dtWireRope.Rows(i).Item(Me.dsDataMainte.WireRopeImportData.切断荷重_SIColumn.ColumnName))
                    .切断荷重_CGS = Convert.ToDecimal(dtWireRope.Rows(i).Item(Me.dsDataMainte.WireRopeImportData.切断荷重_CGSColumn.ColumnName))
                    .単位重量 = Convert.ToDecimal(dtWireRope.Rows(i).Item(Me.dsDataMainte.WireRopeImportData.単位重量Column.ColumnName))
                    ' Duplicate is reset before the check because DuplicationCheck only sets it to
                    ' True on a match and reads it afterwards.
                    .Duplicate = False
                    Me.DuplicationCheck(drWireRope)
                    .EndEdit()

                    ' Rows are checked only against registered rows, so two save-data rows with
                    ' equal 種別, 線種 and 径 both stay importable.
                    Me.dsDataMainte.WireRopeImportData.Rows.Add(drWireRope)
                End With

            Next
            ' Marks the loaded rows as unchanged, so that later ticks are the only edits made in
            ' this table; the import table itself is never written to the database here.
            Me.dsDataMainte.WireRopeImportData.AcceptChanges()

        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show("セーブデータの読み込みに失敗しました。" & Environment.NewLine & Environment.NewLine & _
                            ex.Message, "セーブデータのオープンエラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try
        Return True
    End Function
#End Region

#Region " DuplicationCheck "
    ''' <summary>
    ''' 重複チェック
    ''' </summary>
    ''' <param name="dr">確認データ行</param>
    ''' <remarks></remarks>
    Private Sub DuplicationCheck(ByVal dr As dsDataMainte.WireRopeImportDataRow)
        '種別・線種・径をつなげて比較する(FrmImportWireRopeEditと同じ)
        Dim targetValue As String = dr.種別 & ControlChars.Tab & dr.線種.ToString() & ControlChars.Tab & dr.径.ToString()
        Dim baseValue As String = ""
        ' Registered rows are joined the same way and compared as text, so the values must format
        ' identically. For a Decimal, for example, 12.5 and 12.50 give different text and do not
        ' match.
        For i As Integer = 0 To Me.dsDataMainte.WireRopeData.Rows.Count - 1
            baseValue = Me.dsDataMainte.WireRopeData.Rows(i).Item(Me.dsDataMainte.WireRopeData.種別Column).ToString() _
                                & ControlChars.Tab & Me.dsDataMainte.WireRopeData.Rows(i).Item(Me.dsDataMainte.WireRopeData.線種Column).ToString() _
                                & ControlChars.Tab & Me.dsDataMainte.WireRopeData.Rows(i).Item(Me.dsDataMainte.WireRopeData.径Column).ToString()
            ' The first match unticks the row, notes 登録済みデータ in Bikou and ends the scan.
            If String.Compare(baseValue, targetValue, False) = 0 Then
                dr.Duplicate = True
                dr.CheckImport = 0
                dr.Bikou = "登録済みデータ"
                Exit For
            End If
        Next
        ' With no match, the row starts ticked and any Bikou note is cleared.
        If Not dr.Duplicate Then
            dr.Duplicate = False
            dr.CheckImport = 1
            dr.Bikou = ""
        End If

    End Sub
#End Region

#Region " Import "
    ''' <summary>
    ''' データベースにエクスポート
    ''' </summary>
    ''' <returns>データベース書き込みに成功した場合はTrue</returns>
    ''' <remarks></remarks>
    Private Function Import() As Boolean

        ' Takes only the Added rows, which are the rows btnImport_Click just added; rows loaded by
        ' Fill are unchanged and are not sent.
        Dim drArray() As DataRow = Me.dsDataMainte.WireRopeData.Select("", "", DataViewRowState.Added)
        Dim con As OleDb.OleDbConnection = Nothing
        Dim tran As OleDb.OleDbTransaction = Nothing

        Try
            ' Update runs inside the transaction begun on this connection, so either the commit
            ' keeps every row or a rollback drops them.
            con = Me.taWireRope.OpenConnection()

            ' トランザクションをBegin
            tran = Me.taWireRope.BeginTransaction(con)
            Me.taWireRope.Update(drArray)

            ' コミット
            tran.Commit()

            ' The message appears only after the commit has succeeded.
            Gslsn08.Win.Forms.MessageBoxCust.Show( _
                            "選択項目のインポートが完了しました。ワイヤ・ロープの「登録・変更」より確認してください。", _
                                "インポート完了", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Return True
        Catch ex As OleDb.OleDbException
            ' ロールバック
            If Not tran Is Nothing Then
                ' The rollback undoes any rows already written; RejectChanges then undoes the
                ' pending changes in WireRopeData.
                tran.Rollback()
            End If

            ' RejectChanges
            Me.dsDataMainte.WireRopeData.RejectChanges()

            ' SQLエラーメッセージ表示
            Gslsn08.Win.Forms.MessageBoxCust.Show(ex.Message, _
                "SQLエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Catch ex As Exception
            ' ロールバック
            If Not tran Is Nothing Then
                tran.Rollback()
            End If

            ' RejectChanges
            Me.dsDataMainte.WireRopeData.RejectChanges()

            ' 一般エラーメッセージ表示
            Gslsn08.Win.Forms.MessageBoxCust.Show(ex.Message, _
                "一般エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            ' The connection closes on every path, including success.
            Me.taWireRope.CloseConnection()
        End Try
    End Function
#End Region

#Region " CheckChange "
    ''' <summary>
    ''' 全行のチェックをON/OFFする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckChange() Implements ISelectItem.CheckChange
        If Me.dgvWireRope.RowCount = 0 Then
            Exit Sub
        End If

        ' Acts only when the all-select box itself is active, so a change of its state made from
        ' code has no effect on the rows.
        If Me.ActiveControl IsNot Me.ckbAllSelect Then
            Exit Sub
        End If

        Dim drImport As dsDataMainte.WireRopeImportDataRow

        ' Checked ticks every non-duplicate row and sets duplicates to 0, Unchecked clears every
        ' row, and Indeterminate changes nothing.
        Select Case Me.ckbAllSelect.CheckState
            Case CheckState.Checked
                ' 全選択された場合の処理
                For i As Integer = 0 To Me.dgvWireRope.RowCount - 1
                    drImport = CType(ConvertSn.ConversionFromDgrToDr(Me.dgvWireRope.Rows(i)), dsDataMainte.WireRopeImportDataRow)

                    If Not drImport.Duplicate Then
                        drImport.CheckImport = 1
                    Else
                        drImport.CheckImport = 0
                    End If
                    drImport.EndEdit()
                Next

            Case CheckState.Unchecked
                ' 全解除された場合の処理
                For i As Integer = 0 To Me.dgvWireRope.RowCount - 1
                    drImport = CType(ConvertSn.ConversionFromDgrToDr(Me.dgvWireRope.Rows(i)), dsDataMainte.WireRopeImportDataRow)
                    drImport.CheckImport = 0
                    drImport.EndEdit()
                Next

        End Select

    End Sub
#End Region

#Region " AllCheckChange "
    ''' <summary>
    ''' 全選択チェックボックスの状態を行全体に合わせて変更する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllCheckChange() Implements ISelectItem.AllCheckChange
        ' With an empty grid, the box keeps whatever state it had.
        If Me.dgvWireRope.RowCount = 0 Then
            Exit Sub
        End If

        Dim existsChecked As Boolean = False
        Dim existsUnChecked As Boolean = False

        For i As Integer = 0 To Me.dgvWireRope.RowCount - 1
            If DirectCast(Me.dgvWireRope.Rows(i).Cells(Me.clmCheck.Name).Value, CheckState) = CheckState.Unchecked Then
                existsUnChecked = True
            ElseIf DirectCast(Me.dgvWireRope.Rows(i).Cells(Me.clmCheck.Name).Value, CheckState) = CheckState.Checked Then
                existsChecked = True
            End If
        Next

        ' For example, 3 ticked rows and 2 unticked rows give Indeterminate; all ticked gives
        ' Checked; none ticked gives Unchecked. With neither state found, the box is left as it
        ' is.
        If existsChecked AndAlso existsUnChecked Then
            Me.ckbAllSelect.CheckState = CheckState.Indeterminate
        ElseIf existsChecked Then
            Me.ckbAllSelect.CheckState = CheckState.Checked
        ElseIf existsUnChecked Then
            Me.ckbAllSelect.CheckState = CheckState.Unchecked
        End If

    End Sub
#End Region

#Region " 種別編集"

    Private Sub SyubetsuEdit()

        Try
            ' The editor gets this form's dataset and binding source, so it works on the same
            ' import rows and current position; it is disposed when it closes, and any exception
            ' is shown as a message.
            Using FrmWRE As New FrmImportWireRopeEdit(Me.dsDataMainte, Me.bsWireRopeImportData)
                ' 子フォームを表示
                FrmWRE.ShowDialog(Me)
            End Using

        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show("種別の編集エラー" & Environment.NewLine & Environment.NewLine & ex.Message)
        End Try

    End Sub

#End Region

#Region " IsFormLoading"
    ''' <summary>
    ''' Implements ISelectItem and is read by the cell enter and leave handlers while the form is
    ''' loading.
    ''' </summary>
    Private ReadOnly Property IsFormLoading() As Boolean Implements ISelectItem.IsFormLoading
        Get
            Return Me._IsFormLoading
        End Get

    End Property

#End Region

End Class
