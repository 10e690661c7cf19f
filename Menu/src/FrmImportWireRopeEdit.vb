' Dialog that lets the user rename the 種別 of the wire-rope import row that is current in a shared
' BindingSource. The constructor adopts the caller's dataset and binding source and captures that
' row, and the load handler copies its 種別 into the text box. On OK the text must pass a length
' limit and then DuplicationCheck, which compares the 種別/線種/径 key against the registered
' WireRopeData rows and the other import rows. Only when both checks pass is the row updated and
' the dialog closed with OK; Cancel closes without touching the row.
Imports Gslsn08

Public Class FrmImportWireRopeEdit
    Private _drCurrentImport As dsDataMainte.WireRopeImportDataRow

    Public Sub New(ByVal ds As dsDataMainte, ByVal bs As BindingSource)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.dsDataMainte = ds
        Me.bsWireRopeImportData = bs
        ' bs.Current must be a DataRowView over a WireRopeImportData row; if the binding source
        ' has no current item, this line throws during construction.
        _drCurrentImport = CType(bs.Current, DataRowView).Row

    End Sub

    Private Sub FormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Prefilling with the current 種別 means pressing OK unchanged still runs every check
        ' against the registered data.
        Me.txtSyubetsu.Text = _drCurrentImport.種別

    End Sub

    Private Sub btnOK_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, btnCancel.Click
        ' Both buttons share this handler, so sender is cast to Button and compared with each
        ' button to pick the branch.
        Dim btn As Button = CType(sender, Button)
        If btn.Equals(btnCancel) Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        ElseIf btn.Equals(btnOK) Then
            '文字数チェック・・半角15文字以内
            If Sys.Str.StringByteReturn(Me.txtSyubetsu.Text) > 15 Then
                ' Focusing and selecting the text lets the user retype at once; Exit Sub keeps the
                ' dialog open and the row unchanged.
                Me.txtSyubetsu.Select()
                Me.txtSyubetsu.SelectAll()
                Win.Forms.MessageBoxCust.Show("半角15文字以内で入力してください。", "文字数オーバー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            '重複していないか、調べる
            If DuplicationCheck() Then
                ' The edits are bracketed by BeginEdit and EndEdit so the row takes them as one
                ' edit: the new 種別 is stored, CheckImport becomes 1, and Duplicate and Bikou are
                ' cleared.
                _drCurrentImport.BeginEdit()
                _drCurrentImport.種別 = Me.txtSyubetsu.Text
                _drCurrentImport.CheckImport = 1
                _drCurrentImport.Duplicate = False
                _drCurrentImport.Bikou = ""
                _drCurrentImport.EndEdit()
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                '重複していたら再入力
                Me.txtSyubetsu.Select()
                Me.txtSyubetsu.SelectAll()
            End If
        End If
    End Sub

    Private Function DuplicationCheck() As Boolean
        '重複チェック
        Dim strShubetsu As String = Me.txtSyubetsu.Text
        ' 線種 and 径 are read from the row and cannot be edited here, so between attempts only the
        ' 種別 part of the key changes.
        Dim strSenshu As String = _drCurrentImport.線種.ToString
        Dim decKei As Decimal = _drCurrentImport.径

        ' The three values are joined with a tab between them. For example, "R1", 5 and 12.5 give
        ' "R1", "5" and "12.5" separated by tabs.
        Dim comp1 As String = strShubetsu & ControlChars.Tab & strSenshu & ControlChars.Tab & decKei.ToString '重複チェックキー
        Dim comp2 As String = "" '比較用キー

        'DBに登録済みのデータと重複していないか
        For i As Integer = 0 To dsDataMainte.WireRopeData.Rows.Count - 1
            ' Each registered row is keyed the same way with ToString on each column;
            ' String.Compare without options is case-sensitive, so keys differing only in letter
            ' case count as different.
            comp2 = dsDataMainte.WireRopeData.Rows(i).Item(dsDataMainte.WireRopeData.種別Column).ToString _
                & ControlChars.Tab & dsDataMainte.WireRopeData.Rows(i).Item(dsDataMainte.WireRopeData.線種Column).ToString _
                & ControlChars.Tab & dsDataMainte.WireRopeData.Rows(i).Item(dsDataMainte.WireRopeData.径Column).ToString
            If String.Compare(comp2, comp1) = 0 Then
                Win.Forms.MessageBoxCust.Show("登録済みのデータと重複しています。" & System.Environment.NewLine & _
                                 "別の種別名を付けてください。", "登録済みデータとの重複", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' The first match shows a warning and returns False, after which the caller
                ' refocuses the text box for another try.
                Return False
            End If
        Next

        'すでにインポートされているデータと重複していないか
        For i As Integer = 0 To dsDataMainte.WireRopeImportData.Rows.Count - 1
            comp2 = dsDataMainte.WireRopeImportData.Rows(i).Item(dsDataMainte.WireRopeImportData.種別Column).ToString _
                & ControlChars.Tab & dsDataMainte.WireRopeImportData.Rows(i).Item(dsDataMainte.WireRopeImportData.線種Column).ToString _
                & ControlChars.Tab & dsDataMainte.WireRopeImportData.Rows(i).Item(dsDataMainte.WireRopeImportData.径Column).ToString

            'インポートテーブルの自分自身のデータとの比較にならなければ（もともとの種別名の比較にならなければ）
            If _drCurrentImport.Equals(dsDataMainte.WireRopeImportData.Rows(i)) = False Then
                If String.Compare(comp2, comp1) = 0 Then
                    Win.Forms.MessageBoxCust.Show("他のインポートデータと重複しています。" & System.Environment.NewLine & _
                                     "別の種別名を付けてください。", "他のインポートデータとの重複", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
            End If
        Next

        ' Reached only when no row in either table produced the same key.
        Return True

    End Function

End Class
