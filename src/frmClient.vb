' A Windows Forms TCP client that frames text between STX and ETX bytes with a two-hex-digit
' checksum and sends it to a remote endpoint, either once on demand or repeatedly from a
' background polling thread. The connection fields and input text are saved to application
' settings on every edit. A single send writes the frame, and Timer_Tick gathers the reply bytes
' and times it once ETX arrives. In a cycle, Polling sends and waits for each reply itself,
' leaving counters, the reply and the time in shared fields that TimerCiclo_Tick shows. Connecting
' must come first, because NetStream is taken from the connected client.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Net.NetworkInformation
Imports System.Threading

Public Class frmClient

    Dim Server As TcpListener
    Dim Client As TcpClient
    ''' <summary>
    ''' Taken from the client after a successful connect, then used for writes and reads by the
    ''' single send, Timer_Tick and the polling thread.
    ''' </summary>
    Dim NetStream As NetworkStream
    ''' <summary>
    ''' True while a cycle runs. The UI thread sets and clears it, and the polling thread and the
    ''' wait loop read it to know when to stop.
    ''' </summary>
    Dim FlgStartCiclo As Boolean
    ''' <summary>
    ''' True means the next cycle start resets the counters. StopCiclo sets it back.
    ''' </summary>
    Dim FlgFirstInvio As Boolean
    Public ThreadTx As Thread
    ''' <summary>
    ''' After a single send it marks a timing still pending. In a cycle it marks a fresh result that
    ''' TimerCiclo_Tick has not shown yet.
    ''' </summary>
    Dim FlgTimeRisp As Boolean
    ''' <summary>
    ''' Ritardo is the pause in milliseconds between polls, read from txtTimerCiclo when a cycle
    ''' starts.
    ''' </summary>
    Dim NumOK, NumNO, Ritardo As Integer
    ''' <summary>
    ''' Elapsed reply time in milliseconds, or -1 after a failed poll.
    ''' </summary>
    Dim TimeRisp As Long
    Dim TimeRispIni As Long
    ''' <summary>
    ''' Kept False during Load so that filling the text boxes does not write the settings back.
    ''' </summary>
    Dim FlgGO As Boolean
    ''' <summary>
    ''' Latest reply text. AttesaStringaRemoto and Polling write it on the worker thread, and
    ''' TimerCiclo_Tick reads it.
    ''' </summary>
    Dim Risposta As String
    Const STX As Byte = 2
    Const ETX As Byte = 3
    ''' <summary>
    ''' Radix of hex text for Convert.ToInt32 and Convert.ToString.
    ''' </summary>
    Const HEXA As Byte = 16



    ''' <summary>
    ''' Maps F1 to F5 to the matching button handlers. Any Alt, Control or Shift modifier cancels
    ''' the shortcut.
    ''' </summary>
    Private Sub frmClient_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Alt = True Then Exit Sub
        If e.Control = True Then Exit Sub
        If e.Shift = True Then Exit Sub

        Select Case e.KeyCode
            Case Keys.F1
                Call btnSend_Click(sender, e)
            Case Keys.F2
                Call btnCiclo_Click(sender, e)
            Case Keys.F3
                Call btnClose_Click(sender, e)
            Case Keys.F4
                Call btnServer_Click(sender, e)
            Case Keys.F5
                Call btnConfrontaFile_Click(sender, e)
            Case Else
        End Select

    End Sub


    ''' <summary>
    ''' Each Text assignment below raises txt_TextChanged, which is why FlgGO stays False until
    ''' every field is filled.
    ''' </summary>
    Private Sub frmClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        FlgGO = False

        FlgStartCiclo = False
        FlgFirstInvio = True
        NumOK = 0
        NumNO = 0
        lblOK.Text = "OK : " & NumOK.ToString
        lblNO.Text = "NO : " & NumNO.ToString
        My.Settings.Reload()
        txtTimerCiclo.Text = My.Settings.TimerCiclo
        txtDataCiclo.Text = My.Settings.DataIni
        txtIpAddr1.Text = My.Settings.Ip_Addr_1
        txtIpAddr2.Text = My.Settings.Ip_Addr_2
        txtIpAddr3.Text = My.Settings.Ip_Addr_3
        txtIpAddr4.Text = My.Settings.Ip_Addr_4
        txtPort.Text = My.Settings.Port
        txtInput.Text = My.Settings.Input
        txtName.Text = My.Settings.Name

        FlgGO = True

    End Sub
    ''' <summary>
    ''' Locks or unlocks the address, port and cycle fields. txtInput and txtName are not affected.
    ''' </summary>
    Private Sub AbilitazioneOggetti(ByVal FlgEna As Boolean)

        txtDataCiclo.Enabled = FlgEna
        txtTimerCiclo.Enabled = FlgEna
        txtIpAddr1.Enabled = FlgEna
        txtIpAddr2.Enabled = FlgEna
        txtIpAddr3.Enabled = FlgEna
        txtIpAddr4.Enabled = FlgEna
        txtPort.Enabled = FlgEna
    End Sub


    ''' <summary>
    ''' Drops the connection before showing frmServer modally.
    ''' </summary>
    Private Sub btnServer_Click(sender As Object, e As EventArgs) Handles btnServer.Click

        Call Disconnetti()
        frmServer.ShowDialog()

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        End

    End Sub

    ''' <summary>
    ''' Selecting all the text on focus or click lets the next typed digits replace the value.
    ''' </summary>
    Private Sub txt_GotFocusClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtIpAddr1.GotFocus, txtPort.GotFocus, txtPort.Click, txtIpAddr4.GotFocus, txtIpAddr4.Click, txtIpAddr3.GotFocus, txtIpAddr3.Click, txtIpAddr2.GotFocus, txtIpAddr2.Click, txtTimerCiclo.GotFocus, txtTimerCiclo.Click, txtDataCiclo.Click, txtDataCiclo.GotFocus, txtIpAddr1.Click
        Dim txt As TextBox = sender
        txt.SelectAll()

    End Sub

    ''' <summary>
    ''' Lets through only digits from the top row or the keypad, plus Back, Delete, Home, End,
    ''' Insert, Left and Right. Any modifier suppresses the key, except Ctrl+C and Ctrl+V, which
    ''' return early. Pressing "A" sets noNum to 1 and is suppressed, and Shift+5 is suppressed at
    ''' the line above.
    ''' </summary>
    Private Sub txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtIpAddr1.KeyDown, txtPort.KeyDown, txtDataCiclo.KeyDown, txtTimerCiclo.KeyDown, txtIpAddr3.KeyDown, txtIpAddr2.KeyDown, txtIpAddr4.KeyDown
        If (e.Control And (e.KeyCode = Keys.C Or e.KeyCode = Keys.V)) Then Exit Sub
        If (e.Alt Or e.Control Or e.Shift) Then e.SuppressKeyPress = True
        Dim noNum As Integer

        If (Not ((e.KeyCode >= Keys.D0 AndAlso e.KeyCode <= Keys.D9) OrElse (e.KeyCode >= Keys.NumPad0 AndAlso e.KeyCode <= Keys.NumPad9) OrElse
             e.KeyCode = Keys.Back OrElse
             e.KeyCode = Keys.Delete OrElse
             e.KeyCode = Keys.Home OrElse
             e.KeyCode = Keys.End OrElse
             e.KeyCode = Keys.Insert OrElse
             e.KeyCode = Keys.Left OrElse
             e.KeyCode = Keys.Right
              )) Then
            noNum = 1
        Else
            noNum = 0
        End If

        ' A minus key without modifiers is not suppressed, even though it sets noNum.
        If noNum > 0 And Not e.KeyCode = Keys.OemMinus Then e.SuppressKeyPress = True

    End Sub

    ''' <summary>
    ''' An emptied field becomes "0", so the later numeric conversions of port, delay and cycle data
    ''' still get a number.
    ''' </summary>
    Private Sub txt_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtIpAddr1.LostFocus, txtPort.LostFocus, txtDataCiclo.LostFocus, txtTimerCiclo.LostFocus, txtIpAddr3.LostFocus, txtIpAddr2.LostFocus, txtIpAddr4.LostFocus
        Dim txt As TextBox = sender
        If txt.Text = String.Empty Then txt.Text = "0"

    End Sub

    ''' <summary>
    ''' Saves each edit at once to the setting that matches the control's name. The Else branch is
    ''' reached only by txtName, the one handled box without its own case.
    ''' </summary>
    Private Sub txt_TextChanged(sender As Object, e As EventArgs) Handles txtInput.TextChanged, txtIpAddr1.TextChanged, txtPort.TextChanged, txtDataCiclo.TextChanged, txtTimerCiclo.TextChanged, txtIpAddr3.TextChanged, txtIpAddr2.TextChanged, txtIpAddr4.TextChanged, txtName.TextChanged
        Dim txtcall As TextBox = sender

        If Not FlgGO Then Exit Sub

        Select Case txtcall.Name

            Case "txtTimerCiclo"
                My.Settings.TimerCiclo = txtTimerCiclo.Text
            Case "txtDataCiclo"
                My.Settings.DataIni = txtDataCiclo.Text
            Case "txtIpAddr1"
                My.Settings.Ip_Addr_1 = txtIpAddr1.Text
            Case "txtIpAddr2"
                My.Settings.Ip_Addr_2 = txtIpAddr2.Text
            Case "txtIpAddr3"
                My.Settings.Ip_Addr_3 = txtIpAddr3.Text
            Case "txtIpAddr4"
                My.Settings.Ip_Addr_4 = txtIpAddr4.Text
            Case "txtPort"
                My.Settings.Port = txtPort.Text
            Case "txtInput" '99999   00d040001E9
                My.Settings.Input = txtInput.Text
            Case Else
                My.Settings.Name = txtName.Text
        End Select
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Creates a new TcpClient on each attempt. The radio button chooses between a dotted address
    ''' built from the four boxes and the host name in txtName, and the port text is converted to a
    ''' number implicitly.
    ''' </summary>
    Private Sub btnConnetti_Click(sender As Object, e As EventArgs) Handles btnConnetti.Click
        Dim IPAddr As String

        Client = New TcpClient
        Try
            ' Lets the form repaint before the blocking Connect call.
            Application.DoEvents()

            If rbIPAddress.Checked Then
                IPAddr = txtIpAddr1.Text & "." & txtIpAddr2.Text & "." & txtIpAddr3.Text & "." & txtIpAddr4.Text
                Client.Connect(IPAddr, txtPort.Text)
            Else
                Client.Connect(txtName.Text, txtPort.Text)
            End If

        Catch ex As Exception

            MsgBox("Connection Failed!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Error")

        End Try

        ' A failed Connect closes and clears Client, so the buttons stay as they were.
        If Client.Connected Then
            lblRisposta.Text = String.Empty
            NetStream = Client.GetStream

            btnConnetti.Enabled = False
            btnDisconnetti.Enabled = True

            ' Puts the cycle button and counters in their idle state before enabling sending.
            Call StopCiclo()
            btnSend.Enabled = True
            btnCiclo.Enabled = True
            MsgBox("You are Connected!", MsgBoxStyle.Information, "Info")

        Else
            Client.Close()
            Client = Nothing
        End If

    End Sub

    Private Sub btnDisconnetti_Click(sender As Object, e As EventArgs) Handles btnDisconnetti.Click

        Call Disconnetti()

    End Sub

    ''' <summary>
    ''' The lock matches the one in Polling's Finally, because both threads may close and clear
    ''' Client.
    ''' </summary>
    Private Sub Disconnetti()

        SyncLock Me
            If Not Client Is Nothing Then
                Client.Close()
                Client = Nothing
            End If
        End SyncLock

        ' Clearing the flag also makes a running polling loop end after its current wait.
        If FlgStartCiclo Then
            FlgStartCiclo = False
            Call StopCiclo()
        End If

        btnConnetti.Enabled = True
        btnDisconnetti.Enabled = False
        btnSend.Enabled = False
        btnCiclo.Enabled = False
        lblRisposta.Text = String.Empty
    End Sub


    ''' <summary>
    ''' Works only outside a cycle and with a connected client. The frame is STX, the text, the
    ''' checksum and ETX.
    ''' </summary>
    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click

        If FlgStartCiclo Then Exit Sub
        If Client Is Nothing Then Exit Sub
        If Not Client.Connected Then Exit Sub

        Dim LineCheck As String = txtInput.Text
        Dim Checksum As String

        ' CalcolaCheck returns the byte sum modulo 256 as hex, and this takes its complement to
        ' 256, as two hex digits. For "AB" the sum is 65+66=131, which gives "83", and 256-131=125
        ' is sent as "7D". A sum of 0 modulo 256 is sent as "00".
        Checksum = Hex((256 - Convert.ToInt32(CalcolaCheck(LineCheck), HEXA)) Mod 256).PadLeft(2, "0")

        lblCmd.Text = Chr(STX) & LineCheck & Checksum & Chr(ETX)

        Dim sendBytes As [Byte]() = Encoding.UTF8.GetBytes(Chr(STX) & LineCheck & Checksum & Chr(ETX))

        lblRisposta.Text = String.Empty
        If Not Client Is Nothing Then
            If Not Client.Connected Then Exit Sub
            ' Starts the timing that Timer_Tick completes when an ETX arrives.
            TimeRispIni = Now.Ticks
            FlgTimeRisp = True

            NetStream.Write(sendBytes, 0, sendBytes.Length)
            NetStream.Flush()
        End If
    End Sub

    ''' <summary>
    ''' Reads replies to single sends only. It skips while a cycle runs, because the polling thread
    ''' reads the stream then.
    ''' </summary>
    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick

        If FlgStartCiclo Then Exit Sub
        If Client Is Nothing Then Exit Sub
        If Not Client.Connected Then Exit Sub

        If Client.Available > 0 Then       'Se ci sono byte ricevuti del cliente

            Dim buffer(Client.Available - 1) As Byte
            NetStream.Read(buffer, 0, buffer.Length)

            Dim dataRx As String = Encoding.UTF8.GetString(buffer)
            ' Adds to the label because a reply may arrive over several ticks. The label is
            ' cleared on each send.
            lblRisposta.Text += dataRx
            If lblRisposta.Text.Length > 0 Then
                lblFirstChar.Text = Asc(lblRisposta.Text.Substring(0, 1)).ToString
            End If

            If lblRisposta.Text.Contains(Convert.ToChar(ETX)) Then
                ' Only the first ETX after a send is timed, since the flag is cleared here.
                If FlgTimeRisp Then
                    ' A tick is 100 ns. For example, 2,500,000 ticks is 250 ms.
                    TimeRisp = (Now.Ticks - TimeRispIni) / TimeSpan.TicksPerMillisecond
                    txtTimeSing.Text = TimeRisp.ToString
                    FlgTimeRisp = False
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' A second click only clears the flag. The polling thread and TimerCiclo_Tick finish the stop.
    ''' </summary>
    Private Sub btnCiclo_Click(sender As Object, e As EventArgs) Handles btnCiclo.Click
        If FlgStartCiclo Then
            FlgStartCiclo = False
            Exit Sub
        End If

        FlgStartCiclo = True
        btnCiclo.Text = "Stop Cycle"
        btnCiclo.BackColor = Color.Red
        btnSend.Enabled = False
        lblRisposta.Text = String.Empty
        Call AbilitazioneOggetti(False)

        TimerCiclo.Enabled = True

        If FlgFirstInvio Then
            NumOK = 0
            NumNO = 0
            FlgFirstInvio = False
        End If

        ' Read once per cycle, so changing the field later has no effect. It is also locked by
        ' AbilitazioneOggetti.
        Ritardo = CInt(txtTimerCiclo.Text)
        ' Polling runs on its own thread so that its blocking waits do not freeze the form.
        ThreadTx = New Thread(New ThreadStart(AddressOf Me.Polling))
        ThreadTx.Start()

    End Sub

    ''' <summary>
    ''' Returns the form to its idle state and zeroes the counters and their labels.
    ''' </summary>
    Private Sub StopCiclo()
        FlgFirstInvio = True
        NumOK = 0
        NumNO = 0
        lblOK.Text = "OK : " & NumOK.ToString
        lblNO.Text = "NO : " & NumNO.ToString

        btnCiclo.Text = "Start Cycle"
        btnCiclo.BackColor = Color.Lime
        btnSend.Enabled = True
        TimerCiclo.Interval = 1
        TimerCiclo.Enabled = False
        lblRispostaCiclo.Text = String.Empty
        Call AbilitazioneOggetti(True)
    End Sub

    ''' <summary>
    ''' Each pass builds a frame, writes it, waits up to 10000 ms for ETX, counts the result and
    ''' then sleeps for Ritardo. The loop ends when the client is gone or disconnected, when the
    ''' flag is clear after a poll, or on an exception. Finally closes the client under the shared
    ''' lock.
    ''' </summary>
    Public Sub Polling()

        Try

            While True

                If Client Is Nothing Then Exit While
                If Not Client.Connected Then Exit Sub

                Dim InvioCiclo As String = String.Empty
                Dim sendPollCiclo As [Byte]()

                ' With "99999" a fixed frame is sent. Otherwise the number is turned to hex,
                ' padded to four digits and followed by "01". For example, "1024" gives "400",
                ' then "0400", then the body "00d040001". Its character sum is 489, which mod 256
                ' is 233, appended as "E9". This is the plain sum, not the complement used by
                ' btnSend.
                If txtDataCiclo.Text = "99999" Then
                    InvioCiclo = "0100READ23"
                    InvioCiclo = Convert.ToChar(STX) & InvioCiclo & Convert.ToChar(ETX)
                Else
                    InvioCiclo = "00d" & Hex(txtDataCiclo.Text).PadLeft(4, "0") & "01"
                    InvioCiclo = Convert.ToChar(STX) & InvioCiclo & CalcolaCheck(InvioCiclo) & Convert.ToChar(ETX)
                End If
                ' Checked again because Disconnetti on the UI thread may clear Client at any
                ' moment.
                If Client Is Nothing Then Exit While
                If Not Client.Connected Then Exit Sub

                sendPollCiclo = Encoding.ASCII.GetBytes(InvioCiclo)
                TimeRispIni = Now.Ticks
                Risposta = String.Empty

                NetStream.Write(sendPollCiclo, 0, sendPollCiclo.Length)
                NetStream.Flush()
                NetStream.WriteTimeout = 5000

                ' Returns the text received so far once ETX is seen or the time runs out. If the
                ' cycle was stopped, it returns the exception text "STOP".
                Risposta = AttesaStringaRemoto(Convert.ToChar(ETX), True, 10000)

                ' In fixed mode a reply passes only if it starts with character code 6. Otherwise
                ' any ETX passes. The empty branches fall through to the success count.
                If (txtDataCiclo.Text = "99999") AndAlso (Risposta.StartsWith(Convert.ToChar(6))) Then

                ElseIf (txtDataCiclo.Text <> "99999") AndAlso (Risposta.Contains(Convert.ToChar(ETX))) Then

                Else
                    GoTo NO
                End If
                NumOK += 1
                TimeRisp = (Now.Ticks - TimeRispIni) / TimeSpan.TicksPerMillisecond
                FlgTimeRisp = True
                ' The labels replace structured branching: success jumps past the failure count to
                ' GOOD, and failure lands on NO.
                GoTo GOOD
