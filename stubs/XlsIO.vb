' Stand-in for Syncfusion.XlsIO (ExcelEngine, IApplication, IWorkbook, IWorksheet, IRange, ...) from
' the Syncfusion.XlsIO.WinForms package. It hands on to NPOI: HSSF for .xls, XSSF for .xlsx.
' The I-names are interfaces in the real library; here they are plain classes callers only use as types.
Imports System.Globalization
Imports System.IO
Imports SS = NPOI.SS.UserModel
Imports NPOI.SS.Util
Imports NPOI.HSSF.UserModel
Imports NPOI.XSSF.UserModel

Namespace Syncfusion.XlsIO

    ''' <summary>
    ''' Maps the XlsIO calls the program makes onto NPOI workbooks. ExcelEngine owns one
    ''' IApplication, whose IWorkbooks list keeps every workbook it opens or creates so that Dispose
    ''' can close them all. Sheets, ranges, styles and fonts are thin wrappers built fresh on each
    ''' access; each holds only a reference back to its NPOI book or sheet and 0-based cell bounds,
    ''' so nothing is cached between calls. Reads never create rows or cells, while value and style
    ''' writes create any that are missing. Each style or font change clones the cell's current
    ''' style, so cells that shared a style are not changed together.
    ''' </summary>
    Public Enum ExcelVersion
        Excel97to2003
        Excel2007
        Excel2010
        Excel2013
        Excel2016
        Xlsx
    End Enum

    ''' <summary>Excel palette colours; the *Custom members (0-7) repeat the standard ones (8-15).</summary>
    Public Enum ExcelKnownColors
        BlackCustom = 0
        WhiteCustom
        RedCustom
        BrightGreenCustom
        BlueCustom
        YellowCustom
        MagentaCustom
        CyanCustom
        Black = 8
        White
        Red
        Bright_green
        Blue
        Yellow
        Magenta
        Cyan
        Dark_red
        Green
        Dark_blue
        Dark_yellow
        Violet
        Teal
        Grey_25_percent
        Grey_50_percent
    End Enum

    Public Class ExcelEngine
        Implements IDisposable
        Public ReadOnly Property Excel As New IApplication

        Public Sub Dispose() Implements IDisposable.Dispose
            Excel.Workbooks.CloseAll()
        End Sub
    End Class

    Public Class IApplication
        Public Property DefaultVersion As ExcelVersion = ExcelVersion.Excel2013
        Public ReadOnly Property Workbooks As IWorkbooks

        Friend Sub New()
            Workbooks = New IWorkbooks(Me)
        End Sub
    End Class

    Public Class IWorkbooks
        Private ReadOnly app As IApplication
        Private ReadOnly opened As New List(Of IWorkbook)

        Friend Sub New(app As IApplication)
            Me.app = app
        End Sub

        ''' <summary>Opens an .xls or .xlsx file (read into memory, so the file may stay open elsewhere).</summary>
        Public Function Open(fileName As String) As IWorkbook
            Dim ms As New MemoryStream()
            Using fs As New FileStream(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                fs.CopyTo(ms)
            End Using
            ms.Position = 0
            Return Keep(New IWorkbook(SS.WorkbookFactory.Create(ms)))
        End Function

        Public Function OpenReadOnly(fileName As String) As IWorkbook
            Return Open(fileName)
        End Function

        ''' <summary>A new workbook of DefaultVersion with the given number of sheets (Sheet1, Sheet2, ...).</summary>
        Public Function Create(Optional sheetCount As Integer = 1) As IWorkbook
            Dim wb As SS.IWorkbook
            If app.DefaultVersion = ExcelVersion.Excel97to2003 Then wb = New HSSFWorkbook() Else wb = New XSSFWorkbook()
            For i As Integer = 1 To Math.Max(1, sheetCount)
                wb.CreateSheet("Sheet" & i)
            Next
            Return Keep(New IWorkbook(wb))
        End Function

        Private Function Keep(wb As IWorkbook) As IWorkbook
            opened.Add(wb)
            Return wb
        End Function

        Friend Sub CloseAll()
            For Each wb In opened
                wb.Close()
            Next
            opened.Clear()
        End Sub
    End Class

    Public Class IWorkbook
        Friend ReadOnly Book As SS.IWorkbook
        Public ReadOnly Property Worksheets As IWorksheets

        Friend Sub New(book As SS.IWorkbook)
            Me.Book = book
            Worksheets = New IWorksheets(Me)
        End Sub

        Public Sub SaveAs(fileName As String)
            Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                Book.Write(fs, True)
            End Using
        End Sub

        Public Sub Close()
            Book.Close()
        End Sub
    End Class

    Public Class IWorksheets
        Private ReadOnly wb As IWorkbook

        Friend Sub New(wb As IWorkbook)
            Me.wb = wb
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return wb.Book.NumberOfSheets
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As IWorksheet
            Get
                Return New IWorksheet(wb, wb.Book.GetSheetAt(index))
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As IWorksheet
            Get
                Dim s = wb.Book.GetSheet(name)
                Return If(s Is Nothing, Nothing, New IWorksheet(wb, s))
            End Get
        End Property
    End Class

    Public Class IWorksheet
        Friend ReadOnly Workbook As IWorkbook
        Friend ReadOnly Sheet As SS.ISheet

        Friend Sub New(wb As IWorkbook, sheet As SS.ISheet)
            Workbook = wb
            Me.Sheet = sheet
        End Sub

        Public Property Name As String
            Get
                Return Sheet.SheetName
            End Get
            Set(value As String)
                Workbook.Book.SetSheetName(Workbook.Book.GetSheetIndex(Sheet), value)
            End Set
        End Property

        ''' <summary>A cell or block by address, e.g. "B2" or "A1:C5".</summary>
        Default Public ReadOnly Property Item(address As String) As IRange
            Get
                Return Range(address)
            End Get
        End Property

        Default Public ReadOnly Property Item(row As Integer, column As Integer) As IRange
            Get
                Return Range(row, column)
            End Get
        End Property

        Public ReadOnly Property Range(address As String) As IRange
            Get
                Dim a = CellRangeAddress.ValueOf(address.Replace("$", ""))
                Return New IRange(Me, a.FirstRow, a.FirstColumn, a.LastRow, a.LastColumn)
            End Get
        End Property

        ''' <summary>1-based row and column, as in XlsIO.</summary>
        Public ReadOnly Property Range(row As Integer, column As Integer) As IRange
            Get
                Return New IRange(Me, row - 1, column - 1, row - 1, column - 1)
            End Get
        End Property

        Public ReadOnly Property Range(row As Integer, column As Integer, lastRow As Integer, lastColumn As Integer) As IRange
            Get
                Return New IRange(Me, row - 1, column - 1, lastRow - 1, lastColumn - 1)
            End Get
        End Property

        ''' <summary>The block from the first to the last row and column holding a cell; LastRow is 0 on an empty sheet.</summary>
        Public ReadOnly Property UsedRange As IRange
            Get
                Dim r1 = -1, r2 = -1, c1 = Integer.MaxValue, c2 = -1
                For Each row As SS.IRow In Sheet
                    If row.LastCellNum <= 0 Then Continue For
                    If r1 < 0 Then r1 = row.RowNum
                    r2 = row.RowNum
                    c1 = Math.Min(c1, row.FirstCellNum)
                    c2 = Math.Max(c2, row.LastCellNum - 1)
                Next
                If r1 < 0 Then Return New IRange(Me, -1, -1, -1, -1)
                Return New IRange(Me, r1, c1, r2, c2)
            End Get
        End Property
    End Class

    ''' <summary>A block of cells (0-based inside, 1-based in Row/Column/LastRow/LastColumn).</summary>
    Public Class IRange
        Friend ReadOnly Worksheet As IWorksheet
        Friend ReadOnly R1, C1, R2, C2 As Integer

        Friend Sub New(ws As IWorksheet, r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer)
            Worksheet = ws
            Me.R1 = r1 : Me.C1 = c1 : Me.R2 = r2 : Me.C2 = c2
        End Sub

        Public ReadOnly Property Row As Integer
            Get
                Return R1 + 1
            End Get
        End Property
        Public ReadOnly Property Column As Integer
            Get
                Return C1 + 1
            End Get
        End Property
        Public ReadOnly Property LastRow As Integer
            Get
                Return R2 + 1
            End Get
        End Property
        Public ReadOnly Property LastColumn As Integer
            Get
                Return C2 + 1
            End Get
        End Property

        Private Function GetCell(r As Integer, c As Integer, create As Boolean) As SS.ICell
            If r < 0 OrElse c < 0 Then Return Nothing
            Dim rw = Worksheet.Sheet.GetRow(r)
            If rw Is Nothing Then
                If Not create Then Return Nothing
                rw = Worksheet.Sheet.CreateRow(r)
            End If
            Dim cell = rw.GetCell(c)
            If cell Is Nothing AndAlso create Then cell = rw.CreateCell(c)
            Return cell
        End Function

        Friend Iterator Function Cells(create As Boolean) As IEnumerable(Of SS.ICell)
            For r = R1 To R2
                For c = C1 To C2
                    Dim cell = GetCell(r, c, create)
                    If cell IsNot Nothing Then Yield cell
                Next
            Next
        End Function

        ''' <summary>The first cell's value as text: strings as they are, numbers in the current
        ''' culture, dates as date text, booleans TRUE/FALSE; "" for an empty cell. Setting stores text.</summary>
        Public Property Value As String
            Get
                Dim cell = GetCell(R1, C1, False)
                If cell IsNot Nothing AndAlso cell.CellType = SS.CellType.Formula Then
                    Try ' refresh the cached result; on failure the stored one stays
                        Worksheet.Workbook.Book.GetCreationHelper().CreateFormulaEvaluator().EvaluateFormulaCell(cell)
                    Catch
                    End Try
                End If
                Return ValueText(cell)
            End Get
            Set(v As String)
                ' Every cell of the block gets the string as text, so "42" stays a text cell;
                ' XlsIO's Value setter turns numeric and date text into numbers and dates.
                For Each cell In Cells(True)
                    If v Is Nothing Then cell.SetBlank() Else cell.SetCellValue(v)
                Next
            End Set
        End Property

        Public Property Text As String
            Get
                Return DisplayText
            End Get
            Set(v As String)
                Value = v
            End Set
        End Property

        ''' <summary>The first cell as Excel shows it (its number format applied; formulas evaluated).</summary>
        Public ReadOnly Property DisplayText As String
            Get
                Dim cell = GetCell(R1, C1, False)
                If cell Is Nothing Then Return ""
                Dim fmt As New SS.DataFormatter(CultureInfo.CurrentCulture)
                If cell.CellType = SS.CellType.Formula Then
                    Try
                        Return fmt.FormatCellValue(cell, Worksheet.Workbook.Book.GetCreationHelper().CreateFormulaEvaluator())
                    Catch
                        Return ValueText(cell)
                    End Try
                End If
                Return fmt.FormatCellValue(cell)
            End Get
        End Property

        Private Shared Function ValueText(cell As SS.ICell) As String
            If cell Is Nothing Then Return ""
            Dim t = cell.CellType
            If t = SS.CellType.Formula Then t = cell.CachedFormulaResultType
            Select Case t
                Case SS.CellType.String
                    Return cell.StringCellValue
                Case SS.CellType.Numeric
                    If SS.DateUtil.IsCellDateFormatted(cell) Then
                        Dim d As Date = cell.DateCellValue
                        Return If(d.TimeOfDay = TimeSpan.Zero, d.ToShortDateString(), d.ToString())
                    End If
                    Return cell.NumericCellValue.ToString(CultureInfo.CurrentCulture)
                Case SS.CellType.Boolean
                    Return If(cell.BooleanCellValue, "TRUE", "FALSE")
                Case SS.CellType.Error
                    Return SS.FormulaError.ForInt(cell.ErrorCellValue).String
                Case Else
                    Return ""
            End Select
        End Function

        Public ReadOnly Property CellStyle As IStyle
            Get
                Return New IStyle(Me)
            End Get
        End Property

        ''' <summary>Widens each column of the block to its longest displayed text.</summary>
        Public Sub AutofitColumns()
            Dim fmt As New SS.DataFormatter(CultureInfo.CurrentCulture)
            For c = C1 To C2
                If c < 0 Then Continue For
                Dim widest = 0
                For r = R1 To R2
                    Dim cell = GetCell(r, c, False)
                    If cell IsNot Nothing Then widest = Math.Max(widest, fmt.FormatCellValue(cell).Length)
                Next
                ' The width is the character count of the longest formatted value plus two, capped
                ' at 255 and given in 1/256ths of a character; it is not measured in the cell's
                ' font as XlsIO's autofit does.
                Worksheet.Sheet.SetColumnWidth(c, Math.Min(255, widest + 2) * 256)
            Next
        End Sub
    End Class

    ''' <summary>Style of a range: every change gives each cell of the range its own copy of its style.</summary>
    Public Class IStyle
        Friend ReadOnly Range As IRange

        Friend Sub New(range As IRange)
            Me.Range = range
        End Sub

        Public ReadOnly Property Font As IFont
            Get
                Return New IFont(Me)
            End Get
        End Property

        ''' <summary>Solid fill colour.</summary>
        Public Property Color As Color
            Get
                Dim cell = Range.Cells(False).FirstOrDefault()
                Dim xc = TryCast(cell?.CellStyle, XSSFCellStyle)?.FillForegroundXSSFColor
                If xc IsNot Nothing AndAlso xc.RGB IsNot Nothing Then Return Drawing.Color.FromArgb(xc.RGB(0), xc.RGB(1), xc.RGB(2))
                Return Drawing.Color.Empty
            End Get
            Set(v As Color)
                Change(Sub(wb, st)
                           st.FillPattern = SS.FillPattern.SolidForeground
                           If TypeOf st Is XSSFCellStyle Then
                               DirectCast(st, XSSFCellStyle).SetFillForegroundColor(New XSSFColor(New Byte() {v.R, v.G, v.B}))
                           Else
                               st.FillForegroundColor = DirectCast(wb, HSSFWorkbook).GetCustomPalette().FindSimilarColor(v.R, v.G, v.B).Indexed
                           End If
                       End Sub)
            End Set
        End Property

        Friend Sub Change(edit As Action(Of SS.IWorkbook, SS.ICellStyle))
            Dim wb = Range.Worksheet.Workbook.Book
            For Each cell In Range.Cells(True)
                Dim st = wb.CreateCellStyle()
                st.CloneStyleFrom(cell.CellStyle)
                edit(wb, st)
                cell.CellStyle = st
            Next
        End Sub
    End Class

    Public Class IFont
        Private ReadOnly style As IStyle

        Friend Sub New(style As IStyle)
            Me.style = style
        End Sub

        Private Function FirstFont() As SS.IFont
            Dim cell = style.Range.Cells(False).FirstOrDefault()
            Dim wb = style.Range.Worksheet.Workbook.Book
            Return If(cell Is Nothing, wb.GetFontAt(0), cell.CellStyle.GetFont(wb))
        End Function

        ''' <summary>Gives each cell of the range a copy of its font with one change.</summary>
        Private Sub Change(edit As Action(Of SS.IFont))
            style.Change(Sub(wb, st)
                             Dim old = st.GetFont(wb)
                             Dim f = wb.CreateFont()
                             f.FontName = old.FontName
                             f.FontHeight = old.FontHeight
                             f.IsBold = old.IsBold
                             f.IsItalic = old.IsItalic
                             f.Underline = old.Underline
                             f.IsStrikeout = old.IsStrikeout
                             f.Color = old.Color
                             edit(f)
                             st.SetFont(f)
                         End Sub)
        End Sub

        Public Property Bold As Boolean
            Get
                Return FirstFont().IsBold
            End Get
            Set(v As Boolean)
                Change(Sub(f) f.IsBold = v)
            End Set
        End Property

        Public Property Italic As Boolean
            Get
                Return FirstFont().IsItalic
            End Get
            Set(v As Boolean)
                Change(Sub(f) f.IsItalic = v)
            End Set
        End Property

        Public Property Size As Double
            Get
                Return FirstFont().FontHeightInPoints
            End Get
            Set(v As Double)
                Change(Sub(f) f.FontHeightInPoints = v)
            End Set
        End Property

        ''' <summary>Palette colour; the *Custom members map to the matching standard index 8-15.</summary>
        Public Property Color As ExcelKnownColors
            Get
                Return CType(FirstFont().Color, ExcelKnownColors)
            End Get
            Set(v As ExcelKnownColors)
                Dim idx = CShort(If(v < ExcelKnownColors.Black, v + 8, v))
                Change(Sub(f) f.Color = idx)
            End Set
        End Property
    End Class
End Namespace
