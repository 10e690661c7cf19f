<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RptSList
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '''<summary>鉄塔ごとの一覧。dt は緊線施工データ(列名は画面の表示名)で、先頭行は書き換えられる。</summary>
    Public Sub New(ByVal dt As DataTable)
        MyBase.New()
        _DtKinsen = dt
        InitializeComponent()
    End Sub

    Private ReportHeader As DataDynamics.ActiveReports.ReportHeader
    Private Detail As DataDynamics.ActiveReports.Detail
    Private lblTNo As DataDynamics.ActiveReports.Label
    Private lblL1 As DataDynamics.ActiveReports.Label
    Private lblL2 As DataDynamics.ActiveReports.Label
    Private lblL3 As DataDynamics.ActiveReports.Label
    Private lblL4 As DataDynamics.ActiveReports.Label
    Private lblL5 As DataDynamics.ActiveReports.Label
    Private lblL6 As DataDynamics.ActiveReports.Label
    Private lblL7 As DataDynamics.ActiveReports.Label
    Private lblHenshin As DataDynamics.ActiveReports.Label
    Private lblB1 As DataDynamics.ActiveReports.Label
    Private lblB2 As DataDynamics.ActiveReports.Label
    Private lblB3 As DataDynamics.ActiveReports.Label
    Private lblGaishi As DataDynamics.ActiveReports.Label
    Private lblCurve As DataDynamics.ActiveReports.Label
    Private lblShita As DataDynamics.ActiveReports.Label
    Private lblI1 As DataDynamics.ActiveReports.Label
    Private lblI2 As DataDynamics.ActiveReports.Label
    Private lblNoNo As DataDynamics.ActiveReports.Label
    Private lblS As DataDynamics.ActiveReports.Label
    Private lblH As DataDynamics.ActiveReports.Label

    'メモ: 以下のプロシージャはレポートのレイアウトです。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ReportHeader = New DataDynamics.ActiveReports.ReportHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.lblTNo = New DataDynamics.ActiveReports.Label
        Me.txtTNo = New DataDynamics.ActiveReports.TextBox
        Me.lblL1 = New DataDynamics.ActiveReports.Label
        Me.txtL1 = New DataDynamics.ActiveReports.TextBox
        Me.lblL2 = New DataDynamics.ActiveReports.Label
        Me.txtL2 = New DataDynamics.ActiveReports.TextBox
        Me.lblL3 = New DataDynamics.ActiveReports.Label
        Me.txtL3 = New DataDynamics.ActiveReports.TextBox
        Me.lblL4 = New DataDynamics.ActiveReports.Label
        Me.txtL4 = New DataDynamics.ActiveReports.TextBox
        Me.lblL5 = New DataDynamics.ActiveReports.Label
        Me.txtL5 = New DataDynamics.ActiveReports.TextBox
        Me.lblL6 = New DataDynamics.ActiveReports.Label
        Me.txtL6 = New DataDynamics.ActiveReports.TextBox
        Me.lblL7 = New DataDynamics.ActiveReports.Label
        Me.txtL7 = New DataDynamics.ActiveReports.TextBox
        Me.lblHenshin = New DataDynamics.ActiveReports.Label
        Me.txtHenshin = New DataDynamics.ActiveReports.TextBox
        Me.lblB1 = New DataDynamics.ActiveReports.Label
        Me.txtB1 = New DataDynamics.ActiveReports.TextBox
        Me.lblB2 = New DataDynamics.ActiveReports.Label
        Me.txtB2 = New DataDynamics.ActiveReports.TextBox
        Me.lblB3 = New DataDynamics.ActiveReports.Label
        Me.txtB3 = New DataDynamics.ActiveReports.TextBox
        Me.lblGaishi = New DataDynamics.ActiveReports.Label
        Me.txtGaishi = New DataDynamics.ActiveReports.TextBox
        Me.lblCurve = New DataDynamics.ActiveReports.Label
        Me.txtCurve = New DataDynamics.ActiveReports.TextBox
        Me.lblShita = New DataDynamics.ActiveReports.Label
        Me.txtShita = New DataDynamics.ActiveReports.TextBox
        Me.lblI1 = New DataDynamics.ActiveReports.Label
        Me.txtI1 = New DataDynamics.ActiveReports.TextBox
        Me.lblI2 = New DataDynamics.ActiveReports.Label
        Me.txtI2 = New DataDynamics.ActiveReports.TextBox
        Me.lblNoNo = New DataDynamics.ActiveReports.Label
        Me.txtNoNo = New DataDynamics.ActiveReports.TextBox
        Me.lblS = New DataDynamics.ActiveReports.Label
        Me.txtS = New DataDynamics.ActiveReports.TextBox
        Me.lblH = New DataDynamics.ActiveReports.Label
        Me.txtH = New DataDynamics.ActiveReports.TextBox
        '
        'txtTNo
        '
        Me.lblTNo.Name = "lblTNo"
        Me.lblTNo.Text = "鉄塔番号"
        Me.lblTNo.Left = 0!
        Me.lblTNo.Width = 0.4!
        Me.lblTNo.Height = 0.2!
        Me.lblTNo.FontSize = 6.5!
        Me.txtTNo.Name = "txtTNo"
        Me.txtTNo.Left = 0!
        Me.txtTNo.Width = 0.4!
        Me.txtTNo.Height = 0.18!
        Me.txtTNo.FontSize = 6.5!
        '
        'txtL1
        '
        Me.lblL1.Name = "lblL1"
        Me.lblL1.Text = "L1"
        Me.lblL1.Left = 0.4!
        Me.lblL1.Width = 0.36!
        Me.lblL1.Height = 0.2!
        Me.lblL1.FontSize = 6.5!
        Me.txtL1.Name = "txtL1"
        Me.txtL1.Left = 0.4!
        Me.txtL1.Width = 0.36!
        Me.txtL1.Height = 0.18!
        Me.txtL1.FontSize = 6.5!
        '
        'txtL2
        '
        Me.lblL2.Name = "lblL2"
        Me.lblL2.Text = "L2"
        Me.lblL2.Left = 0.76!
        Me.lblL2.Width = 0.36!
        Me.lblL2.Height = 0.2!
        Me.lblL2.FontSize = 6.5!
        Me.txtL2.Name = "txtL2"
        Me.txtL2.Left = 0.76!
        Me.txtL2.Width = 0.36!
        Me.txtL2.Height = 0.18!
        Me.txtL2.FontSize = 6.5!
        '
        'txtL3
        '
        Me.lblL3.Name = "lblL3"
        Me.lblL3.Text = "L3"
        Me.lblL3.Left = 1.12!
        Me.lblL3.Width = 0.36!
        Me.lblL3.Height = 0.2!
        Me.lblL3.FontSize = 6.5!
        Me.txtL3.Name = "txtL3"
        Me.txtL3.Left = 1.12!
        Me.txtL3.Width = 0.36!
        Me.txtL3.Height = 0.18!
        Me.txtL3.FontSize = 6.5!
        '
        'txtL4
        '
        Me.lblL4.Name = "lblL4"
        Me.lblL4.Text = "L4"
        Me.lblL4.Left = 1.48!
        Me.lblL4.Width = 0.36!
        Me.lblL4.Height = 0.2!
        Me.lblL4.FontSize = 6.5!
        Me.txtL4.Name = "txtL4"
        Me.txtL4.Left = 1.48!
        Me.txtL4.Width = 0.36!
        Me.txtL4.Height = 0.18!
        Me.txtL4.FontSize = 6.5!
        '
        'txtL5
        '
        Me.lblL5.Name = "lblL5"
        Me.lblL5.Text = "L5"
        Me.lblL5.Left = 1.84!
        Me.lblL5.Width = 0.36!
        Me.lblL5.Height = 0.2!
        Me.lblL5.FontSize = 6.5!
        Me.txtL5.Name = "txtL5"
        Me.txtL5.Left = 1.84!
        Me.txtL5.Width = 0.36!
        Me.txtL5.Height = 0.18!
        Me.txtL5.FontSize = 6.5!
        '
        'txtL6
        '
        Me.lblL6.Name = "lblL6"
        Me.lblL6.Text = "L6"
        Me.lblL6.Left = 2.2!
        Me.lblL6.Width = 0.36!
        Me.lblL6.Height = 0.2!
        Me.lblL6.FontSize = 6.5!
        Me.txtL6.Name = "txtL6"
        Me.txtL6.Left = 2.2!
        Me.txtL6.Width = 0.36!
        Me.txtL6.Height = 0.18!
        Me.txtL6.FontSize = 6.5!
        '
        'txtL7
        '
        Me.lblL7.Name = "lblL7"
        Me.lblL7.Text = "L7"
        Me.lblL7.Left = 2.56!
        Me.lblL7.Width = 0.36!
        Me.lblL7.Height = 0.2!
        Me.lblL7.FontSize = 6.5!
        Me.txtL7.Name = "txtL7"
        Me.txtL7.Left = 2.56!
        Me.txtL7.Width = 0.36!
        Me.txtL7.Height = 0.18!
        Me.txtL7.FontSize = 6.5!
        '
        'txtHenshin
        '
        Me.lblHenshin.Name = "lblHenshin"
        Me.lblHenshin.Text = "e"
        Me.lblHenshin.Left = 2.92!
        Me.lblHenshin.Width = 0.36!
        Me.lblHenshin.Height = 0.2!
        Me.lblHenshin.FontSize = 6.5!
        Me.txtHenshin.Name = "txtHenshin"
        Me.txtHenshin.Left = 2.92!
        Me.txtHenshin.Width = 0.36!
        Me.txtHenshin.Height = 0.18!
        Me.txtHenshin.FontSize = 6.5!
        '
        'txtB1
        '
        Me.lblB1.Name = "lblB1"
        Me.lblB1.Text = "B1"
        Me.lblB1.Left = 3.28!
        Me.lblB1.Width = 0.36!
        Me.lblB1.Height = 0.2!
        Me.lblB1.FontSize = 6.5!
        Me.txtB1.Name = "txtB1"
        Me.txtB1.Left = 3.28!
        Me.txtB1.Width = 0.36!
        Me.txtB1.Height = 0.18!
        Me.txtB1.FontSize = 6.5!
        '
        'txtB2
        '
        Me.lblB2.Name = "lblB2"
        Me.lblB2.Text = "B2"
        Me.lblB2.Left = 3.64!
        Me.lblB2.Width = 0.36!
        Me.lblB2.Height = 0.2!
        Me.lblB2.FontSize = 6.5!
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Left = 3.64!
        Me.txtB2.Width = 0.36!
        Me.txtB2.Height = 0.18!
        Me.txtB2.FontSize = 6.5!
        '
        'txtB3
        '
        Me.lblB3.Name = "lblB3"
        Me.lblB3.Text = "B3"
        Me.lblB3.Left = 4!
        Me.lblB3.Width = 0.36!
        Me.lblB3.Height = 0.2!
        Me.lblB3.FontSize = 6.5!
        Me.txtB3.Name = "txtB3"
        Me.txtB3.Left = 4!
        Me.txtB3.Width = 0.36!
        Me.txtB3.Height = 0.18!
        Me.txtB3.FontSize = 6.5!
        '
        'txtGaishi
        '
        Me.lblGaishi.Name = "lblGaishi"
        Me.lblGaishi.Text = "＊"
        Me.lblGaishi.Left = 4.36!
        Me.lblGaishi.Width = 0.2!
        Me.lblGaishi.Height = 0.2!
        Me.lblGaishi.FontSize = 6.5!
        Me.txtGaishi.Name = "txtGaishi"
        Me.txtGaishi.Left = 4.36!
        Me.txtGaishi.Width = 0.2!
        Me.txtGaishi.Height = 0.18!
        Me.txtGaishi.FontSize = 6.5!
        '
        'txtCurve
        '
        Me.lblCurve.Name = "lblCurve"
        Me.lblCurve.Text = "＃"
        Me.lblCurve.Left = 4.56!
        Me.lblCurve.Width = 0.2!
        Me.lblCurve.Height = 0.2!
        Me.lblCurve.FontSize = 6.5!
        Me.txtCurve.Name = "txtCurve"
        Me.txtCurve.Left = 4.56!
        Me.txtCurve.Width = 0.2!
        Me.txtCurve.Height = 0.18!
        Me.txtCurve.FontSize = 6.5!
        '
        'txtShita
        '
        Me.lblShita.Name = "lblShita"
        Me.lblShita.Text = "θ"
        Me.lblShita.Left = 4.76!
        Me.lblShita.Width = 0.5!
        Me.lblShita.Height = 0.2!
        Me.lblShita.FontSize = 6.5!
        Me.txtShita.Name = "txtShita"
        Me.txtShita.Left = 4.76!
        Me.txtShita.Width = 0.5!
        Me.txtShita.Height = 0.18!
        Me.txtShita.FontSize = 6.5!
        '
        'txtI1
        '
        Me.lblI1.Name = "lblI1"
        Me.lblI1.Text = "I1"
        Me.lblI1.Left = 5.26!
        Me.lblI1.Width = 0.4!
        Me.lblI1.Height = 0.2!
        Me.lblI1.FontSize = 6.5!
        Me.txtI1.Name = "txtI1"
        Me.txtI1.Left = 5.26!
        Me.txtI1.Width = 0.4!
        Me.txtI1.Height = 0.18!
        Me.txtI1.FontSize = 6.5!
        '
        'txtI2
        '
        Me.lblI2.Name = "lblI2"
        Me.lblI2.Text = "I2"
        Me.lblI2.Left = 5.66!
        Me.lblI2.Width = 0.4!
        Me.lblI2.Height = 0.2!
        Me.lblI2.FontSize = 6.5!
        Me.txtI2.Name = "txtI2"
        Me.txtI2.Left = 5.66!
        Me.txtI2.Width = 0.4!
        Me.txtI2.Height = 0.18!
        Me.txtI2.FontSize = 6.5!
        '
        'txtNoNo
        '
        Me.lblNoNo.Name = "lblNoNo"
        Me.lblNoNo.Text = "鉄塔～鉄塔"
        Me.lblNoNo.Left = 6.06!
        Me.lblNoNo.Width = 0.6!
        Me.lblNoNo.Height = 0.2!
        Me.lblNoNo.FontSize = 6.5!
        Me.txtNoNo.Name = "txtNoNo"
        Me.txtNoNo.Left = 6.06!
        Me.txtNoNo.Width = 0.6!
        Me.txtNoNo.Height = 0.18!
        Me.txtNoNo.FontSize = 6.5!
        '
        'txtS
        '
        Me.lblS.Name = "lblS"
        Me.lblS.Text = "S"
        Me.lblS.Left = 6.66!
        Me.lblS.Width = 0.4!
        Me.lblS.Height = 0.2!
        Me.lblS.FontSize = 6.5!
        Me.txtS.Name = "txtS"
        Me.txtS.Left = 6.66!
        Me.txtS.Width = 0.4!
        Me.txtS.Height = 0.18!
        Me.txtS.FontSize = 6.5!
        '
        'txtH
        '
        Me.lblH.Name = "lblH"
        Me.lblH.Text = "H"
        Me.lblH.Left = 7.06!
        Me.lblH.Width = 0.4!
        Me.lblH.Height = 0.2!
        Me.lblH.FontSize = 6.5!
        Me.txtH.Name = "txtH"
        Me.txtH.Left = 7.06!
        Me.txtH.Width = 0.4!
        Me.txtH.Height = 0.18!
        Me.txtH.FontSize = 6.5!
        '
        'ReportHeader
        '
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Height = 0.25!
        Me.ReportHeader.Controls.Add(Me.lblTNo)
        Me.ReportHeader.Controls.Add(Me.lblL1)
        Me.ReportHeader.Controls.Add(Me.lblL2)
        Me.ReportHeader.Controls.Add(Me.lblL3)
        Me.ReportHeader.Controls.Add(Me.lblL4)
        Me.ReportHeader.Controls.Add(Me.lblL5)
        Me.ReportHeader.Controls.Add(Me.lblL6)
        Me.ReportHeader.Controls.Add(Me.lblL7)
        Me.ReportHeader.Controls.Add(Me.lblHenshin)
        Me.ReportHeader.Controls.Add(Me.lblB1)
        Me.ReportHeader.Controls.Add(Me.lblB2)
        Me.ReportHeader.Controls.Add(Me.lblB3)
        Me.ReportHeader.Controls.Add(Me.lblGaishi)
        Me.ReportHeader.Controls.Add(Me.lblCurve)
        Me.ReportHeader.Controls.Add(Me.lblShita)
        Me.ReportHeader.Controls.Add(Me.lblI1)
        Me.ReportHeader.Controls.Add(Me.lblI2)
        Me.ReportHeader.Controls.Add(Me.lblNoNo)
        Me.ReportHeader.Controls.Add(Me.lblS)
        Me.ReportHeader.Controls.Add(Me.lblH)
        '
        'Detail
        '
        Me.Detail.Name = "Detail"
        Me.Detail.Height = 0.18!
        Me.Detail.Controls.Add(Me.txtTNo)
        Me.Detail.Controls.Add(Me.txtL1)
        Me.Detail.Controls.Add(Me.txtL2)
        Me.Detail.Controls.Add(Me.txtL3)
        Me.Detail.Controls.Add(Me.txtL4)
        Me.Detail.Controls.Add(Me.txtL5)
        Me.Detail.Controls.Add(Me.txtL6)
        Me.Detail.Controls.Add(Me.txtL7)
        Me.Detail.Controls.Add(Me.txtHenshin)
        Me.Detail.Controls.Add(Me.txtB1)
        Me.Detail.Controls.Add(Me.txtB2)
        Me.Detail.Controls.Add(Me.txtB3)
        Me.Detail.Controls.Add(Me.txtGaishi)
        Me.Detail.Controls.Add(Me.txtCurve)
        Me.Detail.Controls.Add(Me.txtShita)
        Me.Detail.Controls.Add(Me.txtI1)
        Me.Detail.Controls.Add(Me.txtI2)
        Me.Detail.Controls.Add(Me.txtNoNo)
        Me.Detail.Controls.Add(Me.txtS)
        Me.Detail.Controls.Add(Me.txtH)
        '
        'RptSList
        '
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail)
    End Sub

End Class
