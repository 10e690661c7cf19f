<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEnsenLineView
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label19 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblNoCN As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblTettouNoCN As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblL1CN As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblL2CN As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblL3CN As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblShitaCN As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Me.bsEnsenSekouJyuudan = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsEnsenSekouMaster = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsDataMainte = New Menu.dsDataMainte
        Me.bsEnsenSekouTettou = New System.Windows.Forms.BindingSource(Me.components)
        Me.spcEnsen = New System.Windows.Forms.SplitContainer
        Me.tlpClmName = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.gpbLineNameEdit = New System.Windows.Forms.GroupBox
        Me.btnLineNameEdit = New System.Windows.Forms.Button
        Me.dgvTettou = New PritaNex.DataGridView_Cust
        Me.clmTettouNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TettouNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.L1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.L2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.L3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Shita1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Shita2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvJyuudan = New PritaNex.DataGridView_Cust
        Me.NoToNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.bsEnsenSekouJyuudan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEnsenSekouMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEnsenSekouTettou, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spcEnsen.Panel1.SuspendLayout()
        Me.spcEnsen.Panel2.SuspendLayout()
        Me.spcEnsen.SuspendLayout()
        Me.tlpClmName.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gpbLineNameEdit.SuspendLayout()
        CType(Me.dgvTettou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvJyuudan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label19
        '
        Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(152, Byte), Integer))
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label19.ForeColor = System.Drawing.Color.White
        Label19.Location = New System.Drawing.Point(461, 16)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(444, 22)
        Label19.TabIndex = 34
        Label19.Text = "縦　断　条　件"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(152, Byte), Integer))
        Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label17.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label17.ForeColor = System.Drawing.Color.White
        Label17.Location = New System.Drawing.Point(16, 16)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(442, 22)
        Label17.TabIndex = 33
        Label17.Text = "鉄　塔　条　件"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNoCN
        '
        lblNoCN.AutoSize = True
        lblNoCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblNoCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblNoCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblNoCN.Location = New System.Drawing.Point(25, 1)
        lblNoCN.Margin = New System.Windows.Forms.Padding(0)
        lblNoCN.Name = "lblNoCN"
        lblNoCN.Size = New System.Drawing.Size(49, 22)
        lblNoCN.TabIndex = 12
        lblNoCN.Text = "No"
        lblNoCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTettouNoCN
        '
        lblTettouNoCN.AutoSize = True
        lblTettouNoCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblTettouNoCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblTettouNoCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTettouNoCN.Location = New System.Drawing.Point(75, 1)
        lblTettouNoCN.Margin = New System.Windows.Forms.Padding(0)
        lblTettouNoCN.Name = "lblTettouNoCN"
        lblTettouNoCN.Size = New System.Drawing.Size(69, 22)
        lblTettouNoCN.TabIndex = 12
        lblTettouNoCN.Text = "鉄塔番号"
        lblTettouNoCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL1CN
        '
        lblL1CN.AutoSize = True
        lblL1CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL1CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL1CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL1CN.Location = New System.Drawing.Point(145, 1)
        lblL1CN.Margin = New System.Windows.Forms.Padding(0)
        lblL1CN.Name = "lblL1CN"
        lblL1CN.Size = New System.Drawing.Size(59, 22)
        lblL1CN.TabIndex = 12
        lblL1CN.Text = "L1[m]"
        lblL1CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL2CN
        '
        lblL2CN.AutoSize = True
        lblL2CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL2CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL2CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL2CN.Location = New System.Drawing.Point(205, 1)
        lblL2CN.Margin = New System.Windows.Forms.Padding(0)
        lblL2CN.Name = "lblL2CN"
        lblL2CN.Size = New System.Drawing.Size(59, 22)
        lblL2CN.TabIndex = 12
        lblL2CN.Text = "L2[m]"
        lblL2CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL3CN
        '
        lblL3CN.AutoSize = True
        lblL3CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL3CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL3CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL3CN.Location = New System.Drawing.Point(265, 1)
        lblL3CN.Margin = New System.Windows.Forms.Padding(0)
        lblL3CN.Name = "lblL3CN"
        lblL3CN.Size = New System.Drawing.Size(59, 22)
        lblL3CN.TabIndex = 12
        lblL3CN.Text = "L3[m]"
        lblL3CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShitaCN
        '
        lblShitaCN.AutoSize = True
        lblShitaCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblShitaCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblShitaCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShitaCN.Location = New System.Drawing.Point(325, 1)
        lblShitaCN.Margin = New System.Windows.Forms.Padding(0)
        lblShitaCN.Name = "lblShitaCN"
        lblShitaCN.Size = New System.Drawing.Size(98, 22)
        lblShitaCN.TabIndex = 12
        lblShitaCN.Text = "θ[°']"
        lblShitaCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.White
        Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Label7.Location = New System.Drawing.Point(25, 1)
        Label7.Margin = New System.Windows.Forms.Padding(0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(49, 22)
        Label7.TabIndex = 1
        Label7.Text = "―――"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.White
        Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Label8.Location = New System.Drawing.Point(75, 1)
        Label8.Margin = New System.Windows.Forms.Padding(0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(69, 22)
        Label8.TabIndex = 1
        Label8.Text = "―E場―"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.White
        Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Label9.Location = New System.Drawing.Point(145, 1)
        Label9.Margin = New System.Windows.Forms.Padding(0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(59, 22)
        Label9.TabIndex = 1
        Label9.Text = "―――"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.White
        Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Label10.Location = New System.Drawing.Point(205, 1)
        Label10.Margin = New System.Windows.Forms.Padding(0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(59, 22)
        Label10.TabIndex = 1
        Label10.Text = "―――"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.White
        Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Label11.Location = New System.Drawing.Point(265, 1)
        Label11.Margin = New System.Windows.Forms.Padding(0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(59, 22)
        Label11.TabIndex = 1
        Label11.Text = "―――"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.White
        Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Label12.Location = New System.Drawing.Point(325, 1)
        Label12.Margin = New System.Windows.Forms.Padding(0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(98, 22)
        Label12.TabIndex = 1
        Label12.Text = "――――――"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.White
        Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Label1.Location = New System.Drawing.Point(25, 1)
        Label1.Margin = New System.Windows.Forms.Padding(0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(49, 22)
        Label1.TabIndex = 0
        Label1.Text = "―――"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.White
        Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Label2.Location = New System.Drawing.Point(75, 1)
        Label2.Margin = New System.Windows.Forms.Padding(0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(69, 22)
        Label2.TabIndex = 0
        Label2.Text = "―D場―"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.White
        Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Label3.Location = New System.Drawing.Point(145, 1)
        Label3.Margin = New System.Windows.Forms.Padding(0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(59, 22)
        Label3.TabIndex = 0
        Label3.Text = "―――"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.White
        Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Label4.Location = New System.Drawing.Point(205, 1)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(59, 22)
        Label4.TabIndex = 0
        Label4.Text = "―――"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.White
        Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Label5.Location = New System.Drawing.Point(265, 1)
        Label5.Margin = New System.Windows.Forms.Padding(0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(59, 22)
        Label5.TabIndex = 0
        Label5.Text = "―――"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.White
        Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Label6.Location = New System.Drawing.Point(325, 1)
        Label6.Margin = New System.Windows.Forms.Padding(0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(98, 22)
        Label6.TabIndex = 0
        Label6.Text = "――――――"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label13.Location = New System.Drawing.Point(25, 1)
        Label13.Margin = New System.Windows.Forms.Padding(0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(119, 36)
        Label13.TabIndex = 12
        Label13.Text = "鉄塔～鉄塔"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label14.Location = New System.Drawing.Point(145, 1)
        Label14.Margin = New System.Windows.Forms.Padding(0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(64, 36)
        Label14.TabIndex = 12
        Label14.Text = "H[m]"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label15.Location = New System.Drawing.Point(210, 1)
        Label15.Margin = New System.Windows.Forms.Padding(0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(64, 36)
        Label15.TabIndex = 12
        Label15.Text = "S[m]"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label16.Location = New System.Drawing.Point(275, 1)
        Label16.Margin = New System.Windows.Forms.Padding(0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(64, 36)
        Label16.TabIndex = 12
        Label16.Text = "a[m]"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label18.Location = New System.Drawing.Point(340, 1)
        Label18.Margin = New System.Windows.Forms.Padding(0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(83, 36)
        Label18.TabIndex = 12
        Label18.Text = "b[m]"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bsEnsenSekouJyuudan
        '
        Me.bsEnsenSekouJyuudan.DataMember = "EnsenSekouMaster_EnsenSekou"
        Me.bsEnsenSekouJyuudan.DataSource = Me.bsEnsenSekouMaster
        '
        'bsEnsenSekouMaster
        '
        Me.bsEnsenSekouMaster.DataMember = "EnsenSekouMaster"
        Me.bsEnsenSekouMaster.DataSource = Me.dsDataMainte
        '
        'dsDataMainte
        '
        Me.dsDataMainte.DataSetName = "dsDataMainte"
        Me.dsDataMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsEnsenSekouTettou
        '
        Me.bsEnsenSekouTettou.DataMember = "EnsenSekouMaster_EnsenSekou"
        Me.bsEnsenSekouTettou.DataSource = Me.bsEnsenSekouMaster
        '
        'spcEnsen
        '
        Me.spcEnsen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.spcEnsen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spcEnsen.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.spcEnsen.Location = New System.Drawing.Point(16, 38)
        Me.spcEnsen.Name = "spcEnsen"
        '
        'spcEnsen.Panel1
        '
        Me.spcEnsen.Panel1.Controls.Add(Me.tlpClmName)
        Me.spcEnsen.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.spcEnsen.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.spcEnsen.Panel1.Controls.Add(Me.dgvTettou)
        '
        'spcEnsen.Panel2
        '
        Me.spcEnsen.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.spcEnsen.Panel2.Controls.Add(Me.dgvJyuudan)
        Me.spcEnsen.Size = New System.Drawing.Size(888, 402)
        Me.spcEnsen.SplitterDistance = 441
        Me.spcEnsen.TabIndex = 32
        Me.spcEnsen.TabStop = False
        '
        'tlpClmName
        '
        Me.tlpClmName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tlpClmName.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpClmName.ColumnCount = 7
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpClmName.Controls.Add(lblNoCN, 1, 0)
        Me.tlpClmName.Controls.Add(lblTettouNoCN, 2, 0)
        Me.tlpClmName.Controls.Add(lblL1CN, 3, 0)
        Me.tlpClmName.Controls.Add(lblL2CN, 4, 0)
        Me.tlpClmName.Controls.Add(lblL3CN, 5, 0)
        Me.tlpClmName.Controls.Add(lblShitaCN, 6, 0)
        Me.tlpClmName.Location = New System.Drawing.Point(8, 8)
        Me.tlpClmName.Name = "tlpClmName"
        Me.tlpClmName.RowCount = 1
        Me.tlpClmName.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpClmName.Size = New System.Drawing.Size(424, 24)
        Me.tlpClmName.TabIndex = 9
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.Controls.Add(Label7, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Label8, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Label9, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Label10, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Label11, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Label12, 6, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(8, 371)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(424, 24)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Label1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Label2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Label3, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Label4, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Label5, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Label6, 6, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 32)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(424, 24)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 6
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.Controls.Add(Label13, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Label14, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Label15, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Label16, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Label18, 5, 0)
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 8)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(424, 38)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Location = New System.Drawing.Point(800, 440)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(104, 40)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(16, 11)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'gpbLineNameEdit
        '
        Me.gpbLineNameEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbLineNameEdit.Controls.Add(Me.btnLineNameEdit)
        Me.gpbLineNameEdit.Location = New System.Drawing.Point(16, 440)
        Me.gpbLineNameEdit.Name = "gpbLineNameEdit"
        Me.gpbLineNameEdit.Size = New System.Drawing.Size(144, 40)
        Me.gpbLineNameEdit.TabIndex = 36
        Me.gpbLineNameEdit.TabStop = False
        '
        'btnLineNameEdit
        '
        Me.btnLineNameEdit.Location = New System.Drawing.Point(16, 11)
        Me.btnLineNameEdit.Name = "btnLineNameEdit"
        Me.btnLineNameEdit.Size = New System.Drawing.Size(112, 23)
        Me.btnLineNameEdit.TabIndex = 37
        Me.btnLineNameEdit.Text = "線路名の編集"
        Me.btnLineNameEdit.UseVisualStyleBackColor = True
        '
        'dgvTettou
        '
        Me.dgvTettou.AllowUserToAddRows = False
        Me.dgvTettou.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.dgvTettou.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvTettou.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.dgvTettou.AutoGenerateColumns = False
        Me.dgvTettou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvTettou.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.dgvTettou.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTettou.ColumnHeadersVisible = False
        Me.dgvTettou.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmTettouNo, Me.TettouNoDataGridViewTextBoxColumn, Me.L1DataGridViewTextBoxColumn, Me.L2DataGridViewTextBoxColumn, Me.L3DataGridViewTextBoxColumn, Me.Shita1DataGridViewTextBoxColumn, Me.Shita2DataGridViewTextBoxColumn})
        Me.dgvTettou.DataSource = Me.bsEnsenSekouTettou
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(187, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTettou.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvTettou.EnterFocus = PritaNex.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvTettou.Location = New System.Drawing.Point(8, 54)
        Me.dgvTettou.MultiSelect = False
        Me.dgvTettou.Name = "dgvTettou"
        Me.dgvTettou.ReadOnly = True
        Me.dgvTettou.RowHeadersWidth = 24
        Me.dgvTettou.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvTettou.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvTettou.RowTemplate.Height = 21
        Me.dgvTettou.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTettou.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTettou.Size = New System.Drawing.Size(424, 318)
        Me.dgvTettou.TabIndex = 0
        '
        'clmTettouNo
        '
        Me.clmTettouNo.DataPropertyName = "No"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.clmTettouNo.DefaultCellStyle = DataGridViewCellStyle7
        Me.clmTettouNo.HeaderText = "No"
        Me.clmTettouNo.Name = "clmTettouNo"
        Me.clmTettouNo.ReadOnly = True
        Me.clmTettouNo.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clmTettouNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmTettouNo.Width = 50
        '
        'TettouNoDataGridViewTextBoxColumn
        '
        Me.TettouNoDataGridViewTextBoxColumn.DataPropertyName = "TettouNo"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TettouNoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.TettouNoDataGridViewTextBoxColumn.HeaderText = "TettouNo"
        Me.TettouNoDataGridViewTextBoxColumn.Name = "TettouNoDataGridViewTextBoxColumn"
        Me.TettouNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.TettouNoDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TettouNoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TettouNoDataGridViewTextBoxColumn.Width = 70
        '
        'L1DataGridViewTextBoxColumn
        '
        Me.L1DataGridViewTextBoxColumn.DataPropertyName = "L1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.L1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.L1DataGridViewTextBoxColumn.HeaderText = "L1"
        Me.L1DataGridViewTextBoxColumn.Name = "L1DataGridViewTextBoxColumn"
        Me.L1DataGridViewTextBoxColumn.ReadOnly = True
        Me.L1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.L1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.L1DataGridViewTextBoxColumn.Width = 60
        '
        'L2DataGridViewTextBoxColumn
        '
        Me.L2DataGridViewTextBoxColumn.DataPropertyName = "L2"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.L2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.L2DataGridViewTextBoxColumn.HeaderText = "L2"
        Me.L2DataGridViewTextBoxColumn.Name = "L2DataGridViewTextBoxColumn"
        Me.L2DataGridViewTextBoxColumn.ReadOnly = True
        Me.L2DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.L2DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.L2DataGridViewTextBoxColumn.Width = 60
        '
        'L3DataGridViewTextBoxColumn
        '
        Me.L3DataGridViewTextBoxColumn.DataPropertyName = "L3"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.L3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.L3DataGridViewTextBoxColumn.HeaderText = "L3"
        Me.L3DataGridViewTextBoxColumn.Name = "L3DataGridViewTextBoxColumn"
        Me.L3DataGridViewTextBoxColumn.ReadOnly = True
        Me.L3DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.L3DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.L3DataGridViewTextBoxColumn.Width = 60
        '
        'Shita1DataGridViewTextBoxColumn
        '
        Me.Shita1DataGridViewTextBoxColumn.DataPropertyName = "Shita1"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Shita1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.Shita1DataGridViewTextBoxColumn.HeaderText = "Shita1"
        Me.Shita1DataGridViewTextBoxColumn.Name = "Shita1DataGridViewTextBoxColumn"
        Me.Shita1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Shita1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Shita1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Shita1DataGridViewTextBoxColumn.Width = 40
        '
        'Shita2DataGridViewTextBoxColumn
        '
        Me.Shita2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Shita2DataGridViewTextBoxColumn.DataPropertyName = "Shita2"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Shita2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.Shita2DataGridViewTextBoxColumn.HeaderText = "Shita2"
        Me.Shita2DataGridViewTextBoxColumn.Name = "Shita2DataGridViewTextBoxColumn"
        Me.Shita2DataGridViewTextBoxColumn.ReadOnly = True
        Me.Shita2DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Shita2DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgvJyuudan
        '
        Me.dgvJyuudan.AllowUserToAddRows = False
        Me.dgvJyuudan.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.Silver
        Me.dgvJyuudan.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.dgvJyuudan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.dgvJyuudan.AutoGenerateColumns = False
        Me.dgvJyuudan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvJyuudan.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.dgvJyuudan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJyuudan.ColumnHeadersVisible = False
        Me.dgvJyuudan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoToNoDataGridViewTextBoxColumn, Me.HDataGridViewTextBoxColumn, Me.SDataGridViewTextBoxColumn, Me.ADataGridViewTextBoxColumn, Me.BDataGridViewTextBoxColumn})
        Me.dgvJyuudan.DataSource = Me.bsEnsenSekouJyuudan
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(187, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvJyuudan.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvJyuudan.EnterFocus = PritaNex.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvJyuudan.Location = New System.Drawing.Point(8, 46)
        Me.dgvJyuudan.MultiSelect = False
        Me.dgvJyuudan.Name = "dgvJyuudan"
        Me.dgvJyuudan.ReadOnly = True
        Me.dgvJyuudan.RowHeadersWidth = 24
        Me.dgvJyuudan.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvJyuudan.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.dgvJyuudan.RowTemplate.Height = 21
        Me.dgvJyuudan.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvJyuudan.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJyuudan.Size = New System.Drawing.Size(424, 338)
        Me.dgvJyuudan.TabIndex = 0
        '
        'NoToNoDataGridViewTextBoxColumn
        '
        Me.NoToNoDataGridViewTextBoxColumn.DataPropertyName = "NoToNo"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NoToNoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.NoToNoDataGridViewTextBoxColumn.HeaderText = "NoToNo"
        Me.NoToNoDataGridViewTextBoxColumn.Name = "NoToNoDataGridViewTextBoxColumn"
        Me.NoToNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoToNoDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NoToNoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NoToNoDataGridViewTextBoxColumn.Width = 120
        '
        'HDataGridViewTextBoxColumn
        '
        Me.HDataGridViewTextBoxColumn.DataPropertyName = "H"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.HDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.HDataGridViewTextBoxColumn.HeaderText = "H"
        Me.HDataGridViewTextBoxColumn.Name = "HDataGridViewTextBoxColumn"
        Me.HDataGridViewTextBoxColumn.ReadOnly = True
        Me.HDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.HDataGridViewTextBoxColumn.Width = 65
        '
        'SDataGridViewTextBoxColumn
        '
        Me.SDataGridViewTextBoxColumn.DataPropertyName = "S"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.SDataGridViewTextBoxColumn.HeaderText = "S"
        Me.SDataGridViewTextBoxColumn.Name = "SDataGridViewTextBoxColumn"
        Me.SDataGridViewTextBoxColumn.ReadOnly = True
        Me.SDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SDataGridViewTextBoxColumn.Width = 65
        '
        'ADataGridViewTextBoxColumn
        '
        Me.ADataGridViewTextBoxColumn.DataPropertyName = "a"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.ADataGridViewTextBoxColumn.HeaderText = "a"
        Me.ADataGridViewTextBoxColumn.Name = "ADataGridViewTextBoxColumn"
        Me.ADataGridViewTextBoxColumn.ReadOnly = True
        Me.ADataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ADataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ADataGridViewTextBoxColumn.Width = 65
        '
        'BDataGridViewTextBoxColumn
        '
        Me.BDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BDataGridViewTextBoxColumn.DataPropertyName = "b"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.BDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.BDataGridViewTextBoxColumn.HeaderText = "b"
        Me.BDataGridViewTextBoxColumn.Name = "BDataGridViewTextBoxColumn"
        Me.BDataGridViewTextBoxColumn.ReadOnly = True
        Me.BDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FrmEnsenLineView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 494)
        Me.Controls.Add(Me.gpbLineNameEdit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Me.spcEnsen)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1200)
        Me.FormMaxWidth = True
        Me.FormMinHeight = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, -1)
        Me.FormMinWidth = True
        Me.Name = "FrmEnsenLineView"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmExportEnsenLineView"
        CType(Me.bsEnsenSekouJyuudan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEnsenSekouMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEnsenSekouTettou, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spcEnsen.Panel1.ResumeLayout(False)
        Me.spcEnsen.Panel2.ResumeLayout(False)
        Me.spcEnsen.ResumeLayout(False)
        Me.tlpClmName.ResumeLayout(False)
        Me.tlpClmName.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.gpbLineNameEdit.ResumeLayout(False)
        CType(Me.dgvTettou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvJyuudan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsEnsenSekouJyuudan As System.Windows.Forms.BindingSource
    Friend WithEvents bsEnsenSekouMaster As System.Windows.Forms.BindingSource
    Friend WithEvents dsDataMainte As Menu.dsDataMainte
    Friend WithEvents bsEnsenSekouTettou As System.Windows.Forms.BindingSource
    Friend WithEvents spcEnsen As System.Windows.Forms.SplitContainer
    Friend WithEvents tlpClmName As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dgvTettou As PritaNex.DataGridView_Cust
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dgvJyuudan As PritaNex.DataGridView_Cust
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents clmTettouNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TettouNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Shita1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Shita2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoToNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gpbLineNameEdit As System.Windows.Forms.GroupBox
    Friend WithEvents btnLineNameEdit As System.Windows.Forms.Button
End Class
