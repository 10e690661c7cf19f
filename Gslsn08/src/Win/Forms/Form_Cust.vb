Namespace Win.Forms

    ''' <summary>
    ''' A form whose size limits are set from the designer. FormMaximumSize and FormMinimumSize
    ''' give the limits, -1 on a side meaning no limit there; FormMaxWidth, FormMinWidth and
    ''' FormMinHeight make the form's own designed width or height that limit instead.
    ''' </summary>
    Public Class Form_Cust
        Inherits System.Windows.Forms.Form

        Public Property FormMaximumSize As Size = New Size(-1, -1)
        Public Property FormMinimumSize As Size = New Size(-1, -1)
        Public Property FormMaxWidth As Boolean
        Public Property FormMinHeight As Boolean
        Public Property FormMinWidth As Boolean

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            'リミットの 0 は制限なし
            Me.MinimumSize = New Size(If(FormMinWidth, Me.Width, Math.Max(FormMinimumSize.Width, 0)), _
                                      If(FormMinHeight, Me.Height, Math.Max(FormMinimumSize.Height, 0)))
            Me.MaximumSize = New Size(If(FormMaxWidth, Me.Width, Math.Max(FormMaximumSize.Width, 0)), _
                                      Math.Max(FormMaximumSize.Height, 0))
            MyBase.OnLoad(e)
        End Sub

    End Class

End Namespace
