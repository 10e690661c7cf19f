Namespace DMPowerLine

    ''' <summary>電力線情報のメンテナンス: the records of PowerLine.mdb.</summary>
    Public Class FrmPowerLineDataMainte
        Inherits FrmTableMainte

        Public Sub New()
            MyBase.New()
            ' Bind must run here, before Load, because the base Frm_Load fills the table through
            ' the adapter that Bind stores.
            Me.Bind(New dsDataMainteTableAdapters.PowerLineDataTableAdapter, Me.dsDataMainte.PowerLineData, "電力線のメンテナンス")
        End Sub

    End Class

End Namespace
