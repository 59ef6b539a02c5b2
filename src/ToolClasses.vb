' Exports a C1FlexGrid to an Excel workbook or a PDF and opens the resulting file with the shell.
' Excel_Export saves the grid, reloads the file as a C1XLBook to freeze the top row and add page
' settings, then saves it again. FlexPdfCreator cuts the grid into bitmap tiles when it is
' constructed, and Save then places one tile per page, scaling every tile by one shared zoom. Both
' paths retry under numbered names derived from Excel_Speicherort when saving over an existing
' file fails.
Imports System.Drawing.Printing
Imports C1.Win.C1FlexGrid
Imports C1.C1Excel
Imports C1.C1Pdf

Module ExcelExport1

    ''' <summary>
    ''' Speicherort is a path without an extension, and ".xls" is appended at every use; Kopfzeile,
    ''' Fußzeile and Excel_Speicherort are declared outside this module.
    ''' </summary>
    Public Sub Excel_Export(ByRef fg As C1.Win.C1FlexGrid.C1FlexGrid, ByVal Speicherort As String, ByVal Querformat As Boolean)

        Dim book As C1.C1Excel.C1XLBook = New C1.C1Excel.C1XLBook()
        Dim sheet As C1.C1Excel.XLSheet
        Dim ps As C1.C1Excel.XLPrintSettings
        Dim nummer As Integer = 0
        Dim neustart As Boolean

        ' The grid has no fixed rows while it is saved; the Finally block then sets exactly one
        ' fixed row, whatever the count was before, even when saving throws.
        fg.Rows.Fixed = 0
        Try
            ' An exception from SaveExcel where the file exists, such as a file still open,
            ' retries under Excel_Speicherort & "_1", then "_2", and so on; any other is passed on.
            ' The suffix is built from Excel_Speicherort, not from the passed Speicherort.
            Do
                Try
                    neustart = False
                    fg.SaveExcel(Speicherort & ".xls", C1.Win.C1FlexGrid.FileFlags.SaveMergedRanges)
                Catch When System.IO.File.Exists(Speicherort & ".xls")
                    neustart = True
                    nummer = nummer + 1
                    Speicherort = Excel_Speicherort & "_" & nummer
                End Try
            Loop While neustart

            ' The workbook is reloaded from the file that was actually written, so the page
            ' settings land in the same, possibly renamed, file.
            book.Load(Speicherort & ".xls")

            sheet = book.Sheets(0)
            sheet.Rows.Frozen = 1

            ps = sheet.PrintSettings

            If Querformat = True Then ps.Landscape = True Else ps.Landscape = False
            ps.MarginTop = 1.0
            ps.MarginBottom = 1.2
            ps.Header = Kopfzeile
            ps.Footer = Fußzeile
            ps.MarginHeader = 0.3
            ps.MarginFooter = 0.3

            book.Save(Speicherort & ".xls")

            ' Opens the saved workbook with whatever application the shell has registered for
            ' .xls.
            System.Diagnostics.Process.Start(Speicherort & ".xls")

        Finally
            fg.Rows.Fixed = 1
        End Try

    End Sub


End Module

