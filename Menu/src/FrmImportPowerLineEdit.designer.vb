<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImportPowerLineEdit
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
        Me.components = New System.ComponentModel.Container
        Me.dsDataMainte = New dsDataMainte
        Me.bsPowerLineImportData = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtSyubetsu = New PritaNex.TextBox_Cust
        Me.gpbSyubetsu = New System.Windows.Forms.GroupBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPowerLineImportData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSyubetsu.SuspendLayout()
        Me.SuspendLayout()
        '
        'dsDataMainte
        '
        Me.dsDataMainte.DataSetName = "dsDataMainte"
        Me.dsDataMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsPowerLineImportData
        '
        Me.bsPowerLineImportData.DataMember = "PowerLineImportData"
        Me.bsPowerLineImportData.DataSource = Me.dsDataMainte
        '
        'txtSyubetsu
        '
        Me.txtSyubetsu.Location = New System.Drawing.Point(8, 16)
        Me.txtSyubetsu.MaxLength = 10
        Me.txtSyubetsu.Memo = Nothing
        Me.txtSyubetsu.Name = "txtSyubetsu"
        Me.txtSyubetsu.Name2 = Nothing
        Me.txtSyubetsu.Size = New System.Drawing.Size(128, 19)
        Me.txtSyubetsu.StringList = Nothing
        Me.txtSyubetsu.TabIndex = 0
        '
        'gpbSyubetsu
        '
        Me.gpbSyubetsu.Controls.Add(Me.txtSyubetsu)
        Me.gpbSyubetsu.Location = New System.Drawing.Point(8, 8)
        Me.gpbSyubetsu.Name = "gpbSyubetsu"
        Me.gpbSyubetsu.Size = New System.Drawing.Size(144, 40)
        Me.gpbSyubetsu.TabIndex = 2
        Me.gpbSyubetsu.TabStop = False
        Me.gpbSyubetsu.Text = "電線種別名"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(160, 8)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 23)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "確　定"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(160, 32)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'FrmImportPowerLineEdit
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(247, 59)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gpbSyubetsu)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmImportPowerLineEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "電線種別名の編集"
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPowerLineImportData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSyubetsu.ResumeLayout(False)
        Me.gpbSyubetsu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dsDataMainte As dsDataMainte
    Friend WithEvents bsPowerLineImportData As System.Windows.Forms.BindingSource
    Friend WithEvents txtSyubetsu As PritaNex.TextBox_Cust
    Friend WithEvents gpbSyubetsu As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
