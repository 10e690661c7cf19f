''' <summary>バージョン情報: the name, version and copyright of the program, from its assembly.</summary>
Public Class AbxVerInf

    Private Sub AbxVerInf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.ProductName & " のバージョン情報"
        Me.lblProductName.Text = My.Application.Info.ProductName
        Me.lblVersion.Text = "バージョン " & My.Application.Info.Version.ToString
        Me.lblCopyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
