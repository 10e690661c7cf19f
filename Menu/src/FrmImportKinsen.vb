' Imports saved line records into the database. On load it fills the registered KinsenSekouMaster
' and KinsenSekou tables. It then copies the saved data from the ClsKinsenSekouSave given to the
' constructor into the KinsenSekouMasterImport and KinsenSekouImport staging tables with fresh
' keys, and marks each staged master row by how it clashes with registered rows. The user ticks
' rows through cell clicks, the context menu or the header check box, and none of these paths
' ticks a row whose line name is already registered. On import, AddNewMasterRow stages the ticked
' rows and their detail rows as Added rows in the registered tables, giving a new control code
' where only the control code clashes, and Import writes just those Added rows in one OLE DB
' transaction, master rows first. AllCheckChange keeps the header check box in step with the
' CheckImport values, and at most one line view window is opened from here at a time.
Imports Gslsn08.Win.Forms
Imports Gslsn08.Sys
Imports System.Data.OleDb

Public Class FrmImportKinsen
    Implements ISelectItem

#Region "プロパティ"
    ''' <summary>
    ''' Source of the two saved tables, DtKinsenLineInfo and DtKinsenMaster, which LoadExportData
    ''' reads once.
    ''' </summary>
    Private _importData As ClsKinsenSekouSave
    ''' <summary>
    ''' True from the start of Load until its setup ends. While it is set, the cell enter and leave
    ''' handlers skip their colour changes. It is also exposed through ISelectItem.
    ''' </summary>
    Private _IsFormLoading As Boolean
    ''' <summary>
    ''' Set when LineView opens the line view window and cleared by that window's Disposed handler,
    ''' so a second request activates the open window instead of creating another.
    ''' </summary>
    Private _IsFrmKinsenLineViewOpen As Boolean = False
#End Region

#Region "外部公開プロパティ"
    Private ReadOnly Property IsFormLoading() As Boolean Implements ISelectItem.IsFormLoading
        Get
            Return _IsFormLoading
        End Get
    End Property
    Private ReadOnly Property IsFrmKinsenLineViewOpen() As Boolean
        Get
            Return _IsFrmKinsenLineViewOpen
        End Get
    End Property

#End Region

#Region "コンストラクタ"
    Public Sub New(ByVal importData As ClsKinsenSekouSave)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _importData = importData

        '外側赤線
        Me.dsDataMainte.KinsenGaishi.Rows.Add(0, "緊線")
        Me.dsDataMainte.KinsenGaishi.Rows.Add(1, "耐張")

        '曲線

        Me.dsDataMainte.KinsenCurve.Rows.Add(0, "-")
        Me.dsDataMainte.KinsenCurve.Rows.Add(1, "L")
        Me.dsDataMainte.KinsenCurve.Rows.Add(2, "R")

    End Sub

#End Region

#Region "フォームイベント"
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmImportKinsen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load order matters: the registered tables must be filled before LoadExportData. New keys
        ' continue from their largest Key, and DuplicationCheck compares against
        ' KinsenSekouMaster.
        _IsFormLoading = True
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
        End If
        Me.taKinsenSekou.Fill(Me.dsDataMainte.KinsenSekou)
        Me.taKinsenSekouMaster.Fill(Me.dsDataMainte.KinsenSekouMaster)

        ' LoadExportData has already shown its error message on failure, so the form just closes.
        If Not LoadExportData() Then
            Me.Close()
            Exit Sub
        End If

        ' The check column maps CheckState values. Their numbers (Unchecked 0, Checked 1,
        ' Indeterminate 2) match the 0 and 1 the code writes into CheckImport.
        Me.clmCheck.FalseValue = System.Windows.Forms.CheckState.Unchecked
        Me.clmCheck.IndeterminateValue = System.Windows.Forms.CheckState.Indeterminate
        Me.clmCheck.TrueValue = System.Windows.Forms.CheckState.Checked

        ' Sets the header box from the CheckImport values that DuplicationCheck assigned.
        AllCheckChange()

        _IsFormLoading = False
    End Sub


    ''' <summary>
    ''' フォームclosing 線路情報を閉じる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        'アプリケーション上に同じフォームがあった場合
        For Each frm As Form In Application.OpenForms
            ' Disposing a form removes it from Application.OpenForms, so the loop returns right
            ' after the first match instead of enumerating a changed collection. For a window
            ' opened by LineView, its Disposed handler then clears the open flag.
            If TypeOf frm Is FrmKinsenLineView Then
                'フォームを削除
                frm.Dispose()
                Return
            End If
        Next

    End Sub
