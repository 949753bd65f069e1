' Stand-in for Excel's object model (Microsoft.Office.Interop.Excel): one sheet of cells and only
' the members that the add-in calls. Cells answer as Excel's do: numbers as Double, text as String,
' an empty cell as Nothing.
Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public Sub New(ByVal sheet As Worksheet)
            ' This sheet is fixed. Excel's active sheet follows the sheet the user is in.
            ActiveSheet = sheet
        End Sub

        Public ReadOnly Property ActiveSheet As Worksheet

        Public Function Range(ByVal cell1 As String, Optional ByVal cell2 As String = Nothing) As Range
            Return ActiveSheet.Range(cell1, cell2)
        End Function

        Public ReadOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As Range
            Get
                Return ActiveSheet.Cells(row, column)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Values As New Dictionary(Of Tuple(Of Integer, Integer), Object)

        Public ReadOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As Range
            Get
                Return New Range(Me, row, column, row, column)
            End Get
        End Property

        ''' <summary>Addresses such as "B7"; with a second address, the block between the two.</summary>
        Public Function Range(ByVal cell1 As String, Optional ByVal cell2 As String = Nothing) As Range
            ' Only single addresses such as B7 or $B$7 are read here. A block such as A1:C3, or a
            ' name, throws here, while Excel takes them.
            Dim first = ParseAddress(cell1)
            Dim last = ParseAddress(If(cell2, cell1))
            Return New Range(Me, Math.Min(first.Item1, last.Item1), Math.Min(first.Item2, last.Item2),
                             Math.Max(first.Item1, last.Item1), Math.Max(first.Item2, last.Item2))
        End Function

        ''' <summary>The block from A1 to the last row and column that hold a value.</summary>
        Public ReadOnly Property UsedRange As Range
            Get
                ' This block always starts at A1, while Excel's UsedRange starts at the first used
                ' row and column.
                Dim lastRow = Values.Keys.Select(Function(k) k.Item1).DefaultIfEmpty(1).Max()
                Dim lastColumn = Values.Keys.Select(Function(k) k.Item2).DefaultIfEmpty(1).Max()
                Return New Range(Me, 1, 1, lastRow, lastColumn)
            End Get
        End Property

        Private Shared Function ParseAddress(ByVal address As String) As Tuple(Of Integer, Integer)
            Dim match = Text.RegularExpressions.Regex.Match(address.Replace("$", "").ToUpperInvariant(), "^([A-Z]+)([0-9]+)$")
            If Not match.Success Then Throw New ArgumentException("Not a cell address: " & address)
            Dim column = 0
            For Each letter In match.Groups(1).Value
                column = column * 26 + (AscW(letter) - 64)
            Next
            Return Tuple.Create(Integer.Parse(match.Groups(2).Value), column)
        End Function
    End Class

    Public Class Range
        Private ReadOnly sheet As Worksheet
        Private ReadOnly firstRow, firstColumn, lastRow, lastColumn As Integer
        Private ReadOnly countsColumns As Boolean

        Friend Sub New(ByVal sheet As Worksheet, ByVal firstRow As Integer, ByVal firstColumn As Integer,
                       ByVal lastRow As Integer, ByVal lastColumn As Integer, Optional ByVal countsColumns As Boolean = False)
            Me.sheet = sheet
            Me.firstRow = firstRow
            Me.firstColumn = firstColumn
            Me.lastRow = lastRow
            Me.lastColumn = lastColumn
            Me.countsColumns = countsColumns
        End Sub

        Public ReadOnly Property Column As Integer
            Get
                Return firstColumn
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(sheet, firstRow, firstColumn, lastRow, lastColumn, True)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Dim width = lastColumn - firstColumn + 1
                Return If(countsColumns, width, width * (lastRow - firstRow + 1))
            End Get
        End Property

        ''' <summary>One cell gives its value; a block gives a 1-based two-dimensional array.</summary>
        Public Property Value2 As Object
            Get
                If firstRow = lastRow AndAlso firstColumn = lastColumn Then Return CellValue(firstRow, firstColumn)
                Dim block = Array.CreateInstance(GetType(Object), {lastRow - firstRow + 1, lastColumn - firstColumn + 1}, {1, 1})
                For rowIndex = firstRow To lastRow
                    For columnIndex = firstColumn To lastColumn
                        block.SetValue(CellValue(rowIndex, columnIndex), rowIndex - firstRow + 1, columnIndex - firstColumn + 1)
                    Next
                Next
                Return block
            End Get
            ' Text is taken as Excel takes typed text: a number becomes a Double, "" empties the cell.
            Set(ByVal value As Object)
                Dim number As Double
                If TypeOf value Is String AndAlso Double.TryParse(CStr(value), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) Then value = number
                If TypeOf value Is String AndAlso CStr(value) = "" Then value = Nothing
                For rowIndex = firstRow To lastRow
                    For columnIndex = firstColumn To lastColumn
                        ' An array is stored whole in each cell here, unlike Excel, which spreads
                        ' its elements over the block's cells.
                        If value Is Nothing Then sheet.Values.Remove(Tuple.Create(rowIndex, columnIndex)) Else sheet.Values(Tuple.Create(rowIndex, columnIndex)) = value
                    Next
                Next
            End Set
        End Property

        Public Property Value As Object
            Get
                ' This gives the same as Value2 here, while Excel's Value gives dates as Date and
                ' currency as Decimal.
                Return Value2
            End Get
            Set(ByVal value As Object)
                Value2 = value
            End Set
        End Property

        Private Function CellValue(ByVal row As Integer, ByVal column As Integer) As Object
            Dim found As Object = Nothing
            sheet.Values.TryGetValue(Tuple.Create(row, column), found)
            Return found
        End Function
    End Class
End Namespace
