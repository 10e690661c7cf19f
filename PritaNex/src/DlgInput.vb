' Shows a modal dialog that asks for a whole number and returns it through the shared function
' Show2. Show2 clears the shared _TettouCount, shows the dialog and returns the field once it
' closes. OK fills the field only after the text is non-empty and passes ModKinsen.CheckValueScope
' with TETTOU_COUNT as its upper bound; Cancel resets the field to 0. Closing the dialog any way
' other than OK asks for confirmation first.
Imports Gslsn08.Win.Forms
Public Class DlgInput

    ''' <summary>
    ''' Shared so that Show2 can still read it after the dialog instance is disposed.
    ''' </summary>
    Private Shared _TettouCount As Integer = 0
    Private Const TETTOU_COUNT As Integer = 999

    Private _Icon As Icon = SystemIcons.Information
    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub DlgInput_FormClosing(ByVal sender As System.Object, _
   ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'OKボタンがクリックされていない時
        If Me.DialogResult <> DialogResult.OK Then
            Dim result As DialogResult = MessageBoxCust.Show("新規登録を中止してもよろしいですか？", _
                                             "新規作成の中止", _
                                             MessageBoxButtons.YesNo, _
                                             MessageBoxIcon.Question, _
                                             MessageBoxDefaultButton.Button2)

            If result = DialogResult.No Then

                ' Answering No keeps the dialog open; Cancel sets DialogResult to Cancel before
                ' closing, so it also asks for confirmation.
                e.Cancel = True

            End If
        End If
    End Sub

    Private Sub DlgTettouDelete_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Iconの大きさと同じ大きさのビットマップを作成
        Dim bmp As New Bitmap(32, 32)
        'PictureBox1にBmpを関連付ける
        Dim g As Graphics = Graphics.FromImage(bmp)
        'Iconをビットマップに上書き描画
        g.DrawIcon(_Icon, 0, 0)
        g.Dispose()
        'PictureBox1に関連付けを行う
        picIcon.Image = bmp
    End Sub
    ''' <summary>
    ''' Returns 0 unless OK completed, because the field is cleared before the dialog is shown.
    ''' </summary>
    Public Shared Function Show2() As Integer
        'ダイアログの終了方法を指定する
        ' OK・キャンセルボタン両方実行
        Using Dlg As New DlgInput
            _TettouCount = 0
            Dlg.ShowDialog()
            Return _TettouCount
        End Using
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Dim Ret As Boolean
        '入力された値がなかった時
        If Me.txtInputValue.Text = "" Then
            MessageBoxCust.Show("鉄塔数を入力してください。", "鉄塔数の未入力", , MessageBoxIcon.Information)

            Exit Sub
        End If
        '鉄塔の数が規定数を超えた時
        Ret = ModKinsen.CheckValueScope(Me.txtInputValue, "2", TETTOU_COUNT.ToString, False, False)
        If Ret = False Then
            Exit Sub
        End If

        ' TryParse writes straight into the shared field and leaves 0 in it when parsing fails.
        Ret = Integer.TryParse(Me.txtInputValue.Text, _TettouCount)
        If Ret = False Then
            Exit Sub
        End If

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        _TettouCount = 0
        Me.Close()
    End Sub

End Class
