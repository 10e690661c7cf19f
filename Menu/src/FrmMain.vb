Option Explicit On 

''' <summary>
''' Main menu form for the data maintenance tool. Each data button hides the menu, opens its own
''' editor or utility form modally with this form as owner, and shows the menu again when that form
''' closes. The four data buttons first call ModIO.FileIsNotFound on a database name under
''' mod2.PLCDataDirPath, and open nothing when it returns False. Import reads a binary file and
''' passes the result to ImportFormOpen, which chooses an import form by the object's runtime type.
''' Enter and MouseHover on every button both go to HelpMessage, which fills rtxtMessage with a
''' fixed description of that button.
''' </summary>
Public Class FrmMain

#Region "イベント"

    ''' <summary>Form初期表示処理</summary>
    Public Sub New()
        'この呼び出しはデザイナで必要です。
        InitializeComponent()

        'フォームの初期化処理を InitializeComponent 呼び出しの後で追加します。
        If gshsck.FrmHsck.IstFrmHaspCheck Is Nothing Then
            ' When this shared field is Nothing, the form is made fully transparent so it never
            ' shows, and the whole process ends at once with exit code 1, so no later handler in
            ' this class runs.
            Me.Opacity = 0
            Environment.Exit(1)
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'フォームロード時
        Me.Icon = My.Resources.icon

    End Sub

    ''' <summary>「電力線」ボタンクリック時のイベント</summary>
    Private Sub btnDenryokuSenData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDenryokuSenData.Click
        ' The form is created before the Try so the Finally can dispose it. The Finally also runs
        ' on the early Exit Sub and when ShowDialog throws, so the menu is made visible again and
        ' f is released on every path.
        Dim f As New DMPowerLine.FrmPowerLineDataMainte
        Try
            ' A False result ends the handler before the menu is hidden. Any message to the user
            ' on that path comes from ModIO, not from this class.
            If ModIO.FileIsNotFound(mod2.PLCDataDirPath, mod2.PLMdbName) = False Then
                Exit Sub
            End If

            Me.Visible = False
            'フォーム呼び出し
            f.ShowDialog(Me)
        Finally
            Me.Visible = True
            f.Dispose()
        End Try
    End Sub

    ''' <summary>「ワイヤ・ロープ」ボタンクリック時のイベント</summary>
    Private Sub btnWireData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWireData.Click
        ' Same Try/Finally pattern as the power line handler, checking mod2.WireMdbName instead.
        Dim f As New DMWire.FrmWireMainte
        Try
            If ModIO.FileIsNotFound(mod2.PLCDataDirPath, mod2.WireMdbName) = False Then
                Exit Sub
            End If

            Me.Visible = False
            'フォーム呼び出し
            f.ShowDialog(Me)
        Finally
            Me.Visible = True
            f.Dispose()
        End Try
    End Sub

    ''' <summary>「延線施工」ボタンクリック時のイベント</summary>
    Private Sub btnEnsenSekouData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnsenSekouData.Click
        ' Using disposes f on every exit, including the early Exit Sub. Unlike the two handlers
        ' above, restoring visibility sits inside the block, so it happens only when ShowDialog
        ' returns normally.
        Using f As New DMEnsenSekou.FrmEnsenTop
            ' The database name here is a literal, not a mod2 member, so a rename must be made in
            ' this line.
            If ModIO.FileIsNotFound(mod2.PLCDataDirPath, "EnsenSekou.mdb") = False Then
                Exit Sub
            End If

            Me.Visible = False
            'フォーム呼び出し
            f.ShowDialog(Me)
            Me.Visible = True
        End Using
    End Sub

    ''' <summary>「緊線施工」ボタンクリック時のイベント</summary>
    Private Sub btnKinsenSekouData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKinsenSekouData.Click
        ' Same pattern as the stringing handler, with the form from PritaNex and its own literal
        ' database name.
        Using f As New PritaNex.FrmKinsenTop
            If ModIO.FileIsNotFound(mod2.PLCDataDirPath, "KinsenSekou.mdb") = False Then
                Exit Sub
            End If

            Me.Visible = False
            'フォーム呼び出し
            f.ShowDialog(Me)
            Me.Visible = True
        End Using
    End Sub
    ''' <summary>「バックアップ」ボタンクリック時のイベント</summary>
    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        ' Backup, restore and export open their forms with no database file check.
        Using f As New FrmBackup
            Me.Visible = False
            'フォーム呼び出し
            f.ShowDialog(Me)
            Me.Visible = True
        End Using
    End Sub

    ''' <summary>「バックアップ復元」ボタンクリック時のイベント</summary>
    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        Using f As New FrmRestore
            Me.Visible = False
            'フォーム呼び出し
            f.ShowDialog(Me)
            Me.Visible = True
        End Using
    End Sub

    ''' <summary>「エクスポート」ボタンクリック時のイベント</summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Using f As New FrmExportSelectMenu
            Me.Visible = False
            'フォーム呼び出し
            f.ShowDialog(Me)
            Me.Visible = True
        End Using

    End Sub

    ''' <summary>「インポート」ボタンクリック時のイベント</summary>
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click

        'ファイルオープン
        Dim obj As Object = Nothing
        ' The dialog stays undisposed until ImportFormOpen returns, because that call is inside
        ' this Using block.
        Using d As New OpenFileDialog
            ' A single filter entry accepts all four export extensions, so one dialog serves every
            ' data type.
            d.Filter = "データメンテナンスエクスポートファイル(*.ppme;*.pwme;*.peme;*.pkme)|*.ppme;*.pwme;*.peme;*.pkme"
            d.Title = "開くファイルを選択してください"
            ' Puts the process's current directory back after the dialog closes, so relative paths
            ' elsewhere are not moved by the user's browsing.
            d.RestoreDirectory = True
            ' Only the conversion-error and cancel results stop the import here. Any other result
            ' falls through to ImportFormOpen with obj as it stands after the call, and
            ' ImportFormOpen ignores an object of no known type.
            Select Case Gslsn08.Sys.FIOsn.OpenFromBinaryFile(d, obj)

                Case Gslsn08.Sys.FIOsn.FileSOResult.IsVBConverError
                    v_Msg.BoxCritical("ファイルが破損しているか、データメンテナンスのエクスポートファイルではありません。", _
                                        "インポートに失敗しました。")
                    Exit Sub
                Case Gslsn08.Sys.FIOsn.FileSOResult.IsCancel
                    Exit Sub
            End Select

            'インポート用フォーム表示
            ImportFormOpen(obj)

        End Using

    End Sub

    ''' <summary>「終了」ボタンクリック時のイベント</summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click, tspExit.Click
        ' Shared by the Exit button and the tspExit menu item. Application.Exit closes every open
        ' form and ends the message loop.
        Windows.Forms.Application.Exit()
    End Sub
    ''' <summary>ボタン選択時にメッセージを行う</summary>
    Private Sub btn_Enter(ByVal sender As Object, _
                                 ByVal e As System.EventArgs) Handles btnExit.Enter, btnEnsenSekouData.Enter, btnBackup.Enter, btnDenryokuSenData.Enter, btnExport.Enter _
                                                , btnImport.Enter, btnKinsenSekouData.Enter, btnRestore.Enter, btnWireData.Enter

        Dim wCon As System.Windows.Forms.Control
        ' DirectCast throws if sender is not a Control. Every event listed in Handles comes from a
        ' button, so the cast holds for them.
        wCon = DirectCast(sender, System.Windows.Forms.Control)

        HelpMessage(wCon)

    End Sub

    ''' <summary>ボタンにマウス配置時にメッセージを行う</summary>
    Private Sub btn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) _
                                Handles btnBackup.MouseHover, btnDenryokuSenData.MouseHover, btnEnsenSekouData.MouseHover, btnExit.MouseHover, btnExport.MouseHover _
                                                , btnImport.MouseHover, btnKinsenSekouData.MouseHover, btnRestore.MouseHover, btnWireData.MouseHover

        ' Mouse hover gives the same help text as keyboard focus, so the text box follows
        ' whichever came last.
        Dim wCon As System.Windows.Forms.Control
        wCon = DirectCast(sender, System.Windows.Forms.Control)

        HelpMessage(wCon)

    End Sub
#End Region

#Region "バージョン情報"

    ''' <summary>「バージョン情報」メニュークリック時のイベント</summary>
    Private Sub tsmVerInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmVerInfo.Click
        'バージョン情報表示
        Using f As New AbxVerInf
            ' Shown with no owner and without hiding the menu, unlike the other forms opened from
            ' this class.
            f.ShowDialog()
        End Using
    End Sub

