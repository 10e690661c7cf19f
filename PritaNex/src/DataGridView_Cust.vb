' Extends DataGridView with optional row numbers in the row headers, keyboard moves where Enter,
' Tab and the Left/Right arrows change the current cell, and a lower bound on the row count that
' is checked when Delete is pressed. It also adds cells that make combo box and check box columns
' show and commit under Mono as they do on .NET. ProcessDialogKey and ProcessDataGridViewKey read
' EnterFocus, RightLeftFocus and TabStopNotReadOnly on every key. When TabStopNotReadOnly is on,
' moves go through NextCellMove and PreviousCellMove, which use NextCell and PreviousCell to find
' the next visible editable cell and can pass focus to the form's next control when none is left.
' OnColumnAdded puts CheckBoxCell_Cust into check box columns.
Imports System.Windows.Forms
Imports System.ComponentModel


Partial Public Class DataGridView_Cust
    Inherits DataGridView
    ''' <summary>
    ''' エンターキーを押した時のカーソル移動に関して定義します。
    ''' </summary>
    Public Enum EnterMode_Type
        None        'なし
        LeftRight   '左→右移動
        UpDown        '上→下移動
    End Enum

    ''' <summary>
    ''' With LeftRight, the Left and Right arrows act like Tab and Shift+Tab instead of moving
    ''' inside the row.
    ''' </summary>
    Public Enum RightLeftMode_Type
        None
        LeftRight
    End Enum

    Dim _debug As Boolean = True

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    'Mono draws no tick for a value that is no Boolean: check box columns take CheckBoxCell_Cust
    Protected Overrides Sub OnColumnAdded(ByVal e As DataGridViewColumnEventArgs)
        ' A column whose template is already CheckBoxCell_Cust keeps it, and other column types
        ' are left alone; the swap comes before MyBase.OnColumnAdded, so ColumnAdded handlers
        ' already see the new cell.
        If TypeOf e.Column Is DataGridViewCheckBoxColumn AndAlso Not TypeOf e.Column.CellTemplate Is CheckBoxCell_Cust Then
            e.Column.CellTemplate = New CheckBoxCell_Cust
        End If
        MyBase.OnColumnAdded(e)
    End Sub

#Region "行番号"
    <Description("行番号を振るかどうかを指定します。"), _
     DefaultValue(False), Category("表示2")> _
    Public Property ShowRowNumber() As Boolean
        Get
            Return _ShowNumber
        End Get
        Set(ByVal value As Boolean)
            _ShowNumber = value
        End Set
    End Property
    ''' <summary>
    ''' This is read only while rows paint; the setter does not repaint, so headers already drawn
    ''' keep their old look until the grid repaints.
    ''' </summary>
    Private _ShowNumber As Boolean = False
    ''' <summary>
    ''' Keeps the debugger from stepping into this handler, which runs once for every painted row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub DataGridView_Cust_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles Me.RowPostPaint

        '行見出しに行番号を表示する
        If _ShowNumber Then

            ' The rectangle covers the row header, 4 pixels narrower than the header, so the
            ' right-aligned number keeps a small gap from the header's right edge.
            Dim rect As New Rectangle(e.RowBounds.Location.X, _
                e.RowBounds.Location.Y, _
                Me.RowHeadersWidth - 4, _
                Me.Rows(e.RowIndex).Height)

            ' Numbers start at 1, so row index 0 shows "1".
            TextRenderer.DrawText(e.Graphics, _
                (e.RowIndex + 1).ToString(), _
                Me.RowHeadersDefaultCellStyle.Font, rect, _
                Me.RowHeadersDefaultCellStyle.ForeColor, _
                TextFormatFlags.VerticalCenter Or TextFormatFlags.Right)

            ' Width grows by 5 pixels for each extra digit of the row count, starting at 33 for up
            ' to 9 rows; 250 rows give 43. A count of a million or more matches no case and leaves
            ' the width unchanged. Because this runs while each row paints, the width follows the
            ' row count as rows are added or removed.
            Select Case Me.RowCount
                Case 0 To 9
                    Me.RowHeadersWidth = 33
                Case 10 To 99
                    Me.RowHeadersWidth = 38
                Case 100 To 999
                    Me.RowHeadersWidth = 43
                Case 1000 To 9999
                    Me.RowHeadersWidth = 48
                Case 10000 To 99999
                    Me.RowHeadersWidth = 53
                Case 100000 To 999999
                    Me.RowHeadersWidth = 58
            End Select
        End If

    End Sub
#End Region


#Region "エンターキーで移動"
    ''' <summary>
    ''' There is no DefaultValue attribute here; the designer uses ShouldSerializeEnterFocus and
    ''' ResetEnterFocus below, which the property grid finds by name.
    ''' </summary>
    <Description("Enterキーによるフォーカスの上下、左右の移動を有効にします。"), _
     Category("キー")> _
     Public Property EnterFocus() As EnterMode_Type
        Get
            Return _EnterFocus
        End Get
        Set(ByVal value As EnterMode_Type)
            _EnterFocus = value
        End Set
    End Property
    'プロパティグリッドでプロパティをデフォルトにする時、文字を消す
    Private Function ShouldSerializeEnterFocus() As Boolean
        ' Only None counts as the default, so None is never written into designer code.
        Return Not Me.EnterFocus.Equals(EnterMode_Type.None)
    End Function
    'プロパティグリッドでデフォルトにリセットされる時の処理
    Private Sub ResetEnterFocus()
        _EnterFocus = EnterMode_Type.None
    End Sub

    'プロパティを定義するフィールド定義
    Private _EnterFocus As EnterMode_Type = EnterMode_Type.None


    ''' <summary>
    ''' This is independent of EnterFocus; both are checked for the same key, and Enter is handled
    ''' first.
    ''' </summary>
    <Description("Right,Leftキーによるフォーカスの左右での改行移動を有効にします。"), _
        Category("キー")> _
    Public Property RightLeftFocus() As RightLeftMode_Type
        Get
            Return _RightLeftFocus
        End Get
        Set(ByVal value As RightLeftMode_Type)
            _RightLeftFocus = value
        End Set
    End Property
    'プロパティグリッドでプロパティをデフォルトにする時、文字を消す
    Private Function ShouldSerializeRightLeftFocus() As Boolean
        Return Not Me.RightLeftFocus.Equals(RightLeftMode_Type.None)
    End Function
    'プロパティグリッドでデフォルトにリセットされる時の処理
    Private Sub ResetRightLeftFocus()
        _RightLeftFocus = RightLeftMode_Type.None
    End Sub
    'プロパティを定義するフィールド定義
    Private _RightLeftFocus As RightLeftMode_Type = RightLeftMode_Type.None

    'エンターキーの制御

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' There are two modes. When this is False, keys become the base's own moves (Down/Up or
        ' Tab/Shift+Tab), so read-only cells can still be reached. When it is True, moves go
        ' through NextCellMove and PreviousCellMove, which skip read-only and hidden cells.
        If (Me.TabStopNotReadOnly = False) Then
            If (Me.EnterFocus = EnterMode_Type.UpDown) Then
                ' keyData holds the modifier keys in its high bits, so the key code is masked out
                ' before comparing; Shift is compared exactly, so Ctrl+Shift+Enter counts as
                ' forward.
                If ((keyData And Keys.KeyCode) = Keys.Enter) Then
                    If ((keyData And Keys.Modifiers) <> Keys.Shift) Then
                        ' ProcessDownKey moves one row down in the same column, as the Down arrow
                        ' does.
                        Return Me.ProcessDownKey(keyData)
                    Else
                        Return Me.ProcessUpKey(keyData)
                    End If
                End If
            ElseIf (Me.EnterFocus = EnterMode_Type.LeftRight) Then
                If ((keyData And Keys.KeyCode) = Keys.Enter) Then
                    If ((keyData And Keys.Modifiers) <> Keys.Shift) Then
                        ' This calls the method again with Tab; Tab is neither Enter nor an arrow,
                        ' so it falls through to the base's Tab handling.
                        Return Me.ProcessDialogKey(Keys.Tab)
                    Else
                        Return Me.ProcessDialogKey(Keys.Shift Or Keys.Tab)
                    End If
                End If
            End If

            If (Me.RightLeftFocus = RightLeftMode_Type.LeftRight) Then
                If ((keyData And Keys.KeyCode) = Keys.Right) Then
                    Return Me.ProcessDialogKey(Keys.Tab)
                ElseIf ((keyData And Keys.KeyCode) = Keys.Left) Then
                    Return Me.ProcessDialogKey(Keys.Shift Or Keys.Tab)
                End If
            End If
            Return MyBase.ProcessDialogKey(keyData)

        ElseIf (Me.TabStopNotReadOnly = True) Then

            If (Me.EnterFocus = EnterMode_Type.UpDown) Then
                If ((keyData And Keys.KeyCode) = Keys.Enter) Then   '下キー
                    If ((keyData And Keys.Modifiers) <> Keys.Shift) Then
                        ' With no argument, reaching the last editable cell leaves focus in the
                        ' grid instead of moving to the next control.
                        NextCellMove()
                        Return False
                    Else
                        PreviousCellMove()
                        Return False
                    End If
                End If
            ElseIf (Me.EnterFocus = EnterMode_Type.LeftRight) Then
                If ((keyData And Keys.KeyCode) = Keys.Enter) Then       '右キー()
                    If ((keyData And Keys.Modifiers) <> Keys.Shift) Then
                        NextCellMove()
                        Return False
                    Else
                        PreviousCellMove()
                        Return False
                    End If
                End If
            End If

            ' In this mode Tab is always taken over, whatever EnterFocus is, so Tab also skips
            ' read-only and hidden cells.
            If (keyData And Keys.KeyCode) = Keys.Tab Then
                If ((keyData And Keys.Modifiers) <> Keys.Shift) Then
                    NextCellMove()
                    Return False
                Else
                    PreviousCellMove()
                    Return False
                End If
            End If

            If (Me.RightLeftFocus = RightLeftMode_Type.LeftRight) Then
                If ((keyData And Keys.KeyCode) = Keys.Right) Then
                    NextCellMove()
                    Return False
                ElseIf ((keyData And Keys.KeyCode) = Keys.Left) Then
                    PreviousCellMove()
                    Return False
                End If
            End If

        End If
        ' Reached for every key that no branch above returned on.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    'この関数はデータグリッドビュー内でキー入力があった時のみ動作する
    Protected Overrides Function ProcessDataGridViewKey(ByVal e As System.Windows.Forms.KeyEventArgs) As Boolean
        ' Mirrors ProcessDialogKey for keys the grid handles itself while it has focus;
        ' KeyEventArgs already gives KeyCode and Modifiers separately.
        If (Me.TabStopNotReadOnly = False) Then
            If (Me.EnterFocus = EnterMode_Type.UpDown) Then
                If (e.KeyCode = Keys.Enter) Then
                    If (e.Modifiers <> Keys.Shift) Then
                        ' ProcessDownKey receives only the key code, without the Shift bit.
                        Return Me.ProcessDownKey(e.KeyCode)
                    Else
                        Return Me.ProcessUpKey(e.KeyCode)
                    End If
                End If
            ElseIf (Me.EnterFocus = EnterMode_Type.LeftRight) Then
                If (e.KeyCode = Keys.Enter) Then
                    If (e.Modifiers <> Keys.Shift) Then
                        Return Me.ProcessDialogKey(Keys.Tab)
                    Else
                        Return Me.ProcessDialogKey(Keys.Shift Or Keys.Tab)
                    End If
                End If
            End If

            If (Me.RightLeftFocus = RightLeftMode_Type.LeftRight) Then
                If (e.KeyCode = Keys.Right) Then
                    Return Me.ProcessDialogKey(Keys.Tab)
                ElseIf (e.KeyCode = Keys.Left) Then
                    Return Me.ProcessDialogKey(Keys.Shift Or Keys.Tab)
                End If
            End If
            Return MyBase.ProcessDataGridViewKey(e)

        ElseIf (Me.TabStopNotReadOnly = True) Then
            Dim form1 As Form = CType(Me.TopLevelControl, Form)

            If (Me.EnterFocus = EnterMode_Type.UpDown) Then
                If (e.KeyCode = Keys.Enter) Then
                    If (e.Modifiers <> Keys.Shift) Then
                        ' Passing True lets Enter on the last editable cell move focus to the next
                        ' control on the form, and Shift+Enter on the first editable cell move it
                        ' to the previous control.
                        NextCellMove(True)
                        e.Handled = True
                    Else
                        PreviousCellMove(True)
                        e.Handled = True
                    End If
                    ' Only this branch returns True and marks the event handled; the LeftRight,
                    ' Tab and arrow branches below move the cell and return False.
                    Return True
                End If
            ElseIf (Me.EnterFocus = EnterMode_Type.LeftRight) Then
                If (e.KeyCode = Keys.Enter) Then
                    If (e.Modifiers <> Keys.Shift) Then
                        NextCellMove(True)
                        Return False
                    Else
                        PreviousCellMove(True)
                        Return False
                    End If
                End If
            End If

            If (e.KeyCode = Keys.Tab) Then
                ' Only Tab with exactly Shift moves backward; any other combination, Ctrl+Tab
                ' included, moves forward.
                If (e.Modifiers <> Keys.Shift) Then
                    NextCellMove(True)
                    Return False
                Else
                    PreviousCellMove(True)
                    Return False
                End If
            End If

            If (Me.RightLeftFocus = RightLeftMode_Type.LeftRight) Then
                If (e.KeyCode = Keys.Right) Then
                    NextCellMove(True)
                    Return False
                ElseIf (e.KeyCode = Keys.Left) Then
                    PreviousCellMove(True)
                    Return False
                End If
            End If
        End If
        Return MyBase.ProcessDataGridViewKey(e)

    End Function
#End Region
#Region "追加行数上限"
    '行追加制限列(この数だけは消せない）
    <Description("入力された行数より少ない行数に出来ないようにします。"), Category("キー")> _
    Public Property NotDeleteRowCount() As Integer
        Get
            Return _NotDeleteRowCount
        End Get
        Set(ByVal value As Integer)
            ' A negative value is refused with a message and the old value stays, so the bound is
            ' never below zero.
            If (value < 0) Then
                Gslsn08.Win.Forms.MessageBoxCust.Show("負の値は指定できません。", "正の整数を入力してください。", , MessageBoxIcon.Error)

            Else
                _NotDeleteRowCount = value
            End If

        End Set
    End Property
    Private Function ShouldSerializeNotDeleteRowCount() As Boolean
        ' Zero, the field's starting value, counts as the default and is not serialized.
        Return Not Me.NotDeleteRowCount.Equals(0)
    End Function
    Private Sub ResetNotDeleteRowCount()
        _NotDeleteRowCount = 0
    End Sub
    Private _NotDeleteRowCount As Integer = 0
    ''' <summary>
    ''' Delete is stopped before the base sees it when removing the selected rows would leave fewer
    ''' rows than NotDeleteRowCount. With 5 rows, 2 selected and a bound of 4, 5 - 2 = 3 &lt; 4, so
    ''' a message shows and nothing is deleted. KeyData must equal Delete exactly, so Delete with a
    ''' modifier passes through. Rows.Count includes the new-row placeholder when AllowUserToAddRows
    ''' is on.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        If (e.KeyData = Keys.Delete) Then
            ' A bound of 0 turns the check off.
            If (0 < Me.NotDeleteRowCount) Then
                If (Me.Rows.Count - Me.SelectedRows.Count < Me.NotDeleteRowCount) Then
                    Gslsn08.Win.Forms.MessageBoxCust.Show("レコードを【" & Me.NotDeleteRowCount & "行】以下にすることはできません。", "行削除上限オーバー", , MessageBoxIcon.Information)
                Else
                    MyBase.OnKeyDown(e)
                End If
            Else
                MyBase.OnKeyDown(e)
            End If
        Else
            MyBase.OnKeyDown(e)
        End If
    End Sub

#End Region


    <DefaultValue(False), _
    Category("動作2"), _
    Description("ReadOnlyでないセルのみにTabStopを行うかどうか。")> _
    Public Property TabStopNotReadOnly() As Boolean
        Get
            Return Me._TabStopNotReadOnly
        End Get
        Set(ByVal value As Boolean)
            Me._TabStopNotReadOnly = value
        End Set
    End Property
    ''' <summary>
    ''' Picks the branch taken in both key overrides; it is read on every key, so it can change at
    ''' run time.
    ''' </summary>
    Private _TabStopNotReadOnly As Boolean = False
    '次の読み込み可能なセルを取得する
    Private Function NextCell() As DataGridViewCell
        Dim i As Integer
        Dim j As Integer

        ' With no current row there is nothing to search from; callers treat Nothing as having
        ' reached the end.
        If (CurrentRow Is Nothing) Then
            Return Nothing
        End If

        ' Scans in row order from just right of the current cell to the end of the grid: first the
        ' rest of the current row, then each later row from column 0. It returns the first cell
        ' that is visible and not read-only, with no wrap to the top. For example, from row 2,
        ' column 3 in a 5-column grid it checks row 2, column 4, then row 3, columns 0 to 4, and
        ' so on.
        For i = CurrentRow.Index To Me.Rows.Count - 1
            If (CurrentRow.Index = i) Then
                ' Starting at ColumnIndex + 1 skips the current cell; on the last column this loop
                ' runs zero times.
                For j = CurrentCell.ColumnIndex + 1 To Me.Columns.Count - 1
                    If (CurrentCell.ColumnIndex + 1 > Me.Columns.Count - 1) Then
                        Exit For
                    End If

                    If Me.Rows(i).Cells(j).Visible = True AndAlso Me.Rows(i).Cells(j).ReadOnly = False Then
                        Return Me.Rows(i).Cells(j)
                    End If
                Next

            ElseIf (CurrentRow.Index < i) Then
                For j = 0 To Me.Columns.Count - 1
                    If (Me.Rows(i).Cells(j).Visible = True) AndAlso (Me.Rows(i).Cells(j).ReadOnly = False) Then
                        Return Me.Rows(i).Cells(j)
                    End If
                Next
            End If
        Next

        Return Nothing
    End Function

    '前の読み込み可能なセルを取得する　
    Private Function PreviousCell() As DataGridViewCell
        Dim i As Integer
        Dim j As Integer

        If (CurrentRow Is Nothing) Then
            Return Nothing
        End If

        ' Mirrors NextCell backward: first the columns left of the current cell, then each earlier
        ' row from its last column, stopping at row 0 with no wrap.
        For i = CurrentRow.Index To 0 Step -1
            If (CurrentRow.Index = i) Then
                For j = CurrentCell.ColumnIndex - 1 To 0 Step -1
                    If (CurrentCell.ColumnIndex < 0) Then
                        Exit For
                    End If

                    If (Me.Rows(i).Cells(j).Visible = True) AndAlso (Me.Rows(i).Cells(j).ReadOnly = False) Then
                        Return Me.Rows(i).Cells(j)
                    End If
                Next
            ElseIf (CurrentRow.Index > i) Then
                For j = ColumnCount - 1 To 0 Step -1
                    If (Me.Rows(i).Cells(j).Visible = True) AndAlso (Me.Rows(i).Cells(j).ReadOnly = False) Then
                        Return Me.Rows(i).Cells(j)
                    End If
                Next
            End If
        Next

        Return Nothing
    End Function

    '次のセルへ移動
    Private Sub NextCellMove(Optional ByVal nextCtrl As Boolean = False)
        Dim nxtCell As DataGridViewCell = NextCell()
        Dim form1 As Form = CType(Me.TopLevelControl, Form)

        If (nxtCell Is Nothing) Then
            If (nextCtrl = True) Then
                ' The arguments mean: forward, tab-stop controls only, look inside nested
                ' containers, and wrap at the end of the tab order.
                Me.TopLevelControl.SelectNextControl(form1.ActiveControl, True, True, True, True)
            End If
        Else
            Try
                ' If setting CurrentCell throws, the exception is discarded and the current cell
                ' stays where it was.
                Me.CurrentCell = nxtCell
            Catch ex As Exception

            End Try
        End If
    End Sub
    '前のセルへ移動
    Private Sub PreviousCellMove(Optional ByVal preCtrl As Boolean = False)
        Dim preCell As DataGridViewCell = PreviousCell()
        Dim form1 As Form = CType(Me.TopLevelControl, Form)

        If (preCell Is Nothing) Then
            If (preCtrl = True) Then
                ' False walks the tab order backward to the previous control.
                Me.TopLevelControl.SelectNextControl(form1.ActiveControl, False, True, True, True)
            End If
        Else
            Try
                Me.CurrentCell = preCell
            Catch ex As Exception

            End Try
        End If
    End Sub

End Class

''' <summary>
''' A combo box cell that shows and commits under Mono as on .NET, where the column shows one member
''' of its DataSource and stores another: the cell shows the text of the item that holds its value,
''' its list opens on that item, and the chosen text becomes the value of the item that shows it.
''' </summary>
Public Class ComboBoxCell_Cust
    Inherits DataGridViewComboBoxCell

    ''' <summary>
    ''' Turns shown text back into the stored value: the first DataTable row whose DisplayMember
    ''' matches the text gives its ValueMember. Text with no match, or a DataSource that is not a
    ''' DataTable, goes to the base parsing.
    ''' </summary>
    Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, _
                                                  ByVal formattedValueTypeConverter As TypeConverter, ByVal valueTypeConverter As TypeConverter) As Object
        Dim r As DataRow = ItemOf(Me.DisplayMember, formattedValue)
        If r IsNot Nothing Then Return r(Me.ValueMember)
        Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
    End Function

    'Mono shows the value itself: the cell shows the text of the item that holds the value
    Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, _
                                                   ByVal valueTypeConverter As TypeConverter, ByVal formattedValueTypeConverter As TypeConverter, _
                                                   ByVal context As DataGridViewDataErrorContexts) As Object
        ' Reverse lookup from value to shown text. With rows (1,"A") and (2,"B"), a value of 2
        ' shows "B"; a value with no row uses the base formatting.
        Dim r As DataRow = ItemOf(Me.ValueMember, value)
        If r IsNot Nothing Then Return r(Me.DisplayMember)
        Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
    End Function

    'Mono opens the editor on the first item: it opens on the item the cell shows
    Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
        ' The base call runs first so that EditingControl exists and is filled before an item is
        ' selected.
        MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
        Dim cmb As ComboBox = CType(Me.DataGridView.EditingControl, ComboBox)
        ' Matches the whole text; -1, meaning no match, leaves the selection the base made.
        Dim i As Integer = cmb.FindStringExact(Convert.ToString(initialFormattedValue))
        If i >= 0 Then cmb.SelectedIndex = i
    End Sub

    'Mono commits the cell on leaving it even when nothing was chosen: the same value is not written again
    Protected Overrides Function SetValue(ByVal rowIndex As Integer, ByVal value As Object) As Boolean
        ' Values are compared as strings, so 1 and "1" count as equal; Nothing and DBNull both
        ' become an empty string. Returning False reports that nothing was written.
        If Convert.ToString(value) = Convert.ToString(Me.GetValue(rowIndex)) Then Return False
        Return MyBase.SetValue(rowIndex, value)
    End Function

    'The item of the DataSource whose member holds the value, or Nothing
    Private Function ItemOf(ByVal member As String, ByVal value As Object) As DataRow
        ' Only a DataTable source is searched. Members are compared by ToString, so types do not
        ' matter, and the first matching row wins when values repeat.
        Dim dt As DataTable = TryCast(Me.DataSource, DataTable)
        If dt Is Nothing OrElse value Is Nothing Then Return Nothing
        For Each r As DataRow In dt.Rows
            If r(member).ToString = value.ToString Then Return r
        Next
        Return Nothing
    End Function

End Class

''' <summary>
''' A check box cell that shows its tick under Mono as on .NET: Mono draws a tick only for a Boolean
''' or CheckState value; here a value equal to the column's TrueValue is drawn ticked, any other
''' value as an empty box.
''' </summary>
Public Class CheckBoxCell_Cust
    Inherits DataGridViewCheckBoxCell

    Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, _
                                  ByVal elementState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, _
                                  ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, _
                                  ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
        ' Cells this grid installs come from OnColumnAdded, so their owning column is a
        ' DataGridViewCheckBoxColumn.
        Dim trueValue As Object = CType(Me.OwningColumn, DataGridViewCheckBoxColumn).TrueValue
        ' With no TrueValue, or when the content foreground is not being painted, the base draws
        ' everything as usual.
        If trueValue Is Nothing OrElse (paintParts And DataGridViewPaintParts.ContentForeground) = 0 Then
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, elementState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
            Return
        End If
        ' The base draws background, borders and selection with the foreground bit cleared; the
        ' box is then drawn over them by hand.
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, elementState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, _
                     paintParts And Not DataGridViewPaintParts.ContentForeground)
        ' TrueValue is converted to the type of the cell's value before comparing, so a TrueValue
        ' of "1" matches an Integer 1; Nothing and DBNull draw unticked.
        Dim ticked As Boolean = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso value.Equals(Convert.ChangeType(trueValue, value.GetType()))
        ' The box is taken as 13 by 13 pixels and centred; in a 40 by 20 cell it lands at (X+13,
        ' Y+3).
        CheckBoxRenderer.DrawCheckBox(graphics, New Point(cellBounds.X + (cellBounds.Width - 13) \ 2, cellBounds.Y + (cellBounds.Height - 13) \ 2), _
                                      If(ticked, VisualStyles.CheckBoxState.CheckedNormal, VisualStyles.CheckBoxState.UncheckedNormal))
    End Sub

End Class
