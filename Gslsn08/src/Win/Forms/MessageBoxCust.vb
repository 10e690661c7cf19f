Namespace Win.Forms

    ''' <summary>The message box that every screen shows its messages with.</summary>
    Public NotInheritable Class MessageBoxCust

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Every argument goes to MessageBox.Show unchanged. With only text given, the box has an
        ''' empty caption, an OK button, no icon and the first button as default. It returns the
        ''' button that closed it.
        ''' </summary>
        Public Shared Function Show(ByVal text As String, _
                                    Optional ByVal caption As String = "", _
                                    Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK, _
                                    Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.None, _
                                    Optional ByVal defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function

    End Class

End Namespace
