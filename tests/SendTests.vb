''' <summary>
''' Drives the bulk send form and the sender screens against a TestSite and a started Excel window.
''' Most tests open the send form, set its boxes, radio buttons and lists as a user would, then
''' check the report grid, the site's outbox, the ribbon labels and any message boxes caught by
''' Dialogs. The send test relies on the sheet the site and Excel start with, where only rows 1, 2
''' and 4 of the range yield recipients and column B holds names. It also relies on Shop2 being the
''' account's default sender.
''' </summary>
Public Class SendTests

    <Fact>
    Public Sub SendGoesOutOncePerFilledRowAndFillsReportAndBalance()
        Using site As New TestSite(), window = StartExcel(), form = OpenSendForm(site)
            ' From is larger than To here, yet the report still covers rows 1 through 4, so the
            ' range is taken in either order.
            form.txtFrom.Text = "4"
            form.txtTo.Text = "1"
            form.MsgTextBox.Text = "مرحبا [B]"
            ' Clicks send a second time from inside the first run, once, when the first report row
            ' appears; the asserts below expect exactly three sends, so a click during sending
            ' must not start another run.
            Dim clickAgain = True
            AddHandler form.dgvReport.RowsAdded, Sub()
                                                     If clickAgain Then
                                                         clickAgain = False
                                                         MouseClick(form.SaveToolStripButton)
                                                     End If
                                                 End Sub
            form.SaveToolStripButton.PerformClick()

            Dim rows = form.dgvReport.Rows.Cast(Of DataGridViewRow)()
            ' Row 3 gives no recipient, so four rows are expected to give three numbers.
            Assert.Equal({"966500000001", "966500000002", "966500000004"}, rows.Select(Function(r) CStr(r.Cells(0).Value)))
            Assert.All(rows, Sub(r) Assert.Equal("تم الإرسال", r.Cells(1).Value))
            ' Outbox lines are tab-separated, and vbTab(0) takes the single Char for Split; field
            ' 2 holds the sender and field 4 the text, with [B] replaced by that row's column B
            ' value.
            Dim sent = site.Outbox().Select(Function(line) line.Split(vbTab(0)))
            Assert.Equal({"مرحبا أحمد", "مرحبا سارة", "مرحبا منى"}, sent.Select(Function(fields) fields(4)))
            Assert.All(sent, Sub(fields) Assert.Equal("Shop2", fields(2)))
            ' Three sends are expected to leave the balance label ending in 47.
            Assert.EndsWith("47", Ribbon.LblBalance.Label)
            ' After the run the panel stays shown and the send button is enabled again.
            Assert.True(form.Panel1.Visible)
            Assert.True(form.SaveToolStripButton.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SendRefusesAnEmptyMessageAndSendsNothingWithoutBothRows()
        Using site As New TestSite(), window = StartExcel(), form = OpenSendForm(site), dialogs As New Dialogs()
            form.txtFrom.Text = "1"
            form.txtTo.Text = "2"
            ' Queues OK for the first message box so PerformClick doesn't block on it.
            dialogs.Answer(DialogResult.OK)
            form.SaveToolStripButton.PerformClick()
            dialogs.Finish()
            Assert.Equal("من فضلك أدخل رسالة أولا", dialogs.Messages(0))

            form.MsgTextBox.Text = "مرحبا"
            ' With a message but no To row, nothing goes out and no report row is added.
            form.txtTo.Text = ""
            form.SaveToolStripButton.PerformClick()
            Assert.Empty(site.Outbox())
            Assert.Equal(0, form.dgvReport.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SenderBoxListsActiveSendersWithTheDefaultChosen()
        Using site As New TestSite(), window = StartExcel(), form = OpenSendForm(site)
            ' OldShop is left out, so only active senders are listed, in this order.
            Assert.Equal({"Shop1", "Shop2"}, form.cmbSender.Items.Cast(Of String)())
            Assert.Equal("Shop2", form.cmbSender.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnAccountWithoutActiveSendersIsTold()
        Using site As New TestSite(), window = StartExcel(), dialogs As New Dialogs()
            ' Signs in as an account with no active senders instead of the default one.
            SignIn(site, "quiet", "quiet1")
            dialogs.Answer(DialogResult.OK)
            Click(Ribbon.BtnSendSMS)
            dialogs.Finish()
            Assert.Equal("لا يوجد أسماء مرسلين", dialogs.Messages(0))
            ' The send form still opens after the message, so it is found and closed here.
            OpenForm(Of FrmSendPrivateSMSe)().Close()
        End Using
    End Sub

    <Fact>
    Public Sub SenderNamesFormListsTheAccountsSenders()
        Using site As New TestSite(), window = StartExcel()
            SignIn(site)
            Click(Ribbon.BtnSenders)
            Using form = OpenForm(Of FrmAddSender)()
                Dim rows = form.dgvSenders.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells(0).Value, r.Cells(1).Value, r.Cells(2).Value))
                ' Cells 1 and 2 line up with the active and default flags seen in the sender box
                ' test: OldShop is neither, Shop2 is both.
                Assert.Equal({"OldShop|False|False", "Shop1|True|False", "Shop2|True|True"}, rows)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickOnALetterAddsItsPlaceholder()
        Using site As New TestSite(), window = StartExcel(), form = OpenSendForm(site)
            form.MsgTextBox.Text = "مرحبا"
            ' Index 1 of the letter list gives [B]; it is added after a space and followed by one.
            form.lstletters.SelectedIndex = 1
            Raise(form.lstletters, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal("مرحبا [B] ", form.MsgTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MessageRulesSwitchToArabicCountPartsAndCutTheText()
        Using site As New TestSite(), window = StartExcel(), form = OpenSendForm(site)
            ' Latin mode with RadioEnd chosen, so the Latin length cap and part count apply.
            form.Radioarabic.Checked = False
            form.RadioEnd.Checked = True
            ' 1000 Latin letters are cut to 938, and 161 count as two parts.
            form.MsgTextBox.Text = New String("a"c, 1000)
            Assert.Equal(938, form.MsgTextBox.Text.Length)
            form.MsgTextBox.Text = New String("a"c, 161)
            Assert.Equal("2", form.lblmsgNumber.Text)

            form.MsgTextBox.Text = ""
            ' Typing one Arabic letter switches to Arabic mode and disables RadioEnd; in that mode
            ' 71 letters already make two parts and 500 are cut to 454.
            Press(form.MsgTextBox, "م"c)
            Assert.True(form.Radioarabic.Checked)
            Assert.False(form.RadioEnd.Enabled)
            form.MsgTextBox.Text = New String("م"c, 71)
            Assert.Equal("2", form.lblmsgNumber.Text)
            form.MsgTextBox.Text = New String("م"c, 500)
            Assert.Equal(454, form.MsgTextBox.Text.Length)
        End Using
    End Sub

    <Fact>
    Public Sub FieldsClearPanelAndFormCloseAndRowsTakeDigitsOnly()
        Using site As New TestSite(), window = StartExcel(), form = OpenSendForm(site)
            ' Press returns whether the key was let through: digits pass, while letters and the
            ' minus sign don't.
            Assert.True(Press(form.txtFrom, "5"c))
            Assert.False(Press(form.txtFrom, "a"c))
            Assert.False(Press(form.txtTo, "-"c))
            form.txtFrom.Text = "2"
            form.txtTo.Text = "2"
            ' With From and To both 2, insert puts row 2's number into the message box.
            Raise(form.BtnInsert, "OnClick", EventArgs.Empty)
            Assert.Equal("966500000002", form.MsgTextBox.Text)
            form.MsgTextBox.Text = "مرحبا"
            ' ToolStripButton3 empties the message, PictureBox3 hides the panel and
            ' ToolStripButton4 disposes the form, which the Using block then disposes again.
            form.ToolStripButton3.PerformClick()
            Assert.Equal("", form.MsgTextBox.Text)
            form.Panel1.Visible = True
            Raise(form.PictureBox3, "OnClick", EventArgs.Empty)
            Assert.False(form.Panel1.Visible)
            form.ToolStripButton4.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub
End Class
