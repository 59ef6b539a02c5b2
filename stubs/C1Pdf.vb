' Stand-in for C1.C1Pdf, a library that no registry serves. It holds only the members that the
' program calls and hands the PDF format on to PdfSharpCore. Pages are US Letter, in points.
Imports System.IO
Imports PdfSharpCore.Drawing
Imports PdfSharpCore.Pdf

Namespace C1.C1Pdf

    Public Class C1PdfDocument
        Private ReadOnly _doc As New PdfDocument()
        Private _page As PdfPage
        Private _gfx As XGraphics
        Private _landscape As Boolean

        Public Sub New()
            NewPage()
        End Sub

        Public Property Landscape As Boolean
            Get
                Return _landscape
            End Get
            Set(value As Boolean)
                _landscape = value
                _page.Orientation = If(value, PdfSharpCore.PageOrientation.Landscape, PdfSharpCore.PageOrientation.Portrait)
            End Set
        End Property

        Public ReadOnly Property PageRectangle As RectangleF
            Get
                Return New RectangleF(0, 0, CSng(_page.Width.Point), CSng(_page.Height.Point))
            End Get
        End Property

        Private ReadOnly Property Gfx As XGraphics
            Get
                If _gfx Is Nothing Then _gfx = XGraphics.FromPdfPage(_page)
                Return _gfx
            End Get
        End Property

        Public Sub NewPage()
            If _gfx IsNot Nothing Then _gfx.Dispose()
            _gfx = Nothing
            _page = _doc.AddPage()
            _page.Size = PdfSharpCore.PageSize.Letter
            Landscape = _landscape
        End Sub

        ''' <summary>Draws each line of the text in the rectangle, aligned as the format says.</summary>
        Public Sub DrawString(text As String, font As Font, brush As Brush, rc As RectangleF, sf As StringFormat)
            Dim xfont As New XFont(font.Name, font.SizeInPoints, If(font.Bold, XFontStyle.Bold, XFontStyle.Regular))
            Dim ink = If(TypeOf brush Is SolidBrush, DirectCast(brush, SolidBrush).Color, Color.Black)
            ' Text breaks only at its own line breaks, and a line wider than the rectangle is not
            ' wrapped, unlike C1PdfDocument, which wraps text to the rectangle's width.
            Dim lines = If(text, "").Replace(vbCrLf, vbLf).Split(ChrW(10), ChrW(13))
            Dim lineHeight = xfont.GetHeight()
            Dim y As Double = rc.Y
            If sf.LineAlignment = StringAlignment.Center Then y += (rc.Height - lines.Length * lineHeight) / 2
            If sf.LineAlignment = StringAlignment.Far Then y += rc.Height - lines.Length * lineHeight
            Dim format = If(sf.Alignment = StringAlignment.Center, XStringFormats.TopCenter,
                         If(sf.Alignment = StringAlignment.Far, XStringFormats.TopRight, XStringFormats.TopLeft))
            For Each line In lines
                Gfx.DrawString(line, xfont, New XSolidBrush(XColor.FromArgb(ink.ToArgb())), New XRect(rc.X, y, rc.Width, lineHeight), format)
                y += lineHeight
            Next
        End Sub

        Public Sub DrawRectangle(pen As Pen, rc As RectangleF)
            Gfx.DrawRectangle(New XPen(XColor.FromArgb(pen.Color.ToArgb()), pen.Width), rc.X, rc.Y, rc.Width, rc.Height)
        End Sub

        Public Sub DrawImage(img As Image, rc As RectangleF)
            Dim png As New MemoryStream()
            img.Save(png, Imaging.ImageFormat.Png)
            Dim bytes = png.ToArray()
            Gfx.DrawImage(XImage.FromStream(Function() New MemoryStream(bytes)), rc.X, rc.Y, rc.Width, rc.Height)
        End Sub

        Public Sub Save(path As String)
            If _gfx IsNot Nothing Then _gfx.Dispose()
            _gfx = Nothing
            _doc.Save(path)
        End Sub
    End Class

End Namespace
