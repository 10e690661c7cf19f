<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmExportEnsen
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

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナに必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.dsDataMainte = New Menu.dsDataMainte
        Me.bsEnsenSekouMaster = New System.Windows.Forms.BindingSource(Me.components)
        Me.taEnsenSekouMaster = New Menu.dsDataMainteTableAdapters.EnsenSekouMasterTableAdapter
        Me.bsEnsenSekouTettou = New System.Windows.Forms.BindingSource(Me.components)
        Me.taEnsenSekou = New Menu.dsDataMainteTableAdapters.EnsenSekouTableAdapter
        Me.bsEnsenSekouJyuudan = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ckbAllSelect = New System.Windows.Forms.CheckBox
        Me.dgvEnsenLine = New PritaNex.DataGridView_Cust
        Me.clmCheck = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.LineNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmSelectedCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSelectedUnCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmLineView = New System.Windows.Forms.ToolStripMenuItem
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnExport = New System.Windows.Forms.Button
        Label1 = New System.Windows.Forms.Label
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEnsenSekouMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEnsenSekouTettou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEnsenSekouJyuudan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvEnsenLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(16, 26)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(317, 24)
        Label1.TabIndex = 1
        Label1.Text = "線路名を右クリックまたは、ダブルクリックで線路情報を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認できます。"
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
        'bsEnsenSekouTettou
        '
        Me.bsEnsenSekouTettou.DataMember = "EnsenSekouMaster_EnsenSekou"
        Me.bsEnsenSekouTettou.DataSource = Me.bsEnsenSekouMaster
        '
        'taEnsenSekou
        '
        Me.taEnsenSekou.ClearBeforeFill = True
        '
        'bsEnsenSekouJyuudan
        '
        Me.bsEnsenSekouJyuudan.DataMember = "EnsenSekouMaster_EnsenSekou"
        Me.bsEnsenSekouJyuudan.DataSource = Me.bsEnsenSekouMaster
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ckbAllSelect)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.dgvEnsenLine)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 310)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "線路選択"
        '
        'ckbAllSelect
        '
        Me.ckbAllSelect.AutoSize = True
        Me.ckbAllSelect.Location = New System.Drawing.Point(84, 71)
        Me.ckbAllSelect.Name = "ckbAllSelect"
        Me.ckbAllSelect.Size = New System.Drawing.Size(15, 14)
        Me.ckbAllSelect.TabIndex = 2
        Me.ckbAllSelect.UseVisualStyleBackColor = True
        '
        'dgvEnsenLine
        '
        Me.dgvEnsenLine.AllowUserToAddRows = False
        Me.dgvEnsenLine.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.dgvEnsenLine.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvEnsenLine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvEnsenLine.AutoGenerateColumns = False
        Me.dgvEnsenLine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvEnsenLine.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvEnsenLine.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvEnsenLine.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEnsenLine.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmCheck, Me.LineNameDataGridViewTextBoxColumn})
        Me.dgvEnsenLine.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvEnsenLine.DataSource = Me.bsEnsenSekouMaster
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(187, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvEnsenLine.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvEnsenLine.EnterFocus = PritaNex.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvEnsenLine.Location = New System.Drawing.Point(8, 67)
        Me.dgvEnsenLine.Name = "dgvEnsenLine"
        Me.dgvEnsenLine.ReadOnly = True
        Me.dgvEnsenLine.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvEnsenLine.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvEnsenLine.RowTemplate.Height = 21
        Me.dgvEnsenLine.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvEnsenLine.ShowRowNumber = True
        Me.dgvEnsenLine.Size = New System.Drawing.Size(336, 232)
        Me.dgvEnsenLine.TabIndex = 0
        '
        'clmCheck
        '
        Me.clmCheck.DataPropertyName = "CheckExport"
        Me.clmCheck.HeaderText = "選択   "
        Me.clmCheck.Name = "clmCheck"
        Me.clmCheck.ReadOnly = True
        Me.clmCheck.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clmCheck.Width = 55
        '
        'LineNameDataGridViewTextBoxColumn
        '
        Me.LineNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LineNameDataGridViewTextBoxColumn.DataPropertyName = "LineName"
        Me.LineNameDataGridViewTextBoxColumn.HeaderText = "線　　路　　名"
        Me.LineNameDataGridViewTextBoxColumn.Name = "LineNameDataGridViewTextBoxColumn"
        Me.LineNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSelectedCheck, Me.tsmSelectedUnCheck, Me.ToolStripSeparator1, Me.tsmLineView})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(166, 76)
        '
        'tsmSelectedCheck
        '
        Me.tsmSelectedCheck.Name = "tsmSelectedCheck"
        Me.tsmSelectedCheck.Size = New System.Drawing.Size(165, 22)
        Me.tsmSelectedCheck.Text = "選択項目にチェック"
        '
        'tsmSelectedUnCheck
        '
        Me.tsmSelectedUnCheck.Name = "tsmSelectedUnCheck"
        Me.tsmSelectedUnCheck.Size = New System.Drawing.Size(165, 22)
        Me.tsmSelectedUnCheck.Text = "選択項目のチェックを外す"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(162, 6)
        '
        'tsmLineView
        '
        Me.tsmLineView.Name = "tsmLineView"
        Me.tsmLineView.Size = New System.Drawing.Size(165, 22)
        Me.tsmLineView.Text = "線路情報を表示"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(272, 336)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(91, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(176, 336)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(91, 23)
        Me.btnExport.TabIndex = 0
        Me.btnExport.Text = "エクスポート"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'FrmExportEnsen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 368)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1200)
        Me.FormMaxWidth = True
        Me.FormMinHeight = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, -1)
        Me.FormMinWidth = True
        Me.Name = "FrmExportEnsen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "延線施工のエクスポート"
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEnsenSekouMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEnsenSekouTettou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEnsenSekouJyuudan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvEnsenLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dsDataMainte As Menu.dsDataMainte
    Friend WithEvents bsEnsenSekouMaster As System.Windows.Forms.BindingSource
    Friend WithEvents taEnsenSekouMaster As Menu.dsDataMainteTableAdapters.EnsenSekouMasterTableAdapter
    Friend WithEvents bsEnsenSekouTettou As System.Windows.Forms.BindingSource
    Friend WithEvents taEnsenSekou As Menu.dsDataMainteTableAdapters.EnsenSekouTableAdapter
    Friend WithEvents bsEnsenSekouJyuudan As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvEnsenLine As PritaNex.DataGridView_Cust
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmSelectedCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSelectedUnCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmLineView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ckbAllSelect As System.Windows.Forms.CheckBox
    Friend WithEvents clmCheck As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LineNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
