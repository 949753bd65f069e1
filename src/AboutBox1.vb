''' <summary>
''' Declares AboutBox1 as a class whose body holds no members.
''' </summary>
Public Class AboutBox1

End Class
