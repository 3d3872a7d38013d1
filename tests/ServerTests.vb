Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Class ServerTests
    Inherits Aiuto

    <Fact>
    Public Sub ServerEchoesWhatItReceivesUntilStopped()
        Dim frm = Apri(Of frmServer)()
        Dim porta = PortaLibera()
        frm.txtPort.Text = porta.ToString
        frm.btnStart.PerformClick()
        Assert.Equal("Stop", frm.btnStart.Text)

        Dim frame As String = ChrW(2) & "00d040001E999" & ChrW(3)
        Dim client As New TcpClient("127.0.0.1", porta)
        Scrivi(client.GetStream(), frame)
        ' Attendi pumps messages so the server's form timer can tick, read the frame and echo it
        ' back.
        Assert.True(Attendi(Function() client.Available >= frame.Length))
        Dim risposta(frame.Length - 1) As Byte
        client.GetStream().Read(risposta, 0, risposta.Length)
        Assert.Equal(frame, Encoding.ASCII.GetString(risposta))
        ' The frame is plain ASCII, so the server's UTF-8 decoding shows it unchanged.
        Assert.Equal(frame, frm.lblRicevuto.Text)

        frm.btnStart.PerformClick()
        Assert.Equal("Start", frm.btnStart.Text)
        ' Once stopped, the listener is gone and the connection is refused.
        Assert.Throws(Of SocketException)(Function() New TcpClient("127.0.0.1", porta))
    End Sub

    <Fact>
    Public Sub PortInUseShowsTheErrorAndStaysStopped()
        Dim frm = Apri(Of frmServer)()
        ' This listener holds the port for the whole click, so the server's Start fails; it is
        ' stopped only after the click.
        Dim occupata As New TcpListener(IPAddress.Any, PortaLibera())
        occupata.Start()
        frm.txtPort.Text = CType(occupata.LocalEndpoint, IPEndPoint).Port.ToString
        frm.btnStart.PerformClick()
        occupata.Stop()
        Assert.Contains("Error", Titoli)
        ' The failed start leaves the button on Start, so the next click tries to start again.
        Assert.Equal("Start", frm.btnStart.Text)
    End Sub

End Class
