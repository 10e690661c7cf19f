<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmExportPowerLine
#Region " Windows フォーム デザイナで必要です "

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim サイズDataGridViewTextBoxColumn_DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.gpbExportSelect = New System.Windows.Forms.GroupBox
        Me.ckbAllSelect = New System.Windows.Forms.CheckBox
        Me.dgvPowerLine = New PritaNex.DataGridView_Cust
        Me.clmCheck = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmSelectedCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSelectedUnCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnExport = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnPre = New System.Windows.Forms.Button
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblKoutyouKajyuuValueSI = New System.Windows.Forms.Label
        Me.lblTaniWeightValue = New System.Windows.Forms.Label
        Me.lblGaikeiValue = New System.Windows.Forms.Label
        Me.lblDanmensekiValue = New System.Windows.Forms.Label
        Me.lblSenBoutyouKeisuuValue = New System.Windows.Forms.Label
        Me.lblDanseiKeisuuValueCGS = New System.Windows.Forms.Label
        Me.lblDanseiKeisuuValueSI = New System.Windows.Forms.Label
        Me.lblSizeValue = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblSyubetsuValue = New System.Windows.Forms.Label
        Me.lblKoutyouKajyuuValueCGS = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.bsPowerLine = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsDataMainte = New Menu.dsDataMainte
        Me.種別DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.サイズDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.taPowerLine = New Menu.dsDataMainteTableAdapters.PowerLineDataTableAdapter
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        Me.gpbExportSelect.SuspendLayout()
        CType(Me.dgvPowerLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.bsPowerLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Silver
        Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Label1.Location = New System.Drawing.Point(1, 1)
        Label1.Margin = New System.Windows.Forms.Padding(0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(90, 30)
        Label1.TabIndex = 0
        Label1.Text = "電  線  種  別"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Silver
        Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Label2.Location = New System.Drawing.Point(1, 32)
        Label2.Margin = New System.Windows.Forms.Padding(0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(90, 30)
        Label2.TabIndex = 0
        Label2.Text = "電 線 サ イ ズ"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Silver
        Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Label3.Location = New System.Drawing.Point(1, 63)
        Label3.Margin = New System.Windows.Forms.Padding(0)
        Label3.Name = "Label3"
        Me.TableLayoutPanel1.SetRowSpan(Label3, 2)
        Label3.Size = New System.Drawing.Size(90, 61)
        Label3.TabIndex = 0
        Label3.Text = "弾  性  係  数"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Silver
        Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Label4.Location = New System.Drawing.Point(1, 125)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(90, 30)
        Label4.TabIndex = 0
        Label4.Text = "線 膨 脹 係 数"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Silver
        Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Label5.Location = New System.Drawing.Point(1, 156)
        Label5.Margin = New System.Windows.Forms.Padding(0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(90, 30)
        Label5.TabIndex = 0
        Label5.Text = "合成計算断面積"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Silver
        Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Label6.Location = New System.Drawing.Point(1, 187)
        Label6.Margin = New System.Windows.Forms.Padding(0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(90, 30)
        Label6.TabIndex = 0
        Label6.Text = "外          径"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Silver
        Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Label7.Location = New System.Drawing.Point(92, 32)
        Label7.Margin = New System.Windows.Forms.Padding(0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(98, 30)
        Label7.TabIndex = 0
        Label7.Text = "[mm  ]"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Silver
        Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Label8.Location = New System.Drawing.Point(92, 63)
        Label8.Margin = New System.Windows.Forms.Padding(0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(98, 30)
        Label8.TabIndex = 0
        Label8.Text = "[kN/mm  ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[GPa]"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.Silver
        Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Label9.Location = New System.Drawing.Point(92, 94)
        Label9.Margin = New System.Windows.Forms.Padding(0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(98, 30)
        Label9.TabIndex = 0
        Label9.Text = "[kgf/mm  ]×10"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Silver
        Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Label10.Location = New System.Drawing.Point(92, 125)
        Label10.Margin = New System.Windows.Forms.Padding(0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(98, 30)
        Label10.TabIndex = 0
        Label10.Text = "[℃  ]×10"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Silver
        Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Label11.Location = New System.Drawing.Point(92, 156)
        Label11.Margin = New System.Windows.Forms.Padding(0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(98, 30)
        Label11.TabIndex = 0
        Label11.Text = "[mm  ]"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.Silver
        Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Label12.Location = New System.Drawing.Point(92, 187)
        Label12.Margin = New System.Windows.Forms.Padding(0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(98, 30)
        Label12.TabIndex = 0
        Label12.Text = "[mm]"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.Silver
        Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Label13.Location = New System.Drawing.Point(1, 218)
        Label13.Margin = New System.Windows.Forms.Padding(0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(90, 30)
        Label13.TabIndex = 0
        Label13.Text = "単  位  重  量"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.Silver
        Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Label14.Location = New System.Drawing.Point(92, 218)
        Label14.Margin = New System.Windows.Forms.Padding(0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(98, 30)
        Label14.TabIndex = 0
        Label14.Text = "[kg/m]"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.Silver
        Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Label15.Location = New System.Drawing.Point(1, 249)
        Label15.Margin = New System.Windows.Forms.Padding(0)
        Label15.Name = "Label15"
        Me.TableLayoutPanel1.SetRowSpan(Label15, 2)
        Label15.Size = New System.Drawing.Size(90, 62)
        Label15.TabIndex = 0
        Label15.Text = "坑  張  荷  重"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.Silver
        Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Label16.Location = New System.Drawing.Point(92, 249)
        Label16.Margin = New System.Windows.Forms.Padding(0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(98, 30)
        Label16.TabIndex = 0
        Label16.Text = "[kN]"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.Silver
        Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Label17.Location = New System.Drawing.Point(92, 280)
        Label17.Margin = New System.Windows.Forms.Padding(0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(98, 31)
        Label17.TabIndex = 0
        Label17.Text = "[kgf]"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.Color.Silver
        Label19.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label19.Location = New System.Drawing.Point(119, 212)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(10, 10)
        Label19.TabIndex = 1
        Label19.Text = "2"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.Color.Silver
        Label20.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label20.Location = New System.Drawing.Point(120, 88)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(10, 10)
        Label20.TabIndex = 1
        Label20.Text = "2"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.Silver
        Label21.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label21.Location = New System.Drawing.Point(138, 113)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(10, 10)
        Label21.TabIndex = 2
        Label21.Text = "2"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.BackColor = System.Drawing.Color.Silver
        Label22.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label22.Location = New System.Drawing.Point(144, 150)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(10, 10)
        Label22.TabIndex = 3
        Label22.Text = "2"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.BackColor = System.Drawing.Color.Silver
        Label23.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label23.Location = New System.Drawing.Point(184, 149)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(10, 10)
        Label23.TabIndex = 4
        Label23.Text = "3"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.Color.Silver
        Label24.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label24.Location = New System.Drawing.Point(118, 180)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(15, 10)
        Label24.TabIndex = 5
        Label24.Text = "-1"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.Silver
        Label25.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label25.Location = New System.Drawing.Point(160, 180)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(15, 10)
        Label25.TabIndex = 6
        Label25.Text = "-6"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(16, 24)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(221, 12)
        Label26.TabIndex = 7
        Label26.Text = "選択されている電力線の登録内容を表示"
        '
        'gpbExportSelect
        '
        Me.gpbExportSelect.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbExportSelect.Controls.Add(Me.ckbAllSelect)
        Me.gpbExportSelect.Controls.Add(Me.dgvPowerLine)
        Me.gpbExportSelect.Location = New System.Drawing.Point(16, 16)
        Me.gpbExportSelect.Name = "gpbExportSelect"
        Me.gpbExportSelect.Size = New System.Drawing.Size(344, 432)
        Me.gpbExportSelect.TabIndex = 1
        Me.gpbExportSelect.TabStop = False
        Me.gpbExportSelect.Text = "エクスポート項目の選択"
        '
        'ckbAllSelect
        '
        Me.ckbAllSelect.AutoSize = True
        Me.ckbAllSelect.Location = New System.Drawing.Point(77, 28)
        Me.ckbAllSelect.Name = "ckbAllSelect"
        Me.ckbAllSelect.Size = New System.Drawing.Size(15, 14)
        Me.ckbAllSelect.TabIndex = 1
        Me.ckbAllSelect.UseVisualStyleBackColor = True
        '
        'dgvPowerLine
        '
        Me.dgvPowerLine.AllowUserToAddRows = False
        Me.dgvPowerLine.AllowUserToDeleteRows = False
        Me.dgvPowerLine.AllowUserToResizeColumns = False
        Me.dgvPowerLine.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.dgvPowerLine.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvPowerLine.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvPowerLine.AutoGenerateColumns = False
        Me.dgvPowerLine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvPowerLine.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPowerLine.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvPowerLine.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPowerLine.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmCheck, Me.種別DataGridViewTextBoxColumn, Me.サイズDataGridViewTextBoxColumn})
        Me.dgvPowerLine.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvPowerLine.DataSource = Me.bsPowerLine
        Me.dgvPowerLine.EnterFocus = PritaNex.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvPowerLine.Location = New System.Drawing.Point(8, 24)
        Me.dgvPowerLine.Name = "dgvPowerLine"
        Me.dgvPowerLine.RowHeadersWidth = 33
        Me.dgvPowerLine.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(187, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvPowerLine.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvPowerLine.RowTemplate.Height = 21
        Me.dgvPowerLine.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPowerLine.ShowRowNumber = True
        Me.dgvPowerLine.Size = New System.Drawing.Size(328, 400)
        Me.dgvPowerLine.TabIndex = 0
        '
        'clmCheck
        '
        Me.clmCheck.DataPropertyName = "CheckExport"
        Me.clmCheck.HeaderText = "選択  "
        Me.clmCheck.Name = "clmCheck"
        Me.clmCheck.ReadOnly = True
        Me.clmCheck.Width = 55
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSelectedCheck, Me.tsmSelectedUnCheck})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(166, 48)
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
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(168, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(91, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(32, 12)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(91, 23)
        Me.btnExport.TabIndex = 0
        Me.btnExport.Text = "エクスポート"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnNext)
        Me.GroupBox1.Controls.Add(Me.btnPre)
        Me.GroupBox1.Controls.Add(Label26)
        Me.GroupBox1.Controls.Add(Label25)
        Me.GroupBox1.Controls.Add(Label24)
        Me.GroupBox1.Controls.Add(Label23)
        Me.GroupBox1.Controls.Add(Label22)
        Me.GroupBox1.Controls.Add(Label21)
        Me.GroupBox1.Controls.Add(Label19)
        Me.GroupBox1.Controls.Add(Label20)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Location = New System.Drawing.Point(368, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(288, 384)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "選択項目の登録内容"
        '
        'btnNext
        '
        Me.btnNext.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNext.Location = New System.Drawing.Point(241, 360)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(40, 18)
        Me.btnNext.TabIndex = 9
        Me.btnNext.Text = "次 >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnPre
        '
        Me.btnPre.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPre.Location = New System.Drawing.Point(198, 360)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(40, 18)
        Me.btnPre.TabIndex = 8
        Me.btnPre.Text = "< 前"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.lblKoutyouKajyuuValueSI, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTaniWeightValue, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGaikeiValue, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDanmensekiValue, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSenBoutyouKeisuuValue, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDanseiKeisuuValueCGS, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDanseiKeisuuValueSI, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSizeValue, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Label7, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Label6, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Label5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Label4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Label8, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Label9, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Label10, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Label11, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Label12, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Label13, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Label14, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Label15, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Label16, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Label17, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSyubetsuValue, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblKoutyouKajyuuValueCGS, 2, 9)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 48)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(272, 312)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblKoutyouKajyuuValueSI
        '
        Me.lblKoutyouKajyuuValueSI.AutoSize = True
        Me.lblKoutyouKajyuuValueSI.BackColor = System.Drawing.Color.White
        Me.lblKoutyouKajyuuValueSI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPowerLine, "張力_SI", True))
        Me.lblKoutyouKajyuuValueSI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKoutyouKajyuuValueSI.Location = New System.Drawing.Point(191, 249)
        Me.lblKoutyouKajyuuValueSI.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKoutyouKajyuuValueSI.Name = "lblKoutyouKajyuuValueSI"
        Me.lblKoutyouKajyuuValueSI.Size = New System.Drawing.Size(80, 30)
        Me.lblKoutyouKajyuuValueSI.TabIndex = 10
        Me.lblKoutyouKajyuuValueSI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTaniWeightValue
        '
        Me.lblTaniWeightValue.AutoSize = True
        Me.lblTaniWeightValue.BackColor = System.Drawing.Color.White
        Me.lblTaniWeightValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPowerLine, "重量", True))
        Me.lblTaniWeightValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTaniWeightValue.Location = New System.Drawing.Point(191, 218)
        Me.lblTaniWeightValue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTaniWeightValue.Name = "lblTaniWeightValue"
        Me.lblTaniWeightValue.Size = New System.Drawing.Size(80, 30)
        Me.lblTaniWeightValue.TabIndex = 9
        Me.lblTaniWeightValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGaikeiValue
        '
        Me.lblGaikeiValue.AutoSize = True
        Me.lblGaikeiValue.BackColor = System.Drawing.Color.White
        Me.lblGaikeiValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPowerLine, "直径", True))
        Me.lblGaikeiValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGaikeiValue.Location = New System.Drawing.Point(191, 187)
        Me.lblGaikeiValue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblGaikeiValue.Name = "lblGaikeiValue"
        Me.lblGaikeiValue.Size = New System.Drawing.Size(80, 30)
        Me.lblGaikeiValue.TabIndex = 8
        Me.lblGaikeiValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDanmensekiValue
        '
        Me.lblDanmensekiValue.AutoSize = True
        Me.lblDanmensekiValue.BackColor = System.Drawing.Color.White
        Me.lblDanmensekiValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPowerLine, "合計断面積", True))
        Me.lblDanmensekiValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDanmensekiValue.Location = New System.Drawing.Point(191, 156)
        Me.lblDanmensekiValue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDanmensekiValue.Name = "lblDanmensekiValue"
        Me.lblDanmensekiValue.Size = New System.Drawing.Size(80, 30)
        Me.lblDanmensekiValue.TabIndex = 7
        Me.lblDanmensekiValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSenBoutyouKeisuuValue
        '
        Me.lblSenBoutyouKeisuuValue.AutoSize = True
        Me.lblSenBoutyouKeisuuValue.BackColor = System.Drawing.Color.White
        Me.lblSenBoutyouKeisuuValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPowerLine, "線膨張係数", True))
        Me.lblSenBoutyouKeisuuValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSenBoutyouKeisuuValue.Location = New System.Drawing.Point(191, 125)
        Me.lblSenBoutyouKeisuuValue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSenBoutyouKeisuuValue.Name = "lblSenBoutyouKeisuuValue"
        Me.lblSenBoutyouKeisuuValue.Size = New System.Drawing.Size(80, 30)
        Me.lblSenBoutyouKeisuuValue.TabIndex = 6
        Me.lblSenBoutyouKeisuuValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDanseiKeisuuValueCGS
        '
        Me.lblDanseiKeisuuValueCGS.AutoSize = True
        Me.lblDanseiKeisuuValueCGS.BackColor = System.Drawing.Color.White
        Me.lblDanseiKeisuuValueCGS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPowerLine, "弾性係数_CGS", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.lblDanseiKeisuuValueCGS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDanseiKeisuuValueCGS.Location = New System.Drawing.Point(191, 94)
        Me.lblDanseiKeisuuValueCGS.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDanseiKeisuuValueCGS.Name = "lblDanseiKeisuuValueCGS"
        Me.lblDanseiKeisuuValueCGS.Size = New System.Drawing.Size(80, 30)
        Me.lblDanseiKeisuuValueCGS.TabIndex = 5
        Me.lblDanseiKeisuuValueCGS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDanseiKeisuuValueSI
        '
        Me.lblDanseiKeisuuValueSI.AutoSize = True
        Me.lblDanseiKeisuuValueSI.BackColor = System.Drawing.Color.White
        Me.lblDanseiKeisuuValueSI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPowerLine, "弾性係数_SI", True))
        Me.lblDanseiKeisuuValueSI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDanseiKeisuuValueSI.Location = New System.Drawing.Point(191, 63)
        Me.lblDanseiKeisuuValueSI.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDanseiKeisuuValueSI.Name = "lblDanseiKeisuuValueSI"
        Me.lblDanseiKeisuuValueSI.Size = New System.Drawing.Size(80, 30)
        Me.lblDanseiKeisuuValueSI.TabIndex = 4
        Me.lblDanseiKeisuuValueSI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSizeValue
        '
        Me.lblSizeValue.AutoSize = True
        Me.lblSizeValue.BackColor = System.Drawing.Color.White
        Me.lblSizeValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPowerLine, "サイズ", True))
        Me.lblSizeValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSizeValue.Location = New System.Drawing.Point(191, 32)
        Me.lblSizeValue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSizeValue.Name = "lblSizeValue"
        Me.lblSizeValue.Size = New System.Drawing.Size(80, 30)
        Me.lblSizeValue.TabIndex = 3
        Me.lblSizeValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Silver
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(92, 1)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 30)
        Me.Label18.TabIndex = 1
        '
        'lblSyubetsuValue
        '
        Me.lblSyubetsuValue.AutoSize = True
        Me.lblSyubetsuValue.BackColor = System.Drawing.Color.White
        Me.lblSyubetsuValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPowerLine, "種別", True))
        Me.lblSyubetsuValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSyubetsuValue.Location = New System.Drawing.Point(191, 1)
        Me.lblSyubetsuValue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSyubetsuValue.Name = "lblSyubetsuValue"
        Me.lblSyubetsuValue.Size = New System.Drawing.Size(80, 30)
        Me.lblSyubetsuValue.TabIndex = 2
        Me.lblSyubetsuValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKoutyouKajyuuValueCGS
        '
        Me.lblKoutyouKajyuuValueCGS.AutoSize = True
        Me.lblKoutyouKajyuuValueCGS.BackColor = System.Drawing.Color.White
        Me.lblKoutyouKajyuuValueCGS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPowerLine, "張力_CGS", True))
        Me.lblKoutyouKajyuuValueCGS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKoutyouKajyuuValueCGS.Location = New System.Drawing.Point(191, 280)
        Me.lblKoutyouKajyuuValueCGS.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKoutyouKajyuuValueCGS.Name = "lblKoutyouKajyuuValueCGS"
        Me.lblKoutyouKajyuuValueCGS.Size = New System.Drawing.Size(80, 31)
        Me.lblKoutyouKajyuuValueCGS.TabIndex = 10
        Me.lblKoutyouKajyuuValueCGS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnClose)
        Me.GroupBox2.Controls.Add(Me.btnExport)
        Me.GroupBox2.Location = New System.Drawing.Point(368, 408)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(288, 40)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'bsPowerLine
        '
        Me.bsPowerLine.DataMember = "PowerLineData"
        Me.bsPowerLine.DataSource = Me.dsDataMainte
        '
        'dsDataMainte
        '
        Me.dsDataMainte.DataSetName = "dsDataMainte"
        Me.dsDataMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '種別DataGridViewTextBoxColumn
        '
        Me.種別DataGridViewTextBoxColumn.DataPropertyName = "種別"
        Me.種別DataGridViewTextBoxColumn.HeaderText = "電線種別"
        Me.種別DataGridViewTextBoxColumn.Name = "種別DataGridViewTextBoxColumn"
        Me.種別DataGridViewTextBoxColumn.ReadOnly = True
        Me.種別DataGridViewTextBoxColumn.Width = 120
        '
        'サイズDataGridViewTextBoxColumn
        '
        Me.サイズDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.サイズDataGridViewTextBoxColumn.DataPropertyName = "サイズ"
        サイズDataGridViewTextBoxColumn_DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        サイズDataGridViewTextBoxColumn_DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.サイズDataGridViewTextBoxColumn.DefaultCellStyle = サイズDataGridViewTextBoxColumn_DefaultCellStyle
        Me.サイズDataGridViewTextBoxColumn.HeaderText = "電線サイズ"
        Me.サイズDataGridViewTextBoxColumn.Name = "サイズDataGridViewTextBoxColumn"
        Me.サイズDataGridViewTextBoxColumn.ReadOnly = True
        '
        'taPowerLine
        '
        Me.taPowerLine.ClearBeforeFill = True
        '
        'FrmExportPowerLine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(671, 463)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gpbExportSelect)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1200)
        Me.FormMaxWidth = True
        Me.FormMinHeight = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, -1)
        Me.FormMinWidth = True
        Me.Name = "FrmExportPowerLine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "電力線のエクスポート"
        Me.gpbExportSelect.ResumeLayout(False)
        Me.gpbExportSelect.PerformLayout()
        CType(Me.dgvPowerLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.bsPowerLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbExportSelect As System.Windows.Forms.GroupBox
    Friend WithEvents dgvPowerLine As PritaNex.DataGridView_Cust
    Friend WithEvents dsDataMainte As Menu.dsDataMainte
    Friend WithEvents bsPowerLine As System.Windows.Forms.BindingSource
    Friend WithEvents taPowerLine As Menu.dsDataMainteTableAdapters.PowerLineDataTableAdapter
    Friend WithEvents ckbAllSelect As System.Windows.Forms.CheckBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblKoutyouKajyuuValueSI As System.Windows.Forms.Label
    Friend WithEvents lblTaniWeightValue As System.Windows.Forms.Label
    Friend WithEvents lblGaikeiValue As System.Windows.Forms.Label
    Friend WithEvents lblDanmensekiValue As System.Windows.Forms.Label
    Friend WithEvents lblSenBoutyouKeisuuValue As System.Windows.Forms.Label
    Friend WithEvents lblDanseiKeisuuValueCGS As System.Windows.Forms.Label
    Friend WithEvents lblDanseiKeisuuValueSI As System.Windows.Forms.Label
    Friend WithEvents lblSizeValue As System.Windows.Forms.Label
    Friend WithEvents lblSyubetsuValue As System.Windows.Forms.Label
    Friend WithEvents lblKoutyouKajyuuValueCGS As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmSelectedCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSelectedUnCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents clmCheck As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 種別DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents サイズDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPre As System.Windows.Forms.Button

#End Region


End Class
