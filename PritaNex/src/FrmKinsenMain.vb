' Edits the KinsenSekou rows of one ControlCode in two linked grids and saves them together with a
' Master line-name record. The rows are held twice: _dtKinsen, bound to dgvTettou and the only
' table written to the database, and its copy _dtKinsenEdit, bound to dgvJyuudan, where row i
' holds the span from row i-1 to row i and row 0 is kept hidden. The form has two editing modes,
' switched by btnDecide and btnTettouTwSet: per-row values are edited in dgvTettou, then S and H
' in dgvJyuudan. Every add, insert and delete is applied to both tables at the same index so that
' the grids stay row-aligned, and the IsNewMaking, IsResetting and IsDeleting flags mute the grid
' handlers while code itself moves rows or cells. Saving runs one parameterised statement per
' changed row inside a transaction, writes the Master row, then reloads from the database.
Imports Gslsn08.Win.Forms

Public Class FrmKinsenMain
    ''' <summary>
    ''' Rows shown in dgvTettou, and the only table whose changes MakeSQL turns into statements.
    ''' SelectDataRead and NewEntry replace it as a whole and rebind the grid each time.
    ''' </summary>
    Private _dtKinsen As New DataTable
    ''' <summary>
    ''' Copy of _dtKinsen taken after each load and bound to dgvJyuudan. It must keep the same row
    ''' order and count as _dtKinsen, because the two grids are matched purely by row index.
    ''' </summary>
    Private _dtKinsenEdit As New DataTable
    Public ReadOnly Property DtKinsen() As DataTable
        Get
            Return _dtKinsen
        End Get
    End Property
    ''' <summary>
    ''' True until the first successful save. It makes MakeSQLMaster insert rather than update,
    ''' makes DgvRowStateColor do nothing, and tells DgvTettouSetting whether a Key column exists.
    ''' </summary>
    Private _NewData As Boolean
    ''' <summary>
    ''' Selects which KinsenSekou rows are loaded, and is stamped into every new row and into the
    ''' Master record.
    ''' </summary>
    Private ReadOnly _ControlCode As String
    ''' <summary>
    ''' The saved line name. DRowState compares txtLineName against it to detect an unsaved rename,
    ''' and DataUpdate2 updates it after each commit.
    ''' </summary>
    Private _LineName As String
    Public ReadOnly Property LineName() As String
        Get
            Return _LineName
        End Get
    End Property
    ''' <summary>
    ''' Becomes the form's DialogResult on close. It is No until a save succeeds and Yes afterwards,
    ''' so the caller can tell whether anything was written.
    ''' </summary>
    Private _reNew As DialogResult
    Private _TettouCount As Integer
    Public ReadOnly Property TettouCount() As Integer
        Get
            ' Recomputed on every read. DataTable.Rows.Count also counts rows marked Deleted, so
            ' this equals the number of towers only after AcceptChanges, as when Print runs right
            ' after a save and reload.
            _TettouCount = DtKinsen.Rows.Count
            Return _TettouCount
        End Get
    End Property

    ''' <summary>
    ''' Raised by the Load handler around NewEntry, so that CellValidating and CellValueChanged
    ''' ignore the rows being built.
    ''' </summary>
    Private _NewMaking As Boolean = False
    Private Property IsNewMaking() As Boolean
        Get
            Return _NewMaking
        End Get
        Set(ByVal Value As Boolean)
            _NewMaking = Value
        End Set
    End Property
    ''' <summary>
    ''' True while btnDgvReset rejects changes and repositions cells. It mutes RowEnter,
    ''' CellValidating and CellValueChanged during that time.
    ''' </summary>
    Private _Resetting As Boolean = False
    Private Property IsResetting() As Boolean
        Get
            Return _Resetting
        End Get
        Set(ByVal value As Boolean)
            _Resetting = value
        End Set
    End Property
    ''' <summary>
    ''' True while a row is removed and the span labels are rebuilt, so RowEnter does not try to
    ''' sync the grids while their row counts differ.
    ''' </summary>
    Private _Deleting As Boolean = False
    Private Property IsDeleting() As Boolean
        Get
            Return _Deleting
        End Get
        Set(ByVal Value As Boolean)
            _Deleting = Value
        End Set
    End Property

    ''' <summary>
    ''' Shared across instances, so it must be set before a new-data form is constructed. NewEntry
    ''' creates this many rows, numbered 1 to TettouCountNew.
    ''' </summary>
    Private Shared _TettouCountNew As Integer
    Public Shared Property TettouCountNew() As Integer
        Get
            Return _TettouCountNew
        End Get
        Set(ByVal value As Integer)
            _TettouCountNew = value
        End Set
    End Property

    ''' <summary>
    ''' newData decides whether Load builds an empty table in NewEntry or reads the rows for
    ''' ctrlCode in SelectDataRead. lineName is both the initial text and the baseline that change
    ''' detection compares against.
    ''' </summary>
    Public Sub New(ByVal newData As Boolean, ByVal ctrlCode As String, Optional ByVal lineName As String = "")
        ' この呼び出しは、Windows フォーム デザイナに必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        Me._NewData = newData
        Me._ControlCode = ctrlCode
        Me._LineName = lineName
        ' Stays No unless DataUpdate2 succeeds.
        Me._reNew = DialogResult.No

        If newData Then
            Me.Text = "緊線施工データの新規登録"
        Else
            Me.Text = "緊線施工データの編集"
        End If
    End Sub

    Private Sub FrmKinsenMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon
        ' Mono scales the fixed Panel1 by the form's font but keeps the designed SplitterDistance,
        ' which a later layout restores: the splitter takes the scaled width.
        Me.spcEnsen.SplitterDistance = Me.spcEnsen.Panel1.Width

        ' For new data the rows are built with IsNewMaking raised, then lowered again. For
        ' existing data a failed read ends the application instead of showing an empty form.
        If Me._NewData = True Then
            _NewMaking = True
            Me.NewEntry()
            _NewMaking = False
        Else
            If Me.SelectDataRead() = False Then
                Application.Exit()
                Exit Sub
            End If
        End If

        ' dgvJyuudan starts on row 1 because DgvFirstRowVisibleChange has hidden row 0, and a
        ' hidden row cannot hold the current cell.
        Me.dgvTettou.CurrentCell = Me.dgvTettou.Item("鉄塔番号", 0)
        Me.dgvJyuudan.CurrentCell = Me.dgvJyuudan.Item("S(ｍ)", 1)
        Me.txtLineName.Focus()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks only when DRowState reports unsaved row edits or a renamed line, and answering No
    ''' cancels the close. Otherwise the DialogResult set here carries _reNew back to whoever opened
    ''' the form.
    ''' </summary>
    Private Sub FrmKinsenMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Dim msgRe As DialogResult = DialogResult.Yes
        If Me.DRowState() = True Then
            msgRe = MessageBoxCust.Show("現在の内容は編集後、保存されていません。" & _
                                                Environment.NewLine & _
                                                "このまま終了してもよろしいですか？", "終了", _
                                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                                MessageBoxDefaultButton.Button2)
        End If

        If msgRe = DialogResult.No Then
            e.Cancel = True
        Else
            Me.DialogResult = Me._reNew
        End If
    End Sub


