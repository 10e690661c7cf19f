Imports System.Reflection

''' <summary>
''' Drives the windows that a screen opens while a test runs it. A timer on the test's thread finds
''' each window as it appears and answers it with the next reply, in order: a DialogResult closes a
''' message box with that result; a String is the path typed into a file dialog before its
''' open/save button is pressed, and Nothing cancels the file dialog; a Sub(f As Form) is run on
''' any other form (it may open further windows, which are answered in turn). With no reply left, a
''' message box is closed with OK. The text of every message box is kept. A failing action, or a
''' run of more than a minute, closes every window, and Dispose throws the failure.
''' </summary>
Public NotInheritable Class Answers
    Implements IDisposable

    Private ReadOnly _replies As New Queue(Of Object)
    Private ReadOnly _answered As New HashSet(Of Form)
    Private ReadOnly _clock As Stopwatch = Stopwatch.StartNew()
    Private ReadOnly _timers As New Stack(Of Timer)
    Private _failure As Exception

    Public ReadOnly Messages As New List(Of String)

    Public Sub New(ByVal ParamArray replies() As Object)
        For Each r As Object In replies
            _replies.Enqueue(r)
        Next
        StartTimer()
    End Sub

    'タイマーは自分の Tick の中では再び動かないので、応答ごとに次のタイマーを動かす
    Private Sub StartTimer()
        Dim t As New Timer With {.Interval = 40}
        AddHandler t.Tick, AddressOf Tick
        _timers.Push(t)
        t.Start()
    End Sub

    Private Sub StopTimer()
        Dim t As Timer = _timers.Pop()
        t.Stop()
        t.Dispose()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        If _failure Is Nothing AndAlso _clock.Elapsed.TotalSeconds > 60 Then _failure = New TimeoutException("画面が閉じません: " & String.Join(", ", Messages))
        If _failure IsNot Nothing Then
            'キャンセルで閉じる(閉じる前の確認も次のタイマーがキャンセルで答える)
            For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
                StartTimer()
                Try
                    f.DialogResult = DialogResult.Cancel
                    f.Close()
                Finally
                    StopTimer()
                End Try
            Next
            Return
        End If
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse _answered.Contains(f) Then Continue For
            _answered.Add(f)
            Dim reply As Object = If(_replies.Count > 0, _replies.Dequeue(), Nothing)
            StartTimer()
            Try
                Answer(f, reply)
            Catch ex As Exception
                If _failure Is Nothing Then _failure = ex
            Finally
                StopTimer()
            End Try
        Next
    End Sub

    Private Sub Answer(ByVal f As Form, ByVal reply As Object)
        Dim t As Type = f.GetType()
        If t.FullName = "System.Windows.Forms.MessageBox+MessageBoxForm" Then
            Messages.Add(CStr(Field(t, "msgbox_text").GetValue(f)))
            If reply IsNot Nothing AndAlso Not TypeOf reply Is DialogResult Then Throw New InvalidOperationException("メッセージ: " & Messages.Last() & " (応答: " & reply.ToString() & ")")
            f.DialogResult = If(reply Is Nothing, DialogResult.OK, CType(reply, DialogResult))
        ElseIf t.FullName = "System.Windows.Forms.CommonDialog+DialogForm" Then
            If reply Is Nothing Then
                f.DialogResult = DialogResult.Cancel
                Return
            End If
            Dim dlg As Object = Field(t, "owner").GetValue(f)
            CType(Field(GetType(FileDialog), "fileNameComboBox").GetValue(dlg), ComboBox).Text = CStr(reply)
            CType(Field(GetType(FileDialog), "openSaveButton").GetValue(dlg), Button).PerformClick()
        Else
            Dim act As [Delegate] = TryCast(reply, [Delegate])
            If act Is Nothing Then Throw New InvalidOperationException("画面 " & f.Name & " に応答がありません。")
            Try
                act.DynamicInvoke(f)
            Catch ex As TargetInvocationException
                Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            End Try
        End If
    End Sub

    Private Shared Function Field(ByVal t As Type, ByVal name As String) As FieldInfo
        Return t.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    ''' <summary>Stops answering; throws what failed, if anything did.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        While _timers.Count > 0
            StopTimer()
        End While
        If _failure IsNot Nothing Then Throw New Exception("画面の操作に失敗しました。", _failure)
    End Sub

End Class
