<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImportEnsenEdit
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
        Me.components = New System.ComponentModel.Container
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.gpbLineName = New System.Windows.Forms.GroupBox
        Me.txtLineName = New PritaNex.TextBox_Cust
        Me.dsDataMainte = New Menu.dsDataMainte
        Me.bsEnsenSekouMasterImport = New System.Windows.Forms.BindingSource(Me.components)
        Me.gpbLineName.SuspendLayout()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEnsenSekouMasterImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(400, 32)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(400, 8)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 23)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "確　定"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'gpbLineName
        '
        Me.gpbLineName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbLineName.Controls.Add(Me.txtLineName)
        Me.gpbLineName.Location = New System.Drawing.Point(8, 8)
        Me.gpbLineName.Name = "gpbLineName"
        Me.gpbLineName.Size = New System.Drawing.Size(384, 40)
        Me.gpbLineName.TabIndex = 4
        Me.gpbLineName.TabStop = False
        Me.gpbLineName.Text = "線路名"
        '
        'txtLineName
        '
        Me.txtLineName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLineName.Location = New System.Drawing.Point(8, 16)
        Me.txtLineName.MaxLength = 60
        Me.txtLineName.Memo = Nothing
        Me.txtLineName.Name = "txtLineName"
        Me.txtLineName.Name2 = Nothing
        Me.txtLineName.Size = New System.Drawing.Size(368, 19)
        Me.txtLineName.StringList = Nothing
        Me.txtLineName.TabIndex = 0
        '
        'dsDataMainte
        '
        Me.dsDataMainte.DataSetName = "dsDataMainte"
        Me.dsDataMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsEnsenSekouMasterImport
        '
        Me.bsEnsenSekouMasterImport.DataMember = "EnsenSekouMasterImport"
        Me.bsEnsenSekouMasterImport.DataSource = Me.dsDataMainte
        '
        'FrmImportEnsenEdit
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(489, 59)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gpbLineName)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmImportEnsenEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "延線線路名の編集"
        Me.gpbLineName.ResumeLayout(False)
        Me.gpbLineName.PerformLayout()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEnsenSekouMasterImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents gpbLineName As System.Windows.Forms.GroupBox
    Friend WithEvents txtLineName As PritaNex.TextBox_Cust
    Friend WithEvents dsDataMainte As Menu.dsDataMainte
    Friend WithEvents bsEnsenSekouMasterImport As System.Windows.Forms.BindingSource
End Class
