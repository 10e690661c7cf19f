''' <summary>
''' Serializable holder for one caller-supplied DataTable together with the time it was constructed;
''' both are set once and read through read-only properties.
''' </summary>
<Serializable()> _
Public Class ClsWireRopeSave

    Private _SaveDate As Date
    Private _DtWireRope As DataTable

    Public Sub New(ByVal dt As DataTable)
        _SaveDate = Date.Now
        _DtWireRope = dt
    End Sub

    ReadOnly Property SaveData() As Date
        Get
            SaveData = _SaveDate
        End Get
    End Property
    ReadOnly Property DtWireRope() As DataTable
        Get
            DtWireRope = _DtWireRope
        End Get
    End Property
End Class
