' Stand-in for the Excel interop assembly (Microsoft.Office.Interop.Excel): Excel itself can't be
' had here. Only the members the suite calls. Workbooks are real .xls files read and written
' through NPOI's HSSF; SaveAs with xlCSV writes the first sheet as comma-separated text.
Imports System.IO
Imports System.Text
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Public Enum XlFileFormat
    xlCSV = 6
End Enum

Public Enum XlSaveAsAccessMode
    xlNoChange = 1
End Enum

Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks()

    Public Sub Quit()
        Workbooks.Close()
    End Sub
End Class

Public Class ApplicationClass
    Inherits Application
End Class

Public Class Workbooks

    Private ReadOnly _books As New List(Of Workbook)

    ' A new workbook: a copy of the template file when one is named, else one empty sheet.
    Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
        Dim book As Workbook
        ' Excel also takes an XlWBATemplate constant here and makes a blank workbook. In this
        ' version, a number is turned into text and read as a file name.
        If Template Is Nothing OrElse TypeOf Template Is System.Reflection.Missing OrElse CStr(Template) = "" Then
            Dim hs As New HSSFWorkbook()
            hs.CreateSheet("Sheet1")
            book = New Workbook(hs, "")
        Else
            book = New Workbook(ReadBook(CStr(Template)), "")
        End If
        _books.Add(book)
        Return book
    End Function

    ''' <summary>
    ''' Real Excel's Close shuts each open workbook, prompting for unsaved changes. Here the list is
    ''' only emptied and nothing is saved or asked.
    ''' </summary>
    Public Sub Close()
        _books.Clear()
    End Sub

    Private Shared Function ReadBook(ByVal path As String) As HSSFWorkbook
        Using fs As New FileStream(Workbook.LocalPath(path), FileMode.Open, FileAccess.Read)
            Return New HSSFWorkbook(fs)
        End Using
    End Function
End Class

