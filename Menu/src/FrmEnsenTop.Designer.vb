Namespace DMEnsenSekou

    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class FrmEnsenTop
        Inherits Gslsn08.Win.Forms.Form_Cust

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
            Me.dsDataMainte = New Menu.dsDataMainte
            Me.bsEnsenSekouMaster = New System.Windows.Forms.BindingSource(Me.components)
            Me.taEnsenSekouMaster = New Menu.dsDataMainteTableAdapters.EnsenSekouMasterTableAdapter
            Me.dgvLine = New PritaNex.DataGridView_Cust
            Me.bsEnsenSekou = New System.Windows.Forms.BindingSource(Me.components)
            Me.taEnsenSekou = New Menu.dsDataMainteTableAdapters.EnsenSekouTableAdapter
            Me.dgvTettou = New PritaNex.DataGridView_Cust
            Me.btnTettouAdd = New System.Windows.Forms.Button
            Me.btnTettouDelete = New System.Windows.Forms.Button
            Me.GroupBox1 = New System.Windows.Forms.GroupBox
            Me.btnLineAdd = New System.Windows.Forms.Button
            Me.btnLineDelete = New System.Windows.Forms.Button
            Me.btnSave = New System.Windows.Forms.Button
            Me.btnClose = New System.Windows.Forms.Button
            CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.bsEnsenSekouMaster, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvLine, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvTettou, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.GroupBox1.SuspendLayout()
            Me.SuspendLayout()
            '
            'dsDataMainte
            '
            Me.dsDataMainte.DataSetName = "dsDataMainte"
            Me.dsDataMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            '
            'bsEnsenSekouMaster
            '
            Me.bsEnsenSekouMaster.DataMember = "EnsenSekouMaster"
            Me.bsEnsenSekouMaster.DataSource = Me.dsDataMainte
            '
            'taEnsenSekouMaster
            '
            Me.taEnsenSekouMaster.ClearBeforeFill = True
            '
            'dgvLine
            '
            Me.dgvLine.AllowUserToAddRows = False
            Me.dgvLine.AllowUserToDeleteRows = False
            Me.dgvLine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            Me.dgvLine.DataSource = Me.bsEnsenSekouMaster
            Me.dgvLine.Location = New System.Drawing.Point(16, 16)
            Me.dgvLine.Name = "dgvLine"
            Me.dgvLine.RowHeadersWidth = 40
            Me.dgvLine.RowTemplate.Height = 21
            Me.dgvLine.ShowRowNumber = True
            Me.dgvLine.Size = New System.Drawing.Size(240, 400)
            Me.dgvLine.TabIndex = 0
            '
            'bsEnsenSekou
            '
            Me.bsEnsenSekou.DataMember = "EnsenSekou"
            Me.bsEnsenSekou.DataSource = Me.dsDataMainte
            Me.bsEnsenSekou.Sort = "No"
            '
            'taEnsenSekou
            '
            Me.taEnsenSekou.ClearBeforeFill = True
            '
            'dgvTettou
            '
            Me.dgvTettou.AllowUserToAddRows = False
            Me.dgvTettou.AllowUserToDeleteRows = False
            Me.dgvTettou.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.dgvTettou.DataSource = Me.bsEnsenSekou
            Me.dgvTettou.Location = New System.Drawing.Point(264, 16)
            Me.dgvTettou.Name = "dgvTettou"
            Me.dgvTettou.RowHeadersWidth = 40
            Me.dgvTettou.RowTemplate.Height = 21
            Me.dgvTettou.ShowRowNumber = True
            Me.dgvTettou.Size = New System.Drawing.Size(552, 400)
            Me.dgvTettou.TabIndex = 1
            '
            'GroupBox1
            '
            Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            Me.GroupBox1.Controls.Add(Me.btnLineAdd)
            Me.GroupBox1.Controls.Add(Me.btnLineDelete)
            Me.GroupBox1.Controls.Add(Me.btnTettouAdd)
            Me.GroupBox1.Controls.Add(Me.btnTettouDelete)
            Me.GroupBox1.Controls.Add(Me.btnSave)
            Me.GroupBox1.Controls.Add(Me.btnClose)
            Me.GroupBox1.Location = New System.Drawing.Point(16, 424)
            Me.GroupBox1.Name = "GroupBox1"
            Me.GroupBox1.Size = New System.Drawing.Size(800, 48)
            Me.GroupBox1.TabIndex = 1
            Me.GroupBox1.TabStop = False
            '
            'btnLineAdd
            '
            Me.btnLineAdd.Location = New System.Drawing.Point(16, 16)
            Me.btnLineAdd.Name = "btnLineAdd"
            Me.btnLineAdd.Size = New System.Drawing.Size(91, 23)
            Me.btnLineAdd.TabIndex = 0
            Me.btnLineAdd.Text = "線路追加"
            Me.btnLineAdd.UseVisualStyleBackColor = True
            '
            'btnLineDelete
            '
            Me.btnLineDelete.Location = New System.Drawing.Point(120, 16)
            Me.btnLineDelete.Name = "btnLineDelete"
            Me.btnLineDelete.Size = New System.Drawing.Size(91, 23)
            Me.btnLineDelete.TabIndex = 1
            Me.btnLineDelete.Text = "線路削除"
            Me.btnLineDelete.UseVisualStyleBackColor = True
            '
            'btnTettouAdd
            '
            Me.btnTettouAdd.Location = New System.Drawing.Point(264, 16)
            Me.btnTettouAdd.Name = "btnTettouAdd"
            Me.btnTettouAdd.Size = New System.Drawing.Size(91, 23)
            Me.btnTettouAdd.TabIndex = 4
            Me.btnTettouAdd.Text = "鉄塔追加"
            Me.btnTettouAdd.UseVisualStyleBackColor = True
            '
            'btnTettouDelete
            '
            Me.btnTettouDelete.Location = New System.Drawing.Point(368, 16)
            Me.btnTettouDelete.Name = "btnTettouDelete"
            Me.btnTettouDelete.Size = New System.Drawing.Size(91, 23)
            Me.btnTettouDelete.TabIndex = 5
            Me.btnTettouDelete.Text = "鉄塔削除"
            Me.btnTettouDelete.UseVisualStyleBackColor = True
            '
            'btnSave
            '
            Me.btnSave.Location = New System.Drawing.Point(592, 16)
            Me.btnSave.Name = "btnSave"
            Me.btnSave.Size = New System.Drawing.Size(91, 23)
            Me.btnSave.TabIndex = 2
            Me.btnSave.Text = "保存"
            Me.btnSave.UseVisualStyleBackColor = True
            '
            'btnClose
            '
            Me.btnClose.Location = New System.Drawing.Point(696, 16)
            Me.btnClose.Name = "btnClose"
            Me.btnClose.Size = New System.Drawing.Size(91, 23)
            Me.btnClose.TabIndex = 3
            Me.btnClose.Text = "閉じる"
            Me.btnClose.UseVisualStyleBackColor = True
            '
            'FrmEnsenTop
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(832, 485)
            Me.Controls.Add(Me.dgvLine)
            Me.Controls.Add(Me.dgvTettou)
            Me.Controls.Add(Me.GroupBox1)
            Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.FormMaximumSize = New System.Drawing.Size(-1, 1200)
            Me.FormMaxWidth = True
            Me.FormMinHeight = True
            Me.FormMinimumSize = New System.Drawing.Size(-1, -1)
            Me.FormMinWidth = True
            Me.Name = "FrmEnsenTop"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
            Me.Text = "延線施工のメンテナンス"
            CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.bsEnsenSekouMaster, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvLine, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvTettou, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupBox1.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents dsDataMainte As Menu.dsDataMainte
        Friend WithEvents bsEnsenSekouMaster As System.Windows.Forms.BindingSource
        Friend WithEvents taEnsenSekouMaster As Menu.dsDataMainteTableAdapters.EnsenSekouMasterTableAdapter
        Friend WithEvents dgvLine As PritaNex.DataGridView_Cust
        Friend WithEvents bsEnsenSekou As System.Windows.Forms.BindingSource
        Friend WithEvents taEnsenSekou As Menu.dsDataMainteTableAdapters.EnsenSekouTableAdapter
        Friend WithEvents dgvTettou As PritaNex.DataGridView_Cust
        Friend WithEvents btnTettouAdd As System.Windows.Forms.Button
        Friend WithEvents btnTettouDelete As System.Windows.Forms.Button
        Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
        Friend WithEvents btnLineAdd As System.Windows.Forms.Button
        Friend WithEvents btnLineDelete As System.Windows.Forms.Button
        Friend WithEvents btnSave As System.Windows.Forms.Button
        Friend WithEvents btnClose As System.Windows.Forms.Button
    End Class

End Namespace
