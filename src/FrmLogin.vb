Imports SMSManagerDll
Public Class FrmLogin
    ''' <summary>
    ''' Set only by IsActivated. It stays False until a saved API address passes the activation
    ''' check, and OK_Click refuses every login attempt while it is False.
    ''' </summary>
    Private iactivated As Boolean = False
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If iactivated = False Then
            MessageBox.Show("خطأ إدارى رقم 22947-2 ، من فضلك إتصل بالدعم الفنى" + vbNewLine + "من الممكن أن يكون موقع الاسكريبت خاطئ", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        ' The wait cursor and loading picture are shown, and the picture is refreshed, so they
        ' appear before the CheckUser call.
        Me.Cursor = Cursors.WaitCursor
        PicLoading.Visible = True
        PicLoading.Refresh()
        Dim strUser, strPass As String
        strUser = TextBoxUserName.Text
        strPass = TextBoxPassword.Text
        ' CheckUser takes no arguments, so the typed credentials must be placed on SMSManager.User
        ' before it is called.
        SMSManager.User.UserName = strUser
        SMSManager.User.Password = strPass
        Dim ivaliduser As Boolean = SMSManager.Functions.CheckUser()
        If ivaliduser = False Then
            Me.Cursor = Cursors.Default
            PicLoading.Visible = False
            MsgBox("بيانات الدخول غير صحيحة")
            Exit Sub
        End If

        ' The user name is always saved. The password is saved only when the remember box is
        ' checked; otherwise any stored password is overwritten with an empty string.
        My.Settings.BolRememberUser = CheckBox1.Checked
        My.Settings.R_strUserName = strUser
        My.Settings.R_strPassWord = If(CheckBox1.Checked, strPass, "")
        My.Settings.Save()

        'set global user variables
        strUserName = strUser
        strPassword = strPass
        ' UserID is read from SMSManager.User after a successful CheckUser, so the globals are set
        ' only for a valid login.
        UserID = SMSManager.User.ID
        ' Setting DialogResult closes a form shown with ShowDialog and tells the caller the login
        ' succeeded.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        PicLoading.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub FrmLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load default username
        If My.Settings.API = "" Then
            ' With no saved API address, the URL panel is shown so the user can type one.
            pnlUrl.Visible = True
        Else
            pnlUrl.Visible = False
            txtUrl.Text = My.Settings.API
            ' The provider's Domain is set before GetAPI, using the saved address.
            SMSManager.Provider.Domain = My.Settings.API
            SMSManager.Provider.GetAPI("[DcZi[wD_N4^")
            Dim cont As Boolean = SMSManager.Provider.CanContinue
            lblAPI.Text = My.Settings.API
        End If
        ' IsActivated runs after the address branch. With no saved address it exits at once, so
        ' iactivated stays False.
        IsActivated()
        CheckBox1.Checked = My.Settings.BolRememberUser
        If CheckBox1.Checked Then
            TextBoxUserName.Text = My.Settings.R_strUserName
            TextBoxPassword.Text = My.Settings.R_strPassWord
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pnlUrl.Visible = True
    End Sub

    Private Sub btnOkUrl_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        pnlUrl.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim strUrl As String = ""
        ' A saved address takes precedence over the text box. If both are empty, the handler does
        ' nothing.
        If My.Settings.API = "" Then
            strUrl = txtUrl.Text
        Else
            strUrl = My.Settings.API
        End If
        If strUrl = "" Then
            Exit Sub
        End If
        SMSManager.Provider.Domain = strUrl
        lblAPI.Text = strUrl
        If txtUrl.Text.Trim = "" Then
            pnlUrl.Visible = True
        Else
            pnlUrl.Visible = False
            If (txtUrl.Text.ToLower().StartsWith("http://") OrElse txtUrl.Text.ToLower().StartsWith("https://")) = False Then
                txtUrl.Text = "http://" & txtUrl.Text
            End If
            lblAPI.Text = txtUrl.Text
            SMSManager.Provider.Domain = txtUrl.Text
            SMSManager.Provider.GetAPI("[DcZi[wD_N4^")

            ' The address is saved before IsActivated runs, because IsActivated reads
            ' My.Settings.API rather than the text box.
            My.Settings.API = txtUrl.Text
            My.Settings.Save()
            IsActivated()
        End If

    End Sub
    Public Sub IsActivated()
        If My.Settings.API = "" Then
            Exit Sub
        End If
        Dim domain As String = My.Settings.API.ToLower().Replace("www.", "").Replace("http://", "")
        Dim activated As Boolean = Altevo.Products.Desktop.Activation.IsActivated("22947", domain)
        ' The result is stored in iactivated, and a failure shows the same error message that
        ' OK_Click uses.
        If activated = False Then
            MessageBox.Show("خطأ إدارى رقم 22947-2 ، من فضلك إتصل بالدعم الفنى" + vbNewLine + "من الممكن أن يكون موقع الاسكريبت خاطئ", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            iactivated = False
        Else
            iactivated = True
        End If
    End Sub
End Class
