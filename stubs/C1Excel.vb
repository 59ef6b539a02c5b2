' Stand-in for C1.C1Excel, a library that no registry serves. It holds only the members that the
' program calls and hands the .xls format on to NPOI.
Imports System.IO
Imports System.Text.RegularExpressions
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Namespace C1.C1Excel

    Public Class C1XLBook
        Private _book As New HSSFWorkbook()
        ''' <summary>
        ''' A new book holds no sheet, so Sheets(0) throws until Load has run, unlike C1XLBook,
        ''' which starts out with one empty sheet.
        ''' </summary>
        Private ReadOnly _sheets As New List(Of XLSheet)

        Public Sub Load(path As String)
            Using fs = File.OpenRead(path)
                _book = New HSSFWorkbook(fs)
            End Using
            _sheets.Clear()
            For i = 0 To _book.NumberOfSheets - 1
                ' Each sheet's Frozen and PrintSettings start at their defaults, not at the values
                ' in the loaded file, and Save writes those defaults over the file's own settings.
                ' C1XLBook instead reads these settings from the file on Load.
                _sheets.Add(New XLSheet(_book.GetSheetAt(i)))
            Next
        End Sub

        Public ReadOnly Property Sheets(index As Integer) As XLSheet
            Get
                Return _sheets(index)
            End Get
        End Property

        Public Sub Save(path As String)
            For Each sheet In _sheets
                sheet.Apply()
            Next
            Using fs As New FileStream(path, FileMode.Create)
                _book.Write(fs)
            End Using
        End Sub
    End Class

    Public Class XLSheet
        Private ReadOnly _sheet As ISheet

        Friend Sub New(sheet As ISheet)
            _sheet = sheet
        End Sub

        Public ReadOnly Property Rows As New XLRowCollection
        Public ReadOnly Property PrintSettings As New XLPrintSettings

        Friend Sub Apply()
            If Rows.Frozen > 0 Then _sheet.CreateFreezePane(0, Rows.Frozen)
            Dim ps = PrintSettings
            _sheet.PrintSetup.Landscape = ps.Landscape
            _sheet.SetMargin(MarginType.TopMargin, ps.MarginTop)
            _sheet.SetMargin(MarginType.BottomMargin, ps.MarginBottom)
            _sheet.SetMargin(MarginType.HeaderMargin, ps.MarginHeader)
            _sheet.SetMargin(MarginType.FooterMargin, ps.MarginFooter)
            SetSections(_sheet.Header, ps.Header)
            SetSections(_sheet.Footer, ps.Footer)
        End Sub

        ''' <summary>Splits Excel's &amp;L, &amp;C and &amp;R sections; text before any of them is centred.
        ''' The other &amp;-codes stay in the text.</summary>
        Private Shared Sub SetSections(target As IHeaderFooter, text As String)
            Dim parts As New Dictionary(Of Char, String) From {{"L"c, ""}, {"C"c, ""}, {"R"c, ""}}
            Dim section = "C"c
            For Each piece In Regex.Split(If(text, ""), "(&[LCR])")
                If Regex.IsMatch(piece, "^&[LCR]$") Then section = piece(1) Else parts(section) &= piece
            Next
            target.Left = parts("L"c)
            target.Center = parts("C"c)
            target.Right = parts("R"c)
        End Sub
    End Class

    Public Class XLRowCollection
        Public Property Frozen As Integer
    End Class

    ''' <summary>Margins in inches.</summary>
    Public Class XLPrintSettings
        Public Property Landscape As Boolean
        Public Property MarginTop As Double = 0.75
        Public Property MarginBottom As Double = 0.75
        Public Property MarginHeader As Double = 0.3
        Public Property MarginFooter As Double = 0.3
        Public Property Header As String
        Public Property Footer As String
    End Class

End Namespace
