<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImportKinsenEdit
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
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.txtLineName = New PritaNex.TextBox_Cust
        Me.dsDataMainte = New Menu.dsDataMainte
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.bsKinsenSekouMasterImport = New System.Windows.Forms.BindingSource(Me.components)
        Me.gpbLineName = New System.Windows.Forms.GroupBox
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKinsenSekouMasterImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbLineName.SuspendLayout()
        Me.SuspendLayout()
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
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(400, 30)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(400, 6)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 23)
        Me.btnOK.TabIndex = 9
        Me.btnOK.Text = "確　定"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'bsKinsenSekouMasterImport
        '
        Me.bsKinsenSekouMasterImport.DataMember = "KinsenSekouMasterImport"
        Me.bsKinsenSekouMasterImport.DataSource = Me.dsDataMainte
        '
        'gpbLineName
        '
        Me.gpbLineName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbLineName.Controls.Add(Me.txtLineName)
        Me.gpbLineName.Location = New System.Drawing.Point(8, 6)
        Me.gpbLineName.Name = "gpbLineName"
        Me.gpbLineName.Size = New System.Drawing.Size(384, 40)
        Me.gpbLineName.TabIndex = 7
        Me.gpbLineName.TabStop = False
        Me.gpbLineName.Text = "線路名"
        '
        'FrmImportKinsenEdit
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
        Me.Name = "FrmImportKinsenEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "緊線線路名の編集"
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKinsenSekouMasterImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbLineName.ResumeLayout(False)
        Me.gpbLineName.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtLineName As PritaNex.TextBox_Cust
    Friend WithEvents dsDataMainte As Menu.dsDataMainte
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents bsKinsenSekouMasterImport As System.Windows.Forms.BindingSource
    Friend WithEvents gpbLineName As System.Windows.Forms.GroupBox
End Class
