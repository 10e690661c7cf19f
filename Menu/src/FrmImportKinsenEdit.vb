' Lets the user rename the line name of one imported row and writes it back only after checks
' pass. The constructor takes the shared dataset and binding source and fixes the row to edit. The
' load handler shows that row's line name. OK runs a byte-length check and then DuplicationCheck,
' and edits the row only if both pass. Cancel closes without touching the row.
Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms
Public Class FrmImportKinsenEdit
    Private _drCurrentImport As dsDataMainte.KinsenSekouMasterImportRow
    Public Sub New(ByVal ds As dsDataMainte, ByVal bs As BindingSource)

        InitializeComponent()

        Me.dsDataMainte = ds
        Me.bsKinsenSekouMasterImport = bs

        ' bs.Current must be a DataRowView over an import row when the form is built. The row is
        ' held for the form's lifetime, so later moves of the binding source do not change which
        ' row is edited.
        Dim view As DataRowView = bs.Current
        _drCurrentImport = view.Row

    End Sub
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtLineName.Text = _drCurrentImport.LineName
    End Sub
    Private Sub btnOK_Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click, btnCancel.Click
        Dim btn As Button = CType(sender, Button)
        If btn.Equals(btnCancel) Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        ElseIf btn.Equals(btnOK) Then
            'バイト数チェック
            If Str.StringByteReturn(txtLineName.Text) > 60 Then
                txtLineName.Select()
                txtLineName.SelectAll()
                MessageBoxCust.Show("半角60文字以内で入力してください。", "文字数オーバー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            'データ重複チェック
            If DuplicationCheck() Then
                _drCurrentImport.BeginEdit()
                _drCurrentImport.LineName = txtLineName.Text
                _drCurrentImport.CheckImport = 1
                ' Only the line-name part of the duplicate flag is cleared: LineName becomes None,
                ' LineName_ControlCode becomes ControlCode, and any other value stays as it is.
                Select Case _drCurrentImport.Duplicate
                    Case DuplicateTypeKinsen.LineName
                        _drCurrentImport.Duplicate = DuplicateTypeKinsen.None
                    Case DuplicateTypeKinsen.LineName_ControlCode
                        _drCurrentImport.Duplicate = DuplicateTypeKinsen.ControlCode
                End Select
                _drCurrentImport.Bikou = ""
                _drCurrentImport.EndEdit()
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                txtLineName.Select()
                txtLineName.SelectAll()
            End If
        End If
    End Sub
    Private Function DuplicationCheck() As Boolean
        ' Returns False at the first clash, after showing its message, so a clash with registered
        ' master data is reported before one with other imports.
        For Each dr As dsDataMainte.KinsenSekouMasterRow In dsDataMainte.KinsenSekouMaster.Rows
            If String.Compare(dr.LineName, txtLineName.Text) = 0 Then
                '同じデータがあった
                MessageBoxCust.Show( _
                    "登録済みのデータと重複しています。" & Environment.NewLine & _
                    "別の線路名を付けてください。", "登録済みデータとの重複", _
                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
        Next

        For Each dr As dsDataMainte.KinsenSekouMasterImportRow In dsDataMainte.KinsenSekouMasterImport.Rows
            ' The row being edited is skipped so that its own current name does not count as a
            ' clash.
            If Not _drCurrentImport.Equals(dr) Then
                If String.Compare(dr.LineName, txtLineName.Text) = 0 Then
                    '同じデータがあった
                    MessageBoxCust.Show( _
                        "他のインポートデータと重複しています。" & Environment.NewLine & _
                        "別の線路名を付けてください。", "他のインポートデータとの重複", _
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If
            End If
        Next
        Return True
    End Function
End Class
