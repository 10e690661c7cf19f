' Displays the towers and spans of the line selected in a caller-supplied master binding source,
' in two grids that share the caller's dataset. The constructor rebinds the tower and span sources
' to the master table's first child relation. It also shows the line-name edit group only for
' Import. Load attaches the grids, hides the last tower row and titles the form from the master's
' current row. A position change in either source is copied into the other, shifted by one when
' the span list is on its last row, and both grids paint cells without the selection background.
Imports PritaNex
Public Class FrmEnsenLineView
#Region "フィールド"
    Private _IsFormLoading As Boolean = False
    ''' <summary>
    ''' Set only in the constructor; it chooses which typed master row is cast when building the
    ''' title and whether name editing is offered.
    ''' </summary>
    Private _FormLoadType As LoadType
#End Region
#Region "列挙型"
    ''' <summary>
    ''' A value other than these two matches no branch, so the edit group keeps its designer
    ''' visibility and the title is never set.
    ''' </summary>
    Public Enum LoadType
        [Export]        'エクスポート用の設定
        [Import] = 10    'インポート用の設定（10以降を設定可能としてます）
    End Enum
#End Region
#Region "プロパティ"
    ''' <summary>
    ''' フォームの読込中かどうか 
    ''' </summary>
    Private ReadOnly Property IsFormLoading() As Boolean
        Get
            Return _IsFormLoading
        End Get
    End Property
    ''' <summary>
    ''' フォームの読込タイプを取得する
    ''' </summary>
    Private ReadOnly Property FormLoadType() As LoadType
        Get
            Return _FormLoadType
        End Get
    End Property
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' bsMaster.List must be a DataView whose table has at least one child relation, otherwise the
    ''' cast or ChildRelations(0) throws here.
    ''' </summary>
    Public Sub New(ByVal ds As dsDataMainte, ByVal bsMaster As BindingSource, ByVal bsTettou As BindingSource, ByVal bsJyuudan As BindingSource, _
                   ByVal type As LoadType, _
                   ByVal icon As System.Drawing.Icon)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Icon = icon

        Me._FormLoadType = type

        Me.dsDataMainte = ds

        bsEnsenSekouMaster = bsMaster

        bsEnsenSekouTettou = bsTettou

        bsEnsenSekouJyuudan = bsJyuudan
        ' Mono drops the relation of a binding source bound to another one while the caller's form
        ' is being initialised; both lists take the master's relation to its towers again.
        bsEnsenSekouTettou.DataMember = CType(bsMaster.List, DataView).Table.ChildRelations(0).RelationName
        ' The span source uses the same relation name as the towers, so both lists follow the
        ' master's current row.
        bsEnsenSekouJyuudan.DataMember = bsEnsenSekouTettou.DataMember
        If Me.FormLoadType = FrmEnsenLineView.LoadType.Import Then
            Me.gpbLineNameEdit.Visible = True
        ElseIf Me.FormLoadType = FrmEnsenLineView.LoadType.Export Then
            Me.gpbLineNameEdit.Visible = False

        End If
    End Sub
