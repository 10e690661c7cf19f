' Lets the user tick kinsen master rows in a grid and export the ticked rows, with their matching
' kinsen detail rows, to a .pkme file. Load fills both tables through their table adapters. Ticks
' are kept in each master row's CheckExport value (1 or 0) and are changed by a cell click, by the
' context menu or by the all-select checkbox. After any list or cell change, AllCheckChange works
' out the all-select checkbox state again from the grid. LineView keeps one FrmKinsenLineView
' open, tracked by a flag that its Disposed event clears. Export filters the ticked masters and
' builds an IN filter for the detail rows before saving.
Option Strict Off
Option Explicit On

Public Class FrmExportKinsen : Inherits Gslsn08.Win.Forms.Form_Cust : Implements ISelectItem

    ''' <summary>
    ''' True only while the Load handler runs, so the cell enter and leave highlight handlers skip
    ''' the colour changes made during the initial fill.
    ''' </summary>
    Private ReadOnly Property IsFormLoading() As Boolean Implements ISelectItem.IsFormLoading
        Get
            Return _IsFormLoading
        End Get
    End Property : Private _IsFormLoading As Boolean

    ''' <summary>
    ''' Set when LineView opens a viewer and cleared by FrmKinsenLineView_Disposed, so a later
    ''' request activates the open viewer instead of creating a second one.
    ''' </summary>
    Private Property IsFrmKinsenLineViewOpen() As Boolean
        Get
            Return _IsFrmKinsenLineViewOpen
        End Get
        Set(ByVal value As Boolean)
            _IsFrmKinsenLineViewOpen = value
        End Set
    End Property : Private _IsFrmKinsenLineViewOpen As Boolean = False

    Public Sub New()
        InitializeComponent()

        ' Lookup rows are added as (id, text) pairs in the constructor, before Load fills the
        ' other tables; for example, id 0 shows 緊線 and id 1 shows 耐張.
        Dim kinsenhoso As Object() = {0, "緊線"}
        Me.dsDataMainte.KinsenGaishi.Rows.Add(kinsenhoso)
        Dim taichou As Object() = {1, "耐張"}
        Me.dsDataMainte.KinsenGaishi.Rows.Add(taichou)

        ' Curve lookup ids 0, 1 and 2 map to "-", "L" and "R".
        Dim kinsencurve_ As Object() = {0, "-"}
        Me.dsDataMainte.KinsenCurve.Rows.Add(kinsencurve_)
        Dim kinsencurveL As Object() = {1, "L"}
        Me.dsDataMainte.KinsenCurve.Rows.Add(kinsencurveL)
        Dim kinsencurveR As Object() = {2, "R"}
        Me.dsDataMainte.KinsenCurve.Rows.Add(kinsencurveR)
    End Sub

    Private Sub FrmExportKinsen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        _IsFormLoading = True
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
        End If

        Me.KinsenSekouTableAdapter.Fill(Me.dsDataMainte.KinsenSekou)
        Me.taKinsenSekouMaster.Fill(Me.dsDataMainte.KinsenSekouMaster)

        ' Maps the check column onto CheckState values (Unchecked = 0, Checked = 1, Indeterminate
        ' = 2), so a CheckExport of 1 or 0 shows as checked or unchecked, and AllCheckChange can
        ' cast each cell value to CheckState.
        clmCheck.FalseValue = CheckState.Unchecked
        clmCheck.IndeterminateValue = CheckState.Indeterminate
        clmCheck.TrueValue = CheckState.Checked

        _IsFormLoading = False
    End Sub

    ''' <summary>
    ''' Disposes the first open FrmKinsenLineView so it does not outlive this form; its Disposed
    ''' handler then clears the open flag.
    ''' </summary>
    Private Sub FrmExportKinsen_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim frm As Form

        For Each frm In Application.OpenForms
            If TypeOf frm Is FrmKinsenLineView Then
                frm.Dispose()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills, edits and EndEdit calls all raise ListChanged, so the all-select checkbox follows
    ''' every change to the master rows.
    ''' </summary>
    Private Sub bsKinsenSekouMaster_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsKinsenSekouMaster.ListChanged
        Me.AllCheckChange()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Me.Export()
    End Sub

