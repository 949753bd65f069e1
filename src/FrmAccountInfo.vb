''' <summary>
''' Declares FrmAccountInfo as a class with an empty body.
''' </summary>
Public Class FrmAccountInfo

End Class
