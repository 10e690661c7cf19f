' A restore dialog in which the user picks up to four backup files, one for each kind of data
' (wire rope, power line, ensen sekou, kinsen sekou), and then restores them. The reference
' buttons go through FileSelect, which checks each file by loading its table through Jet OLE DB
' and records the path in that category's text box only if the load works. The restore button
' calls Restore, which first runs FileTakeShelter to copy the current data files into a backup
' folder and then runs FileRestore to overwrite them with the chosen files. The four text boxes
' are the state the steps share: a non-empty box marks its category for both the backup copy and
' the restore copy, and the clear buttons take a category out again.
Imports Gslsn08.Win.Forms

Public Class FrmRestore

    ''' <summary>
    ''' Selects which table adapter, dataset table and text box FileSelect uses. The values are only
    ''' compared in Select Case, so their spacing of ten has no effect in this class.
    ''' </summary>
    Public Enum MainteType
        WireRope = 0
        PowerLine = 10
        EnsenSekou = 20
        KinsenSekou = 30
    End Enum

    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.ShowInTaskbar = True

    End Sub

    Private Sub FrmRestore_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' When the form is shown without an owner, it keeps its own icon.
        If Not (Me.Owner Is Nothing) Then
            Me.Icon = Me.Owner.Icon
        End If

    End Sub

    Private Sub btnReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            btnWireRopeReference.Click, btnPowerLineReference.Click, _
            btnEnsenReference.Click, btnKinsenReference.Click

        ' One handler serves all four reference buttons, and the sender identifies which
        ' category's filter, title and type to pass on.
        Dim btn = CType(sender, Button)
        Dim filter = ""
        Dim title = ""
        Dim moveType As MainteType

        If btn.Equals(btnWireRopeReference) Then
            filter = "ワイヤ・ロープバックアップファイル(*.pwmb)|*.pwmb"
            title = "ワイヤ・ロープのバックアップファイルを選択してください。"
            moveType = MainteType.WireRope
        ElseIf btn.Equals(btnPowerLineReference) Then
            filter = "電力線バックアップファイル(*.ppmb)|*.ppmb"
            title = "電力線のバックアップファイルを選択してください。"
            moveType = MainteType.PowerLine
        ElseIf btn.Equals(btnEnsenReference) Then
            filter = "延線施工バックアップファイル(*.pemb)|*.pemb"
            title = "延線施工のバックアップファイルを選択してください。"
            moveType = MainteType.EnsenSekou
        ElseIf btn.Equals(btnKinsenReference) Then
            filter = "緊線施工バックアップファイル(*.pkmb)|*.pkmb"
            title = "緊線施工のバックアップファイルを選択してください。"
            moveType = MainteType.KinsenSekou
        End If

        ' FileSelect does the picking and checking. The text box changes only if the chosen file
        ' loads without error.
        FileSelect(moveType, filter, title)

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        btnWireRopeClear.Click, btnPowerLineClear.Click, _
        btnEnsenClear.Click, btnKinsenClear.Click

        Dim btn = CType(sender, Button)

        ' Emptying a box takes that category out of the restore, because FileTakeShelter and
        ' FileRestore skip empty boxes. Data already filled into dsDataMainte is left in place.
        If btn.Equals(btnWireRopeClear) Then
            txtWireRopeReference.Clear()
        ElseIf btn.Equals(btnPowerLineClear) Then
            txtPowerLineReference.Clear()
        ElseIf btn.Equals(btnEnsenClear) Then
            txtEnsenReference.Clear()
        ElseIf btn.Equals(btnKinsenClear) Then
            txtKinsenReference.Clear()
        End If

    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click

        ' The four paths are joined only to test whether any file was chosen. For example, four
        ' empty boxes give "", which shows the warning. The joined string is never used as a path.
        Dim sFilePath As String = ""
        sFilePath += txtWireRopeReference.Text
        sFilePath += txtPowerLineReference.Text
        sFilePath += txtEnsenReference.Text
        sFilePath += txtKinsenReference.Text

        If String.IsNullOrEmpty(sFilePath) Then
            MessageBoxCust.Show("復元するファイルを選択してください。", "復元ファイルが未選択です。", _
                 MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Button2 (No) is the default button, so pressing Enter cancels the restore.
        Dim result = MessageBoxCust.Show("バックアップの復元を開始します。よろしいですか？", _
                          "バックアップファイルの復元", MessageBoxButtons.YesNo, _
                          MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        If result = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' The form closes with OK only when both the backup copy and the restore copy succeed. On
        ' failure it stays open with the selections intact.
        If Me.Restore Then

            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        End If


    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click

        ' Closes with Cancel and copies no files.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub FileSelect(ByVal type As MainteType, _
                           ByVal filter As String, _
                           ByVal title As String)

        ' Using disposes of the dialog on every path out, including the Exit Sub inside the Catch
        ' blocks.
        Using openFile As New OpenFileDialog

            openFile.Filter = filter
            openFile.Title = title
            ' Puts the process's current directory back after the dialog closes, so later relative
            ' paths are not affected by where the user browsed.
            openFile.RestoreDirectory = True

            Dim conStr As String

            ' The selected file name is appended directly after "Data Source=", so each branch
            ' builds the full connection string from this prefix.
            conStr = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                     "Data Source="
            If openFile.ShowDialog = Windows.Forms.DialogResult.OK Then

                Select Case type

                    Case MainteType.WireRope

                        ' Filling the table is the check that the file is a valid backup of this
                        ' kind. If the file cannot be opened as a Jet database, or lacks the
                        ' expected table, Fill throws, the message is shown, and the text box
                        ' keeps its previous value.
                        taWireRopeData.ConnectionString = conStr & openFile.FileName
                        Try
                            taWireRopeData.Fill(dsDataMainte.WireRopeData)
                        Catch ex As Exception
                            MessageBoxCust.Show("ワイヤ・ロープのバックアップファイルではありません。" & _
                                 System.Environment.NewLine & "ワイヤ・ロープのバックアップファイルを選択してください。", _
                                 "ワイヤ・ロープのバックアップファイルではありません", MessageBoxButtons.OK, _
                                  MessageBoxIcon.Exclamation)
                            Exit Sub
                        End Try
                        ' The path is recorded only after a successful Fill. This path is what
                        ' FileRestore later copies from.
                        txtWireRopeReference.Text = openFile.FileName

                    Case MainteType.PowerLine

                        taPowerLineData.ConnectionString = conStr & openFile.FileName
                        Try
                            taPowerLineData.Fill(dsDataMainte.PowerLineData)
                        Catch ex As Exception
                            MessageBoxCust.Show("電力線のバックアップファイルではありません。" & _
                                 System.Environment.NewLine & "電力線のバックアップファイルを選択してください。", _
                                 "電力線のバックアップファイルではありません", MessageBoxButtons.OK, _
                                  MessageBoxIcon.Exclamation)
                            Exit Sub
                        End Try
                        txtPowerLineReference.Text = openFile.FileName

                    Case MainteType.EnsenSekou

                        taEnsenSekouMaster.ConnectionString = conStr & openFile.FileName
                        Try
                            taEnsenSekouMaster.Fill(dsDataMainte.EnsenSekouMaster)
                        Catch ex As Exception
                            MessageBoxCust.Show("延線施工のバックアップファイルではありません。" & _
                                 System.Environment.NewLine & "延線施工のバックアップファイルを選択してください。", _
                                 "延線施工のバックアップファイルではありません", MessageBoxButtons.OK, _
                                  MessageBoxIcon.Exclamation)
                            Exit Sub
                        End Try
                        txtEnsenReference.Text = openFile.FileName

                    Case MainteType.KinsenSekou

                        taKinsenSekouMaster.ConnectionString = conStr & openFile.FileName
                        Try
                            taKinsenSekouMaster.Fill(dsDataMainte.KinsenSekouMaster)
                        Catch ex As Exception
                            MessageBoxCust.Show("緊線施工のバックアップファイルではありません。" & _
                                 System.Environment.NewLine & "緊線施工のバックアップファイルを選択してください。", _
                                 "緊線施工のバックアップファイルではありません", MessageBoxButtons.OK, _
                                  MessageBoxIcon.Exclamation)
                            Exit Sub
                        End Try
                        txtKinsenReference.Text = openFile.FileName

                End Select

            End If

        End Using

    End Sub

    Private Function Restore() As Boolean

        ' The backup copy runs first, so the current files are saved before FileRestore overwrites
        ' them. If it fails, nothing is restored.
        If Not FileTakeShelter() Then
            Return False
        End If

        If Not FileRestore() Then
            Return False
        End If

        ' Shown only after both steps have returned True.
        MessageBoxCust.Show("ファイルの復元が完了しました。", "復元完了", _
             MessageBoxButtons.OK, MessageBoxIcon.Information)

        Return True

    End Function

    Private Function FileTakeShelter() As Boolean

        'データディレクトリのバックアップディレクトリパス
        Dim bkDir As String = PLCDataDirPath & "/backup"

        ' The backup folder sits under PLCDataDirPath and is created on first use.
        Try

            'バックアップディレクトリが存在しない場合、
            If Not IO.Directory.Exists(bkDir) Then
                'バックアップディレクトリを作成する
                IO.Directory.CreateDirectory(bkDir)
            End If

            ' A category is backed up only when a file was chosen for it. A data file that does
            ' not exist yet is skipped without error. Because the overwrite flag is True, each run
            ' replaces the previous backup of that file.
            If Not String.IsNullOrEmpty(txtWireRopeReference.Text) Then
                'ワイヤ・ロープのデータファイルをバックアップへコピーする
                If IO.File.Exists(WireMdbPath) Then
                    IO.File.Copy(WireMdbPath, bkDir & "/" & WireMdbName, True)
                End If
            End If

            If Not String.IsNullOrEmpty(txtPowerLineReference.Text) Then
                '電力線のデータファイルをバックアップへコピーする
                If IO.File.Exists(PLMdbPath) Then
                    IO.File.Copy(PLMdbPath, bkDir & "/" & PLMdbName, True)
                End If
            End If

            If Not String.IsNullOrEmpty(txtEnsenReference.Text) Then
                '延線施工のデータファイルをバックアップへコピーする
                If IO.File.Exists(EnsenSekouMdbPath) Then
                    IO.File.Copy(EnsenSekouMdbPath, bkDir & "/" & EnsenMdbName, True)
                End If
            End If

            If Not String.IsNullOrEmpty(txtKinsenReference.Text) Then
                '緊線施工のデータファイルをバックアップへコピーする
                If IO.File.Exists(KinsenSekouMdbPath) Then
                    IO.File.Copy(KinsenSekouMdbPath, bkDir & "/" & KinsenMdbName, True)
                End If
            End If

        Catch ex As Exception

            ' Any IO error stops the remaining copies and blocks the restore. Copies already made
            ' in this pass stay in the backup folder.
            MessageBoxCust.Show(ex.Message, "ファイルの退避に失敗しました。", _
                 MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False

        End Try

        Return True

    End Function

    Private Function FileRestore() As Boolean

        Dim reslutMsg As String = ""
        Try
            ' Makes sure the destination directory exists, because File.Copy does not create it.
            If Not IO.Directory.Exists(PLCDataDirPath) Then
                IO.Directory.CreateDirectory(PLCDataDirPath)
            End If

            If Not String.IsNullOrEmpty(txtWireRopeReference.Text) Then
                ' The chosen file may have been moved or deleted after selection. In that case the
                ' category's label is added to the message instead of raising an error, and the
                ' other categories still copy.
                If IO.File.Exists(txtWireRopeReference.Text) Then
                    IO.File.Copy(txtWireRopeReference.Text, WireMdbPath, True)
                Else
                    reslutMsg += "【ワイヤ・ロープ】"
                End If
            End If

            If Not String.IsNullOrEmpty(txtPowerLineReference.Text) Then
                If IO.File.Exists(txtPowerLineReference.Text) Then
                    IO.File.Copy(txtPowerLineReference.Text, PLMdbPath, True)
                Else
                    reslutMsg += "【電力線】"
                End If
            End If

            If Not String.IsNullOrEmpty(txtEnsenReference.Text) Then
                If IO.File.Exists(txtEnsenReference.Text) Then
                    IO.File.Copy(txtEnsenReference.Text, EnsenSekouMdbPath, True)
                Else
                    reslutMsg += "【延線施工】"
                End If
            End If

            If Not String.IsNullOrEmpty(txtKinsenReference.Text) Then
                If IO.File.Exists(txtKinsenReference.Text) Then
                    IO.File.Copy(txtKinsenReference.Text, KinsenSekouMdbPath, True)
                Else
                    reslutMsg += "【緊線施工】"
                End If
            End If

        Catch ex As Exception

            MessageBoxCust.Show(ex.Message, "ファイルの復元に失敗しました。", _
                 MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False

        End Try

        ' Lists every missing category at once. For example, if the power line and kinsen files
        ' are both gone, the message begins "【電力線】【緊線施工】". The method returns False even when
        ' other categories were copied, so the dialog stays open.
        If Not String.IsNullOrEmpty(reslutMsg) Then
            MessageBoxCust.Show(reslutMsg & "のファイルが見つからない為、これらの復元に失敗しました。", _
                 "復元失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        Return True


    End Function


End Class
