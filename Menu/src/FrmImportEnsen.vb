' Loads saved line construction data from a ClsEnsenSekouSave object into the staging tables
' EnsenSekouImport and EnsenSekouMasterImport, then marks each staged master row by comparing it
' with the existing master. The user ticks the rows to import, and the checked rows and their
' detail rows are copied into the live tables EnsenSekouMaster and EnsenSekou and written to the
' database in one transaction. Frm_Load fills the live tables first, because LoadExportData takes
' its key maxima from them and DuplicationCheck compares against them. The tick state is the
' CheckImport column (0 or 1) of the master staging rows: grid clicks, menu items and the
' select-all box all write it, and AllCheckChange recomputes the select-all box from the grid.
' AddNewMasterRow must run before Import, since Import sends only rows in the Added state.
Option Strict On
Option Explicit On

Imports Gslsn08.Win.Forms
Imports PritaNex.DataGridView_Cust
''' <summary>
''' Implements ISelectItem by exposing IsFormLoading, CheckChange and AllCheckChange.
''' </summary>
Public Class FrmImportEnsen
    Inherits Form_Cust
    Implements ISelectItem

#Region "Properties"
    ''' <summary>
    ''' The saved data passed to the constructor; its DtEnsenLineInfo and DtEnsenMaster tables are
    ''' read once, in LoadExportData.
    ''' </summary>
    Private _importData As ClsEnsenSekouSave
    ''' <summary>
    ''' True only while Frm_Load runs; CellEnter and CellLeave skip their colouring while it is set.
    ''' </summary>
    Private _IsFormLoading As Boolean
    ''' <summary>
    ''' Set when LineView creates a viewer and cleared by that viewer's Disposed handler, so
    ''' LineView activates the open viewer instead of creating a second one.
    ''' </summary>
    Private _IsFrmEnsenLineViewOpen As Boolean = False

    ''' <summary>フォーム読込中か否か</summary>
    Private ReadOnly Property IsFormLoading() As Boolean Implements ISelectItem.IsFormLoading
        Get
            Return _IsFormLoading
        End Get
    End Property
#End Region

#Region "FormLoad・FormClosing"

    ''' <summary>
    ''' Only stores the saved data; nothing is read or staged until the Load event.
    ''' </summary>
    Public Sub New(ByVal importData As ClsEnsenSekouSave)
        InitializeComponent()
        _importData = importData
    End Sub

    Private Sub Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Raised before the fills, so cell events fired while the grid binds do not recolour
        ' cells.
        _IsFormLoading = True

        ' Borrows the owner's icon when the form was shown with an owner.
        If MyBase.Owner IsNot Nothing Then Me.Icon = MyBase.Owner.Icon

        'データセット読み込み
        taEnsenSekou.Fill(Me.dsDataMainte.EnsenSekou)
        ' Both live tables must be filled before LoadExportData, whose new keys and duplicate
        ' checks depend on their contents.
        taEnsenSekouMaster.Fill(Me.dsDataMainte.EnsenSekouMaster)

        ' On a load failure the form closes before the check column is configured or the
        ' select-all box is set.
        If Not LoadExportData() Then
            Me.Close()
            Exit Sub
        End If


        'チェックボックスの仕様変更
        clmCheck.FalseValue = CheckState.Unchecked
        ' CheckState.Unchecked and Checked have the values 0 and 1, the same numbers the code
        ' writes to CheckImport, so AllCheckChange can cast a cell value straight to CheckState.
        clmCheck.IndeterminateValue = CheckState.Indeterminate
        clmCheck.TrueValue = CheckState.Checked

        ' DuplicationCheck has already set CheckImport on every row, so the select-all box starts
        ' out reflecting those defaults.
        AllCheckChange()                                            'すべてを選択ボックスのチェック状態

        ' From here on, cell enter and leave events colour the current cell.
        _IsFormLoading = False
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'FormLineViewが開かれていた場合、自分自身で生成したFormLineViewのstatic変数(IsFrmEnsenLineViewOpen)をFalse。
        'FormLineViewのstatic変数(IsFrmEnsenLineViewOpen)はTrueのままで、インポート処理でのバッティングが発生することになるため。
        For Each ofm As Form In Application.OpenForms
            ' Only the first viewer found among all open forms is disposed.
            If TypeOf ofm Is FrmEnsenLineView Then
                ' Disposing raises the viewer's Disposed event, which clears
                ' _IsFrmEnsenLineViewOpen if this form attached the handler; Exit For stops the
                ' loop right away, so the OpenForms collection is not walked any further after the
                ' form leaves it.
                ofm.Dispose()
                Exit For
            End If
        Next
    End Sub

#End Region

#Region "bs"
    ''' <summary>
    ''' bsMasterImport変更後イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>

    Private Sub bs_listChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsEnsenSekouMasterImport.ListChanged
        ' Each EndEdit on a staging master row reaches the binding source as a list change, so
        ' every tick written by code also resynchronises the select-all box.
        AllCheckChange()                                'すべてを選択ボックスの状態を整える
    End Sub
#End Region

#Region "ボタン処理"
    ''' <summary>
    ''' The Import button is a two-step process: staging, then writing.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click       'インポートボタン押下時
        ' False when nothing is checked, when the user answers No, or when staging failed; in each
        ' case nothing reaches the database.
        If AddNewMasterRow() = False Then Exit Sub                  '新テーブル(更新テーブル)の作成
        ' On failure the form stays open with the user's ticks intact, so the import can be
        ' retried.
        If Import() Then Me.Close()                                 'インポート実行←成功「Me.Close」失敗「何もしない」
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click        '閉じるボタン押下時
        Me.Close()
    End Sub