#Region "閉じるボタンの処理"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region

#Region "項目のチェック"
    Private Sub ckbAllSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbAllSelect.Click
        Me.CheckChange()
    End Sub

    ''' <summary>
    ''' A single handler serves three menu items, which it tells apart by reference equality with
    ''' each field.
    ''' </summary>
    Private Sub tsm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmLineView.Click, tsmSelectedUnCheck.Click, tsmSelectedCheck.Click
        Dim tsm As System.Windows.Forms.ToolStripMenuItem
        tsm = DirectCast(sender, System.Windows.Forms.ToolStripMenuItem)

        Dim selectedRows As DataGridViewSelectedRowCollection
        selectedRows = Me.dgvKinsenLine.SelectedRows

        If tsm.Equals(Me.tsmSelectedCheck) = True Then

            Dim RowsSelected As DataGridViewRow
            Dim drKinsenSekouMaster As dsDataMainte.KinsenSekouMasterRow

            ' Each selected grid row is mapped to its master data row, and EndEdit commits the new
            ' value right away.
            For Each RowsSelected In selectedRows
                drKinsenSekouMaster = Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(RowsSelected)
                drKinsenSekouMaster.CheckExport = 1
                drKinsenSekouMaster.EndEdit()
            Next

        ElseIf tsm.Equals(Me.tsmSelectedUnCheck) = True Then

            Dim RowsSelected As DataGridViewRow
            Dim drKinsenSekouMaster As dsDataMainte.KinsenSekouMasterRow

            For Each RowsSelected In selectedRows
                drKinsenSekouMaster = Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(RowsSelected)
                drKinsenSekouMaster.CheckExport = 0
                drKinsenSekouMaster.EndEdit()

            Next

        ElseIf tsm.Equals(Me.tsmLineView) = True Then

            Me.LineView()

        End If
    End Sub

    Private Sub dgvKinsenLine_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvKinsenLine.CellClick
        ' Header cells report an index of -1, and clicks on any column other than the check column
        ' are ignored.
        If e.RowIndex = -1 OrElse e.ColumnIndex = -1 _
           OrElse dgvKinsenLine.Columns.Item(e.ColumnIndex).Name <> Me.clmCheck.Name Then

            Exit Sub
        End If

        Dim drKinsenSekouMaster As dsDataMainte.KinsenSekouMasterRow = Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(dgvKinsenLine.Rows(e.RowIndex))
        ' Toggles between 1 and 0 only; any other value stays unchanged, but EndEdit still runs.
        If drKinsenSekouMaster.CheckExport = 1 Then
            drKinsenSekouMaster.CheckExport = 0
        ElseIf drKinsenSekouMaster.CheckExport = 0 Then
            drKinsenSekouMaster.CheckExport = 1
        End If
        drKinsenSekouMaster.EndEdit()
    End Sub

    Private Sub dgv_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvKinsenLine.CellEnter
        If Me.IsFormLoading = False Then
            Dim dgv As DataGridView = DirectCast(sender, DataGridView)
            ' Tints the entered cell's selection colour so the current cell stands out.
            dgv.CurrentCell.Style.SelectionBackColor = Color.FromArgb(230, 255, 255)
        End If
    End Sub

    Private Sub dgv_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvKinsenLine.CellLeave
        If Me.IsFormLoading = False Then
            Dim dgv As DataGridView = DirectCast(sender, DataGridView)
            ' Restores the selection colour to the cell's own back colour. FromArgb(R, G, B) makes
            ' it fully opaque, and an empty back colour stays empty so the grid default applies
            ' again.
            dgv.CurrentCell.Style.SelectionBackColor = If(dgv.CurrentCell.Style.BackColor.IsEmpty, Color.Empty, _
                                                          Color.FromArgb(dgv.CurrentCell.Style.BackColor.R, _
                                                                         dgv.CurrentCell.Style.BackColor.G, _
                                                                         dgv.CurrentCell.Style.BackColor.B))
        End If
    End Sub
