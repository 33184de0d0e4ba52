#If CONFIG = "Test" Then
Partial Class Form1
    Shared Sub Main()
        Dim form As New Form1
        form.Show()
        If form.Lbl_LocalIP.Text = "" Then Throw New Exception("Lbl_LocalIP is empty")
    End Sub
End Class
#End If
