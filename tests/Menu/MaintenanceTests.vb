Imports Menu
Imports Xunit

''' <summary>The maintenance screens of 電力線, ワイヤ・ロープ and 延線施工.</summary>
Public Class MaintenanceTests

    ''' <summary>Shows the form while the replies answer it.</summary>
    Private Shared Function Run(ByVal form As Form, ByVal ParamArray replies() As Object) As Answers
        ' Answers is made before the form and returned only after both Using blocks end, so
        ' callers read its Messages once the dialog has closed and been disposed.
        Dim a As New Answers(replies)
        Using a
            Using form
                ' ShowDialog returns only when the form closes, so every action handed to Run in
                ' this file ends with a btnClose click.
                form.ShowDialog()
            End Using
        End Using
        Return a
    End Function

    ''' <summary>
    ''' Gives one string per grid row: the named columns of its bound DataRowView joined by "/". A
    ''' row with 種別 ACSR and サイズ 200 gives "ACSR/200". It reads bound data, not the text the cells
    ''' display.
    ''' </summary>
    Private Shared Function Cells(ByVal dgv As DataGridView, ByVal ParamArray columns() As String) As String()
        Return dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("/", columns.Select(Function(c) CType(r.DataBoundItem, DataRowView)(c).ToString()))).ToArray()
    End Function

    ''' <summary>
    ''' Expected once for each save click that succeeds. The tests compare whole message lists, so
    ''' an extra or absent message fails them.
    ''' </summary>
    Private Shared ReadOnly Saved As String = "保存が完了しました。"

    <Fact>
    Public Sub PowerLinesAreAddedChangedAndDeleted()
        ' Every test here builds the databases with Databases.Make inside its own WorkDir scope
        ' before it opens any form.
        Using w As New WorkDir
            Databases.Make()
            Dim rows As Integer
            Dim a As Answers = Run(New DMPowerLine.FrmPowerLineDataMainte,
                Sub(f As DMPowerLine.FrmPowerLineDataMainte)
                    f.btnAdd.PerformClick()
                    Grid.Type(f.dgvTable, "種別", 0, "ACSR")
                    Grid.Type(f.dgvTable, "サイズ", 0, "160")
                    f.btnAdd.PerformClick()
                    ' Taken before the first save, so the count of 2 shows that each Add click
                    ' appended exactly one row.
                    rows = f.dgvTable.Rows.Count
                    Grid.Type(f.dgvTable, "種別", 1, "HDCC")
                    Grid.Type(f.dgvTable, "直径", 1, "12.5")
                    f.btnSave.PerformClick()
                    ' The first save has written both rows. Row 0 is now edited, and the HDCC row
                    ' is selected and deleted; the second save keeps all of it.
                    Grid.Type(f.dgvTable, "サイズ", 0, "200")
                    f.dgvTable.CurrentCell = f.dgvTable("種別", 1)
                    f.btnDelete.PerformClick()
                    f.btnSave.PerformClick()
                    f.btnClose.PerformClick()
                End Sub)
            ' Exactly two messages, one per save, so the delete click shows none.
            Assert.Equal({Saved, Saved}, a.Messages)
            Assert.Equal(2, rows)
            Dim shown() As String = Nothing
            ' A second, fresh form reads back what was stored, not what the first form held in
            ' memory.
            Run(New DMPowerLine.FrmPowerLineDataMainte,
                Sub(f As DMPowerLine.FrmPowerLineDataMainte)
                    shown = Cells(f.dgvTable, "種別", "サイズ")
                    f.btnClose.PerformClick()
                End Sub)
            Assert.Equal({"ACSR/200"}, shown)
            ' Checked in the table as well: one row remains after the delete.
            Assert.Equal(1, Databases.Query(Databases.Dir & "PowerLine.mdb", "SELECT * FROM PowerLineData").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub WireRopesAreAddedChangedAndDeleted()
        Using w As New WorkDir
            Databases.Make()
            Dim a As Answers = Run(New DMWire.FrmWireMainte,
                Sub(f As DMWire.FrmWireMainte)
                    f.btnAdd.PerformClick()
                    Grid.Type(f.dgvTable, "種別", 0, "W1")
                    Grid.Type(f.dgvTable, "線種", 0, "B種")
                    f.btnAdd.PerformClick()
                    Grid.Type(f.dgvTable, "種別", 1, "W2")
                    Grid.Type(f.dgvTable, "線種", 1, "C種")
                    f.btnSave.PerformClick()
                    ' Row 0 (W1) is deleted after the first save, so the 径 typed into row 0 next
                    ' lands on W2, which has moved up.
                    f.dgvTable.CurrentCell = f.dgvTable("種別", 0)
                    f.btnDelete.PerformClick()
                    Grid.Type(f.dgvTable, "径", 0, "8.5")
                    f.btnSave.PerformClick()
                    f.btnClose.PerformClick()
                End Sub)
            Assert.Equal({Saved, Saved}, a.Messages)
            Dim shown() As String = Nothing
            Run(New DMWire.FrmWireMainte,
                Sub(f As DMWire.FrmWireMainte)
                    shown = Cells(f.dgvTable, "種別", "径")
                    f.btnClose.PerformClick()
                End Sub)
            ' Trace: W1 and W2 are saved, W1 is deleted and W2 is given 8.5, which leaves the
            ' single row "W2/8.5".
            Assert.Equal({"W2/8.5"}, shown)
            Dim rows As DataTable = Databases.Query(Databases.Dir & "Wire.mdb", "SELECT * FROM WireData")
            ' 線種 was typed as the name C種 but is stored as the number 3, so the grid shows names
            ' for a numeric column.
            Assert.Equal({"W2/3/8.5"}, rows.Rows.Cast(Of DataRow).Select(Function(r) r("種別").ToString() & "/" & r("線種").ToString() & "/" & r("径").ToString()))
        End Using
    End Sub

    <Fact>
    Public Sub WireKindShowsItsNameAndIsKeptWhenLookedAt()
        Using w As New WorkDir
            Databases.Make()
            ' Seeded straight into the table with 線種 5 and no form, so the grid itself has to turn
            ' the stored number into its name.
            Databases.Execute(Databases.Dir & "Wire.mdb", "INSERT INTO WireData (種別, 線種) VALUES ('W1', 5)")
            Dim shown As Object = Nothing
            Dim kept As Object = Nothing
            Dim a As Answers = Run(New DMWire.FrmWireMainte,
                Sub(f As DMWire.FrmWireMainte)
                    shown = f.dgvTable("線種", 0).FormattedValue
                    '線種のセルに入り、何も選ばずに出る
                    f.dgvTable.Focus()
                    f.dgvTable.CurrentCell = f.dgvTable("線種", 0)
                    ' Editing starts on the 線種 cell, and moving CurrentCell away ends it with
                    ' nothing chosen; the stored 5 must survive that.
                    f.dgvTable.BeginEdit(True)
                    f.dgvTable.CurrentCell = f.dgvTable("種別", 0)
                    kept = f.dgvTable("線種", 0).Value
                    f.btnClose.PerformClick()
                End Sub)
            Assert.Equal("特種", shown)
            Assert.Equal(5, kept)
            ' Only looking, without saving, shows no message at all.
            Assert.Empty(a.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AMistypedNumberIsToldAndKeptInItsCell()
        Using w As New WorkDir
            Databases.Make()
            Dim inEdit As Boolean
            Dim a As Answers = Run(New DMWire.FrmWireMainte,
                Sub(f As DMWire.FrmWireMainte)
                    f.btnAdd.PerformClick()
                    Grid.Type(f.dgvTable, "種別", 0, "W1")
                    ' Holds the letter O where a zero belongs, so the text is not a number.
                    Grid.Type(f.dgvTable, "径", 0, "1O.5")
                    ' Read right after typing: the grid keeps the bad text in edit mode on that
                    ' same cell instead of dropping it.
                    inEdit = f.dgvTable.IsCurrentCellInEditMode AndAlso f.dgvTable.CurrentCell Is f.dgvTable("径", 0)
                    f.btnSave.PerformClick()
                    ' The cell is still in edit mode, so the text is corrected in the editing
                    ' control, and EndEdit commits it before the second save.
                    f.dgvTable.EditingControl.Text = "10.5"
                    f.dgvTable.EndEdit()
                    f.btnSave.PerformClick()
                    f.btnClose.PerformClick()
                End Sub)
            Dim wrong As String = "入力形式が間違っています。"
            ' Two format messages come before the single Saved, and 10.5 is the value that reaches
            ' the table.
            Assert.Equal({wrong, wrong, Saved}, a.Messages)
            Assert.True(inEdit)
            Assert.Equal("10.5", Databases.Query(Databases.Dir & "Wire.mdb", "SELECT 径 FROM WireData").Rows(0)(0).ToString())
            Dim shown() As String = Nothing
            a = Run(New DMEnsenSekou.FrmEnsenTop,
                Sub(f As DMEnsenSekou.FrmEnsenTop)
                    ' The same rule on the 延線 screen: a line and a tower are added, and "x" is
                    ' typed into the tower's No.
                    f.btnLineAdd.PerformClick()
                    f.btnTettouAdd.PerformClick()
                    Grid.Type(f.dgvTettou, "No", 0, "x")
                    inEdit = f.dgvTettou.IsCurrentCellInEditMode
                    f.btnSave.PerformClick()
                    ' CancelEdit throws away the bad text, so the next save succeeds and No keeps
                    ' the 1 it got when the tower was added.
                    f.dgvTettou.CancelEdit()
                    f.btnSave.PerformClick()
                    shown = Cells(f.dgvTettou, "No")
                    f.btnClose.PerformClick()
                End Sub)
            Assert.Equal({wrong, wrong, Saved}, a.Messages)
            Assert.True(inEdit)
            Assert.Equal({"1"}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub EnsenLinesAndTowersAreAddedChangedAndDeleted()
        Using w As New WorkDir
            Databases.Make()
            Dim a As Answers = Run(New DMEnsenSekou.FrmEnsenTop,
                Sub(f As DMEnsenSekou.FrmEnsenTop)
                    f.btnLineAdd.PerformClick()
                    Grid.Type(f.dgvLine, "LineName", 0, "延A")
                    f.btnTettouAdd.PerformClick()
                    f.btnTettouAdd.PerformClick()
                    Grid.Type(f.dgvTettou, "TettouNo", 0, "1")
                    Grid.Type(f.dgvTettou, "TettouNo", 1, "2")
                    f.btnLineAdd.PerformClick()
                    Grid.Type(f.dgvLine, "LineName", 1, "延B")
                    f.btnTettouAdd.PerformClick()
                    Grid.Type(f.dgvTettou, "TettouNo", 0, "9")
                    f.btnSave.PerformClick()
                    Grid.Type(f.dgvLine, "LineName", 0, "延C")
                    f.dgvLine.CurrentCell = f.dgvLine("LineName", 1)
                    f.btnLineDelete.PerformClick()
                    ' This close comes before the rename and delete are saved. The No reply keeps
                    ' the form open, so the next save can store them.
                    f.btnClose.PerformClick()
                    f.btnSave.PerformClick()
                    f.btnClose.PerformClick()
                End Sub,
                DialogResult.OK, DialogResult.No, DialogResult.OK)
            Assert.Equal({Saved, "現在の内容は編集後、保存されていません。" & Environment.NewLine & "このまま終了してもよろしいですか？", Saved}, a.Messages)
            Dim lines() As String = Nothing
            Dim towers() As String = Nothing
            Run(New DMEnsenSekou.FrmEnsenTop,
                Sub(f As DMEnsenSekou.FrmEnsenTop)
                    lines = Cells(f.dgvLine, "LineName")
                    ' The towers shown on reopening are 1 and 2, those of 延A (now 延C), and each
                    ' row has No equal to its TettouNo.
                    towers = Cells(f.dgvTettou, "No", "TettouNo")
                    f.btnClose.PerformClick()
                End Sub)
            Assert.Equal({"延C"}, lines)
            Assert.Equal({"1/1", "2/2"}, towers)
            Dim master As DataTable = Databases.Query(Databases.Dir & "EnsenSekou.mdb", "SELECT * FROM Master")
            ' The saved line's ControlCode must contain a "+" character.
            Assert.Contains("+", master.Rows(0)("ControlCode").ToString())
            ' Only two tower rows remain, because tower 9 went with the deleted 延B.
            Assert.Equal(2, Databases.Query(Databases.Dir & "EnsenSekou.mdb", "SELECT * FROM EnsenSekou").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub EnsenNewTowersAndLinesTakeANumberAndACodeNotInUse()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedEnsenLine("延A", "C1")
            Dim towers() As String = Nothing
            Dim codes() As String = Nothing
            Dim firstLine() As String = Nothing
            Run(New DMEnsenSekou.FrmEnsenTop,
                Sub(f As DMEnsenSekou.FrmEnsenTop)
                    f.dgvTettou.CurrentCell = f.dgvTettou("TettouNo", 1)
                    ' The row at index 1 of the seeded line is deleted before a tower is added.
                    f.btnTettouDelete.PerformClick()
                    f.btnTettouAdd.PerformClick()
                    towers = Cells(f.dgvTettou, "No")
                    f.btnLineAdd.PerformClick()
                    f.btnLineAdd.PerformClick()
                    f.btnTettouAdd.PerformClick()
                    codes = Cells(f.dgvLine, "ControlCode")
                    f.dgvLine.CurrentCell = f.dgvLine("LineName", 1)
                    firstLine = Cells(f.dgvTettou, "No")
                    f.btnSave.PerformClick()
                    f.btnClose.PerformClick()
                End Sub)
            ' The new tower takes 4, after the highest number still in use, and does not refill
            ' the gap left by the deleted row.
            Assert.Equal({"1", "3", "4"}, towers)
            ' The seeded line and the two added lines end up with three different ControlCodes.
            Assert.Equal(3, codes.Distinct().Count())
            ' The tower added after the two new lines does not appear under the first of them.
            Assert.Empty(firstLine)
        End Using
    End Sub

End Class
