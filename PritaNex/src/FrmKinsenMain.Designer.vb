<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKinsenMain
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
        Dim lblTettouNoCN As System.Windows.Forms.Label
        Dim lblL1CN As System.Windows.Forms.Label
        Dim lblL2CN As System.Windows.Forms.Label
        Dim lblL3CN As System.Windows.Forms.Label
        Dim lblShitaCN As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim lblL4CN As System.Windows.Forms.Label
        Dim lblL5CN As System.Windows.Forms.Label
        Dim lblL6CN As System.Windows.Forms.Label
        Dim lblL7CN As System.Windows.Forms.Label
        Dim lblECN As System.Windows.Forms.Label
        Dim lblB1CN As System.Windows.Forms.Label
        Dim lblB2CN As System.Windows.Forms.Label
        Dim lblB3CN As System.Windows.Forms.Label
        Dim lblGaishi As System.Windows.Forms.Label
        Dim lblCurve As System.Windows.Forms.Label
        Dim lblI1CN As System.Windows.Forms.Label
        Dim lblI2CN As System.Windows.Forms.Label
        Dim lblNoCN As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.btnRowInsert = New System.Windows.Forms.Button
        Me.btnDgvReset = New System.Windows.Forms.Button
        Me.btnEntry = New System.Windows.Forms.Button
        Me.btnTettouTwSet = New System.Windows.Forms.Button
        Me.spcEnsen = New System.Windows.Forms.SplitContainer
        Me.gpbRowEdit = New System.Windows.Forms.GroupBox
        Me.btnRowAdd = New System.Windows.Forms.Button
        Me.btnRowDelete = New System.Windows.Forms.Button
        Me.tlpClmName = New System.Windows.Forms.TableLayoutPanel
        Me.btnJyoukenZu01 = New System.Windows.Forms.Button
        Me.btnDecide = New System.Windows.Forms.Button
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblLineName = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnKinsenView = New System.Windows.Forms.Button
        Me.btnTest = New System.Windows.Forms.Button
        Me.gpbLineName = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtLineName = New PritaNex.TextBox_Cust
        Me.dgvTettou = New PritaNex.DataGridView_Cust
        Me.dgvJyuudan = New PritaNex.DataGridView_Cust
        lblTettouNoCN = New System.Windows.Forms.Label
        lblL1CN = New System.Windows.Forms.Label
        lblL2CN = New System.Windows.Forms.Label
        lblL3CN = New System.Windows.Forms.Label
        lblShitaCN = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        lblL4CN = New System.Windows.Forms.Label
        lblL5CN = New System.Windows.Forms.Label
        lblL6CN = New System.Windows.Forms.Label
        lblL7CN = New System.Windows.Forms.Label
        lblECN = New System.Windows.Forms.Label
        lblB1CN = New System.Windows.Forms.Label
        lblB2CN = New System.Windows.Forms.Label
        lblB3CN = New System.Windows.Forms.Label
        lblGaishi = New System.Windows.Forms.Label
        lblCurve = New System.Windows.Forms.Label
        lblI1CN = New System.Windows.Forms.Label
        lblI2CN = New System.Windows.Forms.Label
        lblNoCN = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Me.spcEnsen.Panel1.SuspendLayout()
        Me.spcEnsen.Panel2.SuspendLayout()
        Me.spcEnsen.SuspendLayout()
        Me.gpbRowEdit.SuspendLayout()
        Me.tlpClmName.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.gpbLineName.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvTettou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvJyuudan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTettouNoCN
        '
        lblTettouNoCN.AutoSize = True
        lblTettouNoCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblTettouNoCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblTettouNoCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTettouNoCN.Location = New System.Drawing.Point(56, 1)
        lblTettouNoCN.Margin = New System.Windows.Forms.Padding(0)
        lblTettouNoCN.Name = "lblTettouNoCN"
        lblTettouNoCN.Size = New System.Drawing.Size(48, 30)
        lblTettouNoCN.TabIndex = 12
        lblTettouNoCN.Text = "鉄塔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "番号"
        lblTettouNoCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL1CN
        '
        lblL1CN.AutoSize = True
        lblL1CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL1CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL1CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL1CN.Location = New System.Drawing.Point(105, 1)
        lblL1CN.Margin = New System.Windows.Forms.Padding(0)
        lblL1CN.Name = "lblL1CN"
        lblL1CN.Size = New System.Drawing.Size(32, 30)
        lblL1CN.TabIndex = 12
        lblL1CN.Text = "L1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        lblL1CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL2CN
        '
        lblL2CN.AutoSize = True
        lblL2CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL2CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL2CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL2CN.Location = New System.Drawing.Point(138, 1)
        lblL2CN.Margin = New System.Windows.Forms.Padding(0)
        lblL2CN.Name = "lblL2CN"
        lblL2CN.Size = New System.Drawing.Size(32, 30)
        lblL2CN.TabIndex = 12
        lblL2CN.Text = "L2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        lblL2CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL3CN
        '
        lblL3CN.AutoSize = True
        lblL3CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL3CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL3CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL3CN.Location = New System.Drawing.Point(171, 1)
        lblL3CN.Margin = New System.Windows.Forms.Padding(0)
        lblL3CN.Name = "lblL3CN"
        lblL3CN.Size = New System.Drawing.Size(32, 30)
        lblL3CN.TabIndex = 12
        lblL3CN.Text = "L3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        lblL3CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShitaCN
        '
        lblShitaCN.AutoSize = True
        lblShitaCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblShitaCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblShitaCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShitaCN.Location = New System.Drawing.Point(509, 1)
        lblShitaCN.Margin = New System.Windows.Forms.Padding(0)
        lblShitaCN.Name = "lblShitaCN"
        lblShitaCN.Size = New System.Drawing.Size(49, 30)
        lblShitaCN.TabIndex = 12
        lblShitaCN.Text = "θ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(°')"
        lblShitaCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Label13.Size = New System.Drawing.Size(89, 38)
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
        Label14.Location = New System.Drawing.Point(115, 1)
        Label14.Margin = New System.Windows.Forms.Padding(0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(37, 38)
        Label14.TabIndex = 12
        Label14.Text = "S(ｍ)"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label15.Location = New System.Drawing.Point(153, 1)
        Label15.Margin = New System.Windows.Forms.Padding(0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(62, 38)
        Label15.TabIndex = 12
        Label15.Text = "H(ｍ)"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL4CN
        '
        lblL4CN.AutoSize = True
        lblL4CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL4CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL4CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL4CN.Location = New System.Drawing.Point(204, 1)
        lblL4CN.Margin = New System.Windows.Forms.Padding(0)
        lblL4CN.Name = "lblL4CN"
        lblL4CN.Size = New System.Drawing.Size(32, 30)
        lblL4CN.TabIndex = 12
        lblL4CN.Text = "L4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        lblL4CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL5CN
        '
        lblL5CN.AutoSize = True
        lblL5CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL5CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL5CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL5CN.Location = New System.Drawing.Point(237, 1)
        lblL5CN.Margin = New System.Windows.Forms.Padding(0)
        lblL5CN.Name = "lblL5CN"
        lblL5CN.Size = New System.Drawing.Size(32, 30)
        lblL5CN.TabIndex = 12
        lblL5CN.Text = "L5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        lblL5CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL6CN
        '
        lblL6CN.AutoSize = True
        lblL6CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL6CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL6CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL6CN.Location = New System.Drawing.Point(270, 1)
        lblL6CN.Margin = New System.Windows.Forms.Padding(0)
        lblL6CN.Name = "lblL6CN"
        lblL6CN.Size = New System.Drawing.Size(32, 30)
        lblL6CN.TabIndex = 12
        lblL6CN.Text = "L6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        lblL6CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL7CN
        '
        lblL7CN.AutoSize = True
        lblL7CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL7CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL7CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL7CN.Location = New System.Drawing.Point(303, 1)
        lblL7CN.Margin = New System.Windows.Forms.Padding(0)
        lblL7CN.Name = "lblL7CN"
        lblL7CN.Size = New System.Drawing.Size(32, 30)
        lblL7CN.TabIndex = 12
        lblL7CN.Text = "L7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        lblL7CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblECN
        '
        lblECN.AutoSize = True
        lblECN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblECN.Dock = System.Windows.Forms.DockStyle.Fill
        lblECN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblECN.Location = New System.Drawing.Point(336, 1)
        lblECN.Margin = New System.Windows.Forms.Padding(0)
        lblECN.Name = "lblECN"
        lblECN.Size = New System.Drawing.Size(29, 30)
        lblECN.TabIndex = 12
        lblECN.Text = "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        lblECN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB1CN
        '
        lblB1CN.AutoSize = True
        lblB1CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblB1CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblB1CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblB1CN.Location = New System.Drawing.Point(366, 1)
        lblB1CN.Margin = New System.Windows.Forms.Padding(0)
        lblB1CN.Name = "lblB1CN"
        lblB1CN.Size = New System.Drawing.Size(29, 30)
        lblB1CN.TabIndex = 12
        lblB1CN.Text = "B1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        lblB1CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB2CN
        '
        lblB2CN.AutoSize = True
        lblB2CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblB2CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblB2CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblB2CN.Location = New System.Drawing.Point(396, 1)
        lblB2CN.Margin = New System.Windows.Forms.Padding(0)
        lblB2CN.Name = "lblB2CN"
        lblB2CN.Size = New System.Drawing.Size(29, 30)
        lblB2CN.TabIndex = 12
        lblB2CN.Text = "B2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        lblB2CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB3CN
        '
        lblB3CN.AutoSize = True
        lblB3CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblB3CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblB3CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblB3CN.Location = New System.Drawing.Point(426, 1)
        lblB3CN.Margin = New System.Windows.Forms.Padding(0)
        lblB3CN.Name = "lblB3CN"
        lblB3CN.Size = New System.Drawing.Size(29, 30)
        lblB3CN.TabIndex = 12
        lblB3CN.Text = "B3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        lblB3CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGaishi
        '
        lblGaishi.AutoSize = True
        lblGaishi.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblGaishi.Dock = System.Windows.Forms.DockStyle.Fill
        lblGaishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGaishi.Location = New System.Drawing.Point(456, 1)
        lblGaishi.Margin = New System.Windows.Forms.Padding(0)
        lblGaishi.Name = "lblGaishi"
        lblGaishi.Size = New System.Drawing.Size(52, 30)
        lblGaishi.TabIndex = 12
        lblGaishi.Text = "碍子型"
        lblGaishi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurve
        '
        lblCurve.AutoSize = True
        lblCurve.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblCurve.Dock = System.Windows.Forms.DockStyle.Fill
        lblCurve.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblCurve.Location = New System.Drawing.Point(559, 1)
        lblCurve.Margin = New System.Windows.Forms.Padding(0)
        lblCurve.Name = "lblCurve"
        lblCurve.Size = New System.Drawing.Size(41, 30)
        lblCurve.TabIndex = 12
        lblCurve.Text = "カーブ"
        lblCurve.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI1CN
        '
        lblI1CN.AutoSize = True
        lblI1CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblI1CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblI1CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblI1CN.Location = New System.Drawing.Point(601, 1)
        lblI1CN.Margin = New System.Windows.Forms.Padding(0)
        lblI1CN.Name = "lblI1CN"
        lblI1CN.Size = New System.Drawing.Size(44, 30)
        lblI1CN.TabIndex = 12
        lblI1CN.Text = "I1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kg)"
        lblI1CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI2CN
        '
        lblI2CN.AutoSize = True
        lblI2CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblI2CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblI2CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblI2CN.Location = New System.Drawing.Point(646, 1)
        lblI2CN.Margin = New System.Windows.Forms.Padding(0)
        lblI2CN.Name = "lblI2CN"
        lblI2CN.Size = New System.Drawing.Size(57, 30)
        lblI2CN.TabIndex = 12
        lblI2CN.Text = "I2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kg)"
        lblI2CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        lblNoCN.Size = New System.Drawing.Size(30, 30)
        lblNoCN.TabIndex = 12
        lblNoCN.Text = "No"
        lblNoCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(152, Byte), Integer))
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(8, 48)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(723, 22)
        Label1.TabIndex = 25
        Label1.Text = "鉄　塔　条　件"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(152, Byte), Integer))
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(734, 48)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(235, 22)
        Label2.TabIndex = 26
        Label2.Text = "縦　断　条　件"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRowInsert
        '
        Me.btnRowInsert.Location = New System.Drawing.Point(10, 13)
        Me.btnRowInsert.Name = "btnRowInsert"
        Me.btnRowInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnRowInsert.TabIndex = 0
        Me.btnRowInsert.TabStop = False
        Me.btnRowInsert.Text = "行挿入"
        Me.btnRowInsert.UseVisualStyleBackColor = True
        '
        'btnDgvReset
        '
        Me.btnDgvReset.Location = New System.Drawing.Point(250, 13)
        Me.btnDgvReset.Name = "btnDgvReset"
        Me.btnDgvReset.Size = New System.Drawing.Size(75, 23)
        Me.btnDgvReset.TabIndex = 3
        Me.btnDgvReset.TabStop = False
        Me.btnDgvReset.Text = "編集取消"
        Me.btnDgvReset.UseVisualStyleBackColor = True
        '
        'btnEntry
        '
        Me.btnEntry.Location = New System.Drawing.Point(11, 12)
        Me.btnEntry.Name = "btnEntry"
        Me.btnEntry.Size = New System.Drawing.Size(75, 23)
        Me.btnEntry.TabIndex = 12
        Me.btnEntry.TabStop = False
        Me.btnEntry.Text = "保　　存"
        Me.btnEntry.UseVisualStyleBackColor = True
        '
        'btnTettouTwSet
        '
        Me.btnTettouTwSet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTettouTwSet.Location = New System.Drawing.Point(152, 385)
        Me.btnTettouTwSet.Name = "btnTettouTwSet"
        Me.btnTettouTwSet.Size = New System.Drawing.Size(75, 23)
        Me.btnTettouTwSet.TabIndex = 13
        Me.btnTettouTwSet.TabStop = False
        Me.btnTettouTwSet.Text = "鉄塔編集"
        Me.btnTettouTwSet.UseVisualStyleBackColor = True
        '
        'spcEnsen
        '
        Me.spcEnsen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.spcEnsen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spcEnsen.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.spcEnsen.Location = New System.Drawing.Point(8, 71)
        Me.spcEnsen.Name = "spcEnsen"
        '
        'spcEnsen.Panel1
        '
        Me.spcEnsen.Panel1.Controls.Add(Me.gpbRowEdit)
        Me.spcEnsen.Panel1.Controls.Add(Me.dgvTettou)
        Me.spcEnsen.Panel1.Controls.Add(Me.tlpClmName)
        Me.spcEnsen.Panel1.Controls.Add(Me.btnJyoukenZu01)
        Me.spcEnsen.Panel1.Controls.Add(Me.btnDecide)
        '
        'spcEnsen.Panel2
        '
        Me.spcEnsen.Panel2.Controls.Add(Me.dgvJyuudan)
        Me.spcEnsen.Panel2.Controls.Add(Me.btnTettouTwSet)
        Me.spcEnsen.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.spcEnsen.Panel2.Enabled = False
        Me.spcEnsen.Size = New System.Drawing.Size(960, 417)
        Me.spcEnsen.SplitterDistance = 722
        Me.spcEnsen.TabIndex = 22
        Me.spcEnsen.TabStop = False
        '
        'gpbRowEdit
        '
        Me.gpbRowEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbRowEdit.Controls.Add(Me.btnRowInsert)
        Me.gpbRowEdit.Controls.Add(Me.btnDgvReset)
        Me.gpbRowEdit.Controls.Add(Me.btnRowAdd)
        Me.gpbRowEdit.Controls.Add(Me.btnRowDelete)
        Me.gpbRowEdit.Location = New System.Drawing.Point(8, 369)
        Me.gpbRowEdit.Name = "gpbRowEdit"
        Me.gpbRowEdit.Size = New System.Drawing.Size(336, 40)
        Me.gpbRowEdit.TabIndex = 14
        Me.gpbRowEdit.TabStop = False
        '
        'btnRowAdd
        '
        Me.btnRowAdd.Location = New System.Drawing.Point(90, 13)
        Me.btnRowAdd.Name = "btnRowAdd"
        Me.btnRowAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnRowAdd.TabIndex = 1
        Me.btnRowAdd.TabStop = False
        Me.btnRowAdd.Text = "行追加"
        Me.btnRowAdd.UseVisualStyleBackColor = True
        '
        'btnRowDelete
        '
        Me.btnRowDelete.Location = New System.Drawing.Point(170, 13)
        Me.btnRowDelete.Name = "btnRowDelete"
        Me.btnRowDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnRowDelete.TabIndex = 2
        Me.btnRowDelete.TabStop = False
        Me.btnRowDelete.Text = "行削除"
        Me.btnRowDelete.UseVisualStyleBackColor = True
        '
        'tlpClmName
        '
        Me.tlpClmName.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpClmName.ColumnCount = 19
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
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
        Me.tlpClmName.Location = New System.Drawing.Point(8, 8)
        Me.tlpClmName.Name = "tlpClmName"
        Me.tlpClmName.RowCount = 1
        Me.tlpClmName.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpClmName.Size = New System.Drawing.Size(704, 32)
        Me.tlpClmName.TabIndex = 9
        '
        'btnJyoukenZu01
        '
        Me.btnJyoukenZu01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnJyoukenZu01.Location = New System.Drawing.Point(640, 353)
        Me.btnJyoukenZu01.Name = "btnJyoukenZu01"
        Me.btnJyoukenZu01.Size = New System.Drawing.Size(75, 23)
        Me.btnJyoukenZu01.TabIndex = 1
        Me.btnJyoukenZu01.TabStop = False
        Me.btnJyoukenZu01.Text = "条 件 図"
        Me.btnJyoukenZu01.UseVisualStyleBackColor = True
        '
        'btnDecide
        '
        Me.btnDecide.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDecide.Location = New System.Drawing.Point(640, 384)
        Me.btnDecide.Name = "btnDecide"
        Me.btnDecide.Size = New System.Drawing.Size(75, 23)
        Me.btnDecide.TabIndex = 2
        Me.btnDecide.TabStop = False
        Me.btnDecide.Text = "縦断編集"
        Me.btnDecide.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.Controls.Add(Label13, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Label14, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Label15, 3, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 8)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(216, 40)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'lblLineName
        '
        Me.lblLineName.AutoSize = True
        Me.lblLineName.Location = New System.Drawing.Point(8, 16)
        Me.lblLineName.Name = "lblLineName"
        Me.lblLineName.Size = New System.Drawing.Size(55, 12)
        Me.lblLineName.TabIndex = 1
        Me.lblLineName.Text = "線路名　："
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(91, 12)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 13
        Me.btnPrint.TabStop = False
        Me.btnPrint.Text = "印　　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(171, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 14
        Me.btnClose.TabStop = False
        Me.btnClose.Text = "閉 じ る"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnKinsenView
        '
        Me.btnKinsenView.Location = New System.Drawing.Point(568, 8)
        Me.btnKinsenView.Name = "btnKinsenView"
        Me.btnKinsenView.Size = New System.Drawing.Size(75, 23)
        Me.btnKinsenView.TabIndex = 23
        Me.btnKinsenView.Text = "KinsenView"
        Me.btnKinsenView.UseVisualStyleBackColor = True
        Me.btnKinsenView.Visible = False
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(480, 8)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(75, 23)
        Me.btnTest.TabIndex = 24
        Me.btnTest.Text = "btnTest"
        Me.btnTest.UseVisualStyleBackColor = True
        Me.btnTest.Visible = False
        '
        'gpbLineName
        '
        Me.gpbLineName.Controls.Add(Me.txtLineName)
        Me.gpbLineName.Controls.Add(Me.lblLineName)
        Me.gpbLineName.Location = New System.Drawing.Point(9, 0)
        Me.gpbLineName.Name = "gpbLineName"
        Me.gpbLineName.Size = New System.Drawing.Size(456, 40)
        Me.gpbLineName.TabIndex = 15
        Me.gpbLineName.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnPrint)
        Me.GroupBox1.Controls.Add(Me.btnEntry)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Location = New System.Drawing.Point(712, 488)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 40)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        '
        'txtLineName
        '
        Me.txtLineName.Location = New System.Drawing.Point(67, 13)
        Me.txtLineName.MaxLength = 60
        Me.txtLineName.Name = "txtLineName"
        Me.txtLineName.Size = New System.Drawing.Size(381, 19)
        Me.txtLineName.TabIndex = 2
        '
        'dgvTettou
        '
        Me.dgvTettou.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.dgvTettou.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTettou.ColumnHeadersVisible = False
        Me.dgvTettou.EnterFocus = PritaNex.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvTettou.Location = New System.Drawing.Point(8, 40)
        Me.dgvTettou.Name = "dgvTettou"
        Me.dgvTettou.RightLeftFocus = PritaNex.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvTettou.RowHeadersWidth = 24
        Me.dgvTettou.RowTemplate.Height = 21
        Me.dgvTettou.Size = New System.Drawing.Size(704, 297)
        Me.dgvTettou.TabIndex = 13
        Me.dgvTettou.TabStopNotReadOnly = True
        '
        'dgvJyuudan
        '
        Me.dgvJyuudan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.dgvJyuudan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJyuudan.ColumnHeadersVisible = False
        Me.dgvJyuudan.EnterFocus = PritaNex.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvJyuudan.Location = New System.Drawing.Point(8, 48)
        Me.dgvJyuudan.Name = "dgvJyuudan"
        Me.dgvJyuudan.RightLeftFocus = PritaNex.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvJyuudan.RowHeadersWidth = 24
        Me.dgvJyuudan.RowTemplate.Height = 21
        Me.dgvJyuudan.Size = New System.Drawing.Size(216, 276)
        Me.dgvJyuudan.TabIndex = 14
        Me.dgvJyuudan.TabStopNotReadOnly = True
        '
        'FrmKinsenMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(977, 536)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gpbLineName)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.btnKinsenView)
        Me.Controls.Add(Me.spcEnsen)
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1000)
        Me.FormMaxWidth = True
        Me.FormMinHeight = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, -1)
        Me.FormMinWidth = True
        Me.Name = "FrmKinsenMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form1"
        Me.spcEnsen.Panel1.ResumeLayout(False)
        Me.spcEnsen.Panel2.ResumeLayout(False)
        Me.spcEnsen.ResumeLayout(False)
        Me.gpbRowEdit.ResumeLayout(False)
        Me.tlpClmName.ResumeLayout(False)
        Me.tlpClmName.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.gpbLineName.ResumeLayout(False)
        Me.gpbLineName.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgvTettou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvJyuudan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRowInsert As System.Windows.Forms.Button
    Friend WithEvents btnDgvReset As System.Windows.Forms.Button
    Friend WithEvents btnEntry As System.Windows.Forms.Button
    Friend WithEvents btnTettouTwSet As System.Windows.Forms.Button
    Friend WithEvents spcEnsen As System.Windows.Forms.SplitContainer
    Friend WithEvents tlpClmName As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnJyoukenZu01 As System.Windows.Forms.Button
    Friend WithEvents btnDecide As System.Windows.Forms.Button
    Friend WithEvents btnRowDelete As System.Windows.Forms.Button
    Friend WithEvents btnRowAdd As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblLineName As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtLineName As PritaNex.TextBox_Cust
    Friend WithEvents dgvTettou As PritaNex.DataGridView_Cust
    Friend WithEvents dgvJyuudan As PritaNex.DataGridView_Cust
    Friend WithEvents btnKinsenView As System.Windows.Forms.Button
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents gpbRowEdit As System.Windows.Forms.GroupBox
    Friend WithEvents gpbLineName As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
