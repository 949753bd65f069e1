''' <summary>
''' Declares FrmSentSMS as a class that has no members.
''' </summary>
Public Class FrmSentSMS

End Class
