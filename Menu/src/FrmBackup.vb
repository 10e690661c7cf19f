' A backup dialog that copies up to four database files, each chosen by a checkbox, into a new
' folder under a directory the user picks. The constructor checks each file and enables its
' checkbox only if the file exists. Load sets the destination to the desktop. Start calls FileSave
' to make the folder and copy the files, then FileBackup copies the same files into a local backup
' folder. It then opens the new folder and closes with OK, while Stop closes with Cancel.
Imports System.DateTime
Imports System.IO
Imports Gslsn08.Win.Forms
Public Class FrmBackup

#Region " コンストラクタ "

    '==========================================================================================
    '   処理概要    :   コンストラクタ
    '==========================================================================================
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ShowInTaskbar = True
        ' This runs before the form is shown, so the files present at construction time decide
        ' which items can be picked; a file that appears later stays disabled.
        CheckExistsMdbFile()

    End Sub

#End Region

#Region " イベントハンドラ処理 "

    '==========================================================================================
    '   処理概要    :   フォームロード
    '==========================================================================================
    Private Sub FrmBackup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Owner is set only when the dialog is shown with an owner; otherwise the form keeps its
        ' own icon.
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
        End If
        txtSaveDirectry.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)

    End Sub

    '==========================================================================================
    '   処理概要    :   保存先の参照ボタンクリック時の処理
    '==========================================================================================
    Private Sub btnSaveDirectryReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDirectryReference.Click

        Using fbd As New FolderBrowserDialog
            fbd.Description = "ファイルの保存先を選択してください。"
            fbd.ShowNewFolderButton = True
            fbd.RootFolder = Environment.SpecialFolder.Desktop
            If fbd.ShowDialog = DialogResult.OK Then
                txtSaveDirectry.Text = fbd.SelectedPath
            End If
        End Using

    End Sub

    '==========================================================================================
    '   処理概要    :   開始ボタンクリック時の処理
    '==========================================================================================
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        ' Missing files leave their boxes unchecked and disabled, so this also stops a run where
        ' the user has cleared every available item.
        If Not ckbPowerLine.Checked AndAlso Not ckbWireRope.Checked AndAlso Not ckbEnsen.Checked AndAlso Not ckbKinsen.Checked Then
            ' 項目が選択されていない場合
            MessageBoxCust.Show("バックアップ項目が選択されていません。項目を選択してください。", "バックアップ項目がありません。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' FileSave fills this through ByRef, and it is read only after FileSave returns True.
        Dim backupPath As String = Nothing

        If FileSave(backupPath) Then
            ' 成功した場合
            MessageBoxCust.Show("バックアップが完了しました。", "バックアップの完了", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' This runs after the success message, and its errors are swallowed, so a failed local
            ' copy never stops the folder from opening or the dialog from closing.
            FileBackup()

            ' Passing a folder path to Process.Start opens it in the shell's file browser.
            System.Diagnostics.Process.Start(backupPath) ' バックアップ完成時にBackupフォルダを開く。

            ' OKボタンで閉じる
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

#Region " メソッド処理 "

    '==========================================================================================
    '   処理概要    :   ファイル存在チェック
    '==========================================================================================
    Private Sub CheckExistsMdbFile()

        ' This counts the absent files; a count of 4 means every checkbox is disabled, so Start is
        ' disabled too.
        Dim mdbNotExistsCount As Integer = 0

        If File.Exists(PLMdbPath) = True Then
            ckbPowerLine.Checked = True
        Else
            ckbPowerLine.Enabled = False
            mdbNotExistsCount += 1
        End If

        If File.Exists(WireMdbPath) = True Then
            ckbWireRope.Checked = True
        Else
            ckbWireRope.Enabled = False
            mdbNotExistsCount += 1
        End If

        If File.Exists(EnsenSekouMdbPath) = True Then
            ckbEnsen.Checked = True
        Else
            ckbEnsen.Enabled = False
            mdbNotExistsCount += 1
        End If

        If File.Exists(KinsenSekouMdbPath) = True Then
            ckbKinsen.Checked = True
        Else
            ckbKinsen.Enabled = False
            mdbNotExistsCount += 1
        End If

        ' すべてのファイルが存在しない場合
        If mdbNotExistsCount = 4 Then
            btnStart.Enabled = False
        End If

    End Sub

    '==========================================================================================
    '   処理概要    :   ファイルバックアップ
    '==========================================================================================
    Private Sub FileBackup()

        ' The relative path resolves against the process's current directory, not the user's
        ' chosen destination.
        Dim backuppath As String = "./backup"

        Try
            If Not Directory.Exists(backuppath) Then
                Directory.CreateDirectory(backuppath)
            End If
            If ckbPowerLine.Checked Then
                ' Overwrite is True, so each run replaces the copies from the previous run instead
                ' of failing.
                File.Copy(PLMdbPath, backuppath & "/" & PLMdbName, True)
            End If

            If ckbWireRope.Checked Then
                File.Copy(WireMdbPath, backuppath & "/" & WireMdbName, True)
            End If

            If ckbEnsen.Checked Then
                File.Copy(EnsenSekouMdbPath, backuppath & "/" & EnsenMdbName, True)
            End If

            If ckbKinsen.Checked Then
                File.Copy(KinsenSekouMdbPath, backuppath & "/" & KinsenMdbName, True)
            End If
        Catch ex As Exception

        End Try

    End Sub

    '==========================================================================================
    '   処理概要    :   ファイル保存
    '==========================================================================================
    Private Function FileSave(ByRef backupPath As String) As Boolean

        ' The destination is read at click time, so a path typed by hand is used as is, without
        ' checking that it exists.
        Dim saveDirectry As String = Me.txtSaveDirectry.Text
        Dim saveFileName As String = "データメンテバックアップ"
        Try
            ' すでにデータメンテバックアップフォルダがある場合
            If Directory.Exists(saveDirectry & "/" & saveFileName) Then
                ' A later run gets a sibling folder named with a bracketed yyyyMMdd_HHmmss stamp,
                ' so earlier backups are never overwritten. If two runs fall in the same second,
                ' the folder already exists and the copies below fail.
                saveDirectry &= "/" & saveFileName & "[" & Now.ToString("yyyyMMdd_HHmmss") & "]"
            Else
                saveDirectry &= "/" & saveFileName
            End If
            Directory.CreateDirectory(saveDirectry)
            backupPath = saveDirectry

            If ckbPowerLine.Checked Then
                ' There is no overwrite flag, so a file already in the target makes File.Copy
                ' throw, and the Catch below reports the failure.
                File.Copy(PLMdbPath, saveDirectry & "/電力線.ppmb")
            End If

            If ckbWireRope.Checked Then
                File.Copy(WireMdbPath, saveDirectry & "/ワイヤロープ.pwmb")
            End If

            If ckbEnsen.Checked Then
                File.Copy(EnsenSekouMdbPath, saveDirectry & "/延線施工.pemb")
            End If

            If ckbKinsen.Checked Then
                File.Copy(KinsenSekouMdbPath, saveDirectry & "/緊線施工.pkmb")
            End If

        Catch ex As Exception
            ' Files copied before the failure stay in the new folder, and backupPath may already
            ' be set. Returning False keeps the dialog open so the user can retry.
            MessageBoxCust.Show("バックアップ処理に失敗しました。" & Environment.NewLine & Environment.NewLine & ex.Message, "バックアップの失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try

        Return True

    End Function

#End Region

End Class
