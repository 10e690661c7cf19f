Namespace Win.Forms

    ''' <summary>The combo box of the maker's screens.</summary>
    Public Class ComboBox_Cust
        Inherits System.Windows.Forms.ComboBox
    End Class

End Namespace