#End Region

#Region "インポート用フォームの表示を行う"

    ''' <summary>
    ''' インポート用フォームの表示を行う
    ''' </summary>
    ''' <param name="obj">読み込み対象のデータ</param>
    Private Sub ImportFormOpen(ByVal obj As Object)

        ' The checks run in order and stop at the first match. If obj is Nothing or matches no
        ' branch, TypeOf is False everywhere, so no form opens and nothing is reported.
        If TypeOf obj Is ClsPowerLineSave Then

            ' The DirectCast cannot fail because the TypeOf check above already matched the same
            ' type. The import form receives the typed object through its constructor.
            Using f As New FrmImportPowerLine(DirectCast(obj, ClsPowerLineSave))
                Me.Visible = False
                'フォーム呼び出し
                f.ShowDialog(Me)
                Me.Visible = True
            End Using

        ElseIf TypeOf obj Is ClsWireRopeSave Then

            Using f As New FrmImportWireRope(DirectCast(obj, ClsWireRopeSave))
                Me.Visible = False
                'フォーム呼び出し
                f.ShowDialog(Me)
                Me.Visible = True
            End Using

        ElseIf TypeOf obj Is ClsEnsenSekouSave Then

            Using f As New FrmImportEnsen(DirectCast(obj, ClsEnsenSekouSave))
                Me.Visible = False
                'フォーム呼び出し
                f.ShowDialog(Me)
                Me.Visible = True
            End Using
        ElseIf TypeOf obj Is ClsKinsenSekouSave Then
            Using f As New FrmImportKinsen(DirectCast(obj, ClsKinsenSekouSave))
                Me.Visible = False
                'フォーム呼び出し
                f.ShowDialog(Me)
                Me.Visible = True

            End Using
        End If
    End Sub

