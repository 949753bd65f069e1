''' <summary>
''' Keeps shared login and startup state and the loading form instance, and turns a column number
''' into spreadsheet-style letters.
''' </summary>
Module MdlMain

    Public UserID As Integer
    Public strStartUpPath As String = Application.StartupPath
    Friend FrmLoad As New FrmLoading
    Public strUserName As String
    Public strPassword As String


    ''' <summary>
    ''' For example, 28 becomes "AB" and 52 becomes "AZ".
    ''' </summary>
    Function GetLetter(ByVal Index As Integer) As String
        Dim Remainder As Integer

        Select Case Index
            Case Is <= 26
                Return Chr(Index + 64)
            Case Else
                Remainder = Index Mod 26
                Index = Index \ 26
                If Remainder = 0 Then
                    Remainder = 26
                    Index -= 1
                End If
                Return Chr(64 + Index) & Chr(64 + Remainder)
        End Select
    End Function


End Module
