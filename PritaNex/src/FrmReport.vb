' Shows the line-data report in an ActiveReports viewer and lets the user save it as a PDF. The
' constructor keeps a copy of the table together with the line name and count. Load then sizes the
' form, adds a PDF button, trims and relabels the viewer toolbar, and runs the report into the
' viewer. The ToolClick handler recognises the PDF button by its Id and calls Export, which runs a
' second report instance from the same data and writes it to a chosen file.
Option Strict On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Viewer
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Toolbar
Imports Gslsn08.Win.Forms

Public Class FrmReport
  '****************************************************************************
  'メンバー変数宣言
  '****************************************************************************
  Private _TettouCount As Integer
  Private _LineName As String
  ''' <summary>
  ''' Replaced by a copy in the constructor; both report runs read from that copy.
  ''' </summary>
  Private _dtReportTable As New DataTable
  '****************************************************************************
  '機能　　：コンストラクタ
  '機能説明：プロパティの初期化および、コントロールの初期化を行う。
  '****************************************************************************
  Public Sub New(ByVal dt As DataTable, ByVal lineName As String, ByVal tettouCount As Integer)

    ' この呼び出しは、Windows フォーム デザイナで必要です。
    InitializeComponent()

    ' InitializeComponent() 呼び出しの後で初期化を追加します。
    _dtReportTable = dt.Copy
    ' The copy above is a separate table with the same schema and rows, so later changes to the
    ' caller's table do not reach the report; the line name and count feed the title, the file
    ' name and the report constructor.
    _TettouCount = tettouCount
    _LineName = lineName

  End Sub

  Private Sub FrmReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' AddExportMenu must run before ChangeMenu, because ChangeMenu's fixed indexes count the PDF
    ' button inserted at index 3.
    Setting()
    AddExportMenu()
    ChangeMenu()
    AReport()
  End Sub

  Private Sub Setting()
    Me.Icon = My.Resources.icon
    Dim ScreenStartWidth, ScreenStartHeight, formHeight, formWidth As Integer
    ScreenStartWidth = SystemInformation.WorkingArea.Width
    ScreenStartHeight = SystemInformation.WorkingArea.Height
    formHeight = SystemInformation.CaptionHeight
    formWidth = 1200
    ' A working area taller than 1000 pixels gets a 960-pixel client height; otherwise the height
    ' is the working area minus 100, so 768 gives 668. The earlier CaptionHeight value is always
    ' overwritten.
    If ScreenStartHeight > 1000 Then
      formHeight = 960
    Else
      formHeight = ScreenStartHeight - 100
    End If
    Me.ClientSize = New System.Drawing.Size(formWidth, formHeight)


    ChangeFormSize(Me, False, 869, 1186, 50, 50)
    ' With a manual start position, CenterToScreen places the resized form in the middle of the
    ' screen.
    Me.StartPosition = FormStartPosition.Manual
    Me.CenterToScreen()
  End Sub
  '***************************************************************************
  'A4縦サイズの帳票出力を行う
  '***************************************************************************
  Private Sub AReport()
    'RptKinsenSekouMainのオブジェクトを生成する
    '（データテーブル)と個数の値をコンストラクタに渡して、帳票作成を依頼する
    Dim rpt As New RptKinsenSekouMain(_dtReportTable, _LineName, _TettouCount)
    ' The title shows the line name and today's date as eight digits, year then month then day;
    ' Export uses the same pattern for the file name.
    Me.Text = "緊線施工データ (" + _LineName + "[" + Date.Now.Date.ToString("yyyyMMdd") + "])"
    Try
      ' If running the report throws, the viewer gets no document and the error is shown; the
      ' report object is disposed in either case.
      rpt.Run()                         '帳票作成
      Viewer1.Document = rpt.Document   '表示対象帳票として、
      '                                 'ビューアコントロールにセットする
    Catch ex As Exception
      MessageBoxCust.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
    Finally
      rpt.Dispose()
    End Try
  End Sub

  ''' <summary>
  ''' Tools are removed from the highest index downward, so each RemoveAt still hits its intended
  ''' tool before the removals shift anything. After all eight removals, tools that stood below
  ''' index 5 have moved down by two, and those from 7 to 20 by four, which is why the later Item
  ''' indexes differ from the removal ones.
  ''' </summary>
  Private Sub ChangeMenu()
    '印刷メニュー削除
    '壁紙の設定の終わり
    Viewer1.Toolbar.Tools.RemoveAt(24)
    'ウォーターマークの設定の終わり
    Viewer1.Toolbar.Tools.RemoveAt(23)
    'ウォーターマーク編集
    Viewer1.Toolbar.Tools.RemoveAt(22)
    'ウォーターマークの設定の開始
    Viewer1.Toolbar.Tools.RemoveAt(21)
    '-----------------------------------------
    '連続ページ　削除
    Viewer1.Toolbar.Tools.RemoveAt(6)
    '単一ページ削除
    Viewer1.Toolbar.Tools.RemoveAt(5)
    '-----------------------------------------
    '保存
    Viewer1.Toolbar.Tools.RemoveAt(1)
    '印刷
    Viewer1.Toolbar.Tools.RemoveAt(0)
    '印刷メニュー名称変更
    Viewer1.Toolbar.Tools.Item(0).Caption = "印刷"
    ' Item(0) is the tool that stood at index 2 before the two lowest removals.
    Viewer1.Toolbar.Tools.Item(0).ToolTip = "印刷"
    '検索の名称変更
    Viewer1.Toolbar.Tools.Item(3).ToolTip = "検索"
    '単一ページ名称変更
    Viewer1.Toolbar.Tools.Item(5).ToolTip = "単一ページ"
    '複数ページ名称変更
    Viewer1.Toolbar.Tools.Item(6).ToolTip = "複数ページ"
    '連続ページ名称変更
    Viewer1.Toolbar.Tools.Item(7).ToolTip = "連続ページ"
    '縮小
    Viewer1.Toolbar.Tools.Item(9).ToolTip = "縮小"
    '拡大
    Viewer1.Toolbar.Tools.Item(10).ToolTip = "拡大"
    'ズーム
    Viewer1.Toolbar.Tools.Item(11).ToolTip = "ズーム"
    '前ページ
    Viewer1.Toolbar.Tools.Item(13).ToolTip = "前ページ"
    '次ページ
    Viewer1.Toolbar.Tools.Item(14).ToolTip = "次ページ"
    '現在のページ番号
    Viewer1.Toolbar.Tools.Item(15).ToolTip = "現在のページ番号"
  End Sub
  '***************************************************************************
  '*　エクスポートメニュー追加
  '***************************************************************************
  Private Sub AddExportMenu()
    'PDF形式のエクスポートを追加
    Dim ePDF As New Button
    ePDF.ImageIndex = 13
    ePDF.ButtonStyle = ButtonStyle.TextAndIcon
    ePDF.Caption = "PDFの保存"
    ' Viewer1_ToolClick matches Id 1000 to start Export.
    ePDF.Id = 1000
    ePDF.ToolTip = "PDF形式でファイルに保存を行います。"
    ' Inserted at index 3 before ChangeMenu runs, which moves it to index 1 once the first two
    ' tools are removed.
    Viewer1.Toolbar.Tools.Insert(3, ePDF)
  End Sub

  '***************************************************************************
  '*　IDごとのイベント処理
  '***************************************************************************
  Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick
    Try
      ' Only the PDF button's Id is handled, and clicks on other tools fall through. Any error,
      ' including one from Export, is shown in full with its stack trace.
      Select Case e.Tool.Id
          '******************************************************************
          'エクスポートボタンの処理
          '******************************************************************
          'PDF出力
        Case 1000
          Export()
      End Select
    Catch ex As Exception
      MessageBoxCust.Show(ex.ToString)
    End Try
  End Sub
  '***************************************************************************
  '*エクスポート変換処理
  '***************************************************************************
  Private Sub Export()
    Dim filedia As New SaveFileDialog
    ' A fresh report instance is built from the same copied table, because the one shown in the
    ' viewer was already disposed by AReport.
    Dim rpt As New RptKinsenSekouMain(_dtReportTable, _LineName, _TettouCount)
    Dim pdf As New Export.Pdf.PdfExport       'PDFエクスポート用オブジェクト
    Try
      filedia.AddExtension = True
      filedia.DefaultExt = "pdf"
      filedia.Filter = "PDFファイル(*.pdf)|*.pdf"
      ' The suggested name is the line name followed by the date in brackets; AddExtension appends
      ' .pdf.
      filedia.FileName = _LineName + "[" + Date.Now.Date.ToString("yyyyMMdd") + "]"
      If filedia.ShowDialog = DialogResult.OK Then                    'ファイル名を設定して、保存ボタンが押された時
        rpt.Run(False)
        pdf.Export(rpt.Document, filedia.FileName)
      Else
        ' Exit Sub inside Try still runs Finally, so cancelling disposes everything and skips the
        ' success message.
        Exit Sub
      End If
    Catch ex As Exception
      MessageBoxCust.Show("PDFの保存に失敗しました。" + System.Environment.NewLine + System.Environment.NewLine + _
                          ex.Message, "PDFの保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
      ' The error path also disposes everything in Finally and never reaches the success message.
      Exit Sub
    Finally
      filedia.Dispose()
      rpt.Dispose()
      pdf.Dispose()
    End Try
    ' Reached only when the export completed without an error.
    MessageBoxCust.Show(filedia.FileName + System.Environment.NewLine + "に保存しました。", "PDFの保存完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
  End Sub


End Class
