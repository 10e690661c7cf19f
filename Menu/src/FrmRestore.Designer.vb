<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRestore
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
        Me.gpbWireRope = New System.Windows.Forms.GroupBox
        Me.btnWireRopeClear = New System.Windows.Forms.Button
        Me.btnWireRopeReference = New System.Windows.Forms.Button
        Me.txtWireRopeReference = New PritaNex.TextBox_Cust
        Me.gpbPowerLine = New System.Windows.Forms.GroupBox
        Me.btnPowerLineClear = New System.Windows.Forms.Button
        Me.btnPowerLineReference = New System.Windows.Forms.Button
        Me.txtPowerLineReference = New PritaNex.TextBox_Cust
        Me.gpbEnsen = New System.Windows.Forms.GroupBox
        Me.btnEnsenClear = New System.Windows.Forms.Button
        Me.btnEnsenReference = New System.Windows.Forms.Button
        Me.txtEnsenReference = New PritaNex.TextBox_Cust
        Me.gpbKinsen = New System.Windows.Forms.GroupBox
        Me.btnKinsenClear = New System.Windows.Forms.Button
        Me.btnKinsenReference = New System.Windows.Forms.Button
        Me.txtKinsenReference = New PritaNex.TextBox_Cust
        Me.btnRestore = New System.Windows.Forms.Button
        Me.btnStop = New System.Windows.Forms.Button
        Me.dsDataMainte = New Menu.dsDataMainte
        Me.taPowerLineData = New Menu.dsDataMainteTableAdapters.PowerLineDataTableAdapter
        Me.taWireRopeData = New Menu.dsDataMainteTableAdapters.WireRopeDataTableAdapter
        Me.taEnsenSekouMaster = New Menu.dsDataMainteTableAdapters.EnsenSekouMasterTableAdapter
        Me.taKinsenSekouMaster = New Menu.dsDataMainteTableAdapters.KinsenSekouMasterTableAdapter
        Label1 = New System.Windows.Forms.Label
        Me.gpbWireRope.SuspendLayout()
        Me.gpbPowerLine.SuspendLayout()
        Me.gpbEnsen.SuspendLayout()
        Me.gpbKinsen.SuspendLayout()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(8, 8)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(305, 12)
        Label1.TabIndex = 1
        Label1.Text = "復元したいバックアップファイルを選択してください。"
        '
        'gpbWireRope
        '
        Me.gpbWireRope.Controls.Add(Me.btnWireRopeClear)
        Me.gpbWireRope.Controls.Add(Me.btnWireRopeReference)
        Me.gpbWireRope.Controls.Add(Me.txtWireRopeReference)
        Me.gpbWireRope.Location = New System.Drawing.Point(8, 32)
        Me.gpbWireRope.Name = "gpbWireRope"
        Me.gpbWireRope.Size = New System.Drawing.Size(496, 48)
        Me.gpbWireRope.TabIndex = 0
        Me.gpbWireRope.TabStop = False
        Me.gpbWireRope.Text = "ワイヤ・ロープ"
        '
        'btnWireRopeClear
        '
        Me.btnWireRopeClear.Location = New System.Drawing.Point(432, 16)
        Me.btnWireRopeClear.Name = "btnWireRopeClear"
        Me.btnWireRopeClear.Size = New System.Drawing.Size(56, 23)
        Me.btnWireRopeClear.TabIndex = 2
        Me.btnWireRopeClear.Text = "クリア"
        Me.btnWireRopeClear.UseVisualStyleBackColor = True
        '
        'btnWireRopeReference
        '
        Me.btnWireRopeReference.Location = New System.Drawing.Point(376, 16)
        Me.btnWireRopeReference.Name = "btnWireRopeReference"
        Me.btnWireRopeReference.Size = New System.Drawing.Size(56, 23)
        Me.btnWireRopeReference.TabIndex = 1
        Me.btnWireRopeReference.Text = "参照"
        Me.btnWireRopeReference.UseVisualStyleBackColor = True
        '
        'txtWireRopeReference
        '
        Me.txtWireRopeReference.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.txtWireRopeReference.Location = New System.Drawing.Point(16, 18)
        Me.txtWireRopeReference.Memo = Nothing
        Me.txtWireRopeReference.Name = "txtWireRopeReference"
        Me.txtWireRopeReference.Name2 = Nothing
        Me.txtWireRopeReference.ReadOnly = True
        Me.txtWireRopeReference.Size = New System.Drawing.Size(352, 19)
        Me.txtWireRopeReference.StringList = Nothing
        Me.txtWireRopeReference.TabIndex = 0
        Me.txtWireRopeReference.TabStop = False
        '
        'gpbPowerLine
        '
        Me.gpbPowerLine.Controls.Add(Me.btnPowerLineClear)
        Me.gpbPowerLine.Controls.Add(Me.btnPowerLineReference)
        Me.gpbPowerLine.Controls.Add(Me.txtPowerLineReference)
        Me.gpbPowerLine.Location = New System.Drawing.Point(8, 88)
        Me.gpbPowerLine.Name = "gpbPowerLine"
        Me.gpbPowerLine.Size = New System.Drawing.Size(496, 48)
        Me.gpbPowerLine.TabIndex = 2
        Me.gpbPowerLine.TabStop = False
        Me.gpbPowerLine.Text = "電　力　線"
        '
        'btnPowerLineClear
        '
        Me.btnPowerLineClear.Location = New System.Drawing.Point(432, 16)
        Me.btnPowerLineClear.Name = "btnPowerLineClear"
        Me.btnPowerLineClear.Size = New System.Drawing.Size(56, 23)
        Me.btnPowerLineClear.TabIndex = 2
        Me.btnPowerLineClear.Text = "クリア"
        Me.btnPowerLineClear.UseVisualStyleBackColor = True
        '
        'btnPowerLineReference
        '
        Me.btnPowerLineReference.Location = New System.Drawing.Point(376, 16)
        Me.btnPowerLineReference.Name = "btnPowerLineReference"
        Me.btnPowerLineReference.Size = New System.Drawing.Size(56, 23)
        Me.btnPowerLineReference.TabIndex = 1
        Me.btnPowerLineReference.Text = "参照"
        Me.btnPowerLineReference.UseVisualStyleBackColor = True
        '
        'txtPowerLineReference
        '
        Me.txtPowerLineReference.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.txtPowerLineReference.Location = New System.Drawing.Point(16, 18)
        Me.txtPowerLineReference.Memo = Nothing
        Me.txtPowerLineReference.Name = "txtPowerLineReference"
        Me.txtPowerLineReference.Name2 = Nothing
        Me.txtPowerLineReference.ReadOnly = True
        Me.txtPowerLineReference.Size = New System.Drawing.Size(352, 19)
        Me.txtPowerLineReference.StringList = Nothing
        Me.txtPowerLineReference.TabIndex = 0
        Me.txtPowerLineReference.TabStop = False
        '
        'gpbEnsen
        '
        Me.gpbEnsen.Controls.Add(Me.btnEnsenClear)
        Me.gpbEnsen.Controls.Add(Me.btnEnsenReference)
        Me.gpbEnsen.Controls.Add(Me.txtEnsenReference)
        Me.gpbEnsen.Location = New System.Drawing.Point(8, 144)
        Me.gpbEnsen.Name = "gpbEnsen"
        Me.gpbEnsen.Size = New System.Drawing.Size(496, 48)
        Me.gpbEnsen.TabIndex = 3
        Me.gpbEnsen.TabStop = False
        Me.gpbEnsen.Text = "延 線 施 工"
        '
        'btnEnsenClear
        '
        Me.btnEnsenClear.Location = New System.Drawing.Point(432, 15)
        Me.btnEnsenClear.Name = "btnEnsenClear"
        Me.btnEnsenClear.Size = New System.Drawing.Size(56, 23)
        Me.btnEnsenClear.TabIndex = 2
        Me.btnEnsenClear.Text = "クリア"
        Me.btnEnsenClear.UseVisualStyleBackColor = True
        '
        'btnEnsenReference
        '
        Me.btnEnsenReference.Location = New System.Drawing.Point(376, 15)
        Me.btnEnsenReference.Name = "btnEnsenReference"
        Me.btnEnsenReference.Size = New System.Drawing.Size(56, 23)
        Me.btnEnsenReference.TabIndex = 1
        Me.btnEnsenReference.Text = "参照"
        Me.btnEnsenReference.UseVisualStyleBackColor = True
        '
        'txtEnsenReference
        '
        Me.txtEnsenReference.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.txtEnsenReference.Location = New System.Drawing.Point(16, 17)
        Me.txtEnsenReference.Memo = Nothing
        Me.txtEnsenReference.Name = "txtEnsenReference"
        Me.txtEnsenReference.Name2 = Nothing
        Me.txtEnsenReference.ReadOnly = True
        Me.txtEnsenReference.Size = New System.Drawing.Size(352, 19)
        Me.txtEnsenReference.StringList = Nothing
        Me.txtEnsenReference.TabIndex = 0
        Me.txtEnsenReference.TabStop = False
        '
        'gpbKinsen
        '
        Me.gpbKinsen.Controls.Add(Me.btnKinsenClear)
        Me.gpbKinsen.Controls.Add(Me.btnKinsenReference)
        Me.gpbKinsen.Controls.Add(Me.txtKinsenReference)
        Me.gpbKinsen.Location = New System.Drawing.Point(8, 200)
        Me.gpbKinsen.Name = "gpbKinsen"
        Me.gpbKinsen.Size = New System.Drawing.Size(496, 48)
        Me.gpbKinsen.TabIndex = 4
        Me.gpbKinsen.TabStop = False
        Me.gpbKinsen.Text = "緊 線 施 工"
        '
        'btnKinsenClear
        '
        Me.btnKinsenClear.Location = New System.Drawing.Point(432, 15)
        Me.btnKinsenClear.Name = "btnKinsenClear"
        Me.btnKinsenClear.Size = New System.Drawing.Size(56, 23)
        Me.btnKinsenClear.TabIndex = 2
        Me.btnKinsenClear.Text = "クリア"
        Me.btnKinsenClear.UseVisualStyleBackColor = True
        '
        'btnKinsenReference
        '
        Me.btnKinsenReference.Location = New System.Drawing.Point(376, 15)
        Me.btnKinsenReference.Name = "btnKinsenReference"
        Me.btnKinsenReference.Size = New System.Drawing.Size(56, 23)
        Me.btnKinsenReference.TabIndex = 1
        Me.btnKinsenReference.Text = "参照"
        Me.btnKinsenReference.UseVisualStyleBackColor = True
        '
        'txtKinsenReference
        '
        Me.txtKinsenReference.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.txtKinsenReference.Location = New System.Drawing.Point(16, 17)
        Me.txtKinsenReference.Memo = Nothing
        Me.txtKinsenReference.Name = "txtKinsenReference"
        Me.txtKinsenReference.Name2 = Nothing
        Me.txtKinsenReference.ReadOnly = True
        Me.txtKinsenReference.Size = New System.Drawing.Size(352, 19)
        Me.txtKinsenReference.StringList = Nothing
        Me.txtKinsenReference.TabIndex = 0
        Me.txtKinsenReference.TabStop = False
        '
        'btnRestore
        '
        Me.btnRestore.Location = New System.Drawing.Point(384, 251)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(56, 23)
        Me.btnRestore.TabIndex = 5
        Me.btnRestore.Text = "復元"
        Me.btnRestore.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(440, 251)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(56, 23)
        Me.btnStop.TabIndex = 6
        Me.btnStop.Text = "中止"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'dsDataMainte
        '
        Me.dsDataMainte.DataSetName = "dsDataMainte"
        Me.dsDataMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPowerLineData
        '
        Me.taPowerLineData.ClearBeforeFill = True
        '
        'taWireRopeData
        '
        Me.taWireRopeData.ClearBeforeFill = True
        '
        'taEnsenSekouMaster
        '
        Me.taEnsenSekouMaster.ClearBeforeFill = True
        '
        'taKinsenSekouMaster
        '
        Me.taKinsenSekouMaster.ClearBeforeFill = True
        '
        'FrmRestore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(512, 277)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.gpbKinsen)
        Me.Controls.Add(Me.gpbEnsen)
        Me.Controls.Add(Me.gpbPowerLine)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.gpbWireRope)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmRestore"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "バックアップの復元"
        Me.gpbWireRope.ResumeLayout(False)
        Me.gpbWireRope.PerformLayout()
        Me.gpbPowerLine.ResumeLayout(False)
        Me.gpbPowerLine.PerformLayout()
        Me.gpbEnsen.ResumeLayout(False)
        Me.gpbEnsen.PerformLayout()
        Me.gpbKinsen.ResumeLayout(False)
        Me.gpbKinsen.PerformLayout()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gpbWireRope As System.Windows.Forms.GroupBox
    Friend WithEvents gpbPowerLine As System.Windows.Forms.GroupBox
    Friend WithEvents txtWireRopeReference As PritaNex.TextBox_Cust
    Friend WithEvents gpbEnsen As System.Windows.Forms.GroupBox
    Friend WithEvents gpbKinsen As System.Windows.Forms.GroupBox
    Friend WithEvents btnWireRopeReference As System.Windows.Forms.Button
    Friend WithEvents btnPowerLineReference As System.Windows.Forms.Button
    Friend WithEvents txtPowerLineReference As PritaNex.TextBox_Cust
    Friend WithEvents txtEnsenReference As PritaNex.TextBox_Cust
    Friend WithEvents txtKinsenReference As PritaNex.TextBox_Cust
    Friend WithEvents btnEnsenReference As System.Windows.Forms.Button
    Friend WithEvents btnKinsenReference As System.Windows.Forms.Button
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnWireRopeClear As System.Windows.Forms.Button
    Friend WithEvents btnPowerLineClear As System.Windows.Forms.Button
    Friend WithEvents btnEnsenClear As System.Windows.Forms.Button
    Friend WithEvents btnKinsenClear As System.Windows.Forms.Button
    Friend WithEvents dsDataMainte As Menu.dsDataMainte
    Friend WithEvents taPowerLineData As Menu.dsDataMainteTableAdapters.PowerLineDataTableAdapter
    Friend WithEvents taWireRopeData As Menu.dsDataMainteTableAdapters.WireRopeDataTableAdapter
    Friend WithEvents taEnsenSekouMaster As Menu.dsDataMainteTableAdapters.EnsenSekouMasterTableAdapter
    Friend WithEvents taKinsenSekouMaster As Menu.dsDataMainteTableAdapters.KinsenSekouMasterTableAdapter
End Class