#End Region

#Region "メニュー"
    ''' <summary>
    ''' 選択の整理によるCheckChangeメソッドのコール
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ckbAllSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbAllSelect.Click
        CheckChange()                                           '全選択チェックボックスの変化による選択行データの書き換え処理
    End Sub


    ''' <summary>
    ''' メニュー項目全てに対応するクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSelectedCheck.Click, tsmSelectedUnCheck.Click, tsmLineView.Click, tsmEdit.Click
        ' The cast holds because this handler is attached to the four ToolStripMenuItem clicks
        ' only.
        Dim tsm As ToolStripMenuItem = CType(sender, ToolStripMenuItem)                 'senderをToolStripMenuItem型へキャスト
        ' The selection is read once, so every branch below works on the same set of rows.
        Dim drc As DataGridViewSelectedRowCollection = dgvEnsenLine.SelectedRows        '選択されている行(←複数「ほぼ複数」)を大域へダンプ(大域コレクション)

        Dim dr As dsDataMainte.EnsenSekouMasterImportRow
        Dim cancelImport As Boolean = False                                 'チェック付け時にキャンセルされた
        ' Holds the classification that DuplicationCheck stored in the row's Duplicate column.
        Dim importDuplicate As DuplicateTypeEnsen                               'Duplicateカラムのコード(None,LineName,ControlCode,LineName_ControlCode)

        ' Only None and ControlCode rows may be ticked; a ControlCode row receives a new control
        ' code at import time, so it cannot clash.
        If tsm.Equals(tsmSelectedCheck) Then                                '「選択項目にチェック」
            For Each Row As DataGridViewRow In drc                              '行ごとにチェック作業
                importDuplicate = CType(Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(Row).Item(Me.dsDataMainte.EnsenSekouMasterImport.DuplicateColumn), DuplicateTypeEnsen)

                ' A LineName or LineName_ControlCode row keeps its current tick and only raises
                ' the cancel flag.
                If importDuplicate = DuplicateTypeEnsen.None OrElse importDuplicate = DuplicateTypeEnsen.ControlCode Then
                    '入力なし、又はコントロールコードのみが既に存在している場合
                    dr = CType(Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(Row), dsDataMainte.EnsenSekouMasterImportRow)
                    ' EndEdit commits the change so the binding source reports it and the grid
                    ' refreshes.
                    dr.CheckImport = 1
                    dr.EndEdit()
                Else
                    '登録できない項目が選択されている
                    cancelImport = True
                End If
            Next
        ElseIf tsm.Equals(tsmSelectedUnCheck) Then
            ' Unticking applies to every selected row whatever its Duplicate value, because a row
            ' that is not imported cannot clash.
            For Each Row As DataGridViewRow In drc
                dr = CType(Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(Row), dsDataMainte.EnsenSekouMasterImportRow)
                dr.CheckImport = 0
                dr.EndEdit()
            Next
        ElseIf tsm.Equals(tsmLineView) Then
            ' Viewing and editing do not change any tick in this method, so they leave before the
            ' select-all resync and the message.
            LineView()
            Exit Sub
        ElseIf tsm.Equals(tsmEdit) Then
            LineNameEdit()
            Exit Sub
        End If

        ' Runs once after the whole batch, in addition to the per-row list change events.
        AllCheckChange()                                                    'すべてを選択ボックスのチェック状態

        ' One message covers the whole batch; for example, selecting 5 rows of which 2 are
        ' LineName duplicates ticks 3 rows and shows the message once.
        If cancelImport Then
            'キャンセル項目がある場合、ダイアログ表示。
            MessageBoxCust.Show("選択項目でチェックされなかった項目は既に登録されています。", "登録済み項目があります", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub dgvEnsenLine_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvEnsenLine.CellClick
        ' An index of -1 means a header was clicked, not a data cell.
        If e.RowIndex <> -1 AndAlso e.ColumnIndex <> -1 Then
            ' Only clicks in the check column toggle the tick.
            If Not dgvEnsenLine.Columns(e.ColumnIndex).Equals(clmCheck) Then Exit Sub               ''チェックボックス列上でない場合のクリックは無効

            Dim importDuplicate As DuplicateTypeEnsen = _
            CType(Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(Me.dgvEnsenLine.Rows(e.RowIndex)).Item(Me.dsDataMainte.EnsenSekouMasterImport.DuplicateColumn), DuplicateTypeEnsen)            'Duplicateカラムのコード(None,LineName,ControlCode,LineName_ControlCode)

            ' The same rule as the menu: rows whose line name is already in the master cannot be
            ' ticked.
            If importDuplicate = DuplicateTypeEnsen.LineName OrElse _
            importDuplicate = DuplicateTypeEnsen.LineName_ControlCode Then
                '線路名が登録済みの場合、エラーダイアログを表示
                MessageBoxCust.Show("この項目は既に登録されています。", "登録済みです。", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            Else
                'チェックフラグ更新
                Dim dr As dsDataMainte.EnsenSekouMasterImportRow = _
                    CType(Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(Me.dgvEnsenLine.Rows(e.RowIndex)), dsDataMainte.EnsenSekouMasterImportRow)

                ' Toggles between the two values, so 1 becomes 0 and 0 becomes 1; any other value
                ' is left unchanged.
                If dr.CheckImport = 1 Then
                    dr.CheckImport = 0
                ElseIf dr.CheckImport = 0 Then
                    dr.CheckImport = 1
                End If

                ' Commits the toggle, which raises the list change that updates the select-all
                ' box.
                dr.EndEdit()


            End If
        End If
    End Sub

    ''' <summary>
    ''' セル選択が発生した場合、色を変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvEnsenLine_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvEnsenLine.CellEnter
        ' Skipped during load, while the grid is still being populated.
        If IsFormLoading = False Then
            ' The colour is stored on the current cell's own style, so it stays until CellLeave
            ' resets it.
            Me.dgvEnsenLine.CurrentCell.Style.SelectionBackColor = Color.FromArgb(230, 255, 255)
        End If
    End Sub

    ''' <summary>
    ''' セル非選択の場合、色をデフォルトへ戻す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvEnsenLine_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvEnsenLine.CellLeave
        If IsFormLoading = False Then
            ' Setting the colour to Nothing restores the grid's default selection colour for that
            ' cell.
            Me.dgvEnsenLine.CurrentCell.Style.SelectionBackColor = Nothing
        End If
    End Sub

    Private Sub dgvEnsenLine_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvEnsenLine.CellValueChanged
        ' Keeps the select-all box in step with edits made through the grid cells.
        AllCheckChange()
    End Sub

    Private Sub dgvEnsenLine_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvEnsenLine.MouseDown
        ' Gives the grid focus before any right-click handling, so later keyboard and menu actions
        ' act on the grid.
        If dgvEnsenLine.Focused = False Then dgvEnsenLine.Select()

        '複数選択された場合は番地なし
        If dgvEnsenLine.SelectedRows.Count > 1 Then
            Exit Sub
        End If

        '右クリック時にコンテキストメニューの表示とカレント行の移動
        If e.Button = MouseButtons.Right Then
            ' Finds the cell under the mouse pointer.
            Dim hti As DataGridView.HitTestInfo = Me.dgvEnsenLine.HitTest(e.X, e.Y)

            ' Moves only when a data cell other than the current one was hit; clicks on headers or
            ' empty space leave the selection alone.
            If hti.Type = DataGridViewHitTestType.Cell AndAlso _
            Me.dgvEnsenLine.CurrentCell IsNot Me.dgvEnsenLine(hti.ColumnIndex, hti.RowIndex) Then
                ' Clearing first drops the old selection, so the context menu acts on the clicked
                ' cell's row.
                Me.dgvEnsenLine.ClearSelection()
                Me.dgvEnsenLine.CurrentCell = Me.dgvEnsenLine(hti.ColumnIndex, hti.RowIndex)
            End If
        End If
    End Sub

    Private Sub dgvEnsenLine_RowHeadersWidthChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvEnsenLine.RowHeadersWidthChanged
        ' Keeps the select-all box aligned with the check column whenever the row header width
        ' changes.
        Dim X As Integer = dgvEnsenLine.Location.X                          'dgvENSENの行表示の開始X座標を求める
        Dim rhw As Integer = dgvEnsenLine.RowHeadersWidth                   '行ヘッダ(行0の左へ扉の長さを調査
        Dim chw As Integer = clmCheck.Width                                 'チェックのwidth
        Dim ckbW As Integer = ckbAllSelect.Width + 5                        'ckbAllの幅(マージン5)

        ' Example: grid X 12, row headers 41, check column 30 and box width 15 give 12 + 41 + 30 -
        ' 20 = 63, so the box's right edge sits 5 pixels left of the check column's right edge.
        Dim loc As New Point(X + rhw + chw - ckbW, ckbAllSelect.Location.Y) 'ckbAllの新しい座標locを作成。Xは自身から行0の左へ扉の長さ足した分-チェックの幅-{大域チェックbox幅+5}の位置

        ' Only X moves; the box keeps its Y position.
        ckbAllSelect.Location = loc                                         'locの値を代入
    End Sub

    Private Sub dgvEnsenLine_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvEnsenLine.CellDoubleClick
        ' Header double-clicks are ignored; any data cell opens the line viewer.
        If e.RowIndex <> -1 AndAlso e.ColumnIndex <> -1 Then
            LineView()
        End If
    End Sub

#End Region

#Region "インポート"

    ''' <summary>セーブデータの読込処理</summary>
    ''' <remarks></remarks>
    Private Function LoadExportData() As Boolean
        '延線インポート時のデータ読込
        Try

#Region "延線施工"
            ' Stages both saved tables with fresh keys; any exception aborts the whole load.
            Dim dr As dsDataMainte.EnsenSekouImportRow      '新規作成の行dr格納用

            ' The MAX aggregate in the filter returns the rows whose key equals the table's
            ' largest key, and no rows when the table is empty.
            Dim drs() As DataRow
            ' Key(自動採番)－検索例

            drs = Me.dsDataMainte.EnsenSekou.Select(Me.dsDataMainte.EnsenSekou.KeyColumn.ColumnName & " = MAX(" & Me.dsDataMainte.EnsenSekou.KeyColumn.ColumnName & ")")
            Dim maxKey As Int32                         'csvファイルセーブのためMaxKeyを取得
            maxKey = 0                          'セーブデータ
            ' An empty table leaves keys starting at 0.
            If drs.Length <> 0 Then
                ' Example: existing keys 0 to 41 give a maximum of 41, so the staged rows receive
                ' 42, 43 and so on.
                maxKey = Convert.ToInt32(drs(drs.Length - 1).Item(Me.dsDataMainte.EnsenSekou.KeyColumn.ColumnName)) + 1     '最大Key先頭0から始まる+1
            End If

            Dim dt As DataTable
            Dim i As Int32                          'ループでの初期の使用の為ちいさなI
            ' Columns are looked up by the staging table's column names, so the saved table must
            ' use the same names; a missing column throws and is caught below.
            dt = _importData.DtEnsenLineInfo

            ' An empty saved table stages no detail rows.
            For i = 0 To dt.Rows.Count - 1                              'セーブデータの行数分作業
                dr = Me.dsDataMainte.EnsenSekouImport.NewEnsenSekouImportRow       'DataMainteのEnsenSekouImportの行drにnew
                dr.BeginEdit()                                                      '編集

                ' These keys are later copied unchanged into EnsenSekou by AddNewLineInfoRow, so
                ' they must lie above the keys that existed at load time.
                dr.Key = maxKey                                                     'maxKeyを登録
                maxKey = maxKey + 1                                                 '次回０インクリメントmaxKey

                ' No is converted to Int16, so a non-numeric or out-of-range value throws and
                ' fails the load.
                dr.No = Convert.ToInt16(dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.NoColumn.ColumnName))
                ' The remaining fields are copied as text through ToString, so DBNull values
                ' become empty strings.
                dr.TettouNo = dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.TettouNoColumn.ColumnName).ToString
                dr.L1 = dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.L1Column.ColumnName).ToString
                dr.L2 = dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.L2Column.ColumnName).ToString
                dr.L3 = dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.L3Column.ColumnName).ToString
                dr.Shita1 = dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.Shita1Column.ColumnName).ToString
                dr.Shita2 = dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.Shita2Column.ColumnName).ToString
                dr.NoToNo = dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.NoToNoColumn.ColumnName).ToString
                dr.H = dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.HColumn.ColumnName).ToString
                dr.S = dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.SColumn.ColumnName).ToString
                dr.a = dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.aColumn.ColumnName).ToString
                dr.b = dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.bColumn.ColumnName).ToString
                dr.ControlCode = dt.Rows(i).Item(Me.dsDataMainte.EnsenSekouImport.ControlCodeColumn.ColumnName).ToString

                dr.EndEdit()                                                        '編集終了
                ' Each staged row keeps the control code under which AddNewLineInfoRow later finds
                ' it.
                Me.dsDataMainte.EnsenSekouImport.Rows.Add(dr)               '各行drをdsDataMainteのEnsenSekouImportテーブルへ代入
            Next

            ' AcceptChanges leaves the staged rows Unchanged rather than Added.
            Me.dsDataMainte.EnsenSekouImport.AcceptChanges()                            'dsDataMainteのEnsenSekouImportコミット
