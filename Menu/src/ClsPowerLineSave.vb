''' <summary>
''' Serializable holder for one caller-supplied DataTable together with the time it was constructed;
''' both are set once and read through read-only properties.
''' </summary>
<Serializable()> _
Public Class ClsPowerLineSave
    Private _SaveDate As Date
    Private _DtPowerLine As DataTable

    Public Sub New(ByVal dt As DataTable)
        _SaveDate = Date.Now
        _DtPowerLine = dt
    End Sub
    ReadOnly Property SaveData() As Date
        Get
            SaveData = _SaveDate
        End Get
    End Property
    ReadOnly Property DtPowerLine() As DataTable
        Get
            DtPowerLine = _DtPowerLine
        End Get
    End Property
End Class
