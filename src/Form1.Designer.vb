<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Lbl_LocalIP = New Label With {.Text = Net.Dns.GetHostAddresses("")(0).ToString()}
        Lbl_remoteIP = New Label With {.Text = "Remote IP"}
        Txt_IP = New TextBox
        Lbl_Port = New Label With {.Text = "Port"}
        Txt_Port = New TextBox
        Btn_Listen = New Button With {.Text = "Listen"}
        Btn_Connect = New Button With {.Text = "Connect"}
        Btn_Disconnect = New Button With {.Text = "Disconnect"}
        Lbl_Status = New Label With {.AutoSize = True}
        Controls.Add(New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .AutoSize = True})
        Controls(0).Controls.AddRange({Lbl_LocalIP, Lbl_remoteIP, Txt_IP, Lbl_Port, Txt_Port, Btn_Listen, Btn_Connect, Btn_Disconnect, Lbl_Status})
    End Sub

    Friend WithEvents Lbl_LocalIP As Label
    Friend WithEvents Btn_Listen As Button
    Friend WithEvents Lbl_Status As Label
    Friend WithEvents Txt_IP As TextBox
    Friend WithEvents Txt_Port As TextBox
    Friend WithEvents Btn_Connect As Button
    Friend WithEvents Btn_Disconnect As Button
    Friend WithEvents Lbl_remoteIP As Label
    Friend WithEvents Lbl_Port As Label
End Class
