' Stand-in for the report engine (ActiveReports): a report is sections of text controls; Run fires
' ReportStart, then FetchData once a row of the DataSource, and lays the text of the controls out
' on the Document's pages. No drawing beyond the text, no printing.
Imports Doc = DataDynamics.ActiveReports.Document
Imports System.ComponentModel

''' <summary>A report: its sections, its data and the document that Run makes.</summary>
Public Class ActiveReport3
    Inherits Component

    Public Class FetchEventArgs
        Inherits EventArgs
        Public Property EOF As Boolean
    End Class

    Public Delegate Sub FetchEventHandler(ByVal sender As Object, ByVal eArgs As FetchEventArgs)

    Public Event ReportStart As EventHandler
    Public Event FetchData As FetchEventHandler

    Public ReadOnly Property Sections As New List(Of Section)
    Public ReadOnly Property Fields As New FieldCollection
    Public Property DataSource As Object
    Public ReadOnly Property Document As New Doc.Document("ARNet Document")

    Public Sub Run()
        Run(False)
    End Sub

    Public Sub Run(ByVal syncDocument As Boolean)
        Document.Pages.Clear()
        Dim w As New PageWriter(Document, Sections.OfType(Of PageHeader)().FirstOrDefault())
        Render(w, 0)
    End Sub

    ''' <summary>Lays the report out from the writer's place on, shifted right by left.</summary>
    Friend Sub Render(ByVal w As PageWriter, ByVal left As Single)
        RaiseEvent ReportStart(Me, EventArgs.Empty)
        For Each s As ReportHeader In Sections.OfType(Of ReportHeader)()
            w.Place(s, left)
        Next
        Dim detail As Detail = Sections.OfType(Of Detail)().FirstOrDefault()
        Dim table As DataTable = TryCast(DataSource, DataTable)
        If table Is Nothing Then
            If detail IsNot Nothing Then w.Place(detail, left)
            Return
        End If
        For Each row As DataRow In table.Rows
            If row.RowState = DataRowState.Deleted Then Continue For
            For Each c As DataColumn In table.Columns
                Fields(c.ColumnName).Value = row(c)
            Next
            RaiseEvent FetchData(Me, New FetchEventArgs)
            If detail IsNot Nothing Then w.Place(detail, left)
        Next
    End Sub

End Class

''' <summary>The values of the current row, by column name.</summary>
Public Class FieldCollection
    Private ReadOnly _fields As New Dictionary(Of String, Field)

    Default Public ReadOnly Property Item(ByVal name As String) As Field
        Get
            If Not _fields.ContainsKey(name) Then _fields(name) = New Field
            Return _fields(name)
        End Get
    End Property
End Class

Public Class Field
    Public Property Value As Object
End Class

''' <summary>A band of controls; positions and sizes in inches.</summary>
Public MustInherit Class Section
    Public Property Name As String
    Public Property Height As Single
    Public ReadOnly Property Controls As New List(Of ARControl)
End Class

''' <summary>Printed at the top of every page.</summary>
Public Class PageHeader
    Inherits Section
End Class

''' <summary>Printed once, before the rows.</summary>
Public Class ReportHeader
    Inherits Section
End Class

''' <summary>Printed once a row, or once for a report without data.</summary>
Public Class Detail
    Inherits Section
End Class

Public MustInherit Class ARControl
    Public Property Name As String
    Public Property Left As Single
    Public Property Top As Single
    Public Property Width As Single
    Public Property Height As Single
End Class

Public Class TextBox
    Inherits ARControl
    Public Property Text As String = ""
    Public Property FontSize As Single = 9
End Class

Public Class Label
    Inherits TextBox
End Class

''' <summary>Another report laid out in place, its rows flowing on over the pages.</summary>
Public Class SubReport
    Inherits ARControl
    Public Property Report As ActiveReport3
End Class

''' <summary>Puts sections on the pages, starting a new page where one is full.</summary>
Friend Class PageWriter
    Private ReadOnly _document As Doc.Document
    Private ReadOnly _pageHeader As Section
    Private _page As Doc.Page
    Private _y As Single

    Public Sub New(ByVal document As Doc.Document, ByVal pageHeader As Section)
        _document = document
        _pageHeader = pageHeader
        NewPage()
    End Sub

    Private Sub NewPage()
        _page = New Doc.Page
        _document.Pages.Add(_page)
        _y = Doc.Page.Margin
        If _pageHeader IsNot Nothing Then Place(_pageHeader, 0)
    End Sub

    Public Sub Place(ByVal s As Section, ByVal left As Single)
        Dim height As Single = Math.Max(s.Height, s.Controls.Where(Function(c) Not TypeOf c Is SubReport).Select(Function(c) c.Top + c.Height).DefaultIfEmpty(0).Max())
        If _y + height > Doc.Page.PageHeight - Doc.Page.Margin AndAlso _page.Items.Count > 0 AndAlso s IsNot _pageHeader Then NewPage()
        Dim top As Single = _y
        For Each t As TextBox In s.Controls.OfType(Of TextBox)()
            _page.Items.Add(New Doc.PageItem(Doc.Page.Margin + left + t.Left, top + t.Top, t.Text, t.FontSize))
        Next
        _y = top + height
        For Each r As SubReport In s.Controls.OfType(Of SubReport)()
            _y = Math.Max(_y, top + r.Top)
            r.Report.Render(Me, left + r.Left)
        Next
    End Sub
End Class
