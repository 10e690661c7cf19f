<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImportWireRope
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
        Me.bsWireRopeImportData = New System.Windows.Forms.BindingSource(Me.components)
        Me.taWireRope = New Menu.dsDataMainteTableAdapters.WireRopeDataTableAdapter
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmSelectedCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSelectedUnCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.gpbImportSelect = New System.Windows.Forms.GroupBox
        Me.ckbAllSelect = New System.Windows.Forms.CheckBox
        Me.dgvWireRope = New PritaNex.DataGridView_Cust
        Me.clmCheck = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.種別DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.線種DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.径DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BikouDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnImport = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWireRopeImportData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gpbImportSelect.SuspendLayout()
        CType(Me.dgvWireRope, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'dsDataMainte
        '
        Me.dsDataMainte.DataSetName = "dsDataMainte"
        Me.dsDataMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsWireRopeImportData
        '
        Me.bsWireRopeImportData.DataMember = "WireRopeImportData"
        Me.bsWireRopeImportData.DataSource = Me.dsDataMainte
        '
        'taWireRope
        '
        Me.taWireRope.ClearBeforeFill = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSelectedCheck, Me.tsmSelectedUnCheck, Me.ToolStripSeparator1, Me.tsmEdit})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        '
        'tsmSelectedCheck
        '
        Me.tsmSelectedCheck.Name = "tsmSelectedCheck"
        Me.tsmSelectedCheck.Text = "選択項目にチェック"
        '
        'tsmSelectedUnCheck
        '
        Me.tsmSelectedUnCheck.Name = "tsmSelectedUnCheck"
        Me.tsmSelectedUnCheck.Text = "選択項目のチェックを外す"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsmEdit
        '
        Me.tsmEdit.Name = "tsmEdit"
        Me.tsmEdit.Text = "ワイヤ・ロープ種別名の編集"
        '
        'gpbImportSelect
        '
        Me.gpbImportSelect.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbImportSelect.Controls.Add(Me.ckbAllSelect)
        Me.gpbImportSelect.Controls.Add(Me.dgvWireRope)
        Me.gpbImportSelect.Controls.Add(Me.btnPre)
        Me.gpbImportSelect.Controls.Add(Me.btnNext)
        Me.gpbImportSelect.Location = New System.Drawing.Point(16, 16)
        Me.gpbImportSelect.Name = "gpbImportSelect"
        Me.gpbImportSelect.Size = New System.Drawing.Size(560, 440)
        Me.gpbImportSelect.TabIndex = 0
        Me.gpbImportSelect.TabStop = False
        Me.gpbImportSelect.Text = "インポート項目の選択"
        '
        'ckbAllSelect
        '
        Me.ckbAllSelect.AutoSize = True
        Me.ckbAllSelect.Location = New System.Drawing.Point(84, 27)
        Me.ckbAllSelect.Name = "ckbAllSelect"
        Me.ckbAllSelect.Size = New System.Drawing.Size(15, 14)
        Me.ckbAllSelect.TabIndex = 1
        Me.ckbAllSelect.UseVisualStyleBackColor = True
        '
        'dgvWireRope
        '
        Me.dgvWireRope.AllowUserToAddRows = False
        Me.dgvWireRope.AllowUserToDeleteRows = False
        Me.dgvWireRope.AllowUserToResizeRows = False
        Me.dgvWireRope.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvWireRope.AutoGenerateColumns = False
        Me.dgvWireRope.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmCheck, Me.種別DataGridViewTextBoxColumn, Me.線種DataGridViewTextBoxColumn, Me.径DataGridViewTextBoxColumn, Me.BikouDataGridViewTextBoxColumn})
        Me.dgvWireRope.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvWireRope.DataSource = Me.bsWireRopeImportData
        Me.dgvWireRope.Location = New System.Drawing.Point(8, 24)
        Me.dgvWireRope.Name = "dgvWireRope"
        Me.dgvWireRope.RowHeadersWidth = 40
        Me.dgvWireRope.RowTemplate.Height = 21
        Me.dgvWireRope.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWireRope.ShowRowNumber = True
        Me.dgvWireRope.Size = New System.Drawing.Size(544, 380)
        Me.dgvWireRope.TabIndex = 0
        '
        'clmCheck
        '
        Me.clmCheck.DataPropertyName = "CheckImport"
        Me.clmCheck.HeaderText = "選択  "
        Me.clmCheck.Name = "clmCheck"
        Me.clmCheck.ReadOnly = True
        Me.clmCheck.Width = 55
        '
        '種別DataGridViewTextBoxColumn
        '
        Me.種別DataGridViewTextBoxColumn.DataPropertyName = "種別"
        Me.種別DataGridViewTextBoxColumn.HeaderText = "種別"
        Me.種別DataGridViewTextBoxColumn.Name = "種別DataGridViewTextBoxColumn"
        Me.種別DataGridViewTextBoxColumn.ReadOnly = True
        '
        '線種DataGridViewTextBoxColumn
        '
        Me.線種DataGridViewTextBoxColumn.DataPropertyName = "線種"
        Me.線種DataGridViewTextBoxColumn.HeaderText = "線種"
        Me.線種DataGridViewTextBoxColumn.Name = "線種DataGridViewTextBoxColumn"
        Me.線種DataGridViewTextBoxColumn.ReadOnly = True
        Me.線種DataGridViewTextBoxColumn.Width = 60
        '
        '径DataGridViewTextBoxColumn
        '
        Me.径DataGridViewTextBoxColumn.DataPropertyName = "径"
        Me.径DataGridViewTextBoxColumn.HeaderText = "径"
        Me.径DataGridViewTextBoxColumn.Name = "径DataGridViewTextBoxColumn"
        Me.径DataGridViewTextBoxColumn.ReadOnly = True
        Me.径DataGridViewTextBoxColumn.Width = 80
        '
        'BikouDataGridViewTextBoxColumn
        '
        Me.BikouDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BikouDataGridViewTextBoxColumn.DataPropertyName = "Bikou"
        Me.BikouDataGridViewTextBoxColumn.HeaderText = "備　　　考"
        Me.BikouDataGridViewTextBoxColumn.Name = "BikouDataGridViewTextBoxColumn"
        Me.BikouDataGridViewTextBoxColumn.ReadOnly = True
        '
        'btnPre
        '
        Me.btnPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPre.Location = New System.Drawing.Point(448, 412)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(48, 20)
        Me.btnPre.TabIndex = 2
        Me.btnPre.Text = "< 前"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Location = New System.Drawing.Point(504, 412)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 20)
        Me.btnNext.TabIndex = 3
        Me.btnNext.Text = "次 >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnImport)
        Me.GroupBox2.Controls.Add(Me.btnClose)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 464)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(560, 48)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'btnImport
        '
        Me.btnImport.Location = New System.Drawing.Point(160, 16)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(91, 23)
        Me.btnImport.TabIndex = 0
        Me.btnImport.Text = "インポート"
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(304, 16)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(91, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'FrmImportWireRope
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 525)
        Me.Controls.Add(Me.gpbImportSelect)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1200)
        Me.FormMaxWidth = True
        Me.FormMinHeight = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, -1)
        Me.FormMinWidth = True
        Me.Name = "FrmImportWireRope"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ワイヤ・ロープのインポート"
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWireRopeImportData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gpbImportSelect.ResumeLayout(False)
        Me.gpbImportSelect.PerformLayout()
        CType(Me.dgvWireRope, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dsDataMainte As Menu.dsDataMainte
    Friend WithEvents bsWireRopeImportData As System.Windows.Forms.BindingSource
    Friend WithEvents taWireRope As Menu.dsDataMainteTableAdapters.WireRopeDataTableAdapter
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmSelectedCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSelectedUnCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gpbImportSelect As System.Windows.Forms.GroupBox
    Friend WithEvents ckbAllSelect As System.Windows.Forms.CheckBox
    Friend WithEvents dgvWireRope As PritaNex.DataGridView_Cust
    Friend WithEvents clmCheck As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 種別DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 線種DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 径DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BikouDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
