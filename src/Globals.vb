''' <summary>
''' What the add-in's parts share: the add-in, the runtime's factory and the ribbons the host shows.
''' </summary>
Friend NotInheritable Class Globals
    Friend Shared SMS2010AddIn As SMS2010AddIn
    Friend Shared Factory As Microsoft.Office.Tools.Excel.ApplicationFactory
    Friend Shared Ribbons As ThisRibbonCollection
End Class
