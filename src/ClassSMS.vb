' Holds an ID and a numbers string set by the constructor, and reports a count kept in a private
' field.
Imports SMSManagerDll
Public Class ClassSMS
    Public _ID As Integer
    Public _Numbers As String
    Private _ReapetedItemsCount As Integer = 0
    Private _ReapetedItems As New ArrayList
    Private _NumbersCount As Integer = 0

    Public Sub New(ByVal ID As Integer, ByVal Numbers As String)
        _ID = ID
        _Numbers = Numbers
    End Sub

    Public Function GetNumbersCount() As Integer
        Return Me._NumbersCount
    End Function

End Class
