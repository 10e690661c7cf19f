Imports System.IO

''' <summary>
''' A new empty folder made the working directory for one test, so that the program's relative
''' paths (C:/PLCData/, ./backup/) land in it; the old directory comes back and the folder goes
''' on Dispose.
''' </summary>
Public NotInheritable Class WorkDir
    Implements IDisposable

    Private ReadOnly _old As String = Environment.CurrentDirectory
    Public ReadOnly Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "plc-test-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        'Mono のファイルダイアログは前回のフォルダがなければデスクトップを開き、それもなければ警告を出す
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        Directory.CreateDirectory(Path)
        Environment.CurrentDirectory = Path
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = _old
        Directory.Delete(Path, True)
    End Sub

End Class
