' Stand-in for the provider's client library SMSManagerDll: each call posts to the site at
' Provider.Domain and reads its XML answer. A site that does not answer gives False, an empty list
' or a failure status.
Imports System.Collections.Specialized
Imports System.Net

Namespace SMSManager

    Public NotInheritable Class Provider
        Private Shared key As String = ""

        Public Shared Property Domain As String = ""
        Public Shared Property CanContinue As Boolean

        ''' <summary>Keeps the key, sent unread with every call, and asks the site whether it answers.</summary>
        Public Shared Sub GetAPI(ByVal key As String)
            Provider.key = key
            CanContinue = Post("ping", New NameValueCollection()) IsNot Nothing
        End Sub

        ''' <summary>The site's XML answer, or Nothing when the site does not answer.</summary>
        Friend Shared Function Post(ByVal action As String, ByVal fields As NameValueCollection) As XElement
            fields("api") = key
            fields("user") = User.UserName
            fields("pass") = User.Password
            Using client As New WebClient()
                Try
                    Dim answer = client.UploadValues(Domain.TrimEnd("/"c) & "/api/" & action, fields)
                    Return XElement.Parse(Text.Encoding.UTF8.GetString(answer))
                Catch ex As WebException When ex.Response IsNot Nothing
                    Using reader As New IO.StreamReader(ex.Response.GetResponseStream())
                        Return XElement.Parse(reader.ReadToEnd())
                    End Using
                Catch ex As Exception
                    Return Nothing
                End Try
            End Using
        End Function
    End Class

    Public NotInheritable Class User
        Public Shared Property UserName As String = ""
        Public Shared Property Password As String = ""
        Public Shared Property ID As Integer
        Public Shared Property Name As String = ""
        Public Shared Property Balance As Decimal
    End Class

    Public NotInheritable Class Functions
        ''' <summary>Signs in with User's name and password and fills in the account's id, name and balance.</summary>
        Public Shared Function CheckUser() As Boolean
            Dim answer = Provider.Post("login", New NameValueCollection())
            If answer Is Nothing OrElse answer.Name <> "user" Then Return False
            User.ID = CInt(answer.@id)
            User.Name = answer.@name
            User.Balance = Decimal.Parse(answer.@balance, Globalization.CultureInfo.InvariantCulture)
            Return True
        End Function

        ''' <summary>The balance the site gives, or the last one known when it gives none.</summary>
        Public Shared Function GetBalance() As Decimal
            Dim answer = Provider.Post("balance", New NameValueCollection())
            If answer IsNot Nothing AndAlso answer.Name = "balance" Then
                User.Balance = Decimal.Parse(answer.Value, Globalization.CultureInfo.InvariantCulture)
            End If
            Return User.Balance
        End Function
    End Class

    Public Class Sender
        Public Property SenderName As String
        Public Property Status As Senders.SenderStatus
        Public Property ISDefult As Boolean
    End Class

    Public NotInheritable Class Senders
        Public Enum SenderStatus
            NotActive
            Active
        End Enum

        Public Shared Function GetSenders(ByVal format As String) As List(Of Sender)
            Dim answer = Provider.Post("senders", New NameValueCollection From {{"format", format}})
            If answer Is Nothing OrElse answer.Name <> "senders" Then Return New List(Of Sender)
            Return answer.<sender>.Select(Function(s) New Sender With {
                .SenderName = s.@name,
                .Status = If(s.@status = "Active", SenderStatus.Active, SenderStatus.NotActive),
                .ISDefult = s.@default = "true"}).ToList()
        End Function
    End Class

    Public NotInheritable Class SMS
        ''' <summary>Sends the message to the comma-separated numbers; gives the site's status text.</summary>
        Public Shared Function Send(ByVal application As String, ByVal version As String, ByVal numbers As String,
                                    ByVal sender As String, ByVal message As String, ByVal unicode As String,
                                    ByVal sendDate As String, ByVal sendTime As String, ByVal groupName As String) As String
            Dim answer = Provider.Post("send", New NameValueCollection From {
                {"application", application}, {"version", version}, {"numbers", numbers}, {"sender", sender},
                {"message", message}, {"unicode", unicode}, {"date", sendDate}, {"time", sendTime}, {"group", groupName}})
            Return If(answer Is Nothing, "تعذر الاتصال بالموقع", answer.Value)
        End Function
    End Class

    Public NotInheritable Class Mobile
        ''' <summary>A mobile number: 9 to 15 digits, with or without a leading +.</summary>
        Public Shared Function IsTrueNumber(ByVal number As String) As Boolean
            Return Text.RegularExpressions.Regex.IsMatch(If(number, ""), "^\+?[0-9]{9,15}$")
        End Function
    End Class
End Namespace
