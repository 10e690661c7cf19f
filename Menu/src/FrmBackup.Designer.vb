<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBackup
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
        Dim Label1 As System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ckbKinsen = New System.Windows.Forms.CheckBox
        Me.ckbWireRope = New System.Windows.Forms.CheckBox
        Me.ckbEnsen = New System.Windows.Forms.CheckBox
        Me.ckbPowerLine = New System.Windows.Forms.CheckBox
        Me.btnStop = New System.Windows.Forms.Button
        Me.btnStart = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnSaveDirectryReference = New System.Windows.Forms.Button
        Me.txtSaveDirectry = New PritaNex.TextBox_Cust
        Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 9)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(281, 12)
        Label1.TabIndex = 1
        Label1.Text = "バックアップを行いたい項目を選択してください。"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ckbKinsen)
        Me.GroupBox1.Controls.Add(Me.ckbWireRope)
        Me.GroupBox1.Controls.Add(Me.ckbEnsen)
        Me.GroupBox1.Controls.Add(Me.ckbPowerLine)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 107)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 45)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "バックアップ項目"
        '
        'ckbKinsen
        '
        Me.ckbKinsen.AutoSize = True
        Me.ckbKinsen.Location = New System.Drawing.Point(328, 21)
        Me.ckbKinsen.Name = "ckbKinsen"
        Me.ckbKinsen.Size = New System.Drawing.Size(72, 16)
        Me.ckbKinsen.TabIndex = 3
        Me.ckbKinsen.Text = "緊線施工"
        Me.ckbKinsen.UseVisualStyleBackColor = True
        '
        'ckbWireRope
        '
        Me.ckbWireRope.AutoSize = True
        Me.ckbWireRope.Location = New System.Drawing.Point(32, 21)
        Me.ckbWireRope.Name = "ckbWireRope"
        Me.ckbWireRope.Size = New System.Drawing.Size(108, 16)
        Me.ckbWireRope.TabIndex = 0
        Me.ckbWireRope.Text = "ワイヤ・ロープ"
        Me.ckbWireRope.UseVisualStyleBackColor = True
        '
        'ckbEnsen
        '
        Me.ckbEnsen.AutoSize = True
        Me.ckbEnsen.Location = New System.Drawing.Point(240, 21)
        Me.ckbEnsen.Name = "ckbEnsen"
        Me.ckbEnsen.Size = New System.Drawing.Size(72, 16)
        Me.ckbEnsen.TabIndex = 2
        Me.ckbEnsen.Text = "延線施工"
        Me.ckbEnsen.UseVisualStyleBackColor = True
        '
        'ckbPowerLine
        '
        Me.ckbPowerLine.AutoSize = True
        Me.ckbPowerLine.Location = New System.Drawing.Point(160, 21)
        Me.ckbPowerLine.Name = "ckbPowerLine"
        Me.ckbPowerLine.Size = New System.Drawing.Size(60, 16)
        Me.ckbPowerLine.TabIndex = 1
        Me.ckbPowerLine.Text = "電力線"
        Me.ckbPowerLine.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(376, 158)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(59, 23)
        Me.btnStop.TabIndex = 3
        Me.btnStop.Text = "中止"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(312, 158)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(59, 23)
        Me.btnStart.TabIndex = 2
        Me.btnStart.Text = "開始"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(12, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(233, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "※選択不可の項目はファイルがありません"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnSaveDirectryReference)
        Me.GroupBox2.Controls.Add(Me.txtSaveDirectry)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 48)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "保存先の選択"
        '
        'btnSaveDirectryReference
        '
        Me.btnSaveDirectryReference.Location = New System.Drawing.Point(368, 16)
        Me.btnSaveDirectryReference.Name = "btnSaveDirectryReference"
        Me.btnSaveDirectryReference.Size = New System.Drawing.Size(56, 23)
        Me.btnSaveDirectryReference.TabIndex = 2
        Me.btnSaveDirectryReference.Text = "参照"
        Me.btnSaveDirectryReference.UseVisualStyleBackColor = True
        '
        'txtSaveDirectry
        '
        Me.txtSaveDirectry.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.txtSaveDirectry.Location = New System.Drawing.Point(8, 18)
        Me.txtSaveDirectry.Memo = Nothing
        Me.txtSaveDirectry.Name = "txtSaveDirectry"
        Me.txtSaveDirectry.Name2 = Nothing
        Me.txtSaveDirectry.ReadOnly = True
        Me.txtSaveDirectry.Size = New System.Drawing.Size(352, 19)
        Me.txtSaveDirectry.StringList = Nothing
        Me.txtSaveDirectry.TabIndex = 1
        Me.txtSaveDirectry.TabStop = False
        '
        'FrmBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(449, 186)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Label1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmBackup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "バックアップ"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ckbKinsen As System.Windows.Forms.CheckBox
    Friend WithEvents ckbWireRope As System.Windows.Forms.CheckBox
    Friend WithEvents ckbEnsen As System.Windows.Forms.CheckBox
    Friend WithEvents ckbPowerLine As System.Windows.Forms.CheckBox
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSaveDirectry As PritaNex.TextBox_Cust
    Friend WithEvents btnSaveDirectryReference As System.Windows.Forms.Button
End Class
