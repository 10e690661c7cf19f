Imports PritaNex
Imports Xunit

''' <summary>The 緊線施工 jobs, run from FrmKinsenTop as a user runs them.</summary>
Public Class KinsenTests

    ''' <summary>
    ''' This is a Const, so Databases.Dir must itself be a constant.
    ''' </summary>
    Private Const Kinsen As String = Databases.Dir & "KinsenSekou.mdb"

    Private Shared Function Towers(ByVal name As String) As DataTable
        ' Selects a line's tower rows through Master by line name, ordered by No. A name with no
        ' Master row gives an empty table.
        Return Databases.Query(Kinsen, "SELECT k.* FROM KinsenSekou k JOIN Master m ON m.ControlCode = k.ControlCode WHERE m.LineName = '" & name & "' ORDER BY k.No")
    End Function

    Private Shared Function Column(ByVal dt As DataTable, ByVal name As String) As String()
        ' DBNull values come out as "" through ToString, which is why the first row's S reads
        ' empty.
        Return dt.Rows.Cast(Of DataRow).Select(Function(r) r(name).ToString()).ToArray()
    End Function

    Private Shared Function Listed(ByVal top As FrmKinsenTop) As String()
        ' GetItemText returns the text the list box displays for each item, so the result is the
        ' line names as listed.
        Return top.lbxLineName.Items.Cast(Of Object).Select(Function(i) top.lbxLineName.GetItemText(i)).ToArray()
    End Function

    'The grid's visible columns in the order they are shown
    Private Shared Function Order(ByVal dgv As DataGridView) As String()
        ' Hidden columns are left out and the rest are sorted by DisplayIndex, giving the header
        ' order a user sees rather than the declared column order.
        Return dgv.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.HeaderText).ToArray()
    End Function

    ''' <summary>Shows FrmKinsenTop while the replies answer what it opens.</summary>
    Private Shared Function RunTop(ByVal ParamArray replies() As Object) As Answers
        ' Built before FrmKinsenTop is shown and returned after disposal, so callers read Messages
        ' once every form has closed.
        Dim a As New Answers(replies)
        Using a
            Using top As New FrmKinsenTop
                top.ShowDialog()
            End Using
        End Using
        Return a
    End Function

    <Fact>
    Public Sub NewLineIsSaved()
        Using w As New WorkDir
            Databases.Make()
            Dim names() As String = Nothing
            Dim a As Answers = RunTop(
                Sub(top As FrmKinsenTop)
                    top.btnNewEntry.PerformClick()
                    ' The names, read after the click returns, already include the newly saved 線A.
                    names = Listed(top)
                    top.btnClose.PerformClick()
                End Sub,
                Sub(dlg As DlgInput)
                    ' Asks for 3 towers, so the tower grid opens with three rows.
                    dlg.txtInputValue.Text = "3"
                    dlg.btnOk.PerformClick()
                End Sub,
                Sub(main As FrmKinsenMain)
                    main.txtLineName.Text = "線A"
                    ' Typed as a full-width digit, but the table stores "1".
                    Grid.Type(main.dgvTettou, "鉄塔番号", 0, "１")
                    Grid.Type(main.dgvTettou, "鉄塔番号", 1, "2")
                    Grid.Type(main.dgvTettou, "鉄塔番号", 2, "3A")
                    ' 12.34 has two decimals, so it brings the first message and is cut to 12.3.
                    Grid.Type(main.dgvTettou, "L1(ｍ)", 0, "12.34")
                    Grid.Type(main.dgvTettou, "L2(ｍ)", 0, "5")
                    ' The spans grid is filled only after btnDecide.
                    main.btnDecide.PerformClick()
                    Grid.Type(main.dgvJyuudan, "S(ｍ)", 1, "100")
                    Grid.Type(main.dgvJyuudan, "S(ｍ)", 2, "150.5")
                    Grid.Type(main.dgvJyuudan, "H(ｍ)", 2, "-5")
                    main.btnEntry.PerformClick()
                    main.btnClose.PerformClick()
                End Sub,
                DialogResult.OK, DialogResult.Yes, DialogResult.OK)
            Assert.Equal({"小数点以下は1桁までです。" & Environment.NewLine & "小数点【第2位】以下は切り捨てられます。", "保存処理を行いますか？", "保存が完了しました。"}, a.Messages)
            Assert.Equal({"線A"}, names)
            Dim rows As DataTable = Towers("線A")
            Assert.Equal({"1", "2", "3A"}, Column(rows, "TettouNo"))
            Assert.Equal({"12.3", "0", "0"}, Column(rows, "L1"))
            ' L5 is 17.3, the sum of L1 12.3 and L2 5. Towers with nothing typed get 0.
            Assert.Equal({"17.3", "0", "0"}, Column(rows, "L5"))
            ' Each span joins the previous tower's number to its own with "～", so row 2 gives
            ' "1～2". The first row has no previous tower.
            Assert.Equal({"～", "1～2", "2～3A"}, Column(rows, "NoToNo"))
            Assert.Equal({"", "100.0", "150.5"}, Column(rows, "S"))
            ' H is written with one decimal even when typed as "-5", and an untyped H is "0.0".
            Assert.Equal({"0.0", "0.0", "-5.0"}, Column(rows, "H"))
        End Using
    End Sub

    <Fact>
    Public Sub LineReopensWithItsValuesAndIsChanged()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("線A", "C1")
            Databases.SeedKinsenLine("線B", "C2")
            Dim shown() As String = Nothing
            Dim names() As String = Nothing
            Dim opened() As String = Nothing
            Dim saved() As String = Nothing
            RunTop(
                Sub(top As FrmKinsenTop)
                    ' Index 1 opens 線B, the second seeded line.
                    top.lbxLineName.SelectedIndex = 1
                    top.btnChange.PerformClick()
                    names = Listed(top)
                    top.btnClose.PerformClick()
                End Sub,
                Sub(main As FrmKinsenMain)
                    ' The shown values come from the seed: row 2 holds T3, L1 13 and the span
                    ' T2～T3 with S 300.0, while ＊ and ＃ show text for their stored values.
                    shown = {main.txtLineName.Text, main.dgvTettou("鉄塔番号", 2).Value.ToString(), main.dgvTettou("L1(ｍ)", 2).Value.ToString(),
                             main.dgvJyuudan("鉄塔～鉄塔", 2).Value.ToString(), main.dgvJyuudan("S(ｍ)", 2).Value.ToString(),
                             main.dgvTettou("＊", 2).FormattedValue.ToString(), main.dgvTettou("＃", 2).FormattedValue.ToString()}
                    main.txtLineName.Text = "線C"
                    ' The line rename and the renumbering of tower 3 to T9 both land in the same
                    ' save.
                    Grid.Type(main.dgvTettou, "鉄塔番号", 2, "T9")
                    Grid.Type(main.dgvTettou, "L1(ｍ)", 0, "20")
                    main.btnDecide.PerformClick()
                    Grid.Type(main.dgvJyuudan, "S(ｍ)", 1, "250")
                    ' The column order is taken before and after the save, and the two must match.
                    opened = Order(main.dgvTettou)
                    main.btnEntry.PerformClick()
                    saved = Order(main.dgvTettou)
                    main.btnClose.PerformClick()
                End Sub,
                DialogResult.Yes, DialogResult.OK)
            Assert.Equal({"線B", "T3", "13", "T2～T3", "300.0", "耐張", "―"}, shown)
            ' 線B is replaced by 線C in the list, not added beside it.
            Assert.Equal({"線A", "線C"}, names)
            Assert.Equal(opened, saved)
            Dim rows As DataTable = Towers("線C")
            Assert.Equal({"T1", "T2", "T9"}, Column(rows, "TettouNo"))
            ' Only row 0's L1 changed; rows 1 and 2 keep their seeded 12 and 13.
            Assert.Equal({"20", "12", "13"}, Column(rows, "L1"))
            ' The last row's span follows the new tower number and becomes T2～T9.
            Assert.Equal({"", "T1～T2", "T2～T9"}, Column(rows, "NoToNo"))
            Assert.Equal({"", "250.0", "300.0"}, Column(rows, "S"))
            ' 線A keeps its own towers, so the save touched only the opened line.
            Assert.Equal({"T1", "T2", "T3"}, Column(Towers("線A"), "TettouNo"))
        End Using
    End Sub

    <Fact>
    Public Sub GridsStandUnderTheirLabelRows()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("線A", "C1")
            Dim lefts() As Integer = Nothing
            RunTop(
                Opens(0),
                Sub(main As FrmKinsenMain)
                    ' Each grid's Left must match the Left of the label panel above it: tlpClmName
                    ' for towers and TableLayoutPanel2 for spans.
                    lefts = {main.dgvTettou.Left, main.tlpClmName.Left, main.dgvJyuudan.Left, main.TableLayoutPanel2.Left}
                    main.btnClose.PerformClick()
                End Sub)
            Assert.Equal(lefts(1), lefts(0))
            Assert.Equal(lefts(3), lefts(2))
        End Using
    End Sub

    <Fact>
    Public Sub LineIsDeleted()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("線A", "C1")
            Databases.SeedKinsenLine("線B", "C2")
            Dim names() As String = Nothing
            Dim a As Answers = RunTop(
                Sub(top As FrmKinsenTop)
                    ' Selects 線A, the first seeded line.
                    top.lbxLineName.SelectedIndex = 0
                    top.btnRemove.PerformClick()
                    names = Listed(top)
                    top.btnClose.PerformClick()
                End Sub,
                DialogResult.Yes, DialogResult.OK)
            Assert.Equal({"線路データ【線A】を削除してもよろしいですか？", "線路データ【線A】を削除しました。"}, a.Messages)
            Assert.Equal({"線B"}, names)
            Assert.Equal(0, Towers("線A").Rows.Count)
            ' Also checked by ControlCode, so no tower rows of C1 are left behind.
            Assert.Equal(0, Databases.Query(Kinsen, "SELECT * FROM KinsenSekou WHERE ControlCode = 'C1'").Rows.Count)
            ' 線B keeps all three of its seeded towers.
            Assert.Equal(3, Towers("線B").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub UnsavedEditsAreUndoneAndTheFigureIsShown()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("線A", "C1")
            Dim edited As String = Nothing
            Dim undone As String = Nothing
            Dim figure As Image = Nothing
            RunTop(
                Opens(0),
                Sub(main As FrmKinsenMain)
                    Grid.Type(main.dgvTettou, "鉄塔番号", 1, "T7")
                    ' The span of row 2 follows the edited tower at once, before any save.
                    edited = main.dgvJyuudan("鉄塔～鉄塔", 2).Value.ToString()
                    ' The reset puts the seeded number T2 back in row 1.
                    main.btnDgvReset.PerformClick()
                    undone = main.dgvTettou("鉄塔番号", 1).Value.ToString()
                    ' This action does not close FrmKinsenMain; the figure dialog's reply closes
                    ' it through the dialog's Owner.
                    main.btnJyoukenZu01.PerformClick()
                End Sub,
                DialogResult.Yes, DialogResult.OK,
                Sub(dlg As DlgTettouJyoukenZu)
                    figure = dlg.PictureBox1.Image
                    Dim main As FrmKinsenMain = CType(dlg.Owner, FrmKinsenMain)
                    dlg.btnClose.PerformClick()
                    main.btnClose.PerformClick()
                End Sub)
            Assert.Equal("T7～T3", edited)
            Assert.Equal("T2", undone)
            Assert.NotNull(figure)
        End Using
    End Sub

    <Fact>
    Public Sub ReportIsPreviewedAndSavedAsPdf()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("線A", "C1")
            Dim pdf As String = IO.Path.Combine(w.Path, "report.pdf")
            Dim preview As String = Nothing
            RunTop(
                Opens(0),
                Sub(main As FrmKinsenMain)
                    main.btnPrint.PerformClick()
                    main.btnClose.PerformClick()
                End Sub,
                DialogResult.Yes,
                Sub(report As FrmReport)
                    ' Collects the text of every item on every preview page into one string.
                    preview = String.Join(" ", report.Viewer1.Document.Pages.SelectMany(Function(p) p.Items).Select(Function(i) i.Text))
                    Dim strip As ToolStrip = report.Viewer1.Controls.OfType(Of ToolStrip)().Single()
                    ' The PDF button is found by its text on the viewer's single ToolStrip. The
                    ' pdf path and OK in the replies answer what saving asks.
                    strip.Items.Cast(Of ToolStripItem)().Single(Function(b) b.Text = "PDFの保存").PerformClick()
                    report.Close()
                End Sub,
                pdf, DialogResult.OK)
            Assert.Contains("線A", preview)
            Assert.Contains("T2～T3", preview)
            Dim text As String = PdfText(pdf)
            ' The PDF must contain the title, the line name, the tower count "3基", the first and
            ' last towers, a length, a span, its S and a signed H.
            For Each value As String In {"緊線施工データ", "線A", "3基", "T1", "T3", "12.0", "T2～T3", "300.0", "+0.0"}
                Assert.Contains(value, text)
            Next
        End Using
    End Sub

    ''' <summary>What a user does on FrmKinsenTop to open the line listed at the index, and then to close.</summary>
    Private Shared Function Opens(ByVal index As Integer) As Action(Of FrmKinsenTop)
        Return Sub(top)
                   ' Each main action used with Opens ends by closing FrmKinsenMain, either
                   ' directly or through the figure dialog.
                   top.lbxLineName.SelectedIndex = index
                   top.btnChange.PerformClick()
                   top.btnClose.PerformClick()
               End Sub
    End Function

    ''' <summary>Opens a new line of the given tower count and runs the action on it.</summary>
    Private Shared Function NewLine(ByVal count As String, ByVal edit As Action(Of FrmKinsenMain), ByVal ParamArray replies() As Object) As Answers
        ' CObj makes the array an Object array, so the typed lambdas and the extra replies can
        ' join it. The main reply wraps edit so that it has a typed parameter.
        Return RunTop({CObj(Sub(top As FrmKinsenTop)
                                top.btnNewEntry.PerformClick()
                                top.btnClose.PerformClick()
                            End Sub),
                       Sub(dlg As DlgInput)
                           dlg.txtInputValue.Text = count
                           dlg.btnOk.PerformClick()
                       End Sub,
                       Sub(main As FrmKinsenMain) edit(main)}.Concat(replies).ToArray())
    End Function

    <Fact>
    Public Sub TowerCountIsAskedWithinItsRange()
        Using w As New WorkDir
            Databases.Make()
            Dim a As Answers = RunTop(
                Sub(top As FrmKinsenTop)
                    top.btnNewEntry.PerformClick()
                    top.btnClose.PerformClick()
                End Sub,
                Sub(dlg As DlgInput)
                    ' The first OK with nothing entered asks for a count, and then 1 and 1000 both
                    ' fall outside 2 to 999.
                    dlg.btnOk.PerformClick()
                    dlg.txtInputValue.Text = "1"
                    dlg.btnOk.PerformClick()
                    dlg.txtInputValue.Text = "1000"
                    dlg.btnOk.PerformClick()
                    ' The first cancel is answered No and the dialog stays open; the second is
                    ' answered Yes, and the new line is dropped.
                    dlg.btnCancel.PerformClick()
                    dlg.btnCancel.PerformClick()
                End Sub,
                DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.No, DialogResult.Yes)
            Assert.Equal({"鉄塔数を入力してください。", "入力値が範囲外です。範囲:2～999", "入力値が範囲外です。範囲:2～999",
                          "新規登録を中止してもよろしいですか？", "新規登録を中止してもよろしいですか？"}, a.Messages)
            ' Master stays empty because the new line was dropped.
            Assert.Equal(0, Databases.Query(Kinsen, "SELECT * FROM Master").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SaveChecksTheLineBeforeWriting()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("線B", "C2")
            Dim a As Answers = NewLine("3",
                Sub(main As FrmKinsenMain)
                    main.txtLineName.Text = New String("線"c, 31)
                    ' ValidateChildren alone brings the length message for 31 full-width
                    ' characters, without any button click.
                    main.ValidateChildren()
                    main.txtLineName.Text = ""
                    ' Each entry click here fails one check in turn: the empty name, the name 線B
                    ' that is already saved, and the unset tower number of row 1.
                    main.btnEntry.PerformClick()
                    main.txtLineName.Text = "線B"
                    main.btnEntry.PerformClick()
                    main.txtLineName.Text = "線A"
                    main.btnEntry.PerformClick()
                    For i As Integer = 0 To 2
                        Grid.Type(main.dgvTettou, "鉄塔番号", i, "N" & i)
                    Next
                    ' θ on row 2 makes the save ask for a curve direction in ＃. Once R is set, the
                    ' empty S of span row 2 is what stops the save.
                    Grid.Type(main.dgvTettou, "θ(°)", 1, "10")
                    main.btnEntry.PerformClick()
                    Grid.Type(main.dgvTettou, "＃", 1, "R")
                    main.btnEntry.PerformClick()
                    ' The first close is answered No and the form stays open; the second is
                    ' answered Yes.
                    main.btnClose.PerformClick()
                    main.btnClose.PerformClick()
                End Sub,
                DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.No, DialogResult.Yes)
            Assert.Equal({"半角60文字以内で入力してください。", "線路名が未入力です。線路名を入力してください。",
                          "入力されている線路名は既に保存されています。" & Environment.NewLine & "異なる線路名を入力してください。",
                          "【1行目】の鉄塔番号が未入力です。",
                          "【2行目】のカーブ方向が未選択です。",
                          "縦断条件の【2行目の「S(ｍ)」】に未入力の項目が存在します。",
                          "現在の内容は編集後、保存されていません。" & Environment.NewLine & "このまま終了してもよろしいですか？",
                          "現在の内容は編集後、保存されていません。" & Environment.NewLine & "このまま終了してもよろしいですか？"}, a.Messages)
            ' No save got through, so nothing of 線A is stored.
            Assert.Equal(0, Towers("線A").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub CellsKeepTheirRangesAndLockWeightsOfSuspensionTowers()
        Using w As New WorkDir
            Databases.Make()
            Dim cells() As Object = Nothing
            Dim modes() As Boolean = Nothing
            Dim a As Answers = NewLine("2",
                Sub(main As FrmKinsenMain)
                    Grid.Type(main.dgvTettou, "鉄塔番号", 0, "1")
                    Grid.Type(main.dgvTettou, "鉄塔番号", 1, "2")
                    ' 40.1 is above the L1 range of 0.0 to 40.0, so it brings the first message
                    ' and the cell ends at 0.
                    Grid.Type(main.dgvTettou, "L1(ｍ)", 0, "40.1")
                    Grid.Type(main.dgvTettou, "e(ｍ)", 0, "-9")
                    Grid.Type(main.dgvTettou, "I1(kg)", 1, "700")
                    ' Setting ＊ to 懸垂 on row 1 clears its I1 of 700 to 0 and makes that cell
                    ' read-only.
                    Grid.Type(main.dgvTettou, "＊", 1, "懸垂")
                    main.btnDecide.PerformClick()
                    ' 9.9 is below the S range of 10.0 to 2000.0, so S stays empty, while the H of
                    ' -500 is kept.
                    Grid.Type(main.dgvJyuudan, "S(ｍ)", 1, "9.9")
                    Grid.Type(main.dgvJyuudan, "H(ｍ)", 1, "-500")
                    cells = {main.dgvTettou("L1(ｍ)", 0).Value, main.dgvTettou("e(ｍ)", 0).Value, main.dgvTettou("I1(kg)", 1).Value,
                             main.dgvTettou("I1(kg)", 1).ReadOnly, main.dgvJyuudan("S(ｍ)", 1).Value, main.dgvJyuudan("H(ｍ)", 1).Value}
                    main.btnTettouTwSet.PerformClick()
                    ' After btnTettouTwSet, only Panel1 of spcEnsen is enabled.
                    modes = {main.spcEnsen.Panel1.Enabled, main.spcEnsen.Panel2.Enabled}
                    main.btnClose.PerformClick()
                End Sub,
                DialogResult.OK, DialogResult.OK, DialogResult.Yes)
            Assert.Equal({"入力値が範囲外です。範囲:0.0～40.0", "入力値が範囲外です。範囲:10.0～2000.0",
                          "現在の内容は編集後、保存されていません。" & Environment.NewLine & "このまま終了してもよろしいですか？"}, a.Messages)
            ' Tower cells hold Decimal values while span cells hold text, so the expected array
            ' mixes 0D with strings.
            Assert.Equal({CObj(0D), -9D, 0D, True, "", "-500.0"}, cells)
            Assert.Equal({True, False}, modes)
        End Using
    End Sub

    <Fact>
    Public Sub TowerCountStaysBetweenTwoAndTheLimit()
        Using w As New WorkDir
            Databases.Make()
            Dim a As Answers = NewLine("2",
                Sub(main As FrmKinsenMain)
                    ' Deleting a tower from a two-tower line is refused with a message.
                    main.btnRowDelete.PerformClick()
                    main.btnClose.PerformClick()
                End Sub)
            Dim b As Answers = NewLine("999",
                Sub(main As FrmKinsenMain)
                    ' On a 999-tower line, both add and insert are refused, each with the limit
                    ' message.
                    main.btnRowAdd.PerformClick()
                    main.btnRowInsert.PerformClick()
                    main.btnClose.PerformClick()
                End Sub,
                DialogResult.OK, DialogResult.OK, DialogResult.Yes)
            Assert.Equal({"鉄塔を２基より少なくすることはできません。",
                          "現在の内容は編集後、保存されていません。" & Environment.NewLine & "このまま終了してもよろしいですか？"}, a.Messages)
            Assert.Equal({"登録可能な鉄塔数は【999 基】までです。", "登録可能な鉄塔数は【999 基】までです。",
                          "現在の内容は編集後、保存されていません。" & Environment.NewLine & "このまま終了してもよろしいですか？"}, b.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub SpansFollowInsertedAndDeletedTowers()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("線A", "C1")
            Dim afterInsert() As String = Nothing
            Dim afterDelete() As String = Nothing
            Dim insertBelowDeleted() As String = Nothing
            Dim spans As Func(Of FrmKinsenMain, String()) =
                Function(m) m.dgvTettou.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("No").Value.ToString() & ":" & m.dgvJyuudan("鉄塔～鉄塔", r.Index).Value.ToString()).ToArray()
            RunTop(
                Opens(0),
                Sub(main As FrmKinsenMain)
                    main.dgvTettou.CurrentCell = main.dgvTettou("鉄塔番号", 1)
                    ' Inserting at row 1 puts the new tower before T2, and No is renumbered 1 to
                    ' 4.
                    main.btnRowInsert.PerformClick()
                    Grid.Type(main.dgvTettou, "鉄塔番号", 1, "TX")
                    afterInsert = spans(main)
                    main.dgvTettou.CurrentCell = main.dgvTettou("鉄塔番号", 2)
                    ' Deleting T2 leaves a span from TX straight to T3.
                    main.btnRowDelete.PerformClick()
                    afterDelete = spans(main)
                    main.dgvTettou.CurrentCell = main.dgvTettou("鉄塔番号", 2)
                    ' A blank tower inserted before T3 leaves both of its spans with one side
                    ' empty: "TX～" and "～T3".
                    main.btnRowInsert.PerformClick()
                    insertBelowDeleted = spans(main)
                    main.btnClose.PerformClick()
                End Sub,
                DialogResult.Yes, DialogResult.Yes)
            Assert.Equal({"1:", "2:T1～TX", "3:TX～T2", "4:T2～T3"}, afterInsert)
            Assert.Equal({"1:", "2:T1～TX", "3:TX～T3"}, afterDelete)
            Assert.Equal({"1:", "2:T1～TX", "3:TX～", "4:～T3"}, insertBelowDeleted)
        End Using
    End Sub

    Private Shared Function PdfText(ByVal file As String) As String
        ' The "-" argument makes pdftotext write its text to standard output, which this reads.
        ' The tool must be on the PATH.
        Using p As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Output is read to its end before WaitForExit, so the child process cannot block on a
            ' full pipe.
            Dim text As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return text
        End Using
    End Function

End Class
