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

End Module
