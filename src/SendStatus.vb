''' <summary>
''' Holds a number string and its status string, both set together at construction.
''' </summary>
Public Class SendStatus
    Public Sub New(ByVal Number As String, ByVal Status As String)
        strNum = Number
        strStatus = Status
    End Sub
    Public Property strNum As String
    Public Property strStatus As String
End Class
