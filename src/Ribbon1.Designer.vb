Partial Class Ribbon1
    Inherits Microsoft.Office.Tools.Ribbon.RibbonBase

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New(Globals.Factory.GetRibbonFactory())

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tab1 = Me.Factory.CreateRibbonTab
        Me.Group1 = Me.Factory.CreateRibbonGroup
        Me.Tab2 = Me.Factory.CreateRibbonTab
        Me.GrpLogin = Me.Factory.CreateRibbonGroup
        Me.GrpData = Me.Factory.CreateRibbonGroup
        Me.lblName = Me.Factory.CreateRibbonLabel
        Me.LblBalance = Me.Factory.CreateRibbonLabel
        Me.GrpSMS = Me.Factory.CreateRibbonGroup
        Me.BtnLogin = Me.Factory.CreateRibbonButton
        Me.BtnAccountInfo = Me.Factory.CreateRibbonButton
        Me.BtnLogout = Me.Factory.CreateRibbonButton
        Me.BtnSenders = Me.Factory.CreateRibbonButton
        Me.BtnSendSMS = Me.Factory.CreateRibbonButton
        Me.Button1 = Me.Factory.CreateRibbonButton
        Me.Button2 = Me.Factory.CreateRibbonButton
        Me.Tab1.SuspendLayout()
        Me.Tab2.SuspendLayout()
        Me.GrpLogin.SuspendLayout()
        Me.GrpData.SuspendLayout()
        Me.GrpSMS.SuspendLayout()
        '
        'Tab1
        '
        Me.Tab1.ControlId.ControlIdType = Microsoft.Office.Tools.Ribbon.RibbonControlIdType.Office
        Me.Tab1.Groups.Add(Me.Group1)
        Me.Tab1.Label = "TabAddIns"
        Me.Tab1.Name = "Tab1"
        '
        'Group1
        '
        Me.Group1.Label = "Group1"
        Me.Group1.Name = "Group1"
        '
        'Tab2
        '
        Me.Tab2.Groups.Add(Me.GrpLogin)
        Me.Tab2.Groups.Add(Me.GrpData)
        Me.Tab2.Groups.Add(Me.GrpSMS)
        Me.Tab2.Label = "رسائل الجوال"
        Me.Tab2.Name = "Tab2"
        '
        'GrpLogin
        '
        Me.GrpLogin.Items.Add(Me.BtnLogin)
        Me.GrpLogin.Label = "بيانات المستخدم"
        Me.GrpLogin.Name = "GrpLogin"
        '
        'GrpData
        '
        Me.GrpData.Items.Add(Me.lblName)
        Me.GrpData.Items.Add(Me.LblBalance)
        Me.GrpData.Items.Add(Me.BtnAccountInfo)
        Me.GrpData.Items.Add(Me.BtnLogout)
        Me.GrpData.Label = "بيانات المستخدم"
        Me.GrpData.Name = "GrpData"
        Me.GrpData.Visible = False
        '
        'lblName
        '
        Me.lblName.Label = "Label1"
        Me.lblName.Name = "lblName"
        '
        'LblBalance
        '
        Me.LblBalance.Label = "Label2"
        Me.LblBalance.Name = "LblBalance"
        '
        'GrpSMS
        '
        Me.GrpSMS.Items.Add(Me.BtnSenders)
        Me.GrpSMS.Items.Add(Me.BtnSendSMS)
        Me.GrpSMS.Items.Add(Me.Button1)
        Me.GrpSMS.Items.Add(Me.Button2)
        Me.GrpSMS.Label = "البرنامج"
        Me.GrpSMS.Name = "GrpSMS"
        Me.GrpSMS.Visible = False
        '
        'BtnLogin
        '
        Me.BtnLogin.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.BtnLogin.Image = My.Resources.Resources.login48
        Me.BtnLogin.Label = "تـسـجـيـل.الدخــــول"
        Me.BtnLogin.Name = "BtnLogin"
        Me.BtnLogin.ShowImage = True
        '
        'BtnAccountInfo
        '
        Me.BtnAccountInfo.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.BtnAccountInfo.Image = My.Resources.Resources.personal32
        Me.BtnAccountInfo.Label = "بيانات.الحساب"
        Me.BtnAccountInfo.Name = "BtnAccountInfo"
        Me.BtnAccountInfo.ShowImage = True
        Me.BtnAccountInfo.Visible = False
        '
        'BtnLogout
        '
        Me.BtnLogout.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.BtnLogout.Image = My.Resources.Resources.exit32
        Me.BtnLogout.Label = "تسجيل.الخروج"
        Me.BtnLogout.Name = "BtnLogout"
        Me.BtnLogout.ShowImage = True
        '
        'BtnSenders
        '
        Me.BtnSenders.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.BtnSenders.Image = My.Resources.Resources.mail_reply_sender32
        Me.BtnSenders.Label = "أسماء.المرسلين"
        Me.BtnSenders.Name = "BtnSenders"
        Me.BtnSenders.ShowImage = True
        '
        'BtnSendSMS
        '
        Me.BtnSendSMS.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.BtnSendSMS.Image = My.Resources.Resources.sms64
        Me.BtnSendSMS.Label = "إرسال.رسالة"
        Me.BtnSendSMS.Name = "BtnSendSMS"
        Me.BtnSendSMS.ShowImage = True
        '
        'Button1
        '
        Me.Button1.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.Button1.Image = My.Resources.Resources.mail128
        Me.Button1.Label = "أرشيف.الرسائل.المرسلة"
        Me.Button1.Name = "Button1"
        Me.Button1.ShowImage = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.Button2.Image = My.Resources.Resources.software_green_2
        Me.Button2.Label = "الــمــطــــور"
        Me.Button2.Name = "Button2"
        Me.Button2.ShowImage = True
        Me.Button2.Visible = False
        '
        'Ribbon1
        '
        Me.Name = "Ribbon1"
        Me.RibbonType = "Microsoft.Excel.Workbook"
        Me.Tabs.Add(Me.Tab1)
        Me.Tabs.Add(Me.Tab2)
        Me.Tab1.ResumeLayout(False)
        Me.Tab1.PerformLayout()
        Me.Tab2.ResumeLayout(False)
        Me.Tab2.PerformLayout()
        Me.GrpLogin.ResumeLayout(False)
        Me.GrpLogin.PerformLayout()
        Me.GrpData.ResumeLayout(False)
        Me.GrpData.PerformLayout()
        Me.GrpSMS.ResumeLayout(False)
        Me.GrpSMS.PerformLayout()

    End Sub

    Friend WithEvents Tab1 As Microsoft.Office.Tools.Ribbon.RibbonTab
    Friend WithEvents Group1 As Microsoft.Office.Tools.Ribbon.RibbonGroup
    Friend WithEvents Tab2 As Microsoft.Office.Tools.Ribbon.RibbonTab
    Friend WithEvents GrpLogin As Microsoft.Office.Tools.Ribbon.RibbonGroup
    Friend WithEvents GrpData As Microsoft.Office.Tools.Ribbon.RibbonGroup
    Friend WithEvents GrpSMS As Microsoft.Office.Tools.Ribbon.RibbonGroup
    Friend WithEvents BtnLogin As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents lblName As Microsoft.Office.Tools.Ribbon.RibbonLabel
    Friend WithEvents LblBalance As Microsoft.Office.Tools.Ribbon.RibbonLabel
    Friend WithEvents BtnLogout As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents BtnAccountInfo As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents BtnSenders As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents BtnSendSMS As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents Button1 As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents Button2 As Microsoft.Office.Tools.Ribbon.RibbonButton

End Class

<System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
<System.Diagnostics.DebuggerNonUserCode()> _
Friend NotInheritable Class ThisRibbonCollection
    Inherits Microsoft.Office.Tools.Ribbon.RibbonCollectionBase

    <System.Diagnostics.DebuggerNonUserCode()> _
    Friend ReadOnly Property Ribbon1() As Ribbon1
        Get
            Return Me.GetRibbon(Of Ribbon1)()
        End Get
    End Property

    Friend Sub New(ByVal factory As Microsoft.Office.Tools.Ribbon.RibbonFactory)
        MyBase.New(factory)
    End Sub
End Class
