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
