<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImportWireRopeEdit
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
        Me.components = New System.ComponentModel.Container()
        Me.dsDataMainte = New Menu.dsDataMainte()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.gpbSyubetsu = New System.Windows.Forms.GroupBox()
        Me.txtSyubetsu = New PritaNex.TextBox_Cust()
        Me.bsWireRopeImportData = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSyubetsu.SuspendLayout()
        CType(Me.bsWireRopeImportData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dsDataMainte
        '
        Me.dsDataMainte.DataSetName = "dsDataMainte"
        Me.dsDataMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(160, 8)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 23)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "確　定"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'gpbSyubetsu
        '
        Me.gpbSyubetsu.Controls.Add(Me.txtSyubetsu)
        Me.gpbSyubetsu.Location = New System.Drawing.Point(8, 8)
        Me.gpbSyubetsu.Name = "gpbSyubetsu"
        Me.gpbSyubetsu.Size = New System.Drawing.Size(144, 40)
        Me.gpbSyubetsu.TabIndex = 4
        Me.gpbSyubetsu.TabStop = False
        Me.gpbSyubetsu.Text = "種別名"
        '
        'txtSyubetsu
        '
        Me.txtSyubetsu.Location = New System.Drawing.Point(8, 16)
        Me.txtSyubetsu.MaxLength = 15
        Me.txtSyubetsu.Memo = Nothing
        Me.txtSyubetsu.Name = "txtSyubetsu"
        Me.txtSyubetsu.Name2 = Nothing
        Me.txtSyubetsu.Size = New System.Drawing.Size(128, 19)
        Me.txtSyubetsu.StringList = Nothing
        Me.txtSyubetsu.TabIndex = 0
        '
        'bsWireRopeImportData
        '
        Me.bsWireRopeImportData.DataMember = "WireRopeImportData"
        Me.bsWireRopeImportData.DataSource = Me.dsDataMainte
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(160, 32)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'FrmImportWireRopeEdit
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(247, 59)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gpbSyubetsu)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmImportWireRopeEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "種別名の編集"
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSyubetsu.ResumeLayout(False)
        Me.gpbSyubetsu.PerformLayout()
        CType(Me.bsWireRopeImportData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dsDataMainte As dsDataMainte
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents gpbSyubetsu As System.Windows.Forms.GroupBox
    Friend WithEvents txtSyubetsu As PritaNex.TextBox_Cust
    Friend WithEvents bsWireRopeImportData As System.Windows.Forms.BindingSource
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
