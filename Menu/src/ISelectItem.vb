''' <summary>
''' The export and import screens that list rows with a check column: whether the form is still
''' loading, and ticking the selected rows or all rows.
''' </summary>
Public Interface ISelectItem

    ReadOnly Property IsFormLoading() As Boolean

    ''' <summary>選択行のチェックを切り替える</summary>
    Sub CheckChange()

    ''' <summary>全行のチェックを切り替える</summary>
    Sub AllCheckChange()

End Interface
