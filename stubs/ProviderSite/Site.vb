' Stand-in for the SMS provider's web site: accounts come from an XML file, every call checks the
' login, and a send is written to an outbox file beside it instead of reaching a phone.
Imports System.Collections.Specialized
Imports System.IO
Imports System.Net
Imports System.Threading

Public Class Site
    Private ReadOnly accounts As XElement
    Private ReadOnly outboxPath As String
    Private ReadOnly listener As New HttpListener

    Public Sub New(ByVal accountsPath As String)
        accounts = XElement.Load(accountsPath)
        outboxPath = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(accountsPath)), "outbox.txt")
    End Sub

    ''' <summary>Answers calls at the address, such as http://127.0.0.1:8080/, until Stop.</summary>
    Public Sub Start(ByVal address As String)
        listener.Prefixes.Add(address)
        listener.Start()
        Dim worker As New Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception When Not listener.IsListening
                Exit While
            End Try
            Dim fields As NameValueCollection
            Using reader As New StreamReader(context.Request.InputStream)
                fields = Web.HttpUtility.ParseQueryString(reader.ReadToEnd())
            End Using
            Dim status = HttpStatusCode.OK
            Dim answer = Handle(context.Request.Url.AbsolutePath.Split("/"c).Last(), fields, status)
            Dim body = Text.Encoding.UTF8.GetBytes(answer.ToString())
            context.Response.StatusCode = status
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        End While
    End Sub

    Private Function Handle(ByVal action As String, ByVal fields As NameValueCollection, ByRef status As HttpStatusCode) As XElement
        If action = "ping" Then Return <ok/>
        Dim account = accounts.<account>.FirstOrDefault(Function(a) a.@user = fields("user") AndAlso a.@password = fields("pass"))
        If account Is Nothing Then
            status = HttpStatusCode.Forbidden
            Return <error>بيانات الدخول غير صحيحة</error>
        End If
        Select Case action
            Case "login"
                Return <user id=<%= account.@id %> name=<%= account.@name %> balance=<%= account.@balance %>/>
            Case "balance"
                Return <balance><%= account.@balance %></balance>
            Case "senders"
                Return <senders><%= account.<sender> %></senders>
            Case "send"
                Return <status><%= Send(account, fields) %></status>
        End Select
        status = HttpStatusCode.NotFound
        Return <error>unknown call</error>
    End Function

    Private Function Send(ByVal account As XElement, ByVal fields As NameValueCollection) As String
        If Not account.<sender>.Any(Function(s) s.@name = fields("sender") AndAlso s.@status = "Active") Then
            Return "اسم المرسل غير مفعل"
        End If
        Dim numbers = fields("numbers").Split(","c)
        If Not numbers.All(AddressOf SMSManager.Mobile.IsTrueNumber) Then Return "رقم الجوال غير صحيح"
        Dim balance = CInt(account.@balance)
        If balance < numbers.Length Then Return "الرصيد غير كاف"
        account.@balance = (balance - numbers.Length).ToString()
        For Each number In numbers
            Dim line = String.Join(vbTab, Date.Now.ToString("s"), account.@user, fields("sender"), number, fields("message"))
            File.AppendAllText(outboxPath, line & Environment.NewLine)
            Console.WriteLine(line)
        Next
        Return "تم الإرسال"
    End Function
End Class