NO:
                NumNO += 1
                TimeRisp = -1
                FlgTimeRisp = True
GOOD:
                ' Checked before sleeping so that a stop ends the thread without waiting a further
                ' Ritardo.
                If FlgStartCiclo = False Then Exit Sub

                Thread.Sleep(Ritardo)
            End While

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            ' Closing here means that any exit from the loop leaves the form disconnected.
            SyncLock Me
                If Not Client Is Nothing Then
                    Client.Close()
                    Client = Nothing
                End If
            End SyncLock

        End Try

    End Sub


    ''' <summary>
    ''' The UI side of a cycle: it copies the shared results into labels on each tick. Once the flag
    ''' is clear, it completes the stop by resetting the form and disconnecting.
    ''' </summary>
    Private Sub TimerCiclo_Tick(sender As Object, e As EventArgs) Handles TimerCiclo.Tick

        If FlgTimeRisp Then
            txtTimeRisp.Text = TimeRisp.ToString
            ' The length check guards Substring(1, 4). That substring skips the first character
            ' and parses four hex digits, so "0400" shows 1024. A reply that is not hex there
            ' leaves the value shown.
            Dim ValoreTest As Integer
            If Risposta.Length >= 5 Then

                If txtDataCiclo.Text = "99999" Then
                    ' In fixed mode it shows the code of the first reply character instead of a
                    ' parsed value.
                    lblTestVal.Text = Asc(Risposta.Substring(0, 1)).ToString
                ElseIf Integer.TryParse(Risposta.Substring(1, 4), Globalization.NumberStyles.AllowHexSpecifier, Nothing, ValoreTest) Then
                    lblTestVal.Text = ValoreTest.ToString
                End If

            End If
            FlgTimeRisp = False
        End If
        lblRispostaCiclo.Text = Risposta
        lblOK.Text = "OK : " & NumOK.ToString
        lblNO.Text = "NO : " & NumNO.ToString
        ' The stop requested by btnCiclo completes here.
        If FlgStartCiclo = False Then
            Call StopCiclo()
            Call Disconnetti()
        End If

    End Sub

    ''' <summary>
    ''' Returns the sum of character codes modulo 256 as two uppercase hex digits. Empty input
    ''' returns "00".
    ''' </summary>
    Function CalcolaCheck(ByVal LineCheck As String) As String

        Dim checksum As Integer

        For i As Integer = 0 To LineCheck.Length - 1
            ' Asc gives the character code, so "0" adds 48 and "d" adds 100.
            checksum += Asc(LineCheck.Substring(i, 1))
        Next
        checksum = checksum Mod 256

        Return Convert.ToString(checksum, HEXA).PadLeft(2, "0").ToUpper

    End Function

    ''' <summary>
    ''' Loops until CheckRisp appears in the text received or TimeOutAttesa milliseconds pass. Bytes
    ''' are read one at a time while data is available, and Risposta is updated as it goes so
    ''' partial replies can be shown. Clearing FlgStartCiclo raises an exception that is caught
    ''' below.
    ''' </summary>
    Function AttesaStringaRemoto(ByVal CheckRisp As String, ByVal FlgMessage As Boolean, ByVal TimeOutAttesa As Integer) As String
        Dim TimeAttesaIni As Long
        AttesaStringaRemoto = String.Empty
        Dim C As Integer
        TimeAttesaIni = Now.Ticks
        NetStream.ReadTimeout = 10000
        Try


            Do
                If NetStream.DataAvailable Then
                    While NetStream.DataAvailable
                        C = NetStream.ReadByte
                        ' Each byte becomes one character with the same code.
                        AttesaStringaRemoto += Convert.ToChar(C)
                        Risposta = AttesaStringaRemoto
                    End While

                End If

                If FlgStartCiclo = False Then
                    Throw New ApplicationException("STOP")
                End If

            Loop While ((Now.Ticks - TimeAttesaIni) < (TimeOutAttesa * TimeSpan.TicksPerMillisecond)) AndAlso Not AttesaStringaRemoto.Contains(CheckRisp)

        Catch ex As Exception
            ' With FlgMessage False the caller gets the text read before the exception. With True
            ' it gets the exception message.
            If FlgMessage Then AttesaStringaRemoto = ex.Message
        End Try

    End Function


    ''' <summary>
    ''' Compares two fixed files line by line and reports each differing line number with both
    ''' texts. It reports equality only if no line differed and both files ended together. If one
    ''' file is longer, no message is shown for that.
    ''' </summary>
    Private Sub btnConfrontaFile_Click(sender As Object, e As EventArgs) Handles btnConfrontaFile.Click
        Dim srOK, srNO As StreamReader
        Dim fileOK, fileNO As String
        Dim LineOK, LineNO As String
        Dim FlgDiverso As Boolean = False
        srOK = Nothing
        srNO = Nothing
        fileOK = "C:\Tmp\OK.c"
        fileNO = "C:\Tmp\NO.c"
        LineOK = String.Empty
        LineNO = String.Empty
        Try
            Dim intNumLines As Integer = 0
            'Chk existing of FILE 1
            If Not IO.File.Exists(fileOK) Then
                MessageBox.Show("FILE 1 NOT EXIST !!", "FILE DOES NOT EXIST", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            'Chk existing of FILE 2
            If Not IO.File.Exists(fileNO) Then
                MessageBox.Show("FILE 2 NOT EXIST !!", "FILE DOES NOT EXIST", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Both files are read with the system's default encoding.
            srOK = New StreamReader(fileOK, System.Text.Encoding.Default)
            srNO = New StreamReader(fileNO, System.Text.Encoding.Default)

            ' Lines are compared up to the end of the shorter file, and the files are equal only
            ' when both end there.
            While Not srOK.EndOfStream AndAlso Not srNO.EndOfStream
                LineOK = srOK.ReadLine
                LineNO = srNO.ReadLine
                intNumLines += 1
                If Not LineOK = LineNO Then FlgDiverso = True : MessageBox.Show("DIFFERENT ROW : " & vbNewLine & "Row = " & intNumLines.ToString & vbNewLine & "File 1 = " & LineOK & vbNewLine & "File 2 = " & LineNO, "DIFFERENT FILES", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End While

            If Not FlgDiverso AndAlso srOK.EndOfStream AndAlso srNO.EndOfStream Then MessageBox.Show("FILES ARE EQUAL !!", "IDENTICAL FILE", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Also runs after the early Exit Sub calls, when the readers are still Nothing.
            If Not srOK Is Nothing Then srOK.Close()
            If Not srNO Is Nothing Then srNO.Close()

        End Try

    End Sub


End Class
