' Stand-in for the HASP dongle licence check. The dongle is a device that can't be had here, so the
' check always refuses: there is no checked instance.
''' <summary>The dongle check.</summary>
Public NotInheritable Class FrmHsck

    Private Sub New()
    End Sub

    ''' <summary>The instance that passed the dongle check, or Nothing when the check refuses.</summary>
    Public Shared ReadOnly Property IstFrmHaspCheck As FrmHsck
        Get
            Return Nothing
        End Get
    End Property

End Class
