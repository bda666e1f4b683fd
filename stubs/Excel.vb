' Stand-in for Microsoft Excel (Microsoft.Office.Interop.Excel), a host program that can't be had
' here. It has only the members the program calls (FormMapping.vb, ObjFrm.vb,
' ObjFrm.W2EfileAndCopies.vb) and reads and writes real workbooks through NPOI.
' CreateObject("Excel.Application") finds Application by its ProgId. Nothing is loaded until a
' workbook is opened or added.
Imports System.IO
Imports System.Runtime.InteropServices
Imports NPOI.SS.UserModel

Namespace Global.Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' The program: its open workbooks; the last opened or added one is the active one.
    ''' </summary>
    <ProgId("Excel.Application")>
    Public Class Application
        Private ReadOnly _workbooks As Workbooks

        Public Sub New()
            _workbooks = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return _workbooks.Active
            End Get
        End Property

        ''' <summary>
        ''' The sheets of the active workbook.
        ''' </summary>
        Public ReadOnly Property Worksheets As Sheets
            Get
                Return ActiveWorkbook.Worksheets
            End Get
        End Property

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' The stand-in asks nothing, so this only keeps the value.
        ''' </summary>
        Public Property DisplayAlerts As Boolean = True

        Public ReadOnly Property Version As String
            Get
                ' Fixed value in this stub; real Excel reports the version that is installed.
                Return "12.0"
            End Get
        End Property

        ''' <summary>
        ''' Closes every workbook without saving.
        ''' </summary>
        Public Sub Quit()
            _workbooks.CloseAll()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Private ReadOnly _app As Application
        Private ReadOnly _list As New List(Of Workbook)

        Friend Sub New(ByVal app As Application)
            _app = app
        End Sub

        Friend ReadOnly Property Active As Workbook
            Get
                If _list.Count = 0 Then Return Nothing
                Return _list(_list.Count - 1)
            End Get
        End Property

        ''' <summary>
        ''' Reads the .xls or .xlsx file whole; the file is not held open.
        ''' </summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Dim book As IWorkbook
            Using fs As New FileStream(Filename, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                book = WorkbookFactory.Create(fs)
            End Using
            Return Opened(New Workbook(Me, book, Path.GetFullPath(Filename)))
        End Function

        ''' <summary>
        ''' A new .xls workbook with Sheet1, Sheet2 and Sheet3, as a new Excel workbook has.
        ''' </summary>
        Public Function Add() As Workbook
            Dim book As IWorkbook = New NPOI.HSSF.UserModel.HSSFWorkbook()
            For i As Integer = 1 To 3
                book.CreateSheet("Sheet" & i)
            Next
            Return Opened(New Workbook(Me, book, ""))
        End Function

        Private Function Opened(ByVal wb As Workbook) As Workbook
            _list.Add(wb)
            Return wb
        End Function

        Friend Sub Remove(ByVal wb As Workbook)
            _list.Remove(wb)
        End Sub

        Friend Sub CloseAll()
            _list.Clear()
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly _owner As Workbooks
        Friend ReadOnly Book As IWorkbook
        Private _fullName As String
        Private _boldStyle As ICellStyle

        Friend Sub New(ByVal owner As Workbooks, ByVal book As IWorkbook, ByVal fullName As String)
            _owner = owner
            Me.Book = book
            _fullName = fullName
        End Sub

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return New Sheets(Me)
            End Get
        End Property

        Public Sub SaveAs(ByVal Filename As String)
            _fullName = Path.GetFullPath(Filename)
            ' FileMode.Create overwrites an existing file without asking, whereas Excel asks
            ' before replacing it while DisplayAlerts is True.
            Using fs As New FileStream(_fullName, FileMode.Create, FileAccess.Write)
                Book.Write(fs)
            End Using
        End Sub

        ''' <summary>
        ''' SaveChanges True writes the workbook back to its file first.
        ''' </summary>
        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
            ' If SaveChanges is omitted, the changes are dropped without a prompt. A True on a
            ' workbook that was never saved is also dropped, whereas Excel would ask for a file
            ' name in both cases.
            If SaveChanges IsNot Nothing AndAlso CBool(SaveChanges) AndAlso _fullName <> "" Then SaveAs(_fullName)
            _owner.Remove(Me)
        End Sub

        Friend Function BoldStyle() As ICellStyle
            If _boldStyle Is Nothing Then
                Dim f As IFont = Book.CreateFont()
                f.IsBold = True
                _boldStyle = Book.CreateCellStyle()
                _boldStyle.SetFont(f)
            End If
            Return _boldStyle
        End Function
    End Class

    Public Class Sheets
        Implements IEnumerable
        Private ReadOnly _wb As Workbook

        Friend Sub New(ByVal wb As Workbook)
            _wb = wb
        End Sub

        ''' <summary>
        ''' By 1-based position or by name.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Object
            Get
                If TypeOf Index Is String Then
                    Dim i As Integer = _wb.Book.GetSheetIndex(CStr(Index))
                    ' Excel raises a COM error for an unknown sheet name; this stub throws
                    ' ArgumentException instead.
                    If i < 0 Then Throw New ArgumentException("No sheet named " & CStr(Index))
                    Return New Worksheet(_wb, _wb.Book.GetSheetAt(i))
                End If
                Return New Worksheet(_wb, _wb.Book.GetSheetAt(CInt(Index) - 1))
            End Get
        End Property

        ''' <summary>
        ''' A new empty sheet after the last one.
        ''' </summary>
        Public Function Add() As Worksheet
            ' Excel's Add with no arguments inserts the new sheet before the active sheet; this
            ' stub always appends it at the end.
            Return New Worksheet(_wb, _wb.Book.CreateSheet())
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return _wb.Book.NumberOfSheets
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Dim all As New List(Of Worksheet)
            For i As Integer = 0 To _wb.Book.NumberOfSheets - 1
                all.Add(New Worksheet(_wb, _wb.Book.GetSheetAt(i)))
            Next
            Return all.GetEnumerator()
        End Function
    End Class

    Public Class Worksheet
        Friend ReadOnly Workbook As Workbook
        Friend ReadOnly Sheet As ISheet

        Friend Sub New(ByVal wb As Workbook, ByVal sheet As ISheet)
            Workbook = wb
            Me.Sheet = sheet
        End Sub

        Public Property Name As String
            Get
                Return Sheet.SheetName
            End Get
            Set(ByVal value As String)
                Workbook.Book.SetSheetName(Workbook.Book.GetSheetIndex(Sheet), value)
            End Set
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, Sheet.Workbook.SpreadsheetVersion.MaxRows, Sheet.Workbook.SpreadsheetVersion.MaxColumns, Range.Kind.Cells)
            End Get
        End Property

        ''' <summary>
        ''' Every row of the sheet. Setting it sets every cell of the sheet to the value.
        ''' </summary>
        Public Property Rows As Object
            Get
                Return New Range(Me, 1, 1, Sheet.Workbook.SpreadsheetVersion.MaxRows, Sheet.Workbook.SpreadsheetVersion.MaxColumns, Range.Kind.Rows)
            End Get
            Set(ByVal value As Object)
                ' Only cells that already exist get the value here, whereas Excel would fill every
                ' cell of the sheet.
                For Each r As IRow In Sheet
                    For Each c As ICell In r.Cells.ToList()
                        Range.SetValue(Sheet, c.RowIndex + 1, c.ColumnIndex + 1, value)
                    Next
                Next
            End Set
        End Property

        ''' <summary>
        ''' From the first to the last row and column that hold a cell; A1 on an empty sheet.
        ''' </summary>
        Public ReadOnly Property UsedRange As Range
            Get
                Dim r1 As Integer = Integer.MaxValue, c1 As Integer = Integer.MaxValue, r2 As Integer = 0, c2 As Integer = 0
                For Each r As IRow In Sheet
                    If r.LastCellNum > 0 Then
                        r1 = Math.Min(r1, r.RowNum + 1)
                        r2 = Math.Max(r2, r.RowNum + 1)
                        c1 = Math.Min(c1, r.FirstCellNum + 1)
                        c2 = Math.Max(c2, CInt(r.LastCellNum))
                    End If
                Next
                If r2 = 0 Then Return New Range(Me, 1, 1, 1, 1, Range.Kind.Cells)
                Return New Range(Me, r1, c1, r2, c2, Range.Kind.Cells)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A block of cells (1-based, inclusive), seen as cells, as rows or as columns.
    ''' </summary>
    Public Class Range
        Friend Enum Kind
            Cells
            Rows
            Columns
        End Enum
        Private ReadOnly _ws As Worksheet
        Private ReadOnly _r1, _c1, _r2, _c2 As Integer
        Private ReadOnly _kind As Kind

        Friend Sub New(ByVal ws As Worksheet, ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer, ByVal kind As Kind)
            _ws = ws
            _r1 = r1 : _c1 = c1 : _r2 = r2 : _c2 = c2
            _kind = kind
        End Sub

        ''' <summary>
        ''' Cells(row, column) is one cell; Rows(n) is the n-th row; Columns(n) the n-th column.
        ''' Setting it sets the value of the range it gives.
        ''' </summary>
        Default Public Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Object
            Get
                Dim n As Integer = CInt(RowIndex)
                Select Case _kind
                    Case Kind.Rows
                        Return New Range(_ws, _r1 + n - 1, _c1, _r1 + n - 1, _c2, Kind.Cells)
                    Case Kind.Columns
                        Return New Range(_ws, _r1, _c1 + n - 1, _r2, _c1 + n - 1, Kind.Cells)
                End Select
                If ColumnIndex Is Nothing OrElse TypeOf ColumnIndex Is System.Reflection.Missing Then
                    Dim w As Integer = _c2 - _c1 + 1
                    Return New Range(_ws, _r1 + (n - 1) \ w, _c1 + (n - 1) Mod w, _r1 + (n - 1) \ w, _c1 + (n - 1) Mod w, Kind.Cells)
                End If
                If n < 1 OrElse CInt(ColumnIndex) < 1 Then Throw New ArgumentOutOfRangeException("RowIndex", "Cells(" & n & ", " & CInt(ColumnIndex) & ") is outside the sheet.")
                Dim r As Integer = _r1 + n - 1, c As Integer = _c1 + CInt(ColumnIndex) - 1
                Return New Range(_ws, r, c, r, c, Kind.Cells)
            End Get
            Set(ByVal value As Object)
                CType(Item(RowIndex, ColumnIndex), Range).Value = value
            End Set
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(_ws, _r1, _c1, _r2, _c2, Kind.Rows)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(_ws, _r1, _c1, _r2, _c2, Kind.Columns)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Select Case _kind
                    Case Kind.Rows
                        Return _r2 - _r1 + 1
                    Case Kind.Columns
                        Return _c2 - _c1 + 1
                End Select
                Return (_r2 - _r1 + 1) * (_c2 - _c1 + 1)
            End Get
        End Property

        ''' <summary>
        ''' The value of the top-left cell: String, Double, Boolean, Date, or Nothing when empty.
        ''' Setting it sets every cell of the range; Nothing, DBNull and "" empty them.
        ''' </summary>
        Public Property Value As Object
            Get
                ' Only the top-left cell is read, whereas Excel returns a two-dimensional array
                ' for a range of several cells. An error cell gives Nothing here instead of
                ' Excel's error value.
                Dim row As IRow = _ws.Sheet.GetRow(_r1 - 1)
                If row Is Nothing Then Return Nothing
                Dim c As ICell = row.GetCell(_c1 - 1)
                If c Is Nothing Then Return Nothing
                Dim t As CellType = c.CellType
                If t = CellType.Formula Then t = c.CachedFormulaResultType
                Select Case t
                    Case CellType.String
                        Return c.StringCellValue
                    Case CellType.Numeric
                        If DateUtil.IsCellDateFormatted(c) Then Return c.DateCellValue
                        Return c.NumericCellValue
                    Case CellType.Boolean
                        Return c.BooleanCellValue
                End Select
                Return Nothing
            End Get
            Set(ByVal value As Object)
                For r As Integer = _r1 To _r2
                    For col As Integer = _c1 To _c2
                        SetValue(_ws.Sheet, r, col, value)
                    Next
                Next
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(_ws, _r1, _c1, _r2, _c2)
            End Get
        End Property

        Friend Shared Sub SetValue(ByVal sheet As ISheet, ByVal r As Integer, ByVal col As Integer, ByVal value As Object)
            Dim row As IRow = sheet.GetRow(r - 1)
            If value Is Nothing OrElse IsDBNull(value) OrElse (TypeOf value Is String AndAlso CStr(value) = "") Then
                If row IsNot Nothing AndAlso row.GetCell(col - 1) IsNot Nothing Then row.RemoveCell(row.GetCell(col - 1))
                Exit Sub
            End If
            If row Is Nothing Then row = sheet.CreateRow(r - 1)
            Dim c As ICell = row.GetCell(col - 1, MissingCellPolicy.CREATE_NULL_AS_BLANK)
            Select Case Type.GetTypeCode(value.GetType())
                Case TypeCode.Boolean
                    c.SetCellValue(CBool(value))
                Case TypeCode.DateTime
                    c.SetCellValue(CDate(value))
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    c.SetCellValue(CDbl(value))
                Case Else
                    ' Other values are stored as text, whereas Excel would turn a string that
                    ' looks like a number, such as "12", into a number.
                    c.SetCellValue(value.ToString())
            End Select
        End Sub
    End Class

    Public Class Font
        Private ReadOnly _ws As Worksheet
        Private ReadOnly _r1, _c1, _r2, _c2 As Integer

        Friend Sub New(ByVal ws As Worksheet, ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer)
            _ws = ws
            _r1 = r1 : _c1 = c1 : _r2 = r2 : _c2 = c2
        End Sub

        ''' <summary>
        ''' Setting it True makes the filled cells of the range bold.
        ''' </summary>
        Public WriteOnly Property Bold As Boolean
            Set(ByVal value As Boolean)
                ' False is ignored here, whereas Excel would remove the bold.
                If Not value Then Exit Property
                For r As Integer = _r1 To Math.Min(_r2, _ws.Sheet.LastRowNum + 1)
                    Dim row As IRow = _ws.Sheet.GetRow(r - 1)
                    If row Is Nothing Then Continue For
                    For Each c As ICell In row.Cells
                        ' Only cells that already exist change, and their whole style is replaced
                        ' by the one shared bold style. A number or date format is therefore lost,
                        ' and a date then reads back as a Double, which Excel never does.
                        If c.ColumnIndex + 1 >= _c1 AndAlso c.ColumnIndex + 1 <= _c2 Then c.CellStyle = _ws.Workbook.BoldStyle()
                    Next
                Next
            End Set
        End Property
    End Class

End Namespace
