Imports System.Reflection

''' <summary>
''' Answers the dialogs that a screen opens while a test drives it. A timer on the test's thread
''' finds each message box and file dialog as it opens and answers it with the next reply: a
''' DialogResult closes a message box with that result; a String is the path typed into a file
''' dialog before its open/save button is pressed, and Nothing cancels the file dialog. With no
''' reply left, a message box is closed with OK. The text of every message box is kept.
''' </summary>
Public NotInheritable Class Answers
    Implements IDisposable

    Private ReadOnly _replies As New Queue(Of Object)
    Private ReadOnly _answered As New HashSet(Of Form)
    Private WithEvents _timer As New Timer With {.Interval = 40}

    Public ReadOnly Messages As New List(Of String)

    Public Sub New(ByVal ParamArray replies() As Object)
        For Each r As Object In replies
            _replies.Enqueue(r)
        Next
        _timer.Start()
    End Sub

    ''' <summary>The replies not used yet.</summary>
    Public ReadOnly Property Left As Integer
        Get
            Return _replies.Count
        End Get
    End Property

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse _answered.Contains(f) Then Continue For
            Dim t As Type = f.GetType()
            If t.FullName = "System.Windows.Forms.MessageBox+MessageBoxForm" Then
                _answered.Add(f)
                Messages.Add(CStr(Field(t, "msgbox_text").GetValue(f)))
                Dim reply As Object = If(_replies.Count > 0, _replies.Dequeue(), DialogResult.OK)
                f.DialogResult = CType(reply, DialogResult)
            ElseIf t.FullName = "System.Windows.Forms.CommonDialog+DialogForm" Then
                _answered.Add(f)
                Dim path As String = CStr(If(_replies.Count > 0, _replies.Dequeue(), Nothing))
                If path Is Nothing Then
                    f.DialogResult = DialogResult.Cancel
                Else
                    Dim dlg As Object = Field(t, "owner").GetValue(f)
                    CType(Field(GetType(FileDialog), "fileNameComboBox").GetValue(dlg), ComboBox).Text = path
                    CType(Field(GetType(FileDialog), "openSaveButton").GetValue(dlg), Button).PerformClick()
                End If
            End If
        Next
    End Sub

    Private Shared Function Field(ByVal t As Type, ByVal name As String) As FieldInfo
        Return t.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
        _timer.Dispose()
    End Sub

End Class
