Imports System.IO
Imports System.Net.Sockets

Public Class ClientTests
    Inherits Aiuto

    Private Const STX As String = ChrW(2)
    Private Const ETX As String = ChrW(3)

    <Fact>
    Public Sub ChangedBoxIsSavedAndNextStartShowsTheSavedSettings()
        Dim frm = Apri(Of frmClient)()
        Dim intervallo = frm.txtTimerCiclo.Text
        Assert.Equal("200", intervallo)
        frm.txtPort.Text = "4321"
        frm.Close()

        Dim nuovo = Apri(Of frmClient)()
        Assert.Equal("4321", nuovo.txtPort.Text)
        Assert.Equal(intervallo, nuovo.txtTimerCiclo.Text)
    End Sub

    <Fact>
    Public Sub NumericBoxesTakeOnlyDigitsAndEmptyBecomesZero()
        Dim frm = Apri(Of frmClient)()
        Dim lettera As New KeyEventArgs(Keys.A)
        Dim cifra As New KeyEventArgs(Keys.D5)
        Solleva(frm.txtPort, "OnKeyDown", lettera)
        Solleva(frm.txtPort, "OnKeyDown", cifra)
        Assert.True(lettera.SuppressKeyPress)
        Assert.False(cifra.SuppressKeyPress)

        frm.txtPort.Text = String.Empty
        ' Losing focus with an empty box is expected to write 0 back.
        Solleva(frm.txtPort, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("0", frm.txtPort.Text)
    End Sub

    <Fact>
    Public Sub ConnectEnablesSendingAndDisconnectTurnsItBack()
        Dim frm = Apri(Of frmClient)()
        Dim peer = Connetti(frm)
        ' The successful connection shows a box captioned Info, which the helper closed and
        ' recorded.
        Assert.Contains("Info", Titoli)
        Assert.True(frm.btnSend.Enabled AndAlso frm.btnCiclo.Enabled AndAlso frm.btnDisconnetti.Enabled)
        Assert.False(frm.btnConnetti.Enabled)

        frm.btnDisconnetti.PerformClick()
        Assert.False(frm.btnSend.Enabled OrElse frm.btnCiclo.Enabled OrElse frm.btnDisconnetti.Enabled)
        Assert.True(frm.btnConnetti.Enabled)
        ' Read returning 0 means the client closed its end of the socket.
        Assert.Equal(0, peer.Read(New Byte(0) {}, 0, 1))

        ' By name instead of address.
        frm.rbName.Checked = True
        frm.txtName.Text = "127.0.0.1"
        ' The returned stream is not used; the second connection only has to succeed through the
        ' same listener.
        Connetti(frm)
        Assert.True(frm.btnDisconnetti.Enabled)
    End Sub

    <Fact>
    Public Sub ConnectWhereNothingListensFails()
        Dim frm = Apri(Of frmClient)()
        ' Nothing listens on a port that was just freed, so the connect fails with a box captioned
        ' Error and the buttons stay in their disconnected state.
        Connetti(frm, PortaLibera())
        Assert.Contains("Error", Titoli)
        Assert.True(frm.btnConnetti.Enabled)
        Assert.False(frm.btnSend.Enabled)
    End Sub

    <Fact>
    Public Sub TransmitSendsFrameWithChecksumAndShowsTheAnswer()
        Dim frm = Apri(Of frmClient)()
        Dim peer = Connetti(frm)
        frm.txtInput.Text = "00d040001E9"
        ' Emptied so the later IsNumeric check proves the box is filled once the answer arrives.
        frm.txtTimeSing.Text = String.Empty
        frm.btnSend.PerformClick()
        ' Transmit appends the two's complement of the byte sum mod 256: "00d040001E9" sums to
        ' 615, 615 mod 256 is 103, and 256 - 103 = 153, which is hex 99.
        Assert.Equal(STX & "00d040001E999" & ETX, Leggi(peer))

        ' The checksum is always two hex digits: complement below 16, sum 0, single character.
        For Each invio In {"}}", "~~" & ChrW(4), "A"}
            frm.txtInput.Text = invio
            frm.btnSend.PerformClick()
        Next
        ' "}}" sums to 250, giving complement 6, padded to 06; "~~" plus 4 sums to 256, so the
        ' result is 0, written 00; "A" is 65, giving complement 191, which is BF.
        Assert.Equal(STX & "}}06" & ETX, Leggi(peer))
        Assert.Equal(STX & "~~" & ChrW(4) & "00" & ETX, Leggi(peer))
        Assert.Equal(STX & "ABF" & ETX, Leggi(peer))

        Scrivi(peer, STX & "OK" & ETX)
        Assert.True(Attendi(Function() frm.lblRisposta.Text = STX & "OK" & ETX))
        Assert.True(Attendi(Function() IsNumeric(frm.txtTimeSing.Text)))
    End Sub

    <Fact>
    Public Sub CycleCountsAnswersWithEtxAndStopDisconnects()
        Dim frm = Apri(Of frmClient)()
        Dim peer = Connetti(frm)
        frm.txtDataCiclo.Text = "1024"
        frm.btnCiclo.PerformClick()
        Dim frame = Leggi(peer)
        ' Data 1024 sends the default command, whose E9 is the plain sum of "00d040001" as
        ' CalcolaCheck computes it; echoing that frame back counts as an answer.
        Assert.Equal(STX & "00d040001E9" & ETX, frame)
        Scrivi(peer, frame)
        Assert.True(Attendi(Function() frm.lblOK.Text = "OK : 1"))
        Assert.True(Attendi(Function() frm.lblTestVal.Text = "208"))

        ' An answer that is not hex after the first character still counts and keeps the value.
        Leggi(peer)
        Scrivi(peer, STX & "HELLO" & ETX)
        Assert.True(Attendi(Function() frm.lblOK.Text = "OK : 2" AndAlso frm.lblRispostaCiclo.Text = STX & "HELLO" & ETX))
        Assert.Equal("208", frm.lblTestVal.Text)

        ' A second click stops the cycle and is expected to disconnect as well, ending ThreadTx
        ' and enabling Connect again.
        frm.btnCiclo.PerformClick()
        Assert.True(Attendi(Function() frm.btnConnetti.Enabled AndAlso Not frm.ThreadTx.IsAlive))
        Assert.False(frm.btnDisconnetti.Enabled)
        Assert.Equal("Start Cycle", frm.btnCiclo.Text)
    End Sub

    <Fact>
    Public Sub CycleWithData99999SendsReadAndWantsAckFirst()
        Dim frm = Apri(Of frmClient)()
        Dim peer = Connetti(frm)
        frm.txtDataCiclo.Text = "99999"
        frm.btnCiclo.PerformClick()
        ' "0100READ" sums to 477, which is 221 mod 256; 256 - 221 = 35, which is hex 23.
        Assert.Equal(STX & "0100READ23" & ETX, Leggi(peer))
        ' An answer starting with ACK (6) counts as OK; the next one, starting with NAK (21),
        ' counts as NO and leaves the OK count alone.
        Scrivi(peer, ChrW(6) & "0001" & ETX)
        Assert.True(Attendi(Function() frm.lblOK.Text = "OK : 1"))

        Leggi(peer)
        Scrivi(peer, ChrW(21) & "0001" & ETX)
        Assert.True(Attendi(Function() frm.lblNO.Text = "NO : 1"))
        Assert.Equal("OK : 1", frm.lblOK.Text)
        frm.btnCiclo.PerformClick()
        Assert.True(Attendi(Function() frm.btnConnetti.Enabled AndAlso Not frm.ThreadTx.IsAlive))
    End Sub

    <Fact>
    Public Sub DisconnectDuringCycleLeavesTransmitWorking()
        Dim frm = Apri(Of frmClient)()
        Dim peer = Connetti(frm)
        frm.txtDataCiclo.Text = "1024"
        frm.btnCiclo.PerformClick()
        Leggi(peer)
        ' Gives the cycle time to be waiting for an answer when the disconnect arrives.
        Threading.Thread.Sleep(100)
        frm.btnDisconnetti.PerformClick()
        Assert.True(Attendi(Function() Not frm.ThreadTx.IsAlive))
        ' Only the Info box from the connection was shown, so stopping mid-cycle raised no error
        ' box.
        Assert.Equal({"Info"}, Titoli)

        peer = Connetti(frm)
        frm.txtInput.Text = "00d040001E9"
        frm.btnSend.PerformClick()
        Assert.Equal(STX & "00d040001E999" & ETX, Leggi(peer))
    End Sub

    <Fact>
    Public Sub CalcolaCheckIsTheByteSumModulo256InTwoHexDigits()
        Dim frm = Apri(Of frmClient)()
        ' CalcolaCheck gives the plain sum, not its complement: 489 mod 256 = 233, E9; 126 + 126 +
        ' 6 = 258 wraps to 2, written 02; an empty string gives 00.
        Assert.Equal("E9", frm.CalcolaCheck("00d040001"))
        Assert.Equal("02", frm.CalcolaCheck("~~" & ChrW(6)))
        Assert.Equal("41", frm.CalcolaCheck("A"))
        Assert.Equal("00", frm.CalcolaCheck(String.Empty))
    End Sub

    <Fact>
    Public Sub TcpServerKeyDisconnectsAndOpensTheServerDialog()
        Dim frm = Apri(Of frmClient)()
        Dim peer = Connetti(frm)
        ' F4 is expected to drop the connection, as the 0-byte read shows, and to open a form
        ' captioned Tcp Server.
        Solleva(frm, "OnKeyDown", New KeyEventArgs(Keys.F4))
        Assert.Contains("Tcp Server", Titoli)
        Assert.True(frm.btnConnetti.Enabled)
        Assert.Equal(0, peer.Read(New Byte(0) {}, 0, 1))
    End Sub

    <Fact>
    Public Sub CompareFileReportsEqualDifferentAndMissingFiles()
        Dim cartella = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(cartella)
        ' A fresh temporary folder becomes the current directory before the form opens, while the
        ' compared files are written under C:\Tmp.
        Directory.SetCurrentDirectory(cartella)
        Dim frm = Apri(Of frmClient)()
        File.WriteAllText("C:\Tmp\OK.c", "a" & vbLf & "b" & vbLf & "c" & vbLf)
        File.WriteAllText("C:\Tmp\NO.c", "a" & vbLf & "b" & vbLf & "c" & vbLf)
        ' With Shift held, F5 must show nothing; plain F5 compares OK.c with NO.c and reports the
        ' result through the message box caption.
        Solleva(frm, "OnKeyDown", New KeyEventArgs(Keys.F5 Or Keys.Shift))
        Assert.Empty(Titoli)
        Solleva(frm, "OnKeyDown", New KeyEventArgs(Keys.F5))
        Assert.Equal({"IDENTICAL FILE"}, Titoli)

        ' Cleared so each check sees only the box raised by its own key press.
        Titoli.Clear()
        File.WriteAllText("C:\Tmp\NO.c", "a" & vbLf & "X" & vbLf & "c" & vbLf)
        Solleva(frm, "OnKeyDown", New KeyEventArgs(Keys.F5))
        Assert.Equal({"DIFFERENT FILES"}, Titoli)

        Titoli.Clear()
        ' With OK.c gone, the comparison reports a missing file rather than a difference.
        File.Delete("C:\Tmp\OK.c")
        Solleva(frm, "OnKeyDown", New KeyEventArgs(Keys.F5))
        Assert.Equal({"FILE DOES NOT EXIST"}, Titoli)
    End Sub

End Class
