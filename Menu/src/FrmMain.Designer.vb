<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picTitle = New System.Windows.Forms.PictureBox
        Me.btnDenryokuSenData = New System.Windows.Forms.Button
        Me.btnKinsenSekouData = New System.Windows.Forms.Button
        Me.btnWireData = New System.Windows.Forms.Button
        Me.btnEnsenSekouData = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.msp = New System.Windows.Forms.MenuStrip
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem
        Me.tspExit = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmVerInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.gpbEntryEdit = New System.Windows.Forms.GroupBox
        Me.gpbBackup = New System.Windows.Forms.GroupBox
        Me.btnRestore = New System.Windows.Forms.Button
        Me.btnImport = New System.Windows.Forms.Button
        Me.btnBackup = New System.Windows.Forms.Button
        Me.btnExport = New System.Windows.Forms.Button
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msp.SuspendLayout()
        Me.gpbEntryEdit.SuspendLayout()
        Me.gpbBackup.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        Me.SuspendLayout()
        '
        'picTitle
        '
        Me.picTitle.BackColor = System.Drawing.SystemColors.ControlDark
        Me.picTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picTitle.Image = My.Resources.Resources.Ver_GIF
        Me.picTitle.Location = New System.Drawing.Point(29, 32)
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Size = New System.Drawing.Size(416, 88)
        Me.picTitle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTitle.TabIndex = 3
        Me.picTitle.TabStop = False
        '
        'btnDenryokuSenData
        '
        Me.btnDenryokuSenData.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDenryokuSenData.Location = New System.Drawing.Point(5, 15)
        Me.btnDenryokuSenData.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDenryokuSenData.Name = "btnDenryokuSenData"
        Me.btnDenryokuSenData.Size = New System.Drawing.Size(111, 30)
        Me.btnDenryokuSenData.TabIndex = 0
        Me.btnDenryokuSenData.Text = "電 力 線"
        Me.btnDenryokuSenData.UseVisualStyleBackColor = True
        '
        'btnKinsenSekouData
        '
        Me.btnKinsenSekouData.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKinsenSekouData.Location = New System.Drawing.Point(116, 45)
        Me.btnKinsenSekouData.Margin = New System.Windows.Forms.Padding(0)
        Me.btnKinsenSekouData.Name = "btnKinsenSekouData"
        Me.btnKinsenSekouData.Size = New System.Drawing.Size(111, 30)
        Me.btnKinsenSekouData.TabIndex = 3
        Me.btnKinsenSekouData.Text = "緊 線 施 工"
        Me.btnKinsenSekouData.UseVisualStyleBackColor = True
        '
        'btnWireData
        '
        Me.btnWireData.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnWireData.Location = New System.Drawing.Point(116, 15)
        Me.btnWireData.Margin = New System.Windows.Forms.Padding(0)
        Me.btnWireData.Name = "btnWireData"
        Me.btnWireData.Size = New System.Drawing.Size(111, 30)
        Me.btnWireData.TabIndex = 1
        Me.btnWireData.Text = "ワイヤ・ロープ"
        Me.btnWireData.UseVisualStyleBackColor = True
        '
        'btnEnsenSekouData
        '
        Me.btnEnsenSekouData.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEnsenSekouData.Location = New System.Drawing.Point(5, 45)
        Me.btnEnsenSekouData.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEnsenSekouData.Name = "btnEnsenSekouData"
        Me.btnEnsenSekouData.Size = New System.Drawing.Size(111, 30)
        Me.btnEnsenSekouData.TabIndex = 2
        Me.btnEnsenSekouData.Text = "延 線 施 工"
        Me.btnEnsenSekouData.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(386, 309)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "終　了"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmHelp})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(474, 20)
        Me.msp.TabIndex = 6
        Me.msp.Text = "MenuStrip1"
        '
        'tsmFile
        '
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspExit})
        Me.tsmFile.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tsmFile.Name = "tsmFile"
        Me.tsmFile.Size = New System.Drawing.Size(66, 16)
        Me.tsmFile.Text = "ファイル(&F)"
        '
        'tspExit
        '
        Me.tspExit.Name = "tspExit"
        Me.tspExit.Size = New System.Drawing.Size(117, 22)
        Me.tspExit.Text = "終　了(&X)"
        '
        'tsmHelp
        '
        Me.tsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmVerInfo})
        Me.tsmHelp.Name = "tsmHelp"
        Me.tsmHelp.Size = New System.Drawing.Size(62, 16)
        Me.tsmHelp.Text = "ヘルプ(&H)"
        '
        'tsmVerInfo
        '
        Me.tsmVerInfo.Name = "tsmVerInfo"
        Me.tsmVerInfo.Size = New System.Drawing.Size(161, 22)
        Me.tsmVerInfo.Text = "バージョン情報(&A)..."
        '
        'gpbEntryEdit
        '
        Me.gpbEntryEdit.Controls.Add(Me.btnDenryokuSenData)
        Me.gpbEntryEdit.Controls.Add(Me.btnEnsenSekouData)
        Me.gpbEntryEdit.Controls.Add(Me.btnKinsenSekouData)
        Me.gpbEntryEdit.Controls.Add(Me.btnWireData)
        Me.gpbEntryEdit.Location = New System.Drawing.Point(8, 136)
        Me.gpbEntryEdit.Name = "gpbEntryEdit"
        Me.gpbEntryEdit.Size = New System.Drawing.Size(232, 80)
        Me.gpbEntryEdit.TabIndex = 0
        Me.gpbEntryEdit.TabStop = False
        Me.gpbEntryEdit.Text = "登録・変更"
        '
        'gpbBackup
        '
        Me.gpbBackup.Controls.Add(Me.btnRestore)
        Me.gpbBackup.Controls.Add(Me.btnImport)
        Me.gpbBackup.Controls.Add(Me.btnBackup)
        Me.gpbBackup.Controls.Add(Me.btnExport)
        Me.gpbBackup.Location = New System.Drawing.Point(8, 224)
        Me.gpbBackup.Name = "gpbBackup"
        Me.gpbBackup.Size = New System.Drawing.Size(232, 80)
        Me.gpbBackup.TabIndex = 1
        Me.gpbBackup.TabStop = False
        Me.gpbBackup.Text = "バックアップ"
        '
        'btnRestore
        '
        Me.btnRestore.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRestore.Location = New System.Drawing.Point(116, 13)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(111, 30)
        Me.btnRestore.TabIndex = 1
        Me.btnRestore.Text = "バックアップ復元"
        Me.btnRestore.UseVisualStyleBackColor = True
        '
        'btnImport
        '
        Me.btnImport.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnImport.Location = New System.Drawing.Point(116, 43)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(111, 30)
        Me.btnImport.TabIndex = 3
        Me.btnImport.Text = "インポート"
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'btnBackup
        '
        Me.btnBackup.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBackup.Location = New System.Drawing.Point(5, 13)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(111, 30)
        Me.btnBackup.TabIndex = 0
        Me.btnBackup.Text = "バックアップ"
        Me.btnBackup.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExport.Location = New System.Drawing.Point(5, 43)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(111, 30)
        Me.btnExport.TabIndex = 2
        Me.btnExport.Text = "エクスポート"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtMessage)
        Me.gpbMessage.Location = New System.Drawing.Point(248, 136)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(216, 168)
        Me.gpbMessage.TabIndex = 7
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Location = New System.Drawing.Point(8, 16)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(200, 144)
        Me.rtxtMessage.TabIndex = 0
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = "　ああああああああああいいいいいいいいいい"
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 337)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.gpbBackup)
        Me.Controls.Add(Me.gpbEntryEdit)
        Me.Controls.Add(Me.msp)
        Me.Controls.Add(Me.picTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "技術計算データメンテナンス"
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.gpbEntryEdit.ResumeLayout(False)
        Me.gpbBackup.ResumeLayout(False)
        Me.gpbMessage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picTitle As System.Windows.Forms.PictureBox
    Friend WithEvents btnDenryokuSenData As System.Windows.Forms.Button
    Friend WithEvents btnKinsenSekouData As System.Windows.Forms.Button
    Friend WithEvents btnWireData As System.Windows.Forms.Button
    Friend WithEvents btnEnsenSekouData As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents msp As System.Windows.Forms.MenuStrip
    Private WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspExit As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsmHelp As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsmVerInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gpbEntryEdit As System.Windows.Forms.GroupBox
    Friend WithEvents gpbBackup As System.Windows.Forms.GroupBox
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnBackup As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Friend WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
End Class
