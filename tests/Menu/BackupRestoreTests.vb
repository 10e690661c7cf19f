Imports System.IO
Imports Menu
Imports Xunit

''' <summary>Backup of the databases to a folder, and their restore from it.</summary>
Public Class BackupRestoreTests

    ''' <summary>
    ''' Built by plain concatenation, as are the other paths under Databases.Dir in these tests, so
    ''' Dir must end with a separator.
    ''' </summary>
    Private Const Kinsen As String = Databases.Dir & "KinsenSekou.mdb"

    ''' <summary>Runs FrmBackup into the folder; the answers are for what it shows.</summary>
    Private Shared Function Backup(ByVal folder As String, ByVal act As Action(Of FrmBackup), ByVal ParamArray replies() As Object) As Answers
        ' CObj makes the array Object(), so the replies can be appended behind this handler; the
        ' handler drives FrmBackup itself and ends by clicking btnStop to close it.
        Dim a As New Answers({CObj(Sub(f As FrmBackup)
                                       f.txtSaveDirectry.Text = folder
                                       act(f)
                                       f.btnStop.PerformClick()
                                   End Sub)}.Concat(replies).ToArray())
        Using a
            Using f As New FrmBackup
                f.ShowDialog()
            End Using
        End Using
        Return a
    End Function

    ''' <summary>Starts the backup; opening the finished folder throws here (see README).</summary>
    Private Shared Sub Start(ByVal f As FrmBackup)
        ' Assert.Throws fails the test if the click throws nothing or throws another type, so each
        ' successful backup must go as far as opening the folder.
        Assert.Throws(Of ComponentModel.Win32Exception)(Sub() f.btnStart.PerformClick())
    End Sub

    Private Shared Function LineNames() As String()
        ' Rows come in no set order, which is why the tests compare this only where the table
        ' holds a single line.
        Return Databases.Query(Kinsen, "SELECT LineName FROM Master").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()).ToArray()
    End Function

    <Fact>
    Public Sub BackupCopiesEachDatabase()
        Using w As New WorkDir
            Databases.Make()
            Dim a As Answers = Backup(w.Path, AddressOf Start, DialogResult.OK)
            Assert.Equal({"バックアップが完了しました。"}, a.Messages)
            Dim saved As String = Path.Combine(w.Path, "データメンテバックアップ")
            ' Ordinal order sorts by code point: ワ (U+30EF) before 延 (U+5EF6), 緊 (U+7DCA) and 電
            ' (U+96FB), which fixes the expected order of the four copies.
            Assert.Equal({"ワイヤロープ.pwmb", "延線施工.pemb", "緊線施工.pkmb", "電力線.ppmb"}, Directory.GetFiles(saved).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(n) n, StringComparer.Ordinal))
            ' A relative path, resolved against the current directory; the backup must also leave
            ' the four .mdb files there.
            Assert.Equal({"EnsenSekou.mdb", "KinsenSekou.mdb", "PowerLine.mdb", "Wire.mdb"}, Directory.GetFiles("backup").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(n) n, StringComparer.Ordinal))
        End Using
    End Sub

    <Fact>
    Public Sub RestoreBringsBackTheBackedUpDatabase()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("線A", "C1")
            Backup(w.Path, AddressOf Start, DialogResult.OK)
            Databases.Execute(Kinsen, "UPDATE Master SET LineName = '線Z'")
            Dim a As New Answers(
                Sub(f As FrmRestore)
                    f.btnKinsenReference.PerformClick()
                    f.btnRestore.PerformClick()
                End Sub,
                Path.Combine(w.Path, "データメンテバックアップ", "緊線施工.pkmb"), DialogResult.Yes, DialogResult.OK)
            Using a
                Using f As New FrmRestore
                    Assert.Equal(DialogResult.OK, f.ShowDialog())
                End Using
            End Using
            Assert.Equal({"バックアップの復元を開始します。よろしいですか？", "ファイルの復元が完了しました。"}, a.Messages)
            Assert.Equal({"線A"}, LineNames())
            ' This copy holds 線Z, not the 線A that was backed up, so the restore first kept the
            ' database it replaced in the backup folder under Databases.Dir.
            Assert.Equal("線Z", Databases.Query(Databases.Dir & "backup/KinsenSekou.mdb", "SELECT LineName FROM Master").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub OnlyExistingDatabasesCanBeTickedAndOneMustBe()
        Using w As New WorkDir
            Databases.Make()
            File.Delete(Databases.Dir & "Wire.mdb")
            Dim boxes() As Boolean = Nothing
            Dim a As Answers = Backup(w.Path,
                Sub(f)
                    ' Read before anything is changed: with Wire.mdb gone its box starts unticked
                    ' and disabled, while the other three start ticked.
                    boxes = {f.ckbPowerLine.Checked, f.ckbWireRope.Checked, f.ckbWireRope.Enabled, f.ckbEnsen.Checked, f.ckbKinsen.Checked}
                    f.ckbPowerLine.Checked = False
                    f.ckbEnsen.Checked = False
                    f.ckbKinsen.Checked = False
                    ' With every box unticked, no backup runs and no folder is opened, so Start
                    ' isn't used; the OK reply answers the nothing-selected message.
                    f.btnStart.PerformClick()
                End Sub, DialogResult.OK)
            Assert.Equal({True, False, False, True, True}, boxes)
            Assert.Equal({"バックアップ項目が選択されていません。項目を選択してください。"}, a.Messages)
            Directory.Delete(Databases.Dir, True)
            Using f As New FrmBackup
                Assert.False(f.btnStart.Enabled)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ASecondBackupGoesToATimeStampedFolder()
        Using w As New WorkDir
            Databases.Make()
            Backup(w.Path, AddressOf Start, DialogResult.OK)
            Backup(w.Path, AddressOf Start, DialogResult.OK)
            ' Ordering by length puts the plain name (12 characters) first and the stamped one (12
            ' + 17 for the bracketed digits) second.
            Dim folders() As String = Directory.GetDirectories(w.Path, "データメンテバックアップ*").Select(Function(d) Path.GetFileName(d)).OrderBy(Function(n) n.Length).ToArray()
            Assert.Equal(2, folders.Length)
            Assert.Matches("^データメンテバックアップ\[\d{8}_\d{6}\]$", folders(1))
            Assert.Equal(4, Directory.GetFiles(Path.Combine(w.Path, folders(1))).Length)
        End Using
    End Sub

    <Fact>
    Public Sub RestoreNeedsABackupFileThatIsStillThere()
        Using w As New WorkDir
            Databases.Make()
            Databases.SeedKinsenLine("線A", "C1")
            Dim copy As String = Path.Combine(w.Path, "k.pkmb")
            ' A copy outside the backup folder, made after seeding, so it holds 線A.
            File.Copy(Kinsen, copy)
            Dim a As New Answers(
                Sub(f As FrmRestore)
                    ' Clicked before any file is chosen, which gives the first message; the first
                    ' reference click gets Wire.mdb, which is refused, and the second gets the
                    ' copy.
                    f.btnRestore.PerformClick()
                    f.btnKinsenReference.PerformClick()
                    f.btnKinsenReference.PerformClick()
                    ' Deleting the chosen file before the restore makes the confirmed restore fail
                    ' with the not-found message.
                    File.Delete(copy)
                    f.btnRestore.PerformClick()
                    f.btnStop.PerformClick()
                End Sub,
                DialogResult.OK, Path.GetFullPath(Databases.Dir & "Wire.mdb"), DialogResult.OK, copy, DialogResult.Yes, DialogResult.OK)
            Using a
                Using f As New FrmRestore
                    f.ShowDialog()
                End Using
            End Using
            Assert.Equal({"復元するファイルを選択してください。",
                          "緊線施工のバックアップファイルではありません。" & Environment.NewLine & "緊線施工のバックアップファイルを選択してください。",
                          "バックアップの復元を開始します。よろしいですか？", "【緊線施工】のファイルが見つからない為、これらの復元に失敗しました。"}, a.Messages)
            ' The failed restore left the database as it was.
            Assert.Equal({"線A"}, LineNames())
        End Using
    End Sub

End Class