#End Region

#Region "情報一覧画面のセルが選択されたときの処理"
    Private Sub dgvKinsenLine_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvKinsenLine.CellValueChanged
        Me.AllCheckChange()
    End Sub

    Private Sub dgvKinsenLine_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvKinsenLine.CellDoubleClick
        If e.RowIndex <> -1 AndAlso e.ColumnIndex <> -1 Then
            Me.LineView()
        End If
    End Sub

    Private Sub dgvKinsenLine_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvKinsenLine.MouseDown
        ' Gives the grid focus first, so a mouse press from another control moves focus onto the
        ' grid.
        If Me.dgvKinsenLine.Focused = False Then
            Me.dgvKinsenLine.Select()
        End If

        ' With several rows selected, a right click keeps that selection so the menu acts on all
        ' of them.
        If Me.dgvKinsenLine.SelectedRows.Count > 1 Then
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hit As System.Windows.Forms.DataGridView.HitTestInfo
            hit = Me.dgvKinsenLine.HitTest(e.X, e.Y)
            If hit.Type = DataGridViewHitTestType.Cell Then
                ' A right click on a cell that is not current clears the selection and makes the
                ' clicked cell current, so the menu acts on the row under the pointer.
                If Not dgvKinsenLine.CurrentCell Is dgvKinsenLine(hit.ColumnIndex, hit.RowIndex) Then
                    dgvKinsenLine.ClearSelection()
                    dgvKinsenLine.CurrentCell = dgvKinsenLine(hit.ColumnIndex, hit.RowIndex)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the all-select checkbox aligned so its right edge, plus 5 pixels, sits at the right
    ''' edge of the check column. For example, grid X 10, header 40, column 30 and checkbox 15 give
    ''' 10 + 40 + 30 − 20 = 60.
    ''' </summary>
    Private Sub dgvKinsenLine_RowHeadersWidthChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvKinsenLine.RowHeadersWidthChanged

        Dim dgvLocationX As Integer
        dgvLocationX = Me.dgvKinsenLine.Location.X

        Dim RowheaderWidth As Integer
        Dim clmCheckWidth As Integer
        Dim ckbWidth As Integer
        RowheaderWidth = Me.dgvKinsenLine.RowHeadersWidth
        clmCheckWidth = Me.clmCheck.Width
        ckbWidth = Me.ckbAllSelect.Width + 5

        Dim mypoint As Point
        mypoint = New Point(dgvLocationX + RowheaderWidth + clmCheckWidth - ckbWidth, Me.ckbAllSelect.Location.Y)
        Me.ckbAllSelect.Location = mypoint
    End Sub

    ''' <summary>
    ''' Applies the all-select checkbox state to every grid row.
    ''' </summary>
    Public Sub CheckChange() Implements ISelectItem.CheckChange
        If Me.dgvKinsenLine.RowCount = 0 Then
            Exit Sub
        End If

        ' Acts only when the checkbox is the active control, so a state change that AllCheckChange
        ' makes is not pushed back onto the rows.
        If Me.ActiveControl IsNot Me.ckbAllSelect Then
            Exit Sub
        End If

        Dim DrSekou As dsDataMainte.KinsenSekouMasterRow

        '※データ更新が行われるまでは、チェックした状態にする場合、IndeterminateでなくCheckedにすることに注意。
        Select Case Me.ckbAllSelect.CheckState
            Case Windows.Forms.CheckState.Checked
                For i As Integer = 0 To Me.dgvKinsenLine.RowCount - 1
                    DrSekou = Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(Me.dgvKinsenLine.Rows(i))
                    DrSekou.CheckExport = 1
                    DrSekou.EndEdit()
                Next
            Case Windows.Forms.CheckState.Unchecked
                For i As Integer = 0 To Me.dgvKinsenLine.RowCount - 1
                    DrSekou = Gslsn08.Sys.ConvertSn.ConversionFromDgrToDr(Me.dgvKinsenLine.Rows(i))
                    DrSekou.CheckExport = 0
                    DrSekou.EndEdit()
                Next
            ' An Indeterminate state leaves the rows unchanged.
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Sets the all-select checkbox from the grid values. For example, Checked and Unchecked rows
    ''' together give Indeterminate, and only Checked rows give Checked.
    ''' </summary>
    Public Sub AllCheckChange() Implements ISelectItem.AllCheckChange

        If Me.dgvKinsenLine.RowCount = 0 Then
            Exit Sub
        End If

        Dim UncheckCh As Boolean = False
        Dim checkCh As Boolean = False

        For i As Integer = 0 To Me.dgvKinsenLine.RowCount - 1
            If CType(Me.dgvKinsenLine.Rows(i).Cells(Me.clmCheck.Name).Value, CheckState) = CheckState.Unchecked Then
                UncheckCh = True
            ElseIf CType(Me.dgvKinsenLine.Rows(i).Cells(Me.clmCheck.Name).Value, CheckState) = CheckState.Checked Then
                checkCh = True
            End If
        Next

        ' If every row is Indeterminate, neither flag is set and the checkbox keeps its current
        ' state.
        If checkCh AndAlso UncheckCh Then
            Me.ckbAllSelect.CheckState = CheckState.Indeterminate
        ElseIf checkCh Then
            Me.ckbAllSelect.CheckState = CheckState.Checked
        ElseIf UncheckCh Then
            Me.ckbAllSelect.CheckState = CheckState.Unchecked
        End If
    End Sub

