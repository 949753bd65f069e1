' Sends one SMS per worksheet row. The user picks a column of phone numbers and a row range, then
' writes a message that may hold [x] column tokens. The send button walks the rows, fills the
' tokens from each row, sends through SMSManager.SMS.Send and lists each result in dgvReport.
' Typing into the message box switches between an Arabic and a non-Arabic mode, and each mode has
' its own length cap and its own part count shown in lblmsgNumber. BeginFilter, Filter and
' removeRepeated share ArrNumbersToSend to split, check and dedupe a number list, and the send
' loop runs on the UI thread, kept responsive by Application.DoEvents.
Imports System.Resources
Imports SMSManager.Contacts

Public Class FrmSendPrivateSMSe

    ''' <summary>
    ''' Set back to 0 by ClearData; nothing else in this form assigns it.
    ''' </summary>
    Public FavoritID As Integer

    ''' <summary>
    ''' True only while the Load handler fills the combo boxes.
    ''' </summary>
    Private Isloading As Boolean = False
    ''' <summary>
    ''' Gets a fresh GUID at the start of each send run that passes validation.
    ''' </summary>
    Private strGuidNum As String
    Dim lstNumbers As New List(Of ClassSMS)
    ''' <summary>
    ''' Shared output of Filter. BeginFilter shows its count in LabelTotNum, and removeRepeated
    ''' dedupes it in place.
    ''' </summary>
    Dim ArrNumbersToSend As New ArrayList

    ''' <summary>
    ''' The scheduling controls in GroupBox6 work only while send-later is chosen. Each toggle, in
    ''' either direction, resets DtTime to the current time.
    ''' </summary>
    Private Sub RdSendLater_CheckedChanged(sender As Object, e As EventArgs) Handles RdSendLater.CheckedChanged
        GroupBox6.Enabled = RdSendLater.Checked
        DtTime.Value = DateTime.Now
    End Sub

    Private Sub BtnAddSender_Click(sender As Object, e As EventArgs) Handles BtnAddSender.Click
    End Sub

    Private Sub MnuSave_Click(sender As Object, e As EventArgs) Handles MnuSave.Click

    End Sub

    Private Sub FrmSendPrivateSMSe_Load(sender As Object, e As EventArgs) Handles Me.Load
        Isloading = True

        LoadFavorit()
        loadSenders()

        ' Picks the first numbers column by default. The send loop and BtnInsert use its text as
        ' the column part of a cell address.
        CmbNumbers.SelectedIndex = 0

        Me.Refresh()
        Isloading = False
        If Me.InvokeRequired Then
            Me.Invoke(New EventHandler(AddressOf FrmSendPrivateSMSe_Load), New Object() {sender, e})
        Else
        End If

    End Sub

    Private Sub LoadFavorit()

    End Sub
    ''' <summary>
    ''' Fills cmbSender with the names of active senders only and selects the one marked default.
    ''' </summary>
    Private Sub loadSenders()
        Dim i As Integer
        Dim defaultIndex As Integer

        Dim SendersList As List(Of SMSManager.Sender) = SMSManager.Senders.GetSenders("xml")
        defaultIndex = 0
        ' i counts only active senders, so defaultIndex is a combo position, not a list position.
        ' For senders [inactive, active, active-default] the combo holds two names and
        ' defaultIndex is 1. With no default, index 0 is kept; with several, the last one wins.
        i = 0
        For Each sender As SMSManager.Sender In SendersList
            If sender.Status = SMSManager.Senders.SenderStatus.Active Then

                cmbSender.Items.Add(sender.SenderName)

                If sender.ISDefult = True Then
                    defaultIndex = i
                End If
                i = i + 1
            End If
        Next

        ' With no active sender the box stays empty and only a message box is shown.
        If cmbSender.Items.Count = 0 Then
            MsgBox("لا يوجد أسماء مرسلين", MsgBoxStyle.SystemModal Or MsgBoxStyle.MsgBoxRtlReading, "")
        Else

            Try
                cmbSender.SelectedIndex = defaultIndex
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub PicSaved_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Sends the message to each non-empty cell in the CmbNumbers column, from row txtFrom to row
    ''' txtTo, with one Send call per row.
    ''' </summary>
    Private Sub SaveToolStripButton_Click(sender As Object, e As EventArgs) Handles SaveToolStripButton.Click


        ' An empty or all-space message stops here, before the progress form is shown or the
        ' button is disabled.
        If MsgTextBox.Text.Trim = "" Then
            MsgBox("من فضلك أدخل رسالة أولا")
            Exit Sub
        End If

        Dim ReptFrm As New FrmLoading()



        Dim NextFreeCol As String


        NextFreeCol = Globals.SMS2010AddIn.GetNextColumnName


        Dim lastcolumn As Integer
        lastcolumn = Globals.SMS2010AddIn.GetLastColumn
        lstNumbers.Clear()
        Dim Numbers As String = ""
        Dim Fnum As Integer = 0
        Dim Lnum As Integer = 0
        Try
            ' Both row fields are required and must convert to row numbers, otherwise nothing is sent.
            If txtTo.Text.Length > 0 And txtFrom.Text.Length > 0 Then
                Fnum = CInt(txtFrom.Text)
                Lnum = CInt(txtTo.Text)

                ' Reversed bounds are swapped, so From 10 To 3 sends rows 3 to 10 and msgCount is
                ' 8.
                If Fnum > Lnum Then
                    Dim x As Integer = Fnum
                    Fnum = Lnum
                    Lnum = x
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' Counts every row in the range, empty cells included, so progress ends at
        ' msgCount/msgCount.
        Dim msgCount As Integer = (Lnum - Fnum + 1)


        ReptFrm.Label1.Text = "جارى إرسال الرسائل"
        ReptFrm.lblSend.Text = "0/" & msgCount
        ReptFrm.Show()
        ReptFrm.TopMost = True
        ReptFrm.Label1.Text = "جارى إرسال الرسائل"
        ' The loop runs on the UI thread, and DoEvents lets the progress form paint between sends.
        ' The send button stays disabled until the loop ends, so a second click cannot start it again.
        SaveToolStripButton.Enabled = False
        Application.DoEvents()


        ' Clears the last run's report before new rows are added.
        dgvReport.DataSource = Nothing
        dgvReport.Rows.Clear()


        Dim smsText As String = MsgTextBox.Text.Trim
        Dim i As Integer

        Dim ReportData As New List(Of SendStatus)


        strGuidNum = System.Guid.NewGuid.ToString

        ' Only send-now does any work. With send-later chosen, the click goes straight to
        ' re-enabling the button.
        If RdSendNow.Checked = True Then
            Dim CellValue As String = ""
            Dim CountOne As Integer = 0

            For i = Fnum To Lnum
                Dim smstoReplace As String = smsText
                Dim oCellNumber As Microsoft.Office.Interop.Excel.Range
                Try
                    ' The address joins the column text and the row, so column "B" and row 5 give
                    ' "B5". A failed read or conversion leaves CellValue empty.
                    oCellNumber = Globals.SMS2010AddIn.Application.Range(CmbNumbers.Text & i)
                    CellValue = oCellNumber.Value2
                Catch ex As Exception
                    CellValue = ""
                End Try

                ' Empty cells count toward progress but give no send and no report row.
                If CellValue = "" Then
                    CountOne += 1
                    ReptFrm.lblSend.Text = String.Format("{0}/{1}", CountOne, msgCount)
                    Application.DoEvents()
                    Continue For
                Else
                    Application.DoEvents()
                End If

                ' Each pass looks for a token [x], where x is GetLetter(j + 1), and puts in the
                ' trimmed value of the same row in column j + 1. Columns 1 to lastcolumn + 1 are
                ' checked. An empty cell makes ToString throw, and the catch leaves that token in
                ' the text.
                For j = 0 To lastcolumn
                    If smstoReplace.Contains(String.Format("[{0}]", GetLetter(j + 1))) Then

                        Dim currCell = Globals.SMS2010AddIn.Application.Cells(i, j + 1).value
                        Try
                            smstoReplace = smstoReplace.Replace(String.Format("[{0}]", GetLetter(j + 1)), currCell.ToString().Trim)
                        Catch ex As Exception

                        End Try

                    End If


                Next

                Dim strSendStatus As String
                ' GroupNum is passed as 0. The returned status string goes into ReportData and
                ' into a grid row with the send time.
                strSendStatus = BeginSend(CellValue, 0, smstoReplace)
                ReportData.Add(New SendStatus(CellValue, strSendStatus))

                Dim newrowData As Object() = New Object() {CellValue, strSendStatus, Date.Now}

                dgvReport.Rows.Add(newrowData)
                dgvReport.Refresh()
                CellValue = ""
                CountOne += 1
                ReptFrm.lblSend.Text = String.Format("{0}/{1}", CountOne, msgCount)
                Application.DoEvents()
            Next

            ' After all rows, one GetBalance call updates the ribbon balance and the result panel
            ' is shown.
            Globals.Ribbons.Ribbon1.LblBalance.Label = SMSManager.Functions.GetBalance().ToString
            Panel1.Visible = True
            Panel1.Refresh()
            BtnStopSending.Refresh()
        Else


        End If

        ' Every run that passes validation reaches this point, which re-enables the button and
        ' closes the progress form.
        SaveToolStripButton.Enabled = True
        ReptFrm.Dispose()

    End Sub
    ''' <summary>
    ''' Sends one message to one number with the chosen sender name, the text after token filling
    ''' and a version label from My.Settings.CurrentVersion. It returns whatever status string
    ''' SMSManager.SMS.Send gives back.
    ''' </summary>
    Private Function BeginSend(ByVal strTosend As String, ByVal GroupNum As Integer, ByVal SMStext As String) As String
        Dim strVersion As String
        strVersion = "Version: " & My.Settings.CurrentVersion
        Return SMSManager.SMS.Send("SMS For Excell 2010", strVersion, strTosend, cmbSender.Text, SMStext, "true", "", "", "")
    End Function

    ''' <summary>
    ''' Each listed separator, each space and each CRLF becomes a comma, so "0501;0502 0501" becomes
    ''' "0501,0502,0501". A hyphen is a separator too, so a number written with one splits into two
    ''' parts.
    ''' </summary>
    Private Sub BeginFilter(ByVal strNumbers As String)

        If strNumbers.Contains(";") Then
            strNumbers = strNumbers.Replace(";", ",")

        End If

        If strNumbers.Contains("-") Then
            strNumbers = strNumbers.Replace("-", ",")
        End If

        If strNumbers.Contains("_") Then
            strNumbers = strNumbers.Replace("_", ",")
        End If
        If strNumbers.Contains(":") Then
            strNumbers = strNumbers.Replace(":", ",")
        End If
        If strNumbers.Contains("*") Then
            strNumbers = strNumbers.Replace("*", ",")
        End If

        If strNumbers.Contains("/") Then
            strNumbers = strNumbers.Replace("/", ",")
        End If

        If strNumbers.Contains("\") Then
            strNumbers = strNumbers.Replace("\", ",")
        End If

        If strNumbers.Contains(".") Then
            strNumbers = strNumbers.Replace(".", ",")
        End If
        If strNumbers.Contains("'") Then
            strNumbers = strNumbers.Replace("'", ",")
        End If

        If strNumbers.Contains("&") Then
            strNumbers = strNumbers.Replace("&", ",")
        End If

        If strNumbers.Contains("?") Then
            strNumbers = strNumbers.Replace("?", ",")
        End If

        If strNumbers.Contains("|") Then
            strNumbers = strNumbers.Replace("|", ",")
        End If
        If strNumbers.Contains(" ") Then
            strNumbers = strNumbers.Replace(" ", ",")
        End If
        If strNumbers.Contains(vbCrLf) Then
            strNumbers = strNumbers.Replace(vbCrLf, ",")
        End If

        Filter(strNumbers)

        ' With duplicate removal on, the shared list is sorted and deduped in place. LabelTotNum
        ' then shows the count after removal, for example 2 for the list above if Filter kept all
        ' three parts.
        If chkRemoveRepeated.Checked = True Then


            Me.removeRepeated(ArrNumbersToSend)
            Dim strNumbers2 As String = ""
            For i As Integer = 0 To ArrNumbersToSend.Count - 1
                Application.DoEvents()
                If strNumbers2 = "" Then
                    strNumbers2 = ArrNumbersToSend(i)
                Else
                    strNumbers2 &= "," & ArrNumbersToSend(i)
                End If
            Next
        End If
        Me.Refresh()
        LabelTotNum.Text = ArrNumbersToSend.Count

    End Sub


    ''' <summary>
    ''' Clears ArrNumbersToSend and blanks each comma-separated part that IsTrueNumber rejects. The
    ''' survivors go into the list in their original order and are returned joined with commas.
    ''' Empty parts are always skipped when joining.
    ''' </summary>
    Private Function Filter(ByVal strNumbers As String) As String


        ArrNumbersToSend.Clear()
        Me.Cursor = Cursors.WaitCursor

        Dim args As String() = strNumbers.Split(New [Char]() {","c})

        Try
            Dim RowNum As Integer
            For RowNum = 0 To (args.Count - 1)
                Dim number As String = ""
                Try
                    number = args(RowNum)
                Catch ex As Exception

                End Try

                Dim isgood As Boolean = SMSManager.Mobile.IsTrueNumber(number)
                If Not isgood Then
                    args(RowNum) = ""
                Else
                    args(RowNum) = number
                End If

            Next
            Dim numbers As String = ""
            For j As Integer = 0 To (args.Count - 1)
                If args(j) = "" Then
                    Continue For
                End If
                If numbers = "" Then
                    numbers = args(j)
                Else
                    numbers &= "," & args(j)
                End If
                ArrNumbersToSend.Add(args(j))

            Next

            Me.Cursor = Cursors.Default
            Return numbers
        Catch ex As Exception
            ' On any exception it returns an empty string, and ArrNumbersToSend keeps what was
            ' added before the failure.
            Return ""
        End Try


    End Function

    Private Sub BtnTranse_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtNumbers_KeyPress(sender As Object, e As KeyPressEventArgs)
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        ClearData()
    End Sub

    ''' <summary>
    ''' Setting the text runs MsgTextBox_TextChanged, which recounts and, since the text is now
    ''' empty, re-enables RadioEnd.
    ''' </summary>
    Private Sub ClearData()

        FavoritID = 0

        MsgTextBox.Text = ""
        RdSendNow.Checked = True


    End Sub

    Private Sub cmbFavorit_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Limits apply only when lblmsgNumber shows 6. Arabic mode blocks typing at 454 characters and
    ''' trims longer text. The other mode allows only ASCII letters, digits, space and backspace,
    ''' and caps at 938.
    ''' </summary>
    Private Sub MsgTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MsgTextBox.KeyPress

        If Val(lblmsgNumber.Text) = 6 Then
            If e.KeyChar <> ChrW(Keys.Back) Then
                Dim x As Integer = MsgTextBox.Text.Length
                If Radioarabic.Checked = True Then
                    If x >= 454 Then
                        Try
                            MsgTextBox.Text = MsgTextBox.Text.Remove(454)
                        Catch ex As Exception

                        End Try
                        e.Handled = True
                    End If
                Else


                    Select Case e.KeyChar
                        Case "A"c To "Z"c, ChrW(Keys.Back), " "c, "a"c To "z"c, "0"c To "9"c
                        Case Else
                            e.Handled = True
                    End Select
                    If x >= 938 Then
                        Try
                            MsgTextBox.Text = MsgTextBox.Text.Remove(938)
                        Catch ex As Exception

                        End Try

                        e.Handled = True
                    End If
                End If

            End If
        Else

            ' Below six parts, a key with code 1569 to 1609 switches a non-Arabic message to
            ' Arabic and disables RadioEnd.
            If Radioarabic.Checked = False Then
                Select Case e.KeyChar
                    Case "A"c To "Z"c, ChrW(Keys.Back), " "c, "a"c To "z"c, "0"c To "9"c
                        e.Handled = False

                    Case Else
                        If AscW(e.KeyChar) >= 1569 AndAlso AscW(e.KeyChar) <= 1609 Then
                            Radioarabic.Checked = True
                            RadioEnd.Enabled = False
                        End If
                End Select
            End If


        End If

        ' Runs for every key, whatever the branch above did, and covers codes 1569 to 1610 (U+0621
        ' to U+064A, Arabic letters in Unicode).
        Select Case AscW(e.KeyChar)
            Case 1569 To 1610
                Radioarabic.Checked = True
                RadioEnd.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' String.Remove(n) throws when the text has n characters or fewer, so the catch leaves short
    ''' text alone. Longer text, including pasted text, is cut; that raises TextChanged again, and
    ''' the second pass throws and stops.
    ''' </summary>
    Private Sub MsgTextBox_TextChanged(sender As Object, e As EventArgs) Handles MsgTextBox.TextChanged


        If Radioarabic.Checked = True Then
            Try
                MsgTextBox.Text = MsgTextBox.Text.Remove(454)
            Catch ex As Exception

            End Try
        Else
            Try
                MsgTextBox.Text = MsgTextBox.Text.Remove(938)
            Catch ex As Exception

            End Try
        End If

        ' Only an empty or all-space message re-enables RadioEnd, the one way back from the Arabic
        ' mode set by typing.
        If (MsgTextBox.Text.Trim() = "") Then
            RadioEnd.Enabled = True

        End If
        Count()

    End Sub

    ''' <summary>
    ''' Shows the length and the number of parts for the mode. Arabic: up to 70 is 1 part, 71–134 is
    ''' 2, and so on to 6 at 390, so 100 characters shows 2. Other mode: up to 160 is 1, 161–294 is
    ''' 2, and so on to 6 at 804. Longer text matches no range and keeps the last value, which
    ''' MsgTextBox_KeyPress reads. With neither radio checked, nothing changes.
    ''' </summary>
    Private Sub Count()
        If Radioarabic.Checked = True Then

            Try
                lblCharacter.Text = MsgTextBox.Text.Length

                If MsgTextBox.Text.Length <= 70 Then
                    lblmsgNumber.Text = 1
                End If
                If MsgTextBox.Text.Length >= 71 And MsgTextBox.Text.Length <= 134 Then
                    lblmsgNumber.Text = 2
                End If
                If MsgTextBox.Text.Length >= 135 And MsgTextBox.Text.Length <= 198 Then
                    lblmsgNumber.Text = 3
                End If
                If MsgTextBox.Text.Length >= 199 And MsgTextBox.Text.Length <= 262 Then
                    lblmsgNumber.Text = 4
                End If
                If MsgTextBox.Text.Length >= 263 And MsgTextBox.Text.Length <= 326 Then
                    lblmsgNumber.Text = 5
                End If
                If MsgTextBox.Text.Length >= 327 And MsgTextBox.Text.Length <= 390 Then
                    lblmsgNumber.Text = 6
                End If

            Catch ex As Exception
                MsgBox("حدث خطأ:" & ex.Message)
            End Try
        ElseIf RadioEnd.Checked = True Then
            Try
                lblCharacter.Text = MsgTextBox.Text.Length

                If MsgTextBox.Text.Length <= 160 Then
                    lblmsgNumber.Text = 1
                End If
                If MsgTextBox.Text.Length >= 161 And MsgTextBox.Text.Length <= 294 Then
                    lblmsgNumber.Text = 2
                End If
                If MsgTextBox.Text.Length >= 295 And MsgTextBox.Text.Length <= 402 Then
                    lblmsgNumber.Text = 3
                End If
                If MsgTextBox.Text.Length >= 403 And MsgTextBox.Text.Length <= 536 Then
                    lblmsgNumber.Text = 4
                End If
                If MsgTextBox.Text.Length >= 537 And MsgTextBox.Text.Length <= 670 Then
                    lblmsgNumber.Text = 5
                End If
                If MsgTextBox.Text.Length >= 671 And MsgTextBox.Text.Length <= 804 Then
                    lblmsgNumber.Text = 6
                End If

            Catch ex As Exception
                MsgBox("حدث خطأ:" & ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtNumbers_TextChanged(sender As Object, e As EventArgs)
    End Sub
    Private Sub CountNumbers()

    End Sub

    ''' <summary>
    ''' The limits differ per mode, so a mode switch recounts.
    ''' </summary>
    Private Sub Radioarabic_CheckedChanged(sender As Object, e As EventArgs) Handles Radioarabic.CheckedChanged

        Count()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        CountNumbers()
        Count()
    End Sub

    ''' <summary>
    ''' Sorting puts equal items side by side, so one backward pass comparing each item with the one
    ''' before it removes every duplicate. Walking down keeps RemoveAt from shifting indices not yet
    ''' visited. Example: [3, 1, 3] sorts to [1, 3, 3], and i = 2 removes the second 3.
    ''' </summary>
    Private Sub removeRepeated(ByRef arr As ArrayList)
        arr.Sort()

        Dim iLen As Integer = arr.Count
        For i As Integer = iLen - 1 To 1 Step -1
            Application.DoEvents()
            If arr.Item(i).ToString() = arr.Item(i - 1).ToString() Then
                arr.RemoveAt(i)
            End If

        Next

    End Sub

    ''' <summary>
    ''' Hides the result panel that the send loop shows.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Panel1.Visible = False

    End Sub

    Private Sub RDViewInGroups_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Me.Close()
    End Sub

    Public Sub LoadSaved(ByVal ID As Integer)

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click


    End Sub

    ''' <summary>
    ''' Appends each number in column CmbNumbers, from row txtFrom to row txtTo, to the message box,
    ''' separated by commas.
    ''' </summary>
    Private Sub BtnInsert_Click(sender As Object, e As EventArgs) Handles BtnInsert.Click
        Try
            Dim NumVal As Object
            If txtTo.Text.Length > 0 And txtFrom.Text.Length > 0 Then
                Dim oCellNumber As Microsoft.Office.Interop.Excel.Range
                oCellNumber = Globals.SMS2010AddIn.SelectRng(CmbNumbers.Text & txtFrom.Text, CmbNumbers.Text & txtTo.Text)
                ' A range of several cells gives a 2-D array, and For Each visits every element.
                NumVal = oCellNumber.Value()
                ' A single cell gives a bare value, not an array.
                If Not IsArray(NumVal) Then NumVal = New Object() {NumVal}

                For Each item In NumVal
                    ' Empty cells come back as Nothing and are skipped.
                    If item Is Nothing Then
                        Continue For
                    End If
                    If MsgTextBox.Text.Trim() = "" Then
                        ' CLng turns 501234567.0 into "501234567". Non-numeric text throws; the
                        ' outer catch swallows it, the loop stops, and the values appended so far
                        ' stay.
                        MsgTextBox.Text = CLng(item).ToString
                    Else
                        MsgTextBox.Text = MsgTextBox.Text.Trim() & "," & CLng(item).ToString
                    End If
                Next

            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Lets through only digits (48–57) and backspace (8), so the send loop's CInt gets digit-only
    ''' typed input.
    ''' </summary>
    Private Sub txtTo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTo.KeyPress
        Dim asciiCode As Short = Asc(e.KeyChar)

        Select Case asciiCode
            Case 48 To 57 : e.Handled = False
            Case Is = 8 : e.Handled = False
            Case Else : e.Handled = True
        End Select
    End Sub

    Private Sub txtFrom_TextChanged(sender As Object, e As EventArgs) Handles txtFrom.TextChanged

    End Sub

    ''' <summary>
    ''' Appends a " [x] " token for the chosen column, the form the send loop fills from each row.
    ''' SendKeys {End} then moves the caret past it.
    ''' </summary>
    Private Sub lstletters_DoubleClick(sender As Object, e As EventArgs) Handles lstletters.DoubleClick
        If lstletters.SelectedItem Is Nothing Then Exit Sub
        MsgTextBox.Text = MsgTextBox.Text & " " & "[" & lstletters.SelectedItem.ToString.Trim & "]" & " "
        MsgTextBox.Focus()
        SendKeys.Send("{End}")
    End Sub

    ''' <summary>
    ''' Same digit-and-backspace filter as txtTo.
    ''' </summary>
    Private Sub txtFrom_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFrom.KeyPress
        Dim asciiCode As Short = Asc(e.KeyChar)

        Select Case asciiCode
            Case 48 To 57 : e.Handled = False
            Case Is = 8 : e.Handled = False
            Case Else : e.Handled = True
        End Select
    End Sub


End Class
