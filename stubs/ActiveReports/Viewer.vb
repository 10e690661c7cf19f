' Stand-in for the report engine's viewer (see ActiveReport3.vb): a toolbar over the document's
' pages, drawn one under another. Its tools do nothing but raise ToolClick.
Imports Doc = DataDynamics.ActiveReports.Document
Imports System.Drawing
Imports System.Windows.Forms

Namespace Viewer

    Public Enum ViewType
        Normal
        MultiplePage
        Continuous
    End Enum

    ''' <summary>
    ''' These settings are only stored here and change nothing shown; in the real viewer, setting
    ''' CurrentPage or ViewType moves to that page or changes the layout.
    ''' </summary>
    Public Class ReportViewer
        Public Property CurrentPage As Integer
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As ViewType
    End Class

    Public Class TableOfContents
        Public Property Text As String
        Public Property Width As Integer
    End Class

    Public Class Viewer
        Inherits UserControl

        Private Const Dpi As Single = 72
        Private Const PageToolId As Integer = 19   'the default toolbar's ページ数
        Private ReadOnly _strip As New ToolStrip
        Private ReadOnly _pages As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = SystemColors.AppWorkspace}
        Private _document As Doc.Document

        Public Event ToolClick(ByVal sender As Object, ByVal e As Toolbar.ToolClickEventArgs)

        Public Sub New()
            Toolbar = New Toolbar.Toolbar(AddressOf ShowTools)
            Controls.Add(_pages)
            Controls.Add(_strip)
            AddHandler _pages.Paint, AddressOf PaintPages
            ShowPageCount(0)
            ShowTools()
        End Sub

        Public ReadOnly Property ReportViewer As New ReportViewer
        Public ReadOnly Property TableOfContents As New TableOfContents
        Public Property TabTitleLength As Integer
        Public ReadOnly Property Toolbar As Toolbar.Toolbar

        Public Property Document As Doc.Document
            Get
                Return _document
            End Get
            Set(ByVal value As Doc.Document)
                _document = value
                Dim count As Integer = If(value Is Nothing, 0, value.Pages.Count)
                _pages.AutoScrollMinSize = New Size(CInt(Doc.Page.PageWidth * Dpi) + 20, CInt((Doc.Page.PageHeight * Dpi + 10) * count) + 10)
                _pages.Invalidate()
                ShowPageCount(count)
            End Set
        End Property

        'The toolbar's page tool shows the document's page count
        Private Sub ShowPageCount(ByVal count As Integer)
            Dim tool As Toolbar.Tool = Toolbar.Tools.FirstOrDefault(Function(t) t.Id = PageToolId)
            If tool IsNot Nothing Then tool.Caption = If(count = 0, "", count & " ページ")
        End Sub

        Private Sub ShowTools()
            If Toolbar Is Nothing Then Return
            _strip.Items.Clear()
            _strip.Font = Toolbar.Font
            For Each t As Toolbar.Tool In Toolbar.Tools
                If TypeOf t Is Toolbar.Separator Then
                    _strip.Items.Add(New ToolStripSeparator)
                    Continue For
                End If
                Dim tool As Toolbar.Tool = t
                ' Each tool is a text button; ImageIndex and ButtonStyle are ignored here, while
                ' the real toolbar draws the tool's image as ButtonStyle says.
                Dim b As New ToolStripButton(t.Caption) With {.ToolTipText = t.ToolTip}
                AddHandler b.Click, Sub() RaiseEvent ToolClick(Me, New Toolbar.ToolClickEventArgs(tool))
                _strip.Items.Add(b)
            Next
        End Sub

        Private Sub PaintPages(ByVal sender As Object, ByVal e As PaintEventArgs)
            If _document Is Nothing Then Return
            Dim g As Graphics = e.Graphics
            g.TranslateTransform(_pages.AutoScrollPosition.X + 10, _pages.AutoScrollPosition.Y + 10)
            For Each p As Doc.Page In _document.Pages
                g.FillRectangle(Brushes.White, 0, 0, Doc.Page.PageWidth * Dpi, Doc.Page.PageHeight * Dpi)
                For Each item As Doc.PageItem In p.Items
                    'A point is one unit of the 72-per-inch layout, as the positions are
                    Using f As New Font(Font.FontFamily, item.FontSize, GraphicsUnit.Pixel)
                        g.DrawString(item.Text, f, Brushes.Black, item.X * Dpi, item.Y * Dpi)
                    End Using
                Next
                g.TranslateTransform(0, Doc.Page.PageHeight * Dpi + 10)
            Next
        End Sub

    End Class

End Namespace

Namespace Toolbar

    Public Enum ButtonStyle
        Icon
        Text
        TextAndIcon
    End Enum

    ''' <summary>A tool of the viewer's toolbar; a change shows at once.</summary>
    Public MustInherit Class Tool
        Private _caption As String = ""
        Private _toolTip As String = ""
        Friend Changed As Action = Sub()
                                   End Sub

        Public Property Id As Integer
        Public Property ImageIndex As Integer
        Public Property ButtonStyle As ButtonStyle

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                Changed()
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(ByVal value As String)
                _toolTip = value
                Changed()
            End Set
        End Property
    End Class

    Public Class Button
        Inherits Tool
    End Class

    Public Class Separator
        Inherits Tool
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs
        Public Sub New(ByVal tool As Tool)
            Me.Tool = tool
        End Sub
        Public ReadOnly Property Tool As Tool
    End Class

    Public Class ToolsCollection
        Inherits System.Collections.ObjectModel.Collection(Of Tool)

        Private ReadOnly _changed As Action

        Friend Sub New(ByVal changed As Action)
            _changed = changed
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Tool)
            item.Changed = _changed
            MyBase.InsertItem(index, item)
            _changed()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Tool)
            item.Changed = _changed
            MyBase.SetItem(index, item)
            _changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            _changed()
        End Sub
    End Class

    ''' <summary>The viewer's toolbar, with its default tools.</summary>
    Public Class Toolbar
        Private _font As Font = SystemFonts.DefaultFont
        Private ReadOnly _changed As Action

        Friend Sub New(ByVal changed As Action)
            _changed = changed
            Tools = New ToolsCollection(changed)
            For Each caption As String In {"目次", "", "印刷...", "", "コピー", "", "検索", "", "単一ページ", "複数ページ", "連続ページ", "", _
                                           "縮小", "拡大", "100%", "", "前ページ", "次ページ", "ページ数", "", "戻る", "進む", "注釈", "再表示"}
                Dim t As Tool = If(caption = "", CType(New Separator, Tool), New Button With {.Caption = caption, .ToolTip = caption})
                t.Id = Tools.Count + 1
                Tools.Add(t)
            Next
        End Sub

        Public ReadOnly Property Tools As ToolsCollection

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
                _changed()
            End Set
        End Property
    End Class

End Namespace
