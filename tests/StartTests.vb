''' <summary>
''' Checks what the add-in shows and computes right after StartExcel, with no sign-in: the ribbon
''' and which groups are visible, the sheet's last used column and the next column's letter, and
''' which keys the numeric grid column's editor lets through.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ExcelShowsTheRibbonWithOnlyTheLoginGroup()
        Using window = StartExcel()
            Assert.Contains(Ribbon.View, window.Controls.Cast(Of Control)())
            Assert.Equal("رسائل الجوال", Ribbon.View.SelectedTab.Text)
            Assert.True(Ribbon.GrpLogin.Visible)
            ' Both the group flag and its view's visibility are checked.
            Assert.True(Ribbon.GrpLogin.View.Visible)
            Assert.False(Ribbon.GrpData.View.Visible)
            Assert.False(Ribbon.GrpSMS.View.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TheAddInFindsTheSheetsLastAndNextColumn()
        Using window = StartExcel()
            ' Last column 3 gives D, the letter after C.
            Assert.Equal(3, Globals.SMS2010AddIn.GetLastColumn())
            Assert.Equal("D", Globals.SMS2010AddIn.GetNextColumnName())
        End Using
    End Sub

    <Fact>
    Public Sub NumericColumnsEditorTakesDigitsAndOneDotOnly()
        Dim column As New NumericColumn()
        Assert.Equal(GetType(TextNumericEditingControl), column.CellTemplate.EditType)
        ' The editor refuses a second dot once its text has one, while backspace is let through.
        Using grid As New DataGridView(), editor As New TextNumericEditingControl With {.EditingControlDataGridView = grid}
            Assert.True(Press(editor, "7"c))
            Assert.True(Press(editor, "."c))
            Assert.False(Press(editor, "x"c))
            Assert.True(Press(editor, ChrW(Keys.Back)))
            editor.Text = "7."
            Assert.False(Press(editor, "."c))
        End Using
    End Sub
End Class
