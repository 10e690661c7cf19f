Imports Menu
Imports Xunit

''' <summary>Export of each kind of data to a file and import of that file into other databases.</summary>
Public Class ExportImportTests

    Private Const PowerLine As String = Databases.Dir & "PowerLine.mdb"

    ''' <summary>Exports through FrmExportSelectMenu: picks the kind, ticks rows in its export form, saves the file.</summary>
    Private Shared Function Export(ByVal kind As String, ByVal file As String, ByVal tick As Action(Of Form)) As Answers
        ' The save dialog that btnExport opens gets file, and OK closes the completion message.
        Return Export(kind, tick, file, DialogResult.OK)
    End Function

    Private Shared Function Export(ByVal kind As String, ByVal tick As Action(Of Form), ByVal ParamArray replies() As Object) As Answers
        ' The menu's handler comes first: selecting the kind and clicking btnSelect shows that
        ' kind's export form, which the second handler drives before btnClose shuts the menu.
        Dim a As New Answers({CObj(
            Sub(menu As FrmExportSelectMenu)
                menu.lbxExportSelect.SelectedItem = kind
                menu.btnSelect.PerformClick()
                menu.btnClose.PerformClick()
            End Sub),
            Sub(f As Form)
                tick(f)
                ' Found by name through all nested controls; Single fails unless there is exactly
                ' one such button.
                f.Controls.Find("btnExport", True).Cast(Of Button).Single().PerformClick()
                f.Close()
            End Sub}.Concat(replies).ToArray())
        Using a
            Using menu As New FrmExportSelectMenu
                menu.ShowDialog()
            End Using
        End Using
        Return a
    End Function

    ''' <summary>Reads an export file as the インポート button does.</summary>
    Private Shared Function ReadExport(ByVal file As String) As Object
        Dim obj As Object = Nothing
        ' The open dialog gets the path, and the assert stops the test if the file can't be read
        ' back.
        Using a As New Answers(file), d As New OpenFileDialog
            Assert.Equal(Gslsn08.Sys.FIOsn.FileSOResult.Success, Gslsn08.Sys.FIOsn.OpenFromBinaryFile(d, obj))
        End Using
        ' obj stays Nothing unless the call fills it; callers cast it to the save class of the
        ' kind they exported.
        Return obj
    End Function

    ''' <summary>Empties the databases, as on another machine.</summary>
    Private Shared Sub NewDatabases()
        ' Deleting the whole folder before Make leaves only what Make creates, so imported rows
        ' meet no earlier data unless a test seeds some.
        IO.Directory.Delete(Databases.Dir, True)
        Databases.Make()
    End Sub

    ''' <summary>Shows an import form while the replies answer it.</summary>
    Private Shared Function Import(ByVal form As Form, ByVal ParamArray replies() As Object) As Answers
        ' The form is disposed here though the caller made it, so each call needs a new form.
        Dim a As New Answers(replies)
        Using a
            Using form
                form.ShowDialog()
            End Using
        End Using
        Return a
    End Function

    ''' <summary>Clicks the check column of the given rows in the form's list.</summary>
    Private Shared Function Ticks(ByVal ParamArray rows() As Integer) As Action(Of Form)
        ' Rows are zero-based grid indexes; Ticks(1, 2) clicks the second and third rows of the
        ' first grid FindGrid meets.
        Return Sub(f)
                   Dim dgv As DataGridView = FindGrid(f)
                   For Each r As Integer In rows
                       Grid.Click(dgv, "clmCheck", r)
                   Next
               End Sub
    End Function

    Private Shared Function FindGrid(ByVal c As Control) As DataGridView
        ' Depth-first in Controls order, so the first grid found wins; Nothing comes back when the
        ' form has none.
        If TypeOf c Is DataGridView Then Return CType(c, DataGridView)
        For Each child As Control In c.Controls
            Dim found As DataGridView = FindGrid(child)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Shared Function Column(ByVal db As String, ByVal sql As String, ByVal name As String) As String()
        ' ToString turns a DBNull into an empty string, which is how the missing S of a first
        ' tower shows up below.
        Return Databases.Query(Databases.Dir & db, sql).Rows.Cast(Of DataRow).Select(Function(r) r(name).ToString()).ToArray()
    End Function

    <Fact>
    Public Sub WireRopesAreExportedAndImported()
        Using w As New WorkDir
            Databases.Make()
            For i As Integer = 1 To 3
                ' Row i gets No and 線種 i, 種別 Wi and 径 10 + i, so the three rows differ only in
                ' those columns.
                Databases.Execute(Databases.Dir & "Wire.mdb", "INSERT INTO WireData (No, 種別, 線種, 径, 上層素線径, 計算断面積, 切断荷重_SI, 切断荷重_CGS, 単位重量) VALUES (?, ?, ?, ?, 1.2, 50.5, 70.5, 7.2, 0.45)",
                                  i, "W" & i, i, 10 + i)
            Next
            Dim file As String = IO.Path.Combine(w.Path, "w.pwme")
            ' Ticking the second and third rows exports W2 and W3, which the asserts below check
            ' after a fresh import.
            Assert.Equal({"選択項目のエクスポートが完了しました。"}, Export("ワイヤーロープ", file, Ticks(1, 2)).Messages)
            NewDatabases()
            Dim a As Answers = Import(New FrmImportWireRope(CType(ReadExport(file), ClsWireRopeSave)),
                                      Sub(f As FrmImportWireRope) f.btnImport.PerformClick(), DialogResult.Yes, DialogResult.OK)
            Assert.Equal("選択項目のインポートが完了しました。ワイヤ・ロープの「登録・変更」より確認してください。", a.Messages.Last())
            Assert.Equal({"W2", "W3"}, Column("Wire.mdb", "SELECT * FROM WireData ORDER BY Key", "種別"))
            ' 径 12 and 13 are 10 + 2 and 10 + 3, so the values come through the export file
            ' unchanged.
            Assert.Equal({"12", "13"}, Column("Wire.mdb", "SELECT * FROM WireData ORDER BY Key", "径"))
            Assert.Equal({"2", "3"}, Column("Wire.mdb", "SELECT * FROM WireData ORDER BY Key", "線種"))
        End Using
    End Sub

    <Fact>
    Public Sub EnsenLinesAreExportedAndImportedWithTheirTowers()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedEnsenLine("延A", "E1")
            Databases.SeedEnsenLine("延B", "E2")
            Dim file As String = IO.Path.Combine(w.Path, "e.peme")
            ' Both lines are ticked, so all six towers must arrive, three per line, each keeping
            ' its ControlCode.
            Assert.Equal({"選択項目のエクスポートが完了しました。"}, Export("延線施工", file, Ticks(0, 1)).Messages)
            NewDatabases()
            Dim a As Answers = Import(New FrmImportEnsen(CType(ReadExport(file), ClsEnsenSekouSave)),
                                      Sub(f As FrmImportEnsen) f.btnImport.PerformClick(), DialogResult.Yes, DialogResult.OK)
            Assert.Equal("選択項目のインポートが完了しました。延線施工の「登録・変更」より確認してください。", a.Messages.Last())
            Assert.Equal({"延A", "延B"}, Column("EnsenSekou.mdb", "SELECT * FROM Master ORDER BY LineName", "LineName"))
            Assert.Equal({"E1", "E2", "E3", "E1", "E2", "E3"}, Column("EnsenSekou.mdb", "SELECT * FROM EnsenSekou ORDER BY ControlCode, No", "TettouNo"))
            ' The first tower of E2 has no S and comes back empty, while the later towers keep
            ' 100.0 and 150.0.
            Assert.Equal({"", "100.0", "150.0"}, Column("EnsenSekou.mdb", "SELECT * FROM EnsenSekou WHERE ControlCode = 'E2' ORDER BY No", "S"))
        End Using
    End Sub

    <Fact>
    Public Sub KinsenLinesAreExportedAndImportedWithTheirTowers()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("緊A", "K1")
            Databases.SeedKinsenLine("緊B", "K2")
            Databases.SeedKinsenLine("緊C", "K3")
            Dim file As String = IO.Path.Combine(w.Path, "k.pkme")
            ' Ticking rows 0 and 2 takes 緊A and 緊C and leaves 緊B out.
            Assert.Equal({"選択項目のエクスポートが完了しました。"}, Export("緊線施工", file, Ticks(0, 2)).Messages)
            NewDatabases()
            Dim a As Answers = Import(New FrmImportKinsen(CType(ReadExport(file), ClsKinsenSekouSave)),
                                      Sub(f As FrmImportKinsen) f.btnImport.PerformClick(), DialogResult.Yes, DialogResult.OK)
            Assert.Equal("選択項目のインポートが完了しました。緊線施工の「登録・変更」より確認してください。", a.Messages.Last())
            Assert.Equal({"緊A", "緊C"}, Column("KinsenSekou.mdb", "SELECT * FROM Master ORDER BY LineName", "LineName"))
            ' Into an empty database 緊C keeps its code K3, so its towers are found under it.
            Assert.Equal({"T1", "T2", "T3"}, Column("KinsenSekou.mdb", "SELECT * FROM KinsenSekou WHERE ControlCode = 'K3' ORDER BY No", "TettouNo"))
            Assert.Equal({"11", "12", "13"}, Column("KinsenSekou.mdb", "SELECT * FROM KinsenSekou WHERE ControlCode = 'K3' ORDER BY No", "L1"))
            ' None of the unticked line's towers were written.
            Assert.Equal(0, Databases.Query(Databases.Dir & "KinsenSekou.mdb", "SELECT * FROM KinsenSekou WHERE ControlCode = 'K2'").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub PowerLinesAreExportedAndImported()
        Using w As New WorkDir
            Databases.Make()
            For i As Integer = 1 To 3
                ' Row i gets サイズ 100 × i and 張力_CGS 1000 × i; the other values are the same for
                ' all three.
                Databases.Execute(PowerLine, "INSERT INTO PowerLineData (No, 種別, サイズ, 弾性係数_CGS, 弾性係数_SI, 線膨張係数, 合計断面積, 直径, 重量, 張力_CGS, 張力_SI) VALUES (?, ?, ?, 1.5, 2.5, 0.0023, 100.5, 12.5, 0.9, ?, 35.5)",
                                  i, "ACSR", 100 * i, 1000 * i)
            Next
            Dim file As String = IO.Path.Combine(w.Path, "pl.ppme")
            Dim a As Answers = Export("電力線", file,
                Sub(f As Form)
                    ' Reached through the form's own field rather than FindGrid.
                    Dim dgv As DataGridView = CType(f, FrmExportPowerLine).dgvPowerLine
                    Grid.Click(dgv, "clmCheck", 0)
                    Grid.Click(dgv, "clmCheck", 2)
                End Sub)
            Assert.Equal({"選択項目のエクスポートが完了しました。"}, a.Messages)
            NewDatabases()
            Dim save As ClsPowerLineSave = CType(ReadExport(file), ClsPowerLineSave)
            Using b As New Answers(
                Sub(f As FrmImportPowerLine) f.btnImport.PerformClick(),
                DialogResult.Yes, DialogResult.OK)
                Using f As New FrmImportPowerLine(save)
                    f.ShowDialog()
                End Using
            End Using
            Dim rows As DataTable = Databases.Query(PowerLine, "SELECT * FROM PowerLineData ORDER BY Key")
            ' Rows 0 and 2 were ticked, so sizes 100 and 300 arrive in that order.
            Assert.Equal({"100", "300"}, rows.Rows.Cast(Of DataRow).Select(Function(r) r("サイズ").ToString()))
            Assert.Equal(35.5D, rows.Rows(1)("張力_SI"))
            ' The 300 row is row i = 3, so its 張力_CGS is 1000 × 3 = 3000.
            Assert.Equal(3000, rows.Rows(1)("張力_CGS"))
        End Using
    End Sub

    ''' <summary>The dark pixels in the middle of a row's check box, as the grid draws it.</summary>
    Private Shared Function TickPixels(ByVal dgv As DataGridView, ByVal row As Integer) As Integer
        ' Paints the grid as it is shown, so the count follows what is drawn rather than the
        ' cell's value.
        Using bmp As New Bitmap(dgv.Width, dgv.Height)
            dgv.DrawToBitmap(bmp, New Rectangle(Point.Empty, dgv.Size))
            ' The cell must be on screen: otherwise this rectangle is empty, the centre falls at
            ' the origin and GetPixel is asked for negative coordinates.
            Dim cell As Rectangle = dgv.GetCellDisplayRectangle(dgv.Columns("clmCheck").Index, row, False)
            Dim c As New Point(cell.X + cell.Width \ 2, cell.Y + cell.Height \ 2)
            ' Range(-3, 7) runs from -3 to 3, so this counts the pixels darker than half
            ' brightness in a 7 × 7 square around the centre, 0 to 49.
            Return Enumerable.Range(-3, 7).Sum(Function(x) Enumerable.Range(-3, 7).Count(Function(y) bmp.GetPixel(c.X + x, c.Y + y).GetBrightness() < 0.5))
        End Using
    End Function

    <Fact>
    Public Sub TickedRowsShowATick()
        Using w As New WorkDir
            Databases.Make()
            Databases.Execute(PowerLine, "INSERT INTO PowerLineData (種別) VALUES ('A'), ('B')")
            Dim pixels() As Integer = Nothing
            Import(New FrmExportPowerLine,
                Sub(f As FrmExportPowerLine)
                    ' Only row 1 is ticked; row 0 must draw no dark pixel at the centre and row 1
                    ' at least one.
                    Grid.Click(f.dgvPowerLine, "clmCheck", 1)
                    pixels = {TickPixels(f.dgvPowerLine, 0), TickPixels(f.dgvPowerLine, 1)}
                    f.btnClose.PerformClick()
                End Sub)
            Assert.Equal(0, pixels(0))
            Assert.NotEqual(0, pixels(1))
        End Using
    End Sub

    <Fact>
    Public Sub RegisteredRowsAreMarkedAndNewOnesGetTheNextKeys()
        Using w As New WorkDir
            Databases.Make()
            ' Only 種別 and サイズ vary; every other column is 1.
            Dim insert As String = "INSERT INTO PowerLineData (種別, サイズ, 弾性係数_CGS, 弾性係数_SI, 線膨張係数, 合計断面積, 直径, 重量, 張力_CGS, 張力_SI) VALUES (?, ?, 1, 1, 1, 1, 1, 1, 1, 1)"
            Databases.Execute(PowerLine, insert, "ACSR", 100)
            Databases.Execute(PowerLine, insert, "ACSR", 200)
            Dim file As String = IO.Path.Combine(w.Path, "pl.ppme")
            Assert.Equal({"エクスポートする電力線を選択してください。", "選択項目のエクスポートが完了しました。"},
                         Export("電力線", Sub(f)
                                           ' Clicked with nothing ticked, which gives the first
                                           ' message and takes the first OK; then the rows are
                                           ' ticked and Export's own click saves to file.
                                           CType(f, FrmExportPowerLine).btnExport.PerformClick()
                                           Ticks(0, 1)(f)
                                       End Sub, DialogResult.OK, file, DialogResult.OK).Messages)
            NewDatabases()
            ' These three take Keys 1 to 3, and the second one is the same ACSR/200 that the file
            ' holds.
            Databases.Execute(PowerLine, insert, "HDCC", 5)
            Databases.Execute(PowerLine, insert, "ACSR", 200)
            Databases.Execute(PowerLine, insert, "ACSR10", 0)
            Dim bikou() As String = Nothing
            Dim a As Answers = Import(New FrmImportPowerLine(CType(ReadExport(file), ClsPowerLineSave)),
                Sub(f As FrmImportPowerLine)
                    ' Each entry is CheckImport followed by Bikou: the ACSR/100 row is ticked, the
                    ' ACSR/200 row is unticked and marked as registered.
                    bikou = f.dsDataMainte.PowerLineImportData.Rows.Cast(Of dsDataMainte.PowerLineImportDataRow)().Select(Function(r) r.CheckImport & r.Bikou).ToArray()
                    ' Clicking the registered row gives the already-registered message instead of
                    ' ticking it; clicking row 0 unticks it, so the first import finds nothing
                    ' selected.
                    Grid.Click(f.dgvPowerLine, "clmCheck", 1)
                    Grid.Click(f.dgvPowerLine, "clmCheck", 0)
                    f.btnImport.PerformClick()
                    ' With row 0 ticked again, the import asks (Yes) and completes (OK).
                    Grid.Click(f.dgvPowerLine, "clmCheck", 0)
                    f.btnImport.PerformClick()
                End Sub,
                DialogResult.OK, DialogResult.OK, DialogResult.Yes, DialogResult.OK)
            Assert.Equal({"1", "0登録済みデータ"}, bikou)
            Assert.Equal({"この項目は既に登録されています。", "インポート項目が選択されていません。項目を選択してください。",
                          "選択項目を既存データにインポートします。よろしいですか？", "選択項目のインポートが完了しました。電力線の「登録・変更」より確認してください。"}, a.Messages)
            ' The imported ACSR/100 row gets Key 4, after the three existing rows, and ACSR/200 is
            ' not added a second time.
            Assert.Equal({"1HDCC/5", "2ACSR/200", "3ACSR10/0", "4ACSR/100"}, Databases.Query(PowerLine, "SELECT * FROM PowerLineData ORDER BY Key").Rows.Cast(Of DataRow).Select(Function(r) r("Key").ToString() & r("種別").ToString() & "/" & r("サイズ").ToString()))
        End Using
    End Sub

    <Fact>
    Public Sub LinesSharingACodeGetANewOneAndRegisteredNamesAreRenamed()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("緊A", "K1")
            Databases.SeedKinsenLine("緊B", "K2")
            Dim file As String = IO.Path.Combine(w.Path, "k.pkme")
            Export("緊線施工", file, Ticks(0, 1))
            NewDatabases()
            ' 緊X shares the code K1 of the exported 緊A; 緊B keeps its name but has another code.
            Databases.SeedKinsenLine("緊X", "K1")
            Databases.SeedKinsenLine("緊B", "K9")
            Dim marks() As String = Nothing
            Dim a As Answers = Import(New FrmImportKinsen(CType(ReadExport(file), ClsKinsenSekouSave)),
                Sub(f As FrmImportKinsen)
                    ' Entries are LineName, CheckImport and Bikou: 緊A is ticked despite its code
                    ' clash, 緊B unticked because its name is registered.
                    marks = f.dsDataMainte.KinsenSekouMasterImport.Rows.Cast(Of dsDataMainte.KinsenSekouMasterImportRow)().Select(Function(r) r.LineName & r.CheckImport & r.Bikou).ToArray()
                    ' Row 1 is 緊B; tsmEdit opens the edit form that the second handler answers.
                    f.dgvKinsenLine.CurrentCell = f.dgvKinsenLine(1, 1)
                    f.tsmEdit.PerformClick()
                    f.btnImport.PerformClick()
                End Sub,
                Sub(edit As FrmImportKinsenEdit)
                    ' 31 full-width characters count as 62 of the 60 half-width ones the first
                    ' message allows.
                    edit.txtLineName.Text = New String("線"c, 31)
                    edit.btnOK.PerformClick()
                    ' A name already registered gives the second message; 緊B2 is then accepted.
                    edit.txtLineName.Text = "緊X"
                    edit.btnOK.PerformClick()
                    edit.txtLineName.Text = "緊B2"
                    edit.btnOK.PerformClick()
                End Sub,
                DialogResult.OK, DialogResult.OK, DialogResult.Yes, DialogResult.OK)
            Assert.Equal({"緊A1", "緊B0登録済みデータ"}, marks)
            Assert.Equal({"半角60文字以内で入力してください。", "登録済みのデータと重複しています。" & Environment.NewLine & "別の線路名を付けてください。",
                          "選択項目を既存データにインポートします。よろしいですか？", "選択項目のインポートが完了しました。緊線施工の「登録・変更」より確認してください。"}, a.Messages)
            Dim master As DataTable = Databases.Query(Databases.Dir & "KinsenSekou.mdb", "SELECT * FROM Master ORDER BY Key")
            ' In Key order the two existing lines come first, then 緊A and the renamed 緊B2.
            Assert.Equal({"緊X", "緊B", "緊A", "緊B2"}, master.Rows.Cast(Of DataRow).Select(Function(r) r("LineName").ToString()))
            Dim newCode As String = master.Rows(2)("ControlCode").ToString()
            ' 緊A had to leave K1, which 緊X holds, and its towers move to the new code with it.
            Assert.NotEqual("K1", newCode)
            ' 緊B2 keeps K2, which nothing in the target used.
            Assert.Equal("K2", master.Rows(3)("ControlCode"))
            Assert.Equal({"T1", "T2", "T3"}, Column("KinsenSekou.mdb", "SELECT * FROM KinsenSekou WHERE ControlCode = '" & newCode & "' ORDER BY No", "TettouNo"))
            ' K1 still has only 緊X's three towers; 緊A's were not added under the old code.
            Assert.Equal(3, Databases.Query(Databases.Dir & "KinsenSekou.mdb", "SELECT * FROM KinsenSekou WHERE ControlCode = 'K1'").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ImportFailingOnTheTowersCanBeRetried()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("緊A", "K1")
            Databases.SeedEnsenLine("延A", "E1")
            Dim kFile As String = IO.Path.Combine(w.Path, "k.pkme")
            Dim eFile As String = IO.Path.Combine(w.Path, "e.peme")
            Export("緊線施工", kFile, Ticks(0))
            Export("延線施工", eFile, Ticks(0))
            NewDatabases()
            '鉄塔の書き込みが一度だけ断られる
            Dim retry As Func(Of String, Action(Of Form)) =
                Function(db) Sub(f)
                                 ' The tower table has the same name as its file: KinsenSekou or
                                 ' EnsenSekou.
                                 Dim table As String = IO.Path.GetFileNameWithoutExtension(db)
                                 ' The trigger aborts every insert into the tower table while it
                                 ' exists, so the first import fails on the towers.
                                 Databases.Execute(Databases.Dir & db, "CREATE TRIGGER Refuse BEFORE INSERT ON " & table & " BEGIN SELECT RAISE(ABORT, 'refused'); END")
                                 f.Controls.Find("btnImport", True).Cast(Of Button).Single().PerformClick()
                                 Databases.Execute(Databases.Dir & db, "DROP TRIGGER Refuse")
                                 ' The retry with the trigger gone must succeed; the replies are
                                 ' Yes and OK for each of the two attempts.
                                 f.Controls.Find("btnImport", True).Cast(Of Button).Single().PerformClick()
                                 f.Close()
                             End Sub
            Dim k As Answers = Import(New FrmImportKinsen(CType(ReadExport(kFile), ClsKinsenSekouSave)), retry("KinsenSekou.mdb"),
                                      DialogResult.Yes, DialogResult.OK, DialogResult.Yes, DialogResult.OK)
            Dim e As Answers = Import(New FrmImportEnsen(CType(ReadExport(eFile), ClsEnsenSekouSave)), retry("EnsenSekou.mdb"),
                                      DialogResult.Yes, DialogResult.OK, DialogResult.Yes, DialogResult.OK)
            Assert.Equal("選択項目のインポートが完了しました。緊線施工の「登録・変更」より確認してください。", k.Messages.Last())
            Assert.Equal("選択項目のインポートが完了しました。延線施工の「登録・変更」より確認してください。", e.Messages.Last())
            ' Exactly one line and three towers after two attempts, so the two attempts together
            ' wrote the line and its towers only once.
            Assert.Equal({"緊A"}, Column("KinsenSekou.mdb", "SELECT * FROM Master", "LineName"))
            Assert.Equal({"T1", "T2", "T3"}, Column("KinsenSekou.mdb", "SELECT * FROM KinsenSekou ORDER BY No", "TettouNo"))
            Assert.Equal({"延A"}, Column("EnsenSekou.mdb", "SELECT * FROM Master", "LineName"))
            Assert.Equal({"E1", "E2", "E3"}, Column("EnsenSekou.mdb", "SELECT * FROM EnsenSekou ORDER BY No", "TettouNo"))
        End Using
    End Sub

    <Fact>
    Public Sub ALineWhoseNameIsRegisteredIsNotTickedThoughItsCodeMatchesAnotherLine()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("緊A", "K1")
            Databases.SeedEnsenLine("延A", "E1")
            Dim kFile As String = IO.Path.Combine(w.Path, "k.pkme")
            Dim eFile As String = IO.Path.Combine(w.Path, "e.peme")
            Export("緊線施工", kFile, Ticks(0))
            Export("延線施工", eFile, Ticks(0))
            NewDatabases()
            ' Each target holds one line with the exported code under another name and one with
            ' the exported name under another code.
            Databases.SeedKinsenLine("緊X", "K1")
            Databases.SeedKinsenLine("緊A", "K7")
            Databases.SeedEnsenLine("延X", "E1")
            Databases.SeedEnsenLine("延A", "E7")
            Dim marks As New List(Of String)
            Import(New FrmImportKinsen(CType(ReadExport(kFile), ClsKinsenSekouSave)),
                   Sub(f As FrmImportKinsen)
                       marks.AddRange(f.dsDataMainte.KinsenSekouMasterImport.Rows.Cast(Of dsDataMainte.KinsenSekouMasterImportRow)().Select(Function(r) r.LineName & r.CheckImport & r.Bikou))
                       f.Close()
                   End Sub)
            Import(New FrmImportEnsen(CType(ReadExport(eFile), ClsEnsenSekouSave)),
                   Sub(f As FrmImportEnsen)
                       marks.AddRange(f.dsDataMainte.EnsenSekouMasterImport.Rows.Cast(Of dsDataMainte.EnsenSekouMasterImportRow)().Select(Function(r) r.LineName & r.CheckImport & r.Bikou))
                       f.Close()
                   End Sub)
            ' The name match wins: each exported line is left unticked and marked registered,
            ' though its code also clashes.
            Assert.Equal({"緊A0登録済みデータ", "延A0登録済みデータ"}, marks)
        End Using
    End Sub

    <Fact>
    Public Sub ExportedLineIsViewedWithItsTowers()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("緊A", "K1")
            Dim towers() As String = Nothing
            Export("緊線施工",
                   Sub(f)
                       Dim ex As FrmExportKinsen = CType(f, FrmExportKinsen)
                       ' Row 0 is the seeded 緊A; tsmLineView opens the view that the next handler
                       ' reads.
                       ex.dgvKinsenLine.CurrentCell = ex.dgvKinsenLine(1, 0)
                       ex.tsmLineView.PerformClick()
                   End Sub,
                   Sub(view As FrmKinsenLineView)
                       ' Read from the bound rows rather than the cells, so column layout and
                       ' formatting don't matter.
                       towers = view.dgvTettou.Rows.Cast(Of DataGridViewRow).Select(Function(r) CType(r.DataBoundItem, DataRowView)("TettouNo").ToString()).ToArray()
                       view.Close()
                   End Sub,
                   DialogResult.OK)
            Assert.Equal({"T1", "T2", "T3"}, towers)
        End Using
    End Sub

    <Fact>
    Public Sub EnsenLineIsViewedAndItsLastSpanStaysSelected()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedEnsenLine("延A", "E1")
            Dim seen As String = Nothing
            Export("延線施工",
                   Sub(f)
                       Dim ex As FrmExportEnsen = CType(f, FrmExportEnsen)
                       ex.dgvEnsenLine.CurrentCell = ex.dgvEnsenLine(1, 0)
                       ex.tsmLineView.PerformClick()
                   End Sub,
                   Sub(view As FrmEnsenLineView)
                       ' Keeps the current column and moves to the third span row.
                       view.dgvJyuudan.CurrentCell = view.dgvJyuudan(view.dgvJyuudan.CurrentCell.ColumnIndex, 2)
                       seen = view.bsEnsenSekouTettou.Position & "," & view.bsEnsenSekouJyuudan.Position
                       view.Close()
                   End Sub,
                   DialogResult.OK)
            ' Positions after the move: the tower list at 1 and the span list still at 2.
            Assert.Equal("1,2", seen)
        End Using
    End Sub

    <Fact>
    Public Sub SelectMenuListsTheKindsWhoseDatabaseExists()
        Using w As New WorkDir
            Databases.Make()
            IO.File.Delete(Databases.Dir & "Wire.mdb")
            IO.File.Delete(Databases.Dir & "EnsenSekou.mdb")
            Using menu As New FrmExportSelectMenu
                ' With Wire.mdb and EnsenSekou.mdb gone, only the two kinds whose files remain are
                ' listed.
                Assert.Equal({"電力線", "緊線施工"}, menu.lbxExportSelect.Items.Cast(Of String))
                Assert.True(menu.btnSelect.Enabled)
            End Using
            IO.Directory.Delete(Databases.Dir, True)
            Using menu As New FrmExportSelectMenu
                ' With no database folder the list is empty and selecting is disabled.
                Assert.Empty(menu.lbxExportSelect.Items)
                Assert.False(menu.btnSelect.Enabled)
            End Using
        End Using
    End Sub

End Class
