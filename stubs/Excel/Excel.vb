' Stands in for Microsoft.Office.Interop.Excel, working on NPOI (HSSF for .xls, XSSF for .xlsx).
' Only the members the program calls.
Imports System.IO
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util
Imports NPOI.HSSF.UserModel
Imports NPOI.XSSF.UserModel
Imports XL = Microsoft.Office.Interop.Excel

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' Mimics the part of the Excel interop object model that the program calls, storing the data
    ''' in an NPOI workbook. Application remembers the active workbook: Workbooks.Add and Open set
    ''' it, and Quit or closing that workbook clears it. The window's gridline switch acts on the
    ''' active sheet of that workbook. Worksheet and Range objects hold only a sheet index and
    ''' 0-based bounds, and every write goes to Workbook.Apply, including writes made through Font,
    ''' Interior and Borders. A style change clones the cell's style and caches the result by old
    ''' style index, kind and value, so repeated formatting reuses one style.
    ''' </summary>
    Public Enum Constants
        xlCenter = -4108
        xlLeft = -4131
        xlSolid = 1
    End Enum
    Public Enum XlVAlign
        xlVAlignCenter = -4108
    End Enum
    Public Enum XlHAlign
        xlHAlignCenter = -4108
        xlHAlignLeft = -4131
    End Enum
    Public Enum XlLineStyle
        xlContinuous = 1
    End Enum
    Public Enum XlFileFormat
        xlExcel8 = 56
    End Enum

    Public Class Application
        Friend Active As Workbook
        Public ReadOnly Property Workbooks As New XL.Workbooks(Me)
        Public ReadOnly Property ActiveWindow As New XL.Window(Me)
        Public Sub Quit()
            ' Quit only forgets the active workbook here, whereas Excel closes the whole
            ' application.
            Active = Nothing
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Window
        Private ReadOnly app As Application
        Friend Sub New(a As Application)
            app = a
        End Sub
        Public WriteOnly Property DisplayGridlines As Boolean
            Set(v As Boolean)
                app.Active.Apply("grid", app.Active.x.ActiveSheetIndex, 0, 0, 0, 0, v)
            End Set
        End Property
    End Class

    Public Class Workbooks
        Private ReadOnly app As Application
        Friend Sub New(a As Application)
            app = a
        End Sub
        ' A new workbook has one sheet, "Sheet1", in the .xls format that every save of the program uses.
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            ' The Template argument is ignored, unlike Excel, which builds the new workbook from a
            ' given template file.
            app.Active = New Workbook(app, New HSSFWorkbook())
            app.Active.x.CreateSheet("Sheet1")
            Return app.Active
        End Function
        Public Function Open(Filename As String) As Workbook
            Dim ms As New MemoryStream(File.ReadAllBytes(Filename))
            Dim x As IWorkbook = If(Path.GetExtension(Filename).ToLowerInvariant() = ".xlsx", New XSSFWorkbook(ms), CType(New HSSFWorkbook(ms), IWorkbook))
            app.Active = New Workbook(app, x)
            Return app.Active
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly app As Application
        Friend ReadOnly x As IWorkbook
        Private ReadOnly styles As New Dictionary(Of String, ICellStyle)
        Public ReadOnly Property Sheets As XL.Sheets
        Public ReadOnly Property Worksheets As XL.Sheets

        Friend Sub New(a As Application, w As IWorkbook)
            app = a : x = w
            Sheets = New XL.Sheets(Me) : Worksheets = Sheets
        End Sub

        Public Sub Close(Optional SaveChanges As Object = Nothing, Optional Filename As Object = Nothing, Optional RouteWorkbook As Object = Nothing)
            ' SaveChanges and Filename are ignored and nothing is written, whereas Excel saves the
            ' workbook on Close when SaveChanges is True.
            If app.Active Is Me Then app.Active = Nothing
        End Sub

        ' Writes the workbook in its own format (the program saves only .xls files).
        Friend Sub SaveAs(f As String)
            Using fs = File.Create(f)
                x.Write(fs)
            End Using
        End Sub

        ' All changes to a sheet pass through here: kind, sheet index, rows r1..r2 and columns c1..c2 (0-based), value.
        Friend Sub Apply(k As String, i As Integer, r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer, v As Object)
            Dim s As ISheet = x.GetSheetAt(i)
            Select Case k
                Case "name" : x.SetSheetName(i, v)
                Case "grid" : s.DisplayGridlines = v
                Case "merge" : If r2 > r1 OrElse c2 > c1 Then s.AddMergedRegion(New CellRangeAddress(r1, r2, c1, c2))
                Case "width"
                    For c = c1 To c2 : s.SetColumnWidth(c, CInt(v * 256)) : Next
                Case "height"
                    For r = r1 To r2
                        Dim row As IRow = If(s.GetRow(r), s.CreateRow(r))
                        row.HeightInPoints = v
                    Next
                Case Else
                    For r = r1 To r2
                        Dim row As IRow = If(s.GetRow(r), s.CreateRow(r))
                        For c = c1 To c2
                            Dim cell As ICell = If(row.GetCell(c), row.CreateCell(c))
                            If k = "value" Then SetValue(cell, v) Else Restyle(cell, k, v)
                        Next
                    Next
            End Select
        End Sub

        Private Shared Sub SetValue(cell As ICell, v As Object)
            If v Is Nothing OrElse TypeOf v Is DBNull Then
                cell.SetCellType(CellType.Blank)
            ElseIf TypeOf v Is String Then
                cell.SetCellValue(CStr(If(v.StartsWith("'"), v.Substring(1), v))) ' Excel's text prefix is not part of the text
            ElseIf TypeOf v Is Boolean Then
                cell.SetCellValue(CBool(v))
            ElseIf TypeOf v Is Date Then
                cell.SetCellValue(CDate(v))
            ElseIf IsNumeric(v) Then
                cell.SetCellValue(CDbl(v))
            Else
                cell.SetCellValue(v.ToString())
            End If
        End Sub

        ' Gives the cell a style like its own with one attribute changed; equal results share one style.
        Private Sub Restyle(cell As ICell, k As String, v As Object)
            Dim key As String = cell.CellStyle.Index & "|" & k & "|" & CStr(v)
            Dim st As ICellStyle = Nothing
            If Not styles.TryGetValue(key, st) Then
                st = x.CreateCellStyle()
                st.CloneStyleFrom(cell.CellStyle)
                Select Case k
                    Case "fill" ' Excel's ColorIndex n is palette entry n + 7
                        st.FillForegroundColor = CShort(v + 7) : st.FillPattern = FillPattern.SolidForeground
                    Case "border"
                        ' Any line style other than 1 removes the borders, whereas Excel draws
                        ' dashed, dotted and other styles for other values.
                        Dim b As BorderStyle = If(v = 1, BorderStyle.Thin, BorderStyle.None)
                        st.BorderTop = b : st.BorderBottom = b : st.BorderLeft = b : st.BorderRight = b
                    Case "halign"
                        st.Alignment = If(v = -4108, HorizontalAlignment.Center, If(v = -4131, HorizontalAlignment.Left, If(v = -4152, HorizontalAlignment.Right, HorizontalAlignment.General)))
                    Case "valign"
                        st.VerticalAlignment = If(v = -4108, VerticalAlignment.Center, If(v = -4160, VerticalAlignment.Top, VerticalAlignment.Bottom))
                    Case Else ' font attributes
                        Dim o As IFont = x.GetFontAt(cell.CellStyle.FontIndex), f As IFont = x.CreateFont()
                        ' Only the name, height, bold, italic and colour carry over to the new
                        ' font, so underline or strikeout is lost. Excel keeps these when one font
                        ' attribute changes.
                        f.FontName = o.FontName : f.FontHeight = o.FontHeight : f.IsBold = o.IsBold : f.IsItalic = o.IsItalic : f.Color = o.Color
                        Select Case k
                            Case "fontname" : f.FontName = v
                            Case "size" : f.FontHeightInPoints = v
                            Case "bold" : f.IsBold = v
                            Case "italic" : f.IsItalic = v
                        End Select
                        st.SetFont(f)
                End Select
                styles(key) = st
            End If
            cell.CellStyle = st
        End Sub
    End Class

    Public Class Sheets
        Implements IEnumerable
        Private ReadOnly wb As Workbook
        Friend Sub New(w As Workbook)
            wb = w
        End Sub
        Public ReadOnly Property Application As XL.Application
            Get
                Return wb.app
            End Get
        End Property
        ' A sheet by name or by 1-based number.
        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                Dim i As Integer = If(TypeOf Index Is String, wb.x.GetSheetIndex(CStr(Index)), CInt(Index) - 1)
                If i < 0 OrElse i >= wb.x.NumberOfSheets Then Throw New ArgumentException("No sheet " & CStr(Index))
                Return New Worksheet(wb, i)
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Dim l As New List(Of Object)
            For i = 0 To wb.x.NumberOfSheets - 1 : l.Add(New Worksheet(wb, i)) : Next
            Return l.GetEnumerator()
        End Function
    End Class

    Public Class Worksheet
        Friend ReadOnly wb As Workbook
        Friend ReadOnly i As Integer
        Friend Sub New(w As Workbook, index As Integer)
            wb = w : i = index
        End Sub
        Friend ReadOnly Property s As ISheet
            Get
                Return wb.x.GetSheetAt(i)
            End Get
        End Property
        Public Property Name As String
            Get
                Return s.SheetName
            End Get
            Set(v As String)
                wb.Apply("name", i, 0, 0, 0, 0, v)
            End Set
        End Property
        Public ReadOnly Property Cells As XL.Range
            Get
                Return New XL.Range(Me, 0, 0, wb.x.SpreadsheetVersion.LastRowIndex, wb.x.SpreadsheetVersion.LastColumnIndex)
            End Get
        End Property
        ' One A1-style address ("A1", "d1:Fm1"); a second argument (Missing) is not used.
        Public Function Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As XL.Range
            Dim p() As String = CStr(Cell1).ToUpperInvariant().Split(":"c)
            Dim a As New CellReference(p(0)), b As New CellReference(p(p.Length - 1))
            Return New XL.Range(Me, a.Row, a.Col, b.Row, b.Col)
        End Function
        Public Function get_Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As XL.Range
            Return Range(Cell1, Cell2)
        End Function
        ' From the first to the last row and column holding a cell; A1 on an empty sheet.
        Public ReadOnly Property UsedRange As XL.Range
            Get
                Dim r1 = Integer.MaxValue, c1 = Integer.MaxValue, r2 = 0, c2 = 0
                Dim e = s.GetRowEnumerator()
                While e.MoveNext()
                    Dim row As IRow = e.Current
                    If row.FirstCellNum >= 0 Then
                        r1 = Math.Min(r1, row.RowNum) : r2 = Math.Max(r2, row.RowNum)
                        c1 = Math.Min(c1, row.FirstCellNum) : c2 = Math.Max(c2, row.LastCellNum - 1)
                    End If
                End While
                If r1 = Integer.MaxValue Then r1 = 0 : c1 = 0
                Return New XL.Range(Me, r1, c1, r2, c2)
            End Get
        End Property
        ' Saves the whole workbook in its own format.
        Public Sub SaveAs(Filename As String, Optional FileFormat As Object = Nothing, Optional Password As Object = Nothing, Optional WriteResPassword As Object = Nothing,
                          Optional ReadOnlyRecommended As Object = Nothing, Optional CreateBackup As Object = Nothing, Optional AddToMru As Object = Nothing,
                          Optional TextCodepage As Object = Nothing, Optional TextVisualLayout As Object = Nothing, Optional Local As Object = Nothing)
            ' The password and protection arguments are ignored as well, unlike Excel, which
            ' applies them to the saved file.
            wb.SaveAs(Filename)
        End Sub
    End Class

    Public Class Range
        Private ReadOnly ws As Worksheet
        Private ReadOnly r1, c1, r2, c2, kind As Integer ' kind: 0 cells, 1 rows, 2 columns (for Count)
        Friend Sub New(w As Worksheet, row1 As Integer, col1 As Integer, row2 As Integer, col2 As Integer, Optional k As Integer = 0)
            ws = w : r1 = row1 : c1 = col1 : r2 = row2 : c2 = col2 : kind = k
        End Sub
        Friend Sub Apply(k As String, v As Object)
            ws.wb.Apply(k, ws.i, r1, c1, r2, c2, v)
        End Sub

        ' The cell at (row, column) counted from this range's top-left; the column may be a letter.
        Default Public ReadOnly Property Item(RowIndex As Object, ColumnIndex As Object) As Object
            Get
                Dim c As Integer = If(TypeOf ColumnIndex Is String, CellReference.ConvertColStringToIndex(ColumnIndex), CInt(ColumnIndex) - 1)
                Dim r As Integer = r1 + CInt(RowIndex) - 1
                Return New Range(ws, r, c1 + c, r, c1 + c)
            End Get
        End Property
        Public ReadOnly Property Cells As Range
            Get
                Return Me
            End Get
        End Property
        Public ReadOnly Property Rows As Range
            Get
                Return New Range(ws, r1, c1, r2, c2, 1)
            End Get
        End Property
        Public ReadOnly Property Columns As Range
            Get
                Return New Range(ws, r1, c1, r2, c2, 2)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return If(kind = 1, r2 - r1 + 1, If(kind = 2, c2 - c1 + 1, (r2 - r1 + 1) * (c2 - c1 + 1)))
            End Get
        End Property

        ' The top-left cell's value: Nothing when empty, String, Double, Date or Boolean. Setting fills every cell.
        Public Property Value As Object
            Get
                ' Only the top-left cell is read even for a multi-cell range, whereas Excel
                ' returns a two-dimensional array of all the values.
                Dim row As IRow = ws.s.GetRow(r1)
                Dim cell As ICell = If(row Is Nothing, Nothing, row.GetCell(c1))
                If cell Is Nothing Then Return Nothing
                Dim t As CellType = cell.CellType
                If t = CellType.Formula Then t = cell.CachedFormulaResultType
                Select Case t
                    Case CellType.String : Return cell.StringCellValue
                    Case CellType.Numeric : Return If(DateUtil.IsCellDateFormatted(cell), CObj(cell.DateCellValue), cell.NumericCellValue)
                    Case CellType.Boolean : Return cell.BooleanCellValue
                    Case Else : Return Nothing
                End Select
            End Get
            Set(v As Object)
                Apply("value", v)
            End Set
        End Property

        Public ReadOnly Property Font As New XL.Font(Me)
        Public ReadOnly Property Interior As New XL.Interior(Me)
        Public ReadOnly Property Borders As New XL.Borders(Me)
        Public WriteOnly Property ColumnWidth As Double
            Set(v As Double)
                Apply("width", v)
            End Set
        End Property
        Public WriteOnly Property RowHeight As Double
            Set(v As Double)
                Apply("height", v)
            End Set
        End Property
        Public WriteOnly Property MergeCells As Boolean
            Set(v As Boolean)
                ' Setting False does nothing here, whereas Excel unmerges the range.
                If v Then Apply("merge", v)
            End Set
        End Property
        Public WriteOnly Property VerticalAlignment As Object
            Set(v As Object)
                Apply("valign", CInt(v))
            End Set
        End Property
        Public WriteOnly Property HorizontalAlignment As Object
            Set(v As Object)
                Apply("halign", CInt(v))
            End Set
        End Property
    End Class

    Public Class Font
        Private ReadOnly rg As Range
        Friend Sub New(r As Range)
            rg = r
        End Sub
        Public WriteOnly Property Name As String
            Set(v As String)
                rg.Apply("fontname", v)
            End Set
        End Property
        Public WriteOnly Property Size As Double
            Set(v As Double)
                rg.Apply("size", v)
            End Set
        End Property
        Public WriteOnly Property Bold As Boolean
            Set(v As Boolean)
                rg.Apply("bold", v)
            End Set
        End Property
        Public WriteOnly Property Italic As Boolean
            Set(v As Boolean)
                rg.Apply("italic", v)
            End Set
        End Property
    End Class

    Public Class Interior
        Private ReadOnly rg As Range
        Friend Sub New(r As Range)
            rg = r
        End Sub
        Public WriteOnly Property ColorIndex As Integer
            Set(v As Integer)
                rg.Apply("fill", v)
            End Set
        End Property
    End Class

    Public Class Borders
        Private ReadOnly rg As Range
        Friend Sub New(r As Range)
            rg = r
        End Sub
        Public WriteOnly Property LineStyle As Integer
            Set(v As Integer)
                rg.Apply("border", v)
            End Set
        End Property
    End Class

End Namespace
