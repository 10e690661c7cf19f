''' <summary>
''' Lists only the export targets whose database file exists and opens the matching export form for
''' the chosen entry. The constructor fills the list box through ItemAdd and selects the first
''' entry, or disables the list and Select button when nothing was added. The button and a
''' double-click both run ExportFormOpen, which hides this dialog while the child form runs modally,
''' then shows it again.
''' </summary>
Public Class FrmExportSelectMenu

    ''' <summary>
    ''' List entries and the Select Case in ExportFormOpen are both matched on these members' name
    ''' text; the numeric values are not used here.
    ''' </summary>
    Public Enum ExportList
        電力線 = 0
        ワイヤーロープ = 10
        延線施工 = 20
        緊線施工 = 30
    End Enum

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        If ItemAdd() Then
            ' Preselecting index 0 keeps SelectedItem set when ExportFormOpen first runs.
            lbxExportSelect.SelectedIndex = 0
        Else
            btnSelect.Enabled = False
            lbxExportSelect.Enabled = False
        End If


    End Sub


    Private Sub FrmRestore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Me.Owner Is Nothing Then
            Me.Icon = Owner.Icon
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ExportFormOpen()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub lbxExportSelect_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbxExportSelect.DoubleClick
        ExportFormOpen()
    End Sub

    ''' <summary>
    ''' エクスポート項目の追加
    ''' </summary>
    ''' <returns>項目あり</returns>
    Private Function ItemAdd() As Boolean
        ' Cnt counts missing files, so 4 means an empty list; with only the wire rope file
        ' present, Cnt ends at 3 and the result is True with one item.
        Dim Cnt As Integer = 0

        '電力線
        If IO.File.Exists(mod2.PLMdbPath) Then
            lbxExportSelect.Items.Add(ExportList.電力線.ToString)
        Else
            Cnt += 1
        End If
        'ワイヤーロープ
        If IO.File.Exists(mod2.WireMdbPath) Then
            lbxExportSelect.Items.Add(ExportList.ワイヤーロープ.ToString)
        Else
            Cnt += 1
        End If
        '延線施工
        If IO.File.Exists(mod2.EnsenSekouMdbPath) Then
            lbxExportSelect.Items.Add(ExportList.延線施工.ToString)
        Else
            Cnt += 1
        End If
        '緊線施工
        If IO.File.Exists(mod2.KinsenSekouMdbPath) Then
            lbxExportSelect.Items.Add(ExportList.緊線施工.ToString)
        Else
            Cnt += 1
        End If

        If Cnt = 4 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' エクスポートフォームの起動
    ''' </summary>
    Private Sub ExportFormOpen()
        Dim ExportForm As System.Windows.Forms.Form = Nothing

        Try
            ' A Nothing SelectedItem makes ToString throw, which the Catch reports in a message
            ' box.
            Select Case lbxExportSelect.SelectedItem.ToString
                Case ExportList.電力線.ToString
                    ExportForm = New FrmExportPowerLine
                Case ExportList.ワイヤーロープ.ToString
                    ExportForm = New FrmExportWireRope
                Case ExportList.緊線施工.ToString
                    ExportForm = New FrmExportKinsen
                Case ExportList.延線施工.ToString
                    ExportForm = New FrmExportEnsen
            End Select

            If Not ExportForm Is Nothing Then
                Visible = False
                ExportForm.ShowDialog(Me)
                Visible = True
            End If

        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show(ex.Message, "エクスポートフォームエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' A form shown with ShowDialog is not disposed on close, so it is released here even
            ' after an error.
            If Not ExportForm Is Nothing Then ExportForm.Dispose()
        End Try


    End Sub

End Class
