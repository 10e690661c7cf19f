Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

Namespace Sys

    ''' <summary>Saves and opens a serializable object as a binary file chosen in a file dialog.</summary>
    Public NotInheritable Class FIOsn

        ''' <summary>
        ''' Success and Failed are fixed at 0 and 1, and by VB enum numbering IsCancel and
        ''' IsVBConverError follow as 2 and 3.
        ''' </summary>
        Public Enum FileSOResult
            Success = 0
            Failed = 1
            IsCancel
            IsVBConverError
        End Enum

        Private Sub New()
        End Sub

        'ダイアログで選ばれたファイルにオブジェクトをバイナリで書き込む
        Public Shared Function SaveToBinaryFile(ByVal obj As Object, ByVal dlg As SaveFileDialog) As FileSOResult
            ' A dialog result other than OK returns IsCancel before any file is opened, so nothing
            ' is created or overwritten.
            If dlg.ShowDialog() <> DialogResult.OK Then Return FileSOResult.IsCancel
            Try
                ' FileMode.Create empties an existing file. The Using block closes the stream even
                ' when Serialize throws. Any exception becomes Failed, including one for an object
                ' that cannot be serialized.
                Using fs As New FileStream(dlg.FileName, FileMode.Create, FileAccess.Write)
                    Dim bf As New BinaryFormatter
                    bf.Serialize(fs, obj)
                End Using
            Catch ex As Exception
                Return FileSOResult.Failed
            End Try
            Return FileSOResult.Success
        End Function

        'ダイアログで選ばれたファイルからオブジェクトを読み込む
        Public Shared Function OpenFromBinaryFile(ByVal dlg As OpenFileDialog, ByRef obj As Object) As FileSOResult
            If dlg.ShowDialog() <> DialogResult.OK Then Return FileSOResult.IsCancel
            ' SerializationException must be caught before the general Exception, or a file that
            ' is not a serialized object would be reported as Failed. obj is assigned only when
            ' Deserialize returns, so on every other result the caller's value stays as it was.
            Try
                Using fs As New FileStream(dlg.FileName, FileMode.Open, FileAccess.Read)
                    Dim bf As New BinaryFormatter
                    obj = bf.Deserialize(fs)
                End Using
            Catch ex As SerializationException
                'バイナリでシリアライズされたオブジェクトではない
                Return FileSOResult.IsVBConverError
            Catch ex As Exception
                Return FileSOResult.Failed
            End Try
            Return FileSOResult.Success
        End Function

    End Class

End Namespace
