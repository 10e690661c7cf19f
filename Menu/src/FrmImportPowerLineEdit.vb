''' <summary>
''' A dialog for renaming the type (種別) of one import row, taken from the binding source's current
''' item when the form is built. On load, the text box shows the row's present type. OK checks the
''' text length, then checks the type plus size against registered rows and other import rows. Only
''' if both checks pass does it write the row and close with OK. Cancel closes without touching the
''' row, which belongs to the caller's dataset, so edits appear there directly.
''' </summary>
Public Class FrmImportPowerLineEdit
    ''' <summary>
    ''' The row under edit. It is fixed at construction and does not follow later moves of the
    ''' binding source.
    ''' </summary>
    Dim _drCurrentImport As dsDataMainte.PowerLineImportDataRow

    Public Sub New(ByVal ds As dsDataMainte, ByVal bs As BindingSource)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。　
        Me.dsDataMainte = ds
        Me.bsPowerLineImportData = bs

        ' Current must be a DataRowView over a PowerLineImportData row, or these casts throw.
        Dim drv As System.Data.DataRowView = CType(bs.Current, System.Data.DataRowView)
        _drCurrentImport = CType(drv.Row, dsDataMainte.PowerLineImportDataRow)

    End Sub

#Region "ロード･タイプイベント"

    Private Sub FormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.txtSyubetsu.Text = Me._drCurrentImport.種別
    End Sub

#End Region

#Region "【ボタンクリックイベント】"


    ''' <summary>
    ''' Both buttons share this handler and are told apart by comparing the sender.
    ''' </summary>
    Private Sub btnOK_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, btnCancel.Click
        Dim clickedButton As Button = CType(sender, Button)

        If clickedButton.Equals(Me.btnCancel) Then
            '終了
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()

        ElseIf clickedButton.Equals(Me.btnOK) Then
            '確定

            If Gslsn08.Sys.Str.StringByteReturn(Me.txtSyubetsu.Text) > 10 Then
                ' The text measures more than 10 by StringByteReturn, so the text is reselected
                ' for retyping and the row stays unchanged.
                Me.txtSyubetsu.Select()
                Me.txtSyubetsu.SelectAll()
                Gslsn08.Win.Forms.MessageBoxCust.Show( _
                    "半角10文字以内で入力してください。", _
                    "文字数オーバー", _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Exclamation)

                Return
            End If

            If DuplicationCheck() = True Then
                ' BeginEdit and EndEdit wrap the four assignments so they are committed together.
                Me._drCurrentImport.BeginEdit()
                Me._drCurrentImport.種別 = Me.txtSyubetsu.Text
                Me._drCurrentImport.CheckImport = 1
                Me._drCurrentImport.Duplicate = False
                Me._drCurrentImport.Bikou = ""
                Me._drCurrentImport.EndEdit()

                '終了
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                ' DuplicationCheck has already shown the reason, so this only refocuses the text.
                Me.txtSyubetsu.Select()
                Me.txtSyubetsu.SelectAll()

                Return
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows a message and returns False at the first row whose key matches, and returns True only
    ''' when no row matches. The comparison is case-sensitive, so "abc" with size 22 does not clash
    ''' with "ABC" with size 22.
    ''' </summary>
    Private Function DuplicationCheck() As Boolean
        ' The key is the type name, a tab, then the size as text, e.g. name "ABC" with size 22
        ' gives "ABC" + Tab + "22"; other rows are compared the same way.
        Dim searchValue As String = Me.txtSyubetsu.Text + ControlChars.Tab + Me._drCurrentImport.サイズ.ToString()
        Dim compareValue As String = ""

        Dim i As Integer
        ' Registered rows are checked first, so when both tables clash, their message is the one
        ' shown.
        For i = 0 To Me.dsDataMainte.PowerLineData.Rows.Count - 1
            compareValue = Me.dsDataMainte.PowerLineData.Rows(i).Item(Me.dsDataMainte.PowerLineData.種別Column).ToString() + ControlChars.Tab + Me.dsDataMainte.PowerLineData.Rows(i).Item(Me.dsDataMainte.PowerLineData.サイズColumn).ToString()

            If String.Compare(compareValue, searchValue, False) = 0 Then
                Gslsn08.Win.Forms.MessageBoxCust.Show( _
                    "登録済みのデータと重複しています。" & System.Environment.NewLine & _
                    "別の種別名を付けてください。", _
                    "登録済みデータとの重複", _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Exclamation _
                    )

                Return False
            End If
        Next

        For i = 0 To Me.dsDataMainte.PowerLineImportData.Rows.Count - 1
            compareValue = Me.dsDataMainte.PowerLineImportData.Rows(i).Item(Me.dsDataMainte.PowerLineImportData.種別Column).ToString() + ControlChars.Tab + Me.dsDataMainte.PowerLineImportData.Rows(i).Item(Me.dsDataMainte.PowerLineImportData.サイズColumn).ToString()

            ' The edited row is skipped. Otherwise, keeping its own type unchanged would match
            ' itself and always fail.
            If _drCurrentImport.Equals(Me.dsDataMainte.PowerLineImportData.Rows(i)) Then
                '何もしない
            Else
                If String.Compare(compareValue, searchValue, False) = 0 Then
                    Gslsn08.Win.Forms.MessageBoxCust.Show( _
                        "他のインポートデータと重複しています。" & System.Environment.NewLine & _
                        "別の種別名を付けてください。", _
                        "他のインポートデータとの重複", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Exclamation _
                        )

                    Return False
                End If
            End If
        Next

        Return True

    End Function

#End Region

End Class
