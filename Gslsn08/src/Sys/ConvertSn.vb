Namespace Sys

    ''' <summary>Conversions between grid rows and data rows.</summary>
    Public NotInheritable Class ConvertSn

        Private Sub New()
        End Sub

        'DataTable(DataView)にバインドされたグリッド行のDataRowを返す
        Public Shared Function ConversionFromDgrToDr(ByVal dgvRow As DataGridViewRow) As DataRow
            Return CType(dgvRow.DataBoundItem, DataRowView).Row
        End Function

    End Class

End Namespace