#End Region
#Region "イベント"
    Private Sub FrmEnsenLineView_load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        '初期設定中のフラグをTrue
        Me._IsFormLoading = True
        Me.dgvTettou.DataSource = bsEnsenSekouTettou
        Me.dgvJyuudan.DataSource = bsEnsenSekouJyuudan
        ' Only done when the tower grid has more than one row, because the row holding the current
        ' position cannot be hidden; the ListChanged handler checks RowCount too.
        If dgvTettou.RowCount > 1 Then
            Me.dgvTettou.Rows(dgvTettou.RowCount - 1).Visible = False
        End If
        '編集状態に応じた初期表示を行う。
        Select Case Me.FormLoadType
            Case LoadType.Export
                ' The master's Current must be a DataRowView over this typed row; DirectCast
                ' throws otherwise, and Import expects the import table's row type instead.
                Dim drv1 As dsDataMainte.EnsenSekouMasterRow = DirectCast(Me.bsEnsenSekouMaster.Current, DataRowView).Row
                Me.Text = "線路名【" & drv1.LineName & "】の情報を表示しています。"
            Case LoadType.Import
                Dim drv1 As dsDataMainte.EnsenSekouMasterImportRow = DirectCast(Me.bsEnsenSekouMaster.Current, DataRowView).Row
                Me.Text = "線路名【" & drv1.LineName & "】の情報を表示しています。"
        End Select


        Me._IsFormLoading = False
    End Sub
    Private Sub bsEnsenSekou_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsEnsenSekouTettou.ListChanged
        If dgvTettou.RowCount > 0 Then
            '編集状態に応じた初期表示を行う。
            Select Case Me.FormLoadType
                Case LoadType.Export
                    Dim drv1 As dsDataMainte.EnsenSekouMasterRow = DirectCast(Me.bsEnsenSekouMaster.Current, DataRowView).Row
                    Me.Text = "線路名【" & drv1.LineName & "】の情報を表示しています。"
                Case LoadType.Import
                    Dim drv1 As dsDataMainte.EnsenSekouMasterImportRow = DirectCast(Me.bsEnsenSekouMaster.Current, DataRowView).Row
                    Me.Text = "線路名【" & drv1.LineName & "】の情報を表示しています。"
            End Select
            If dgvTettou.RowCount > 1 Then
                ' The first row is made current before hiding, so the last row is not the current
                ' one when it is hidden.
                dgvTettou.CurrentCell = dgvTettou.Rows(0).Cells(Me.clmTettouNo.Name)
                Me.dgvTettou.Rows(dgvTettou.RowCount - 1).Visible = False
            End If
        End If


    End Sub
    Private Sub bsEnsenSekouTettou_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles bsEnsenSekouJyuudan.PositionChanged, bsEnsenSekouTettou.PositionChanged
        Dim Sender2 As BindingSource = DirectCast(sender, BindingSource)
        If Sender2.Equals(Me.bsEnsenSekouTettou) Then
            ' The span source follows the towers except in one case: the span list sits on its
            ' last row and the tower sits one above it. For example, with 5 spans, span position 4
            ' and tower position 3, the spans stay on 4, so the tower change made in the other
            ' branch does not pull them back.
            If Not (bsEnsenSekouJyuudan.Count - 1 = bsEnsenSekouJyuudan.Position AndAlso Me.bsEnsenSekouTettou.Position = bsEnsenSekouJyuudan.Position - 1) Then
                Me.bsEnsenSekouJyuudan.Position = Me.bsEnsenSekouTettou.Position
            End If
        ElseIf Sender2.Equals(Me.bsEnsenSekouJyuudan) Then
            ' The tower list follows the spans, except that the last span maps to the tower one
            ' above it: span position 4 of 5 gives tower position 3.
            If Not bsEnsenSekouJyuudan.Count - 1 = bsEnsenSekouJyuudan.Position Then
                Me.bsEnsenSekouTettou.Position = Me.bsEnsenSekouJyuudan.Position
            Else
                Me.bsEnsenSekouTettou.Position = Me.bsEnsenSekouJyuudan.Position - 1
            End If
        End If
    End Sub

    Private Sub btnLineNameEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLineNameEdit.Click
        '線路名の編集
        If Me.FormLoadType = FrmEnsenLineView.LoadType.Import Then
            Try
                '線路名の編集
                Using frmBox As New FrmImportEnsenEdit(Me.dsDataMainte, Me.bsEnsenSekouMaster)
                    frmBox.ShowDialog(Me)
                End Using
            Catch ex As Exception
                ' Any exception from building or showing the dialog is reported here, and this
                ' form stays open.
                Gslsn08.Win.Forms.MessageBoxCust.Show("線路名の編集エラー" & Environment.NewLine & System.Environment.NewLine & ex.Message)
            End Try
        End If

    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub
    ''' <summary>
    ''' 汎用的な DataGridView の CellPainting イベントをハンドルし， 選択背景を除いてセルを描画します．
    ''' </summary>
    ''' <param name="sender">イベントの発生源．</param>
    ''' <param name="e">イベントデータを格納しているオブジェクト．</param>
    Private Sub dgv_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles dgvTettou.CellPainting, dgvJyuudan.CellPainting
        ' Header cells have index -1 and keep default painting.
        If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Return

        ' 描画すべき項目から選択背景色を除外した値を取得します．
        Dim pp As DataGridViewPaintParts = e.PaintParts And Not DataGridViewPaintParts.SelectionBackground
        ' Only the selection background is removed, so cell content and borders are still drawn.
        e.Paint(e.ClipBounds, pp)

        ' CellPainting イベントで処理を施した場合， 必ず e.Handled を True に設定しなければいけません．
        e.Handled = True
    End Sub

#End Region

End Class
