' Stand-in for the report engine's document (see ActiveReport3.vb): pages of placed text.
Namespace Document

    Public Class Document
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Property Name As String
        Public ReadOnly Property Pages As New List(Of Page)
    End Class

    ''' <summary>An A4 portrait page; positions in inches from its top left corner.</summary>
    Public Class Page
        Public Const PageWidth As Single = 8.27F
        Public Const PageHeight As Single = 11.69F
        Public Const Margin As Single = 0.4F

        Public ReadOnly Property Items As New List(Of PageItem)
    End Class

    Public Class PageItem
        Public Sub New(ByVal x As Single, ByVal y As Single, ByVal text As String, ByVal fontSize As Single)
            Me.X = x
            Me.Y = y
            Me.Text = text
            Me.FontSize = fontSize
        End Sub

        Public ReadOnly Property X As Single
        Public ReadOnly Property Y As Single
        Public ReadOnly Property Text As String
        Public ReadOnly Property FontSize As Single
    End Class

End Namespace
