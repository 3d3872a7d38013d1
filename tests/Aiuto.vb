Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Text
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens a form as the program does and closes every other form that opens meanwhile (message
''' boxes, dialogs), keeping their captions.
''' </summary>
Public MustInherit Class Aiuto
    Implements IDisposable

    ''' <summary>
    ''' Captions of the forms the timer closed, in order, for tests to assert on.
    ''' </summary>
    Protected Titoli As New List(Of String)
    Protected Listener As TcpListener
    Private Principale As Form
    ''' <summary>
    ''' A Windows Forms timer ticks only while messages are pumped, and a modal message box pumps
    ''' its own loop, so this timer can close that box while the code under test waits inside
    ''' MsgBox.
    ''' </summary>
    Private WithEvents Chiusore As New System.Windows.Forms.Timer With {.Interval = 50}

    Protected Function Apri(Of T As {Form, New})() As T
        Dim frm As New T
        Principale = frm
        frm.Show()
        Chiusore.Start()
        ' Pumps the messages queued by Show before the test goes on.
        Application.DoEvents()
        Return frm
    End Function

    Private Sub Chiusore_Tick(sender As Object, e As EventArgs) Handles Chiusore.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f IsNot Principale Then
                Titoli.Add(f.Text)
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Polls for up to five seconds, pumping messages between checks so form timers can run, and
    ''' returns the condition's final value, so False means it timed out.
    ''' </summary>
    Protected Function Attendi(condizione As Func(Of Boolean)) As Boolean
        Dim fine As Date = Now.AddSeconds(5)
        Do Until condizione() OrElse Now > fine
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return condizione()
    End Function

    Protected Function PortaLibera() As Integer
        ' Port 0 lets the system pick a free port, which is released at once, so a test can bind
        ' it or use it as a port where nothing listens.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        PortaLibera = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
    End Function

    ''' <summary>Points the form at 127.0.0.1 and the port, and presses Connect.</summary>
    Protected Sub Connetti(frm As frmClient, porta As Integer)
        frm.txtIpAddr1.Text = "127"
        frm.txtIpAddr2.Text = "0"
        frm.txtIpAddr3.Text = "0"
        frm.txtIpAddr4.Text = "1"
        frm.txtPort.Text = porta.ToString
        frm.btnConnetti.PerformClick()
    End Sub

    ''' <summary>Connects the form to a listener on 127.0.0.1 and returns the accepted peer.</summary>
    Protected Function Connetti(frm As frmClient) As NetworkStream
        ' Created once per test and reused, so a second Connetti in the same test reaches the same
        ' listener.
        If Listener Is Nothing Then
            Listener = New TcpListener(IPAddress.Loopback, 0)
            Listener.Start()
        End If
        Connetti(frm, CType(Listener.LocalEndpoint, IPEndPoint).Port)
        ' The connection made by the click waits in the listener's backlog, so this accept returns
        ' it; the read timeout keeps a failing test from blocking forever.
        Dim peer As NetworkStream = Listener.AcceptTcpClient().GetStream()
        peer.ReadTimeout = 5000
        Return peer
    End Function

    ''' <summary>Reads one frame, up to and including ETX.</summary>
    Protected Function Leggi(peer As NetworkStream) As String
        Dim frame As New StringBuilder
        Do
            Dim c As Integer = peer.ReadByte()
            ' ReadByte gives -1 when the peer has closed, which ends the frame early.
            If c < 0 Then Exit Do
            frame.Append(ChrW(c))
            If c = 3 Then Exit Do
        Loop
        Return frame.ToString
    End Function

    Protected Sub Scrivi(peer As NetworkStream, testo As String)
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(testo)
        peer.Write(bytes, 0, bytes.Length)
    End Sub

    ''' <summary>Raises a control's event the way Windows Forms does, e.g. "OnKeyDown".</summary>
    Protected Sub Solleva(c As Control, metodo As String, e As EventArgs)
        ' The OnXxx methods are protected on Control, so they are called through reflection; the
        ' handler gets the same event args object, so the test can read SuppressKeyPress
        ' afterwards.
        GetType(Control).GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer stops first so it cannot close anything while the main form closes and its
        ' FormClosing handler runs during DoEvents.
        Chiusore.Stop()
        Principale.Close()
        Application.DoEvents()
        If Listener IsNot Nothing Then Listener.Stop()
    End Sub

End Class
