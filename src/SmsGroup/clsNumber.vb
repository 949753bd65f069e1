Namespace SmsGroup
Public Class clsNumber

    Friend Shared Sub false_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = False
    End Sub
    Friend Shared Sub WriteNumberAndDecimal(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'check if press . just entry one
        If e.KeyChar = "." Then
            'get length of data in textbox
            Dim intLength As Short = sender.Text.Length
            'loop throught string to look for . if found block the key
            For intIndex As Short = 1 To intLength
                ' An earlier dot in the text blocks this one.
                If Mid(sender.Text, intIndex, 1) = "." Then
                    e.Handled = True
                End If
            Next
        End If
        ' Backspace is never blocked.
        If e.KeyChar <> ChrW(Keys.Back) Then
            'block any key that is not a number or .
            If e.KeyChar = "." Then
                ' Keeps the dot check's result: the first dot passes and later ones are blocked.
                Exit Sub
            ElseIf (e.KeyChar < "0") Or (e.KeyChar > "9") Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Accepts digits and backspace only; unlike the decimal filter, dots are blocked.
    ''' </summary>
    Friend Shared Sub WriteNumberOnly(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar <> ChrW(Keys.Back) Then
            If (e.KeyChar < "0") Or (e.KeyChar > "9") Then
                e.Handled = True
            End If
        End If
    End Sub
End Class
End Namespace
