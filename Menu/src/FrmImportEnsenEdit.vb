' Dialog that renames the line name of the import row that is current in the binding source passed
' in. The constructor shares the caller's dataset and binding source and captures that row once,
' and Load shows its name. OK checks the name's length and uniqueness, then writes it back and
' clears the row's line-name duplicate state. Cancel closes without touching the row.
Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms

Public Class FrmImportEnsenEdit

    Dim _drCurrentImport As dsDataMainte.EnsenSekouMasterImportRow

    Public Sub New(ByVal ds As dsDataMainte, ByVal bs As BindingSource)

        ' フォーム デザイナのサポートに必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        Me.dsDataMainte = ds
        Me.bsEnsenSekouMasterImport = bs
        ' The row is fixed here, so later position changes in the binding source do not affect
        ' which row is edited; bs.Current must be a DataRowView or the cast throws.
        _drCurrentImport = CType(CType(bs.Current, DataRowView).Row, dsDataMainte.EnsenSekouMasterImportRow)

    End Sub


    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.txtLineName.Text = _drCurrentImport.LineName

    End Sub


    Private Sub btnOK_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click, btnCancel.Click

        Dim btn As Button = CType(sender, Button)

        If btn.Equals(Me.btnCancel) Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Exit Sub
        End If

        If btn.Equals(Me.btnOK) Then

            'バイト数チェック
            If Str.StringByteReturn(Me.txtLineName.Text) > 60 Then
                Me.txtLineName.Select()
                Me.txtLineName.SelectAll()
                MessageBoxCust.Show("半角60文字以内で入力してください。", "文字数オーバー", MessageBoxButtons.OK, _
                    MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            '重複チェック
            If DuplicationCheck() = False Then
                Me.txtLineName.Select()
                Me.txtLineName.SelectAll()
                Exit Sub
            End If


            ' Every field change below falls inside one BeginEdit/EndEdit pair, so the row commits
            ' them as a single edit.
            _drCurrentImport.BeginEdit()
            _drCurrentImport.LineName = Me.txtLineName.Text
            _drCurrentImport.CheckImport = 1


            ' Only the line-name part of the flag is cleared: LineName_ControlCode becomes
            ' ControlCode, LineName becomes None, and any other value stays as it is.
            Select Case _drCurrentImport.Duplicate

                Case DuplicateTypeEnsen.LineName
                    _drCurrentImport.Duplicate = DuplicateTypeEnsen.None
                Case DuplicateTypeEnsen.LineName_ControlCode
                    _drCurrentImport.Duplicate = DuplicateTypeEnsen.ControlCode
            End Select
            
            _drCurrentImport.Bikou = ""

            _drCurrentImport.EndEdit()

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    '-----------------------------------------------------------
    ' 線路名の重複チェック
    '-----------------------------------------------------------
    Private Function DuplicationCheck() As Boolean

        ' Matching is exact and case-sensitive because ignoreCase is False.
        For Each drEnsenSekou As dsDataMainte.EnsenSekouMasterRow In Me.dsDataMainte.EnsenSekouMaster.Rows

            If _
                String.Compare(drEnsenSekou.LineName, Me.txtLineName.Text, False) = 0 Then
                MessageBoxCust.Show("登録済みのデータと重複しています。" & Environment.NewLine & _
                        "別の線路名を付けてください。", "登録済みデータとの重複", _
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
        Next

        For Each drEnsenSekou As dsDataMainte.EnsenSekouMasterImportRow In Me.dsDataMainte.EnsenSekouMasterImport.Rows

            ' The edited row itself is skipped, so keeping its current name does not count as a
            ' duplicate.
            If _drCurrentImport.Equals(drEnsenSekou) = False AndAlso _
                String.Compare(drEnsenSekou.LineName, Me.txtLineName.Text, False) = 0 Then
                MessageBoxCust.Show("他のインポートデータと重複しています。" & Environment.NewLine & _
                        "別の線路名を付けてください。", "他のインポートデータとの重複", _
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
        Next

        Return True

    End Function

End Class
