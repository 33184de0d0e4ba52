#If CONFIG = "Test" Then
Partial Class Form1
    Shared Sub Main()
        Dim form As New Form1
        form.Show()
        ' The IPv6 loopback address lets the form connect to its own listener.
        form.Txt_IP.Text = "::1"
        form.Txt_Port.Text = "50731"
        form.Btn_Listen.PerformClick()
        form.Btn_Connect.PerformClick()
        ' Saved before disconnecting so the final check sees both statuses, expecting "Connected"
        ' then "Disconnected".
        Dim called = form.Lbl_Status.Text
        form.Btn_Disconnect.PerformClick()
        If form.Lbl_LocalIP.Text = "" Or called & form.Lbl_Status.Text <> "ConnectedDisconnected" Then Throw New Exception
    End Sub
End Class
#End If