Public Class _Workbook
    Friend ReadOnly Book As HSSFWorkbook
    Private _path As String

    Friend Sub New(ByVal book As HSSFWorkbook, ByVal path As String)
        Me.Book = book
        _path = path
    End Sub

    Public ReadOnly Property Worksheets As Sheets
        Get
            Return New Sheets(Me)
        End Get
    End Property

    Public Sub SaveAs(Optional ByVal Filename As Object = Nothing, Optional ByVal FileFormat As Object = Nothing,
                      Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing,
                      Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing,
                      Optional ByVal AccessMode As XlSaveAsAccessMode = XlSaveAsAccessMode.xlNoChange,
                      Optional ByVal ConflictResolution As Object = Nothing, Optional ByVal AddToMru As Object = Nothing,
                      Optional ByVal TextCodepage As Object = Nothing, Optional ByVal TextVisualLayout As Object = Nothing,
                      Optional ByVal Local As Object = Nothing)
        Dim target As String = If(Filename Is Nothing OrElse TypeOf Filename Is System.Reflection.Missing, _path, CStr(Filename))
        If TypeOf FileFormat Is XlFileFormat AndAlso CType(FileFormat, XlFileFormat) = XlFileFormat.xlCSV Then
            WriteCsv(target)
        Else
            WriteXls(target)
        End If
        _path = target
    End Sub

    Public Sub SaveCopyAs(ByVal Filename As Object)
        WriteXls(CStr(Filename))
    End Sub

    ' The workbook is left unsaved; the code saves with SaveAs/SaveCopyAs before closing.
    Public Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing, Optional ByVal RouteWorkbook As Object = Nothing)
    End Sub

    Private Sub WriteXls(ByVal path As String)
        Using fs As New FileStream(LocalPath(path), FileMode.Create, FileAccess.Write)
            Book.Write(fs)
        End Using
    End Sub

    ' The first sheet, one line a row; a field with a comma, quote or line break is quoted.
    Private Sub WriteCsv(ByVal path As String)
        Dim sheet As ISheet = Book.GetSheetAt(0)
        Dim sb As New StringBuilder()
        For r As Integer = 0 To sheet.LastRowNum
            Dim row As IRow = sheet.GetRow(r)
            If row IsNot Nothing AndAlso row.LastCellNum > 0 Then
                For c As Integer = 0 To row.LastCellNum - 1
                    If c > 0 Then sb.Append(",")
                    Dim text As String = Range.CellText(row.GetCell(c))
                    If text.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
                        text = """" & text.Replace("""", """""") & """"
                    End If
                    sb.Append(text)
                Next
            End If
            sb.Append(ControlChars.CrLf)
        Next
        File.WriteAllText(LocalPath(path), sb.ToString(), Encoding.Default)
    End Sub

    ' Backslash paths of the code, as this machine's.
    Friend Shared Function LocalPath(ByVal path As String) As String
        If IO.Path.DirectorySeparatorChar = "/"c Then
            path = path.Replace("\"c, "/"c)
            If path.Length > 1 AndAlso path(1) = ":"c Then path = path.Substring(2)
        End If
        Return path
    End Function
End Class

Public Class Workbook
    Inherits _Workbook
    Friend Sub New(ByVal book As HSSFWorkbook, ByVal path As String)
        MyBase.New(book, path)
    End Sub
End Class

Public Class Sheets
    Private ReadOnly _owner As _Workbook

    Friend Sub New(ByVal owner As _Workbook)
        _owner = owner
    End Sub

    ' By 1-based number or by name.
    Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
        Get
            Dim sheet As ISheet
            If TypeOf Index Is String Then
                sheet = _owner.Book.GetSheet(CStr(Index))
            Else
                sheet = _owner.Book.GetSheetAt(CInt(Index) - 1)
            End If
            ' Excel raises a COMException for an unknown sheet, not an ArgumentException.
            If sheet Is Nothing Then Throw New ArgumentException("Invalid index.")
            Return New Worksheet(sheet)
        End Get
    End Property

End Class

Public Class _Worksheet
    Friend ReadOnly Sheet As ISheet

    Friend Sub New(ByVal sheet As ISheet)
        Me.Sheet = sheet
    End Sub

    ' Cells(row, column): 1-based row; column by number or by letters ("B").
    Public ReadOnly Property Cells As Range
        Get
            Return New Range(Sheet, 1, 1)
        End Get
    End Property
End Class

Public Class Worksheet
    Inherits _Worksheet
    Friend Sub New(ByVal sheet As ISheet)
        MyBase.New(sheet)
    End Sub
End Class

' One cell.
Public Class Range
    Private ReadOnly _sheet As ISheet
    Private ReadOnly _row As Integer
    Private ReadOnly _col As Integer

    Friend Sub New(ByVal sheet As ISheet, ByVal row As Integer, ByVal col As Integer)
        _sheet = sheet
        _row = row
        _col = col
    End Sub

    Default Public ReadOnly Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Range
        Get
            Dim col As Integer = 1
            If TypeOf ColumnIndex Is String Then
                col = 0
                For Each ch As Char In CStr(ColumnIndex).ToUpperInvariant()
                    col = col * 26 + (AscW(ch) - AscW("A"c) + 1)
                Next
            ElseIf ColumnIndex IsNot Nothing Then
                col = CInt(ColumnIndex)
            End If
            ' With RowIndex alone, Excel counts cells across a row and then down. In this version,
            ' RowIndex alone means that row in column 1.
            Return New Range(_sheet, _row + CInt(RowIndex) - 1, _col + col - 1)
        End Get
    End Property

    ' The cell's value: a number as Double, text as String, an empty cell as Nothing.
    Public Property Value2 As Object
        Get
            Dim cell As ICell = GetCell(False)
            If cell Is Nothing Then Return Nothing
            Dim kind As CellType = cell.CellType
            If kind = CellType.Formula Then kind = cell.CachedFormulaResultType
            Select Case kind
                Case CellType.Numeric
                    Return cell.NumericCellValue
                Case CellType.String
                    Return cell.StringCellValue
                Case CellType.Boolean
                    Return cell.BooleanCellValue
                Case Else
                    ' Excel's Value2 returns an error cell as an error code. Here it gives
                    ' Nothing.
                    Return Nothing
            End Select
        End Get
        Set(ByVal value As Object)
            Dim cell As ICell = GetCell(True)
            If value Is Nothing OrElse IsDBNull(value) Then
                cell.SetCellType(CellType.Blank)
            ElseIf TypeOf value Is Date Then
                cell.SetCellValue(CDate(value).ToOADate())
            ElseIf TypeOf value Is Boolean Then
                cell.SetCellValue(CBool(value))
            ElseIf TypeOf value Is String Then
                cell.SetCellValue(CStr(value))
            ElseIf IsNumeric(value) Then
                cell.SetCellValue(CDbl(value))
            Else
                cell.SetCellValue(value.ToString())
            End If
        End Set
    End Property

    Private Function GetCell(ByVal create As Boolean) As ICell
        Dim r As IRow = _sheet.GetRow(_row - 1)
        If r Is Nothing Then
            If Not create Then Return Nothing
            r = _sheet.CreateRow(_row - 1)
        End If
        Dim c As ICell = r.GetCell(_col - 1)
        If c Is Nothing AndAlso create Then c = r.CreateCell(_col - 1)
        Return c
    End Function

    Friend Shared Function CellText(ByVal cell As ICell) As String
        If cell Is Nothing Then Return ""
        Dim kind As CellType = cell.CellType
        If kind = CellType.Formula Then kind = cell.CachedFormulaResultType
        Select Case kind
            Case CellType.Numeric
                Return cell.NumericCellValue.ToString(Globalization.CultureInfo.InvariantCulture)
            Case CellType.String
                Return cell.StringCellValue
            Case CellType.Boolean
                Return If(cell.BooleanCellValue, "TRUE", "FALSE")
            Case Else
                Return ""
        End Select
    End Function
End Class
