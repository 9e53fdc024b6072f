' Stand-in for Microsoft.Office.Interop.Excel: workbooks, sheets, cells and pivot tables kept in NPOI workbooks (.xls/.xlsx)
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util
Imports NPOI.HSSF.UserModel
Imports NPOI.XSSF.UserModel

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlCellType
        xlCellTypeLastCell = 11
    End Enum
    Public Enum XlConsolidationFunction
        xlSum = -4157
    End Enum
    Public Enum XlPivotFieldOrientation
        xlHidden = 0
        xlRowField = 1
        xlColumnField = 2
        xlPageField = 3
        xlDataField = 4
    End Enum
    Public Enum XlPivotTableSourceType
        xlDatabase = 1
    End Enum

    <ProgId("Excel.Application")>
    Public Class Application
        Friend ReadOnly Books As New List(Of Workbook)
        Friend ActiveWorkbook As Workbook
        Private Shown As Boolean
        Public ReadOnly Property Workbooks As New Workbooks(Me)
        Public ReadOnly Property CommandBars As New Microsoft.Office.Core.CommandBars
        Private Inter As Boolean = True
        ' Interactive again after a fill hands the shown Excel back to the user: its new workbooks are saved as on showing
        Public Property Interactive As Boolean
            Get
                Return Inter
            End Get
            Set(value As Boolean)
                Inter = value
                If value AndAlso Shown Then Visible = True
            End Set
        End Property
        Public Property DisplayAlerts As Boolean = True
        ' There is no screen: showing Excel saves each workbook never saved to the temp folder (Book1.xlsx, ...) for the user
        Public Property Visible As Boolean
            Get
                Return Shown
            End Get
            Set(value As Boolean)
                Shown = value
                If value Then
                    For Each wb In Books
                        If wb.FullName = "" Then wb.SaveAs(Path.Combine(Path.GetTempPath(), wb.Name & If(TypeOf wb.Book Is HSSFWorkbook, ".xls", ".xlsx")))
                    Next
                End If
            End Set
        End Property
        Public ReadOnly Property Sheets As Sheets
            Get
                Return ActiveWorkbook.Sheets
            End Get
        End Property
        Public ReadOnly Property Worksheets As Sheets
            Get
                Return ActiveWorkbook.Sheets
            End Get
        End Property
        Public ReadOnly Property Selection As Object
            Get
                ' This is always cell A1 of the active sheet here, whatever was selected; Excel
                ' gives the current selection.
                Return ActiveWorkbook.ActiveSheet.Range("A1")
            End Get
        End Property
        Public ReadOnly Property Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Get
                Return ActiveWorkbook.ActiveSheet.Range(Cell1, Cell2)
            End Get
        End Property
        ''' <summary>
        ''' Here this only forgets the workbooks; Excel exits, and first asks about unsaved changes
        ''' while DisplayAlerts is on.
        ''' </summary>
        Public Sub Quit()
            Books.Clear()
            ActiveWorkbook = Nothing
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly App As Application
        Friend Sub New(app As Application)
            Me.App = app
        End Sub
        ' Template: a workbook file whose sheets the new workbook starts from
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            Dim wb As New Workbook(App, TryCast(Template, String))
            App.Books.Add(wb)
            App.ActiveWorkbook = wb
            Return wb
        End Function
    End Class

    Public Class Workbook
        Private Shared Made As Integer
        Friend ReadOnly Book As IWorkbook
        Friend Active As Worksheet
        Private ReadOnly Wrappers As New Dictionary(Of ISheet, Worksheet)
        Private ReadOnly Styles As New Dictionary(Of String, ICellStyle)
        Public ReadOnly Property Application As Application
        Public ReadOnly Property Sheets As Sheets
        Public ReadOnly Property Worksheets As Sheets
        Public Property Name As String
        Public Property FullName As String = ""
        Public Property DoNotPromptForConvert As Boolean
        Public Property SaveLinkValues As Boolean = True
        Public Property UpdateRemoteReferences As Boolean = True

        Friend Sub New(app As Application, template As String)
            Application = app
            Sheets = New Sheets(Me)
            Worksheets = Sheets
            Made += 1
            If template Is Nothing Then
                Book = New XSSFWorkbook()
                Book.CreateSheet("Sheet1")
                Name = "Book" & Made
            Else
                Using fs = File.OpenRead(LocalPath(template))
                    Book = WorkbookFactory.Create(fs)
                End Using
                Name = Path.GetFileNameWithoutExtension(LocalPath(template)) & Made
            End If
            Active = Wrap(Book.GetSheetAt(Book.ActiveSheetIndex))
        End Sub
        Friend Shared Function LocalPath(p As String) As String
            Return If(Path.DirectorySeparatorChar = "/"c, p.Replace("\"c, "/"c), p)
        End Function
        Friend Function Wrap(s As ISheet) As Worksheet
            If Not Wrappers.ContainsKey(s) Then Wrappers(s) = New Worksheet(Me, s)
            Return Wrappers(s)
        End Function
        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return Active
            End Get
        End Property
        ''' <summary>
        ''' An existing file is replaced without asking, whatever DisplayAlerts holds; Excel asks
        ''' first while DisplayAlerts is on.
        ''' </summary>
        Public Sub SaveAs(Filename As Object)
            FullName = LocalPath(CStr(Filename))
            Using fs As New FileStream(FullName, FileMode.Create, FileAccess.Write)
                Book.Write(fs, False)
            End Using
            Name = Path.GetFileName(FullName)
        End Sub
        ''' <summary>
        ''' SaveChanges is ignored, so nothing is written here; Excel saves first when it is True.
        ''' </summary>
        Public Sub Close(Optional SaveChanges As Object = Nothing)
            Application.Books.Remove(Me)
            If Application.ActiveWorkbook Is Me Then Application.ActiveWorkbook = Application.Books.LastOrDefault()
        End Sub
        ' Gives cell c a copy of its style with one thing changed: bold, size, fill (Excel ColorIndex), date or number format
        Friend Sub Restyle(c As ICell, what As String, v As Object)
            Dim key = c.CellStyle.Index & "|" & what & "|" & CStr(v)
            Dim s As ICellStyle = Nothing
            If Not Styles.TryGetValue(key, s) Then
                s = Book.CreateCellStyle()
                s.CloneStyleFrom(c.CellStyle)
                Select Case what
                    Case "bold", "size"
                        Dim f0 = c.CellStyle.GetFont(Book), f = Book.CreateFont()
                        f.FontName = f0.FontName
                        f.FontHeightInPoints = If(what = "size", CDbl(v), f0.FontHeightInPoints)
                        f.IsBold = If(what = "bold", CBool(v), f0.IsBold)
                        s.SetFont(f)
                    Case "fill"
                        s.FillForegroundColor = CShort(CInt(v) + 7)
                        s.FillPattern = FillPattern.SolidForeground
                    Case "date"
                        s.DataFormat = 14
                    Case "format"
                        s.DataFormat = Book.CreateDataFormat().GetFormat(CStr(v))
                End Select
                Styles(key) = s
            End If
            c.CellStyle = s
        End Sub
    End Class

    Public Class Sheets
        Implements IEnumerable
        Private ReadOnly WB As Workbook
        Friend Sub New(wb As Workbook)
            Me.WB = wb
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return WB.Book.NumberOfSheets
            End Get
        End Property
        ' Index: 1-based position or sheet name
        Default Public ReadOnly Property Item(Index As Object) As Worksheet
            Get
                Dim s As ISheet
                If TypeOf Index Is String Then
                    s = WB.Book.GetSheet(CStr(Index))
                ElseIf CInt(Index) >= 1 AndAlso CInt(Index) <= Count Then
                    s = WB.Book.GetSheetAt(CInt(Index) - 1)
                Else
                    s = Nothing
                End If
                If s Is Nothing Then Throw New COMException("Invalid index.", &H8002000B)
                Return WB.Wrap(s)
            End Get
        End Property
        ' A new sheet goes before the active sheet and becomes the active sheet
        Public Function Add() As Worksheet
            Dim n = Count + 1
            While WB.Book.GetSheet("Sheet" & n) IsNot Nothing
                n += 1
            End While
            Dim s = WB.Book.CreateSheet("Sheet" & n)
            WB.Book.SetSheetOrder(s.SheetName, WB.Book.GetSheetIndex(WB.Active.Sheet))
            WB.Active = WB.Wrap(s)
            Return WB.Active
        End Function
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Enumerable.Range(1, Count).Select(Function(i) Item(i)).GetEnumerator()
        End Function
    End Class

    Public Class Tab
        ''' <summary>
        ''' The value is only kept here: the saved file never gets a tab colour, as Excel would give
        ''' it.
        ''' </summary>
        Public Property ColorIndex As Object
    End Class

    Public Class Worksheet
        Friend Const MaxRow As Integer = 1048576, MaxCol As Integer = 16384
        Friend ReadOnly WB As Workbook
        Friend ReadOnly Sheet As ISheet
        Friend ReadOnly Pivots As New List(Of PivotTable)
        Public ReadOnly Property Tab As New Tab
        Friend Sub New(wb As Workbook, s As ISheet)
            Me.WB = wb
            Sheet = s
        End Sub
        Private ReadOnly Property Index As Integer
            Get
                Return WB.Book.GetSheetIndex(Sheet)
            End Get
        End Property
        Public Property Name As String
            Get
                Return Sheet.SheetName
            End Get
            Set(value As String)
                WB.Book.SetSheetName(Index, value)
            End Set
        End Property
        Public Property Visible As Object
            Get
                Return Not WB.Book.IsSheetHidden(Index)
            End Get
            Set(value As Object)
                WB.Book.SetSheetHidden(Index, If(CBool(value), SheetState.Visible, SheetState.Hidden))
            End Set
        End Property
        ' "A1", "$B$2", "A1:C10"
        Public ReadOnly Property Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Get
                ' Cell1 and Cell2 must be text here; Excel also takes Range objects, which CStr
                ' cannot convert.
                Dim a = CStr(Cell1).Split(":"c), r1, c1, r2, c2 As Integer
                ParseCell(a(0), r1, c1)
                ParseCell(If(Cell2 IsNot Nothing, CStr(Cell2), a(a.Length - 1)), r2, c2)
                Return New Range(Me, r1, c1, r2, c2)
            End Get
        End Property
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, MaxRow, MaxCol)
            End Get
        End Property
        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Me, 1, 1, MaxRow, MaxCol, 1)
            End Get
        End Property
        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Me, 1, 1, MaxRow, MaxCol, 2)
            End Get
        End Property
        ''' <summary>
        ''' No confirmation is asked, and the only sheet can go too; Excel asks first while
        ''' DisplayAlerts is on and refuses to delete the last visible sheet.
        ''' </summary>
        Public Sub Delete()
            WB.Book.RemoveSheetAt(Index)
            If WB.Active Is Me AndAlso WB.Book.NumberOfSheets > 0 Then WB.Active = WB.Wrap(WB.Book.GetSheetAt(0))
        End Sub
        ' The copy (named "Name (2)") goes right after After or before Before and becomes the active sheet
        Public Sub Copy(Optional Before As Object = Nothing, Optional After As Object = Nothing)
            Dim s = WB.Book.CloneSheet(Index)
            ' With neither Before nor After, the copy goes last in this workbook; Excel puts it
            ' into a new workbook instead.
            Dim pos = If(After IsNot Nothing, WB.Book.GetSheetIndex(CType(After, Worksheet).Sheet) + 1,
                         If(Before IsNot Nothing, WB.Book.GetSheetIndex(CType(Before, Worksheet).Sheet), WB.Book.NumberOfSheets - 1))
            WB.Book.SetSheetOrder(s.SheetName, pos)
            WB.Active = WB.Wrap(s)
        End Sub
        Public Sub SaveAs(Filename As String)
            WB.SaveAs(Filename)
        End Sub
        ' The pivot table starts at A1 of this sheet and takes its data (header row + records) from SourceData now
        Public Function PivotTableWizard(Optional SourceType As Object = Nothing, Optional SourceData As Object = Nothing) As PivotTable
            Dim pt As New PivotTable(Me, CType(SourceData, Range))
            Pivots.Add(pt)
            Return pt
        End Function
        ''' <summary>
        ''' Only a 1-based number works here; Excel also takes the pivot table's name, which CInt
        ''' rejects.
        ''' </summary>
        Public Function PivotTables(Index As Object) As PivotTable
            Return Pivots(CInt(Index) - 1)
        End Function

        ''' <summary>
        ''' Only references like A1 or $B$2 are read; Excel also takes names and whole columns or
        ''' rows such as A:C, which fail here with the error Excel gives for a bad reference.
        ''' </summary>
        Friend Shared Sub ParseCell(s As String, ByRef r As Integer, ByRef c As Integer)
            Dim m = Regex.Match(s.Trim(), "^\$?([A-Za-z]{1,3})\$?([0-9]+)$")
            If Not m.Success Then Throw New COMException("Exception from HRESULT: 0x800A03EC", &H800A03EC)
            c = ColumnNumber(m.Groups(1).Value)
            r = CInt(m.Groups(2).Value)
        End Sub
        Friend Shared Function ColumnNumber(letters As String) As Integer
            Dim c = 0
            For Each ch In letters.ToUpperInvariant()
                c = c * 26 + AscW(ch) - 64
            Next
            Return c
        End Function
        Friend Shared Function ColumnLetters(c As Integer) As String
            Dim s = ""
            While c > 0
                s = ChrW(65 + (c - 1) Mod 26) & s
                c = (c - 1) \ 26
            End While
            Return s
        End Function
        Friend Function GetCell(r As Integer, c As Integer, create As Boolean) As ICell
            Dim row = Sheet.GetRow(r - 1)
            If row Is Nothing Then
                If Not create Then Return Nothing
                row = Sheet.CreateRow(r - 1)
            End If
            Dim cell = row.GetCell(c - 1)
            If cell Is Nothing AndAlso create Then
                cell = row.CreateCell(c - 1)
                Dim colStyle = Sheet.GetColumnStyle(c - 1)
                If colStyle IsNot Nothing Then cell.CellStyle = colStyle
            End If
            Return cell
        End Function
        ' Last used row and column (1-based; 1 and 1 on an empty sheet)
        Friend Sub UsedArea(ByRef rows As Integer, ByRef cols As Integer)
            rows = Math.Max(1, Sheet.LastRowNum + 1)
            cols = 1
            For r = 0 To Sheet.LastRowNum
                Dim row = Sheet.GetRow(r)
                If row IsNot Nothing Then cols = Math.Max(cols, CInt(row.LastCellNum))
            Next
        End Sub
        ''' <summary>
        ''' An error cell gives Nothing here, where Excel gives an error value.
        ''' </summary>
        Friend Function GetValue(r As Integer, c As Integer) As Object
            Dim cell = GetCell(r, c, False)
            If cell Is Nothing Then Return Nothing
            Select Case If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(cell) Then Return cell.DateCellValue
                    Return cell.NumericCellValue
                Case CellType.String
                    Return cell.StringCellValue
                Case CellType.Boolean
                    Return cell.BooleanCellValue
            End Select
            Return Nothing
        End Function
        ' As typed into Excel: numbers and dates stay so, text that reads as a number becomes one (not in a text-formatted cell), empty clears the cell
        Friend Sub SetValue(r As Integer, c As Integer, v As Object)
            If v Is Nothing OrElse IsDBNull(v) OrElse (TypeOf v Is String AndAlso CStr(v) = "") Then
                Dim old = GetCell(r, c, False)
                If old IsNot Nothing Then old.Row.RemoveCell(old)
                Return
            End If
            Dim cell = GetCell(r, c, True), d As Double
            If TypeOf v Is Date Then
                cell.SetCellValue(CDate(v))
                WB.Restyle(cell, "date", Nothing)
            ElseIf TypeOf v Is Boolean Then
                cell.SetCellValue(CBool(v))
            ElseIf TypeOf v Is String AndAlso cell.CellStyle.GetDataFormatString() <> "@" AndAlso Double.TryParse(CStr(v), Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, d) AndAlso Not Double.IsNaN(d) AndAlso Not Double.IsInfinity(d) Then
                cell.SetCellValue(d)
            ElseIf TypeOf v IsNot String AndAlso IsNumeric(v) Then
                cell.SetCellValue(CDbl(v))
            Else
                cell.SetCellValue(CStr(v))
            End If
        End Sub
    End Class

    Public Class Range
        Friend ReadOnly WS As Worksheet
        Friend ReadOnly R1, C1, R2, C2, Kind As Integer   ' Kind: 0 cells, 1 rows, 2 columns (how Item and Count count)
        Friend Sub New(ws As Worksheet, r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer, Optional kind As Integer = 0)
            Me.WS = ws
            Me.R1 = r1 : Me.C1 = c1 : Me.R2 = r2 : Me.C2 = c2 : Me.Kind = kind
        End Sub
        ' Bottom-right corner clipped to the used area, never above the top-left corner
        Private Sub Clip(ByRef lastR As Integer, ByRef lastC As Integer)
            lastR = R2 : lastC = C2
            If R2 = R1 AndAlso C2 = C1 Then Return
            Dim ur, uc As Integer
            WS.UsedArea(ur, uc)
            lastR = Math.Max(R1, Math.Min(R2, ur))
            lastC = Math.Max(C1, Math.Min(C2, uc))
        End Sub
        Private Sub ForEachCell(act As Action(Of ICell))
            Dim lastR, lastC As Integer
            Clip(lastR, lastC)
            For r = R1 To lastR
                For c = C1 To lastC
                    act(WS.GetCell(r, c, True))
                Next
            Next
        End Sub

        ' One cell: its value; more cells: a 1-based 2-D array; setting an array fills the range from it
        Public Property Value As Object
            Get
                If R1 = R2 AndAlso C1 = C2 Then Return WS.GetValue(R1, C1)
                Dim lastR, lastC As Integer
                Clip(lastR, lastC)
                ' The array stops at the used area here, while Excel's always has the range's
                ' size: A1:Z100 on a sheet using A1:B3 gives a 3-by-2 array.
                Dim a = Array.CreateInstance(GetType(Object), {lastR - R1 + 1, lastC - C1 + 1}, {1, 1})
                For r = R1 To lastR
                    For c = C1 To lastC
                        a.SetValue(WS.GetValue(r, c), r - R1 + 1, c - C1 + 1)
                    Next
                Next
                Return a
            End Get
            Set(v As Object)
                Dim a = TryCast(v, Array)
                If a IsNot Nothing AndAlso a.Rank = 2 Then
                    ' An array smaller than the range leaves the rest of the range untouched here;
                    ' Excel fills those cells with #N/A.
                    For r = 0 To Math.Min(R2 - R1, a.GetLength(0) - 1)
                        For c = 0 To Math.Min(C2 - C1, a.GetLength(1) - 1)
                            WS.SetValue(R1 + r, C1 + c, a.GetValue(r + a.GetLowerBound(0), c + a.GetLowerBound(1)))
                        Next
                    Next
                ElseIf a IsNot Nothing Then
                    ' A 1-D array fills only the first row here; Excel repeats it down every row
                    ' of the range.
                    For c = 0 To Math.Min(C2 - C1, a.Length - 1)
                        WS.SetValue(R1, C1 + c, a.GetValue(c + a.GetLowerBound(0)))
                    Next
                Else
                    ' A single value reaches only the cells inside the used area, so A1:A10 on an
                    ' empty sheet sets only A1; Excel sets every cell of the range.
                    Dim lastR, lastC As Integer
                    Clip(lastR, lastC)
                    For r = R1 To lastR
                        For c = C1 To lastC
                            WS.SetValue(r, c, v)
                        Next
                    Next
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is the same as Value here, so dates come back as Date; Excel's Value2 gives them as
        ''' serial numbers.
        ''' </summary>
        Public Property Value2 As Object
            Get
                Return Value
            End Get
            Set(v As Object)
                Value = v
            End Set
        End Property
        ' Cells: (row, column) from the top-left corner, or n-th cell; Rows: n-th row; Columns: n-th column or letter
        Default Public Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Object
            Get
                If Kind = 1 Then Return New Range(WS, R1 + CInt(RowIndex) - 1, C1, R1 + CInt(RowIndex) - 1, C2)
                If Kind = 2 Then
                    Dim c = If(TypeOf RowIndex Is String, Worksheet.ColumnNumber(CStr(RowIndex)), C1 + CInt(RowIndex) - 1)
                    Return New Range(WS, R1, c, R2, c)
                End If
                Dim r As Integer, cc As Integer
                If ColumnIndex Is Nothing Then
                    r = R1 + (CInt(RowIndex) - 1) \ (C2 - C1 + 1)
                    cc = C1 + (CInt(RowIndex) - 1) Mod (C2 - C1 + 1)
                Else
                    r = R1 + CInt(RowIndex) - 1
                    cc = C1 + CInt(ColumnIndex) - 1
                End If
                Return New Range(WS, r, cc, r, cc)
            End Get
            Set(v As Object)
                CType(Item(RowIndex, ColumnIndex), Range).Value = v
            End Set
        End Property
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(WS, R1, C1, R2, C2)
            End Get
        End Property
        Public ReadOnly Property Rows As Range
            Get
                Return New Range(WS, R1, C1, R2, C2, 1)
            End Get
        End Property
        Public ReadOnly Property Columns As Range
            Get
                Return New Range(WS, R1, C1, R2, C2, 2)
            End Get
        End Property
        Public ReadOnly Property EntireColumn As Range
            Get
                Return New Range(WS, 1, C1, Worksheet.MaxRow, C2, 2)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return If(Kind = 1, R2 - R1 + 1, If(Kind = 2, C2 - C1 + 1, (R2 - R1 + 1) * (C2 - C1 + 1)))
            End Get
        End Property
        Public ReadOnly Property Resize(Optional RowSize As Object = Nothing, Optional ColumnSize As Object = Nothing) As Range
            Get
                Return New Range(WS, R1, C1, R1 + If(RowSize Is Nothing, R2 - R1 + 1, CInt(RowSize)) - 1, C1 + If(ColumnSize Is Nothing, C2 - C1 + 1, CInt(ColumnSize)) - 1)
            End Get
        End Property
        Public ReadOnly Property Address As String
            Get
                Dim a = "$" & Worksheet.ColumnLetters(C1) & "$" & R1
                Return If(R1 = R2 AndAlso C1 = C2, a, a & ":$" & Worksheet.ColumnLetters(C2) & "$" & R2)
            End Get
        End Property
        ''' <summary>
        ''' Type is ignored: the last used cell comes back for any type, which Excel does only for
        ''' xlCellTypeLastCell.
        ''' </summary>
        Public Function SpecialCells(Type As XlCellType) As Range
            Dim r, c As Integer
            WS.UsedArea(r, c)
            Return New Range(WS, r, c, r, c)
        End Function
        ' Filter buttons over the used area's header row
        Public Sub AutoFilter(Optional Field As Object = Nothing)
            Dim r, c As Integer
            WS.UsedArea(r, c)
            WS.Sheet.SetAutoFilter(New CellRangeAddress(0, r - 1, 0, c - 1))
        End Sub
        ' Width of each used column fitted to its longest shown text
        Public Sub AutoFit()
            Dim ur, uc As Integer, fmt As New DataFormatter()
            WS.UsedArea(ur, uc)
            For c = C1 To Math.Min(C2, uc)
                Dim w = 0
                For r = R1 To Math.Min(R2, ur)
                    Dim cell = WS.GetCell(r, c, False)
                    If cell IsNot Nothing Then w = Math.Max(w, fmt.FormatCellValue(cell).Length)
                Next
                If w > 0 Then WS.Sheet.SetColumnWidth(c - 1, Math.Min(255, w + 2) * 256)
            Next
        End Sub
        Public Property ColumnWidth As Object
            Get
                Return WS.Sheet.GetColumnWidth(C1 - 1) / 256
            End Get
            Set(v As Object)
                For c = C1 To C2
                    WS.Sheet.SetColumnWidth(c - 1, CInt(CDbl(v) * 256))
                Next
            End Set
        End Property
        Public ReadOnly Property Font As New Font(Me)
        ' The number format of the range's cells within the used area; whole columns keep it for the cells written later
        Public WriteOnly Property NumberFormat As Object
            Set(v As Object)
                Restyle("format", v)
                If R1 <> 1 OrElse R2 <> Worksheet.MaxRow OrElse C2 - C1 > 255 Then Return
                Dim s = WS.WB.Book.CreateCellStyle()
                s.DataFormat = WS.WB.Book.CreateDataFormat().GetFormat(CStr(v))
                For c = C1 To C2
                    WS.Sheet.SetDefaultColumnStyle(c - 1, s)
                Next
            End Set
        End Property
        Public ReadOnly Property Interior As New Interior(Me)
        Friend Sub Restyle(what As String, v As Object)
            ForEachCell(Sub(cell) WS.WB.Restyle(cell, what, v))
        End Sub
    End Class

    Public Class Font
        Private ReadOnly Rng As Range
        Friend Sub New(r As Range)
            Rng = r
        End Sub
        Public WriteOnly Property Bold As Object
            Set(v As Object)
                Rng.Restyle("bold", CBool(v))
            End Set
        End Property
        Public WriteOnly Property Size As Object
            Set(v As Object)
                Rng.Restyle("size", CDbl(v))
            End Set
        End Property
    End Class

    Public Class Interior
        Private ReadOnly Rng As Range
        Friend Sub New(r As Range)
            Rng = r
        End Sub
        ' Excel's ColorIndex n is palette entry n + 7 in the file
        Public WriteOnly Property ColorIndex As Object
            Set(v As Object)
                Rng.Restyle("fill", CInt(v))
            End Set
        End Property
    End Class

    Public Class PivotField
        Private ReadOnly PT As PivotTable
        Private Orient As XlPivotFieldOrientation
        Public ReadOnly Property Name As String
        Friend Sub New(pt As PivotTable, name As String)
            Me.PT = pt
            Me.Name = name
        End Sub
        Public Property Orientation As XlPivotFieldOrientation
            Get
                Return Orient
            End Get
            Set(value As XlPivotFieldOrientation)
                Orient = value
                PT.Order.Remove(Me)
                PT.Order.Add(Me)
                PT.Layout()
            End Set
        End Property
    End Class

    ' Sums the data field over the row fields (down) and column fields (across); page fields are listed above, showing (All)
    Public Class PivotTable
        Private ReadOnly WS As Worksheet
        Private ReadOnly Head As New List(Of String)
        Private ReadOnly Records As New List(Of Object())
        Private ReadOnly Fields As New Dictionary(Of String, PivotField)(StringComparer.OrdinalIgnoreCase)
        Friend ReadOnly Order As New List(Of PivotField)
        Private DataField As PivotField
        Private Drawn As Integer   ' rows written by the last layout

        Friend Sub New(ws As Worksheet, source As Range)
            Me.WS = ws
            For c = source.C1 To source.C2
                Head.Add(CStr(source.WS.GetValue(source.R1, c)))
                Fields(Head.Last()) = New PivotField(Me, Head.Last())
            Next
            For r = source.R1 + 1 To source.R2
                Dim rec(Head.Count - 1) As Object
                For c = 0 To Head.Count - 1
                    rec(c) = source.WS.GetValue(r, source.C1 + c)
                Next
                Records.Add(rec)
            Next
        End Sub
        Public Function PivotFields(Index As Object) As PivotField
            If Not Fields.ContainsKey(CStr(Index)) Then Throw New COMException("Unable to get the PivotFields property of the PivotTable class", &H800A03EC)
            Return Fields(CStr(Index))
        End Function
        ''' <summary>
        ''' Caption and Function are ignored: the field is always summed and headed "Sum of" and its
        ''' name, where Excel uses the given function and caption.
        ''' </summary>
        Public Function AddDataField(Field As Object, Optional Caption As Object = Nothing, Optional [Function] As Object = Nothing) As PivotField
            DataField = CType(Field, PivotField)
            Layout()
            Return DataField
        End Function

        Private Function Key(rec As Object(), fs As List(Of PivotField)) As String
            Return String.Join(" ", fs.Select(Function(f) Label(rec(Head.IndexOf(f.Name)))))
        End Function
        Private Shared Function Label(v As Object) As String
            Return If(v Is Nothing, "(blank)", CStr(v))
        End Function
        Private Shared Function Sorted(keys As IEnumerable(Of String)) As List(Of String)
            Return keys.OrderBy(Function(k) If(IsNumeric(k), CDbl(k).ToString("000000000000.######"), "~" & k), StringComparer.Ordinal).ToList()
        End Function

        Friend Sub Layout()
            For i = 0 To Drawn - 1
                Dim row = WS.Sheet.GetRow(i)
                If row IsNot Nothing Then WS.Sheet.RemoveRow(row)
            Next
            Dim pages = Order.Where(Function(f) f.Orientation = XlPivotFieldOrientation.xlPageField).ToList()
            Dim rowsF = Order.Where(Function(f) f.Orientation = XlPivotFieldOrientation.xlRowField).ToList()
            Dim colsF = Order.Where(Function(f) f.Orientation = XlPivotFieldOrientation.xlColumnField).ToList()
            Dim firstRec As New Dictionary(Of String, Object()), colSet As New HashSet(Of String), sums As New Dictionary(Of String, Double)
            Dim d = If(DataField Is Nothing, -1, Head.IndexOf(DataField.Name))
            For Each rec In Records
                Dim rk = Key(rec, rowsF), ck = Key(rec, colsF)
                If Not firstRec.ContainsKey(rk) Then firstRec(rk) = rec
                If colsF.Count > 0 Then colSet.Add(ck)
                If d < 0 OrElse rec(d) Is Nothing OrElse Not IsNumeric(rec(d)) Then Continue For
                For Each k In {rk & vbTab & ck, rk & vbTab & "*", "*" & vbTab & ck, "*" & vbTab & "*"}
                    sums(k) = If(sums.ContainsKey(k), sums(k), 0) + CDbl(rec(d))
                Next
            Next
            Dim r = 1
            For Each f In pages
                WS.SetValue(r, 1, f.Name)
                WS.SetValue(r, 2, "(All)")
                r += 1
            Next
            If pages.Count > 0 Then r += 1
            Dim rowKeys = If(rowsF.Count > 0, Sorted(firstRec.Keys), New List(Of String)), colKeys = Sorted(colSet)
            Dim n = Math.Max(1, rowsF.Count)
            WS.SetValue(r, 1, If(DataField Is Nothing, "", "Sum of " & DataField.Name))
            WS.SetValue(r, n + 1, String.Join(" ", colsF.Select(Function(f) f.Name)))
            For i = 0 To rowsF.Count - 1
                WS.SetValue(r + 1, i + 1, rowsF(i).Name)
            Next
            For j = 0 To colKeys.Count - 1
                WS.SetValue(r + 1, n + j + 1, colKeys(j))
            Next
            WS.SetValue(r + 1, n + colKeys.Count + 1, "Grand Total")
            r += 2
            rowKeys.Add("*")
            For Each rk In rowKeys
                For i = 0 To rowsF.Count - 1
                    If rk <> "*" Then WS.SetValue(r, i + 1, Label(firstRec(rk)(Head.IndexOf(rowsF(i).Name))))
                Next
                If rk = "*" Then WS.SetValue(r, 1, "Grand Total")
                For j = 0 To colKeys.Count
                    Dim k = rk & vbTab & If(j < colKeys.Count, colKeys(j), "*")
                    If sums.ContainsKey(k) Then WS.SetValue(r, n + j + 1, sums(k))
                Next
                r += 1
            Next
            Drawn = r - 1
        End Sub
    End Class
End Namespace
