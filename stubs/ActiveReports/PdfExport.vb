' Stand-in for the report engine's PDF export (see ActiveReport3.vb): writes the text of the
' document's pages into a PDF file through PDFsharp, with the IPA Gothic font for Japanese.
Imports Doc = DataDynamics.ActiveReports.Document
Imports System.ComponentModel
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace Export.Pdf

    Public Class PdfExport
        Inherits Component

        Private Const FontFile As String = "/usr/share/fonts/opentype/ipafont-gothic/ipag.ttf"

        Public Sub Export(ByVal document As Doc.Document, ByVal filePath As String)
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New IpaGothic
            Using pdf As New PdfDocument
                For Each p As Doc.Page In document.Pages
                    Dim page As PdfPage = pdf.AddPage()
                    ' Every page is A4 here; the real export takes each page's size from the
                    ' document.
                    page.Size = PdfSharp.PageSize.A4
                    Using g As XGraphics = XGraphics.FromPdfPage(page)
                        For Each item As Doc.PageItem In p.Items
                            Dim font As New XFont("IPAGothic", item.FontSize, XFontStyleEx.Regular, New XPdfFontOptions(PdfFontEncoding.Unicode))
                            g.DrawString(item.Text, font, XBrushes.Black, item.X * 72, item.Y * 72, XStringFormats.TopLeft)
                        Next
                    End Using
                Next
                pdf.Save(filePath)
            End Using
        End Sub

        ''' <summary>Every typeface is IPA Gothic.</summary>
        Private Class IpaGothic
            Implements IFontResolver

            Public Function ResolveTypeface(ByVal familyName As String, ByVal bold As Boolean, ByVal italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
                Return New FontResolverInfo("IPAGothic")
            End Function

            Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
                Return File.ReadAllBytes(FontFile)
            End Function
        End Class

    End Class

End Namespace
