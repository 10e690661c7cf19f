<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKinsenLineView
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim lblTettouNoCN As System.Windows.Forms.Label
        Dim lblNoCN As System.Windows.Forms.Label
        Dim lblL1CN As System.Windows.Forms.Label
        Dim lblShitaCN As System.Windows.Forms.Label
        Dim lblL2CN As System.Windows.Forms.Label
        Dim lblL3CN As System.Windows.Forms.Label
        Dim lblL4CN As System.Windows.Forms.Label
        Dim lblL5CN As System.Windows.Forms.Label
        Dim lblL6CN As System.Windows.Forms.Label
        Dim lblL7CN As System.Windows.Forms.Label
        Dim lblECN As System.Windows.Forms.Label
        Dim lblB1CN As System.Windows.Forms.Label
        Dim lblB2CN As System.Windows.Forms.Label
        Dim lblB3CN As System.Windows.Forms.Label
        Dim lblGaishi As System.Windows.Forms.Label
        Dim lblI1CN As System.Windows.Forms.Label
        Dim lblCurve As System.Windows.Forms.Label
        Dim lblI2CN As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Me.spcEnsen = New System.Windows.Forms.SplitContainer()
        Me.bsGaishi = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsDataMainte = New Menu.dsDataMainte()
        Me.bsCurve = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsKinsenSekouTettou = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsKinsenSekouMaster = New System.Windows.Forms.BindingSource(Me.components)
        Me.tlpClmName = New System.Windows.Forms.TableLayoutPanel()
        Me.bsKinsenSekouJyuudan = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.gpbLineNameEdit = New System.Windows.Forms.GroupBox()
        Me.btnLineNameEdit = New System.Windows.Forms.Button()
        Me.dgvTettou = New PritaNex.DataGridView_Cust()
        Me.NoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmTettouNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GaishiDataGridViewComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Shita1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Shita2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurveDataGridViewComboColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.I1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvJyuudan = New PritaNex.DataGridView_Cust()
        Me.clmNoToNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        lblTettouNoCN = New System.Windows.Forms.Label()
        lblNoCN = New System.Windows.Forms.Label()
        lblL1CN = New System.Windows.Forms.Label()
        lblShitaCN = New System.Windows.Forms.Label()
        lblL2CN = New System.Windows.Forms.Label()
        lblL3CN = New System.Windows.Forms.Label()
        lblL4CN = New System.Windows.Forms.Label()
        lblL5CN = New System.Windows.Forms.Label()
        lblL6CN = New System.Windows.Forms.Label()
        lblL7CN = New System.Windows.Forms.Label()
        lblECN = New System.Windows.Forms.Label()
        lblB1CN = New System.Windows.Forms.Label()
        lblB2CN = New System.Windows.Forms.Label()
        lblB3CN = New System.Windows.Forms.Label()
        lblGaishi = New System.Windows.Forms.Label()
        lblI1CN = New System.Windows.Forms.Label()
        lblCurve = New System.Windows.Forms.Label()
        lblI2CN = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Me.spcEnsen.Panel1.SuspendLayout()
        Me.spcEnsen.Panel2.SuspendLayout()
        Me.spcEnsen.SuspendLayout()
        CType(Me.bsGaishi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCurve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKinsenSekouTettou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKinsenSekouMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpClmName.SuspendLayout()
        CType(Me.bsKinsenSekouJyuudan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gpbLineNameEdit.SuspendLayout()
        CType(Me.dgvTettou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvJyuudan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(152, Byte), Integer))
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(737, 16)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(235, 22)
        Label2.TabIndex = 29
        Label2.Text = "縦　断　条　件"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(152, Byte), Integer))
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(11, 16)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(723, 22)
        Label1.TabIndex = 28
        Label1.Text = "鉄　塔　条　件"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTettouNoCN
        '
        lblTettouNoCN.AutoSize = True
        lblTettouNoCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblTettouNoCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblTettouNoCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTettouNoCN.Location = New System.Drawing.Point(50, 1)
        lblTettouNoCN.Margin = New System.Windows.Forms.Padding(0)
        lblTettouNoCN.Name = "lblTettouNoCN"
        lblTettouNoCN.Size = New System.Drawing.Size(48, 30)
        lblTettouNoCN.TabIndex = 12
        lblTettouNoCN.Text = "鉄塔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "番号"
        lblTettouNoCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        lblNoCN.Size = New System.Drawing.Size(24, 30)
        lblNoCN.TabIndex = 12
        lblNoCN.Text = "No"
        lblNoCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL1CN
        '
        lblL1CN.AutoSize = True
        lblL1CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL1CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL1CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL1CN.Location = New System.Drawing.Point(99, 1)
        lblL1CN.Margin = New System.Windows.Forms.Padding(0)
        lblL1CN.Name = "lblL1CN"
        lblL1CN.Size = New System.Drawing.Size(32, 30)
        lblL1CN.TabIndex = 12
        lblL1CN.Text = "L1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[m]"
        lblL1CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShitaCN
        '
        lblShitaCN.AutoSize = True
        lblShitaCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblShitaCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblShitaCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShitaCN.Location = New System.Drawing.Point(518, 1)
        lblShitaCN.Margin = New System.Windows.Forms.Padding(0)
        lblShitaCN.Name = "lblShitaCN"
        lblShitaCN.Size = New System.Drawing.Size(45, 30)
        lblShitaCN.TabIndex = 12
        lblShitaCN.Text = "θ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[°']"
        lblShitaCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL2CN
        '
        lblL2CN.AutoSize = True
        lblL2CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL2CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL2CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL2CN.Location = New System.Drawing.Point(132, 1)
        lblL2CN.Margin = New System.Windows.Forms.Padding(0)
        lblL2CN.Name = "lblL2CN"
        lblL2CN.Size = New System.Drawing.Size(32, 30)
        lblL2CN.TabIndex = 12
        lblL2CN.Text = "L2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[m]"
        lblL2CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL3CN
        '
        lblL3CN.AutoSize = True
        lblL3CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL3CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL3CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL3CN.Location = New System.Drawing.Point(165, 1)
        lblL3CN.Margin = New System.Windows.Forms.Padding(0)
        lblL3CN.Name = "lblL3CN"
        lblL3CN.Size = New System.Drawing.Size(32, 30)
        lblL3CN.TabIndex = 12
        lblL3CN.Text = "L3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[m]"
        lblL3CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL4CN
        '
        lblL4CN.AutoSize = True
        lblL4CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL4CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL4CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL4CN.Location = New System.Drawing.Point(198, 1)
        lblL4CN.Margin = New System.Windows.Forms.Padding(0)
        lblL4CN.Name = "lblL4CN"
        lblL4CN.Size = New System.Drawing.Size(39, 30)
        lblL4CN.TabIndex = 12
        lblL4CN.Text = "L4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[m]"
        lblL4CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL5CN
        '
        lblL5CN.AutoSize = True
        lblL5CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL5CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL5CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL5CN.Location = New System.Drawing.Point(238, 1)
        lblL5CN.Margin = New System.Windows.Forms.Padding(0)
        lblL5CN.Name = "lblL5CN"
        lblL5CN.Size = New System.Drawing.Size(39, 30)
        lblL5CN.TabIndex = 12
        lblL5CN.Text = "L5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[m]"
        lblL5CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL6CN
        '
        lblL6CN.AutoSize = True
        lblL6CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL6CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL6CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL6CN.Location = New System.Drawing.Point(278, 1)
        lblL6CN.Margin = New System.Windows.Forms.Padding(0)
        lblL6CN.Name = "lblL6CN"
        lblL6CN.Size = New System.Drawing.Size(32, 30)
        lblL6CN.TabIndex = 12
        lblL6CN.Text = "L6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[m]"
        lblL6CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL7CN
        '
        lblL7CN.AutoSize = True
        lblL7CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL7CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL7CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL7CN.Location = New System.Drawing.Point(311, 1)
        lblL7CN.Margin = New System.Windows.Forms.Padding(0)
        lblL7CN.Name = "lblL7CN"
        lblL7CN.Size = New System.Drawing.Size(32, 30)
        lblL7CN.TabIndex = 12
        lblL7CN.Text = "L7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[m]"
        lblL7CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblECN
        '
        lblECN.AutoSize = True
        lblECN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblECN.Dock = System.Windows.Forms.DockStyle.Fill
        lblECN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblECN.Location = New System.Drawing.Point(344, 1)
        lblECN.Margin = New System.Windows.Forms.Padding(0)
        lblECN.Name = "lblECN"
        lblECN.Size = New System.Drawing.Size(32, 30)
        lblECN.TabIndex = 12
        lblECN.Text = "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[m]"
        lblECN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB1CN
        '
        lblB1CN.AutoSize = True
        lblB1CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblB1CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblB1CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblB1CN.Location = New System.Drawing.Point(377, 1)
        lblB1CN.Margin = New System.Windows.Forms.Padding(0)
        lblB1CN.Name = "lblB1CN"
        lblB1CN.Size = New System.Drawing.Size(30, 30)
        lblB1CN.TabIndex = 12
        lblB1CN.Text = "B1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[m]"
        lblB1CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB2CN
        '
        lblB2CN.AutoSize = True
        lblB2CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblB2CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblB2CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblB2CN.Location = New System.Drawing.Point(408, 1)
        lblB2CN.Margin = New System.Windows.Forms.Padding(0)
        lblB2CN.Name = "lblB2CN"
        lblB2CN.Size = New System.Drawing.Size(30, 30)
        lblB2CN.TabIndex = 12
        lblB2CN.Text = "B2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[m]"
        lblB2CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB3CN
        '
        lblB3CN.AutoSize = True
        lblB3CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblB3CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblB3CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblB3CN.Location = New System.Drawing.Point(439, 1)
        lblB3CN.Margin = New System.Windows.Forms.Padding(0)
        lblB3CN.Name = "lblB3CN"
        lblB3CN.Size = New System.Drawing.Size(30, 30)
        lblB3CN.TabIndex = 12
        lblB3CN.Text = "B3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[m]"
        lblB3CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGaishi
        '
        lblGaishi.AutoSize = True
        lblGaishi.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblGaishi.Dock = System.Windows.Forms.DockStyle.Fill
        lblGaishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGaishi.Location = New System.Drawing.Point(470, 1)
        lblGaishi.Margin = New System.Windows.Forms.Padding(0)
        lblGaishi.Name = "lblGaishi"
        lblGaishi.Size = New System.Drawing.Size(47, 30)
        lblGaishi.TabIndex = 12
        lblGaishi.Text = "碍子型"
        lblGaishi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI1CN
        '
        lblI1CN.AutoSize = True
        lblI1CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblI1CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblI1CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblI1CN.Location = New System.Drawing.Point(594, 1)
        lblI1CN.Margin = New System.Windows.Forms.Padding(0)
        lblI1CN.Name = "lblI1CN"
        lblI1CN.Size = New System.Drawing.Size(44, 30)
        lblI1CN.TabIndex = 12
        lblI1CN.Text = "I1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kg]"
        lblI1CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurve
        '
        lblCurve.AutoSize = True
        lblCurve.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblCurve.Dock = System.Windows.Forms.DockStyle.Fill
        lblCurve.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblCurve.Location = New System.Drawing.Point(564, 1)
        lblCurve.Margin = New System.Windows.Forms.Padding(0)
        lblCurve.Name = "lblCurve"
        lblCurve.Size = New System.Drawing.Size(29, 30)
        lblCurve.TabIndex = 12
        lblCurve.Text = "ｶｰﾌﾞ"
        lblCurve.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI2CN
        '
        lblI2CN.AutoSize = True
        lblI2CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblI2CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblI2CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblI2CN.Location = New System.Drawing.Point(639, 1)
        lblI2CN.Margin = New System.Windows.Forms.Padding(0)
        lblI2CN.Name = "lblI2CN"
        lblI2CN.Size = New System.Drawing.Size(64, 30)
        lblI2CN.TabIndex = 12
        lblI2CN.Text = "I2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kg]"
        lblI2CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Label13.Size = New System.Drawing.Size(90, 40)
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
        Label14.Location = New System.Drawing.Point(116, 1)
        Label14.Margin = New System.Windows.Forms.Padding(0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(42, 40)
        Label14.TabIndex = 12
        Label14.Text = "S[m]"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label15.Location = New System.Drawing.Point(159, 1)
        Label15.Margin = New System.Windows.Forms.Padding(0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(60, 40)
        Label15.TabIndex = 12
        Label15.Text = "H(m)"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spcEnsen
        '
        Me.spcEnsen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.spcEnsen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spcEnsen.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.spcEnsen.Location = New System.Drawing.Point(11, 39)
        Me.spcEnsen.Name = "spcEnsen"
        '
        'spcEnsen.Panel1
        '
        Me.spcEnsen.Panel1.Controls.Add(Me.dgvTettou)
        Me.spcEnsen.Panel1.Controls.Add(Me.tlpClmName)
        '
        'spcEnsen.Panel2
        '
        Me.spcEnsen.Panel2.Controls.Add(Me.dgvJyuudan)
        Me.spcEnsen.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.spcEnsen.Size = New System.Drawing.Size(960, 366)
        Me.spcEnsen.SplitterDistance = 720
        Me.spcEnsen.TabIndex = 0
        Me.spcEnsen.TabStop = False
        '
        'bsGaishi
        '
        Me.bsGaishi.DataMember = "KinsenGaishi"
        Me.bsGaishi.DataSource = Me.dsDataMainte
        '
        'dsDataMainte
        '
        Me.dsDataMainte.DataSetName = "dsDataMainte"
        Me.dsDataMainte.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsCurve
        '
        Me.bsCurve.DataMember = "KinsenCurve"
        Me.bsCurve.DataSource = Me.dsDataMainte
        '
        'bsKinsenSekouTettou
        '
        Me.bsKinsenSekouTettou.DataMember = "KinsenSekouMaster_KinsenSekou"
        Me.bsKinsenSekouTettou.DataSource = Me.bsKinsenSekouMaster
        '
        'bsKinsenSekouMaster
        '
        Me.bsKinsenSekouMaster.DataMember = "KinsenSekouMaster"
        Me.bsKinsenSekouMaster.DataSource = Me.dsDataMainte
        '
        'tlpClmName
        '
        Me.tlpClmName.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpClmName.ColumnCount = 19
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpClmName.Controls.Add(lblTettouNoCN, 2, 0)
        Me.tlpClmName.Controls.Add(lblNoCN, 1, 0)
        Me.tlpClmName.Controls.Add(lblL1CN, 3, 0)
        Me.tlpClmName.Controls.Add(lblShitaCN, 15, 0)
        Me.tlpClmName.Controls.Add(lblL2CN, 4, 0)
        Me.tlpClmName.Controls.Add(lblL3CN, 5, 0)
        Me.tlpClmName.Controls.Add(lblL4CN, 6, 0)
        Me.tlpClmName.Controls.Add(lblL5CN, 7, 0)
        Me.tlpClmName.Controls.Add(lblL6CN, 8, 0)
        Me.tlpClmName.Controls.Add(lblL7CN, 9, 0)
        Me.tlpClmName.Controls.Add(lblECN, 10, 0)
        Me.tlpClmName.Controls.Add(lblB1CN, 11, 0)
        Me.tlpClmName.Controls.Add(lblB2CN, 12, 0)
        Me.tlpClmName.Controls.Add(lblB3CN, 13, 0)
        Me.tlpClmName.Controls.Add(lblGaishi, 14, 0)
        Me.tlpClmName.Controls.Add(lblI1CN, 17, 0)
        Me.tlpClmName.Controls.Add(lblCurve, 16, 0)
        Me.tlpClmName.Controls.Add(lblI2CN, 18, 0)
        Me.tlpClmName.Location = New System.Drawing.Point(7, 8)
        Me.tlpClmName.Name = "tlpClmName"
        Me.tlpClmName.RowCount = 1
        Me.tlpClmName.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpClmName.Size = New System.Drawing.Size(704, 32)
        Me.tlpClmName.TabIndex = 9
        '
        'bsKinsenSekouJyuudan
        '
        Me.bsKinsenSekouJyuudan.DataMember = "KinsenSekouMaster_KinsenSekou"
        Me.bsKinsenSekouJyuudan.DataSource = Me.bsKinsenSekouMaster
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.Controls.Add(Label13, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Label14, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Label15, 3, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(6, 8)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(220, 42)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Location = New System.Drawing.Point(863, 409)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(104, 40)
        Me.GroupBox1.TabIndex = 2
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
        Me.gpbLineNameEdit.Location = New System.Drawing.Point(17, 409)
        Me.gpbLineNameEdit.Name = "gpbLineNameEdit"
        Me.gpbLineNameEdit.Size = New System.Drawing.Size(144, 40)
        Me.gpbLineNameEdit.TabIndex = 1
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
        Me.dgvTettou.AllowUserToResizeColumns = False
        Me.dgvTettou.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.dgvTettou.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvTettou.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.dgvTettou.AutoGenerateColumns = False
        Me.dgvTettou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvTettou.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.dgvTettou.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTettou.ColumnHeadersVisible = False
        Me.dgvTettou.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDataGridViewTextBoxColumn, Me.clmTettouNo, Me.L1DataGridViewTextBoxColumn, Me.L2DataGridViewTextBoxColumn, Me.L3DataGridViewTextBoxColumn, Me.L4DataGridViewTextBoxColumn, Me.L5DataGridViewTextBoxColumn, Me.L6DataGridViewTextBoxColumn, Me.L7DataGridViewTextBoxColumn, Me.EDataGridViewTextBoxColumn, Me.B1DataGridViewTextBoxColumn, Me.B2DataGridViewTextBoxColumn, Me.B3DataGridViewTextBoxColumn, Me.GaishiDataGridViewComboBoxColumn, Me.Shita1DataGridViewTextBoxColumn, Me.Shita2DataGridViewTextBoxColumn, Me.CurveDataGridViewComboColumn, Me.I1DataGridViewTextBoxColumn, Me.I2DataGridViewTextBoxColumn})
        Me.dgvTettou.DataSource = Me.bsKinsenSekouTettou
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(187, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTettou.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvTettou.EnterFocus = PritaNex.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvTettou.Location = New System.Drawing.Point(7, 40)
        Me.dgvTettou.MultiSelect = False
        Me.dgvTettou.Name = "dgvTettou"
        Me.dgvTettou.ReadOnly = True
        Me.dgvTettou.RowHeadersWidth = 24
        Me.dgvTettou.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvTettou.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvTettou.RowTemplate.Height = 21
        Me.dgvTettou.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTettou.Size = New System.Drawing.Size(704, 317)
        Me.dgvTettou.TabIndex = 13
        '
        'NoDataGridViewTextBoxColumn
        '
        Me.NoDataGridViewTextBoxColumn.DataPropertyName = "No"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.NoDataGridViewTextBoxColumn.HeaderText = "No"
        Me.NoDataGridViewTextBoxColumn.Name = "NoDataGridViewTextBoxColumn"
        Me.NoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NoDataGridViewTextBoxColumn.Width = 25
        '
        'clmTettouNo
        '
        Me.clmTettouNo.DataPropertyName = "TettouNo"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.clmTettouNo.DefaultCellStyle = DataGridViewCellStyle5
        Me.clmTettouNo.HeaderText = "TettouNo"
        Me.clmTettouNo.Name = "clmTettouNo"
        Me.clmTettouNo.ReadOnly = True
        Me.clmTettouNo.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clmTettouNo.Width = 49
        '
        'L1DataGridViewTextBoxColumn
        '
        Me.L1DataGridViewTextBoxColumn.DataPropertyName = "L1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.L1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.L1DataGridViewTextBoxColumn.HeaderText = "L1"
        Me.L1DataGridViewTextBoxColumn.Name = "L1DataGridViewTextBoxColumn"
        Me.L1DataGridViewTextBoxColumn.ReadOnly = True
        Me.L1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.L1DataGridViewTextBoxColumn.Width = 33
        '
        'L2DataGridViewTextBoxColumn
        '
        Me.L2DataGridViewTextBoxColumn.DataPropertyName = "L2"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.L2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.L2DataGridViewTextBoxColumn.HeaderText = "L2"
        Me.L2DataGridViewTextBoxColumn.Name = "L2DataGridViewTextBoxColumn"
        Me.L2DataGridViewTextBoxColumn.ReadOnly = True
        Me.L2DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.L2DataGridViewTextBoxColumn.Width = 33
        '
        'L3DataGridViewTextBoxColumn
        '
        Me.L3DataGridViewTextBoxColumn.DataPropertyName = "L3"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.L3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.L3DataGridViewTextBoxColumn.HeaderText = "L3"
        Me.L3DataGridViewTextBoxColumn.Name = "L3DataGridViewTextBoxColumn"
        Me.L3DataGridViewTextBoxColumn.ReadOnly = True
        Me.L3DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.L3DataGridViewTextBoxColumn.Width = 33
        '
        'L4DataGridViewTextBoxColumn
        '
        Me.L4DataGridViewTextBoxColumn.DataPropertyName = "L4"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.L4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.L4DataGridViewTextBoxColumn.HeaderText = "L4"
        Me.L4DataGridViewTextBoxColumn.Name = "L4DataGridViewTextBoxColumn"
        Me.L4DataGridViewTextBoxColumn.ReadOnly = True
        Me.L4DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.L4DataGridViewTextBoxColumn.Width = 40
        '
        'L5DataGridViewTextBoxColumn
        '
        Me.L5DataGridViewTextBoxColumn.DataPropertyName = "L5"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.L5DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.L5DataGridViewTextBoxColumn.HeaderText = "L5"
        Me.L5DataGridViewTextBoxColumn.Name = "L5DataGridViewTextBoxColumn"
        Me.L5DataGridViewTextBoxColumn.ReadOnly = True
        Me.L5DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.L5DataGridViewTextBoxColumn.Width = 40
        '
        'L6DataGridViewTextBoxColumn
        '
        Me.L6DataGridViewTextBoxColumn.DataPropertyName = "L6"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.L6DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.L6DataGridViewTextBoxColumn.HeaderText = "L6"
        Me.L6DataGridViewTextBoxColumn.Name = "L6DataGridViewTextBoxColumn"
        Me.L6DataGridViewTextBoxColumn.ReadOnly = True
        Me.L6DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.L6DataGridViewTextBoxColumn.Width = 33
        '
        'L7DataGridViewTextBoxColumn
        '
        Me.L7DataGridViewTextBoxColumn.DataPropertyName = "L7"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.L7DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.L7DataGridViewTextBoxColumn.HeaderText = "L7"
        Me.L7DataGridViewTextBoxColumn.Name = "L7DataGridViewTextBoxColumn"
        Me.L7DataGridViewTextBoxColumn.ReadOnly = True
        Me.L7DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.L7DataGridViewTextBoxColumn.Width = 33
        '
        'EDataGridViewTextBoxColumn
        '
        Me.EDataGridViewTextBoxColumn.DataPropertyName = "e"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.EDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.EDataGridViewTextBoxColumn.HeaderText = "e"
        Me.EDataGridViewTextBoxColumn.Name = "EDataGridViewTextBoxColumn"
        Me.EDataGridViewTextBoxColumn.ReadOnly = True
        Me.EDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EDataGridViewTextBoxColumn.Width = 33
        '
        'B1DataGridViewTextBoxColumn
        '
        Me.B1DataGridViewTextBoxColumn.DataPropertyName = "B1"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.B1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.B1DataGridViewTextBoxColumn.HeaderText = "B1"
        Me.B1DataGridViewTextBoxColumn.Name = "B1DataGridViewTextBoxColumn"
        Me.B1DataGridViewTextBoxColumn.ReadOnly = True
        Me.B1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.B1DataGridViewTextBoxColumn.Width = 31
        '
        'B2DataGridViewTextBoxColumn
        '
        Me.B2DataGridViewTextBoxColumn.DataPropertyName = "B2"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.B2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.B2DataGridViewTextBoxColumn.HeaderText = "B2"
        Me.B2DataGridViewTextBoxColumn.Name = "B2DataGridViewTextBoxColumn"
        Me.B2DataGridViewTextBoxColumn.ReadOnly = True
        Me.B2DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.B2DataGridViewTextBoxColumn.Width = 31
        '
        'B3DataGridViewTextBoxColumn
        '
        Me.B3DataGridViewTextBoxColumn.DataPropertyName = "B3"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.B3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.B3DataGridViewTextBoxColumn.HeaderText = "B3"
        Me.B3DataGridViewTextBoxColumn.Name = "B3DataGridViewTextBoxColumn"
        Me.B3DataGridViewTextBoxColumn.ReadOnly = True
        Me.B3DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.B3DataGridViewTextBoxColumn.Width = 31
        '
        'GaishiDataGridViewComboBoxColumn
        '
        Me.GaishiDataGridViewComboBoxColumn.DataPropertyName = "gaishi"
        Me.GaishiDataGridViewComboBoxColumn.DataSource = Me.bsGaishi
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.GaishiDataGridViewComboBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.GaishiDataGridViewComboBoxColumn.DisplayMember = "Gaishi"
        Me.GaishiDataGridViewComboBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.GaishiDataGridViewComboBoxColumn.HeaderText = "gaishi"
        Me.GaishiDataGridViewComboBoxColumn.Name = "GaishiDataGridViewComboBoxColumn"
        Me.GaishiDataGridViewComboBoxColumn.ReadOnly = True
        Me.GaishiDataGridViewComboBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GaishiDataGridViewComboBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.GaishiDataGridViewComboBoxColumn.ValueMember = "Key"
        Me.GaishiDataGridViewComboBoxColumn.Width = 48
        '
        'Shita1DataGridViewTextBoxColumn
        '
        Me.Shita1DataGridViewTextBoxColumn.DataPropertyName = "shita1"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Shita1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.Shita1DataGridViewTextBoxColumn.HeaderText = "shita1"
        Me.Shita1DataGridViewTextBoxColumn.Name = "Shita1DataGridViewTextBoxColumn"
        Me.Shita1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Shita1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Shita1DataGridViewTextBoxColumn.Width = 23
        '
        'Shita2DataGridViewTextBoxColumn
        '
        Me.Shita2DataGridViewTextBoxColumn.DataPropertyName = "shita2"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Shita2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.Shita2DataGridViewTextBoxColumn.HeaderText = "shita2"
        Me.Shita2DataGridViewTextBoxColumn.Name = "Shita2DataGridViewTextBoxColumn"
        Me.Shita2DataGridViewTextBoxColumn.ReadOnly = True
        Me.Shita2DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Shita2DataGridViewTextBoxColumn.Width = 23
        '
        'CurveDataGridViewComboColumn
        '
        Me.CurveDataGridViewComboColumn.DataPropertyName = "curve"
        Me.CurveDataGridViewComboColumn.DataSource = Me.bsCurve
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CurveDataGridViewComboColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.CurveDataGridViewComboColumn.DisplayMember = "Curve"
        Me.CurveDataGridViewComboColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.CurveDataGridViewComboColumn.HeaderText = "curve"
        Me.CurveDataGridViewComboColumn.Name = "CurveDataGridViewComboColumn"
        Me.CurveDataGridViewComboColumn.ReadOnly = True
        Me.CurveDataGridViewComboColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CurveDataGridViewComboColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CurveDataGridViewComboColumn.ValueMember = "Key"
        Me.CurveDataGridViewComboColumn.Width = 30
        '
        'I1DataGridViewTextBoxColumn
        '
        Me.I1DataGridViewTextBoxColumn.DataPropertyName = "I1"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.I1DataGridViewTextBoxColumn.HeaderText = "I1"
        Me.I1DataGridViewTextBoxColumn.Name = "I1DataGridViewTextBoxColumn"
        Me.I1DataGridViewTextBoxColumn.ReadOnly = True
        Me.I1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.I1DataGridViewTextBoxColumn.Width = 45
        '
        'I2DataGridViewTextBoxColumn
        '
        Me.I2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I2DataGridViewTextBoxColumn.DataPropertyName = "I2"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.I2DataGridViewTextBoxColumn.HeaderText = "I2"
        Me.I2DataGridViewTextBoxColumn.Name = "I2DataGridViewTextBoxColumn"
        Me.I2DataGridViewTextBoxColumn.ReadOnly = True
        Me.I2DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'dgvJyuudan
        '
        Me.dgvJyuudan.AllowUserToAddRows = False
        Me.dgvJyuudan.AllowUserToDeleteRows = False
        Me.dgvJyuudan.AllowUserToResizeColumns = False
        Me.dgvJyuudan.AllowUserToResizeRows = False
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.Silver
        Me.dgvJyuudan.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        Me.dgvJyuudan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.dgvJyuudan.AutoGenerateColumns = False
        Me.dgvJyuudan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvJyuudan.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.dgvJyuudan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJyuudan.ColumnHeadersVisible = False
        Me.dgvJyuudan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmNoToNo, Me.SDataGridViewTextBoxColumn1, Me.HDataGridViewTextBoxColumn1})
        Me.dgvJyuudan.DataSource = Me.bsKinsenSekouJyuudan
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(187, Byte), Integer))
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvJyuudan.DefaultCellStyle = DataGridViewCellStyle24
        Me.dgvJyuudan.EnterFocus = PritaNex.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvJyuudan.Location = New System.Drawing.Point(6, 50)
        Me.dgvJyuudan.MultiSelect = False
        Me.dgvJyuudan.Name = "dgvJyuudan"
        Me.dgvJyuudan.ReadOnly = True
        Me.dgvJyuudan.RowHeadersWidth = 24
        Me.dgvJyuudan.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvJyuudan.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.dgvJyuudan.RowTemplate.Height = 21
        Me.dgvJyuudan.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJyuudan.Size = New System.Drawing.Size(220, 296)
        Me.dgvJyuudan.TabIndex = 14
        '
        'clmNoToNo
        '
        Me.clmNoToNo.DataPropertyName = "NoToNo"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.clmNoToNo.DefaultCellStyle = DataGridViewCellStyle26
        Me.clmNoToNo.HeaderText = "鉄塔～鉄塔"
        Me.clmNoToNo.Name = "clmNoToNo"
        Me.clmNoToNo.ReadOnly = True
        Me.clmNoToNo.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clmNoToNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmNoToNo.Width = 91
        '
        'SDataGridViewTextBoxColumn1
        '
        Me.SDataGridViewTextBoxColumn1.DataPropertyName = "S"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle27
        Me.SDataGridViewTextBoxColumn1.HeaderText = "S"
        Me.SDataGridViewTextBoxColumn1.Name = "SDataGridViewTextBoxColumn1"
        Me.SDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SDataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SDataGridViewTextBoxColumn1.Width = 43
        '
        'HDataGridViewTextBoxColumn1
        '
        Me.HDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.HDataGridViewTextBoxColumn1.DataPropertyName = "H"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.HDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle28
        Me.HDataGridViewTextBoxColumn1.HeaderText = "H"
        Me.HDataGridViewTextBoxColumn1.Name = "HDataGridViewTextBoxColumn1"
        Me.HDataGridViewTextBoxColumn1.ReadOnly = True
        Me.HDataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'FrmKinsenLineView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(982, 463)
        Me.Controls.Add(Me.gpbLineNameEdit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.spcEnsen)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1200)
        Me.FormMaxWidth = True
        Me.FormMinHeight = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, -1)
        Me.FormMinWidth = True
        Me.Name = "FrmKinsenLineView"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmKinsenLineView"
        Me.spcEnsen.Panel1.ResumeLayout(False)
        Me.spcEnsen.Panel2.ResumeLayout(False)
        Me.spcEnsen.ResumeLayout(False)
        CType(Me.bsGaishi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsDataMainte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCurve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKinsenSekouTettou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKinsenSekouMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpClmName.ResumeLayout(False)
        Me.tlpClmName.PerformLayout()
        CType(Me.bsKinsenSekouJyuudan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.gpbLineNameEdit.ResumeLayout(False)
        CType(Me.dgvTettou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvJyuudan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents spcEnsen As System.Windows.Forms.SplitContainer
    Friend WithEvents dgvTettou As PritaNex.DataGridView_Cust
    Friend WithEvents tlpClmName As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dgvJyuudan As PritaNex.DataGridView_Cust
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents gpbLineNameEdit As System.Windows.Forms.GroupBox
    Friend WithEvents btnLineNameEdit As System.Windows.Forms.Button
    Friend WithEvents dsDataMainte As Menu.dsDataMainte
    Friend WithEvents bsKinsenSekouMaster As System.Windows.Forms.BindingSource
    Friend WithEvents bsKinsenSekouTettou As System.Windows.Forms.BindingSource
    Friend WithEvents bsKinsenSekouJyuudan As System.Windows.Forms.BindingSource
    Friend WithEvents bsGaishi As System.Windows.Forms.BindingSource
    Friend WithEvents bsCurve As System.Windows.Forms.BindingSource
    Friend WithEvents clmNoToNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmTettouNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GaishiDataGridViewComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Shita1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Shita2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurveDataGridViewComboColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents I1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
