Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the dialogs that the code under test opens. A timer tries the next step on the form in
''' front until the step takes it; a form a step acts on is clicked through BeginInvoke, so the
''' timer goes on inside the dialog that the click opens. After ten seconds every dialog left is
''' cancelled, so no test waits on one.
''' </summary>
Friend Class Dialogs
    Implements IDisposable
    Private ReadOnly steps As New Queue(Of Func(Of Form, Boolean))
    Private ReadOnly timer As New Timer With {.Interval = 50}
    Private ReadOnly deadline As Date = Date.Now.AddSeconds(10)
    Public ReadOnly Messages As New List(Of String)

    Public Sub New()
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    Private failure As Exception

    ''' <summary>Fails with the first step that failed, or when a step was never reached.</summary>
    Public Sub Finish()
        If failure IsNot Nothing Then Throw New Exception("A dialog step failed", failure)
        Assert.Equal(0, steps.Count)
    End Sub

    ''' <summary>Answers the next message box and keeps its text.</summary>
    Public Sub Answer(ByVal result As DialogResult)
        steps.Enqueue(Function(front)
                          If front.GetType().Name <> "MessageBoxForm" Then Return False
                          Messages.Add(CStr(front.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(front)))
                          front.DialogResult = result
                          Return True
                      End Function)
    End Sub

    ''' <summary>Acts on the next form of type T that comes in front.</summary>
    Public Sub Act(Of T As Form)(ByVal action As Action(Of T))
        steps.Enqueue(Function(front)
                          If Not TypeOf front Is T Then Return False
                          front.BeginInvoke(New Action(Sub()
                                                           Try
                                                               action(CType(front, T))
                                                           Catch ex As Exception
                                                               failure = If(failure, ex)
                                                           End Try
                                                       End Sub))
                          Return True
                      End Function)
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        Dim front = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible)
        If front Is Nothing Then Return
        If Date.Now > deadline Then
            front.DialogResult = DialogResult.Cancel
        ElseIf steps.Count > 0 AndAlso steps.Peek()(front) Then
            steps.Dequeue()
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

''' <summary>The provider site stand-in on a free loopback port, with the test accounts.</summary>
Friend Class TestSite
    Implements IDisposable
    Public ReadOnly Address As String
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly site As ProviderSite.Site

    Public Sub New()
        Directory.CreateDirectory(folder)
        File.Copy(DataFile("accounts.xml"), Path.Combine(folder, "accounts.xml"))
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Address = "http://127.0.0.1:" & CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        site = New ProviderSite.Site(Path.Combine(folder, "accounts.xml"))
        site.Start(Address & "/")
    End Sub

    Public Function Outbox() As String()
        Dim outboxPath = Path.Combine(folder, "outbox.txt")
        Return If(File.Exists(outboxPath), File.ReadAllLines(outboxPath), New String() {})
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        site.Stop()
        Directory.Delete(folder, True)
    End Sub
End Class

Friend Module Helpers
    Public Function DataFile(ByVal name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", name)
    End Function

    ''' <summary>Excel with the test sheet, its window shown and the add-in's tab chosen.</summary>
    Public Function StartExcel() As Form
        Dim window = ExcelHost.StartExcel(ExcelHost.ReadSheet(DataFile("sheet.csv")))
        window.Show()
        Ribbon.View.SelectedTab = CType(Ribbon.Tab2.View, TabPage)
        Return window
    End Function

    Public Function Ribbon() As Ribbon1
        Return Globals.Ribbons.Ribbon1
    End Function

    Public Sub Click(ByVal button As Microsoft.Office.Tools.Ribbon.RibbonButton)
        CType(button.View, Button).PerformClick()
    End Sub

    ''' <summary>Lets a test past the licence gate: it sets the login form's own iactivated and nothing else.</summary>
    Public Sub PassLicenceGate(ByVal form As FrmLogin)
        GetType(FrmLogin).GetField("iactivated", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, True)
    End Sub

    ''' <summary>Signs in through the ribbon's login form with a test account.</summary>
    Public Sub SignIn(ByVal site As TestSite, Optional ByVal user As String = "demo", Optional ByVal password As String = "demo123")
        SMSExcel2010AddIn.My.Settings.API = site.Address
        Using dialogs As New Dialogs()
            dialogs.Answer(DialogResult.OK)
            dialogs.Act(Of FrmLogin)(Sub(f)
                                         PassLicenceGate(f)
                                         f.TextBoxUserName.Text = user
                                         f.TextBoxPassword.Text = password
                                         f.OK.PerformClick()
                                     End Sub)
            Click(Ribbon.BtnLogin)
            dialogs.Finish()
        End Using
    End Sub

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>The send form as the ribbon opens it for the signed-in test account.</summary>
    Public Function OpenSendForm(ByVal site As TestSite) As FrmSendPrivateSMSe
        SignIn(site)
        Click(Ribbon.BtnSendSMS)
        Return OpenForm(Of FrmSendPrivateSMSe)()
    End Function

    ''' <summary>Raises a control's protected On... method, as a key press or a click would.</summary>
    Public Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>Clicks a tool strip item with the mouse, which a disabled item does not take.</summary>
    Public Sub MouseClick(ByVal item As ToolStripItem)
        Dim centre As New MouseEventArgs(MouseButtons.Left, 1, item.Bounds.X + item.Bounds.Width \ 2, item.Bounds.Y + item.Bounds.Height \ 2, 0)
        Raise(item.Owner, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, centre.X, centre.Y, 0))
        Raise(item.Owner, "OnMouseDown", centre)
        Raise(item.Owner, "OnMouseUp", centre)
    End Sub

    ''' <summary>Whether the control lets the key through.</summary>
    Public Function Press(ByVal target As Control, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        Raise(target, "OnKeyPress", e)
        Return Not e.Handled
    End Function
End Module
