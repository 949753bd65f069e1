''' <summary>
''' Pairs a display text with a separate value string; both start empty and are set by the
''' constructor or the properties.
''' </summary>
Friend Class listitem

    Private _text As String = String.Empty
    Private _value As String = String.Empty

    Sub New(ByVal text As String, ByVal value As String)
        MyClass._text = text
        MyClass._value = value
    End Sub

    Public Property text() As String
        Get
            Return MyClass._text
        End Get
        Set(ByVal value As String)
            MyClass._text = value
        End Set
    End Property

    Public Property value() As String
        Get
            Return MyClass._value
        End Get
        Set(ByVal value As String)
            MyClass._value = value
        End Set
    End Property

    ''' <summary>
    ''' Returning only the text lets list controls that call ToString show the text while the value
    ''' stays hidden.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return MyClass._text
    End Function
End Class
