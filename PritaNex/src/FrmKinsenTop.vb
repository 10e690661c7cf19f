' Top menu for line data: it lists saved lines from the master table, opens FrmKinsenMain modally
' to create a new line or to change the selected one, and deletes a line from both Master and
' KinsenSekou inside one transaction. Load calls Setting, which reads the master table and ends
' the application if it can be neither read nor restored. Rows are picked by using the list box
' index as a DtMaster row index. After each child dialog and after each successful delete,
' BtnEnableChange re-checks the buttons. _reNew gathers these outcomes and becomes this form's
' DialogResult when it closes.
Option Strict On

Imports Gslsn08.Win.Forms

Public Class FrmKinsenTop
  '****************************************************************************
  'メンバー変数宣言
  '****************************************************************************
  Private _ControlCode As String											'コントロールコード
  ''' <summary>
  ''' Line name of the selected row, passed to FrmKinsenMain in change mode; new entries pass an
  ''' empty string instead.
  ''' </summary>
  Private _LineName As String
  ''' <summary>
  ''' Set to No at load. It later takes the result of the last child dialog, or Yes after a delete,
  ''' and keeps Yes once it has been set.
  ''' FormClosing hands this value to the caller.
  ''' </summary>
  Private _reNew As DialogResult            '何度も新規登録ができるフラグ
  '****************************************************************************
  'プロパティ宣言
  '****************************************************************************
  Private Shared _NewData As Boolean = False

  ''' <summary>
  ''' Shared, so it can be read through the class name without an instance; it is True only while
  ''' NewEntry's child dialog is open, and False otherwise.
  ''' </summary>
  Public Shared ReadOnly Property NewData() As Boolean
    Get
      Return _NewData
    End Get

  End Property

  '****************************************************************************
  ' 機能　: フォームクロース
  ' 機能説明：フォームがクロースされる時にDialogResultプロパティに値を設定する
  '****************************************************************************
  Private Sub FrmKinsenTop_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' FormClosing runs however the form is closed, whether by the Close button or the window's
    ' close box, so the caller receives _reNew in every case.
    Me.DialogResult = _reNew
  End Sub
  '****************************************************************************
  ' 機能　: フォームロード
  ' 機能説明：フォームの初期表示を行う
  '****************************************************************************
  Private Sub FrmKinsenTop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Setting()
  End Sub

  '****************************************************************************
  ' 機能　: 各種設定
  ' 機能説明：各種動作に必要な設定を行う
  ' 返り値：なし
  '****************************************************************************
  Private Sub Setting()
    ' Reset at each load, so a reused instance starts again from No.
    _reNew = DialogResult.No
    Me.Icon = My.Resources.icon
    ' ReadMasterTable is given the list box and returns False on failure. Only then is MdbExistent
    ' given the restore-failure message and caption, and if it also returns False the application
    ' is ended.
    If (ReadMasterTable(lbxLineName) = False) Then
      Dim message As String = "バックアップファイルが存在しない為復元できませんでした。" + System.Environment.NewLine + _
      "アプリケーションを終了します。"
      Dim caption As String = "復元の失敗"

      If (MdbExistent(MdbDirPath, KinsenSekouMdbName, message, caption) = False) Then
        MessageBoxCust.Show("アプリケーションを終了します。", "アプリケーションの終了", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        Application.Exit()
      End If
    End If
    ' With no saved lines there is nothing to change or delete, so both buttons start disabled;
    ' otherwise they keep their designer state until BtnEnableChange runs.
    If (DtMaster.Rows.Count = 0) Then           '行総数が０の場合
      Me.btnChange.Enabled = False              '変更・確認ボタンを使用不能
      Me.btnRemove.Enabled = False              '削除ボタンを使用不能
    End If
  End Sub

  '***************************************************************************
  '****ボタンを使用可能にする
  '***************************************************************************
  Private Sub BtnEnableChange()
    ' Called after each child dialog and after a committed delete, since either may add or remove
    ' rows in DtMaster.
    If (DtMaster.Rows.Count = 0) Then           '行総数が０の場合
      Me.btnChange.Enabled = False              '変更・確認ボタンを使用不能
      Me.btnRemove.Enabled = False              '削除ボタンを使用不能
    Else
      Me.btnChange.Enabled = True               '変更・確認ボタンを使用可能
      Me.btnRemove.Enabled = True               '削除ボタンを使用可能
    End If
  End Sub

  '****************************************************************************
  ' 機能　: 新規登録・変更・確認ボタンクリック
  ' 機能説明：新規登録・変更・確認ボタンがクリックされると、FrmKinsenMainを表示する 
  ' 引数　：sender : このイベントを発生させたオブジェクト
  '        ：e : イベントに関連するデータ
  ' 返り値：なし
  '****************************************************************************
  Private Sub btnNewEntry_Change_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewEntry.Click, btnChange.Click
    ' One handler serves both buttons, so the sender is compared by reference to pick the mode.
    Dim bt As Button = CType(sender, Button)                                        'クリックされたボタンを特定する
    If (bt Is btnNewEntry) Then                                                     '新規登録ボタンがクリックされると
      NewEntry()                                                                    '新規データの入力
    ElseIf (bt Is btnChange) Then                                                   '変更・確認ボタンがクリックされると
      Change()                                                                      'メインフォーム表示：変更モード
    End If
  End Sub

  '****************************************************************************
  ' 機能　: 新規データの入力
  ' 機能説明：新たにデータの入力を行う 
  ' 返り値：なし
  '****************************************************************************
  Private Sub NewEntry()
    'コントロールコードに値を入れる
    _ControlCode = Date.Now.ToString + "+" + My.Computer.Info.AvailablePhysicalMemory.ToString

    ' The control code for a new record joins the current date and time, a plus sign and the free
    ' physical memory in bytes. DlgInput.Show2 asks for the count, which is stored in the shared
    ' FrmKinsenMain.TettouCountNew where the main form can read it; 0 means the user cancelled,
    ' and nothing else happens.
    FrmKinsenMain.TettouCountNew = DlgInput.Show2()
    If (FrmKinsenMain.TettouCountNew = 0) Then       '個数入力画面で「キャンセル」を選択した場合　抜ける
      Exit Sub
    End If
    ' True selects new-entry mode; the line name is empty because none has been entered yet.
    Dim frm As New FrmKinsenMain(True, _ControlCode, "")   '新規入力
    Try
      ' Set before the dialog opens so code reading FrmKinsenTop.NewData during the dialog sees
      ' True; the Finally block clears it whatever happens.
      _NewData = True

      ' Hidden while the modal child runs and shown again in Finally, even after an exception.
      Me.Visible = False                                      'このフォームを非表示にする
      ' Kept so that closing this form passes on the child's result, unless Yes was already set.
      Dim result As DialogResult = frm.ShowDialog(Me)         'モーダル表示
      If (_reNew <> DialogResult.Yes) Then _reNew = result
    Catch ex As Exception
      ' Errors from the child dialog are shown here rather than passed on, and _reNew keeps its
      ' previous value.
      MessageBoxCust.Show(ex.Message)
    Finally
      Me.Visible = True
      frm.Dispose()
      Me.BtnEnableChange()
      _NewData = False
    End Try
  End Sub
  '****************************************************************************
  ' 機能　: 変更データの入力
  ' 機能説明：登録内容の変更を行う 
  ' 返り値：なし
  '****************************************************************************
  Private Sub Change()
    'FrmKinsenMainに渡す値をプロパティ等に格納する
    _ControlCode = lbxLineName.SelectedValue.ToString
    ' The list box index is used directly as a row index into DtMaster, so the list order must
    ' match the table's row order; SelectedValue supplies the control code.
    _LineName = DtMaster.Rows(lbxLineName.SelectedIndex)("LineName").ToString

    ' False selects change mode, opening the stored record identified by the control code.
    Dim frm As New FrmKinsenMain(False, _ControlCode, _LineName)   '保存データの変更
    Try
      ' Unlike NewEntry there is no Catch: an exception from the dialog still restores visibility,
      ' disposes the form and refreshes the buttons in Finally, then propagates to the caller.
      Me.Visible = False
      Dim result As DialogResult = frm.ShowDialog(Me)  'モーダル表示
      If (_reNew <> DialogResult.Yes) Then _reNew = result
    Finally
      Me.Visible = True
      frm.Dispose()
      Me.BtnEnableChange()
    End Try
  End Sub

  '****************************************************************************
  ' 機能　: 削除ボタンクリック
  ' 機能説明：削除ボタンがクリックされると、データの削除を実行する 
  ' 引数　：sender : このイベントを発生させたオブジェクト
  '        ：e : イベントに関連するデータ
  ' 返り値：なし
  '****************************************************************************
  Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
    Dim LineName As String
    ' Both the name and, further down, the control code come from the DtMaster row at the selected
    ' list index.
    LineName = DtMaster.Rows(lbxLineName.SelectedIndex)("LineName").ToString
    ' Button2 makes No the default, so pressing Enter does not delete; any answer other than Yes
    ' falls through the Select Case and does nothing.
    Dim res As DialogResult = MessageBoxCust.Show("線路データ【" + LineName + "】を削除してもよろしいですか？", _
                                                  "線路の削除", MessageBoxButtons.YesNo, _
                                                  MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
    Select Case res
      Case Windows.Forms.DialogResult.Yes
        '変数の定義
        Dim cn As New System.Data.OleDb.OleDbConnection  '接続
        cn.ConnectionString = CnName                            '接続先文字列
        Dim cm As New System.Data.OleDb.OleDbCommand     'コマンド
        Dim ts As System.Data.OleDb.OleDbTransaction     'トランザクション

        ' Opening the connection and starting the transaction get their own Try so a connection
        ' failure can clean up and leave before any delete runs; ts is assigned only if this block
        ' succeeds.
        Try
          cn.Open()                             '接続
          ts = cn.BeginTransaction              'トランザクションのスタート
        Catch ex As Exception
          MessageBoxCust.Show("接続に失敗しました。", "接続エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
          cn.Close()
          cn.Dispose()
          cm.Dispose()
          Exit Sub
        End Try
        Try
          cm.Connection = cn                    '接続先
          cm.Transaction = ts                   'トランザクション
          ' One parameter serves both statements: OleDb binds by position, so its value fills the
          ' single ? in each SQL text, and the name is only a label.
          cm.Parameters.AddWithValue("@ControlCode", DtMaster.Rows(lbxLineName.SelectedIndex)("ControlCode").ToString)
          ' MakeSQL takes no arguments, so MakeSQL(i) calls it and indexes the returned array: i =
          ' 0 deletes the Master row, and i = 1 deletes the KinsenSekou rows with the same control
          ' code.
          For i As Integer = 0 To 1
            cm.CommandText = MakeSQL(i)         'コマンドセット
            cm.ExecuteNonQuery()                'SQL実行
          Next
          ' Both deletes are committed together; if either fails, the Catch rolls back so neither
          ' table loses rows on its own.
          ts.Commit()                           'コミット
          ' The list is reloaded and the buttons re-checked only after the commit, so deleting the
          ' last line leaves Change and Delete disabled.
          ReadMasterTable(lbxLineName)                             'マスターデータベースの読み込み
          Me.BtnEnableChange()
          MessageBoxCust.Show("線路データ【" + LineName + "】を削除しました。", "削除完了", _
                              MessageBoxButtons.OK, MessageBoxIcon.Information)
          ' Marks that data changed, so closing this form returns Yes whatever later child dialogs
          ' return.
          _reNew = DialogResult.Yes
        Catch ex As Exception
          ts.Rollback()
          MessageBoxCust.Show("更新処理に失敗しました。ロールバックが実行されます。" + System.Environment.NewLine + System.Environment.NewLine + ex.Message, _
                            "更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
          ' Runs after both commit and rollback, releasing the connection and the command.
          cn.Close()
          cn.Dispose()
          cm.Dispose()
        End Try

    End Select
  End Sub

  '****************************************************************************
  ' 機能　: SQL生成
  ' 機能説明：マスターからデータを削除するSQL文を生成する 
  ' 返り値：SQL文配列(String)
  '****************************************************************************
  Private Function MakeSQL() As String()
    ' SQL(1) declares two elements, indexes 0 and 1, matching the 0 To 1 loop in btnRemove_Click.
    Dim SQL(1) As String
    SQL(0) = "DELETE FROM Master WHERE [ControlCode] = ?"
    SQL(1) = " DELETE FROM KinsenSekou WHERE [ControlCode] = ?"
    Return SQL
  End Function

  '****************************************************************************
  ' 機能　: 閉じるボタンクリック
  ' 機能説明：閉じるボタンがクリックされると、このフォームのインスタンスを閉じる 
  ' 引数　：sender : このイベントを発生させたオブジェクト
  '        ：e : イベントに関連するデータ
  ' 返り値：なし
  '****************************************************************************
  Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
    ' Closing raises FormClosing, which sets the form's DialogResult from _reNew.
    Me.Close()
  End Sub

  '****************************************************************************
  ' 機能　: リストボックスのダブルクリック
  ' 機能説明：リストボックス上でダブルクリックされると、
  '          ：変更確認画面に移行する 
  ' 引数　：sender : このイベントを発生させたオブジェクト
  '        ：e : イベントに関連するデータ
  ' 返り値：なし
  '****************************************************************************
  Private Sub lbxLineName_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbxLineName.DoubleClick
    ' The mouse position is converted to list box coordinates; IndexFromPoint returns -1 below the
    ' last item, so double-clicking empty space opens nothing.
    Dim s As ListBox = CType(sender, ListBox)
    'ダブルクリックされた場所のインデックスを取得
    If s.IndexFromPoint(s.PointToClient(System.Windows.Forms.Control.MousePosition)) <> -1 Then
      Change()                              '変更画面へ遷移する
    End If
  End Sub

End Class