''' <summary>
''' Holds the grid as bitmap tiles along with the header and footer text. Construct it, then call
''' Save to write and open the PDF.
''' </summary>
Public Class FlexPdfCreator

    Dim Headline, Fuß_Zeile As String
    Dim Breit As Boolean
    Private _images As System.Collections.ArrayList
    ''' <summary>
    ''' Scale applied to every tile. It is reset on page 0 and drops below 1 only when the largest
    ''' tile would not fit the page.
    ''' </summary>
    Private _zoom As Single = 1.0

    Public Sub New(ByVal flex As C1FlexGrid, Überschrift As String, Fuß_Text As String, Breitformat As Boolean)
        Headline = Überschrift
        Fuß_Zeile = Fuß_Text
        Breit = Breitformat

        Dim frow, lrow, fcol, lcol As Integer

        '' render grid into array of bitmap images
        _images = New System.Collections.ArrayList()
        ' split grid into bitmap tiles
        fcol = flex.Cols.Fixed
        lcol = flex.Cols.Fixed
        ' A column whose UserData is "*" ends a column band, and so does the last column; rows are
        ' split the same way inside each band. For example, with one fixed column, ten columns and
        ' a marker on column 5, the bands are columns 1–5 and 6–9.
        For count1 As Integer = flex.Cols.Fixed To flex.Cols.Count - 1
            ' AndAlso binds tighter than OrElse, so the test reads: last column, or UserData
            ' present and equal to "*".
            If count1 = (flex.Cols.Count - 1) OrElse Not flex.Cols(count1).UserData Is Nothing AndAlso flex.Cols(count1).UserData.ToString() = "*" Then
                lcol = count1
                frow = flex.Rows.Fixed
                lrow = flex.Rows.Fixed
                For count2 As Integer = flex.Rows.Fixed To flex.Rows.Count - 1
                    If count2 = (flex.Rows.Count - 1) OrElse _
                      Not flex.Rows(count2).UserData Is Nothing AndAlso flex.Rows(count2).UserData.ToString() = "*" Then
                        ' yes, append bitmap tile to list
                        lrow = count2
                        ' Tiles are added band by band, all row tiles of one column band before
                        ' the next band, and this order becomes the page order of the PDF.
                        _images.Add(flex.CreateImage(frow, fcol, lrow, lcol))

                        ' and end current tile
                        frow = count2 + 1
                    End If
                Next
                ' and start the next column band
                fcol = count1 + 1
            End If
        Next

    End Sub

    ''' <summary>
    ''' An art value of 0 gives portrait pages and any other value gives landscape; the file is
    ''' named after Excel_Speicherort, not after any grid property.
    ''' </summary>
    Public Sub Save(art As Integer)
        Dim neustart As Boolean
        Dim nummer As Integer = 0
        Dim Speicherort As String = Excel_Speicherort
        Try

            Dim pdf As New C1PdfDocument()
            If art = 0 Then
                pdf.Landscape = False
            Else
                pdf.Landscape = True
            End If

            ' draw Image
            For i As Integer = 0 To _images.Count - 1
                DrawPageImage(pdf, i)
            Next i
            '' save and show
            Do
                Try
                    neustart = False
                    pdf.Save(Speicherort & ".pdf")
                Catch ex As Exception When System.IO.File.Exists(Speicherort & ".pdf")
                    neustart = True
                    nummer = nummer + 1
                    Speicherort = Excel_Speicherort & "_" & nummer
                End Try
            Loop While neustart
            System.Diagnostics.Process.Start(Speicherort & ".pdf")
        Catch
            MsgBox("Es ist bereits eine Datei mit gleichem Namen geöffnet !")
        End Try
    End Sub

    Private Sub DrawPageImage(pdf As C1PdfDocument, index As Integer)

        Dim bounds As RectangleF = pdf.PageRectangle
        ' Insets every side by 72 units; tiles are placed inside this inner rectangle.
        bounds.Inflate(-72, -72)

        ' compute zoom so that the largest tile fits on a page
        If index = 0 Then
            Dim maxSize As SizeF
            For Each tile As Image In _images
                maxSize.Height = Math.Max(maxSize.Height, tile.Height)
                maxSize.Width = Math.Max(maxSize.Width, tile.Width)
            Next
            Dim pageSize As SizeF = bounds.Size
            _zoom = 1.0F
            Dim zoomX As Single = pageSize.Width / maxSize.Width
            Dim zoomY As Single = pageSize.Height / maxSize.Height
            ' The zoom only shrinks tiles and never enlarges them. The largest width and largest
            ' height may come from different tiles. For example, an inner area of 468 by 648 with
            ' a largest tile of 936 by 300 gives zoomX 0.5 and zoomY 2.16, so _zoom becomes 0.5.
            If zoomX < 1.0F OrElse zoomY < 1.0F Then
                _zoom = Math.Min(zoomX, zoomY)
            End If
        End If

        Dim fontKopf As New Font("Arial", 10)
        Dim ufont As New Font("Arial", 8)
        ' When Breit is False the footer box moves down to y 730; otherwise it stays at y 550. The
        ' header box is always at the top.
        Dim ORect As New Rectangle(72, 550, 500, 50)
        Dim kopfRect As New RectangleF(72, 10, 500, 50)
        If Not Breit Then
            ORect.X = 72
            ORect.Y = 730
            ORect.Width = 500
            ORect.Height = 50
        End If

        Dim sf As New StringFormat()
        sf.Alignment = StringAlignment.Near
        sf.LineAlignment = StringAlignment.Center
        pdf.DrawString(Headline, fontKopf, Brushes.Black, kopfRect, sf)
        pdf.DrawString(Fuß_Zeile, ufont, Brushes.Black, ORect, sf)
        ' The header frame is black only when there is a headline, so an empty headline gets an
        ' invisible white frame; the footer frame is always white.
        If Headline = "" Then
            pdf.DrawRectangle(Pens.White, kopfRect)
        Else
            pdf.DrawRectangle(Pens.Black, kopfRect)
        End If
        pdf.DrawRectangle(Pens.White, ORect)

        ' draw bitmap tiles on subsequent pages
        Dim rc As RectangleF = bounds
        Dim img As Image
        img = _images(index)
        ' Adjust rectangle by current zoom and width/length of the current image.
        rc.Width = img.Width * _zoom
        rc.Height = img.Height * _zoom
        ' Start a new page for every tile after the first
        If index > 0 Then
            ' The header and footer are drawn again after NewPage so that each later page carries
            ' them as well.
            pdf.NewPage()
            pdf.DrawString(Headline, fontKopf, Brushes.Black, kopfRect, sf)
            pdf.DrawString(Fuß_Zeile, ufont, Brushes.Black, ORect, sf)
            If Headline = "" Then
                pdf.DrawRectangle(Pens.White, kopfRect)
            Else
                pdf.DrawRectangle(Pens.Black, kopfRect)
            End If
            pdf.DrawRectangle(Pens.White, ORect)
        End If
        pdf.DrawImage(img, rc)

    End Sub

End Class
