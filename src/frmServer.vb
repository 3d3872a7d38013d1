Imports System.Net
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Listens on a TCP port and echoes to one client everything it receives, polling from a form timer
''' so all socket work stays on the UI thread.
''' </summary>
Public Class frmServer

    Dim Server As TcpListener
    Dim Client As TcpClient
    Dim NetStream As NetworkStream

    Private Sub frmServer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtPort.Text = My.Settings.Port

    End Sub

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click

        ' The one button toggles: while a listener exists, a click stops it instead of starting
        ' another.
        If Not Server Is Nothing Then
            Call StopServer()
            Exit Sub
        End If

        Try
            ' The port text is converted to Integer implicitly, so a non-numeric or out-of-range
            ' value throws here and lands in the Catch, as does a port that is already bound.
            Server = New TcpListener(IPAddress.Any, txtPort.Text)
            Server.Start()
        Catch ex As Exception
            ' Cleared so the next click tries to start again rather than stop.
            Server = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try

        lblRicevuto.Text = String.Empty
        btnStart.Text = "Stop"
        Timer.Enabled = True

    End Sub

    Private Sub StopServer()

        ' The timer goes off first, since Timer_Tick reads Server without checking for Nothing.
        Timer.Enabled = False
        If Not Client Is Nothing Then
            Client.Close()
            Client = Nothing
        End If
        If Not Server Is Nothing Then
            Server.Stop()
            Server = Nothing
        End If
        btnStart.Text = "Start"

    End Sub

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick

        ' One client at a time: a new connection replaces the old one.
        If Server.Pending Then
            If Not Client Is Nothing Then Client.Close()
            Client = Server.AcceptTcpClient
            NetStream = Client.GetStream
        End If
        If Client Is Nothing Then Exit Sub

        If Client.Available > 0 Then
            ' Sized to what is queued right now: with 15 bytes available, the array runs from 0 to
            ' 14.
            Dim buffer(Client.Available - 1) As Byte
            NetStream.Read(buffer, 0, buffer.Length)
            lblRicevuto.Text += Encoding.UTF8.GetString(buffer)
            ' The same bytes go back, so a frame sent with ETX gets an answer holding ETX.
            NetStream.Write(buffer, 0, buffer.Length)
        End If

    End Sub

    Private Sub frmServer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Releases the client and the port when the form closes, so a later listener can bind that
        ' port.
        Call StopServer()

    End Sub

End Class
