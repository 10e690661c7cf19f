<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImportKinsen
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label1 As System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ckbAllSelect = New System.Windows.Forms.CheckBox
        Me.dgvKinsenLine = New PritaNex.DataGridView_Cust
        Me.clmCheck = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.LineNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmBikou = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmSelectedCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSelectedUnCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmLineView = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.bsKinsenSekouMasterImport = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsDataMainte = New Menu.dsDataMainte
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnImport = New System.Windows.Forms.Button
        Me.bsKinsenSekouMaster = New System.Windows.Forms.BindingSource(Me.components)
        Me.taKinsenSekouMaster = New Menu.dsDataMainteTableAdapters.KinsenSekouMasterTableAdapter
        Me.bsKinsenSekouTettou = New System.Windows.Forms.BindingSource(Me.components)
        Me.taKinsenSekou = New Menu.dsDataMainteTableAdapters.KinsenSekouTableAdapter
        Me.bsKinsenSekouJyuudan = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsKinsenSekouTettouImport = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsKinsenSekouJyuudanImport = New System.Windows.Forms.BindingSource(Me.components)
        Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvKinsenLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.bsKinsenSekouMasterImport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKinsenSekouMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKinsenSekouTettou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKinsenSekouJyuudan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKinsenSekouTettouImport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKinsenSekouJyuudanImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(16, 27)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(509, 24)
        Label1.TabIndex = 1
        Label1.Text = "線路名を右クリックまたは、ダブルクリックで線路情報を確認できます。また、右クリックで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "任意の線路名に変更したうえで、インポートする事が可能で" & _
            "す。"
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
        Me.GroupBox1.Size = New System.Drawing.Size(544, 310)
        Me.GroupBox1.TabIndex = 0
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
        Me.dgvKinsenLine.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmCheck, Me.LineNameDataGridViewTextBoxColumn, Me.clmBikou})
        Me.dgvKinsenLine.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvKinsenLine.DataSource = Me.bsKinsenSekouMasterImport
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
        Me.dgvKinsenLine.Size = New System.Drawing.Size(528, 232)
        Me.dgvKinsenLine.TabIndex = 0
        '
        'clmCheck
        '
        Me.clmCheck.DataPropertyName = "CheckImport"
        Me.clmCheck.HeaderText = "選択   "
        Me.clmCheck.Name = "clmCheck"
        Me.clmCheck.ReadOnly = True
        Me.clmCheck.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clmCheck.Width = 55
        '
        'LineNameDataGridViewTextBoxColumn
        '
        Me.LineNameDataGridViewTextBoxColumn.DataPropertyName = "LineName"
        Me.LineNameDataGridViewTextBoxColumn.HeaderText = "線　　路　　名"
        Me.LineNameDataGridViewTextBoxColumn.Name = "LineNameDataGridViewTextBoxColumn"
        Me.LineNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.LineNameDataGridViewTextBoxColumn.Width = 250
        '
        'clmBikou
        '
        Me.clmBikou.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.clmBikou.DataPropertyName = "Bikou"
        Me.clmBikou.HeaderText = "備　　考"
        Me.clmBikou.Name = "clmBikou"
        Me.clmBikou.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSelectedCheck, Me.tsmSelectedUnCheck, Me.ToolStripSeparator1, Me.tsmLineView, Me.tsmEdit})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(166, 98)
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
        'tsmEdit
        '
        Me.tsmEdit.Name = "tsmEdit"
        Me.tsmEdit.Size = New System.Drawing.Size(165, 22)
        Me.tsmEdit.Text = "線路名の編集"
        '
        'bsKinsenSekouMasterImport
        '
        Me.bsKinsenSekouMasterImport.DataMember = "KinsenSekouMasterImport"
        Me.bsKinsenSekouMasterImport.DataSource = Me.dsDataMainte
        '
        'dsDataMainte
        '
        Me.dsDataMainte.DataSetName = "dsDataMainte"
        Me.dsDataMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(464, 335)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(91, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnImport
        '
        Me.btnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImport.Location = New System.Drawing.Point(368, 335)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(91, 23)
        Me.btnImport.TabIndex = 0
        Me.btnImport.Text = "インポート"
        Me.btnImport.UseVisualStyleBackColor = True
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
        'taKinsenSekou
        '
        Me.taKinsenSekou.ClearBeforeFill = True
        '
        'bsKinsenSekouJyuudan
        '
        Me.bsKinsenSekouJyuudan.DataMember = "KinsenSekouMaster_KinsenSekou"
        Me.bsKinsenSekouJyuudan.DataSource = Me.bsKinsenSekouMaster
        '
        'bsKinsenSekouTettouImport
        '
        Me.bsKinsenSekouTettouImport.DataMember = "KinsenSekouMasterImport_KinsenSekouImport"
        Me.bsKinsenSekouTettouImport.DataSource = Me.bsKinsenSekouMasterImport
        '
        'bsKinsenSekouJyuudanImport
        '
        Me.bsKinsenSekouJyuudanImport.DataMember = "KinsenSekouMasterImport_KinsenSekouImport"
        Me.bsKinsenSekouJyuudanImport.DataSource = Me.bsKinsenSekouMasterImport
        '
        'FrmImportKinsen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(577, 368)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1200)
        Me.FormMaxWidth = True
        Me.FormMinHeight = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, -1)
        Me.FormMinWidth = True
        Me.Name = "FrmImportKinsen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "緊線施工のインポート"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvKinsenLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.bsKinsenSekouMasterImport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKinsenSekouMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKinsenSekouTettou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKinsenSekouJyuudan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKinsenSekouTettouImport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKinsenSekouJyuudanImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ckbAllSelect As System.Windows.Forms.CheckBox
    Friend WithEvents dgvKinsenLine As PritaNex.DataGridView_Cust
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents dsDataMainte As Menu.dsDataMainte
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmSelectedCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSelectedUnCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmLineView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bsKinsenSekouMasterImport As System.Windows.Forms.BindingSource
    Friend WithEvents clmCheck As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LineNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmBikou As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsKinsenSekouMaster As System.Windows.Forms.BindingSource
    Friend WithEvents taKinsenSekouMaster As Menu.dsDataMainteTableAdapters.KinsenSekouMasterTableAdapter
    Friend WithEvents bsKinsenSekouTettou As System.Windows.Forms.BindingSource
    Friend WithEvents taKinsenSekou As Menu.dsDataMainteTableAdapters.KinsenSekouTableAdapter
    Friend WithEvents bsKinsenSekouJyuudan As System.Windows.Forms.BindingSource
    Friend WithEvents bsKinsenSekouTettouImport As System.Windows.Forms.BindingSource
    Friend WithEvents bsKinsenSekouJyuudanImport As System.Windows.Forms.BindingSource
End Class
