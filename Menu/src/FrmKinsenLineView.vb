' Shows the tower rows and the longitudinal rows of the line selected in a caller's form, reusing
' the caller's three binding sources so that the selection stays shared. The constructor takes the
' data set and the binding sources, then points both child lists at the master table's first child
' relation. The Load and ListChanged handlers set the title and keep the longitudinal grid off its
' hidden dummy first row. The PositionChanged handler keeps tower row n aligned with longitudinal
' row n+1. In Import mode, a line-name group opens an edit dialog on the same data.
Imports Gslsn08.Win.Forms

Public Class FrmKinsenLineView

#Region "定数"
    'データロード状態
    Public Enum LoadType
        ''' <summary>
        ''' Export takes 0 implicitly. The mode chooses which master row type is cast for the title
        ''' and whether line-name editing is offered.
        ''' </summary>
        Export   '出力時
        Import = 10  '取込時
    End Enum

#End Region

#Region "プロパティ"
    '画面読込中かを判定
    Private _IsFormLoading As Boolean = False
    ''' <summary>
    ''' Set to True only while the Load handler runs.
    ''' </summary>
    Private ReadOnly Property IsFormLoading() As Boolean
        Get
            Return Me._IsFormLoading
        End Get
    End Property

    'データロード状態
    Private _FormLoadType As LoadType
    Private ReadOnly Property FormLoadType() As LoadType
        Get
            Return Me._FormLoadType
        End Get
    End Property


#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="bsMaster">ビンディングソース（データセット.線工事マスター）</param>
    ''' <param name="bsTettou">ビンディングソース（データセット.線工事マスター_線工事２ 関連：鉄塔）</param>
    ''' <param name="bsJyuudan">ビンディングソース（データセット.線工事マスター_線工事２ 関連：縦断）</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal ds As dsDataMainte, ByVal bsMaster As BindingSource _
                   , ByVal bsTettou As BindingSource, ByVal bsJyuudan As BindingSource _
                   , ByVal type As LoadType, ByVal icon As Icon)

        ' この呼び出しは、 Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        Me.Icon = icon
        Me._FormLoadType = type

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.dsDataMainte = ds

        '前画面のビンディングソースを設定
        Me.bsKinsenSekouMaster = bsMaster
        Me.bsKinsenSekouTettou = bsTettou
        Me.bsKinsenSekouJyuudan = bsJyuudan
        ' Mono drops the relation of a binding source bound to another one while the caller's form
        ' is being initialised; both lists take the master's relation to its towers again.
        Me.bsKinsenSekouTettou.DataMember = CType(bsMaster.List, DataView).Table.ChildRelations(0).RelationName
        Me.bsKinsenSekouJyuudan.DataMember = Me.bsKinsenSekouTettou.DataMember

        'データセットを設定
        Me.bsGaishi.DataSource = Me.dsDataMainte
        Me.bsCurve.DataSource = Me.dsDataMainte

        ' Any other mode value leaves the group at its designer default.
        If Me.FormLoadType = LoadType.Import Then
            Me.gpbLineNameEdit.Visible = True
        ElseIf Me.FormLoadType = LoadType.Export Then
            Me.gpbLineNameEdit.Visible = False
        End If

    End Sub

#End Region

#Region "クリック時"
    '線路名編集クリック時
    Private Sub btnLineNameEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLineNameEdit.Click
        ' The same mode check as the visibility rule, so a click in Export mode does nothing.
        If Me.FormLoadType = LoadType.Import Then

            Try
                ' The dialog gets the shared data set and master binding source, so its edits land
                ' on the rows shown here. Using disposes the dialog after it closes.
                Using frm As New FrmImportKinsenEdit(Me.dsDataMainte, Me.bsKinsenSekouMaster)
                    Call frm.ShowDialog(Me)
                End Using
            Catch ex As Exception
                Call MessageBoxCust.Show("線路名の編集エラー" & System.Environment.NewLine & System.Environment.NewLine & ex.Message)
                Exit Sub
            End Try

        End If
    End Sub

    '閉じるボタンクリック時
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

#End Region

    '読込時
    Private Sub FrmKinsenlineView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me._IsFormLoading = True

        '鉄塔、縦断のデータグリッドビュー
        '前頁のバインディングソースを設定
        Me.dgvTettou.DataSource = Me.bsKinsenSekouTettou
        Me.dgvJyuudan.DataSource = Me.bsKinsenSekouJyuudan

        '画面トップに表示するデータセットを決定する
        If Me.dgvJyuudan.CurrentRow.Index = 0 Then
            ' Moving off the dummy row needs at least two longitudinal rows. Setting CurrentCell
            ' raises PositionChanged, which moves the tower grid to row 0.
            Me.dgvJyuudan.CurrentCell = Me.dgvJyuudan.Rows(1).Cells(Me.clmNoToNo.Name)
        End If

        '縦断の初期ダミー行を非表示にする
        Me.dgvJyuudan.Rows(0).Visible = False

        '帳票パターンの読込状態
        If Me.FormLoadType = LoadType.Export Then
            ' Export masters are KinsenSekouMasterRow and Import masters are
            ' KinsenSekouMasterImportRow. The cast fails if the mode does not match the master
            ' table.
            Dim drv As DataRowView = CType(Me.bsKinsenSekouMaster.Current, DataRowView)
            Dim dr As dsDataMainte.KinsenSekouMasterRow = CType(drv.Row, dsDataMainte.KinsenSekouMasterRow)
            Me.Text = "線路名【" & dr.LineName & "】の情報を表示しています"
        ElseIf Me.FormLoadType = LoadType.Import Then
            Dim drv As DataRowView = CType(Me.bsKinsenSekouMaster.Current, DataRowView)
            Dim dr As dsDataMainte.KinsenSekouMasterImportRow = CType(drv.Row, dsDataMainte.KinsenSekouMasterImportRow)
            Me.Text = "線路名【" & dr.LineName & "】の情報を表示しています"
        End If

        Me._IsFormLoading = False

    End Sub


    '縦断リスト変更時
    Private Sub bsKinsenSekouJyuudan_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsKinsenSekouJyuudan.ListChanged
        ' Repeats the Load steps whenever the longitudinal list changes, for example after a
        ' rename in the edit dialog, so the title and hidden dummy row stay current. It is skipped
        ' while the tower grid is empty.
        If Me.dgvTettou.RowCount > 0 Then
            '帳票パターンの読込状態
            If Me.FormLoadType = LoadType.Export Then
                Dim drv As DataRowView = CType(Me.bsKinsenSekouMaster.Current, DataRowView)
                Dim dr As dsDataMainte.KinsenSekouMasterRow = CType(drv.Row, dsDataMainte.KinsenSekouMasterRow)
                Me.Text = "線路名【" & dr.LineName & "】の情報を表示しています"
            ElseIf Me.FormLoadType = LoadType.Import Then
                Dim drv As DataRowView = CType(Me.bsKinsenSekouMaster.Current, DataRowView)
                Dim dr As dsDataMainte.KinsenSekouMasterImportRow = CType(drv.Row, dsDataMainte.KinsenSekouMasterImportRow)
                Me.Text = "線路名【" & dr.LineName & "】の情報を表示しています"
            End If

            '画面トップに表示するデータセットを決定する
            If Me.dgvJyuudan.CurrentRow.Index = 0 Then
                Me.dgvJyuudan.CurrentCell = Me.dgvJyuudan.Rows(1).Cells(Me.clmNoToNo.Name)
            End If

            '縦断の初期ダミー行を非表示にする
            Me.dgvJyuudan.Rows(0).Visible = False
        End If
    End Sub

    '縦断、鉄塔データグリッドビューの連動
    Private Sub bsKinsen_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                    bsKinsenSekouJyuudan.PositionChanged, bsKinsenSekouTettou.PositionChanged

        ' One handler serves both sources. Each position it sets re-raises this handler, and it
        ' settles once both positions agree.
        Dim bsKinsen As BindingSource = CType(sender, BindingSource)

        If bsKinsen.Equals(Me.bsKinsenSekouTettou) Then
            ' For example, tower position 3 selects longitudinal position 4, skipping the dummy
            ' row 0.
            Me.bsKinsenSekouJyuudan.Position = Me.bsKinsenSekouTettou.Position + 1
        ElseIf bsKinsen.Equals(Me.bsKinsenSekouJyuudan) Then
            ' Position 0 is the dummy row, so both 0 and 1 pin the tower to 0 and the longitudinal
            ' grid to 1. Position 5 moves the tower to 4, whose own event then re-sets 5 with no
            ' change.
            If Me.bsKinsenSekouJyuudan.Position = 0 OrElse Me.bsKinsenSekouJyuudan.Position = 1 Then
                Me.bsKinsenSekouTettou.Position = 0
                Me.bsKinsenSekouJyuudan.Position = 1
            Else
                Me.bsKinsenSekouTettou.Position = Me.bsKinsenSekouJyuudan.Position - 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' セルペインティング時
    ''' </summary>
    ''' <param name="sender">対象のオブジェクト</param>
    ''' <param name="e">セルペインティングイベントデータ</param>
    ''' <remarks></remarks>
    Private Sub dgv_CellPainting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvTettou.CellPainting, dgvJyuudan.CellPainting

        '列見出し、行見出し、左上のセルは普通に描画する
        If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
            ' An index of -1 marks a header cell, which keeps the default painting.
            Exit Sub
        End If

        'PaintPartsからフォーカス枠を描く部分を取り除く
        Dim paintParts As DataGridViewPaintParts = _
            e.PaintParts And Not DataGridViewPaintParts.Focus

        '残りのPaintPartsを描画する
        e.Paint(e.ClipBounds, paintParts)

        '描画が完了したことを知らせる
        e.Handled = True

    End Sub

End Class