#Region " DataGridViewの設定を行います "


    'SQLデータを読み込む
    Private Function SelectDataRead() As Boolean
        ' Loads the rows for _ControlCode ordered by No. Each database column is aliased to the
        ' grid column name used everywhere else: gaishi to ＊, Shita1 and Shita2 to the θ columns,
        ' curve to ＃, and NoToNo to 鉄塔～鉄塔. Fill leaves every row Unchanged, so DRowState is False
        ' right after a load. Returns False only when the query throws, after showing an error.
        Dim myCon As New System.Data.OleDb.OleDbConnection
        myCon.ConnectionString = ModKinsen.CnName

        Dim cmd1 As System.Data.OleDb.OleDbCommand = myCon.CreateCommand()
        Dim da As New System.Data.OleDb.OleDbDataAdapter(cmd1)

        Dim strSQL As String
        Using dt02 As New DataTable
            Try
                strSQL = "SELECT"
                strSQL += " KinsenSekou.Key AS [Key],"
                strSQL += " KinsenSekou.No AS [No],"
                strSQL += " KinsenSekou.TettouNo AS [鉄塔番号],"
                strSQL += " KinsenSekou.L1 AS [L1(ｍ)],"
                strSQL += " KinsenSekou.L2 AS [L2(ｍ)],"
                strSQL += " KinsenSekou.L3 AS [L3(ｍ)],"
                strSQL += " KinsenSekou.L4 AS [L4(ｍ)],"
                strSQL += " KinsenSekou.L5 AS [L5(ｍ)],"
                strSQL += " KinsenSekou.L6 AS [L6(ｍ)],"
                strSQL += " KinsenSekou.L7 AS [L7(ｍ)],"
                strSQL += " KinsenSekou.e AS [e(ｍ)],"
                strSQL += " KinsenSekou.B1 AS [B1(ｍ)],"
                strSQL += " KinsenSekou.B2 AS [B2(ｍ)],"
                strSQL += " KinsenSekou.B3 AS [B3(ｍ)],"
                strSQL += " KinsenSekou.gaishi AS [＊],"
                strSQL += " KinsenSekou.Shita1 AS [θ(°)],"
                strSQL += " KinsenSekou.Shita2 AS [θ(’)],"
                strSQL += " KinsenSekou.curve AS [＃],"
                strSQL += " KinsenSekou.I1 AS [I1(kg)],"
                strSQL += " KinsenSekou.I2 AS [I2(kg)],"
                strSQL += " KinsenSekou.NoToNo AS [鉄塔～鉄塔],"
                strSQL += " KinsenSekou.S AS [S(ｍ)],"
                strSQL += " KinsenSekou.H AS [H(ｍ)],"
                strSQL += " KinsenSekou.ControlCode AS [ControlCode]"
                ' The single ? placeholder is bound by position to the value added below. OleDb
                ' ignores the parameter name.
                strSQL += " FROM KinsenSekou WHERE ControlCode = ?"
                strSQL += " ORDER BY [No]"
                cmd1.CommandText = strSQL
                cmd1.Parameters.AddWithValue("@ControlCode", _ControlCode)

                ' Fill opens and closes the connection itself when it finds it closed, so no Open
                ' call is needed.
                da.Fill(dt02)
            Catch ex As Exception
                MessageBoxCust.Show( _
                    ModKinsen.KinsenSekouMdbName & "へのアクセスに失敗しました。", _
                    "接続エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Finally
                myCon.Close()
                myCon.Dispose()
                da.Dispose()
            End Try
            _dtKinsen = dt02
        End Using
        '合成列を作成
        _dtKinsen.Columns.Item("L5(ｍ)").Expression = _
            "[L1(ｍ)] - [L6(ｍ)] + [L2(ｍ)] + [L3(ｍ)] + [L7(ｍ)]"

        ' Bound after the L5 Expression is set, so each row shows L1 - L6 + L2 + L3 + L7. For
        ' example, L1 10.0, L6 2.0, L2 3.0, L3 4.0 and L7 1.0 give 16.0, which is why
        ' DgvTettouSetting makes that column read-only.
        Me.dgvTettou.DataSource = Me._dtKinsen
        Me.DgvSetting(dgvTettou)
        Me.DgvTettouSetting()

        Me.gpbRowEdit.Enabled = True
        Me.txtLineName.Text = Me._LineName

        Me.DgvBackGraundColor(dgvTettou, True)

        ' Copy carries the rows, their row states and the L5 expression, giving dgvJyuudan its own
        ' table whose row i matches row i of _dtKinsen.
        Me._dtKinsenEdit = Me._dtKinsen.Copy

        Me.dgvJyuudan.DataSource = Me._dtKinsenEdit
        Me.DgvSetting(dgvJyuudan)
        Me.DgvJyuudanSetting()
        ' Row 0 has no earlier tower to span from, so its dgvJyuudan row is hidden.
        Me.DgvFirstRowVisibleChange(dgvJyuudan)
        Me.DgvBackGraundColor(dgvJyuudan, False)
        Return True
    End Function

    ''' <summary>
    ''' Builds a table with the column names the SELECT aliases produce, minus Key, and fills it
    ''' with TettouCountNew default rows. btnDgvReset is disabled because every row here is Added,
    ''' and RejectChanges would remove Added rows.
    ''' </summary>
    Private Sub NewEntry()
        Me.btnDgvReset.Enabled = False

        Dim dTable As New System.Data.DataTable
        dTable.Columns.Add("No", GetType(Integer))
        dTable.Columns.Add("鉄塔番号", GetType(String))
        dTable.Columns.Add("L1(ｍ)", GetType(Decimal))
        dTable.Columns.Add("L2(ｍ)", GetType(Decimal))
        dTable.Columns.Add("L3(ｍ)", GetType(Decimal))
        dTable.Columns.Add("L4(ｍ)", GetType(Decimal))
        dTable.Columns.Add("L5(ｍ)", GetType(Decimal))
        dTable.Columns.Add("L6(ｍ)", GetType(Decimal))
        dTable.Columns.Add("L7(ｍ)", GetType(Decimal))
        dTable.Columns.Add("e(ｍ)", GetType(Decimal))
        dTable.Columns.Add("B1(ｍ)", GetType(Decimal))
        dTable.Columns.Add("B2(ｍ)", GetType(Decimal))
        dTable.Columns.Add("B3(ｍ)", GetType(Decimal))
        dTable.Columns.Add("＊", GetType(Integer))
        dTable.Columns.Add("θ(°)", GetType(Integer))
        dTable.Columns.Add("θ(’)", GetType(Integer))
        dTable.Columns.Add("＃", GetType(Integer))
        dTable.Columns.Add("I1(kg)", GetType(Decimal))
        dTable.Columns.Add("I2(kg)", GetType(Decimal))
        dTable.Columns.Add("鉄塔～鉄塔", GetType(String))
        dTable.Columns.Add("S(ｍ)", GetType(String))
        dTable.Columns.Add("H(ｍ)", GetType(String))
        dTable.Columns.Add("ControlCode", GetType(String))

        Dim dRow As DataRow

        ' Each row starts with zero lengths and weights, ＊ = 1, both angle parts 0, curve 0, H
        ' "0.0" and an empty S, the same defaults AddRows and InsertRow use.
        For cnt As Integer = 1 To TettouCountNew
            dRow = dTable.NewRow
            dRow = dTable.NewRow
            dRow.Item("No") = cnt
            dRow.Item("鉄塔番号") = ""
            dRow.Item("L1(ｍ)") = Decimal.Zero
            dRow.Item("L2(ｍ)") = Decimal.Zero
            dRow.Item("L3(ｍ)") = Decimal.Zero
            dRow.Item("L4(ｍ)") = Decimal.Zero
            dRow.Item("L5(ｍ)") = Decimal.Zero
            dRow.Item("L6(ｍ)") = Decimal.Zero
            dRow.Item("L7(ｍ)") = Decimal.Zero
            dRow.Item("e(ｍ)") = Decimal.Zero
            dRow.Item("B1(ｍ)") = Decimal.Zero
            dRow.Item("B2(ｍ)") = Decimal.Zero
            dRow.Item("B3(ｍ)") = Decimal.Zero
            dRow.Item("＊") = 1
            dRow.Item("θ(°)") = 0
            dRow.Item("θ(’)") = 0
            dRow.Item("＃") = 0
            dRow.Item("I1(kg)") = Decimal.Zero
            dRow.Item("I2(kg)") = Decimal.Zero
            dRow.Item("鉄塔～鉄塔") = "～"
            dRow.Item("S(ｍ)") = ""
            dRow.Item("H(ｍ)") = "0.0"
            dRow.Item("ControlCode") = Me._ControlCode
            dTable.Rows.Add(dRow)
        Next

        ' The rows stay Added through the Copy, so the first save inserts them all. Without a Key
        ' column no UPDATE or DELETE is needed: an edited Added row stays Added, and a deleted
        ' Added row leaves the table at once.
        Me._dtKinsen = dTable.Copy

        '合成列を作成
        Me._dtKinsen.Columns.Item("L5(ｍ)").Expression = _
            "[L1(ｍ)] - [L6(ｍ)] + [L2(ｍ)] + [L3(ｍ)] + [L7(ｍ)]"

        Me.dgvTettou.DataSource = Me._dtKinsen
        Me.DgvSetting(dgvTettou)
        Me.DgvTettouSetting()

        Me.DgvBackGraundColor(dgvTettou, True)

        Me._dtKinsenEdit = Me._dtKinsen.Copy

        Me.dgvJyuudan.DataSource = Me._dtKinsenEdit
        Me.DgvSetting(dgvJyuudan)
        Me.DgvJyuudanSetting()
        Me.DgvFirstRowVisibleChange(dgvJyuudan)
        Me.DgvBackGraundColor(dgvJyuudan, False)
    End Sub

    'Deleteキーを押した時の処理
    Private Sub dgv_KeyDown(ByVal sender As Object, _
                            ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvTettou.KeyDown, dgvJyuudan.KeyDown
        ' Delete on dgvTettou follows the same steps as btnRowDelete, while on dgvJyuudan the key
        ' is simply swallowed. Setting e.Handled stops the grid's own Delete-key handling, which
        ' would remove a row from one table only.
        Dim dgv As PritaNex.DataGridView_Cust = CType(sender, PritaNex.DataGridView_Cust)

        If e.KeyData = Keys.Delete Then
            If dgv Is Me.dgvTettou Then
                ' At least two rows must remain, so with exactly two rows the delete is refused.
                If dgvTettou.Rows.Count = 2 Then
                    MessageBoxCust.Show( _
                        "鉄塔を2基より少なくすることはできません", _
                        "鉄塔の削除", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    e.Handled = True
                    Exit Sub
                End If

                Dim dRe As DialogResult = MessageBoxCust.Show( _
                                            "選択行を削除します。よろしいですか？", _
                                            "選択行の削除", MessageBoxButtons.YesNo, _
                                            MessageBoxIcon.Question)
                If dRe = DialogResult.No Then
                    e.Handled = True
                    Exit Sub
                End If

                ' The index is read before deleting. Afterwards the following row sits at cRIndex,
                ' so TettouDecide2 relabels from there. GyouNo is passed cRIndex + 1 because its
                ' delete branch starts one below the value it receives.
                Dim cRIndex As Integer = dgvTettou.CurrentRow.Index
                Me.IsDeleting = True
                RowDelete()
                TettouDecide2(cRIndex)
                ' The flag is lowered before DgvFirstRowVisibleChange, so a current-cell move
                ' there can sync the grids again.
                Me.IsDeleting = False
                Me.DgvFirstRowVisibleChange(dgvJyuudan)
                GyouNo(cRIndex + 1, dgvTettou)
                e.Handled = True
            ElseIf dgv Is Me.dgvJyuudan Then
                '縦断条件は行削除を行わない

                e.Handled = True
            End If
        End If

    End Sub


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub dgvTettou_CellEnter(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                                    Handles dgvTettou.CellEnter
        Dim dgv As PritaNex.DataGridView_Cust = CType(sender, PritaNex.DataGridView_Cust)

        ' Entering the ＊ or ＃ combo column sends F4, which opens that combo's drop-down straight
        ' away.
        If dgv Is Me.dgvTettou Then
            If dgv.Columns(e.ColumnIndex).Name = dgv.Columns("＊").Name Then
                System.Windows.Forms.SendKeys.Send("{F4}")
            ElseIf dgv.Columns(e.ColumnIndex).Name = dgv.Columns("＃").Name Then
                System.Windows.Forms.SendKeys.Send("{F4}")
            End If
        End If
    End Sub

    Private Sub dgv_RowEnter(ByVal sender As Object, _
                             ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                             Handles dgvJyuudan.RowEnter, dgvTettou.RowEnter
        ' A row move in one grid drags the current row of the other grid. This is skipped while
        ' rows are being deleted or reset.
        If Me.IsDeleting = True OrElse Me.IsResetting = True Then Exit Sub

        Dim dgv As PritaNex.DataGridView_Cust = CType(sender, PritaNex.DataGridView_Cust)


        If dgv.CurrentCell Is Nothing Then Exit Sub
        ' Mono sets the current cell before RowEnter when a grid is bound. Until both grids hold
        ' the same rows, the other grid has no matching row to move to.
        If dgvTettou.RowCount <> dgvJyuudan.RowCount Then Exit Sub

        ' Rows match by index, except that hidden row 0 of dgvJyuudan is replaced by row 1.
        ' Entering dgvTettou row 0 moves dgvJyuudan to row 1; entering dgvTettou row 3 moves
        ' dgvJyuudan to row 3, and entering dgvJyuudan row 3 moves dgvTettou to row 3. The Enabled
        ' checks let only an enabled grid drive the other.
        If dgv Is Me.dgvTettou AndAlso dgv.Enabled = True Then
            '縦断条件の作成後、縦断条件の先頭列以外を
            '表示設定している場合へ
            If e.RowIndex = 0 Then
                dgvJyuudan.CurrentCell = dgvJyuudan.Item("S(ｍ)", e.RowIndex + 1)
            Else
                dgvJyuudan.CurrentCell = dgvJyuudan.Item("S(ｍ)", e.RowIndex)
            End If
        ElseIf dgv Is Me.dgvJyuudan AndAlso dgv.Enabled = True Then
            dgvTettou.CurrentCell = dgvTettou.Item("鉄塔番号", e.RowIndex)
        End If

    End Sub


    Private Sub dgvMain_Scroll(ByVal sender As Object, _
                               ByVal e As System.Windows.Forms.ScrollEventArgs) _
                               Handles dgvTettou.Scroll, dgvJyuudan.Scroll
        Dim dgv As PritaNex.DataGridView_Cust = CType(sender, PritaNex.DataGridView_Cust)
        Dim iFirstRow As Integer
        ' Scrolling uses the same pairing. When dgvTettou is at its top, dgvJyuudan is placed at
        ' row 1, its first visible row; otherwise the new scroll value is copied across.
        If dgv Is Me.dgvTettou AndAlso dgv.Enabled = True Then
            iFirstRow = dgvTettou.FirstDisplayedScrollingRowIndex
            If iFirstRow = 0 Then
                dgvJyuudan.FirstDisplayedScrollingRowIndex = 1
            Else
                dgvJyuudan.FirstDisplayedScrollingRowIndex = e.NewValue
            End If

        ElseIf dgv Is Me.dgvJyuudan AndAlso dgv.Enabled = True Then
            iFirstRow = dgvJyuudan.FirstDisplayedScrollingRowIndex
            ' Row 1 is the first visible row of dgvJyuudan, so it maps back to the top of
            ' dgvTettou.
            If iFirstRow = 1 Then
                dgvTettou.FirstDisplayedScrollingRowIndex = 0
            Else
                dgvTettou.FirstDisplayedScrollingRowIndex = e.NewValue
            End If
        End If
    End Sub

    '背景色を変更する(Silver or White)
    'enbl:True--White、False--Silver
    Private Sub DgvBackGraundColor(ByRef dgv As PritaNex.DataGridView_Cust, _
                                   ByVal enbl As Boolean)
        ' Sets column default colours, with White marking editable columns and Silver locked ones.
        ' In dgvTettou the white pass skips No and L5, which are always read-only and stay silver.
        If dgv Is Me.dgvTettou Then
            If enbl = True Then
                For Each dgvc As DataGridViewColumn In dgv.Columns
                    If Not dgvc Is dgvTettou.Columns("No") AndAlso _
                        Not dgvc Is dgvTettou.Columns("L5(ｍ)") Then
                        dgvc.DefaultCellStyle.BackColor = Color.White
                    End If
                Next
                ' Per-cell styles override column defaults, so DgvRowStateColor must repaint the
                ' Added and I1/I2 cells in each pass, using False in the locked pass.
                Me.DgvRowStateColor()
            ElseIf enbl = False Then
                For Each dgvc As DataGridViewColumn In dgv.Columns
                    If Not dgvc Is dgvTettou.Columns("No") Then
                        dgvc.DefaultCellStyle.BackColor = Color.Silver
                    End If
                Next
                Me.DgvRowStateColor(False)
            End If
        ElseIf dgv Is Me.dgvJyuudan Then
            If enbl = True Then
                dgv.Columns("H(ｍ)").DefaultCellStyle.BackColor = Color.White
                dgv.Columns("S(ｍ)").DefaultCellStyle.BackColor = Color.White
            ElseIf enbl = False Then
                dgv.Columns("H(ｍ)").DefaultCellStyle.BackColor = Color.Silver
                dgv.Columns("S(ｍ)").DefaultCellStyle.BackColor = Color.Silver
            End If
        End If
    End Sub

    Private Sub DgvRowStateColor(Optional ByVal enbl As Boolean = True)
        ' With new data every row is Added, so marking added rows would colour all of them; the
        ' method does nothing in that case.
        If Me._NewData = True Then Exit Sub
        Dim dgvRow As DataGridViewRow
        Dim dRow As DataRow
        Dim dRV As DataRowView
        For i As Integer = 0 To dgvTettou.Rows.Count - 1
            dgvRow = dgvTettou.Rows(i)
            dRV = CType(dgvRow.DataBoundItem, DataRowView)
            dRow = dRV.Row
            ' Rows added since the last load get an orange 鉄塔番号 cell, or silver while dgvTettou is
            ' locked.
            If dRow.RowState = DataRowState.Added Then
                If enbl = True Then
                    dgvRow.Cells("鉄塔番号").Style.BackColor = Color.FromArgb(250, 204, 141)
                ElseIf enbl = False Then
                    dgvRow.Cells("鉄塔番号").Style.BackColor = Color.Silver
                End If
            End If

            ' A ＊ value of 0 locks I1 and I2 in every pass, while a value of 1 unlocks them only
            ' when enbl is True. dgvTettou_CellEndEdit applies the same rule when ＊ is edited.
            If dgvRow.Cells("＊").Value.ToString = "0" Then
                dgvRow.Cells("I1(kg)").ReadOnly = True
                dgvRow.Cells("I2(kg)").ReadOnly = True
                dgvRow.Cells("I1(kg)").Style.BackColor = Color.Silver
                dgvRow.Cells("I2(kg)").Style.BackColor = Color.Silver
            ElseIf dgvRow.Cells("＊").Value.ToString = "1" Then
                If enbl = True Then
                    dgvRow.Cells("I1(kg)").ReadOnly = False
                    dgvRow.Cells("I2(kg)").ReadOnly = False
                    dgvRow.Cells("I1(kg)").Style.BackColor = Color.White
                    dgvRow.Cells("I2(kg)").Style.BackColor = Color.White
                Else
                    dgvRow.Cells("I1(kg)").Style.BackColor = Color.Silver
                    dgvRow.Cells("I2(kg)").Style.BackColor = Color.Silver
                End If
            End If
        Next i
    End Sub


    'DataGridViewの行拡大や列幅変更を禁止する
    Private Sub DgvSetting(ByRef dgv As PritaNex.DataGridView_Cust)
        ' Common limits for both grids. FullRowSelect with MultiSelect off makes CurrentRow the
        ' single row that delete and insert act on.
        With dgv
            '行の拡大、列幅の変更を禁止
            .AllowUserToResizeRows = False
            .AllowUserToResizeColumns = False
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            .RowHeadersWidth = 24

            '選択文字色を黒に
            .DefaultCellStyle.SelectionForeColor = Color.Black

            '新規行不可
            .AllowUserToAddRows = False

            '行ヘッダーの任意クリックで行選択
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            '選択時背景色
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(255, 224, 187)

            '複数行選択不可
            .MultiSelect = False

            'IME禁止
            .ImeMode = ImeMode.Disable
        End With
    End Sub

    Private Sub DgvTettouSetting()
        With Me.dgvTettou
            ' Key exists only in tables read from the database, so it is hidden only when _NewData
            ' is False.
            If Me._NewData = False Then
                .Columns("Key").Visible = False
            End If

            ' Binding generates text columns named ＊ and ＃. They are hidden because the combo
            ' columns added below, which share their Name and DataPropertyName, edit those values
            ' instead.
            For Each dgvc As DataGridViewColumn In Me.dgvTettou.Columns
                If dgvc.Name = "＊" AndAlso TypeOf dgvc Is DataGridViewTextBoxColumn Then
                    dgvc.Visible = False
                ElseIf dgvc.Name = "＃" AndAlso TypeOf dgvc Is DataGridViewTextBoxColumn Then
                    dgvc.Visible = False
                End If
            Next
            .Columns("鉄塔～鉄塔").Visible = False
            .Columns("H(ｍ)").Visible = False
            .Columns("S(ｍ)").Visible = False
            .Columns("ControlCode").Visible = False

            .Columns("No").Width = 30
            .Columns("鉄塔番号").Width = 50
            .Columns("L1(ｍ)").Width = 33
            .Columns("L2(ｍ)").Width = 33
            .Columns("L3(ｍ)").Width = 33
            .Columns("L4(ｍ)").Width = 33
            .Columns("L5(ｍ)").Width = 33
            .Columns("L6(ｍ)").Width = 33
            .Columns("L7(ｍ)").Width = 33
            .Columns("e(ｍ)").Width = 30
            .Columns("B1(ｍ)").Width = 30
            .Columns("B2(ｍ)").Width = 30
            .Columns("B3(ｍ)").Width = 30

            ' The combo is inserted after B3 here, and DgvCmbAddCurve likewise places ＃ right
            ' after θ(’).
            Me.DgvCmbAddGaishi()

            .Columns("θ(°)").Width = 25
            .Columns("θ(’)").Width = 25

            Me.DgvCmbAddCurve()

            .Columns("I1(kg)").Width = 45
            .Columns("I2(kg)").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            For Each dgvc As DataGridViewColumn In .Columns
                If dgvc Is .Columns("No") OrElse dgvc Is .Columns("鉄塔番号") Then
                    dgvc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Else
                    dgvc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
            Next

            'インプットマスク
            CType(.Columns("鉄塔番号"), DataGridViewTextBoxColumn).MaxInputLength = 6
            ' These limits restrict typing only; value ranges are enforced in
            ' dgvTettou_CellValidating.
            CType(.Columns("L1(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 4
            CType(.Columns("L2(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 4
            CType(.Columns("L3(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 4
            CType(.Columns("L4(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 5
            CType(.Columns("L5(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 5
            CType(.Columns("L6(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 4
            CType(.Columns("L7(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 4
            CType(.Columns("e(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 4
            CType(.Columns("B1(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 4
            CType(.Columns("B2(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 4
            CType(.Columns("B3(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 4
            CType(.Columns("θ(°)"), DataGridViewTextBoxColumn).MaxInputLength = 2
            CType(.Columns("θ(’)"), DataGridViewTextBoxColumn).MaxInputLength = 2
            CType(.Columns("I1(kg)"), DataGridViewTextBoxColumn).MaxInputLength = 6
            CType(.Columns("I2(kg)"), DataGridViewTextBoxColumn).MaxInputLength = 6

            .Columns("No").ReadOnly = True
            ' L5 is computed by its Expression, so it cannot be typed into.
            .Columns("L5(ｍ)").ReadOnly = True
            .Columns("No").DefaultCellStyle.BackColor = Color.Silver
            .Columns("L5(ｍ)").DefaultCellStyle.BackColor = Color.Silver

            '書式設定
            For Each dgvclm As DataGridViewColumn In .Columns
                ' N1 shows one decimal, so 12 displays as 12.0. No, 鉄塔番号, the integer θ columns
                ' and the combos are left unformatted, and hidden columns are skipped.
                If dgvclm.Visible = True AndAlso _
                    Not dgvclm Is .Columns("No") AndAlso _
                    Not dgvclm Is .Columns("鉄塔番号") AndAlso _
                    Not dgvclm Is .Columns("＊") AndAlso _
                    Not dgvclm Is .Columns("θ(°)") AndAlso _
                    Not dgvclm Is .Columns("θ(’)") AndAlso _
                    Not dgvclm Is .Columns("＃") Then
                    dgvclm.DefaultCellStyle.Format = "N1"
                End If
            Next

            '並べ替え禁止、折り返し禁止
            For Each dgvc As DataGridViewColumn In .Columns
                ' Sorting would reorder one grid only and break the row-index pairing between the
                ' two grids.
                dgvc.SortMode = DataGridViewColumnSortMode.NotSortable
                dgvc.DefaultCellStyle.WrapMode = DataGridViewTriState.False
            Next
        End With
    End Sub

    '碍子の設定
    Private Sub DgvCmbAddGaishi()
        ' This runs again on every reload: a combo that already exists is taken out and added again
        ' in its place, because Mono moves it ahead of the rebound columns.
        For Each dgvc As DataGridViewColumn In dgvTettou.Columns
            If dgvc.Name = "＊" AndAlso TypeOf dgvc Is DataGridViewComboBoxColumn Then
                dgvTettou.Columns.Remove(dgvc)
                Exit For
            End If
        Next

        ' ValueMember Index is the integer stored in ＊: 0 shows 懸垂 and 1 shows 耐張. NewEntry,
        ' AddRows and InsertRow default it to 1.
        Dim dgvCmbC As New DataGridViewComboBoxColumn With {.CellTemplate = New ComboBoxCell_Cust}

        Dim dta As New DataTable
        dta.Columns.Add("Type", GetType(String))
        dta.Columns.Add("Index", GetType(Integer))

        dta.Rows.Add("懸垂", 0)
        dta.Rows.Add("耐張", 1)

        dgvCmbC.DataSource = dta
        dgvCmbC.DataPropertyName = "＊"
        dgvCmbC.HeaderText = "碍子"
        dgvCmbC.Name = "＊"
        dgvCmbC.DisplayMember = "Type"
        dgvCmbC.ValueMember = "Index"
        dgvCmbC.Width = 53

        dgvTettou.Columns.Insert(dgvTettou.Columns("B3(ｍ)").Index + 1, _
                dgvCmbC)

    End Sub

    'カーブの設定
    Private Sub DgvCmbAddCurve()
        For Each dgvc As DataGridViewColumn In dgvTettou.Columns
            If dgvc.Name = "＃" AndAlso TypeOf dgvc Is DataGridViewComboBoxColumn Then
                dgvTettou.Columns.Remove(dgvc)
                Exit For
            End If
        Next

        Dim dgvCmbC As New DataGridViewComboBoxColumn With {.CellTemplate = New ComboBoxCell_Cust}

        Dim dta As New DataTable
        dta.Columns.Add("Type", GetType(String))
        dta.Columns.Add("Index", GetType(Integer))

        ' The stored curve value is 0 for ―, 1 for L and 2 for R. CheckTNBlankAndCurve treats 0 as
        ' no direction chosen.
        dta.Rows.Add("―", 0)
        dta.Rows.Add("L", 1)
        dta.Rows.Add("R", 2)

        dgvCmbC.DataSource = dta
        dgvCmbC.DataPropertyName = "＃"
        dgvCmbC.HeaderText = "カーブ"
        dgvCmbC.Name = "＃"
        dgvCmbC.DisplayMember = "Type"
        dgvCmbC.ValueMember = "Index"
        dgvCmbC.Width = 42

        ' Right after θ(’), ahead of the hidden ＃ text column (which a reload under Mono leaves out).
        dgvTettou.Columns.Insert(dgvTettou.Columns("θ(’)").Index + 1, _
                dgvCmbC)
    End Sub

    '縦断条件の設定
    Private Sub DgvJyuudanSetting()
        With Me.dgvJyuudan
            ' Only 鉄塔～鉄塔, S and H stay visible; every other column, including Key when present, is
            ' hidden.
            For Each dgvc As DataGridViewColumn In .Columns
                If Not dgvc Is .Columns("鉄塔～鉄塔") AndAlso _
                    Not dgvc Is .Columns("S(ｍ)") AndAlso _
                    Not dgvc Is .Columns("H(ｍ)") Then
                    dgvc.Visible = False
                End If
            Next
            .Columns("鉄塔～鉄塔").Width = 90
            .Columns("S(ｍ)").Width = 38
            .Columns("H(ｍ)").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            For Each dgvc As DataGridViewColumn In .Columns
                If dgvc Is .Columns("鉄塔～鉄塔") Then
                    dgvc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Else
                    dgvc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
            Next

            CType(.Columns("S(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 6
            CType(.Columns("H(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 6
            ' The span label is derived by TettouDecide2 from the tower numbers, so it is
            ' read-only.
            .Columns("鉄塔～鉄塔").ReadOnly = True
            .Columns("鉄塔～鉄塔").DefaultCellStyle.BackColor = Color.Silver

            For Each dgvc As DataGridViewColumn In .Columns
                dgvc.SortMode = DataGridViewColumnSortMode.NotSortable
                dgvc.DefaultCellStyle.WrapMode = DataGridViewTriState.False
            Next
        End With
    End Sub

    Private Sub dgv_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTettou.CellEnter, dgvJyuudan.CellEnter

        Dim dgv As DataGridView = CType(sender, DataGridView)

        ' Gives the entered cell its own selection colour. dgv_CellLeave resets it to Nothing so
        ' the grid's default selection colour applies again.
        dgv.CurrentCell.Style.SelectionBackColor = Color.FromArgb(230, 255, 255)
    End Sub

    Private Sub dgv_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJyuudan.CellLeave, dgvTettou.CellLeave
        Dim dgv As DataGridView = CType(sender, DataGridView)

        dgv.CurrentCell.Style.SelectionBackColor = Nothing
    End Sub

    Private Sub DgvLastRowVisibleChang(ByRef dgv As PritaNex.DataGridView_Cust)
        For i As Integer = 0 To dgv.RowCount - 1
            If i = dgv.RowCount - 1 Then
                dgv.Rows(i).Visible = False
            Else
                dgv.Rows(i).Visible = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Hides row 0 and shows every other row. A DataGridView will not hide the row holding the
    ''' current cell, so the current cell is first moved to S in row 1, which requires at least two
    ''' rows.
    ''' </summary>
    Private Sub DgvFirstRowVisibleChange(ByRef dgv As PritaNex.DataGridView_Cust)
        For i As Integer = 0 To dgv.RowCount - 1
            If i = 0 Then
                If dgv.CurrentRow Is dgv.Rows(i) Then
                    dgv.CurrentCell = dgv.Item("S(ｍ)", i + 1)
                End If
                dgv.Rows(i).Visible = False
            Else
                dgv.Rows(i).Visible = True
            End If
        Next
    End Sub


#End Region

#Region " 鉄塔情報の作成動作を行います。 "

    ''' <summary>
    ''' Undoes every edit made since the last load or save, in both tables. The loop looks for any
    ''' changed row and ends the method without asking if every row is Unchanged. With no rows the
    ''' loop body never runs and the prompt is still shown.
    ''' </summary>
    Private Sub btnDgvReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDgvReset.Click
        Dim dt As DataTable = _dtKinsen
        Dim dtEdit As DataTable = _dtKinsenEdit

        For i As Integer = 0 To dt.Rows.Count - 1
            If dt.Rows(i).RowState <> DataRowState.Unchanged Then
                Exit For
            ElseIf i = dt.Rows.Count - 1 Then
                Exit Sub
            End If
        Next

        Dim msgRe As DialogResult = MessageBoxCust.Show( _
                        "保存後の編集内容を取り消します。よろしいですか？", _
                        "編集内容の取り消し", MessageBoxButtons.YesNo, _
                        MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        If msgRe = DialogResult.Yes Then
            Me.IsResetting = True
            ' Both tables are rolled back, so Added rows disappear, Deleted rows return and edited
            ' values revert, leaving the two tables row-aligned again.
            dt.RejectChanges()
            dtEdit.RejectChanges()
            ' Cells are moved while IsResetting is raised, so RowEnter does not sync the grids
            ' while the rows are reverting.
            dgvTettou.CurrentCell = dgvTettou.Item("No", 0)
            dgvJyuudan.CurrentCell = dgvJyuudan.Item("S(ｍ)", 1)
            Me.IsResetting = False
            ' Runs after lowering the flag so that row 0 of dgvJyuudan is hidden again among the
            ' restored rows.
            Me.DgvFirstRowVisibleChange(Me.dgvJyuudan)

            MessageBoxCust.Show("編集内容を取り消しました", "取り消し完了", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf msgRe = DialogResult.No Then
            '処理無し
        End If

    End Sub

    Private Sub btnRowDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowDelete.Click
        ' Uses the same checks and steps as the Delete key in dgv_KeyDown.
        If dgvTettou.Rows.Count = 2 Then
            MessageBoxCust.Show( _
                "鉄塔を２基より少なくすることはできません。", "行の削除", _
                MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim dRe As DialogResult = MessageBoxCust.Show( _
                                            "選択行を削除します。よろしいですか？", _
                                            "選択行の削除", MessageBoxButtons.YesNo, _
                                            MessageBoxIcon.Question)
        If dRe = DialogResult.No Then
            Exit Sub
        End If

        Dim cRIndex As Integer = dgvTettou.CurrentRow.Index
        Me.IsDeleting = True
        RowDelete()
        TettouDecide2(cRIndex)
        Me.IsDeleting = False
        Me.DgvFirstRowVisibleChange(Me.dgvJyuudan)
        GyouNo(cRIndex + 1, dgvTettou)
    End Sub

    '選択行を削除する
    Private Sub RowDelete()
        ' Deletes the current dgvTettou row and the dgvJyuudan row at the same grid index, relying
        ' on both grids holding the same rows in the same order. Loaded rows are only marked
        ' Deleted and are removed by a DELETE on save; rows still Added leave their table at once.
        Dim dgvRow As DataGridViewRow = dgvTettou.CurrentRow
        Dim drv As DataRowView = CType(dgvRow.DataBoundItem, DataRowView)
        Dim drTetou As DataRow = drv.Row
        Dim dgvRowEdit As DataGridViewRow = dgvJyuudan.Rows(dgvTettou.CurrentRow.Index)
        Dim dvre As DataRowView = CType(dgvRowEdit.DataBoundItem, DataRowView)
        Dim drJyuudan As DataRow = dvre.Row
        drTetou.Delete()
        drJyuudan.Delete()
    End Sub

    'レコードのNo設定処理
    Private Sub GyouNo(ByVal CRIndex As Integer, ByVal dgv As DataGridView, _
                       Optional ByVal del As Boolean = True)
        ' Rewrites the No cell of each row from a start point to the end as grid index + 1.
        ' Deletion passes index + 1 and the loop starts one lower, so deleting index 2 of 5 rows
        ' sets rows 2 and 3 to No 3 and 4. Insertion passes the new row's index, so inserting at 2
        ' in 5 rows sets rows 2 to 5 to No 3 to 6.
        If dgv.Rows.Count = 0 Then Exit Sub

        Dim dgvr As DataGridViewRow = dgv.CurrentRow
        Dim drv As DataRowView = CType(dgvr.DataBoundItem, DataRowView)
        Dim dr As DataRow = drv.Row

        Dim RCount As Integer = dgv.RowCount - 1

        Dim iC1 As Integer
        Dim iC2 As Integer

        If del = True Then
            For iC1 = CRIndex - 1 To RCount
                dgv.Rows(iC1).Cells("No").Value = iC1 + 1
            Next

        ElseIf del = False Then
            For iC2 = CRIndex To RCount
                dgv.Rows(iC2).Cells("No").Value = iC2 + 1
            Next
        End If
        ' Commits the pending edit on the current row so its RowState reflects the renumbering.
        dr.EndEdit()

    End Sub

    Private Sub DgvCurrentCellColor(ByVal cell As DataGridViewCell)
        ' Sets a pale yellow on the cell's own Style, which overrides the column colours, to mark
        ' the row just added or inserted.
        cell.Style.BackColor = Color.FromArgb(248, 255, 185)
    End Sub



    Private Sub btnRowAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowAdd.Click
        ' Caps the grid at 999 rows. AddRows runs on both tables so the grids stay aligned, then
        ' focus goes to 鉄塔番号 in the new last row.
        Dim maxCount As Integer = 999

        If dgvTettou.Rows.Count >= maxCount Then
            MessageBoxCust.Show( _
                "登録可能な鉄塔数は【" & maxCount.ToString & " 基】までです。", _
                "行追加数の上限オーバー")
            Exit Sub
        End If

        Me.AddRows(Me._dtKinsen)
        Me.AddRows(Me._dtKinsenEdit)

        dgvTettou.CurrentCell = dgvTettou.Item(dgvTettou.Columns("鉄塔番号").Index, _
                                dgvTettou.RowCount - 1)
        Me.dgvTettou.Focus()
        Me.DgvCurrentCellColor(dgvTettou.CurrentCell)

    End Sub

    ''' <summary>
    ''' Appends a default row like NewEntry's, with No one past dgvTettou's current row count, so
    ''' with 5 rows shown the new row gets No 6. Its 鉄塔～鉄塔 label starts empty until TettouDecide2
    ''' runs after a tower number is entered.
    ''' </summary>
    Private Sub AddRows(ByVal dt As DataTable, Optional ByVal AddCount As Integer = 1)
        Dim dr As DataRow = dt.NewRow

        For cnt As Integer = 1 To AddCount
            dr.Item("No") = dgvTettou.Rows.Count + 1
            dr.Item("鉄塔番号") = ""
            dr.Item("L1(ｍ)") = Decimal.Zero
            dr.Item("L2(ｍ)") = Decimal.Zero
            dr.Item("L3(ｍ)") = Decimal.Zero
            dr.Item("L4(ｍ)") = Decimal.Zero
            dr.Item("L5(ｍ)") = Decimal.Zero
            dr.Item("L6(ｍ)") = Decimal.Zero
            dr.Item("L7(ｍ)") = Decimal.Zero
            dr.Item("e(ｍ)") = Decimal.Zero
            dr.Item("B1(ｍ)") = Decimal.Zero
            dr.Item("B2(ｍ)") = Decimal.Zero
            dr.Item("B3(ｍ)") = Decimal.Zero
            dr.Item("＊") = 1
            dr.Item("θ(°)") = 0
            dr.Item("θ(’)") = 0
            dr.Item("＃") = 0
            dr.Item("I1(kg)") = Decimal.Zero
            dr.Item("I2(kg)") = Decimal.Zero
            dr.Item("鉄塔～鉄塔") = ""
            dr.Item("H(ｍ)") = "0.0"
            dr.Item("S(ｍ)") = ""
            dr.Item("ControlCode") = Me._ControlCode
            dt.Rows.Add(dr)
        Next

    End Sub

    Private Sub btnRowInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowInsert.Click
        Dim maxCount As Integer = 999

        ' The insert position comes from the current row, so with no current row the insert is
        ' refused.
        If dgvTettou.Rows.Count >= maxCount Then
            MessageBoxCust.Show( _
                "登録可能な鉄塔数は【" & maxCount.ToString & " 基】までです。", _
                "行追加数の上限オーバー")
            Exit Sub
        ElseIf dgvTettou.CurrentRow Is Nothing Then
            MessageBoxCust.Show( _
                "挿入位置が不明です。レコードを選択して下さい。", "挿入位置不確定", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim dgr As DataGridViewRow = dgvTettou.CurrentRow
        Dim drv As DataRowView = CType(dgr.DataBoundItem, DataRowView)
        Dim dr As DataRow = drv.Row
        Dim dt As DataTable = Me._dtKinsen

        Dim dgrEdit As DataGridViewRow = Me.dgvJyuudan.CurrentRow
        Dim drvEdit As DataRowView = CType(dgrEdit.DataBoundItem, DataRowView)
        Dim drEdit As DataRow = drvEdit.Row
        Dim dtEdit As DataTable = Me._dtKinsenEdit
        Dim CRIndex As Integer
        CRIndex = Me.dgvTettou.CurrentRow.Index
        Dim irIndex As Integer

        ' InsertAt in both tables at this position puts the new row ahead of the current one.
        irIndex = dt.Rows.IndexOf(dr)

        Me.InsertRow(dt, irIndex)
        Me.InsertRow(dtEdit, irIndex)
        ' Renumbers from the new row downward and rebuilds span labels from it, since the new row
        ' and the row after it both have a new predecessor.
        Me.GyouNo(CRIndex, Me.dgvTettou, False)
        Me.TettouDecide2(CRIndex)
        Me.DgvFirstRowVisibleChange(Me.dgvJyuudan)

        dgvTettou.CurrentCell = dgvTettou.Item(dgvTettou.Columns("鉄塔番号").Index, _
                                CRIndex)
        Me.dgvTettou.Focus()
        Me.DgvCurrentCellColor(dgvTettou.CurrentCell)
    End Sub

    Private Sub InsertRow(ByVal dt As DataTable, _
                          Optional ByVal cRow As Integer = 0)
        ' No starts as the table position; GyouNo corrects it to grid index + 1 afterwards.
        Dim dr As DataRow = dt.NewRow
        dr.Item("No") = cRow
        dr.Item("鉄塔番号") = ""
        dr.Item("L1(ｍ)") = Decimal.Zero
        dr.Item("L2(ｍ)") = Decimal.Zero
        dr.Item("L3(ｍ)") = Decimal.Zero
        dr.Item("L4(ｍ)") = Decimal.Zero
        dr.Item("L5(ｍ)") = Decimal.Zero
        dr.Item("L6(ｍ)") = Decimal.Zero
        dr.Item("L7(ｍ)") = Decimal.Zero
        dr.Item("e(ｍ)") = Decimal.Zero
        dr.Item("B1(ｍ)") = Decimal.Zero
        dr.Item("B2(ｍ)") = Decimal.Zero
        dr.Item("B3(ｍ)") = Decimal.Zero
        dr.Item("＊") = 1
        dr.Item("θ(°)") = 0
        dr.Item("θ(’)") = 0
        dr.Item("＃") = 0
        dr.Item("I1(kg)") = Decimal.Zero
        dr.Item("I2(kg)") = Decimal.Zero
        dr.Item("鉄塔～鉄塔") = ""
        dr.Item("H(ｍ)") = "0.0"
        dr.Item("S(ｍ)") = ""
        dr.Item("ControlCode") = Me._ControlCode
        dt.Rows.InsertAt(dr, cRow)
    End Sub

#End Region

#Region " 全体チャック関連を行います。 "

    ''' <summary>
    ''' Runs the save checks in order and stops at the first failure, which has already shown its
    ''' message and focused the offending input. The order is: empty line name, line name used under
    ''' another ControlCode, blank tower number or missing curve, then missing S.
    ''' </summary>
    Private Function CheckBeforeUpdate() As Boolean
        '線路名が未入力である場合
        If Me.CheckLineNameNoInput = False Then
            Return False
            '線路名が重複している場合
        ElseIf Me.CheckLineNameDuplication = False Then
            Return False
            '鉄塔番号、カーブ方向が未入力の場合
        ElseIf Me.CheckTNBlankAndCurve = False Then
            Return False
            '縦断条件関連未入力
        ElseIf Me.CheckValueJyuudan = False Then
            Return False
        End If
        Return True
    End Function

    '全体チェック関連
    '鉄塔情報
    Private Function CheckTNBlankAndCurve() As Boolean
        '鉄塔番号未入力の場合
        For i As Integer = 0 To dgvTettou.RowCount - 1
            ' A blank 鉄塔番号 stops the check, and the message shows the row number counted from 1.
            If dgvTettou.Rows(i).Cells("鉄塔番号").Value.ToString = "" Then
                If dgvTettou.Enabled = True Then
                    dgvTettou.Focus()
                    dgvTettou.CurrentCell = dgvTettou.Item("鉄塔番号", i)
                End If

                MessageBoxCust.Show( _
                    "【" & (i + 1).ToString & "行目】の鉄塔番号が未入力です。", _
                    "鉄塔番号の未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False

                '角度が0の場合、カーブ方向を「―」に戻す
            ElseIf dgvTettou.Rows(i).Cells("θ(°)").Value.ToString = "0" AndAlso _
                    dgvTettou.Rows(i).Cells("θ(’)").Value.ToString = "0" Then

                ' With both angle parts 0, any chosen curve is reset to 0 rather than reported as
                ' an error.
                If dgvTettou.Rows(i).Cells("＃").Value.ToString <> "0" Then
                    dgvTettou.Rows(i).Cells("＃").Value = 0
                End If

                '角度があるのに、カーブ方向が選択されていない場合
            ElseIf dgvTettou.Rows(i).Cells("θ(°)").Value.ToString <> "0" OrElse _
                    dgvTettou.Rows(i).Cells("θ(’)").Value.ToString <> "0" Then

                ' Any non-zero angle needs a curve direction. For example θ(°) 0, θ(’) 30 with ＃ 0
                ' fails here, while ＃ 1 or 2 passes.
                If dgvTettou.Rows(i).Cells("＃").Value.ToString = "0" Then
                    If dgvTettou.Enabled = True Then
                        dgvTettou.Focus()
                        dgvTettou.CurrentCell = dgvTettou.Item("＃", i)
                    End If

                    MessageBoxCust.Show("【" & (i + 1).ToString & _
                                                "行目】のカーブ方向が未選択です。", _
                                                "カーブ方向の未選択", MessageBoxButtons.OK, _
                                                MessageBoxIcon.Information)
                    Return False
                End If
            End If
        Next i

        Return True
    End Function

    Private Function CheckLineNameNoInput() As Boolean
        ' Only the empty string fails this check; a name made of spaces passes.
        If Me.txtLineName.Text = "" Then
            Me.txtLineName.Focus()
            MessageBoxCust.Show( _
                "線路名が未入力です。線路名を入力してください。", _
                "線路名未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        Return True
    End Function


    Private Function CheckLineNameDuplication() As Boolean
        Dim dtm As DataTable = ModKinsen.DtMaster

        For i As Integer = 0 To dtm.Rows.Count - 1
            ' A matching name counts only under another ControlCode, so re-saving a line under its
            ' own name passes. ModKinsen.DtMaster must already hold the Master rows for this check
            ' to mean anything.
            If dtm.Rows(i).Item("LineName").ToString = Me.txtLineName.Text AndAlso _
                dtm.Rows(i).Item("ControlCode").ToString <> Me._ControlCode Then

                Me.txtLineName.Focus()

                MessageBoxCust.Show( _
                    "入力されている線路名は既に保存されています。" & Environment.NewLine & _
                    "異なる線路名を入力してください。", "線路名の重複", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Next
        Return True
    End Function

    '縦断条件関連
    Private Function CheckValueJyuudan() As Boolean
        For Each dgvr As DataGridViewRow In dgvJyuudan.Rows
            ' DataGridViewCell.Visible is False for cells in a hidden row, so the blank S of
            ' hidden row 0 is skipped. Any other blank S fails and is reported with a row number
            ' counted from 1.
            If dgvr.Cells("S(ｍ)").Visible = True AndAlso _
                dgvr.Cells("S(ｍ)").Value.ToString = "" Then

                Dim stRowCount As String = (dgvr.Index + 1).ToString

                If dgvJyuudan.Enabled = True Then
                    dgvJyuudan.Focus()
                    dgvJyuudan.CurrentCell = dgvJyuudan.Item("S(ｍ)", dgvr.Index)
                End If

                MessageBoxCust.Show("縦断条件の【" & stRowCount & "行目の「S(ｍ)」】に未入力の項目が存在します。", _
                            "データの未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Next
        Return True
    End Function


    '各項目エラーチェック、各入力チェック
    Private Function CheckTNoRepeat(ByVal e As DataGridViewCellValidatingEventArgs) As Boolean
        '未入力の場合、通過
        If e.FormattedValue.ToString = "" Then Return True
        ' Empty input passes here and is caught at save time by CheckTNBlankAndCurve. The
        ' converted entry is compared with the stored 鉄塔番号 of every other row, so typing 12 while
        ' row 4 already holds 12 fails.
        For cnt As Integer = 0 To dgvTettou.RowCount - 1
            If e.RowIndex <> cnt AndAlso _
                ModKinsen.NumHalfConvert(e.FormattedValue.ToString) = dgvTettou.Rows(cnt).Cells("鉄塔番号").Value.ToString Then
                MessageBoxCust.Show( _
                    "鉄塔番号【" & ModKinsen.NumHalfConvert(e.FormattedValue.ToString) & "】は既に存在します。", _
                    "鉄塔番号の重複", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Next
        Return True
    End Function

    '鉄塔番号に誤入力文字が含まれていないかのチェック
    Private Function CheckTNoValue(ByVal e As DataGridViewCellValidatingEventArgs) As Boolean
        Dim cha() As Char = e.FormattedValue.ToString.ToCharArray

        Dim strc As Char
        For Each strc In cha
            ' Only characters passing Char.IsDigit or Char.IsLetter, or equal to '-', are
            ' accepted. For example 12-A passes, while 12/A fails on the slash.
            If Not Char.IsDigit(strc) AndAlso _
                strc <> "-"c AndAlso Not Char.IsLetter(strc) Then
                MessageBoxCust.Show( _
                    "鉄塔番号には「数字」「ハイフン」「アルファベット」以外は使用できません。", _
                    "許容外文字の入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub dgvTettou_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTettou.CellValidating
        ' Skipped while rows are built, reset or deleted, so changes made by code are not checked.
        If Me.IsNewMaking = True OrElse Me.IsResetting = True OrElse Me.IsDeleting = True Then Exit Sub
        Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)
        Dim totalNG As Boolean = False

        ' Both tower-number checks run even when the first fails, so two messages can appear for
        ' one entry.
        If dgv.Columns("鉄塔番号") Is dgv.Columns(e.ColumnIndex) Then
            If Not Me.CheckTNoRepeat(e) Then
                totalNG = True
            End If

            If Not Me.CheckTNoValue(e) Then
                totalNG = True
            End If

        ElseIf dgv.Columns("L1(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            ' Allowed ranges by column: L1, L2, L3, L6 and L7 0.0–40.0; L4 0.0–200.0; L5
            ' 0.0–100.0; e -9.0–9.0; B1 to B3 0.0–70.0; I1 and I2 0.0–8000.0. The θ parts use 0–99
            ' and 0–59, with the last argument True.
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0.0", "40.0", False)

        ElseIf dgv.Columns("L2(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0.0", "40.0", False)

        ElseIf dgv.Columns("L3(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0.0", "40.0", False)

        ElseIf dgv.Columns("L4(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0.0", "200.0", False)

        ElseIf dgv.Columns("L5(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0.0", "100.0", False)

        ElseIf dgv.Columns("L6(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0.0", "40.0", False)

        ElseIf dgv.Columns("L7(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0.0", "40.0", False)

        ElseIf dgv.Columns("e(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "-9.0", "9.0", False)

        ElseIf dgv.Columns("B1(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0.0", "70.0", False)

        ElseIf dgv.Columns("B2(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0.0", "70.0", False)

        ElseIf dgv.Columns("B3(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0.0", "70.0", False)

        ElseIf dgv.Columns("θ(°)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0", "99", True)

        ElseIf dgv.Columns("θ(’)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0", "59", True)

        ElseIf dgv.Columns("I1(kg)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0.0", "8000.0", False)

        ElseIf dgv.Columns("I2(kg)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "0.0", "8000.0", False)
        End If

        'フラグが立った場合、文字列を元に戻す
        If totalNG = True Then
            ' Besides restoring the previous value, e.Cancel keeps the focus in the rejected cell.
            dgv.CancelEdit()
            e.Cancel = True
        End If
    End Sub

    Private Sub dgvTettou_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTettou.CellEndEdit
        Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)
        Dim dgvr As DataGridViewRow = dgv.Rows(e.RowIndex)
        Dim drv As DataRowView = CType(dgvr.DataBoundItem, DataRowView)
        Dim dr As DataRow = drv.Row

        Dim canC As Boolean   '数値への変換ができるか否か
        ' Normalises the committed value into the bound _dtKinsen row. A blank cell is parsed as
        ' 0, so every branch below has a number to work with.
        Dim snum As String = ModKinsen.NumHalfConvert( _
                        dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString)
        '空白の場合、数値へ変換できないので
        '数値変換を行う時は”0(ゼロ)”にする。
        If snum = "" Then
            snum = "0"
        End If

        Dim decNum As Decimal
        canC = Decimal.TryParse(snum, decNum)

        '鉄塔番号の場合
        If dgv.Columns(e.ColumnIndex) Is dgv.Columns("鉄塔番号") Then
            ' A tower-number change renames this row's span and every later span through
            ' TettouDecide2.
            dr.Item("鉄塔番号") = ModKinsen.NumHalfConvert( _
                        dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString)

            Me.TettouDecide2(e.RowIndex)

        ElseIf canC = True Then
            If dgv.Columns(e.ColumnIndex) Is dgv.Columns("L1(ｍ)") Then
                ' Lengths and weights are stored through ModKinsen.MyRoundDown with one decimal
                ' and formatted "0.0", so an entry of 12 is stored as "12.0".
                dr.Item("L1(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")

            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("L2(ｍ)") Then
                dr.Item("L2(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("L3(ｍ)") Then
                dr.Item("L3(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("L4(ｍ)") Then
                dr.Item("L4(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")

            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("L5(ｍ)") Then
                dr.Item("L5(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")

            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("L6(ｍ)") Then
                dr.Item("L6(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("L7(ｍ)") Then
                dr.Item("L7(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("e(ｍ)") Then
                dr.Item("e(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("B1(ｍ)") Then
                dr.Item("B1(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("B2(ｍ)") Then
                dr.Item("B2(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("B3(ｍ)") Then
                dr.Item("B3(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex).DataPropertyName = _
                    dgv.Columns("＊").DataPropertyName Then
                '鉄搭情報の碍子が”０（懸垂）”の場合、 I1(kg),I2(kg)をゼロへ変更
                'readonlyを設定
                If decNum = 0 Then
                    ' ＊ is matched by DataPropertyName because the hidden text column and the
                    ' combo share it. A value of 0 zeroes I1 and I2 and locks them; a value of 1
                    ' unlocks them, as DgvRowStateColor does after a load.
                    dgv.Item("I1(kg)", e.RowIndex).Value = 0
                    dgv.Item("I2(kg)", e.RowIndex).Value = 0
                    dgv.Rows(e.RowIndex).Cells("I1(kg)").ReadOnly = True
                    dgv.Rows(e.RowIndex).Cells("I2(kg)").ReadOnly = True
                    dgv.Rows(e.RowIndex).Cells("I1(kg)").Style.BackColor = Color.Silver
                    dgv.Rows(e.RowIndex).Cells("I2(kg)").Style.BackColor = Color.Silver
                ElseIf decNum = 1 Then
                    dgv.Rows(e.RowIndex).Cells("I1(kg)").ReadOnly = False
                    dgv.Rows(e.RowIndex).Cells("I2(kg)").ReadOnly = False
                    dgv.Rows(e.RowIndex).Cells("I1(kg)").Style.BackColor = Color.White
                    dgv.Rows(e.RowIndex).Cells("I2(kg)").Style.BackColor = Color.White
                End If
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("θ(°)") Then
                ' The θ parts are stored as whole numbers taken from the parsed value.
                dr.Item("θ(°)") = ModKinsen.NumHalfConvert(decNum.ToString)

            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("θ(’)") Then
                dr.Item("θ(’)") = ModKinsen.NumHalfConvert(decNum.ToString)

            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("I1(kg)") Then
                dr.Item("I1(kg)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")

            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("I2(kg)") Then
                dr.Item("I2(kg)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")
            End If
        End If
    End Sub

    Private Sub dgvJyuudan_CellValueChanged(ByVal sender As Object, _
                                          ByVal e As DataGridViewCellEventArgs) _
                                          Handles dgvJyuudan.CellValueChanged

        ' An emptied H cell is refilled with "0.0". The RowIndex < 0 test excludes header
        ' notifications.
        If Me.IsNewMaking = True OrElse Me.IsResetting = True OrElse _
            Me.IsDeleting = True OrElse e.RowIndex < 0 Then Exit Sub

        Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)
        Dim dgc As DataGridViewCell = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex)

        If dgv.Columns("H(ｍ)") Is dgv.Columns(e.ColumnIndex) AndAlso dgc.Value.ToString = "" Then
            dgc.Value = "0.0"
        End If
    End Sub

    Private Sub dgvJyuudan_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvJyuudan.CellValidating
        Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)
        ' Skipped while dgvJyuudan is disabled, that is, during tower editing.
        If dgv.Enabled = False Then Exit Sub
        Dim dgvr As DataGridViewRow = dgvTettou.Rows(e.RowIndex)
        Dim drv As DataRowView = CType(dgvr.DataBoundItem, DataRowView)
        Dim dr As DataRow = drv.Row

        Dim totalNG As Boolean = False

        ' S must lie in 10.0–2000.0 and H in -500.0–500.0.
        If dgv.Columns("H(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "-500.0", "500.0", False)
        ElseIf dgv.Columns("S(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
            totalNG = Not ModKinsen.CheckValueScope(ModKinsen.NumHalfConvert(e.FormattedValue.ToString), "10.0", "2000.0", False)
        End If

        If totalNG = True Then
            dgv.CancelEdit()
            e.Cancel = True
        End If
    End Sub

    Private Sub dgvJyuudan_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJyuudan.CellEndEdit
        Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)
        Dim dgvr As DataGridViewRow = dgv.Rows(e.RowIndex)
        Dim drv As DataRowView = CType(dgvr.DataBoundItem, DataRowView)
        Dim dr As DataRow = drv.Row

        ' The _dtKinsen row at the same index is fetched too, because only _dtKinsen is saved, so
        ' S and H edited here must be copied into it.
        Dim dgvrT As DataGridViewRow = dgvTettou.Rows(e.RowIndex)
        Dim drvT As DataRowView = CType(dgvrT.DataBoundItem, DataRowView)
        Dim drT As DataRow = drvT.Row

        Dim canC As Boolean
        ' An empty S is left unparsed so it stays blank and CheckValueJyuudan can report it. H is
        ' written whenever ModKinsen.NumberOf accepts its text.
        If dgv.Columns(e.ColumnIndex) Is dgv.Columns("S(ｍ)") Then
            If ModKinsen.NumHalfConvert(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString()) = "" Then
                canC = False
            Else
                canC = ModKinsen.NumberOf(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString(), False)
            End If
        ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("H(ｍ)") Then
            canC = ModKinsen.NumberOf(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString(), False)
        End If


        If canC = True Then
            ' Both tables receive the same one-decimal text, so 350 becomes "350.0" in each.
            Dim decNum As Decimal = Decimal.Parse(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString())

            If dgv.Columns(e.ColumnIndex) Is dgv.Columns("H(ｍ)") Then
                dr.Item("H(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")
                drT.Item("H(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, False, "").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("S(ｍ)") Then
                dr.Item("S(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, True, "小数点以下は1桁までです。").ToString("0.0")
                drT.Item("S(ｍ)") = _
                    ModKinsen.MyRoundDown(decNum, 1, False, "").ToString("0.0")
            End If
        End If
    End Sub

#End Region

#Region " 鉄塔情報の決定及び変更を行います。 "

    ''' <summary>
    ''' Switches from tower editing to span editing once the tower-number and curve check passes.
    ''' dgvTettou scrolls to its top, Panel1 is disabled and Panel2 enabled, the colours swap, and
    ''' dgvJyuudan starts at row 1. S and H are not checked until save.
    ''' </summary>
    Private Sub btnDecide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecide.Click
        'チェックで１件でもエラーがあったら
        'このメソッドを終了する。
        If Me.CheckTNBlankAndCurve = False Then Exit Sub

        Me.dgvTettou.FirstDisplayedScrollingRowIndex = 0

        Me.spcEnsen.Panel1.Enabled = False
        Me.spcEnsen.Panel2.Enabled = True

        DgvSetting(dgvJyuudan)
        Me.DgvJyuudanSetting()
        Me.DgvBackGraundColor(Me.dgvTettou, False)
        Me.DgvBackGraundColor(Me.dgvJyuudan, True)

        Me.txtLineName.TabStop = False

        Me.dgvJyuudan.CurrentCell = Me.dgvJyuudan.Item("S(ｍ)", 1)
        Me.dgvJyuudan.Select()
    End Sub

    '鉄塔～鉄塔の決定作業を行う
    Private Sub TettouDecide()
        If Me.DRowState() = False Then Exit Sub
        Dim newArrayL As New ArrayList

        For i As Integer = 0 To _dtKinsen.Rows.Count - 1
            If _dtKinsen.Rows(i).RowState <> DataRowState.Deleted Then
                newArrayL.Add(i)
            End If
        Next

        For i As Integer = 0 To newArrayL.Count - 1
            _dtKinsen.Rows(System.Convert.ToInt32(newArrayL.Item(i + 1)))("鉄塔～鉄塔") = _
                _dtKinsen.Rows(System.Convert.ToInt32(newArrayL.Item(i)))("鉄塔番号").ToString & _
                "～" & _dtKinsen.Rows(System.Convert.ToInt32(newArrayL.Item(i + 1)))("鉄塔番号").ToString
            _dtKinsenEdit.Rows(System.Convert.ToInt32(newArrayL.Item(i + 1)))("鉄塔～鉄塔") = _
                _dtKinsenEdit.Rows(System.Convert.ToInt32(newArrayL.Item(i)))("鉄塔番号").ToString & _
                "～" & _dtKinsenEdit.Rows(System.Convert.ToInt32(newArrayL.Item(i + 1)))("鉄塔番号").ToString
        Next
    End Sub
    '鉄塔～鉄塔の決定作業
    Private Sub TettouDecide2(ByVal cRIndex As Integer)
        ' Rebuilds 鉄塔～鉄塔 from row cRIndex to the end in both tables as the previous row's 鉄塔番号,
        ' "～", then this row's number, reading the numbers from dgvTettou. For example, tower
        ' numbers 5 and 6A in rows 2 and 3 give row 3 the label 5～6A. Nothing happens while
        ' DRowState reports no changes.
        If Me.DRowState() = False Then Exit Sub

        With Me.dgvTettou
            ' When cRIndex is past the last row, as after deleting the last row, the loop does not
            ' run.
            For cnt As Integer = cRIndex To .Rows.Count - 1
                ' Row 0 has no predecessor, so its dgvJyuudan row gets an empty label, an empty S
                ' and H "0.0".
                If cnt = 0 Then
                    Dim drJ As DataRow = CType(Me.dgvJyuudan.Rows(cnt).DataBoundItem, DataRowView).Row
                    drJ("鉄塔～鉄塔") = ""
                    drJ("S(ｍ)") = ""
                    drJ("H(ｍ)") = "0.0"
                Else
                    CType(Me.dgvTettou.Rows(cnt).DataBoundItem, DataRowView).Row("鉄塔～鉄塔") = _
                        CType(Me.dgvTettou.Rows(cnt - 1).DataBoundItem, DataRowView).Row("鉄塔番号").ToString & _
                        "～" & CType(Me.dgvTettou.Rows(cnt).DataBoundItem, DataRowView).Row("鉄塔番号").ToString
                    CType(Me.dgvJyuudan.Rows(cnt).DataBoundItem, DataRowView).Row("鉄塔～鉄塔") = _
                        CType(Me.dgvTettou.Rows(cnt - 1).DataBoundItem, DataRowView).Row("鉄塔番号").ToString & _
                        "～" & CType(Me.dgvTettou.Rows(cnt).DataBoundItem, DataRowView).Row("鉄塔番号").ToString
                End If
            Next
        End With

    End Sub

    Private Sub btnTettouTwSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTettouTwSet.Click
        ' Reverses btnDecide: dgvJyuudan scrolls to row 1, Panel1 is enabled and Panel2 disabled,
        ' the colours swap back, and editing restarts at the first tower number.
        Me.dgvJyuudan.FirstDisplayedScrollingRowIndex = 1

        Me.spcEnsen.Panel1.Enabled = True
        Me.spcEnsen.Panel2.Enabled = False

        Me.DgvBackGraundColor(Me.dgvTettou, True)
        Me.DgvBackGraundColor(Me.dgvJyuudan, False)

        Me.txtLineName.TabStop = True

        Me.dgvTettou.CurrentCell = Me.dgvTettou.Item("鉄塔番号", 0)
        Me.dgvTettou.Select()
    End Sub

    Private Sub spcEnsen_SplitterMoving(ByVal sender As System.Object, ByVal e As System.Windows.Forms.SplitterCancelEventArgs) Handles spcEnsen.SplitterMoving
        ' Every drag is cancelled, so the splitter stays where the Load handler placed it.
        e.Cancel = True
    End Sub

#End Region

#Region " 更新処理を行います。 "

    Private Sub StringCheck(ByVal textBox As TextBox_Cust)
        Dim strc() As Char = textBox.Text.ToCharArray
        Dim strc1 As Char
        For Each strc1 In strc
            If Not Char.IsDigit(strc1) AndAlso strc1 <> "-"c Then
                textBox.Clear()
                Exit For
            End If
        Next
    End Sub

#Region " DataBase登録処理  "


    Private Sub btnEntry_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEntry.Click
        Me.DataUpdate()
    End Sub

    Private Function DRowState() As Boolean
        ' True when the line name differs from the saved one or any _dtKinsen row is not
        ' Unchanged. _dtKinsenEdit is not consulted, since its S and H edits are mirrored into
        ' _dtKinsen. EndEdit first commits pending edits so that their RowState is current.
        Dim retuB As Boolean = False

        If Me.txtLineName.Text <> Me._LineName Then
            retuB = True
        End If

        For Each datR As DataRow In Me._dtKinsen.Rows
            datR.EndEdit()
            If datR.RowState <> DataRowState.Unchanged Then
                retuB = True
                Exit For
            End If
        Next
        Return retuB
    End Function

    Private Function DRowState2() As Integer()
        ' Counts changes by kind: index 0 is 1 when the line name changed, index 1 counts Added
        ' rows, 2 Modified rows and 3 Deleted rows. One added and two deleted towers with the name
        ' unchanged give {0, 1, 0, 2}.
        Dim outN(3) As Integer

        If Me.txtLineName.Text <> Me._LineName Then
            outN(0) = 1
        End If

        For Each datR As DataRow In Me._dtKinsen.Rows
            datR.EndEdit()
            If datR.RowState = DataRowState.Unchanged Then
                Continue For
            ElseIf datR.RowState = DataRowState.Added Then
                outN(1) += 1
            ElseIf datR.RowState = DataRowState.Modified Then
                outN(2) += 1
            ElseIf datR.RowState = DataRowState.Deleted Then
                outN(3) += 1
            End If
        Next

        Return outN
    End Function

    Private Function DataUpdate(Optional ByVal dlgMsg As Boolean = True) As Boolean
        ' With nothing to save it returns True, optionally after saying so, so that btnPrint can
        ' go on to print.
        If Me.DRowState() = False Then
            If dlgMsg = True Then
                MessageBoxCust.Show("保存するデータはありません。", "保存不要", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return True
        End If

        '保存処理前の確認、存在確認等を行う
        If Me.CheckBeforeUpdate = False Then
            Return False
        End If

        ' dlgMsg False, as passed by btnPrint, skips both the confirmation and the final success
        ' message.
        Dim msRe As DialogResult = DialogResult.Yes
        If dlgMsg = True Then
            msRe = MessageBoxCust.Show( _
                    "保存処理を行いますか？", "データの保存", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button2)
        End If

        If msRe = DialogResult.Yes Then
            Dim myCon As New System.Data.OleDb.OleDbConnection
            myCon.ConnectionString = ModKinsen.CnName

            Dim cmd As New System.Data.OleDb.OleDbCommand
            Dim tran As System.Data.OleDb.OleDbTransaction
            Try
                ' The transaction begun here is ended in DataUpdate2, by commit or rollback; the
                ' connection is closed afterwards either way.
                myCon.Open()
                tran = myCon.BeginTransaction
            Catch ex As Exception
                MessageBoxCust.Show("接続に失敗しました。", "接続エラー", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)

                myCon.Close()
                myCon.Dispose()
                cmd.Dispose()
                Return False
            End Try
            cmd.Connection = myCon
            cmd.Transaction = tran

            Dim saved As Boolean = Me.DataUpdate2(cmd, dlgMsg)

            myCon.Close()
            myCon.Dispose()
            cmd.Dispose()
            tran.Dispose()
            Return saved
        End If
        ' Returned when the user declines the confirmation.
        Return False

    End Function

    Private Function DataUpdate2(ByRef cmd As System.Data.OleDb.OleDbCommand, _
                                 Optional ByVal dlgMsg As Boolean = True) As Boolean
        Try
            ' Runs one statement per _dtKinsen row. Unchanged rows get an empty SQL string and are
            ' skipped.
            For Each dRow As DataRow In Me._dtKinsen.Rows
                cmd.CommandText = Me.MakeSQL(dRow, cmd)

                If cmd.CommandText <> "" Then
                    cmd.ExecuteNonQuery()
                End If
            Next
            ' The Master statement binds by position, so @LineName must be added before
            ' @ControlCode, the order both statements from MakeSQLMaster use.
            cmd.Parameters.Clear()

            cmd.Parameters.Add("@LineName", System.Data.OleDb.OleDbType.WChar)
            cmd.Parameters.Add("@ControlCode", System.Data.OleDb.OleDbType.WChar)

            cmd.Parameters("@LineName").Value = txtLineName.Text
            cmd.Parameters("@ControlCode").Value = Me._ControlCode
            cmd.CommandText = Me.MakeSQLMaster

            cmd.ExecuteNonQuery()

            ' Commits only after all row statements and the Master write succeed. Any exception
            ' goes to Rollback and leaves the tables' row states as they were, so the save can be
            ' tried again.
            cmd.Transaction.Commit()

            ' AcceptChanges drops Deleted rows and marks the rest Unchanged, so DRowState is False
            ' right after the save.
            Me._dtKinsen.AcceptChanges()
            Me._dtKinsenEdit.AcceptChanges()

            Me._LineName = Me.txtLineName.Text
            Me.DgvFirstRowVisibleChange(Me.dgvJyuudan)
        Catch ex As Exception
            cmd.Transaction.Rollback()

            MessageBoxCust.Show("保存処理に失敗しました。ロールバックが実行されます。" & _
                Environment.NewLine & Environment.NewLine & ex.Message, _
                "保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

        ' The owner must be a FrmKinsenTop; its lbxLineName list is refreshed through
        ' ModKinsen.ReadMasterTable.
        Dim frmT As FrmKinsenTop = CType(Me.Owner, FrmKinsenTop)
        Call ModKinsen.ReadMasterTable(frmT.lbxLineName)
        Me.DataReload()
        Me._reNew = DialogResult.Yes
        ' From here on MakeSQLMaster issues an UPDATE, since the Master row now exists.
        Me._NewData = False

        If dlgMsg = True Then
            MessageBoxCust.Show("保存が完了しました。", "保存成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return True

    End Function

    Private Sub DataReload()
        ' Re-reads the saved rows, which now carry database Keys, and returns the form to
        ' tower-editing mode.
        If Me.SelectDataRead() = False Then Exit Sub

        ' On a first save _NewData is still True during this reload, so DgvTettouSetting did not
        ' hide Key; both grids hide it here.
        Me.dgvTettou.Columns("Key").Visible = False
        Me.dgvJyuudan.Columns("Key").Visible = False

        Me.spcEnsen.Panel1.Enabled = True
        Me.spcEnsen.Panel2.Enabled = False

        Me.DgvBackGraundColor(dgvTettou, True)
        Me.DgvBackGraundColor(dgvJyuudan, False)

        Me.txtLineName.TabStop = True
    End Sub

    Private Function MakeSQL(ByVal row As DataRow, ByVal cmd As System.Data.OleDb.OleDbCommand) As String
        ' Returns the statement for one row and fills cmd's parameters in placeholder order,
        ' because OleDb binds ? placeholders by position. Deleted rows get a DELETE by Key,
        ' Modified rows an UPDATE of 22 columns by Key, Added rows an INSERT of 23 columns with
        ' ControlCode last, and Unchanged rows an empty string.
        Dim makeS As String = ""

        ' Commits any pending edit so the RowState tested below is final.
        row.EndEdit()
        cmd.Parameters.Clear()

        If row.RowState = DataRowState.Deleted Then
            '鉄塔情報から削除された場合
            makeS = "DELETE FROM KinsenSekou"

            makeS &= " WHERE [Key] = ?"
            ' The current values of a Deleted row cannot be read, so its Key comes from the
            ' Original version.
            cmd.Parameters.AddWithValue("@Key", row.Item("Key", DataRowVersion.Original))

        ElseIf row.RowState = DataRowState.Modified Then
            '鉄塔情報から変更
            makeS = "UPDATE KinsenSekou SET"

            makeS &= " [No] = ?,"
            makeS &= " [TettouNo] = ?,"
            makeS &= " [L1] = ?,"
            makeS &= " [L2] = ?,"
            makeS &= " [L3] = ?,"
            makeS &= " [L4] = ?,"
            makeS &= " [L5] = ?,"
            makeS &= " [L6] = ?,"
            makeS &= " [L7] = ?,"
            makeS &= " [e] = ?,"
            makeS &= " [B1] = ?,"
            makeS &= " [B2] = ?,"
            makeS &= " [B3] = ?,"
            makeS &= " [gaishi] = ?,"
            makeS &= " [Shita1] = ?,"
            makeS &= " [Shita2] = ?,"
            makeS &= " [curve] = ?,"
            makeS &= " [I1] = ?,"
            makeS &= " [I2] = ?,"
            makeS &= " [NoToNo] = ?,"
            makeS &= " [S] = ?,"
            makeS &= " [H] = ?"

            makeS &= " WHERE [Key] = ?"

            Me.AddRowParameters(cmd, row)
            ' Key follows the 22 values from AddRowParameters, matching the WHERE placeholder at
            ' the end of the statement.
            cmd.Parameters.AddWithValue("@Key", row.Item("Key"))

        ElseIf row.RowState = DataRowState.Added Then
            '鉄塔情報へ追加
            makeS = "INSERT INTO KinsenSekou([No], [TettouNo], [L1], [L2], [L3], [L4], [L5], [L6], [L7], [e], [B1], [B2], [B3], [gaishi], [Shita1], [Shita2],"
            makeS &= " [curve], [I1], [I2], [NoToNo], [S], [H], [ControlCode])"
            makeS &= " VALUES("
            makeS &= "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"
            makeS &= ")"

            Me.AddRowParameters(cmd, row)
            ' ControlCode is the 23rd value, matching the last column of the INSERT list.
            cmd.Parameters.AddWithValue("@ControlCode", row.Item("ControlCode").ToString)
        End If

        Return makeS
    End Function

    '鉄塔情報の各項目をパラメータとして設定する
    Private Sub AddRowParameters(ByVal cmd As System.Data.OleDb.OleDbCommand, ByVal row As DataRow)
        ' Adds 22 values in the order shared by the UPDATE SET list and the INSERT column list:
        ' No, then the 21 columns below, each passed as text. Names play no part in binding, so
        ' every one can be "@p", but reordering this array shifts columns in both statements.
        cmd.Parameters.AddWithValue("@No", row.Item("No"))
        For Each clmName As String In New String() {"鉄塔番号", "L1(ｍ)", "L2(ｍ)", "L3(ｍ)", "L4(ｍ)", _
                                                     "L5(ｍ)", "L6(ｍ)", "L7(ｍ)", "e(ｍ)", "B1(ｍ)", _
                                                     "B2(ｍ)", "B3(ｍ)", "＊", "θ(°)", "θ(’)", "＃", _
                                                     "I1(kg)", "I2(kg)", "鉄塔～鉄塔", "S(ｍ)", "H(ｍ)"}
            cmd.Parameters.AddWithValue("@p", row.Item(clmName).ToString)
        Next
    End Sub

    Private Function MakeSQLMaster() As String
        Dim MakeS As String = ""

        ' New lines insert a Master row, while existing lines are renamed by ControlCode. In both
        ' statements @LineName comes before @ControlCode, matching the order DataUpdate2 adds
        ' them.
        If Me._NewData = True Then
            MakeS = "INSERT INTO Master([LineName], [ControlCode]) VALUES(@LineName, @ControlCode)"
        Else
            MakeS = "UPDATE Master SET [LineName] = @LineName WHERE [ControlCode] = @ControlCode"
        End If

        Return MakeS
    End Function

#End Region


    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim msgRe As DialogResult

        ' The added/deleted check runs only while Panel1 is enabled. For example, one added and
        ' one deleted tower show the combined message and stop printing.
        If Me.spcEnsen.Panel1.Enabled = True Then
            Dim dRe As Integer() = Me.DRowState2()
            If dRe(1) > 0 AndAlso dRe(3) > 0 Then
                MessageBoxCust.Show( _
                    "鉄塔の追加と削除が行われています。鉄塔情報を確定して、" & Environment.NewLine & _
                    "縦断条件を入力してから印刷を行ってください。", _
                    "鉄塔が追加、削除されています", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            ElseIf dRe(1) > 0 Then
                MessageBoxCust.Show( _
                    "鉄塔の追加が行われています。鉄塔情報を確定して、" & Environment.NewLine & _
                    "縦断条件を入力してから印刷を行ってください。", _
                    "鉄塔が追加されています", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            ElseIf dRe(3) > 0 Then
                MessageBoxCust.Show( _
                    "鉄塔の削除が行われています。鉄塔情報を確定して、" & Environment.NewLine & _
                    "縦断条件を確認してから印刷を行ってください。", _
                    "鉄塔が削除されています", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If

        msgRe = MessageBoxCust.Show( _
            "印刷を開始する場合、保存されていないデータは自動的に保存されます。" & Environment.NewLine & _
            "印刷を開始してもよろしいですか？", _
            "印刷の開始", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
            MessageBoxDefaultButton.Button2)
        If msgRe = Windows.Forms.DialogResult.Yes Then
            ' Unsaved data is saved first without any dialogs, and a failed check or save stops
            ' printing.
            If Me.DataUpdate(False) = False Then
                Exit Sub
            End If

            Me.Print()
        End If
    End Sub
#End Region

    Private Function Print() As Boolean
        ' FrmReport receives _dtKinsen, the saved line name and TettouCount, is shown modally and
        ' is disposed afterwards. Any exception while showing it is reported in a message box.
        Dim frm As New FrmReport(Me._dtKinsen, Me.LineName, Me.TettouCount)
        Try
            frm.ShowInTaskbar = False
            frm.ShowDialog(Me)
        Catch ex As Exception
            MessageBoxCust.Show(ex.Message)
        Finally
            frm.Dispose()
        End Try
    End Function

    Private Sub btnJyoukenZu01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJyoukenZu01.Click
        ' A new DlgTettouJyoukenZu is shown modelessly only while DlgTettouJyoukenZu.OpenUp is
        ' False.
        If DlgTettouJyoukenZu.OpenUp = False Then
            Dim dlg As New DlgTettouJyoukenZu
            dlg.ShowInTaskbar = False
            dlg.Show(Me)

        End If
    End Sub

    Private Sub txtLineName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtLineName.Validating
        ' The limit is 60 as counted by Gslsn08.Sys.Str.StringByteReturn; above it, e.Cancel keeps
        ' the focus in the box.
        If Gslsn08.Sys.Str.StringByteReturn(txtLineName.Text) > 60 Then
            MessageBoxCust.Show( _
                "半角60文字以内で入力してください。", "文字数オーバー", _
                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True
        End If
    End Sub

    Private Sub btnKinsenView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKinsenView.Click
        ' Shown modelessly with this form as owner; it is disposed here only if Show throws.
        Dim frm As New FrmDtKinsenView
        Try
            frm.ShowInTaskbar = False
            frm.Show(Me)
        Catch ex As Exception
            frm.Dispose()
        End Try
    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click

    End Sub
End Class
