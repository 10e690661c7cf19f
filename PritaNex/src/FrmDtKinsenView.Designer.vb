<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDtKinsenView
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
        Me.dgvKinsenEditView = New PritaNex.DataGridView_Cust
        Me.dgvKinsenView = New PritaNex.DataGridView_Cust
        CType(Me.dgvKinsenEditView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvKinsenView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvKinsenEditView
        '
        Me.dgvKinsenEditView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKinsenEditView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKinsenEditView.Location = New System.Drawing.Point(0, 160)
        Me.dgvKinsenEditView.Name = "dgvKinsenEditView"
        Me.dgvKinsenEditView.RowTemplate.Height = 21
        Me.dgvKinsenEditView.Size = New System.Drawing.Size(1198, 160)
        Me.dgvKinsenEditView.TabIndex = 1
        '
        'dgvKinsenView
        '
        Me.dgvKinsenView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKinsenView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKinsenView.Location = New System.Drawing.Point(0, 0)
        Me.dgvKinsenView.Name = "dgvKinsenView"
        Me.dgvKinsenView.RowTemplate.Height = 21
        Me.dgvKinsenView.Size = New System.Drawing.Size(1198, 160)
        Me.dgvKinsenView.TabIndex = 0
        '
        'FrmDtKinsenView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1198, 320)
        Me.Controls.Add(Me.dgvKinsenEditView)
        Me.Controls.Add(Me.dgvKinsenView)
        Me.Name = "FrmDtKinsenView"
        Me.Text = "◆_dtEnsenの確認用◆　　使用しないときはFrmEnsenMainの「_dtEnsen」を「Private」に" & _
            "直すのを忘れないこと"
        CType(Me.dgvKinsenEditView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvKinsenView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvKinsenView As PritaNex.DataGridView_Cust
    Friend WithEvents dgvKinsenEditView As PritaNex.DataGridView_Cust
End Class
