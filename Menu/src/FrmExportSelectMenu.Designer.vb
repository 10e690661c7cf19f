<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmExportSelectMenu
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gpbExportSelect = New System.Windows.Forms.GroupBox()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lbxExportSelect = New System.Windows.Forms.ListBox()
        Me.gpbExportSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbExportSelect
        '
        Me.gpbExportSelect.Controls.Add(Me.lbxExportSelect)
        Me.gpbExportSelect.Location = New System.Drawing.Point(8, 8)
        Me.gpbExportSelect.Name = "gpbExportSelect"
        Me.gpbExportSelect.Size = New System.Drawing.Size(160, 88)
        Me.gpbExportSelect.TabIndex = 2
        Me.gpbExportSelect.TabStop = False
        Me.gpbExportSelect.Text = "項目の選択"
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(176, 24)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 23)
        Me.btnSelect.TabIndex = 3
        Me.btnSelect.Text = "選　択"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(176, 56)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lbxExportSelect
        '
        Me.lbxExportSelect.FormattingEnabled = True
        Me.lbxExportSelect.ItemHeight = 12
        Me.lbxExportSelect.Location = New System.Drawing.Point(8, 16)
        Me.lbxExportSelect.Name = "lbxExportSelect"
        Me.lbxExportSelect.Size = New System.Drawing.Size(144, 64)
        Me.lbxExportSelect.TabIndex = 5
        '
        'FrmExportSelectMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(257, 104)
        Me.Controls.Add(Me.gpbExportSelect)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmExportSelectMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "エクスポート項目の選択"
        Me.gpbExportSelect.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbExportSelect As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents lbxExportSelect As System.Windows.Forms.ListBox
End Class
