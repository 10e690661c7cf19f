' Fills a tower list report from the _DtKinsen table. ReportStart first overwrites the first row's
' span columns with dash placeholders and binds the table as the data source. FetchData then runs
' for each row and copies its fields into the report's text boxes. Lengths are shown with one
' decimal place, code digits are mapped to letters or dashes, and H gets an explicit plus sign
' unless it is negative or a placeholder.
Option Strict Off
Option Explicit On
Partial Public Class RptSList
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Makedt edits this table in place before it is bound as DataSource, so the placeholder values
    ''' in its first row stay in this table object.
    ''' </summary>
    Private _DtKinsen As DataTable

    Friend WithEvents txtTNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL4 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL5 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL6 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL7 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHenshin As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtB1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtB2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtB3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtGaishi As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtCurve As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShita As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtI1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtI2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtNoNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH As DataDynamics.ActiveReports.TextBox

    '取得データに応じてテキストボックス表記を変更

    Private Sub RptSList_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        txtTNo.Text = Fields("鉄塔番号").Value.ToString
        ' The 0.0 format rounds to one decimal place, e.g. 12.345 becomes "12.3" and 4 becomes
        ' "4.0".
        txtL1.Text = String.Format("{0:0.0}", Fields("L1(ｍ)").Value)
        txtL2.Text = String.Format("{0:0.0}", Fields("L2(ｍ)").Value)
        txtL3.Text = String.Format("{0:0.0}", Fields("L3(ｍ)").Value)
        txtL4.Text = String.Format("{0:0.0}", Fields("L4(ｍ)").Value)
        txtL5.Text = String.Format("{0:0.0}", Fields("L5(ｍ)").Value)
        txtL6.Text = String.Format("{0:0.0}", Fields("L6(ｍ)").Value)
        txtL7.Text = String.Format("{0:0.0}", Fields("L7(ｍ)").Value)
        txtHenshin.Text = String.Format("{0:0.0}", Fields("e(ｍ)").Value)
        txtB1.Text = String.Format("{0:0.0}", Fields("B1(ｍ)").Value)
        txtB2.Text = String.Format("{0:0.0}", Fields("B2(ｍ)").Value)
        txtB3.Text = String.Format("{0:0.0}", Fields("B3(ｍ)").Value)
        ' Each digit character is mapped on its own, e.g. "0" shows as K and "1" as T; any other
        ' characters pass through unchanged.
        txtGaishi.Text = Fields("＊").Value.ToString.Replace("0", "K").Replace("1", "T")
        txtCurve.Text = Fields("＃").Value.ToString.Replace("0", "―").Replace("1", "L").Replace("2", "R")

        ' Degrees and minutes are joined with their symbols, e.g. 30 and 15 give "30°15′".
        txtShita.Text = Fields("θ(°)").Value.ToString & "°" & Fields("θ(’)").Value.ToString & "′"

        ' I1 and I2 are printed only when the ＊ code is exactly "1" (shown as T); any other value
        ' prints dashes instead.
        If Fields("＊").Value.ToString = "1" Then
            txtI1.Text = Fields("I1(kg)").Value.ToString
            txtI2.Text = Fields("I2(kg)").Value.ToString
        Else
            txtI1.Text = "―――"
            txtI2.Text = "―――"
        End If

        txtNoNo.Text = Fields("鉄塔～鉄塔").Value.ToString
        txtS.Text = Fields("S(ｍ)").Value.ToString
        ' A sign is added only when the value has no minus and is not the dash placeholder, e.g.
        ' 2.5 prints "+2.5", -1.0 stays "-1.0", and the first row's "―――" stays as it is.
        If Not Fields("H(ｍ)").Value.ToString.Contains("-") AndAlso Not Fields("H(ｍ)").Value.ToString.Contains("―――") Then
            txtH.Text = "+" & Fields("H(ｍ)").Value.ToString
        Else
            txtH.Text = Fields("H(ｍ)").Value.ToString
        End If
    End Sub

    Private Sub RptSList_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The placeholders must be written before the table is bound, so that the first FetchData
        ' already sees them.
        Makedt()
        Me.DataSource = _DtKinsen
    End Sub

    ''' <summary>
    ''' The first row has no preceding span, so its span columns are replaced by dashes. The table
    ''' must hold at least one row, or Rows.Item(0) throws.
    ''' </summary>
    Private Sub Makedt()
        '1行目のS、Hテキストを出さないための処置
        _DtKinsen.Rows.Item(0).Item("鉄塔～鉄塔") = "――――"
        _DtKinsen.Rows.Item(0).Item("S(ｍ)") = "―――"
        _DtKinsen.Rows.Item(0).Item("H(ｍ)") = "―――"

    End Sub

End Class
