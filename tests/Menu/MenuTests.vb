Imports Menu
Imports Xunit

''' <summary>The program's start and what FrmMain rests on.</summary>
Public Class MenuTests

    <Fact>
    Public Sub StartRefusesWithoutTheDongle()
        Using w As New WorkDir
            Databases.Make()
            ' Menu.exe runs under mono as its own process so that its exit code can be checked.
            ' Only standard error is redirected.
            Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Menu.exe") & """") With {.UseShellExecute = False, .RedirectStandardError = True}
            Using p As Process = Process.Start(start)
                ' Standard error is read to its end before waiting, so a full pipe cannot keep the
                ' child process from exiting.
                Dim errors As String = p.StandardError.ReadToEnd()
                Assert.True(p.WaitForExit(60000))
                ' Exit code 1 with no exception text shows that the program refused the start
                ' itself rather than crashing.
                Assert.Equal(1, p.ExitCode)
                Assert.DoesNotContain("Exception", errors)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AMissingDatabaseIsReportedAndNotOpened()
        Using w As New WorkDir
            Databases.Make()
            IO.File.Delete(Databases.Dir & "Wire.mdb")
            Using a As New Answers()
                ' With Wire.mdb deleted, the call returns True for the file that is present and
                ' False for the deleted one.
                Assert.True(ModIO.FileIsNotFound(mod2.PLCDataDirPath, mod2.PLMdbName))
                Assert.False(ModIO.FileIsNotFound(mod2.PLCDataDirPath, mod2.WireMdbName))
                ' Only the deleted file is reported, once, with its full path.
                Assert.Equal({"C:/PLCData/Wire.mdbが見つかりません。"}, a.Messages)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AFileThatIsNoExportIsTold()
        Using w As New WorkDir
            Dim file As String = IO.Path.Combine(w.Path, "text.ppme")
            IO.File.WriteAllText(file, "no export")
            Dim obj As Object = Nothing
            Using a As New Answers(file), d As New OpenFileDialog
                ' A plain text file is not read as an export, and the result is IsVBConverError.
                ' The file path given to Answers is what the dialog receives.
                Assert.Equal(Gslsn08.Sys.FIOsn.FileSOResult.IsVBConverError, Gslsn08.Sys.FIOsn.OpenFromBinaryFile(d, obj))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub VersionInformationComesFromTheAssembly()
        Dim shown() As String = Nothing
        Using a As New Answers(Sub(f As AbxVerInf)
                                   shown = {f.Text, f.lblProductName.Text, f.lblVersion.Text}
                                   f.btnOK.PerformClick()
                               End Sub)
            Using f As New AbxVerInf
                f.ShowDialog()
            End Using
        End Using
        ' The version is read from the assembly at run time, so the test follows any version
        ' change.
        Assert.Equal({"技術計算データメンテナンス のバージョン情報", "技術計算データメンテナンス", "バージョン " & GetType(AbxVerInf).Assembly.GetName().Version.ToString()}, shown)
    End Sub

End Class
