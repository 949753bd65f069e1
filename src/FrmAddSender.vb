Public Class FrmAddSender

    ''' <summary>
    ''' Lists the signed-in account's sender names, whether each is active and which is the default.
    ''' </summary>
    Private Sub FrmAddSender_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        For Each item As SMSManager.Sender In SMSManager.Senders.GetSenders("xml")
            dgvSenders.Rows.Add(item.SenderName, item.Status = SMSManager.Senders.SenderStatus.Active, item.ISDefult)
        Next
    End Sub
End Class
