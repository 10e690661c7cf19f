''' <summary>
''' The report of one line: a heading with the line name, today's date and the tower count, then
''' the towers and spans through RptSList.
''' </summary>
Public Class RptKinsenSekouMain

    Public Sub New(ByVal dt As DataTable, ByVal lineName As String, ByVal tettouCount As Integer)
        MyBase.New()
        InitializeComponent()

        txtLineName.Text = lineName
        txtDate.Text = ModKinsen.DateTimeJpn()
        txtTettouCount.Text = tettouCount.ToString & "基"
        SubReport1.Report = New RptSList(dt)
    End Sub

End Class
