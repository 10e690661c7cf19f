<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RptKinsenSekouMain
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private PageHeader As DataDynamics.ActiveReports.PageHeader
    Private Detail As DataDynamics.ActiveReports.Detail
    Private lblTitle As DataDynamics.ActiveReports.Label
    Private lblLineName As DataDynamics.ActiveReports.Label
    Private txtLineName As DataDynamics.ActiveReports.TextBox
    Private lblTettouCount As DataDynamics.ActiveReports.Label
    Private txtTettouCount As DataDynamics.ActiveReports.TextBox
    Private txtDate As DataDynamics.ActiveReports.TextBox
    Private SubReport1 As DataDynamics.ActiveReports.SubReport

    'メモ: 以下のプロシージャはレポートのレイアウトです。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.lblTitle = New DataDynamics.ActiveReports.Label
        Me.lblLineName = New DataDynamics.ActiveReports.Label
        Me.txtLineName = New DataDynamics.ActiveReports.TextBox
        Me.lblTettouCount = New DataDynamics.ActiveReports.Label
        Me.txtTettouCount = New DataDynamics.ActiveReports.TextBox
        Me.txtDate = New DataDynamics.ActiveReports.TextBox
        Me.SubReport1 = New DataDynamics.ActiveReports.SubReport
        '
        'lblTitle
        '
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "緊線施工データ"
        Me.lblTitle.Left = 2.9!
        Me.lblTitle.Width = 2.0!
        Me.lblTitle.Height = 0.3!
        Me.lblTitle.FontSize = 14.0!
        '
        'txtDate
        '
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Left = 5.8!
        Me.txtDate.Width = 1.6!
        Me.txtDate.Height = 0.2!
        '
        'lblLineName
        '
        Me.lblLineName.Name = "lblLineName"
        Me.lblLineName.Text = "線路名"
        Me.lblLineName.Top = 0.45!
        Me.lblLineName.Width = 0.6!
        Me.lblLineName.Height = 0.2!
        '
        'txtLineName
        '
        Me.txtLineName.Name = "txtLineName"
        Me.txtLineName.Left = 0.6!
        Me.txtLineName.Top = 0.45!
        Me.txtLineName.Width = 4.5!
        Me.txtLineName.Height = 0.2!
        '
        'lblTettouCount
        '
        Me.lblTettouCount.Name = "lblTettouCount"
        Me.lblTettouCount.Text = "鉄塔基数"
        Me.lblTettouCount.Left = 5.8!
        Me.lblTettouCount.Top = 0.45!
        Me.lblTettouCount.Width = 0.7!
        Me.lblTettouCount.Height = 0.2!
        '
        'txtTettouCount
        '
        Me.txtTettouCount.Name = "txtTettouCount"
        Me.txtTettouCount.Left = 6.5!
        Me.txtTettouCount.Top = 0.45!
        Me.txtTettouCount.Width = 0.9!
        Me.txtTettouCount.Height = 0.2!
        '
        'PageHeader
        '
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Height = 0.8!
        Me.PageHeader.Controls.Add(Me.lblTitle)
        Me.PageHeader.Controls.Add(Me.txtDate)
        Me.PageHeader.Controls.Add(Me.lblLineName)
        Me.PageHeader.Controls.Add(Me.txtLineName)
        Me.PageHeader.Controls.Add(Me.lblTettouCount)
        Me.PageHeader.Controls.Add(Me.txtTettouCount)
        '
        'SubReport1
        '
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Width = 7.47!
        '
        'Detail
        '
        Me.Detail.Name = "Detail"
        Me.Detail.Controls.Add(Me.SubReport1)
        '
        'RptKinsenSekouMain
        '
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
    End Sub

End Class
