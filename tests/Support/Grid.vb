''' <summary>Typing into grid cells as a user does, so that the grid's own events run.</summary>
Public Module Grid

    ''' <summary>Selects the cell, types the text into its editor (for a combo box, picks the item
    ''' shown as the text) and ends the edit.</summary>
    Public Sub Type(ByVal dgv As DataGridView, ByVal column As String, ByVal row As Integer, ByVal text As String)
        dgv.Focus()
        dgv.CurrentCell = dgv(column, row)
        dgv.BeginEdit(True)
        Dim combo As ComboBox = TryCast(dgv.EditingControl, ComboBox)
        If combo Is Nothing Then
            dgv.EditingControl.Text = text
        Else
            combo.SelectedIndex = combo.FindStringExact(text)
        End If
        dgv.NotifyCurrentCellDirty(True)
        dgv.EndEdit()
    End Sub

    ''' <summary>Clicks the cell, as the grid raises CellClick for a mouse click on it.</summary>
    Public Sub Click(ByVal dgv As DataGridView, ByVal column As String, ByVal row As Integer)
        dgv.CurrentCell = dgv(column, row)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(dgv, {New DataGridViewCellEventArgs(dgv.Columns(column).Index, row)})
    End Sub

End Module
