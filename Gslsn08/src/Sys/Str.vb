Namespace Sys

    ''' <summary>String helpers.</summary>
    Public NotInheritable Class Str

        Private Sub New()
        End Sub

        'Shift_JISでのバイト数を返す(半角1、全角2)
        Public Shared Function StringByteReturn(ByVal str As String) As Integer
            ' Counts bytes, not characters. For example, "aあ" gives 1 + 2 = 3. A null string
            ' throws ArgumentNullException.
            Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(str)
        End Function

    End Class

End Namespace
