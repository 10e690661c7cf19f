''' <summary>
''' Tracks in a shared flag whether this dialog is open: Load sets it to True and FormClosing sets
''' it back to False, so other code can read OpenUp before opening another one. The flag is shared,
''' so any instance's load or close changes it for all.
''' </summary>
Public Class DlgTettouJyoukenZu
    ''' <summary>ダイアログを開かせる</summary>
    Private Shared _OpenUp As Boolean = False
    ''' <summary>ダイアログを開かせる</summary>
    Public Shared ReadOnly Property OpenUp() As Boolean
        Get
            Return _OpenUp
        End Get
    End Property


    ''' <summary>
    ''' 閉じるボタンクリック時
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing runs the FormClosing handler, which clears the open flag.
        Me.Close()
    End Sub

    ''' <summary>ダイアログを閉じる直前</summary>
    Private Sub DlgTettouJyoukenZu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        _OpenUp = False
    End Sub

    ''' <summary>
    ''' ロード
    ''' </summary>
    Private Sub DlgTettouJyoukenZu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        _OpenUp = True
    End Sub
End Class
