' Stand-in for Excel: opens a CSV file as the active sheet, starts the add-in as Excel would and
' shows its ribbon above a read-only grid of the sheet. ExcelHost.exe [sheet.csv]
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.FileIO

Public Module ExcelHost

    <STAThread>
    Sub Main(ByVal args As String())
        Application.EnableVisualStyles()
        Application.Run(StartExcel(If(args.Length > 0, ReadSheet(args(0)), New Excel.Worksheet())))
    End Sub

    ''' <summary>Each CSV line a row and each field a cell, entered as if typed.</summary>
    Public Function ReadSheet(ByVal csvPath As String) As Excel.Worksheet
        Dim sheet As New Excel.Worksheet()
        Using parser As New TextFieldParser(csvPath) With {.TextFieldType = FieldType.Delimited, .Delimiters = {","}}
            Dim row = 0
            While Not parser.EndOfData
                row += 1
                Dim fields = parser.ReadFields()
                For column = 1 To fields.Length
                    sheet.Cells(row, column).Value2 = fields(column - 1)
                Next
            End While
        End Using
        Return sheet
    End Function

    ''' <summary>The Excel window: the add-in started on the sheet, its ribbon above the grid.</summary>
    Public Function StartExcel(ByVal sheet As Excel.Worksheet) As Form
        Dim addIn As New SMSExcel2010AddIn.SMS2010AddIn(New Microsoft.Office.Tools.Excel.ApplicationFactory(), New Excel.Application(sheet))
        Dim window As New Form With {.Text = "Excel", .Width = 900, .Height = 600}
        Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .RowHeadersWidth = 60}
        Dim used = sheet.UsedRange
        Dim columns = used.Columns.Count
        For column = 1 To columns
            grid.Columns.Add(ColumnName(column), ColumnName(column))
        Next
        For row = 1 To used.Count \ columns
            Dim cellRow = row
            grid.Rows.Add(Enumerable.Range(1, columns).Select(Function(column) sheet.Cells(cellRow, column).Value2).ToArray())
            grid.Rows(row - 1).HeaderCell.Value = row.ToString()
        Next
        window.Controls.Add(grid)
        For Each ribbon In addIn.CreateRibbonObjects()
            ribbon.Show(window)
        Next
        Return window
    End Function

    ''' <summary>A, B, .. Z, AA, AB, ..</summary>
    Private Function ColumnName(ByVal column As Integer) As String
        Return If(column > 26, ColumnName((column - 1) \ 26), "") & ChrW(65 + (column - 1) Mod 26)
    End Function
End Module
