''' <summary>
''' Walks the login dialog through a TestSite using Dialogs actions and answers that are queued
''' before the ribbon click showing the dialog, then used in order. The first test starts with no
''' saved address and no user and checks how a typed address is stored and that sign-in is refused.
''' The second saves the address first, passes PassLicenceGate, signs in and out, and checks the
''' ribbon groups, labels and saved settings.
''' </summary>
Public Class SignInTests

    <Fact>
    Public Sub SavedAddressGetsHttpAndTheLicenceGateRefusesSignIn()
        ' Clears the saved address and user so the dialog opens with its address panel shown.
        SMSExcel2010AddIn.My.Settings.API = ""
        SMSManager.User.UserName = ""
        Using site As New TestSite(), window = StartExcel(), dialogs As New Dialogs()
            Dim address = site.Address.Replace("http://", "")
            dialogs.Act(Of FrmLogin)(Sub(f)
                                         Assert.True(f.pnlUrl.Visible)
                                         f.txtUrl.Text = address
                                         f.Button2.PerformClick()
                                     End Sub)
            ' Each OK answers a message box raised between dialog steps; all three are expected to
            ' contain 22947-2.
            dialogs.Answer(DialogResult.OK)
            dialogs.Act(Of FrmLogin)(Sub(f)
                                         f.TextBoxUserName.Text = "demo"
                                         f.TextBoxPassword.Text = "demo123"
                                         f.OK.PerformClick()
                                     End Sub)
            dialogs.Answer(DialogResult.OK)
            dialogs.Act(Of FrmLogin)(Sub(f)
                                         Assert.Equal(site.Address, f.lblAPI.Text)
                                         Assert.False(f.pnlUrl.Visible)
                                         f.Button1.PerformClick()
                                         Assert.True(f.pnlUrl.Visible)
                                         f.txtUrl.Text = "https://" & address
                                         f.Button2.PerformClick()
                                     End Sub)
            dialogs.Answer(DialogResult.OK)
            dialogs.Act(Of FrmLogin)(Sub(f)
                                         Assert.Equal("https://" & address, f.lblAPI.Text)
                                         f.Cancel.PerformClick()
                                     End Sub)
            ' Everything queued above only runs once this click shows the dialog.
            Click(Ribbon.BtnLogin)

            dialogs.Finish()
            Assert.Equal("https://" & address, SMSExcel2010AddIn.My.Settings.API)
            Assert.Equal(3, dialogs.Messages.Count)
            Assert.All(dialogs.Messages, Sub(m) Assert.Contains("22947-2", m))
            ' The user name stays empty and the login group stays visible, so no sign-in took
            ' place.
            Assert.Equal("", SMSManager.User.UserName)
            Assert.True(Ribbon.GrpLogin.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SignInBehindTheGateFillsTheRibbonAndSignOutEmptiesIt()
        Using site As New TestSite(), window = StartExcel()
            ' With the address already saved, the address panel step is skipped.
            SMSExcel2010AddIn.My.Settings.API = site.Address
            Using dialogs As New Dialogs()
                dialogs.Answer(DialogResult.OK)
                dialogs.Act(Of FrmLogin)(Sub(f)
                                             PassLicenceGate(f)
                                             f.TextBoxUserName.Text = "demo"
                                             ' A wrong password first: the second caught message
                                             ' is the bad-credentials text, and the next action
                                             ' retries with the right password.
                                             f.TextBoxPassword.Text = "wrong"
                                             f.OK.PerformClick()
                                         End Sub)
                dialogs.Answer(DialogResult.OK)
                dialogs.Act(Of FrmLogin)(Sub(f)
                                             f.TextBoxPassword.Text = "demo123"
                                             f.OK.PerformClick()
                                         End Sub)
                Click(Ribbon.BtnLogin)
                dialogs.Finish()
                Assert.Equal("بيانات الدخول غير صحيحة", dialogs.Messages(1))
            End Using
            Assert.False(Ribbon.GrpLogin.Visible)
            Assert.True(Ribbon.GrpData.Visible)
            Assert.True(Ribbon.GrpSMS.Visible)
            Assert.Equal("اسم العميل : مؤسسة التجربة", Ribbon.lblName.Label)
            Assert.Equal("الرصيد : 50", Ribbon.LblBalance.Label)
            ' Compares screen rectangles because the logout button, data group and tab have
            ' different parents, so their own coordinates can't be compared.
            Dim onScreen = Function(part As Control) part.RectangleToScreen(part.ClientRectangle)
            Assert.True(onScreen(Ribbon.GrpData.View).Contains(onScreen(Ribbon.BtnLogout.View)))
            Assert.True(onScreen(Ribbon.Tab2.View).Contains(onScreen(Ribbon.GrpData.View)))
            ' Sign-in stores user id 7 and remembers the user name but leaves the saved password
            ' empty.
            Assert.Equal(7, UserID)
            Assert.Equal("demo", SMSExcel2010AddIn.My.Settings.R_strUserName)
            Assert.Equal("", SMSExcel2010AddIn.My.Settings.R_strPassWord)

            Using dialogs As New Dialogs()
                ' Yes confirms the sign-out prompt, which brings back the login-only ribbon.
                dialogs.Answer(DialogResult.Yes)
                Click(Ribbon.BtnLogout)
                dialogs.Finish()
            End Using
            Assert.True(Ribbon.GrpLogin.Visible)
            Assert.False(Ribbon.GrpData.Visible)
            Assert.False(Ribbon.GrpSMS.Visible)
        End Using
    End Sub
End Class
