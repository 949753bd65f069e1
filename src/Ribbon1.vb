' Ribbon handlers that lock the add-in's SMS features behind a login dialog and then open the
' feature forms. A successful login copies the name, balance and ID from SMSManager.User into the
' ribbon labels and UserID, hides the login group and shows the data and SMS groups. Logout
' reverses that group visibility after a Yes answer. Each other button opens a new modeless form
' on every click.
Imports Microsoft.Office.Tools.Ribbon
Imports Microsoft.Office.Interop
Public Class Ribbon1

    Private Sub Ribbon1_Load(ByVal sender As System.Object, ByVal e As RibbonUIEventArgs) Handles MyBase.Load

    End Sub

    Private Sub BtnLogin_Click(ByVal sender As System.Object, ByVal e As RibbonControlEventArgs) Handles BtnLogin.Click
        Dim FrmLogin As New FrmLogin
        ' Only an OK result changes the ribbon; the dialog is disposed on every path.
        If FrmLogin.ShowDialog = Windows.Forms.DialogResult.OK Then
            GrpLogin.Visible = False
            lblName.Label = "اسم العميل : " & SMSManager.User.Name
            LblBalance.Label = "الرصيد : " & SMSManager.User.Balance.ToString
            UserID = SMSManager.User.ID
            GrpData.Visible = True
            GrpSMS.Visible = True
            FrmLogin.Close()
        End If
        FrmLogin.Dispose()
    End Sub

    Private Sub BtnLogout_Click(ByVal sender As System.Object, ByVal e As RibbonControlEventArgs) Handles BtnLogout.Click
        ' The flags right-align the Arabic prompt for right-to-left reading; the labels keep old
        ' values until the next login rewrites them.
        If MsgBox("هل تريد فعلا تسجيل الخروج من البرنامج", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "") = MsgBoxResult.Yes Then
            GrpLogin.Visible = True
            GrpData.Visible = False
            GrpSMS.Visible = False
            Exit Sub
        End If
    End Sub

    Private Sub BtnSenders_Click(ByVal sender As System.Object, ByVal e As RibbonControlEventArgs) Handles BtnSenders.Click
        Dim F1 As New FrmAddSender
        F1.Show()
    End Sub

    Private Sub BtnSendSMS_Click(ByVal sender As System.Object, ByVal e As RibbonControlEventArgs) Handles BtnSendSMS.Click
        Dim F1 As New FrmSendPrivateSMSe
        F1.Show()
        ' TopMost keeps the form above other windows, unlike the senders form.
        F1.TopMost = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As RibbonControlEventArgs) Handles Button1.Click
        Dim F1 As New FrmSentSMS
        F1.Show()
        F1.TopMost = True
    End Sub

    Private Sub BtnAccountInfo_Click(ByVal sender As System.Object, ByVal e As RibbonControlEventArgs) Handles BtnAccountInfo.Click
        Dim F1 As New FrmAccountInfo
        F1.Show()
        F1.TopMost = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As RibbonControlEventArgs) Handles Button2.Click
        Dim F1 As New AboutBox1
        F1.Show()
        F1.TopMost = True
    End Sub
End Class
