<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmExportWireRope
    Inherits Gslsn08.Win.Forms.Form_Cust

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
    'コードエディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnExport = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnPre = New System.Windows.Forms.Button
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblTaniWeightValue = New System.Windows.Forms.Label
        Me.bsWireRope = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsDataMainte = New Menu.dsDataMainte
        Me.lblSetsudanKajyuuValueCGS = New System.Windows.Forms.Label
        Me.lblSetsudanKajyuuValueSI = New System.Windows.Forms.Label
        Me.lblDanmensekiValue = New System.Windows.Forms.Label
        Me.lblSosenkeiValue = New System.Windows.Forms.Label
        Me.lblKeiValue = New System.Windows.Forms.Label
        Me.lblSensyuValue = New System.Windows.Forms.Label
        Me.bsWireRopeDataWireSensyu = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblSyubetsuValue = New System.Windows.Forms.Label
        Me.gpbExportSelect = New System.Windows.Forms.GroupBox
        Me.ckbAllSelect = New System.Windows.Forms.CheckBox
        Me.dgvWireRope = New PritaNex.DataGridView_Cust
        Me.clmCheck = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.種別DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.線種DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.bsWireSyubetsu = New System.Windows.Forms.BindingSource(Me.components)
        Me.径DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmSelectedCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSelectedUnCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.taWireRope = New Menu.dsDataMainteTableAdapters.WireRopeDataTableAdapter
        Dim Label26 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.bsWireRope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWireRopeDataWireSensyu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbExportSelect.SuspendLayout()
        CType(Me.dgvWireRope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWireSyubetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(9, 27)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(245, 24)
        Label26.TabIndex = 7
        Label26.Text = "選択されているワイヤ・ロープの登録内容を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.Silver
        Label21.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label21.Location = New System.Drawing.Point(120, 197)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(10, 10)
        Label21.TabIndex = 2
        Label21.Text = "2"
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
        Label1.Text = "種          別"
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
        Label2.Text = "線          種"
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
        Label3.Size = New System.Drawing.Size(90, 30)
        Label3.TabIndex = 0
        Label3.Text = "径"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Silver
        Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Label7.Location = New System.Drawing.Point(92, 32)
        Label7.Margin = New System.Windows.Forms.Padding(0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(50, 30)
        Label7.TabIndex = 0
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Silver
        Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Label5.Location = New System.Drawing.Point(1, 156)
        Label5.Margin = New System.Windows.Forms.Padding(0)
        Label5.Name = "Label5"
        Me.TableLayoutPanel1.SetRowSpan(Label5, 2)
        Label5.Size = New System.Drawing.Size(90, 61)
        Label5.TabIndex = 0
        Label5.Text = "切  断  荷  重"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Label4.Text = "計 算 断 面 積"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Silver
        Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Label8.Location = New System.Drawing.Point(92, 63)
        Label8.Margin = New System.Windows.Forms.Padding(0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(50, 30)
        Label8.TabIndex = 0
        Label8.Text = "[mm]"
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
        Label9.Size = New System.Drawing.Size(50, 30)
        Label9.TabIndex = 0
        Label9.Text = "[mm]"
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
        Label10.Size = New System.Drawing.Size(50, 30)
        Label10.TabIndex = 0
        Label10.Text = "[mm  ]"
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
        Label11.Size = New System.Drawing.Size(50, 30)
        Label11.TabIndex = 0
        Label11.Text = "[kN]"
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
        Label12.Size = New System.Drawing.Size(50, 30)
        Label12.TabIndex = 0
        Label12.Text = "[tf]"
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
        Label13.Size = New System.Drawing.Size(90, 29)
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
        Label14.Size = New System.Drawing.Size(50, 29)
        Label14.TabIndex = 0
        Label14.Text = "[kg/m]"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.Color.Silver
        Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Label27.Location = New System.Drawing.Point(1, 94)
        Label27.Margin = New System.Windows.Forms.Padding(0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(90, 30)
        Label27.TabIndex = 11
        Label27.Text = "上 層 素 線 径"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnClose)
        Me.GroupBox2.Controls.Add(Me.btnExport)
        Me.GroupBox2.Location = New System.Drawing.Point(392, 400)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(264, 48)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(152, 16)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(91, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(24, 16)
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
        Me.GroupBox1.Controls.Add(Label21)
        Me.GroupBox1.Controls.Add(Label26)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Location = New System.Drawing.Point(392, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 376)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "選択項目の登録内容"
        '
        'btnNext
        '
        Me.btnNext.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNext.Location = New System.Drawing.Point(217, 312)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(40, 18)
        Me.btnNext.TabIndex = 9
        Me.btnNext.Text = "次 >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnPre
        '
        Me.btnPre.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPre.Location = New System.Drawing.Point(153, 312)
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
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Label27, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTaniWeightValue, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSetsudanKajyuuValueCGS, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSetsudanKajyuuValueSI, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDanmensekiValue, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSosenkeiValue, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblKeiValue, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSensyuValue, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Label7, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Label5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Label4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Label8, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Label9, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Label10, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Label11, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Label12, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Label13, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Label14, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSyubetsuValue, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(9, 64)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(247, 248)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblTaniWeightValue
        '
        Me.lblTaniWeightValue.AutoSize = True
        Me.lblTaniWeightValue.BackColor = System.Drawing.Color.White
        Me.lblTaniWeightValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWireRope, "単位重量", True))
        Me.lblTaniWeightValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTaniWeightValue.Location = New System.Drawing.Point(143, 218)
        Me.lblTaniWeightValue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTaniWeightValue.Name = "lblTaniWeightValue"
        Me.lblTaniWeightValue.Size = New System.Drawing.Size(103, 29)
        Me.lblTaniWeightValue.TabIndex = 9
        Me.lblTaniWeightValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bsWireRope
        '
        Me.bsWireRope.DataMember = "WireRopeData"
        Me.bsWireRope.DataSource = Me.dsDataMainte
        '
        'dsDataMainte
        '
        Me.dsDataMainte.DataSetName = "dsDataMainte"
        Me.dsDataMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblSetsudanKajyuuValueCGS
        '
        Me.lblSetsudanKajyuuValueCGS.AutoSize = True
        Me.lblSetsudanKajyuuValueCGS.BackColor = System.Drawing.Color.White
        Me.lblSetsudanKajyuuValueCGS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWireRope, "切断荷重_CGS", True))
        Me.lblSetsudanKajyuuValueCGS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSetsudanKajyuuValueCGS.Location = New System.Drawing.Point(143, 187)
        Me.lblSetsudanKajyuuValueCGS.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSetsudanKajyuuValueCGS.Name = "lblSetsudanKajyuuValueCGS"
        Me.lblSetsudanKajyuuValueCGS.Size = New System.Drawing.Size(103, 30)
        Me.lblSetsudanKajyuuValueCGS.TabIndex = 8
        Me.lblSetsudanKajyuuValueCGS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSetsudanKajyuuValueSI
        '
        Me.lblSetsudanKajyuuValueSI.AutoSize = True
        Me.lblSetsudanKajyuuValueSI.BackColor = System.Drawing.Color.White
        Me.lblSetsudanKajyuuValueSI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWireRope, "切断荷重_SI", True))
        Me.lblSetsudanKajyuuValueSI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSetsudanKajyuuValueSI.Location = New System.Drawing.Point(143, 156)
        Me.lblSetsudanKajyuuValueSI.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSetsudanKajyuuValueSI.Name = "lblSetsudanKajyuuValueSI"
        Me.lblSetsudanKajyuuValueSI.Size = New System.Drawing.Size(103, 30)
        Me.lblSetsudanKajyuuValueSI.TabIndex = 7
        Me.lblSetsudanKajyuuValueSI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDanmensekiValue
        '
        Me.lblDanmensekiValue.AutoSize = True
        Me.lblDanmensekiValue.BackColor = System.Drawing.Color.White
        Me.lblDanmensekiValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWireRope, "計算断面積", True))
        Me.lblDanmensekiValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDanmensekiValue.Location = New System.Drawing.Point(143, 125)
        Me.lblDanmensekiValue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDanmensekiValue.Name = "lblDanmensekiValue"
        Me.lblDanmensekiValue.Size = New System.Drawing.Size(103, 30)
        Me.lblDanmensekiValue.TabIndex = 6
        Me.lblDanmensekiValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSosenkeiValue
        '
        Me.lblSosenkeiValue.AutoSize = True
        Me.lblSosenkeiValue.BackColor = System.Drawing.Color.White
        Me.lblSosenkeiValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWireRope, "上層素線径", True))
        Me.lblSosenkeiValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSosenkeiValue.Location = New System.Drawing.Point(143, 94)
        Me.lblSosenkeiValue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSosenkeiValue.Name = "lblSosenkeiValue"
        Me.lblSosenkeiValue.Size = New System.Drawing.Size(103, 30)
        Me.lblSosenkeiValue.TabIndex = 5
        Me.lblSosenkeiValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKeiValue
        '
        Me.lblKeiValue.AutoSize = True
        Me.lblKeiValue.BackColor = System.Drawing.Color.White
        Me.lblKeiValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWireRope, "径", True))
        Me.lblKeiValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKeiValue.Location = New System.Drawing.Point(143, 63)
        Me.lblKeiValue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKeiValue.Name = "lblKeiValue"
        Me.lblKeiValue.Size = New System.Drawing.Size(103, 30)
        Me.lblKeiValue.TabIndex = 4
        Me.lblKeiValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSensyuValue
        '
        Me.lblSensyuValue.AutoSize = True
        Me.lblSensyuValue.BackColor = System.Drawing.Color.White
        Me.lblSensyuValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWireRopeDataWireSensyu, "Sensyu", True))
        Me.lblSensyuValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSensyuValue.Location = New System.Drawing.Point(143, 32)
        Me.lblSensyuValue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSensyuValue.Name = "lblSensyuValue"
        Me.lblSensyuValue.Size = New System.Drawing.Size(103, 30)
        Me.lblSensyuValue.TabIndex = 3
        Me.lblSensyuValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bsWireRopeDataWireSensyu
        '
        Me.bsWireRopeDataWireSensyu.DataMember = "WireRopeData_WireSensyu"
        Me.bsWireRopeDataWireSensyu.DataSource = Me.bsWireRope
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Silver
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(92, 1)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(50, 30)
        Me.Label18.TabIndex = 1
        '
        'lblSyubetsuValue
        '
        Me.lblSyubetsuValue.AutoSize = True
        Me.lblSyubetsuValue.BackColor = System.Drawing.Color.White
        Me.lblSyubetsuValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWireRope, "種別", True))
        Me.lblSyubetsuValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSyubetsuValue.Location = New System.Drawing.Point(143, 1)
        Me.lblSyubetsuValue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSyubetsuValue.Name = "lblSyubetsuValue"
        Me.lblSyubetsuValue.Size = New System.Drawing.Size(103, 30)
        Me.lblSyubetsuValue.TabIndex = 2
        Me.lblSyubetsuValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpbExportSelect
        '
        Me.gpbExportSelect.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbExportSelect.Controls.Add(Me.ckbAllSelect)
        Me.gpbExportSelect.Controls.Add(Me.dgvWireRope)
        Me.gpbExportSelect.Location = New System.Drawing.Point(16, 16)
        Me.gpbExportSelect.Name = "gpbExportSelect"
        Me.gpbExportSelect.Size = New System.Drawing.Size(368, 432)
        Me.gpbExportSelect.TabIndex = 4
        Me.gpbExportSelect.TabStop = False
        Me.gpbExportSelect.Text = "エクスポート項目の選択"
        '
        'ckbAllSelect
        '
        Me.ckbAllSelect.AutoSize = True
        Me.ckbAllSelect.Location = New System.Drawing.Point(78, 28)
        Me.ckbAllSelect.Name = "ckbAllSelect"
        Me.ckbAllSelect.Size = New System.Drawing.Size(15, 14)
        Me.ckbAllSelect.TabIndex = 1
        Me.ckbAllSelect.UseVisualStyleBackColor = True
        '
        'dgvWireRope
        '
        Me.dgvWireRope.AllowUserToAddRows = False
        Me.dgvWireRope.AllowUserToDeleteRows = False
        Me.dgvWireRope.AllowUserToResizeColumns = False
        Me.dgvWireRope.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.dgvWireRope.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvWireRope.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvWireRope.AutoGenerateColumns = False
        Me.dgvWireRope.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvWireRope.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvWireRope.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvWireRope.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWireRope.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmCheck, Me.種別DataGridViewTextBoxColumn, Me.線種DataGridViewTextBoxColumn, Me.径DataGridViewTextBoxColumn})
        Me.dgvWireRope.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvWireRope.DataSource = Me.bsWireRope
        Me.dgvWireRope.EnterFocus = PritaNex.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvWireRope.Location = New System.Drawing.Point(8, 24)
        Me.dgvWireRope.Name = "dgvWireRope"
        Me.dgvWireRope.RowHeadersWidth = 33
        Me.dgvWireRope.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(187, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvWireRope.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvWireRope.RowTemplate.Height = 21
        Me.dgvWireRope.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWireRope.ShowRowNumber = True
        Me.dgvWireRope.Size = New System.Drawing.Size(352, 400)
        Me.dgvWireRope.TabIndex = 0
        '
        'clmCheck
        '
        Me.clmCheck.DataPropertyName = "CheckExport"
        Me.clmCheck.HeaderText = "選択  "
        Me.clmCheck.Name = "clmCheck"
        Me.clmCheck.ReadOnly = True
        Me.clmCheck.Width = 55
        '
        '種別DataGridViewTextBoxColumn
        '
        Me.種別DataGridViewTextBoxColumn.DataPropertyName = "種別"
        Me.種別DataGridViewTextBoxColumn.HeaderText = "種　　　別"
        Me.種別DataGridViewTextBoxColumn.Name = "種別DataGridViewTextBoxColumn"
        Me.種別DataGridViewTextBoxColumn.ReadOnly = True
        Me.種別DataGridViewTextBoxColumn.Width = 120
        '
        '線種DataGridViewTextBoxColumn
        '
        Me.線種DataGridViewTextBoxColumn.DataPropertyName = "線種"
        Me.線種DataGridViewTextBoxColumn.DataSource = Me.bsWireSyubetsu
        Me.線種DataGridViewTextBoxColumn.DisplayMember = "Sensyu"
        Me.線種DataGridViewTextBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.線種DataGridViewTextBoxColumn.HeaderText = "線種"
        Me.線種DataGridViewTextBoxColumn.Name = "線種DataGridViewTextBoxColumn"
        Me.線種DataGridViewTextBoxColumn.ReadOnly = True
        Me.線種DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.線種DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.線種DataGridViewTextBoxColumn.ValueMember = "key"
        Me.線種DataGridViewTextBoxColumn.Width = 55
        '
        'bsWireSyubetsu
        '
        Me.bsWireSyubetsu.DataMember = "WireSensyu"
        Me.bsWireSyubetsu.DataSource = Me.dsDataMainte
        '
        '径DataGridViewTextBoxColumn
        '
        Me.径DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.径DataGridViewTextBoxColumn.DataPropertyName = "径"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.径DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.径DataGridViewTextBoxColumn.HeaderText = "径"
        Me.径DataGridViewTextBoxColumn.Name = "径DataGridViewTextBoxColumn"
        Me.径DataGridViewTextBoxColumn.ReadOnly = True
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
        'taWireRope
        '
        Me.taWireRope.ClearBeforeFill = True
        '
        'FrmExportWireRope
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 465)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gpbExportSelect)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1200)
        Me.FormMaxWidth = True
        Me.FormMinHeight = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, -1)
        Me.FormMinWidth = True
        Me.Name = "FrmExportWireRope"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ワイヤ・ロープのエクスポート"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.bsWireRope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWireRopeDataWireSensyu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbExportSelect.ResumeLayout(False)
        Me.gpbExportSelect.PerformLayout()
        CType(Me.dgvWireRope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWireSyubetsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTaniWeightValue As System.Windows.Forms.Label
    Friend WithEvents lblSetsudanKajyuuValueCGS As System.Windows.Forms.Label
    Friend WithEvents lblSetsudanKajyuuValueSI As System.Windows.Forms.Label
    Friend WithEvents lblDanmensekiValue As System.Windows.Forms.Label
    Friend WithEvents lblSosenkeiValue As System.Windows.Forms.Label
    Friend WithEvents lblKeiValue As System.Windows.Forms.Label
    Friend WithEvents lblSensyuValue As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblSyubetsuValue As System.Windows.Forms.Label
    Friend WithEvents gpbExportSelect As System.Windows.Forms.GroupBox
    Friend WithEvents ckbAllSelect As System.Windows.Forms.CheckBox
    Friend WithEvents dgvWireRope As PritaNex.DataGridView_Cust
    Friend WithEvents dsDataMainte As Menu.dsDataMainte
    Friend WithEvents bsWireRope As System.Windows.Forms.BindingSource
    Friend WithEvents taWireRope As Menu.dsDataMainteTableAdapters.WireRopeDataTableAdapter
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmSelectedCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSelectedUnCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bsWireSyubetsu As System.Windows.Forms.BindingSource
    Friend WithEvents bsWireRopeDataWireSensyu As System.Windows.Forms.BindingSource
    Friend WithEvents clmCheck As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 種別DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 線種DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 径DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPre As System.Windows.Forms.Button
End Class
