Imports Gslsn08.Win.Forms

''' <summary>Messages of the menu.</summary>
Module v_Msg

    ''' <summary>Shows an error message.</summary>
    Public Sub BoxCritical(ByVal text As String, ByVal caption As String)
        MessageBoxCust.Show(text, caption, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

End Module
