<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmExportKinsen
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
        Dim Label1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmSelectedCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSelectedUnCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmLineView = New System.Windows.Forms.ToolStripMenuItem
        Me.dsDataMainte = New Menu.dsDataMainte
        Me.bsKinsenSekouMaster = New System.Windows.Forms.BindingSource(Me.components)
        Me.taKinsenSekouMaster = New Menu.dsDataMainteTableAdapters.KinsenSekouMasterTableAdapter
        Me.bsKinsenSekouTettou = New System.Windows.Forms.BindingSource(Me.components)
        Me.KinsenSekouTableAdapter = New Menu.dsDataMainteTableAdapters.KinsenSekouTableAdapter
        Me.bsKinsenSekouJyuudan = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ckbAllSelect = New System.Windows.Forms.CheckBox
        Me.dgvKinsenLine = New PritaNex.DataGridView_Cust
        Me.clmCheck = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.LineNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnExport = New System.Windows.Forms.Button
        Label1 = New System.Windows.Forms.Label
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKinsenSekouMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKinsenSekouTettou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKinsenSekouJyuudan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvKinsenLine, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'dsDataMainte
        '
        Me.dsDataMainte.DataSetName = "dsDataMainte"
        Me.dsDataMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsKinsenSekouMaster
        '
        Me.bsKinsenSekouMaster.DataMember = "KinsenSekouMaster"
        Me.bsKinsenSekouMaster.DataSource = Me.dsDataMainte
        '
        'taKinsenSekouMaster
        '
        Me.taKinsenSekouMaster.ClearBeforeFill = True
        '
        'bsKinsenSekouTettou
        '
        Me.bsKinsenSekouTettou.DataMember = "KinsenSekouMaster_KinsenSekou"
        Me.bsKinsenSekouTettou.DataSource = Me.bsKinsenSekouMaster
        '
        'KinsenSekouTableAdapter
        '
        Me.KinsenSekouTableAdapter.ClearBeforeFill = True
        '
        'bsKinsenSekouJyuudan
        '
        Me.bsKinsenSekouJyuudan.DataMember = "KinsenSekouMaster_KinsenSekou"
        Me.bsKinsenSekouJyuudan.DataSource = Me.bsKinsenSekouMaster
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ckbAllSelect)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.dgvKinsenLine)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 310)
        Me.GroupBox1.TabIndex = 2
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
        'dgvKinsenLine
        '
        Me.dgvKinsenLine.AllowUserToAddRows = False
        Me.dgvKinsenLine.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.dgvKinsenLine.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvKinsenLine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvKinsenLine.AutoGenerateColumns = False
        Me.dgvKinsenLine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvKinsenLine.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvKinsenLine.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvKinsenLine.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKinsenLine.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmCheck, Me.LineNameDataGridViewTextBoxColumn})
        Me.dgvKinsenLine.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvKinsenLine.DataSource = Me.bsKinsenSekouMaster
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(187, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvKinsenLine.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvKinsenLine.EnterFocus = PritaNex.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvKinsenLine.Location = New System.Drawing.Point(8, 67)
        Me.dgvKinsenLine.Name = "dgvKinsenLine"
        Me.dgvKinsenLine.ReadOnly = True
        Me.dgvKinsenLine.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvKinsenLine.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvKinsenLine.RowTemplate.Height = 21
        Me.dgvKinsenLine.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKinsenLine.ShowRowNumber = True
        Me.dgvKinsenLine.Size = New System.Drawing.Size(336, 232)
        Me.dgvKinsenLine.TabIndex = 0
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
        'FrmExportKinsen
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
        Me.Name = "FrmExportKinsen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "緊線施工のエクスポート"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKinsenSekouMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKinsenSekouTettou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKinsenSekouJyuudan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvKinsenLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmSelectedCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSelectedUnCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmLineView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dsDataMainte As Menu.dsDataMainte
    Friend WithEvents bsKinsenSekouMaster As System.Windows.Forms.BindingSource
    Friend WithEvents taKinsenSekouMaster As Menu.dsDataMainteTableAdapters.KinsenSekouMasterTableAdapter
    Friend WithEvents bsKinsenSekouTettou As System.Windows.Forms.BindingSource
    Friend WithEvents KinsenSekouTableAdapter As Menu.dsDataMainteTableAdapters.KinsenSekouTableAdapter
    Friend WithEvents bsKinsenSekouJyuudan As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ckbAllSelect As System.Windows.Forms.CheckBox
    Friend WithEvents dgvKinsenLine As PritaNex.DataGridView_Cust
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents clmCheck As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LineNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