#End Region


#Region "イベント_バインディングソースイベント"

    Private Sub bs_listChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsKinsenSekouMasterImport.ListChanged
        ' Any change in the staged master rows, such as the EndEdit calls after a tick changes,
        ' refreshes the header check box.
        AllCheckChange()
    End Sub

#End Region



#Region "イベント_ボタン"
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        ' A false result means nothing was ticked, the user answered No, or staging failed and was
        ' rolled back; in each case the form stays open.
        If Not AddNewMasterRow() Then
            Return
        End If

        ' Only a committed import closes the form. On failure Import has already dropped the
        ' staged rows, so the user can try again.
        If Import() Then
            Me.Close()
        End If
       
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

#End Region

#Region "イベント_チェックボックス"
    Private Sub ckbAllSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbAllSelect.Click
        ' The click has already changed ckbAllSelect's CheckState, which CheckChange reads to tick
        ' or clear every row.
        CheckChange()
    End Sub

#End Region

#Region "イベント_コンテキストメニュー"
    Private Sub tsm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmSelectedCheck.Click, _
                                                                                       tsmSelectedUnCheck.Click, _
                                                                                       tsmLineView.Click, _
                                                                                       tsmEdit.Click

        ' One handler serves all four menu items, and the sender decides the action.
        Dim tsm As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        ' MouseDown leaves a multi-row selection intact, so a tick or clear from the menu covers
        ' every selected row.
        Dim srcSelectedRow As DataGridViewSelectedRowCollection = Me.dgvKinsenLine.SelectedRows 'イベント時選択されている行群
        Dim dr As dsDataMainte.KinsenSekouMasterImportRow

        Dim isDisplayMsg As Boolean = False

        If tsm.Equals(tsmSelectedCheck) Then

            Dim rtnDupType As DuplicateTypeKinsen

            For Each selectedRow As DataGridViewRow In srcSelectedRow
                'チェック可能かどうか判断
                rtnDupType = DirectCast(ConvertSn.ConversionFromDgrToDr(selectedRow)(Me.dsDataMainte.KinsenSekouMasterImport.DuplicateColumn), DuplicateTypeKinsen)

                ' New rows and rows that clash only on control code may be ticked, since
                ' AddNewMasterRow gives the latter a new code. Rows whose line name is registered
                ' are skipped and trigger the message below.
                Select Case rtnDupType
                    Case DuplicateTypeKinsen.None, DuplicateTypeKinsen.ControlCode
                        dr = DirectCast(ConvertSn.ConversionFromDgrToDr(selectedRow), dsDataMainte.KinsenSekouMasterImportRow)
                        dr.CheckImport = 1
                        dr.EndEdit()
                    Case Else
                        isDisplayMsg = True
                End Select
            Next

        ElseIf tsm.Equals(tsmSelectedUnCheck) Then

            For Each selectedRow As DataGridViewRow In srcSelectedRow
                ' Clearing is allowed for every row, whatever its duplicate type.
                dr = DirectCast(ConvertSn.ConversionFromDgrToDr(selectedRow), dsDataMainte.KinsenSekouMasterImportRow)
                dr.CheckImport = 0
                dr.EndEdit()
            Next

        ElseIf tsm.Equals(tsmLineView) Then
            ' Viewing and editing leave the ticks unchanged, so they return before the header
            ' refresh.
            LineView()
            Exit Sub
        ElseIf tsm.Equals(tsmEdit) Then

            LineNameEdit()

            Exit Sub

        End If


        ' Refreshes the header box after ticking or clearing.
        AllCheckChange()

        If isDisplayMsg Then
            'メッセージ処理
            MessageBoxCust.Show("選択項目でチェックされなかった項目は既に登録されています。", "登録済み項目があります", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

        
    End Sub

#End Region

#Region "イベント_データグリッドビュー"
    Private Sub dgvKinsenLine_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvKinsenLine.CellClick

        ' An index of -1 means a header cell was clicked, which has no data row.
        If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
            Return
        End If
        If Not Me.dgvKinsenLine.Columns(e.ColumnIndex).Equals(clmCheck) Then
            Return
        End If
        'チェック可能かどうか判断
        Dim rtnDupType As DuplicateTypeKinsen = DirectCast(ConvertSn.ConversionFromDgrToDr(Me.dgvKinsenLine.Rows(e.RowIndex))(Me.dsDataMainte.KinsenSekouMasterImport.DuplicateColumn), DuplicateTypeKinsen)
        ' Same rule as the menu: only rows whose line name is registered are refused.
        If rtnDupType = DuplicateTypeKinsen.LineName OrElse _
           rtnDupType = DuplicateTypeKinsen.LineName_ControlCode Then
            MessageBoxCust.Show("この項目は既に登録されています。", "登録済みです。", _
                MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Dim dr As dsDataMainte.KinsenSekouMasterImportRow = DirectCast(ConvertSn.ConversionFromDgrToDr(Me.dgvKinsenLine.Rows(e.RowIndex)), dsDataMainte.KinsenSekouMasterImportRow)
        ' Toggles only between 0 and 1, and any other value is left as it is. EndEdit commits the
        ' row, so the binding source reports the change and bs_listChanged refreshes the header
        ' box.
        If dr.CheckImport = 1 Then
            dr.CheckImport = 0
        ElseIf dr.CheckImport = 0 Then
            dr.CheckImport = 1
        End If
        dr.EndEdit()


    End Sub

    Private Sub dgvKinsenLine_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvKinsenLine.CellEnter
        If Me.IsFormLoading Then Return
        ' Gives the current cell a light cyan selection colour, which CellLeave replaces with the
        ' grid's default.
        Me.dgvKinsenLine.CurrentCell.Style.SelectionBackColor = Color.FromArgb(230, 255, 255)
    End Sub

    Private Sub dgvKinsenLine_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvKinsenLine.CellLeave
        If Me.IsFormLoading Then Return
        Me.dgvKinsenLine.CurrentCell.Style.SelectionBackColor = Me.dgvKinsenLine.DefaultCellStyle.SelectionBackColor
    End Sub

    Private Sub dgvKinsenLine_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvKinsenLine.CellValueChanged
        AllCheckChange()
    End Sub

    Private Sub dgvKinsenLine_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvKinsenLine.MouseDown
        If Not Me.dgvKinsenLine.Focused Then
            Me.dgvKinsenLine.Select()
        End If
        ' With several rows selected, a right click keeps that selection so the menu acts on all
        ' of them. Otherwise, a right click on a cell other than the current one clears the
        ' selection and makes that cell current.
        If Me.dgvKinsenLine.SelectedRows.Count > 1 Then Return

        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo = Me.dgvKinsenLine.HitTest(e.X, e.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                If Me.dgvKinsenLine.CurrentCell IsNot Me.dgvKinsenLine(hti.ColumnIndex, hti.RowIndex) Then
                    Me.dgvKinsenLine.ClearSelection()
                    Me.dgvKinsenLine.CurrentCell = Me.dgvKinsenLine(hti.ColumnIndex, hti.RowIndex)
                End If
            End If
        End If

    End Sub

    Private Sub dgvKinsenLine_RowHeadersWidthChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvKinsenLine.RowHeadersWidthChanged
        Dim defaultX As Integer = Me.dgvKinsenLine.Location.X
        Dim tmpWidth As Integer = Me.dgvKinsenLine.RowHeadersWidth

        Dim chGroupCount As Integer = Me.clmCheck.Width
        Dim chboxWidth As Integer
        chboxWidth = Me.ckbAllSelect.Width + 5

        ' Right-aligns the header box inside the check column header with a 5 pixel gap, taking
        ' the check column to be the first column. For a grid at X 10, row headers 40 wide, a
        ' 30-wide check column and a 15-wide box, X is 10 + 40 + 30 - 20 = 60. The box then ends
        ' at 75, 5 short of the column's right edge at 80.
        Dim myLocation As New System.Drawing.Point((defaultX + tmpWidth + chGroupCount - chboxWidth), Me.ckbAllSelect.Location.Y)
        Me.ckbAllSelect.Location = myLocation
    End Sub

    Private Sub dgvKinsenLine_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvKinsenLine.CellDoubleClick

        ' Header cells are ignored. A double click on any data cell opens the line view.
        If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
            Return
        End If

        LineView()

    End Sub

#End Region


#Region "セーブデータのロード"

    ''' <summary>
    ''' セーブデータの読み込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Function LoadExportData() As Boolean
        Try

            Dim newKey As Object = Nothing
            ' The next key is one past the largest registered Key: Select returns the rows equal
            ' to MAX(Key), and the last of them is used. For a largest Key of 12 the staged rows
            ' get 13, 14 and so on; an empty table starts at 0.
            Dim maxKeyRows As DataRow() = Me.dsDataMainte.KinsenSekou.Select(Me.dsDataMainte.KinsenSekou.KeyColumn.ColumnName & " = MAX(" & Me.dsDataMainte.KinsenSekou.KeyColumn.ColumnName & ")")
            Dim tmpKey As Integer = 0
            If maxKeyRows.Length <> 0 Then
                tmpKey = Convert.ToInt32(maxKeyRows(maxKeyRows.Length - 1)(Me.dsDataMainte.KinsenSekou.KeyColumn.ColumnName)) + 1
            End If

            ' Fields are read by the import table's column names. Convert throws on DBNull or
            ' non-numeric values, which lands in the Catch.
            Dim dtKinsenLine As DataTable = _importData.DtKinsenLineInfo
            Dim newDr As dsDataMainte.KinsenSekouImportRow

            For i As Integer = 0 To dtKinsenLine.Rows.Count - 1
                newDr = Me.dsDataMainte.KinsenSekouImport.NewKinsenSekouImportRow
                newDr.BeginEdit()
                newDr.Key = tmpKey
                tmpKey += 1
                newDr.No = Convert.ToInt16(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.NoColumn.ColumnName))
                newDr.TettouNo = dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.TettouNoColumn.ColumnName).ToString
                newDr.L1 = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.L1Column.ColumnName))
                newDr.L2 = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.L2Column.ColumnName))
                newDr.L3 = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.L3Column.ColumnName))
                newDr.L4 = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.L4Column.ColumnName))
                newDr.L5 = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.L5Column.ColumnName))
                newDr.L6 = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.L6Column.ColumnName))
                newDr.L7 = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.L7Column.ColumnName))
                newDr.e = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.eColumn.ColumnName))
                newDr.B1 = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.B1Column.ColumnName))
                newDr.B2 = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.B2Column.ColumnName))
                newDr.B3 = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.B3Column.ColumnName))
                newDr.gaishi = Convert.ToInt32(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.gaishiColumn.ColumnName))
                newDr.curve = Convert.ToInt32(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.curveColumn.ColumnName))
                newDr.shita1 = Convert.ToInt32(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.shita1Column.ColumnName))
                newDr.shita2 = Convert.ToInt32(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.shita2Column.ColumnName))
                newDr.I1 = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.I1Column.ColumnName))
                newDr.I2 = Convert.ToDecimal(dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.I2Column.ColumnName))
                newDr.NoToNo = dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.NoToNoColumn.ColumnName).ToString
                newDr.H = dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.HColumn.ColumnName).ToString
                newDr.S = dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.SColumn.ColumnName).ToString
                newDr.ControlCode = dtKinsenLine.Rows(i)(Me.dsDataMainte.KinsenSekouImport.ControlCodeColumn.ColumnName).ToString
                newDr.EndEdit()
                Me.dsDataMainte.KinsenSekouImport.Rows.Add(newDr)
            Next

            ' Marks the staged rows Unchanged. Import never writes these tables; it reads only the
            ' Added rows of the registered tables.
            Me.dsDataMainte.KinsenSekouImport.AcceptChanges()
            newKey = Nothing


            Dim newMasterKey As Object = Nothing
            ' Master keys follow the same rule over KinsenSekouMaster. They become registered Keys
            ' when AddNewMasterRow copies them.
            Dim maxMasterKeyRows As DataRow() = Me.dsDataMainte.KinsenSekouMaster.Select(Me.dsDataMainte.KinsenSekouMaster.KeyColumn.ColumnName & " = MAX(" & Me.dsDataMainte.KinsenSekouMaster.KeyColumn.ColumnName & ")")
            Dim tmpMasterKey As Integer = 0
            If maxMasterKeyRows.Length <> 0 Then
                tmpMasterKey = Convert.ToInt32(maxMasterKeyRows(maxMasterKeyRows.Length - 1)(Me.dsDataMainte.KinsenSekouMaster.KeyColumn.ColumnName)) + 1
            End If

            Dim dtKinsenMaster As DataTable = _importData.DtKinsenMaster
            Dim newMasterDr As dsDataMainte.KinsenSekouMasterImportRow

            For i As Integer = 0 To dtKinsenMaster.Rows.Count - 1
                newMasterDr = Me.dsDataMainte.KinsenSekouMasterImport.NewKinsenSekouMasterImportRow
                newMasterDr.BeginEdit()
                newMasterDr.Key = tmpMasterKey
                tmpMasterKey += 1
                newMasterDr.LineName = dtKinsenMaster.Rows(i)(Me.dsDataMainte.KinsenSekouMasterImport.LineNameColumn.ColumnName).ToString
                newMasterDr.ControlCode = dtKinsenMaster.Rows(i)(Me.dsDataMainte.KinsenSekouMasterImport.ControlCodeColumn.ColumnName).ToString
                ' Duplicate starts as None, so DuplicationCheck can tell whether any registered
                ' row matched. DuplicationCheck also sets CheckImport and Bikou.
                newMasterDr.Duplicate = DuplicateTypeKinsen.None

                DuplicationCheck(newMasterDr)

                newMasterDr.EndEdit()
                Me.dsDataMainte.KinsenSekouMasterImport.Rows.Add(newMasterDr)
            Next

            Me.dsDataMainte.KinsenSekouMasterImport.AcceptChanges()
            newMasterKey = Nothing

        Catch ex As Exception
            ' Rows already staged before a failure stay in the import tables, but Load closes the
            ' form.
            MessageBoxCust.Show("セーブデータの読み込みに失敗しました。" & Environment.NewLine & Environment.NewLine & ex.Message, _
                                "セーブデータのオープンエラー", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Flags an import row against the registered masters. Line names are compared case-sensitively
    ''' and control codes without regard to case. A match on the control code alone does not end the
    ''' search, so a later registered row that matches the line name still decides the result.
    ''' </summary>
    Private Sub DuplicationCheck(ByVal dr As dsDataMainte.KinsenSekouMasterImportRow)

        For i As Integer = 0 To Me.dsDataMainte.KinsenSekouMaster.Rows.Count - 1
            Dim drBase As dsDataMainte.KinsenSekouMasterRow = DirectCast(Me.dsDataMainte.KinsenSekouMaster.Rows(i), dsDataMainte.KinsenSekouMasterRow)

            If String.Compare(dr.LineName, drBase.LineName, False) = 0 AndAlso String.Compare(dr.ControlCode, drBase.ControlCode, True) = 0 Then
                '既存データと線路名・制御コード重複
                dr.Duplicate = DuplicateTypeKinsen.LineName_ControlCode
                dr.CheckImport = CheckState.Unchecked
                dr.Bikou = "登録済みデータ"
                Exit For
            ElseIf String.Compare(dr.ControlCode, drBase.ControlCode, True) = 0 Then
                '既存データと制御コード重複
                dr.Duplicate = DuplicateTypeKinsen.ControlCode
                ' A clash on control code alone stays ticked, because AddNewMasterRow replaces the
                ' code, and the loop keeps looking.
                dr.CheckImport = CheckState.Checked
                dr.Bikou = ""
            ElseIf String.Compare(dr.LineName, drBase.LineName, False) = 0 Then
                '既存データと線路名重複
                dr.Duplicate = DuplicateTypeKinsen.LineName
                dr.CheckImport = CheckState.Unchecked
                dr.Bikou = "登録済みデータ"
                Exit For
            End If
        Next

        ' Example: importing (A, c1) against registered rows (B, C1) then (A, x) gives ControlCode
        ' first and then LineName, leaving the row unticked. With no match at all the row stays
        ' None and is ticked with an empty Bikou.
        If dr.Duplicate = DuplicateTypeKinsen.None Then
            dr.Duplicate = DuplicateTypeKinsen.None
            dr.CheckImport = CheckState.Checked
            dr.Bikou = ""
        End If

    End Sub


    Private Function AddNewMasterRow() As Boolean
        Dim myDataView As New DataView(Me.dsDataMainte.KinsenSekouMasterImport)
        ' Only rows whose CheckImport is 1 are staged.
        myDataView.RowFilter = Me.dsDataMainte.KinsenSekouMasterImport.CheckImportColumn.ColumnName & " = " & 1
        If myDataView.Count = 0 Then

            MessageBoxCust.Show("インポート項目が選択されていません。項目を選択してください。", _
                      "インポート項目がありません。", _
                      MessageBoxButtons.OK, _
                      MessageBoxIcon.Exclamation)

            Return False

        End If

        ' The default button is No.
        Dim result As DialogResult = MessageBoxCust.Show("選択項目を既存データにインポートします。よろしいですか？", _
                                                         "データのインポート", _
                                                         MessageBoxButtons.YesNo, _
                                                         MessageBoxIcon.Question, _
                                                         MessageBoxDefaultButton.Button2)
        If result = Windows.Forms.DialogResult.No Then
            Return False
        End If

        Dim newMasterRow As dsDataMainte.KinsenSekouMasterRow
        Dim srcMasterRow As dsDataMainte.KinsenSekouMasterImportRow

        Dim newControlCode As String

        Try

            For i As Integer = 0 To myDataView.Count - 1
                newMasterRow = Me.dsDataMainte.KinsenSekouMaster.NewKinsenSekouMasterRow
                srcMasterRow = DirectCast(myDataView.Item(i).Row, dsDataMainte.KinsenSekouMasterImportRow)

                newMasterRow.BeginEdit()
                ' The key assigned in LoadExportData, which continues past the registered maximum,
                ' becomes the registered Key.
                newMasterRow.Key = srcMasterRow.Key
                newMasterRow.LineName = srcMasterRow.LineName


                ' On a control code clash, the master row and all its detail rows get one newly
                ' made code, so the detail rows stay linked to their master by code. Otherwise
                ' both keep the saved code.
                If srcMasterRow.Duplicate = DuplicateTypeKinsen.ControlCode Then
                    newControlCode = CreateNewControlCode()
                    AddNewLineInfoRow(srcMasterRow, newControlCode)

                    newMasterRow.ControlCode = newControlCode
                Else
                    newControlCode = ""
                    AddNewLineInfoRow(srcMasterRow, newControlCode)

                    newMasterRow.ControlCode = srcMasterRow.ControlCode
                End If

                newMasterRow.EndEdit()
                Me.dsDataMainte.KinsenSekouMaster.Rows.Add(newMasterRow)
            Next

        Catch ex As Exception
            MessageBoxCust.Show("更新テーブルの生成に失敗しました。" & Environment.NewLine & Environment.NewLine & ex.Message, _
                                    "更新に失敗しました。", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)

            ' RejectChanges removes the Added rows staged so far in both tables and leaves the
            ' filled rows as loaded.
            Me.dsDataMainte.KinsenSekouMaster.RejectChanges()
            Me.dsDataMainte.KinsenSekou.RejectChanges()

            Return False

        End Try

        Return True

    End Function


    Private Sub AddNewLineInfoRow(ByVal drMasterImport As dsDataMainte.KinsenSekouMasterImportRow, ByVal newCtrlCode As String)
        Dim myDataView As New DataView(Me.dsDataMainte.KinsenSekouImport)

        ' Detail rows are matched to their master by control code. Quotes are doubled to keep the
        ' filter literal valid, so a code a'b becomes 'a''b'. The column name comes from
        ' KinsenSekouMasterImport but the filter runs on KinsenSekouImport, so both tables must
        ' share that name.
        myDataView.RowFilter = Me.dsDataMainte.KinsenSekouMasterImport.ControlCodeColumn.ColumnName & " = '" & Replace(drMasterImport.ControlCode, "'", "''") & "'"

        Dim newLineRow As dsDataMainte.KinsenSekouRow
        Dim srcLineRow As dsDataMainte.KinsenSekouImportRow

        For i As Integer = 0 To myDataView.Count - 1
            newLineRow = Me.dsDataMainte.KinsenSekou.NewKinsenSekouRow
            srcLineRow = DirectCast(myDataView.Item(i).Row, dsDataMainte.KinsenSekouImportRow)

            newLineRow.BeginEdit()
            ' The detail key is the one LoadExportData assigned.
            newLineRow.Key = srcLineRow.Key
            newLineRow.No = srcLineRow.No
            newLineRow.TettouNo = srcLineRow.TettouNo
            newLineRow.L1 = srcLineRow.L1
            newLineRow.L2 = srcLineRow.L2
            newLineRow.L3 = srcLineRow.L3
            newLineRow.L4 = srcLineRow.L4
            newLineRow.L5 = srcLineRow.L5
            newLineRow.L6 = srcLineRow.L6
            newLineRow.L7 = srcLineRow.L7
            newLineRow.e = srcLineRow.e
            newLineRow.B1 = srcLineRow.B1
            newLineRow.B2 = srcLineRow.B2
            newLineRow.B3 = srcLineRow.B3
            newLineRow.gaishi = srcLineRow.gaishi
            newLineRow.curve = srcLineRow.curve
            newLineRow.shita1 = srcLineRow.shita1
            newLineRow.shita2 = srcLineRow.shita2
            newLineRow.I1 = srcLineRow.I1
            newLineRow.I2 = srcLineRow.I2
            newLineRow.NoToNo = srcLineRow.NoToNo
            newLineRow.H = srcLineRow.H
            newLineRow.S = srcLineRow.S
            ' An empty newCtrlCode means the saved code is kept.
            If Not String.IsNullOrEmpty(newCtrlCode) Then
                newLineRow.ControlCode = newCtrlCode
            Else
                newLineRow.ControlCode = srcLineRow.ControlCode
            End If

            newLineRow.EndEdit()
            Me.dsDataMainte.KinsenSekou.Rows.Add(newLineRow)
        Next

    End Sub

    ''' <summary>
    ''' 新しい制御コード作成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateNewControlCode() As String

        Dim newCode As String = ""

        Do

            ' A candidate is the current time text, then "+", then the available physical memory
            ' in bytes. It is regenerated until no KinsenSekouMaster row holds it
            ' (case-sensitive). Rows staged earlier in the same AddNewMasterRow pass are already
            ' in the table, so two codes made in one pass cannot be equal.
            newCode = DateTime.Now.ToString() & "+" & My.Computer.Info.AvailablePhysicalMemory.ToString()
            For i As Integer = 0 To Me.dsDataMainte.KinsenSekouMaster.Rows.Count - 1
                If String.Compare(Me.dsDataMainte.KinsenSekouMaster.Rows(i)(Me.dsDataMainte.KinsenSekouMaster.ControlCodeColumn).ToString, newCode, False) = 0 Then
                    Exit For
                End If

                ' Returns only after the last row is checked without a match; a match leaves the
                ' For loop and makes a new candidate. This needs a non-empty table, which holds
                ' here because a ControlCode duplicate matched a registered row.
                If i = Me.dsDataMainte.KinsenSekouMaster.Rows.Count - 1 Then
                    Return newCode
                End If
            Next

        Loop

        Return newCode

    End Function

    Private Function Import() As Boolean

        ' Only the Added rows staged by AddNewMasterRow are written. The arrays are taken before
        ' Update, which marks rows as accepted.
        Dim newMasterRows As DataRow() = Me.dsDataMainte.KinsenSekouMaster.Select("", "", DataViewRowState.Added)
        Dim newLineRows As DataRow() = Me.dsDataMainte.KinsenSekou.Select("", "", DataViewRowState.Added)
        Dim accessCon As OleDbConnection = Nothing
        Dim accessTran As OleDbTransaction = Nothing

        Try

            ' Both adapters share one connection and one transaction, so master and detail rows
            ' commit or roll back together. Master rows are written first.
            accessCon = Me.taKinsenSekouMaster.OpenConnection
            Me.taKinsenSekou.Connection = accessCon
            accessTran = Me.taKinsenSekouMaster.BeginTransaction(accessCon)
            Me.taKinsenSekou.Transaction(accessTran)

            Me.taKinsenSekouMaster.Update(newMasterRows)
            Me.taKinsenSekou.Update(newLineRows)

            accessTran.Commit()

            MessageBoxCust.Show("選択項目のインポートが完了しました。緊線施工の「登録・変更」より確認してください。", "インポート完了", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)

            Return True

        Catch dbExcp As OleDbException
            ' The transaction is Nothing if the failure came before it was begun, so rollback runs
            ' only when it exists.
            If Not accessTran Is Nothing Then
                accessTran.Rollback()
            End If

            ' The staged rows, including any the update already accepted, are dropped after a
            ' rollback, so the dataset matches the database again and a retry stages the rows afresh.
            ModIO.RemoveStagedRows(newMasterRows)
            ModIO.RemoveStagedRows(newLineRows)
            Me.dsDataMainte.KinsenSekouMaster.RejectChanges()
            Me.dsDataMainte.KinsenSekou.RejectChanges()

            MessageBoxCust.Show(dbExcp.Message, "SQLエラー", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)

            Return False


        Catch ex As Exception
            ' Same cleanup as above, for any other failure.
            If Not accessTran Is Nothing Then
                accessTran.Rollback()
            End If

            ModIO.RemoveStagedRows(newMasterRows)
            ModIO.RemoveStagedRows(newLineRows)
            Me.dsDataMainte.KinsenSekouMaster.RejectChanges()
            Me.dsDataMainte.KinsenSekou.RejectChanges()

            MessageBoxCust.Show(ex.Message, "一般エラー", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)

            Return False

        Finally

            ' Runs on every path and closes the shared connection.
            Me.taKinsenSekouMaster.CloseConnection()

        End Try

    End Function


#End Region

#Region "チェック処理"
    Public Sub CheckChange() Implements ISelectItem.CheckChange
        ' Acts only when the grid has rows and the header box has focus.
        If Me.dgvKinsenLine.RowCount = 0 Then Return
        If Not Me.ActiveControl Is Me.ckbAllSelect Then Exit Sub

        Select Case Me.ckbAllSelect.CheckState
            ' Checked ticks every row that may be ticked and clears the rest. For example, three
            ' rows with one line name duplicate end as two 1s and a 0, and AllCheckChange then
            ' shows the header as Indeterminate. An Indeterminate header changes nothing.
            Case CheckState.Checked
                Dim dr As dsDataMainte.KinsenSekouMasterImportRow
                'チェック可能かどうか判断
                For i As Integer = 0 To Me.dgvKinsenLine.RowCount - 1
                    dr = DirectCast(ConvertSn.ConversionFromDgrToDr(Me.dgvKinsenLine.Rows(i)), dsDataMainte.KinsenSekouMasterImportRow)
                    Dim rtnDupType As DuplicateTypeKinsen = CType(dr.Duplicate, DuplicateTypeKinsen)

                    Select Case rtnDupType
                        Case DuplicateTypeKinsen.None, DuplicateTypeKinsen.ControlCode
                            dr.CheckImport = 1
                        Case Else
                            dr.CheckImport = 0
                    End Select
                    ' Each EndEdit raises ListChanged, so the header is refreshed after each row.
                    dr.EndEdit()
                Next

            Case CheckState.Unchecked
                Dim dr As dsDataMainte.KinsenSekouMasterImportRow
                For i As Integer = 0 To Me.dgvKinsenLine.RowCount - 1
                    dr = DirectCast(ConvertSn.ConversionFromDgrToDr(Me.dgvKinsenLine.Rows(i)), dsDataMainte.KinsenSekouMasterImportRow)
                    dr.CheckImport = 0
                    dr.EndEdit()
                Next
        End Select

    End Sub

    Public Sub AllCheckChange() Implements ISelectItem.AllCheckChange

        If Me.dgvKinsenLine.RowCount = 0 Then Return

        Dim hasCheck, hasUnCheck As Boolean
        hasCheck = False
        hasUnCheck = False

        For i As Integer = 0 To Me.dgvKinsenLine.RowCount - 1
            ' Cell values are read as CheckState, and values other than Unchecked or Checked count
            ' as neither.
            If DirectCast(Me.dgvKinsenLine.Rows(i).Cells(clmCheck.Name).Value, CheckState) = CheckState.Unchecked Then
                hasUnCheck = True
            ElseIf DirectCast(Me.dgvKinsenLine.Rows(i).Cells(clmCheck.Name).Value, CheckState) = CheckState.Checked Then
                hasCheck = True
            End If
        Next

        ' A mix gives Indeterminate. If neither state was found, the header stays as it was.
        If hasCheck AndAlso hasUnCheck = True Then
            ckbAllSelect.CheckState = CheckState.Indeterminate
        ElseIf hasCheck Then
            ckbAllSelect.CheckState = CheckState.Checked
        ElseIf hasUnCheck Then
            ckbAllSelect.CheckState = CheckState.Unchecked
        End If
    End Sub
#End Region

#Region "線路情報を表示    LineView"
    Private Sub LineView()

        Try
            If Not IsFrmKinsenLineViewOpen Then

                ' The window works on this form's dataset and binding sources, so it shows the
                ' staged import data.
                Dim frmLineView As New FrmKinsenLineView(Me.dsDataMainte, Me.bsKinsenSekouMasterImport, Me.bsKinsenSekouTettouImport, Me.bsKinsenSekouJyuudanImport, FrmKinsenLineView.LoadType.Import, Me.Icon)
                frmLineView.Show()
                _IsFrmKinsenLineViewOpen = True
                ' The handler clears the flag whether the user closes the window or Form_Closing
                ' disposes it.
                AddHandler frmLineView.Disposed, AddressOf Me.FrmKinsenLineView_Disposed

            Else
                'すでに表示されている,前に表示する
                For Each frm As Form In Application.OpenForms
                    If TypeOf frm Is FrmKinsenLineView Then
                        frm.Activate()
                    End If
                Next
            End If


        Catch ex As Exception
            MessageBoxCust.Show("線路情報を表示できませんでした。" & Environment.NewLine & Environment.NewLine & ex.Message, _
                                "線路情報の表示エラー", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation)

        End Try

    End Sub

    Private Sub FrmKinsenLineView_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)
        _IsFrmKinsenLineViewOpen = False
    End Sub
#End Region

#Region "線路名を変更	LineNameEdit"
    Private Sub LineNameEdit()
        Try
            ' Opens the editor modally on the staged master rows through the shared binding
            ' source. Using disposes it once it closes.
            Using line As New FrmImportKinsenEdit(Me.dsDataMainte, Me.bsKinsenSekouMasterImport)
                line.ShowDialog(Me)

            End Using

        Catch ex As Exception
            MessageBoxCust.Show("線路名の編集エラー" & Environment.NewLine & Environment.NewLine & ex.Message)
        End Try
    End Sub
#End Region

   
End Class