#End Region

#Region "延線施工マスター" '延線施行マスターセーブデータ読込み
            'セーブデータの中で使用されているコードコントロールからセーブデータの同一キーの行に書かれている線路名を取得
            Dim drm As dsDataMainte.EnsenSekouMasterImportRow

            ' The master key maximum is found the same way as the detail key maximum above.
            Dim drsm() As DataRow

            ' Key(自動採番)－検索例
            drsm = Me.dsDataMainte.EnsenSekouMaster.Select(Me.dsDataMainte.EnsenSekouMaster.KeyColumn.ColumnName & " = MAX(" & Me.dsDataMainte.EnsenSekouMaster.KeyColumn.ColumnName & ")")
            Dim maxKeyM As Int32    'csvファイルセーブのためMaxKeyを取得
            maxKeyM = 0              'セーブデータ
            If drsm.Length <> 0 Then
                ' Example: a master maximum of 9 makes the first staged master key 10.
                maxKeyM = Convert.ToInt32(drsm(drsm.Length - 1).Item(Me.dsDataMainte.EnsenSekouMaster.KeyColumn.ColumnName)) + 1    '最大Key先頭0から始まる+
            End If

            Dim dtM As DataTable
            Dim iM As Int32                                                     'ループでの初期の使用の為ちいさなI
            ' Each saved master row supplies only a line name and a control code.
            dtM = _importData.DtEnsenMaster

            For iM = 0 To dtM.Rows.Count - 1                                                    'セーブデータの行数分作業
                drm = Me.dsDataMainte.EnsenSekouMasterImport.NewEnsenSekouMasterImportRow              'DataMainteのEnsenSekouMasterImportの行Drにnew
                drm.BeginEdit()                                                                     '編集

                ' AddNewMasterRow copies this key into the live master row.
                drm.Key = maxKeyM                                                                   'maxKeyMを代入
                maxKeyM = maxKeyM + 1                                                               '次回０インクリメント

                drm.LineName = dtM.Rows(iM).Item(Me.dsDataMainte.EnsenSekouMasterImport.LineNameColumn.ColumnName).ToString
                drm.ControlCode = dtM.Rows(iM).Item(Me.dsDataMainte.EnsenSekouMasterImport.ControlCodeColumn.ColumnName).ToString
                ' Reset to None because DuplicationCheck treats None as meaning no master row has
                ' matched yet.
                drm.Duplicate = DuplicateTypeEnsen.None                                             'コントロールコード、キー、線路名

                ' Runs before the row is added, and it compares only against the live master, so
                ' two staged rows that share a line name are not flagged against each other.
                DuplicationCheck(drm)                                                               '重複チェック

                drm.EndEdit()                                                                       '編集終了
                Me.dsDataMainte.EnsenSekouMasterImport.Rows.Add(drm)                           '宣言初期化した各行drをdsDataMainteのEnsenSekouMasterImportテーブルへ代入
            Next

            ' Accepted for the same reason as the detail staging table.
            Me.dsDataMainte.EnsenSekouMasterImport.AcceptChanges()                                  'dsDataMainteのEnsenSekouMasterImportコミット

