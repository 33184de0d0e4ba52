Imports System.Net.Sockets

''' <summary>
''' Controls and Dispose are declared in the designer half of Form1.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Shared by both modes: Listen fills both fields, while Connect only sets Client.
    ''' </summary>
    Private Listener As TcpListener, Client As TcpClient

    Private Async Sub Listen() Handles Btn_Listen.Click
        Listener = TcpListener.Create(Txt_Port.Text)
        Listener.Start()
        Lbl_Status.Text = "Listening"
        ' Accepts just one incoming client; the label changes after the await resumes on the UI
        ' thread.
        Client = Await Listener.AcceptTcpClientAsync()
        Lbl_Status.Text = "Connected"
    End Sub

    Private Sub Connect() Handles Btn_Connect.Click
        Try
            ' The constructor resolves and connects before returning, and any failure text goes to
            ' the status label.
            Client = New TcpClient(Txt_IP.Text, Txt_Port.Text)
            Lbl_Status.Text = "Connected"
        Catch ex As Exception
            Lbl_Status.Text = ex.Message
        End Try
    End Sub

    Private Sub Disconnect() Handles Btn_Disconnect.Click
        ' The null-conditional calls let Disconnect run before either mode has been used.
        Client?.Close()
        Listener?.Stop()
        Lbl_Status.Text = "Disconnected"
    End Sub
End Class
