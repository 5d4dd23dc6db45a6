' Stand-in for Microsoft Excel's interop assembly. Excel is a host program that cannot run here,
' so this keeps the sheet in memory. Only the members the timesheet export calls exist.
' Setting Application.Visible = True, where Excel would show the book, instead writes the first
' sheet's values to Excel.txt in the temp folder (tab-separated, one line per row, UTF-8).

Public Enum XlPageOrientation
    xlPortrait = 1
    xlLandscape = 2
End Enum

Public Enum XlBorderWeight
    xlThin = 2
End Enum

Public Enum XlColorIndex
    xlColorIndexAutomatic = -4105
End Enum

Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks
    Public ReadOnly Property ActiveWindow As New Window

    ' No Excel process runs here, so there is nothing to end.
    Public Sub Quit()
    End Sub

    Private _visible As Boolean
    Public Property Visible As Boolean
        Get
            Return _visible
        End Get
        Set(value As Boolean)
            _visible = value
            If value AndAlso Workbooks.Books.Count > 0 Then
                Workbooks.Books(0).Sheets.First.WriteText(Path.Combine(Path.GetTempPath(), "Excel.txt"))
            End If
        End Set
    End Property
End Class

Public Class Window
    Public Property SplitColumn As Integer
    Public Property SplitRow As Integer
    Public Property FreezePanes As Boolean
End Class

Public Class Workbooks
    Friend ReadOnly Books As New List(Of Workbook)

    Public Function Add() As Workbook
        Dim book As New Workbook
        Books.Add(book)
        Return book
    End Function
End Class

Public Class Workbook
    Public ReadOnly Property Sheets As New Sheets
End Class

' A new book has one sheet, Sheets(1).
Public Class Sheets
    Friend ReadOnly First As New Worksheet

    Default Public ReadOnly Property Item(Index As Object) As Object
        Get
            If CInt(Index) <> 1 Then Throw New ArgumentOutOfRangeException(NameOf(Index))
            Return First
        End Get
    End Property
End Class

Public Class PageSetup
    Public Property Orientation As XlPageOrientation
    Public Property TopMargin As Double
    Public Property BottomMargin As Double
    Public Property LeftMargin As Double
    Public Property RightMargin As Double
End Class

Public Class Worksheet
    Private Const LastRow As Integer = 1048576, LastColumn As Integer = 16384
    ' One Range per cell, made when first used, so a cell keeps its value and format.
    Private ReadOnly cellMap As New Dictionary(Of (Row As Integer, Column As Integer), Range)

    Public ReadOnly Property PageSetup As New PageSetup

    ' Cells and Columns are both the whole sheet: Cells(r, c) is a cell, Columns(i) a column.
    Public ReadOnly Property Cells As Range
        Get
            Return New Range(Me, 1, 1, LastRow, LastColumn)
        End Get
    End Property

    Public ReadOnly Property Columns As Range
        Get
            Return Cells
        End Get
    End Property

    ' Address is "A1" or "E1:AI1".
    Public ReadOnly Property Range(Address As String) As Range
        Get
            Dim ends = Address.Split(":"c)
            Dim a = ParseCell(ends(0)), b = ParseCell(ends(ends.Length - 1))
            Return Area(a.Row, a.Column, b.Row, b.Column)
        End Get
    End Property

    ' A one-cell area is that cell's kept Range; a bigger area is a new Range with its own format.
    Friend Function Area(row1 As Integer, column1 As Integer, row2 As Integer, column2 As Integer) As Range
        If row1 <> row2 OrElse column1 <> column2 Then Return New Range(Me, row1, column1, row2, column2)
        Dim cell As Range = Nothing
        If Not cellMap.TryGetValue((row1, column1), cell) Then
            cell = New Range(Me, row1, column1, row1, column1)
            cellMap.Add((row1, column1), cell)
        End If
        Return cell
    End Function

    Private Shared Function ParseCell(a1 As String) As (Row As Integer, Column As Integer)
        Dim column = 0, i = 0
        While Char.IsLetter(a1(i))
            column = column * 26 + AscW(Char.ToUpperInvariant(a1(i))) - AscW("A"c) + 1
            i += 1
        End While
        Return (Integer.Parse(a1.Substring(i), CultureInfo.InvariantCulture), column)
    End Function

    ' Rows 1..last row holding a value, columns 1..last column holding a value; empty cells are "".
    Friend Sub WriteText(fileName As String)
        Dim rows = 0, columns = 0
        For Each pair In cellMap
            If pair.Value.Value2 IsNot Nothing Then
                rows = Math.Max(rows, pair.Key.Row)
                columns = Math.Max(columns, pair.Key.Column)
            End If
        Next
        Dim lines As New List(Of String)
        For r = 1 To rows
            Dim fields(columns - 1) As String
            For c = 1 To columns
                Dim cell As Range = Nothing
                If cellMap.TryGetValue((r, c), cell) Then fields(c - 1) = Convert.ToString(cell.Value2, CultureInfo.InvariantCulture)
            Next
            lines.Add(String.Join(vbTab, fields))
        Next
        File.WriteAllLines(fileName, lines, New UTF8Encoding(False))
    End Sub
End Class

Public Class Range
    Private ReadOnly sheet As Worksheet
    Private ReadOnly row1, column1, row2, column2 As Integer

    Friend Sub New(sheet As Worksheet, row1 As Integer, column1 As Integer, row2 As Integer, column2 As Integer)
        Me.sheet = sheet
        Me.row1 = row1 : Me.column1 = column1 : Me.row2 = row2 : Me.column2 = column2
    End Sub

    ' Item(row, column) is the cell counted from this range's top-left cell; setting it writes
    ' that cell's value. Item(i) with no column is the range's i-th whole column.
    Default Public Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Object
        Get
            If ColumnIndex Is Nothing Then
                Dim column = column1 + CInt(RowIndex) - 1
                Return sheet.Area(row1, column, row2, column)
            End If
            Dim r = row1 + CInt(RowIndex) - 1, c = column1 + CInt(ColumnIndex) - 1
            Return sheet.Area(r, c, r, c)
        End Get
        Set(value As Object)
            CType(Item(RowIndex, ColumnIndex), Range).Value2 = value
        End Set
    End Property

    ' As in Excel, a cell given empty text or a null holds nothing: Value2 reads back Nothing.
    Private _value2 As Object
    Public Property Value2 As Object
        Get
            Return _value2
        End Get
        Set(value As Object)
            _value2 = If(value Is DBNull.Value OrElse "".Equals(value), Nothing, value)
        End Set
    End Property
    Public Property NumberFormat As Object
    Public Property HorizontalAlignment As Object
    Public Property VerticalAlignment As Object
    Public Property WrapText As Object
    Public Property ColumnWidth As Object
    Public ReadOnly Property Font As New Font
    Public ReadOnly Property Interior As New Interior

    ' Merging, fitting and borders only change how Excel draws the sheet; the stand-in draws nothing.
    Public Sub Merge()
    End Sub

    Public Sub AutoFit()
    End Sub

    Public Sub BorderAround(Optional LineStyle As Object = Nothing, Optional Weight As Object = Nothing, Optional ColorIndex As Object = Nothing)
    End Sub
End Class

Public Class Font
    Public Property Bold As Object
    Public Property Size As Object
End Class

Public Class Interior
    Public Property ColorIndex As Object
End Class