#End Region

        Catch ex As Exception
            'セーブデータの読込に失敗しました。
            MessageBoxCust.Show("セーブデータの読み込みに失敗しました。" & System.Environment.NewLine & System.Environment.NewLine & ex.Message, "セーブデータのオープンエラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Frm_Load then closes the form, so rows loaded before the failure are not imported.
            Return False

        End Try

        ' Both staging tables are complete only when this point is reached.
        Return True
    End Function
    ''' <summary>
    ''' Sets Duplicate, CheckImport and Bikou on a staged master row. Example: a row with line A and
    ''' code x1, checked against master rows (B, X1) and then (A, y), first gets ControlCode, then
    ''' LineName when the loop exits, and ends as LineName and unticked.
    ''' </summary>
    Private Sub DuplicationCheck(ByVal dr As dsDataMainte.EnsenSekouMasterImportRow)
        '重複チェック
        Dim i As Int32
        ' With an empty master the loop does not run, and the row falls through to the None case
        ' below.
        For i = 0 To Me.dsDataMainte.EnsenSekouMaster.Rows.Count - 1
            'マスター内のレコードを一行ずつ見て行く
            Dim drM As dsDataMainte.EnsenSekouMasterRow = CType(Me.dsDataMainte.EnsenSekouMaster.Rows(i), dsDataMainte.EnsenSekouMasterRow)
            ' Line names compare case-sensitively, control codes case-insensitively. Both matching
            ' is tested first, so it wins over either single match within one master row. The scan
            ' stops at the first master row that matches the line name; a match on the control code
            ' alone goes on, so a later master row with the same line name still decides.
            If String.Compare(dr.LineName, drM.LineName, False) = 0 AndAlso _
            String.Compare(dr.ControlCode, drM.ControlCode, True) = 0 Then
                '線路名が同一で、かつコントロールコードも同一の場合
                dr.Duplicate = DuplicateTypeEnsen.LineName_ControlCode
                dr.CheckImport = 0
                ' The Bikou text marks the row as already registered.
                dr.Bikou = "登録済みデータ"
                Exit For
            ElseIf String.Compare(dr.ControlCode, drM.ControlCode, True) = 0 Then
                '線路名が異なっていて、コントロールコードが同一の場合
                dr.Duplicate = DuplicateTypeEnsen.ControlCode
                ' A control-code clash alone stays importable, because AddNewMasterRow assigns a
                ' new code to such rows.
                dr.CheckImport = 1
                dr.Bikou = ""
            ElseIf String.Compare(dr.LineName, drM.LineName, False) = 0 Then
                'コントロールコードが異なっていて、線路名が同一の場合
                dr.Duplicate = DuplicateTypeEnsen.LineName
                dr.CheckImport = 0
                dr.Bikou = "登録済みデータ"
                Exit For
            End If
        Next

        ' Still None only when no master row matched either field; the row is then ticked by
        ' default.
        If dr.Duplicate = DuplicateTypeEnsen.None Then
            'どれにも該当しなかった場合（新規レコードの場合）
            dr.Duplicate = DuplicateTypeEnsen.None
            dr.CheckImport = 1
            dr.Bikou = ""
        End If
    End Sub

    ''' <summary>延線施工マスター更新テーブルにレコード(行)追加</summary>
    ''' <remarks>選択されチェックされた行のレコードをEnsenSekouMasterRowに追加する</remarks>
    Private Function AddNewMasterRow() As Boolean
        'チェックされているかされていないかで振り分け。チェックされていなければ終了
        Dim dvChecked As DataView = New DataView(Me.dsDataMainte.EnsenSekouMasterImport)

        'チェックされていなければ False
        dvChecked.RowFilter = Me.dsDataMainte.EnsenSekouMasterImport.CheckImportColumn.ColumnName & " = " & 1

        ' Nothing is staged when no row is ticked.
        If dvChecked.Count = 0 Then
            MessageBoxCust.Show("インポート項目が選択されていません。項目を選択してください。", "インポート項目がありません。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        Dim dr As dsDataMainte.EnsenSekouMasterRow

        'ダイアログコメント
        Dim dialogResult1 As DialogResult = MessageBoxCust.Show("選択項目を既存データにインポートします。よろしいですか？", "データのインポート", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        ' The default button is No, so accepting the dialog without choosing leaves everything
        ' unstaged.
        If dialogResult1 = Windows.Forms.DialogResult.No Then Return False        'いいえなら終了 

        Try
            'ループ処理でdsDataMainte.EnsenSekouMasterのデータテーブルへ行の追加


            Dim drIMPORT As dsDataMainte.EnsenSekouMasterImportRow
            Dim newControlCode As String

            ' Staged rows are appended to the live tables in the Added state; earlier-added rows
            ' are visible to CreateNewControlCode on later passes.
            For i As Integer = 0 To dvChecked.Count - 1                                  'ビューの行数分ループ処理
                dr = Me.dsDataMainte.EnsenSekouMaster.NewEnsenSekouMasterRow            'テーブルに追加する行drを作成
                drIMPORT = CType(dvChecked(i).Row, dsDataMainte.EnsenSekouMasterImportRow)

                dr.BeginEdit()                                                          '行追加開始の宣言

                ' The key comes from the staging row, where it was set above the live maximum at
                ' load time.
                dr.Key = drIMPORT.Key                                                   'key行
                dr.LineName = drIMPORT.LineName

                ' Only ControlCode duplicates are renamed; the master row and its detail rows all
                ' receive the same new code, so they stay linked.
                If drIMPORT.Duplicate = DuplicateTypeEnsen.ControlCode Then             'コントロールコードのみが重複している場合
                    '延線施工マスターとインポートされる延線とでコントロールコードが被っている場合、インポートする延線のコントロールコードを新規作成

                    newControlCode = CreateNewControlCode()                                     '新しいコントロールコードの作成(同じコントロールコード以外のコントロールコードを作成)
                    ' drIMPORT still carries the old code, which AddNewLineInfoRow uses to find
                    ' the detail rows in the staging table.
                    AddNewLineInfoRow(drIMPORT, newControlCode)                                 '延線施工の新規レコード追加
                    dr.ControlCode = newControlCode                                             '行drに新しいコントロールコードを登録 

                Else

                    '重複がない場合はインポートのコントロールコードをそのまま使用
                    newControlCode = ""
                    ' An empty code tells AddNewLineInfoRow to keep each detail row's own control
                    ' code.
                    AddNewLineInfoRow(drIMPORT, newControlCode)                                 '延線施工の新規レコード追加
                    dr.ControlCode = drIMPORT.ControlCode                                   '行drにIMPORTレコードのコントロールコードを代入
                End If

                dr.EndEdit()                                                            '行追加終了の宣言
                ' Import selects rows in the Added state, so this row will be sent.
                Me.dsDataMainte.EnsenSekouMaster.Rows.Add(dr)                   '各行drをdsDataMainteのEnsenSekouMasterテーブルへ追加
            Next

        Catch ex As Exception
            '更新テーブルの生成に失敗しました。
            MessageBoxCust.Show("更新テーブルの生成に失敗しました。" & System.Environment.NewLine & System.Environment.NewLine & ex.Message, "更新に失敗しました。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' RejectChanges removes the rows added in this pass from both live tables, so a failed
            ' staging leaves nothing half-added.
            Me.dsDataMainte.EnsenSekouMaster.RejectChanges()
            Me.dsDataMainte.EnsenSekou.RejectChanges()
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Copies every staged detail row whose control code matches the master staging row into
    ''' EnsenSekou, optionally replacing the code.
    ''' </summary>
    Private Sub AddNewLineInfoRow(ByVal drMasterImport As dsDataMainte.EnsenSekouMasterImportRow, _
                                        ByVal newCtrlCode As String)
        'EnsenSekouImportテーブルのフィルター作業エリア確保
        Dim dvLineInfo As DataView = New DataView(Me.dsDataMainte.EnsenSekouImport)

        'dvLineInfoのフィルターに、インポートテーブルでの当該コントロールコードを入れる
        'dvLineInfoは当該コントロールコードで処理中の行の延線施工インポートの行一覧
        dvLineInfo.RowFilter = Me.dsDataMainte.EnsenSekouMasterImport.ControlCodeColumn.ColumnName & " = '" & _
        drMasterImport.ControlCode.Replace("'", "''") & "'"

        ' The column name comes from the master staging table, and the filter only works because
        ' the detail staging table has a column of the same name.
        Dim drLine As dsDataMainte.EnsenSekouRow                      'dsDataMainte.EnsenSekou行の基を作っておく
        Dim drLineImport As dsDataMainte.EnsenSekouImportRow

        For i As Integer = 0 To dvLineInfo.Count - 1

            '回線情報行の作成
            drLine = Me.dsDataMainte.EnsenSekou.NewEnsenSekouRow
            drLineImport = CType(dvLineInfo(i).Row, dsDataMainte.EnsenSekouImportRow)

            'EnsenSekouImportRow→EnsenSekouRowへの値の詰め込み
            '値を代入--------------------------------------------------------------------------------------------------------
            drLine.BeginEdit()
            ' The staged key is reused, so detail keys continue above the live maximum read at
            ' load time.
            drLine.Key = drLineImport.Key
            drLine.No = drLineImport.No
            drLine.TettouNo = drLineImport.TettouNo
            drLine.L1 = drLineImport.L1
            drLine.L2 = drLineImport.L2
            drLine.L3 = drLineImport.L3
            drLine.Shita1 = drLineImport.Shita1
            drLine.Shita2 = drLineImport.Shita2
            drLine.NoToNo = drLineImport.NoToNo
            drLine.H = drLineImport.H
            drLine.S = drLineImport.S
            drLine.a = drLineImport.a
            drLine.b = drLineImport.b

            ' A non-empty argument overrides the code on every copied row.
            If Not String.IsNullOrEmpty(newCtrlCode) Then
                '引数の値が有ったら
                drLine.ControlCode = newCtrlCode
            Else
                '無かったら
                drLine.ControlCode = drLineImport.ControlCode
            End If

            drLine.EndEdit()

            '値を代入--------------------------------------------------------------------------------------------------------
            Me.dsDataMainte.EnsenSekou.Rows.Add(drLine)
        Next
    End Sub

    ''' <summary>
    ''' Builds a control code that no live master row has yet, comparing case-sensitively.
    ''' </summary>
    Private Function CreateNewControlCode() As String
        Dim newCC As String = ""
        Dim ncc As String

Again:  '新規作成されたコントロールコードがかぶった場合
        ' The candidate is the current time text joined to the available physical memory; a retry
        ' yields a different string only if the time text or the memory figure has changed.
        ncc = System.DateTime.Now.ToString & "+" & My.Computer.Info.AvailablePhysicalMemory.ToString

        For i As Integer = 0 To Me.dsDataMainte.EnsenSekouMaster.Rows.Count - 1 '新しく作成された(現在時刻+使用可能なメモリ量)文字列が、EnsenSekouMasterテーブルのすべてのレコードのコントロールコードに当てはまらなければその新規コントロールコードを返す
            ' On any match the loop ends early and control falls through to a retry.
            If String.Compare(Me.dsDataMainte.EnsenSekouMaster.Rows(i).Item(Me.dsDataMainte.EnsenSekouMaster.ControlCodeColumn).ToString, ncc, False) = 0 Then
                Exit For
            End If
            ' Accepted only after the last master row has been compared without a match.
            If i = Me.dsDataMainte.EnsenSekouMaster.Rows.Count - 1 Then
                newCC = ncc
                GoTo EndRoutine     '全てのコントロールコードに当てはまらなかった場合のみ抜ける
            End If
        Next

        GoTo Again

EndRoutine:
        Return newCC
    End Function

    ''' <summary>インポート実行</summary>
    Private Function Import() As Boolean
        '更新データに書き込む

        'テーブルの宣言、OleDbConnection,Transactionの取得
        Dim drMaster() As DataRow = _
            Me.dsDataMainte.EnsenSekouMaster.Select("", "", DataViewRowState.Added)   '新規追加項目を取得
        ' Both arrays are taken before updating, so the catch blocks can pass the same rows on
        ' even after Update has changed their states.
        Dim drTune() As DataRow = _
            Me.dsDataMainte.EnsenSekou.Select("", "", DataViewRowState.Added)    '新規追加項目を取得

        ' Starting as Nothing lets the catch and Finally blocks tell how far the setup got.
        Dim cn As OleDb.OleDbConnection = Nothing
        Dim tr As OleDb.OleDbTransaction = Nothing

        ' Both adapters share one connection and one transaction, so master and detail rows commit
        ' or roll back together; master rows are sent before detail rows.
        Try
            '接続を開く
            cn = Me.taEnsenSekouMaster.OpenConnection

            'コネクションセット
            taEnsenSekou.Connection = cn

            'トランザクション開始
            tr = taEnsenSekouMaster.BeginTransaction(cn)

            'コマンドにトランザクション割り当て
            taEnsenSekou.Transaction(tr)

            'テーブルのアップデート
            taEnsenSekouMaster.Update(drMaster)
            ' Only the detail rows added by AddNewLineInfoRow are sent.
            taEnsenSekou.Update(drTune)

            'トランザクションコミット
            tr.Commit()

            ' The success message appears only after the commit.
            MessageBoxCust.Show("選択項目のインポートが完了しました。延線施工の「登録・変更」より確認してください。", "インポート完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True

        Catch OleEx As OleDb.OleDbException
            ' The transaction is Nothing when the failure happened before BeginTransaction.
            If tr IsNot Nothing Then
                tr.Rollback()
            End If
            '失敗した時はテーブルを元に戻す(ロールバック)
            Me.dsDataMainte.EnsenSekouMaster.RejectChanges()
            Me.dsDataMainte.EnsenSekou.RejectChanges()
            ModIO.RemoveStagedRows(drMaster)
            ModIO.RemoveStagedRows(drTune)

            MessageBoxCust.Show(OleEx.Message, "SQLエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False

        Catch ex As Exception
            ' The same rollback as above, for errors that are not OleDb errors.
            If tr IsNot Nothing Then
                tr.Rollback()
            End If
            '失敗した時はテーブルを元に戻す(ロールバック)
            Me.dsDataMainte.EnsenSekouMaster.RejectChanges()
            Me.dsDataMainte.EnsenSekou.RejectChanges()
            ModIO.RemoveStagedRows(drMaster)
            ModIO.RemoveStagedRows(drTune)

            MessageBoxCust.Show(ex.Message, "一般エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False

        Finally
            ' Runs on success and on failure alike.
            taEnsenSekouMaster.CloseConnection()

        End Try

    End Function

#End Region

#Region "チェックボックス操作"

    ''' <summary>全選択ボックスに論理的に（プログラム的に）チェックを加えた場合</summary>
    Public Sub CheckChange() Implements ISelectItem.CheckChange
        ' Applies the select-all box's state to every row.
        If dgvEnsenLine.RowCount = 0 Then   '全行数が０なら処理を抜ける
            Exit Sub
        Else
            ' Acts only when the box itself has focus; calls made while another control is active
            ' do nothing.
            If ActiveControl IsNot ckbAllSelect Then Exit Sub   '最後に操作されたコントロールが全選択ボックスでないなら処理を終わる。

            Dim dr As dsDataMainte.EnsenSekouMasterImportRow

            ' An Indeterminate state changes no row.
            Select Case ckbAllSelect.CheckState
                Case CheckState.Checked
                    '全選択ボックスにチェックを入れた場合、各行にチェックを加える。重複している項目の場合加えない
                    For i As Integer = 0 To dgvEnsenLine.RowCount - 1
                        dr = CType(Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(Me.dgvEnsenLine.Rows(i)), dsDataMainte.EnsenSekouMasterImportRow)
                        ' The same rule as the menu: LineName duplicates are forced to 0 even when
                        ' everything is selected.
                        Select Case CType(dr.Duplicate, DuplicateTypeEnsen)
                            '新規、又はコントロールコードのみ重複している項目が対象
                            Case DuplicateTypeEnsen.None, DuplicateTypeEnsen.ControlCode
                                dr.CheckImport = 1
                            Case Else
                                dr.CheckImport = 0
                        End Select
                        ' Each EndEdit triggers AllCheckChange, so a box ticked while blocked rows
                        ' exist ends up Indeterminate.
                        dr.EndEdit()
                    Next

                Case CheckState.Unchecked
                    '全選択ボックスのチェックを解除した場合、各行のチェックを外す
                    For i As Integer = 0 To dgvEnsenLine.RowCount - 1
                        dr = CType(Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(dgvEnsenLine.Rows(i)), dsDataMainte.EnsenSekouMasterImportRow)
                        ' Unchecking clears every row regardless of its Duplicate value.
                        dr.CheckImport = 0
                        dr.EndEdit()
                    Next
            End Select
        End If
    End Sub

    ''' <summary>全選択ボックスの状態を整える作業(PublicSub)</summary>
    ''' <remarks>この作業は全レコードの変化のたびに行われる</remarks>
    Public Sub AllCheckChange() Implements ISelectItem.AllCheckChange
        ' An empty grid leaves the box in whatever state it had.
        If dgvEnsenLine.RowCount = 0 Then Exit Sub

        Dim checked As Boolean = False                      '全レコード中に一つでもチェックされていたらTrue
        Dim notchecked As Boolean = False                   '全レコード中に一つでもチェックされていなければTrue

        '全レコード
        'チェックなし＆チェックあり                  Ind
        'チェックが全て無しならば                    UnChk
        'チェックが全てあれば                        Chked
        For i As Integer = 0 To dgvEnsenLine.RowCount - 1                               '行数分ループ
            ' Cells holding the Indeterminate value set neither flag. Example: values 1, 0, 1 set
            ' both flags, so the box becomes Indeterminate.
            If CType(dgvEnsenLine.Rows(i).Cells(clmCheck.Name).Value, CheckState) = CheckState.Unchecked Then
                '　個別チェック項目を見て、一個でもチェックが無ければ notchecked＝Trueを代入。
                notchecked = True
            ElseIf CType(dgvEnsenLine.Rows(i).Cells(clmCheck.Name).Value, CheckState) = CheckState.Checked Then
                'チェックが一個でもあれば checked = True
                checked = True
            End If
        Next

        ' When no cell is 0 or 1, neither flag is set and the box is left unchanged.
        If checked AndAlso notchecked Then
            'チェックあり・なしが混在
            ckbAllSelect.CheckState = CheckState.Indeterminate      '不確定
        ElseIf checked Then
            '全てチェックが入っている
            ckbAllSelect.CheckState = CheckState.Checked
        ElseIf notchecked Then
            '全てチェックが無い
            ckbAllSelect.CheckState = CheckState.Unchecked          'チェックは無い状態
        End If
    End Sub
#End Region

#Region "編集作業メニュー"

#Region "線路情報表示"
    ''' <summary>線路情報フォームが開いているか否か</summary>
    ''' <remarks></remarks>
    Private ReadOnly Property IsFrmEnsenLineViewOpen() As Boolean
        Get
            Return _IsFrmEnsenLineViewOpen
        End Get
    End Property

    ''' <summary>選択中行に対し線路情報の表示作業を行う</summary>
    ''' <remarks></remarks>
    Private Sub LineView()

        Try

            ' The flag covers only viewers created here; a viewer opened elsewhere does not stop a
            ' new one.
            If Not IsFrmEnsenLineViewOpen Then              'FormLineViewがオープンしていないか否か
                Dim frm As FrmEnsenLineView
                ' The viewer receives the shared dataset and three import binding sources in
                ' Import mode, so it shows the staging data rather than the live data.
                frm = New FrmEnsenLineView(Me.dsDataMainte, bsEnsenSekouMasterImport, bsEnsenSekouTettouImport, bsEnsenSekouJyuudanImport, FrmEnsenLineView.LoadType.Import, _
                                            Me.Icon)
                frm.Show()
                ' Set after Show succeeds, so an exception in the constructor or in Show leaves
                ' the flag False.
                _IsFrmEnsenLineViewOpen = True
                ' The handler clears the flag however the viewer goes away, including through
                ' Form_Closing.
                AddHandler frm.Disposed, AddressOf FrmEnsenLineView_Disposed
            Else
                '開いているフォームをアクティブにする
                For Each ofm As Form In Application.OpenForms
                    If TypeOf ofm Is FrmEnsenLineView Then
                        ofm.Activate()
                    End If
                Next

            End If

        Catch ex As Exception
            ' Errors are reported and the import form stays usable.
            MessageBoxCust.Show("線路情報を表示できませんでした。" & System.Environment.NewLine & System.Environment.NewLine & ex.Message, "線路情報の表示エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    ''' <summary>延線施工の閉じられたイベントを取得する為のイベント</summary>
    ''' <remarks></remarks>
    Private Sub FrmEnsenLineView_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Allows LineView to create a new viewer on the next request.
        _IsFrmEnsenLineViewOpen = False
    End Sub
#End Region

#Region "線路名編集"
    Private Sub LineNameEdit()
        '線路名編集ダイアログ
        Try
            ' The dialog edits the same dataset and binding source the grid shows, and Using
            ' disposes it once it closes.
            Using frm As New FrmImportEnsenEdit(Me.dsDataMainte, bsEnsenSekouMasterImport)
                frm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            ' Any error from the dialog is shown and the import form carries on.
            MessageBoxCust.Show("線路名の編集エラー" & System.Environment.NewLine & System.Environment.NewLine & ex.Message)

        End Try
    End Sub

#End Region

#End Region


End Class
