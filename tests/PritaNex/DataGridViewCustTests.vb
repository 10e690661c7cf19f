Imports PritaNex
Imports Xunit

''' <summary>The grid's moves over writable cells (TabStopNotReadOnly), on a form between two text boxes.</summary>
Public Class DataGridViewCustTests

    ''' <summary>Shows a form holding txtBefore, the grid (column A read-only, B and C writable, two
    ''' rows) and txtAfter, and runs the action on it.</summary>
    Private Shared Sub RunGrid(ByVal enterFocus As DataGridView_Cust.EnterMode_Type, ByVal action As Action(Of Form, DataGridView_Cust))
        ' The action finds the grid by the Name "dgv", so the grid must keep that name.
        Using f As New Form, a As New Answers(Sub(shown As Form) action(shown, CType(shown.Controls("dgv"), DataGridView_Cust)))
            ' AllowUserToAddRows is off, so the grid holds just the two added rows, with no
            ' new-row line to move into.
            Dim dgv As New DataGridView_Cust With {.Name = "dgv", .Top = 30, .TabIndex = 1, .AllowUserToAddRows = False,
                                                   .TabStopNotReadOnly = True, .EnterFocus = enterFocus}
            dgv.Columns.Add("A", "A")
            dgv.Columns.Add("B", "B")
            dgv.Columns.Add("C", "C")
            ' Only column A is read-only, so B (index 1) and C (index 2) are the writable cells.
            dgv.Columns("A").ReadOnly = True
            dgv.Rows.Add(2)
            ' TabIndex 0, 1 and 2 put txtBefore before the grid and txtAfter after it. This order
            ' decides where focus goes when it leaves the grid.
            f.Controls.Add(New TextBox With {.Name = "txtBefore", .TabIndex = 0})
            f.Controls.Add(dgv)
            f.Controls.Add(New TextBox With {.Name = "txtAfter", .Top = 200, .TabIndex = 2})
            f.ShowDialog()
        End Using
    End Sub

    'A key pressed on the grid while no cell is being edited
    Private Shared Sub Press(ByVal dgv As DataGridView_Cust, ByVal key As Keys)
        ' OnKeyDown is protected, so it is called through reflection with Instance and NonPublic.
        ' The key goes straight to the grid's own handler, with no cell editor involved.
        GetType(DataGridView_Cust).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(dgv, {New KeyEventArgs(key)})
    End Sub

    <Fact>
    Public Sub FocusLeavesTheGridForwardPastItsLastWritableCellAndBackBeforeItsFirst()
        Dim focused As New List(Of String)
        RunGrid(DataGridView_Cust.EnterMode_Type.LeftRight,
            Sub(f As Form, dgv As DataGridView_Cust)
                dgv.Focus()
                dgv.CurrentCell = dgv("B", 0)
                Press(dgv, Keys.Enter)
                ' In LeftRight mode, Enter from B0 stays in the grid and moves right to column 2,
                ' recorded as "dgv2".
                focused.Add(f.ActiveControl.Name & dgv.CurrentCell.ColumnIndex)
                dgv.CurrentCell = dgv("C", 1)
                ' C1 is the last writable cell, so Enter moves focus on to txtAfter.
                Press(dgv, Keys.Enter)
                focused.Add(f.ActiveControl.Name)
                dgv.Focus()
                dgv.CurrentCell = dgv("B", 0)
                ' B0 is the first writable cell, so Shift+Enter moves focus back to txtBefore.
                Press(dgv, Keys.Shift Or Keys.Enter)
                focused.Add(f.ActiveControl.Name)
                'an empty grid has no current cell to move from
                dgv.Rows.Clear()
                dgv.Focus()
                Press(dgv, Keys.Tab)
                focused.Add(f.ActiveControl.Name)
                f.Close()
            End Sub)
        Assert.Equal({"dgv2", "txtAfter", "txtBefore", "txtAfter"}, focused)
    End Sub

    <Fact>
    Public Sub EnterInUpDownModeMovesToTheNextWritableCellOnce()
        Dim cells As New List(Of String)
        RunGrid(DataGridView_Cust.EnterMode_Type.UpDown,
            Sub(f As Form, dgv As DataGridView_Cust)
                dgv.Focus()
                dgv.CurrentCell = dgv("B", 0)
                Press(dgv, Keys.Enter)
                cells.Add(dgv.CurrentCell.ColumnIndex & "," & dgv.CurrentCell.RowIndex)
                Press(dgv, Keys.Shift Or Keys.Enter)
                cells.Add(dgv.CurrentCell.ColumnIndex & "," & dgv.CurrentCell.RowIndex)
                f.Close()
            End Sub)
        ' One Enter from B0 goes to column 2 of the same row, and Shift+Enter returns to column 1,
        ' so each press moves a single cell.
        Assert.Equal({"2,0", "1,0"}, cells)
    End Sub

End Class
