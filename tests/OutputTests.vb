Imports NPOI.SS.UserModel
Imports Rechtsformvergleich

''' <summary>
''' Checks the output paths of a calculated comparison: print preview, Excel and PDF export, and how
''' the PDF is cut into page tiles. Each test first calculates at a 100 % holding, then presses a
''' toolbar item and answers any dialogs through UI.Answering. The exports write to the module-level
''' Excel_Speicherort with an extension added, so each test deletes its target first and reads the
''' file back with NPOI or PdfSharpCore.
''' </summary>
Public Class OutputTests
    Private Shared Function Calculated() As Form1
        Dim form = UI.MainForm()
        form.Beteiligung.Value = 100
        CalculateTests.Calculate(form)
        Return form
    End Function

    ''' <summary>Presses the export button with the export folder missing; returns the dialogs seen.</summary>
    Private Shared Function ExportToMissingFolder(button As ToolStripItem) As List(Of String)
        ' Excel_Speicherort is shared by all exports. Finally restores it even if answering fails,
        ' so later tests write to the usual location.
        Dim folder = Excel_Speicherort
        Excel_Speicherort = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"), "x")
        Try
            Return UI.Answering(Function(f) UI.Press(f, "OK"), Sub() button.PerformClick())
        Finally
            Excel_Speicherort = folder
        End Try
    End Function

    <Fact>
    Public Sub PrintShowsThePreviewOfTheGrid()
        UI.Run(Sub()
                   Dim form = Calculated()
                   Dim doc = form.fg.PrintParameters.PrintDocument
                   Dim pages = 0
                   Dim count As System.Drawing.Printing.PrintPageEventHandler = Sub(s, e) pages += 1
                   Dim ticks = 0
                   Dim preview = False
                   AddHandler doc.PrintPage, count
                   UI.Answering(Function(f)
                                    preview = TypeOf f Is PrintPreviewDialog
                                    ticks += 1
                                    ' While the preview shows no page yet, returning False leaves
                                    ' the dialog open and the function is called again, up to 50
                                    ' times, before the dialog is closed.
                                    If preview AndAlso pages = 0 AndAlso ticks < 50 Then Return False
                                    f.Close()
                                    Return True
                                End Function, Sub() form.ToolStripButtonDrucken.PerformClick())
                   ' The handler is removed because the document belongs to the grid and would go
                   ' on counting in later prints.
                   RemoveHandler doc.PrintPage, count
                   Assert.True(preview)
                   Assert.True(pages >= 1)
                   Assert.Equal("Rechtsformvergleich", doc.DocumentName)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExcelExportWritesTheGridWithFrozenRowAndPrintSettings()
        UI.Run(Sub()
                   Dim form = Calculated()
                   Dim path = Excel_Speicherort & ".xls"
                   ' The file is deleted first so the file read below can only come from this
                   ' export.
                   IO.File.Delete(path)
                   ' Opening the written file needs a desktop; its failure is answered.
                   UI.Answering(Function(f) UI.Press(f, "OK"), Sub() form.ToolStripExcel.PerformClick())
                   Using fs = IO.File.OpenRead(path)
                       Dim sheet = New NPOI.HSSF.UserModel.HSSFWorkbook(fs).GetSheetAt(0)
                       Assert.Equal("Gewerbesteuer", sheet.GetRow(71).GetCell(1).StringCellValue)
                       Assert.Equal(5285.0, sheet.GetRow(71).GetCell(2).NumericCellValue)
                       Assert.Equal("###,##0.00", sheet.GetRow(71).GetCell(2).CellStyle.GetDataFormatString())
                       ' Hidden grid rows and columns carry over to the sheet as zero-height rows
                       ' and hidden columns.
                       Assert.True(sheet.GetRow(10).ZeroHeight)
                       Assert.True(sheet.IsColumnHidden(5))
                       Assert.Equal(1, sheet.PaneInformation.HorizontalSplitTopRow)
                       Assert.False(sheet.PrintSetup.Landscape)
                       Assert.Equal(1.2, sheet.GetMargin(MarginType.BottomMargin), 6)
                       Assert.Equal("Rechtsformvergleich", sheet.Header.Center)
                       Assert.Equal("Seite: &P/&N", sheet.Footer.Right)
                   End Using
                   ' The export leaves the grid's fixed row count at 1, and so does the failed
                   ' export below.
                   Assert.Equal(1, form.fg.Rows.Fixed)
                   ' A folder that is missing ends the export with a message.
                   Assert.Single(ExportToMissingFolder(form.ToolStripExcel))
                   Assert.Equal(1, form.fg.Rows.Fixed)
               End Sub)
    End Sub

    <Fact>
    Public Sub PdfExportWritesOnePagePerTile()
        UI.Run(Sub()
                   Dim form = Calculated()
                   form.combo5.SelectedIndex = 2
                   Dim path = Excel_Speicherort & ".pdf"
                   IO.File.Delete(path)
                   ' This deletion stops the later check for a _1 file from seeing an earlier
                   ' run's leftover.
                   IO.File.Delete(Excel_Speicherort & "_1.pdf")
                   UI.Answering(Function(f) UI.Press(f, "OK"), Sub() form.Export.PerformClick())
                   ' Tiles start at one, plus one for each row marked "*" in UserData; the loop
                   ' stops before the last row.
                   Dim tiles = 1
                   For r = form.fg.Rows.Fixed To form.fg.Rows.Count - 2
                       If "*".Equals(form.fg.Rows(r).UserData) Then tiles += 1
                   Next
                   Using pdf = PdfSharpCore.Pdf.IO.PdfReader.Open(path, PdfSharpCore.Pdf.IO.PdfDocumentOpenMode.Import)
                       Assert.Equal(tiles, pdf.PageCount)
                   End Using
                   ' Only a failed save is retried under another name.
                   Assert.False(IO.File.Exists(Excel_Speicherort & "_1.pdf"))
                   ' A folder that is missing ends the export with a message.
                   Assert.Single(ExportToMissingFolder(form.Export))
               End Sub)
    End Sub

    <Fact>
    Public Sub PdfTilesFollowTheColumnBands()
        UI.Run(Sub()
                   Dim fg = Calculated().fg
                   For c = 0 To fg.Cols.Count - 1
                       ' Only column 2 is marked, which gives two column bands.
                       fg.Cols(c).UserData = If(c = 2, "*", Nothing)
                   Next
                   ' The private image list of a new FlexPdfCreator is read by reflection.
                   Dim images = DirectCast(UI.Field(New FlexPdfCreator(fg, "", "", False), "_images"), ArrayList)
                   Dim whole = fg.CreateImage(fg.Rows.Fixed, fg.Cols.Fixed, fg.Rows.Fixed, fg.Cols.Count - 1).Width
                   ' The first image and the one at Count \ 2 together must span the whole
                   ' scrollable width, so the two bands split at the mark with no gap or overlap.
                   Assert.Equal(whole, images(0).Width + images(images.Count \ 2).Width)
               End Sub)
    End Sub
End Class