#End Region

#Region "ヘルプメッセージを表示する"
    ''' <summary>
    ''' Builds the help text for ctrl by comparing it with each menu button through Equals. A
    ''' control that matches none leaves wMsg empty, which clears the box. Every line starts with a
    ''' full-width space, and the heading is followed by a blank line.
    ''' </summary>
    Private Sub HelpMessage(ByVal ctrl As System.Windows.Forms.Control)

        'メッセージ文字列(改行コード付き):
        Dim wMsg As String = ""

        If ctrl.Equals(btnDenryokuSenData) Then
            wMsg = "　<<電力線>>" & Environment.NewLine & Environment.NewLine

            wMsg += "　電力線情報のメンテナンスを" & Environment.NewLine
            wMsg += "　行う。"
        ElseIf ctrl.Equals(btnWireData) Then
            wMsg = "　<<ワイヤ・ロープ>>" & Environment.NewLine & Environment.NewLine

            wMsg += "　ワイヤ・ロープ情報のメンテ" & Environment.NewLine
            wMsg += "　ナンスを行う。"
        ElseIf ctrl.Equals(btnEnsenSekouData) Then

            wMsg = "　<<延線施工>>" & Environment.NewLine & Environment.NewLine

            wMsg += "　延線施工情報のメンテナンス" & Environment.NewLine
            wMsg += "　を行う。"
        ElseIf ctrl.Equals(btnKinsenSekouData) Then

            wMsg = "　<<緊線施工>>" & Environment.NewLine & Environment.NewLine

            wMsg += "　緊線施工情報のメンテナンス" & Environment.NewLine
            wMsg += "　を行う。"
        ElseIf ctrl.Equals(btnBackup) Then

            wMsg = "　<<バックアップ>>" & Environment.NewLine & Environment.NewLine

            wMsg += "　電力線、ワイヤ・ロープ、" & Environment.NewLine
            wMsg += "　延線施工、緊線施工における" & Environment.NewLine
            wMsg += "　現在の登録情報の一括及び、" & Environment.NewLine
            wMsg += "　個別のバックアップを行う。"

        ElseIf ctrl.Equals(btnRestore) Then

            wMsg = "　<<バックアップ>>" & Environment.NewLine & Environment.NewLine

            wMsg += "　電力線、ワイヤ・ロープ、" & Environment.NewLine
            wMsg += "　延線施工、緊線施工における" & Environment.NewLine
            wMsg += "　バックアップデータの一括及" & Environment.NewLine
            wMsg += "　び、個別での復元を行う。"

        ElseIf ctrl.Equals(btnExport) Then

            wMsg = "　<<エクスポート>>" & Environment.NewLine & Environment.NewLine

            wMsg += "　電力線、ワイヤ・ロープ、" & Environment.NewLine
            wMsg += "　延線施工、緊線施工における" & Environment.NewLine
            wMsg += "　指定項目(特定の電力線や線路" & Environment.NewLine
            wMsg += "　など)の保存を行う。"

        ElseIf ctrl.Equals(btnImport) Then

            wMsg = "　<<インポート>>" & Environment.NewLine & Environment.NewLine

            wMsg += "　エクスポートされたデータを" & Environment.NewLine
            wMsg += "　現在の登録情報への追加を行" & Environment.NewLine
            wMsg += "　う。"

        ElseIf ctrl.Equals(btnExit) Then
            wMsg = "　<<終了>>" & Environment.NewLine & Environment.NewLine

            wMsg += "　データメンテナンスの終了"

        End If
        ' Replaces the whole previous text rather than appending to it, so only one button's
        ' description is ever shown.
        rtxtMessage.Text = wMsg
    End Sub
#End Region

End Class
