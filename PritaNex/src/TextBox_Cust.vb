' Restricts a text box to numeric input according to InputValueRegulation. OnKeyPress suppresses
' keystrokes that cannot belong to the chosen format. OnTextChanged rechecks the whole text after
' any change, shows an error message and clears the box when the text does not fit. Clearing sets
' Text to empty, which raises OnTextChanged again, but its empty check skips that second pass.
' Ctrl+A is also mapped to select all.
Imports Gslsn08

Public Class TextBox_Cust

    Public Sub New()

        InitializeComponent()
    End Sub

    Public Enum Inputregulation_Type
        None
        RealNumber
        RealNumberPlus
        IntNumber
        IntNumberPlus
    End Enum

    ''' <summary>
    ''' One mode drives both the keystroke filter and the whole-text check; None disables both.
    ''' </summary>
    Private _InputValueRegulation As Inputregulation_Type = Inputregulation_Type.None
    <System.ComponentModel.Category("動作2"), System.ComponentModel.Description("入力値の規制を行います。" & ControlChars.CrLf & "None：無効" & ControlChars.CrLf & "RealNumber：実数のみ" & ControlChars.CrLf & "RealNumberPlus：正の実数のみ" & ControlChars.CrLf & "IntNumber：整数のみ" & ControlChars.CrLf & "IntNumberPlus：正の整数のみ")> _
    Public Property InputValueRegulation() As Inputregulation_Type
        Get
            Return _InputValueRegulation
        End Get
        Set(ByVal value As Inputregulation_Type)
            _InputValueRegulation = value
        End Set
    End Property

    'デザイナで設定するメモ、別名、文字列リスト
    <System.ComponentModel.Category("動作2")> _
    Public Property Memo As String

    <System.ComponentModel.Category("動作2")> _
    Public Property Name2 As String

    <System.ComponentModel.Category("動作2")> _
    Public Property StringList As System.Collections.Specialized.StringCollection

    ''' <summary>
    ''' The designer finds this method by its naming convention, so the property is written to
    ''' designer code only when it differs from None.
    ''' </summary>
    Private Function ShouldSerializeInputValueRegulation() As Boolean
        Return Not (Me.InputValueRegulation.Equals(Inputregulation_Type.None))
    End Function

    ''' <summary>
    ''' Lets the designer's Reset command restore the default mode, None.
    ''' </summary>
    Private Sub ResetInputValueRegulation()
        _InputValueRegulation = Inputregulation_Type.None
    End Sub

    Private Sub RealNum()
        Dim Dbl As Boolean = True
        Try
            ' A lone minus is accepted so that a negative number can be typed one character at a
            ' time. Anything else must parse as a Double, e.g. "1.2.3" fails and the box is
            ' cleared.
            If Me.Text <> "-" Then Double.Parse(Me.Text)
        Catch ex As System.Exception
            Dbl = False
        End Try
        If Not Dbl Then
            Win.Forms.MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Applies the same rule as RealNum but tests with TryParse rather than catching an exception.
    ''' </summary>
    Private Sub RealNum_test()
        Dim Dbl As Boolean = True
        Dim check As Double
        If Me.Text <> "-" Then
            If Double.TryParse(Me.Text, check) = False Then
                Dbl = False
            End If
        End If
        If Not Dbl Then
            Win.Forms.MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Text = ""
        End If
    End Sub

    Private Sub RealNumPlus()
        Dim Flg As Boolean = True
        Try
            ' A minus anywhere rejects the text, so "-3" is cleared even though it parses; other
            ' text must still parse as a Double.
            If Me.Text.IndexOf("-") >= 0 Then Throw New Exception("正の実数以外が入力されています。")
            Double.Parse(Me.Text)
        Catch ex As System.Exception
            Flg = False
        End Try
        If Not Flg Then
            Win.Forms.MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Text = ""
        End If
    End Sub
    Private Sub IntNum()
        Dim c As Char
        ' A minus is allowed only at index 0: "-12" passes, while "1-2" and "--1" have a last
        ' minus index above 0 and are cleared. The loop stops after clearing because the text has
        ' already changed.
        For Each c In Me.Text.ToCharArray()
            If Char.IsDigit(c) = False Then
                If c <> "-"c Then
                    Win.Forms.MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Me.Text = ""
                    Exit For
                ElseIf Me.Text.LastIndexOf("-") > 0 Then
                    Win.Forms.MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Me.Text = ""
                    Exit For
                End If
            End If
        Next c
    End Sub

    Private Sub IntNumPlus()
        Dim c As Char
        ' Only digits pass, so any sign, decimal point or space clears the box.
        For Each c In Me.Text.ToCharArray()
            If Char.IsDigit(c) = False Then
                Win.Forms.MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.Text = ""
                Exit For
            End If
        Next c
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        If Me.Text <> "" Then
            If Me.InputValueRegulation = Inputregulation_Type.RealNumber Then
                Me.RealNum()
            ElseIf Me.InputValueRegulation = Inputregulation_Type.RealNumberPlus Then
                Me.RealNumPlus()
            ElseIf Me.InputValueRegulation = Inputregulation_Type.IntNumber Then
                Me.IntNum()
            ElseIf Me.InputValueRegulation = Inputregulation_Type.IntNumberPlus Then
                Me.IntNumPlus()
            End If
        End If

        ' The base call raises TextChanged after validation, so handlers see the already cleared
        ' text when the input was rejected.
        MyBase.OnTextChanged(e)
    End Sub

    Private Sub Dbl(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Characters outside 0 to 9 are blocked by setting Handled, except Backspace, the decimal
        ' point and the minus; whether they sit in valid positions is left to RealNum.
        If e.KeyChar < "0"c OrElse e.KeyChar > "9"c Then
            If e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> "-"c Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub DblPlus(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar < "0"c OrElse e.KeyChar > "9"c Then
            ' Works like Dbl but without the minus, matching RealNumPlus.
            If e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub [Int](ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar < "0"c OrElse e.KeyChar > "9"c Then
            ' Digits, Backspace and the minus pass; IntNum checks where the minus lands.
            If e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "-"c Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub IntPlus(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar < "0"c OrElse e.KeyChar > "9"c Then
            ' Only digits and Backspace pass.
            If e.KeyChar <> ControlChars.Back Then
                e.Handled = True
            End If
        End If
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Me.InputValueRegulation = Inputregulation_Type.RealNumber Then
            Me.Dbl(e)
        ElseIf Me.InputValueRegulation = Inputregulation_Type.RealNumberPlus Then
            Me.DblPlus(e)
        ElseIf Me.InputValueRegulation = Inputregulation_Type.IntNumber Then
            Me.Int(e)
        ElseIf Me.InputValueRegulation = Inputregulation_Type.IntNumberPlus Then
            Me.IntPlus(e)
        End If

        MyBase.OnKeyPress(e)
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Modifiers must equal Control exactly, so Ctrl+Shift+A does not select all.
        If e.KeyCode = System.Windows.Forms.Keys.A AndAlso e.Modifiers = System.Windows.Forms.Keys.Control Then
            Me.SelectAll()
        End If

        MyBase.OnKeyDown(e)
    End Sub
End Class
