' Stand-in for Microsoft.Office.Interop.Excel (the Excel COM interop, not to be had here). Only the
' members RalmeLix calls (Module1.2.vb: DK_DATAGRIDVIEW_TO_XML_EXCEL, FORMAT_DATAGRIDVIEW_TO_XML_EXCEL)
' are here; each hands on to EPPlus, so SaveAs writes a real .xlsx workbook and Open reads one.
Imports System.IO
Imports OfficeOpenXml
Imports OfficeOpenXml.Style

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlLineStyle
        xlContinuous = 1
    End Enum

    Public Enum XlBorderWeight
        xlHairline = 1
        xlThin = 2
    End Enum

    Public Enum XlColorIndex
        xlColorIndexAutomatic = -4105
    End Enum

    ''' <summary>An Excel instance: its open workbooks and whether it is shown.</summary>
    Public Class Application
        Public ReadOnly Property Workbooks As Workbooks
        ''' <summary>A visible instance shows the workbooks it opens (with the desktop's viewer).</summary>
        Public Property Visible As Boolean

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Public Sub Quit()
            For Each b As Workbook In Workbooks.Items.ToArray()
                b.Close()
            Next
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Items As New List(Of Workbook)
        Private ReadOnly App As Application

        Friend Sub New(app As Application)
            Me.App = app
        End Sub

        ''' <summary>A new workbook holding one empty sheet, "Sheet1", as Excel's default.</summary>
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            Dim pkg As New ExcelPackage()
            pkg.Workbook.Worksheets.Add("Sheet1")
            Return Track(New Workbook(pkg, ""))
        End Function

        ''' <summary>Reads an existing .xlsx; a visible instance also shows it.</summary>
        Public Function Open(Filename As String, Optional UpdateLinks As Object = Nothing, Optional [ReadOnly] As Object = Nothing) As Workbook
            If Not File.Exists(Filename) Then Throw New FileNotFoundException("'" & Filename & "' could not be found.", Filename)
            Dim pkg As New ExcelPackage(New FileInfo(Filename))
            If pkg.Workbook.Worksheets.Count = 0 Then Throw New InvalidDataException("'" & Filename & "' holds no worksheet.")
            Dim book = Track(New Workbook(pkg, Filename))
            If App.Visible Then
                Try
                    Process.Start(New ProcessStartInfo(Filename) With {.UseShellExecute = True})
                Catch ex As ComponentModel.Win32Exception
                    ' No program for .xlsx on this desktop: the workbook stays open here only.
                End Try
            End If
            Return book
        End Function

        Private Function Track(b As Workbook) As Workbook
            b.Owner = Me
            Items.Add(b)
            Return b
        End Function
    End Class

    Public Class Workbook
        Friend Package As ExcelPackage
        Friend Owner As Workbooks
        Public ReadOnly Property FullName As String
        Public ReadOnly Property Sheets As Sheets

        Friend Sub New(pkg As ExcelPackage, fileName As String)
            Package = pkg
            FullName = fileName
            Sheets = New Sheets(Me)
        End Sub

        Public Sub Close(Optional SaveChanges As Object = Nothing)
            If Package Is Nothing Then Return
            Package.Dispose()
            Package = Nothing
            Owner.Items.Remove(Me)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly Book As Workbook

        Friend Sub New(book As Workbook)
            Me.Book = book
        End Sub

        ''' <summary>A sheet by name (any case) or by 1-based position.</summary>
        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                Dim sheets = Book.Package.Workbook.Worksheets
                If TypeOf Index Is String Then
                    For Each ws As ExcelWorksheet In sheets
                        If String.Equals(ws.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return New Worksheet(Book, ws)
                    Next
                    Throw New ArgumentException("No sheet named '" & CStr(Index) & "'.")
                End If
                Return New Worksheet(Book, sheets(CInt(Index)))
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Book As Workbook
        Friend ReadOnly Sheet As ExcelWorksheet

        Friend Sub New(book As Workbook, sheet As ExcelWorksheet)
            Me.Book = book
            Me.Sheet = sheet
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return Sheet.Name
            End Get
        End Property

        ''' <summary>All cells, indexed by (row, column) from A1.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Sheet, 1, 1, ExcelPackage.MaxRows, ExcelPackage.MaxColumns)
            End Get
        End Property

        ''' <summary>All columns; Columns("B:B") is column B.</summary>
        Public ReadOnly Property Columns As Range
            Get
                Return Cells
            End Get
        End Property

        Public ReadOnly Property Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Get
                Dim address As String = CStr(Cell1)
                If Cell2 IsNot Nothing Then address = address & ":" & CStr(Cell2)
                Return New Range(Sheet, Sheet.Cells(address))
            End Get
        End Property

        ''' <summary>The block from A1 to the last written cell (A1 on an empty sheet).</summary>
        Public ReadOnly Property UsedRange As Range
            Get
                If Sheet.Dimension Is Nothing Then Return Range("A1")
                Return New Range(Sheet, Sheet.Cells(Sheet.Dimension.Address))
            End Get
        End Property

        ''' <summary>Saves the whole workbook; a name without extension gets ".xlsx", as Excel does.</summary>
        Public Sub SaveAs(Filename As String)
            If Path.GetExtension(Filename) = "" Then Filename = Filename & ".xlsx"
            Book.Package.SaveAs(New FileInfo(Filename))
        End Sub
    End Class

    Public Class Range
        Private ReadOnly Sheet As ExcelWorksheet
        Private ReadOnly Row1, Col1, Row2, Col2 As Integer

        Friend Sub New(sheet As ExcelWorksheet, row1 As Integer, col1 As Integer, row2 As Integer, col2 As Integer)
            Me.Sheet = sheet
            Me.Row1 = row1 : Me.Col1 = col1 : Me.Row2 = row2 : Me.Col2 = col2
        End Sub

        Friend Sub New(sheet As ExcelWorksheet, r As ExcelRange)
            Me.New(sheet, r.Start.Row, r.Start.Column, r.End.Row, r.End.Column)
        End Sub

        Private ReadOnly Property Cells_ As ExcelRange
            Get
                Return Sheet.Cells(Row1, Col1, Row2, Col2)
            End Get
        End Property

        ''' <summary>The range's cells, indexed (row, column) from its top-left cell.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return Me
            End Get
        End Property

        ''' <summary>Item(row, column) is one cell counted from the top-left; Item("A:B") an address.
        ''' Setting it sets the cell's value; text starting with an apostrophe is kept as that text.</summary>
        Default Public Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Object
            Get
                If ColumnIndex Is Nothing Then Return New Range(Sheet, Sheet.Cells(CStr(RowIndex)))
                Dim r = Row1 + CInt(RowIndex) - 1, c = Col1 + CInt(ColumnIndex) - 1
                Return New Range(Sheet, r, c, r, c)
            End Get
            Set(value As Object)
                Dim target As ExcelRange
                If ColumnIndex Is Nothing Then
                    target = Sheet.Cells(CStr(RowIndex))
                Else
                    target = Sheet.Cells(Row1 + CInt(RowIndex) - 1, Col1 + CInt(ColumnIndex) - 1)
                End If
                If TypeOf value Is String AndAlso CStr(value).StartsWith("'") Then value = CStr(value).Substring(1)
                target.Value = value
            End Set
        End Property

        Public Property Value As Object
            Get
                Return Sheet.Cells(Row1, Col1).Value
            End Get
            Set(v As Object)
                Item(1, 1) = v
            End Set
        End Property

        Public WriteOnly Property ColumnWidth As Double
            Set(value As Double)
                For c = Col1 To Col2
                    Sheet.Column(c).Width = value
                Next
            End Set
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return New Borders(Cells_)
            End Get
        End Property

        Public ReadOnly Property Interior As Interior
            Get
                Return New Interior(Cells_)
            End Get
        End Property

        Public Sub BorderAround(Optional LineStyle As Object = Nothing, Optional Weight As XlBorderWeight = XlBorderWeight.xlThin,
                                Optional ColorIndex As XlColorIndex = XlColorIndex.xlColorIndexAutomatic, Optional Color As Object = Nothing)
            Cells_.Style.Border.BorderAround(Borders.StyleOf(If(LineStyle, XlLineStyle.xlContinuous), Weight))
        End Sub
    End Class

    ''' <summary>The four edges of every cell in a range.</summary>
    Public Class Borders
        Private ReadOnly Cells As ExcelRange
        Private _LineStyle As Object = XlLineStyle.xlContinuous
        Private _Weight As Object = XlBorderWeight.xlThin

        Friend Sub New(cells As ExcelRange)
            Me.Cells = cells
        End Sub

        Public Property LineStyle As Object
            Get
                Return _LineStyle
            End Get
            Set(value As Object)
                _LineStyle = value
                Apply()
            End Set
        End Property

        Public Property Weight As Object
            Get
                Return _Weight
            End Get
            Set(value As Object)
                _Weight = value
                Apply()
            End Set
        End Property

        Private Sub Apply()
            Dim s = StyleOf(_LineStyle, _Weight)
            With Cells.Style.Border
                .Left.Style = s : .Top.Style = s : .Right.Style = s : .Bottom.Style = s
            End With
        End Sub

        Friend Shared Function StyleOf(lineStyle As Object, weight As Object) As ExcelBorderStyle
            If CInt(lineStyle) <> XlLineStyle.xlContinuous Then Return ExcelBorderStyle.None
            If CInt(weight) = XlBorderWeight.xlHairline Then Return ExcelBorderStyle.Hair
            Return ExcelBorderStyle.Thin
        End Function
    End Class

    Public Class Interior
        Private ReadOnly Cells As ExcelRange

        Friend Sub New(cells As ExcelRange)
            Me.Cells = cells
        End Sub

        ''' <summary>A solid fill; the value is the BGR integer that ColorTranslator.ToOle gives.</summary>
        Public WriteOnly Property Color As Object
            Set(value As Object)
                Cells.Style.Fill.PatternType = ExcelFillStyle.Solid
                Cells.Style.Fill.BackgroundColor.SetColor(System.Drawing.ColorTranslator.FromOle(CInt(value)))
            End Set
        End Property
    End Class

End Namespace