#Region "線路情報を表示する処理"
    Private Sub LineView()

        Try
            If Me.IsFrmKinsenLineViewOpen = False Then

                ' The viewer shares this form's dataset and binding sources, so both forms show
                ' the same rows; it is opened in Export mode with this form's icon.
                Dim frmLineView As New FrmKinsenLineView(Me.dsDataMainte, Me.bsKinsenSekouMaster, Me.bsKinsenSekouTettou, _
                                                                Me.bsKinsenSekouJyuudan, FrmKinsenLineView.LoadType.Export, Me.Icon)
                frmLineView.Show()
                Me.IsFrmKinsenLineViewOpen = True

                ' The handler is attached after Show, and it resets the flag when the viewer is
                ' disposed from any path.
                AddHandler frmLineView.Disposed, AddressOf FrmKinsenLineView_Disposed
            Else
                Dim frm As Form

                ' Every open viewer is activated, because the loop does not stop at the first
                ' match.
                For Each frm In Application.OpenForms
                    If TypeOf frm Is FrmKinsenLineView Then
                        frm.Activate()
                    End If
                Next
            End If

        Catch ex As Exception
            ' Any failure while creating or showing the viewer is reported in a message box and
            ' does not propagate.
            Gslsn08.Win.Forms.MessageBoxCust.Show("線路情報を表示できませんでした。" & Environment.NewLine & Environment.NewLine & ex.Message _
                                        , "線路情報の表示エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub FrmKinsenLineView_Disposed(ByVal sender As Object, ByVal e As EventArgs)
        Me.IsFrmKinsenLineViewOpen = False
    End Sub
#End Region

#End Region

#Region "出力処理"
    Private Sub Export()

        Dim dtKinsenSekouMaster As DataTable
        Dim dtKinsenSekou As DataTable

        ' The filter compares CheckExport with the quoted text '1', giving for example "<column> =
        ' '1'", so only ticked master rows remain.
        Dim strFilterKinsenSekouMaster As String = Me.dsDataMainte.KinsenSekouMaster.CheckExportColumn.ColumnName _
                                                   & " = '" & CType(1, String) & "'"
        Dim dataViewKinsensSekouMaster As New DataView(Me.dsDataMainte.KinsenSekouMaster)
        dataViewKinsensSekouMaster.RowFilter = strFilterKinsenSekouMaster
        ' ToTable copies the filtered rows, so later column removal does not touch the live
        ' dataset.
        dtKinsenSekouMaster = dataViewKinsensSekouMaster.ToTable()

        ' When nothing is ticked, the user is prompted and no file dialog opens.
        If dataViewKinsensSekouMaster.Count = 0 Then
            Gslsn08.Win.Forms.MessageBoxCust.Show( _
                                       "エクスポートする緊線線路を選択してください。" _
                                       , _
                                       "項目が未選択です。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Builds an IN list of the ticked rows' control codes. Codes A1 and B2 give "<column> IN
        ' ('A1','B2')". The master's column name is applied to KinsenSekou, so the detail table
        ' must have a column with the same name.
        Dim strFilterKinsenSekou As String = Me.dsDataMainte.KinsenSekouMaster.ControlCodeColumn.ColumnName & " IN ("
        Dim dataviewKinsenSekou As New DataView(Me.dsDataMainte.KinsenSekou)

        For i As Integer = 0 To dataViewKinsensSekouMaster.Count - 1
            If i = dataViewKinsensSekouMaster.Count - 1 Then
                strFilterKinsenSekou = strFilterKinsenSekou & "'" & dataViewKinsensSekouMaster.Item(i)(Me.dsDataMainte.KinsenSekouMaster.ControlCodeColumn.ColumnName).ToString() & "')"
            Else
                strFilterKinsenSekou = strFilterKinsenSekou & "'" & dataViewKinsensSekouMaster.Item(i)(Me.dsDataMainte.KinsenSekouMaster.ControlCodeColumn.ColumnName).ToString() & "',"
            End If
        Next

        dataviewKinsenSekou.RowFilter = strFilterKinsenSekou
        dtKinsenSekou = dataviewKinsenSekou.ToTable()

        ' CheckExport is removed only from the exported copy, so it never reaches the file.
        dtKinsenSekouMaster.Columns.Remove(Me.dsDataMainte.KinsenSekouMaster.CheckExportColumn.ColumnName)

        Dim saveKinsenSekou As ClsKinsenSekouSave
        ' The trimmed master copy and the filtered detail copy are wrapped together for saving.
        saveKinsenSekou = New ClsKinsenSekouSave(dtKinsenSekouMaster, dtKinsenSekou)

        Using sfdSchedule As SaveFileDialog = New SaveFileDialog()

            sfdSchedule.AddExtension = True
            sfdSchedule.DefaultExt = "pkme"
            ' The default file name carries the current date and time, such as
            ' 緊線施工[20240101_120000].pkme.
            sfdSchedule.FileName = String.Concat("緊線施工[", DateTime.Now.ToString("yyyyMMdd_HHmmss"), "].pkme")
            sfdSchedule.Filter = "緊線施工データデータ(*.pkme)|*.pkme"
            sfdSchedule.Title = "エクスポート先を選択してください。"
            sfdSchedule.RestoreDirectory = True

            Dim strfilepath As String = sfdSchedule.FileName
            ' A result of 0 shows the completion message and 1 shows the failure message; any
            ' other result shows nothing.
            Select Case Gslsn08.Sys.FIOsn.SaveToBinaryFile(saveKinsenSekou, sfdSchedule)
                Case 0
                    Gslsn08.Win.Forms.MessageBoxCust.Show("選択項目のエクスポートが完了しました。", "エクスポートの完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case 1
                    Gslsn08.Win.Forms.MessageBoxCust.Show("エクスポートに失敗しました。", "エクスポート失敗", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Select
        End Using
    End Sub
#End Region
End Class
