Imports Microsoft.Office.Interop
Imports Microsoft.Office.Tools.Ribbon
''' <summary>
''' The add-in as the host starts it: the host hands it the runtime's factory and its Excel
''' Application, then shows the ribbons that CreateRibbonObjects gives.
''' </summary>
Public Class SMS2010AddIn
    Public Application As Excel.Application

    Public Sub New(ByVal factory As Microsoft.Office.Tools.Excel.ApplicationFactory, ByVal application As Excel.Application)
        Me.Application = application
        Globals.Factory = factory
        Globals.SMS2010AddIn = Me
        Globals.Ribbons = New ThisRibbonCollection(factory.GetRibbonFactory())
    End Sub

    Public Function CreateRibbonObjects() As RibbonBase()
        Return New RibbonBase() {New Ribbon1()}
    End Function

    ''' <summary>
    ''' Number of the last used column of the active sheet; 3 when C is the last one.
    ''' </summary>
    Public Function GetLastColumn() As Integer
        Dim used As Excel.Range = Application.ActiveSheet.UsedRange
        Return used.Column + used.Columns.Count - 1
    End Function

    ''' <summary>
    ''' Letter of the first free column after the used ones.
    ''' </summary>
    Public Function GetNextColumnName() As String
        Return GetLetter(GetLastColumn() + 1)
    End Function

    Public Function SelectRng(ByVal FromCell As String, ByVal ToCell As String) As Excel.Range
        Return Application.Range(FromCell, ToCell)
    End Function
End Class
