' Shared helpers for a Windows Forms program. The code locates a Jet .mdb database under CSVDIR
' and loads its Master table into one module-wide DataTable that list controls bind to. It can
' restore a missing database file from a backup folder and checks numeric input against inclusive
' ranges, telling the user through MessageBoxCust. It also rounds Decimals with an optional
' notice, formats Japanese-era dates, counts Shift_JIS bytes, reads a TextBox's line count through
' Win32, and fits a form inside the screen's working area. CnName is built from the same CSVDIR
' and file name that MdbDirPath and KinsenSekouMdbName expose, so MdbExistent called with those
' two values checks the file the connection string opens.
Option Explicit On
Option Strict On

Imports System.Data.OleDb
Imports System.Globalization
Imports Gslsn08.Win.Forms
Imports System.Runtime.InteropServices

Module ModKinsen

    Public ReadOnly NewData As Boolean

    '試用期間フラグ
    Public Const TRIAL_PERIOD As Boolean = True

    'インストール(保存)パス
    Public Const CSVDIR As String = "C:/PLCData/"

    '各クラスで使用するDB定数
    Public Const KINSEN_MDBNAME As String = "KinsenSekou.mdb"

    ''' <summary>
    ''' LineName and ControlCode must match the column names selected by ReadMasterTable, because
    ''' both overloads bind them as DisplayMember and ValueMember.
    ''' </summary>
    Public Const KINSEN_LINENAME As String = "LineName"
    Public Const KINSEN_CONTROLCODE As String = "ControlCode"
    Public Const KINSEN_KEY As String = "Key"

    Public Const KINSEN1_CN_NO As String = "No"
    Public Const KINSEN1_CN_TNO As String = "鉄塔番号"
    Public Const KINSEN1_CN_L1 As String = "L1(ｍ)"
    Public Const KINSEN1_CN_L2 As String = "L2(ｍ)"
    Public Const KINSEN1_CN_L3 As String = "L3(ｍ)"
    Public Const KINSEN1_CN_L4 As String = "L4(ｍ)"
    Public Const KINSEN1_CN_L5 As String = "L5(ｍ)"
    Public Const KINSEN1_CN_L6 As String = "L6(ｍ)"
    Public Const KINSEN1_CN_L7 As String = "L7(ｍ)"
    Public Const KINSEN1_CN_HENSHIN As String = "e(ｍ)"
    Public Const KINSEN1_CN_B1 As String = "B1(ｍ)"
    Public Const KINSEN1_CN_B2 As String = "B2(ｍ)"
    Public Const KINSEN1_CN_B3 As String = "B3(ｍ)"
    Public Const KINSEN1_CN_GAISHI As String = "＊"
    Public Const KINSEN1_CN_CURVE As String = "＃"
    Public Const KINSEN1_CN_SHITA1 As String = "θ(°)"
    Public Const KINSEN1_CN_SHITA2 As String = "θ(’)"
    Public Const KINSEN1_CN_I1 As String = "I1(kg)"
    Public Const KINSEN1_CN_I2 As String = "I2(kg)"

    Public Const KINSEN2_CN_NONO As String = "鉄塔～鉄塔"
    Public Const KINSEN2_CN_H As String = "H(ｍ)"
    Public Const KINSEN2_CN_S As String = "S(ｍ)"

    'ライン名とコントロールコード対応表
    Private _dtMaster As New DataTable
    ''' <summary>
    ''' Returns the shared table itself, not a copy, so rows loaded by either ReadMasterTable
    ''' overload appear here and in every control bound to it.
    ''' </summary>
    Public ReadOnly Property DtMaster As DataTable
        Get
            Return _dtMaster
        End Get
    End Property

    'データベース接続文字列
    Public ReadOnly CnName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & KinsenSekouMdbPath

    'データベースパス
    Public ReadOnly Property MdbDirPath As String
        Get
            Return CSVDIR
        End Get
    End Property

    'データベースパス＋後付のファイル名
    Public ReadOnly Property KinsenSekouMdbPath As String
        Get
            ' CSVDIR already ends with "/", so plain concatenation gives a complete file path.
            Return String.Concat(CSVDIR, KINSEN_MDBNAME)
        End Get
    End Property

    'データベースファイル名
    Public ReadOnly Property KinsenSekouMdbName As String
        Get
            Return KINSEN_MDBNAME
        End Get
    End Property

    'マスタテーブルの読み込み
    Public Function ReadMasterTable(ByRef cmb As ComboBox_Cust) As Boolean

        ' The connection is never opened here; DataAdapter.Fill opens a closed connection for the
        ' query and closes it again afterwards.
        Dim cn As New OleDbConnection
        cn.ConnectionString = CnName
        Dim cm As OleDbCommand = cn.CreateCommand

        Dim da As New OleDbDataAdapter(cm)

        Dim sql As String = "SELECT LineName, ControlCode FROM Master" 'ともかく全て

        Try
            cm.CommandText = sql

            ' Fill appends rows to a table that already has them, so clearing first keeps repeated
            ' calls from duplicating the Master rows.
            _dtMaster.Clear()
            da.Fill(_dtMaster)

            ' The control is bound to the shared _dtMaster, so a later reload through either
            ' overload also refreshes this control.
            cmb.DataSource = _dtMaster
            cmb.DisplayMember = KINSEN_LINENAME
            cmb.ValueMember = KINSEN_CONTROLCODE

        Catch ex As Exception
            MessageBoxCust.Show(KinsenSekouMdbName & "へのアクセスに失敗しました。", "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            cn.Close()
            cn.Dispose()
            da.Dispose()
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Same load as the ComboBox_Cust overload, but it binds a ListBox instead.
    ''' </summary>
    Public Function ReadMasterTable(ByRef lbx As ListBox) As Boolean

        Dim cn As New OleDbConnection
        cn.ConnectionString = CnName
        Dim cm As OleDbCommand = cn.CreateCommand

        Dim da As New OleDbDataAdapter(cm)

        Dim sql As String = "SELECT LineName, ControlCode FROM Master" 'ともかく全て

        Try
            cm.CommandText = sql

            _dtMaster.Clear()
            da.Fill(_dtMaster)

            lbx.DataSource = _dtMaster
            lbx.DisplayMember = KINSEN_LINENAME
            lbx.ValueMember = KINSEN_CONTROLCODE

        Catch ex As Exception
            MessageBoxCust.Show(KinsenSekouMdbName & "へのアクセスに失敗しました。", "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            cn.Close()
            cn.Dispose()
            da.Dispose()
        End Try
        Return True

    End Function

    'MDBが存在するかチェックする
    '存在しなければバックアップからコピーする
    Public Function MdbExistent(ByVal DirPath As String, ByVal FileName As String, ByVal ErrorMsg As String, ByVal ErrorMsgTitle As String) As Boolean

        ' The check is case-sensitive, so "Data" becomes "Data.mdb", while "Data.MDB" becomes
        ' "Data.MDB.mdb".
        If FileName.EndsWith(".mdb") = False Then FileName = String.Concat(FileName, ".mdb")
        Dim path As String
        ' Joins with "/" only when DirPath lacks one; for example "C:/PLCData" and "KinsenSekou"
        ' give "C:/PLCData/KinsenSekou.mdb".
        If DirPath.EndsWith("/") Then
            path = String.Concat(DirPath, FileName)
        Else
            path = String.Concat(DirPath, "/", FileName)
        End If

        If System.IO.File.Exists(path) = False Then

            Dim dr As DialogResult = MessageBoxCust.Show(path & "が見つかりません。" & System.Environment.NewLine & _
                "バックアップから復元しますか？", String.Concat(FileName, " ReadError"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            ' Application.Exit only asks the application to close, so the method still returns
            ' False to its caller.
            If dr = Windows.Forms.DialogResult.No Then
                Application.Exit()
                Return False
            ElseIf dr = Windows.Forms.DialogResult.Yes Then

                ' The backup path is relative, so it is resolved against the process's current
                ' working directory, not against DirPath.
                Dim BackupPath As String = String.Concat("./backup/", FileName)
                Dim CopyPath As String = path

                ' The caller supplies ErrorMsg and ErrorMsgTitle, which are shown only when the
                ' backup file is also missing.
                If System.IO.File.Exists(BackupPath) = False Then 'バックアップファイルが存在しないとき
                    MessageBoxCust.Show(ErrorMsg, ErrorMsgTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                Else 'バックアップファイルが存在するとき
                    ' CreateDirectory does nothing if the folder exists, and File.Copy does not
                    ' overwrite, which is fine here because the target was just found missing.
                    System.IO.Directory.CreateDirectory(DirPath) 'ディレクトリが存在しない場合は作る
                    System.IO.File.Copy(BackupPath, CopyPath)
                End If

            End If

        End If

        ' Reached when the file already existed or was restored from the backup.
        Return True

    End Function

    '決められた範囲の入力なら真(TextBox)
    Public Function CheckValueScope(ByRef textBox As TextBox_Cust, ByVal scpStart As String, ByVal scpEnd As String, Optional ByVal del As Boolean = False, Optional ByVal int As Boolean = False) As Boolean

        ' An empty box counts as valid, so callers must check for required values themselves.
        If textBox.Text = "" Then Return True

        If int = True Then

            Dim s As Integer, e As Integer

            '更に正の整数に変換できなければスルー
            If Integer.TryParse(scpStart, s) = False OrElse Integer.TryParse(scpEnd, e) = False Then Return False

            ' Both bounds are inclusive, and the text is read with Parse, so it must already be
            ' numeric or a FormatException propagates. Example: range "1" to "10" accepts 10 and
            ' rejects 11.
            If s > Integer.Parse(textBox.Text) OrElse Integer.Parse(textBox.Text) > e Then

                MessageBoxCust.Show("入力値が範囲外です。範囲:" & scpStart.ToString & "～" & scpEnd, "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)

                If del = True Then textBox.Clear()
                ' Select and SelectAll put focus back on the box with its text highlighted, so the
                ' user can retype at once; when del is True the box is cleared first.
                textBox.Select()
                textBox.SelectAll()
                Return False

            End If

        ElseIf int = False Then

            Dim s As Decimal, e As Decimal

            If Decimal.TryParse(scpStart, s) = False OrElse Decimal.TryParse(scpEnd, e) = False Then Return False

            If s > Decimal.Parse(textBox.Text) OrElse Decimal.Parse(textBox.Text) > e Then

                MessageBoxCust.Show("入力値が範囲外です。範囲:" & String.Format(scpStart, "0.00") & "～" & String.Format(scpEnd, "0.00"), "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)

                If del = True Then textBox.Clear()
                textBox.Select()
                textBox.SelectAll()
                Return False

            End If

        End If

        Return True

    End Function

    'String版
    Public Function CheckValueScope(ByRef str As String, ByVal scpStart As String, ByVal scpEnd As String, Optional ByVal int As Boolean = False) As Boolean

        ' Unlike the TextBox overload, the value itself is parsed first, so non-numeric text gets
        ' its own message instead of an exception. The str argument is never changed.
        If str = "" Then Return True

        If int = True Then

            Dim s As Integer, e As Integer

            '更に正の整数に変換できなければスルー
            Dim n As Integer
            If Integer.TryParse(str, n) = False Then
                MessageBoxCust.Show("正の整数のみ入力してください。", "値が正の整数ではありません。", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            If Integer.TryParse(scpStart, s) = False OrElse Integer.TryParse(scpEnd, e) = False Then Return False

            If s > Integer.Parse(str) OrElse Integer.Parse(str) > e Then

                MessageBoxCust.Show("入力値が範囲外です。範囲:" & scpStart & "～" & scpEnd, "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Return False

            End If

        ElseIf int = False Then

            Dim s As Decimal, e As Decimal
            '更に数値に変換できなければスルー
            Dim n As Decimal
            If Decimal.TryParse(str, n) = False Then
                MessageBoxCust.Show("数値のみ入力してください。", "値が数値ではありません。", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            If Decimal.TryParse(scpStart, s) = False OrElse Decimal.TryParse(scpEnd, e) = False Then Return False

            If s > Decimal.Parse(str) OrElse Decimal.Parse(str) > e Then

                MessageBoxCust.Show("入力値が範囲外です。範囲:" & String.Format(scpStart, "0.00") & "～" & String.Format(scpEnd, "0.00"), "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Return False

            End If

        End If

        Return True

    End Function

    Public Function MyRoundUp(ByVal Value As Decimal, ByVal DecPoint As Integer, Optional ByVal bln As Boolean = False, Optional ByVal msg As String = "") As Decimal

        Dim mr As Decimal = 0D
        ' abv is 10 to the power DecPoint, computed as a Double and converted to Decimal; DecPoint
        ' 2 gives 100.
        Dim abv As Decimal = CDec((10 ^ (DecPoint)))

        ' Rounds away from zero: with DecPoint 2, 1.231 gives Ceiling(123.1)/100 = 1.24, and
        ' -1.231 gives Floor(-123.1)/100 = -1.24.
        If Value > 0 Then
            mr = (Math.Ceiling(Value * abv)) / abv

        Else
            mr = (Math.Floor(Value * abv)) / abv
        End If

        ' The notice appears only when the input has more decimal places than kept; the rounded
        ' value is returned either way.
        If bln = True AndAlso ModKinsen.DecPointUC(Value) > DecPoint Then

            If msg <> "" Then msg = msg & System.Environment.NewLine
            MessageBoxCust.Show(msg & "小数点【第" & CStr(DecPoint + 1) & "位】で切り上げられます。", "入力値の切り上げ", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

        Return mr

    End Function

    Public Function MyRoundDown(ByVal value As Decimal, ByVal DecPoint As Integer, Optional ByVal bln As Boolean = False, Optional ByVal msg As String = "") As Decimal

        Dim mr As Decimal = 0D
        Dim abv As Decimal = CDec((10 ^ (DecPoint)))

        ' Rounds toward zero: with DecPoint 2, 1.239 gives 1.23 and -1.239 gives -1.23.
        If value > 0 Then
            mr = (Math.Floor(value * abv)) / abv

        Else
            mr = (Math.Ceiling(value * abv)) / abv

        End If

        If bln = True AndAlso ModKinsen.DecPointUC(value) > DecPoint Then

            If msg <> "" Then msg = msg & System.Environment.NewLine
            MessageBoxCust.Show(msg & "小数点【第" & CStr(DecPoint + 1) & "位】以下は切り捨てられます。", "入力値の切り捨て", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

        Return mr

    End Function

    Public Function MyRound(ByVal value As Decimal, ByVal DecPoint As Integer, Optional ByVal bln As Boolean = False, Optional ByVal msg As String = "") As Decimal

        Dim mr As Decimal = 0D
        Dim abv As Decimal = CDec((10 ^ (DecPoint)))

        ' Rounds half away from zero: with DecPoint 2, 1.235 gives Floor(124.0)/100 = 1.24, 1.234
        ' gives 1.23, and -1.235 gives Ceiling(-124.0)/100 = -1.24.
        If value > 0 Then

            mr = (Math.Floor(value * abv + 0.5D)) / abv

        Else
            mr = (Math.Ceiling(value * abv - 0.5D)) / abv

        End If

        If bln = True AndAlso ModKinsen.DecPointUC(value) > DecPoint Then

            If msg <> "" Then msg = msg & System.Environment.NewLine

            MessageBoxCust.Show(msg & "小数点【第" & CStr(DecPoint + 1) & "位】で四捨五入されます。", "入力値の四捨五入", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

        Return mr

    End Function

    '小数点以下の桁数取得
    Public Function DecPointUC(ByVal value As Decimal) As Integer

        ' Floor rather than truncation keeps dpc in [0, 1) for negatives too: -1.25 gives q = -2
        ' and dpc 0.75, so the result is 2.
        Dim q As Integer = CInt(Math.Floor(value))
        Dim dpc As Decimal = value - q

        If dpc = 0 Then Return 0 'Decimalとして0と識別された場合

        ' The fraction's text has the form "0.xxx", so dropping two characters leaves the digit
        ' count: 3.125 gives "0.125", which is 3. Trailing zeros held in the Decimal's scale count
        ' too, so 1.50D gives 2.
        Return dpc.ToString.Length - 2

    End Function

    '入力値の検証(数値)
    Public Function NumberOf(ByVal value As String, Optional ByVal bln As Boolean = False) As Boolean

        Dim WhatNumber As Decimal

        ' With bln True, full-width digits are converted first, so "１２" gets the same result as
        ' "12". Both branches return, so every call yields a result.
        If bln = True Then

            Return Decimal.TryParse(ModKinsen.NumHalfConvert(value), WhatNumber)

        ElseIf bln = False Then

            Return Decimal.TryParse(value, WhatNumber)

        End If

    End Function

    '全角数字を半角数字に変換
    Public Function NumHalfConvert(ByVal str As String) As String

        ' Only the digits 0 to 9 are replaced; every other character, including full-width signs
        ' and separators, is left unchanged.
        Return str.Replace("０", "0").Replace("１", "1").Replace("２", "2").Replace("３", "3").Replace("４", "4").Replace("４", "4").Replace("５", "5").Replace("６", "6").Replace("７", "7").Replace("８", "8").Replace("９", "9")

    End Function

    '和暦返し
    Public Function DateTimeJpn() As String

        Dim cultureInfo As New CultureInfo("ja-JP", True)
        cultureInfo.DateTimeFormat.Calendar = New JapaneseCalendar

        ' With JapaneseCalendar set, "gg" gives the era name and "yy" the two-digit year within
        ' that era; month and day have no leading zeros.
        Dim a As String = DateTime.Now.ToString("ggyy年M月d日", cultureInfo)

        Return a

    End Function

    Public Function DateTimeJpn(ByVal dateTime As DateTime) As String

        Dim cultureInfo As New CultureInfo("ja-JP", True)
        cultureInfo.DateTimeFormat.Calendar = New JapaneseCalendar

        Dim a As String = dateTime.ToString("ggyy年M月d日", cultureInfo)

        Return a

    End Function

    ''' <summary>
    ''' Win32 edit-control message that asks for the number of lines in a multiline edit control.
    ''' </summary>
    Private Const EM_GETLINECOUNT As Integer = &HBA

    <DllImport("user32", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, _
ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function

    '複数行のTextBoxの行数を取得
    Public Function TextBoxRowCount(ByVal handle As IntPtr) As Integer
        ' The handle must belong to a multiline edit control such as a TextBox; the count is the
        ' number of lines the control itself reports.
        Return SendMessage(handle, EM_GETLINECOUNT, 0, 0)
    End Function

    'Shift_JISでのバイト数を返す
    Public Function StringByteReturn(ByVal str As String) As Integer
        ' In Shift_JIS, half-width ASCII characters take one byte and full-width characters take
        ' two, so "Ａb" counts as 3.
        Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(str)
    End Function

    '最大バイト数を超えているか整数返し(超える場合のみ)
    Public Function OverByteCount(ByVal MaxByte As Integer, ByVal NowByte As Integer) As Single

        ' Returns half the excess bytes; for example MaxByte 10 and NowByte 15 give 2.5. When
        ' NowByte does not exceed MaxByte, no Return runs and the function yields the default 0.
        If MaxByte < NowByte Then
            Return CSng((NowByte - MaxByte) / 2)
        End If

    End Function

    '変換関数********************
    Private Function ConversionFromDgrToDr(ByVal dgvRow As DataGridViewRow) As DataRow
        ' The grid row must be bound through a DataView, so that DataBoundItem is a DataRowView;
        ' any other bound type makes CType throw.
        ConversionFromDgrToDr = CType(dgvRow.DataBoundItem, DataRowView).Row
    End Function
    '****************************

    'フォームサイズを作業領域内に収める(幅,高さ)
    Public Sub ChangeFormSize(ByRef frm As System.Windows.Forms.Form, ByVal primary As Boolean, ByVal maxHeight As Integer, ByVal maxWidth As Integer, Optional ByVal MarginTopBottom As Integer = 0, Optional ByVal MarginLeftRight As Integer = 0)

        Dim iFormHeight As Integer
        Dim iFormWidth As Integer
        Dim abbreviationScreenHeight As Integer
        Dim abbreviationScreenWidth As Integer

        ' primary picks the primary screen's working area; otherwise Screen.FromControl uses the
        ' screen that shows the largest part of the form.
        If primary = True Then

            'プライマリ、セカンダリがある場合、システムから取得できる作業領域はプライマリのみ
            abbreviationScreenWidth = Screen.PrimaryScreen.WorkingArea.Width
            abbreviationScreenHeight = Screen.PrimaryScreen.WorkingArea.Height

        Else

            'プライマリ、セカンダリがある場合、システムから取得できる作業領域はFormが表示されている方
            abbreviationScreenWidth = Screen.FromControl(frm).WorkingArea.Width
            abbreviationScreenHeight = Screen.FromControl(frm).WorkingArea.Height

        End If

        '解像度を超えない指定サイズの設定
        If maxHeight <= abbreviationScreenHeight - MarginTopBottom Then
            iFormHeight = maxHeight
        Else
            iFormHeight = abbreviationScreenHeight - MarginTopBottom
        End If

        If maxWidth <= abbreviationScreenWidth - MarginLeftRight Then
            iFormWidth = maxWidth
        Else
            iFormWidth = abbreviationScreenWidth - MarginLeftRight
        End If

        ' Only the size is changed; the form's location is left as it is, so the form may still
        ' reach past the screen edge.
        frm.Width = iFormWidth
        frm.Height = iFormHeight

    End Sub

End Module
