<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClient
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla in Editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.btnConnetti = New System.Windows.Forms.Button()
        Me.txtIpAddr1 = New System.Windows.Forms.TextBox()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.btnDisconnetti = New System.Windows.Forms.Button()
        Me.lblSTX = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblRisp = New System.Windows.Forms.Label()
        Me.lblSend = New System.Windows.Forms.Label()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtIpAddr2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtIpAddr3 = New System.Windows.Forms.TextBox()
        Me.txtIpAddr4 = New System.Windows.Forms.TextBox()
        Me.lblRisposta = New System.Windows.Forms.Label()
        Me.btnCiclo = New System.Windows.Forms.Button()
        Me.GroupBoxParametri = New System.Windows.Forms.GroupBox()
        Me.rbName = New System.Windows.Forms.RadioButton()
        Me.rbIPAddress = New System.Windows.Forms.RadioButton()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pbLogo = New System.Windows.Forms.PictureBox()
        Me.btnConfrontaFile = New System.Windows.Forms.Button()
        Me.GroupBoxInvioSingolo = New System.Windows.Forms.GroupBox()
        Me.lblFirstChar = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtTimeSing = New System.Windows.Forms.TextBox()
        Me.GroupBoxCiclo = New System.Windows.Forms.GroupBox()
        Me.lblTestVal = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtTimeRisp = New System.Windows.Forms.TextBox()
        Me.lblTimeRisp = New System.Windows.Forms.Label()
        Me.txtTimerCiclo = New System.Windows.Forms.TextBox()
        Me.lblmsec = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblDATACiclo = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtDataCiclo = New System.Windows.Forms.TextBox()
        Me.lblRispostaCiclo = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblRispCiclo = New System.Windows.Forms.Label()
        Me.lblNO = New System.Windows.Forms.Label()
        Me.lblOK = New System.Windows.Forms.Label()
        Me.TimerCiclo = New System.Windows.Forms.Timer(Me.components)
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnServer = New System.Windows.Forms.Button()
        Me.lblCmd = New System.Windows.Forms.Label()
        Me.GroupBoxParametri.SuspendLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxInvioSingolo.SuspendLayout()
        Me.GroupBoxCiclo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnConnetti
        '
        Me.btnConnetti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnetti.Image = CType(resources.GetObject("btnConnetti.Image"), System.Drawing.Image)
        Me.btnConnetti.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnConnetti.Location = New System.Drawing.Point(283, 379)
        Me.btnConnetti.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnConnetti.Name = "btnConnetti"
        Me.btnConnetti.Size = New System.Drawing.Size(99, 53)
        Me.btnConnetti.TabIndex = 5
        Me.btnConnetti.Text = "Connect"
        Me.btnConnetti.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnConnetti.UseVisualStyleBackColor = True
        '
        'txtIpAddr1
        '
        Me.txtIpAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIpAddr1.Location = New System.Drawing.Point(117, 18)
        Me.txtIpAddr1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtIpAddr1.MaxLength = 3
        Me.txtIpAddr1.Name = "txtIpAddr1"
        Me.txtIpAddr1.Size = New System.Drawing.Size(44, 20)
        Me.txtIpAddr1.TabIndex = 2
        Me.txtIpAddr1.Text = "192"
        Me.txtIpAddr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPort
        '
        Me.txtPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort.Location = New System.Drawing.Point(117, 69)
        Me.txtPort.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtPort.MaxLength = 5
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(206, 20)
        Me.txtPort.TabIndex = 14
        Me.txtPort.Text = "80"
        Me.txtPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnSend
        '
        Me.btnSend.Enabled = False
        Me.btnSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSend.Image = CType(resources.GetObject("btnSend.Image"), System.Drawing.Image)
        Me.btnSend.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSend.Location = New System.Drawing.Point(332, 18)
        Me.btnSend.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(99, 70)
        Me.btnSend.TabIndex = 15
        Me.btnSend.Text = "Transmit [F1]"
        Me.btnSend.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'Timer
        '
        Me.Timer.Enabled = True
        Me.Timer.Interval = 1
        '
        'txtInput
        '
        Me.txtInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput.Location = New System.Drawing.Point(139, 22)
        Me.txtInput.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtInput.MaxLength = 60
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(329, 20)
        Me.txtInput.TabIndex = 3
        Me.txtInput.Text = "00d040001E9"
        Me.txtInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnDisconnetti
        '
        Me.btnDisconnetti.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDisconnetti.Enabled = False
        Me.btnDisconnetti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDisconnetti.Image = CType(resources.GetObject("btnDisconnetti.Image"), System.Drawing.Image)
        Me.btnDisconnetti.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDisconnetti.Location = New System.Drawing.Point(176, 379)
        Me.btnDisconnetti.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnDisconnetti.Name = "btnDisconnetti"
        Me.btnDisconnetti.Size = New System.Drawing.Size(99, 53)
        Me.btnDisconnetti.TabIndex = 4
        Me.btnDisconnetti.Text = "Disconnect"
        Me.btnDisconnetti.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDisconnetti.UseVisualStyleBackColor = True
        '
        'lblSTX
        '
        Me.lblSTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTX.Location = New System.Drawing.Point(98, 22)
        Me.lblSTX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSTX.Name = "lblSTX"
        Me.lblSTX.Size = New System.Drawing.Size(37, 20)
        Me.lblSTX.TabIndex = 2
        Me.lblSTX.Text = "STX"
        Me.lblSTX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(492, 23)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "ETX"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRisp
        '
        Me.lblRisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRisp.ForeColor = System.Drawing.Color.White
        Me.lblRisp.Location = New System.Drawing.Point(11, 47)
        Me.lblRisp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRisp.Name = "lblRisp"
        Me.lblRisp.Size = New System.Drawing.Size(63, 21)
        Me.lblRisp.TabIndex = 5
        Me.lblRisp.Text = "Answer"
        Me.lblRisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSend
        '
        Me.lblSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSend.ForeColor = System.Drawing.Color.White
        Me.lblSend.Location = New System.Drawing.Point(11, 22)
        Me.lblSend.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSend.Name = "lblSend"
        Me.lblSend.Size = New System.Drawing.Size(63, 21)
        Me.lblSend.TabIndex = 0
        Me.lblSend.Text = "Transmit"
        Me.lblSend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPort
        '
        Me.lblPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.ForeColor = System.Drawing.Color.White
        Me.lblPort.Location = New System.Drawing.Point(13, 69)
        Me.lblPort.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(80, 21)
        Me.lblPort.TabIndex = 12
        Me.lblPort.Text = "Port"
        Me.lblPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(161, 18)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 21)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Corbel", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(97, 18)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 21)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = ":"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Corbel", 8.25!)
        Me.Label5.Location = New System.Drawing.Point(97, 68)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 21)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = ":"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Corbel", 8.25!)
        Me.Label7.Location = New System.Drawing.Point(78, 22)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 21)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = ":"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Corbel", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(78, 47)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 21)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = ":"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtIpAddr2
        '
        Me.txtIpAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIpAddr2.Location = New System.Drawing.Point(171, 18)
        Me.txtIpAddr2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtIpAddr2.MaxLength = 3
        Me.txtIpAddr2.Name = "txtIpAddr2"
        Me.txtIpAddr2.Size = New System.Drawing.Size(44, 20)
        Me.txtIpAddr2.TabIndex = 4
        Me.txtIpAddr2.Text = "168"
        Me.txtIpAddr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(215, 18)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(10, 21)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(269, 18)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 21)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtIpAddr3
        '
        Me.txtIpAddr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIpAddr3.Location = New System.Drawing.Point(225, 18)
        Me.txtIpAddr3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtIpAddr3.MaxLength = 3
        Me.txtIpAddr3.Name = "txtIpAddr3"
        Me.txtIpAddr3.Size = New System.Drawing.Size(44, 20)
        Me.txtIpAddr3.TabIndex = 6
        Me.txtIpAddr3.Text = "1"
        Me.txtIpAddr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIpAddr4
        '
        Me.txtIpAddr4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIpAddr4.Location = New System.Drawing.Point(279, 18)
        Me.txtIpAddr4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtIpAddr4.MaxLength = 3
        Me.txtIpAddr4.Name = "txtIpAddr4"
        Me.txtIpAddr4.Size = New System.Drawing.Size(44, 20)
        Me.txtIpAddr4.TabIndex = 8
        Me.txtIpAddr4.Text = "120"
        Me.txtIpAddr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRisposta
        '
        Me.lblRisposta.BackColor = System.Drawing.SystemColors.Window
        Me.lblRisposta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRisposta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRisposta.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRisposta.Location = New System.Drawing.Point(95, 46)
        Me.lblRisposta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRisposta.Name = "lblRisposta"
        Me.lblRisposta.Size = New System.Drawing.Size(434, 21)
        Me.lblRisposta.TabIndex = 7
        Me.lblRisposta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCiclo
        '
        Me.btnCiclo.BackColor = System.Drawing.Color.Lime
        Me.btnCiclo.Enabled = False
        Me.btnCiclo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCiclo.ForeColor = System.Drawing.Color.Black
        Me.btnCiclo.Image = CType(resources.GetObject("btnCiclo.Image"), System.Drawing.Image)
        Me.btnCiclo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCiclo.Location = New System.Drawing.Point(430, 18)
        Me.btnCiclo.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnCiclo.Name = "btnCiclo"
        Me.btnCiclo.Size = New System.Drawing.Size(99, 53)
        Me.btnCiclo.TabIndex = 15
        Me.btnCiclo.Text = "Start Cycle [F2]"
        Me.btnCiclo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCiclo.UseVisualStyleBackColor = False
        '
        'GroupBoxParametri
        '
        Me.GroupBoxParametri.Controls.Add(Me.rbName)
        Me.GroupBoxParametri.Controls.Add(Me.rbIPAddress)
        Me.GroupBoxParametri.Controls.Add(Me.txtName)
        Me.GroupBoxParametri.Controls.Add(Me.Label15)
        Me.GroupBoxParametri.Controls.Add(Me.txtIpAddr1)
        Me.GroupBoxParametri.Controls.Add(Me.txtPort)
        Me.GroupBoxParametri.Controls.Add(Me.lblPort)
        Me.GroupBoxParametri.Controls.Add(Me.btnSend)
        Me.GroupBoxParametri.Controls.Add(Me.txtIpAddr4)
        Me.GroupBoxParametri.Controls.Add(Me.Label6)
        Me.GroupBoxParametri.Controls.Add(Me.txtIpAddr3)
        Me.GroupBoxParametri.Controls.Add(Me.Label4)
        Me.GroupBoxParametri.Controls.Add(Me.Label10)
        Me.GroupBoxParametri.Controls.Add(Me.Label5)
        Me.GroupBoxParametri.Controls.Add(Me.Label9)
        Me.GroupBoxParametri.Controls.Add(Me.txtIpAddr2)
        Me.GroupBoxParametri.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxParametri.ForeColor = System.Drawing.Color.White
        Me.GroupBoxParametri.Location = New System.Drawing.Point(12, 12)
        Me.GroupBoxParametri.Name = "GroupBoxParametri"
        Me.GroupBoxParametri.Size = New System.Drawing.Size(436, 106)
        Me.GroupBoxParametri.TabIndex = 0
        Me.GroupBoxParametri.TabStop = False
        Me.GroupBoxParametri.Text = "Parameters"
        '
        'rbName
        '
        Me.rbName.AutoSize = True
        Me.rbName.ForeColor = System.Drawing.Color.White
        Me.rbName.Location = New System.Drawing.Point(13, 46)
        Me.rbName.Name = "rbName"
        Me.rbName.Size = New System.Drawing.Size(57, 17)
        Me.rbName.TabIndex = 9
        Me.rbName.Text = "Name"
        Me.rbName.UseVisualStyleBackColor = True
        '
        'rbIPAddress
        '
        Me.rbIPAddress.AutoSize = True
        Me.rbIPAddress.Checked = True
        Me.rbIPAddress.ForeColor = System.Drawing.Color.White
        Me.rbIPAddress.Location = New System.Drawing.Point(13, 21)
        Me.rbIPAddress.Name = "rbIPAddress"
        Me.rbIPAddress.Size = New System.Drawing.Size(86, 17)
        Me.rbIPAddress.TabIndex = 0
        Me.rbIPAddress.TabStop = True
        Me.rbIPAddress.Text = "IP Address"
        Me.rbIPAddress.UseVisualStyleBackColor = True
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(117, 44)
        Me.txtName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtName.MaxLength = 40
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(206, 20)
        Me.txtName.TabIndex = 11
        Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Corbel", 8.25!)
        Me.Label15.Location = New System.Drawing.Point(97, 43)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 21)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = ":"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbLogo
        '
        Me.pbLogo.Image = CType(resources.GetObject("pbLogo.Image"), System.Drawing.Image)
        Me.pbLogo.Location = New System.Drawing.Point(454, 30)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(98, 72)
        Me.pbLogo.TabIndex = 21
        Me.pbLogo.TabStop = False
        '
        'btnConfrontaFile
        '
        Me.btnConfrontaFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfrontaFile.ForeColor = System.Drawing.Color.Black
        Me.btnConfrontaFile.Image = CType(resources.GetObject("btnConfrontaFile.Image"), System.Drawing.Image)
        Me.btnConfrontaFile.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnConfrontaFile.Location = New System.Drawing.Point(454, 31)
        Me.btnConfrontaFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnConfrontaFile.Name = "btnConfrontaFile"
        Me.btnConfrontaFile.Size = New System.Drawing.Size(99, 71)
        Me.btnConfrontaFile.TabIndex = 7
        Me.btnConfrontaFile.Text = "Compare File [F5]"
        Me.btnConfrontaFile.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnConfrontaFile.UseVisualStyleBackColor = True
        Me.btnConfrontaFile.Visible = False
        '
        'GroupBoxInvioSingolo
        '
        Me.GroupBoxInvioSingolo.Controls.Add(Me.lblFirstChar)
        Me.GroupBoxInvioSingolo.Controls.Add(Me.Label2)
        Me.GroupBoxInvioSingolo.Controls.Add(Me.Label14)
        Me.GroupBoxInvioSingolo.Controls.Add(Me.txtTimeSing)
        Me.GroupBoxInvioSingolo.Controls.Add(Me.lblSend)
        Me.GroupBoxInvioSingolo.Controls.Add(Me.txtInput)
        Me.GroupBoxInvioSingolo.Controls.Add(Me.lblSTX)
        Me.GroupBoxInvioSingolo.Controls.Add(Me.lblRisposta)
        Me.GroupBoxInvioSingolo.Controls.Add(Me.Label1)
        Me.GroupBoxInvioSingolo.Controls.Add(Me.Label8)
        Me.GroupBoxInvioSingolo.Controls.Add(Me.lblRisp)
        Me.GroupBoxInvioSingolo.Controls.Add(Me.Label7)
        Me.GroupBoxInvioSingolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInvioSingolo.ForeColor = System.Drawing.Color.White
        Me.GroupBoxInvioSingolo.Location = New System.Drawing.Point(12, 124)
        Me.GroupBoxInvioSingolo.Name = "GroupBoxInvioSingolo"
        Me.GroupBoxInvioSingolo.Size = New System.Drawing.Size(541, 109)
        Me.GroupBoxInvioSingolo.TabIndex = 1
        Me.GroupBoxInvioSingolo.TabStop = False
        Me.GroupBoxInvioSingolo.Text = "Single Transmission"
        '
        'lblFirstChar
        '
        Me.lblFirstChar.BackColor = System.Drawing.Color.Gold
        Me.lblFirstChar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstChar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstChar.ForeColor = System.Drawing.Color.Black
        Me.lblFirstChar.Location = New System.Drawing.Point(430, 78)
        Me.lblFirstChar.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFirstChar.Name = "lblFirstChar"
        Me.lblFirstChar.Size = New System.Drawing.Size(99, 21)
        Me.lblFirstChar.TabIndex = 11
        Me.lblFirstChar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(11, 78)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(300, 21)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Time between sending and receiving response [ms]"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Corbel", 8.25!)
        Me.Label14.Location = New System.Drawing.Point(315, 78)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 21)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = ":"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTimeSing
        '
        Me.txtTimeSing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeSing.Location = New System.Drawing.Point(338, 78)
        Me.txtTimeSing.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtTimeSing.MaxLength = 5
        Me.txtTimeSing.Name = "txtTimeSing"
        Me.txtTimeSing.ReadOnly = True
        Me.txtTimeSing.Size = New System.Drawing.Size(88, 20)
        Me.txtTimeSing.TabIndex = 10
        Me.txtTimeSing.Text = "0"
        Me.txtTimeSing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBoxCiclo
        '
        Me.GroupBoxCiclo.Controls.Add(Me.lblTestVal)
        Me.GroupBoxCiclo.Controls.Add(Me.Label12)
        Me.GroupBoxCiclo.Controls.Add(Me.txtTimeRisp)
        Me.GroupBoxCiclo.Controls.Add(Me.lblTimeRisp)
        Me.GroupBoxCiclo.Controls.Add(Me.txtTimerCiclo)
        Me.GroupBoxCiclo.Controls.Add(Me.lblmsec)
        Me.GroupBoxCiclo.Controls.Add(Me.Label11)
        Me.GroupBoxCiclo.Controls.Add(Me.lblDATACiclo)
        Me.GroupBoxCiclo.Controls.Add(Me.Label13)
        Me.GroupBoxCiclo.Controls.Add(Me.txtDataCiclo)
        Me.GroupBoxCiclo.Controls.Add(Me.lblRispostaCiclo)
        Me.GroupBoxCiclo.Controls.Add(Me.Label3)
        Me.GroupBoxCiclo.Controls.Add(Me.lblRispCiclo)
        Me.GroupBoxCiclo.Controls.Add(Me.lblNO)
        Me.GroupBoxCiclo.Controls.Add(Me.lblOK)
        Me.GroupBoxCiclo.Controls.Add(Me.btnCiclo)
        Me.GroupBoxCiclo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCiclo.ForeColor = System.Drawing.Color.White
        Me.GroupBoxCiclo.Location = New System.Drawing.Point(12, 239)
        Me.GroupBoxCiclo.Name = "GroupBoxCiclo"
        Me.GroupBoxCiclo.Size = New System.Drawing.Size(541, 134)
        Me.GroupBoxCiclo.TabIndex = 2
        Me.GroupBoxCiclo.TabStop = False
        Me.GroupBoxCiclo.Text = "Cycle"
        '
        'lblTestVal
        '
        Me.lblTestVal.BackColor = System.Drawing.Color.Aquamarine
        Me.lblTestVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTestVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestVal.ForeColor = System.Drawing.Color.Black
        Me.lblTestVal.Location = New System.Drawing.Point(324, 104)
        Me.lblTestVal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTestVal.Name = "lblTestVal"
        Me.lblTestVal.Size = New System.Drawing.Size(99, 21)
        Me.lblTestVal.TabIndex = 14
        Me.lblTestVal.Text = "00000"
        Me.lblTestVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Corbel", 8.25!)
        Me.Label12.Location = New System.Drawing.Point(349, 77)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 21)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = ":"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTimeRisp
        '
        Me.txtTimeRisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeRisp.Location = New System.Drawing.Point(369, 78)
        Me.txtTimeRisp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtTimeRisp.MaxLength = 5
        Me.txtTimeRisp.Name = "txtTimeRisp"
        Me.txtTimeRisp.ReadOnly = True
        Me.txtTimeRisp.Size = New System.Drawing.Size(160, 20)
        Me.txtTimeRisp.TabIndex = 11
        Me.txtTimeRisp.Text = "0"
        Me.txtTimeRisp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTimeRisp
        '
        Me.lblTimeRisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeRisp.Location = New System.Drawing.Point(11, 77)
        Me.lblTimeRisp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTimeRisp.Name = "lblTimeRisp"
        Me.lblTimeRisp.Size = New System.Drawing.Size(300, 21)
        Me.lblTimeRisp.TabIndex = 9
        Me.lblTimeRisp.Text = "Time between sending and receiving response [ms]"
        Me.lblTimeRisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTimerCiclo
        '
        Me.txtTimerCiclo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimerCiclo.Location = New System.Drawing.Point(369, 18)
        Me.txtTimerCiclo.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtTimerCiclo.MaxLength = 5
        Me.txtTimerCiclo.Name = "txtTimerCiclo"
        Me.txtTimerCiclo.Size = New System.Drawing.Size(57, 20)
        Me.txtTimerCiclo.TabIndex = 5
        Me.txtTimerCiclo.Text = "200"
        Me.txtTimerCiclo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmsec
        '
        Me.lblmsec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmsec.Location = New System.Drawing.Point(271, 18)
        Me.lblmsec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblmsec.Name = "lblmsec"
        Me.lblmsec.Size = New System.Drawing.Size(74, 21)
        Me.lblmsec.TabIndex = 3
        Me.lblmsec.Text = "Time [msec]"
        Me.lblmsec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Corbel", 8.25!)
        Me.Label11.Location = New System.Drawing.Point(349, 18)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 21)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = ":"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDATACiclo
        '
        Me.lblDATACiclo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDATACiclo.Location = New System.Drawing.Point(11, 18)
        Me.lblDATACiclo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDATACiclo.Name = "lblDATACiclo"
        Me.lblDATACiclo.Size = New System.Drawing.Size(63, 21)
        Me.lblDATACiclo.TabIndex = 0
        Me.lblDATACiclo.Text = "DATA"
        Me.lblDATACiclo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Corbel", 8.25!)
        Me.Label13.Location = New System.Drawing.Point(78, 18)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 21)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = ":"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDataCiclo
        '
        Me.txtDataCiclo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataCiclo.Location = New System.Drawing.Point(95, 18)
        Me.txtDataCiclo.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtDataCiclo.MaxLength = 5
        Me.txtDataCiclo.Name = "txtDataCiclo"
        Me.txtDataCiclo.Size = New System.Drawing.Size(57, 20)
        Me.txtDataCiclo.TabIndex = 2
        Me.txtDataCiclo.Text = "1024"
        Me.txtDataCiclo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRispostaCiclo
        '
        Me.lblRispostaCiclo.BackColor = System.Drawing.SystemColors.Window
        Me.lblRispostaCiclo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRispostaCiclo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRispostaCiclo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRispostaCiclo.Location = New System.Drawing.Point(95, 43)
        Me.lblRispostaCiclo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRispostaCiclo.Name = "lblRispostaCiclo"
        Me.lblRispostaCiclo.Size = New System.Drawing.Size(331, 21)
        Me.lblRispostaCiclo.TabIndex = 7
        Me.lblRispostaCiclo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Corbel", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(78, 45)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 21)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = ":"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRispCiclo
        '
        Me.lblRispCiclo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRispCiclo.Location = New System.Drawing.Point(11, 43)
        Me.lblRispCiclo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRispCiclo.Name = "lblRispCiclo"
        Me.lblRispCiclo.Size = New System.Drawing.Size(63, 21)
        Me.lblRispCiclo.TabIndex = 6
        Me.lblRispCiclo.Text = "Answer"
        Me.lblRispCiclo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNO
        '
        Me.lblNO.BackColor = System.Drawing.Color.Red
        Me.lblNO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNO.ForeColor = System.Drawing.Color.Black
        Me.lblNO.Location = New System.Drawing.Point(221, 104)
        Me.lblNO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNO.Name = "lblNO"
        Me.lblNO.Size = New System.Drawing.Size(99, 21)
        Me.lblNO.TabIndex = 13
        Me.lblNO.Text = "NO = 00000"
        Me.lblNO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOK
        '
        Me.lblOK.BackColor = System.Drawing.Color.Lime
        Me.lblOK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOK.ForeColor = System.Drawing.Color.Black
        Me.lblOK.Location = New System.Drawing.Point(118, 104)
        Me.lblOK.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblOK.Name = "lblOK"
        Me.lblOK.Size = New System.Drawing.Size(99, 21)
        Me.lblOK.TabIndex = 12
        Me.lblOK.Text = "OK = 00000"
        Me.lblOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TimerCiclo
        '
        Me.TimerCiclo.Interval = 1
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.Location = New System.Drawing.Point(390, 379)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(99, 53)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close [F3]"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnServer
        '
        Me.btnServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnServer.Image = CType(resources.GetObject("btnServer.Image"), System.Drawing.Image)
        Me.btnServer.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnServer.Location = New System.Drawing.Point(69, 379)
        Me.btnServer.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnServer.Name = "btnServer"
        Me.btnServer.Size = New System.Drawing.Size(99, 53)
        Me.btnServer.TabIndex = 3
        Me.btnServer.Text = "Tcp Server [F4]"
        Me.btnServer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnServer.UseVisualStyleBackColor = True
        '
        'lblCmd
        '
        Me.lblCmd.BackColor = System.Drawing.Color.Orange
        Me.lblCmd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCmd.ForeColor = System.Drawing.Color.Black
        Me.lblCmd.Location = New System.Drawing.Point(69, 435)
        Me.lblCmd.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCmd.Name = "lblCmd"
        Me.lblCmd.Size = New System.Drawing.Size(420, 21)
        Me.lblCmd.TabIndex = 16
        Me.lblCmd.Text = "..."
        Me.lblCmd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmClient
        '
        Me.AcceptButton = Me.btnConnetti
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MidnightBlue
        Me.CancelButton = Me.btnDisconnetti
        Me.ClientSize = New System.Drawing.Size(559, 462)
        Me.Controls.Add(Me.lblCmd)
        Me.Controls.Add(Me.GroupBoxCiclo)
        Me.Controls.Add(Me.btnServer)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBoxParametri)
        Me.Controls.Add(Me.btnDisconnetti)
        Me.Controls.Add(Me.btnConnetti)
        Me.Controls.Add(Me.pbLogo)
        Me.Controls.Add(Me.btnConfrontaFile)
        Me.Controls.Add(Me.GroupBoxInvioSingolo)
        Me.Font = New System.Drawing.Font("Nina", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.Name = "frmClient"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TCP Client : Version 2.4 - 19 / 06 / 2020"
        Me.GroupBoxParametri.ResumeLayout(False)
        Me.GroupBoxParametri.PerformLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxInvioSingolo.ResumeLayout(False)
        Me.GroupBoxInvioSingolo.PerformLayout()
        Me.GroupBoxCiclo.ResumeLayout(False)
        Me.GroupBoxCiclo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnConnetti As System.Windows.Forms.Button
    Friend WithEvents txtIpAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents btnDisconnetti As System.Windows.Forms.Button
    Friend WithEvents lblSTX As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblRisp As System.Windows.Forms.Label
    Friend WithEvents lblSend As System.Windows.Forms.Label
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtIpAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtIpAddr3 As System.Windows.Forms.TextBox
    Friend WithEvents txtIpAddr4 As System.Windows.Forms.TextBox
    Friend WithEvents lblRisposta As System.Windows.Forms.Label
    Friend WithEvents btnCiclo As System.Windows.Forms.Button
    Friend WithEvents GroupBoxParametri As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxInvioSingolo As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxCiclo As System.Windows.Forms.GroupBox
    Friend WithEvents lblOK As System.Windows.Forms.Label
    Friend WithEvents lblDATACiclo As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtDataCiclo As System.Windows.Forms.TextBox
    Friend WithEvents lblRispostaCiclo As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblRispCiclo As System.Windows.Forms.Label
    Friend WithEvents lblNO As System.Windows.Forms.Label
    Friend WithEvents txtTimerCiclo As System.Windows.Forms.TextBox
    Friend WithEvents lblmsec As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TimerCiclo As System.Windows.Forms.Timer
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtTimeRisp As System.Windows.Forms.TextBox
    Friend WithEvents lblTimeRisp As System.Windows.Forms.Label
    Friend WithEvents txtTimeSing As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnConfrontaFile As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents rbName As System.Windows.Forms.RadioButton
    Friend WithEvents rbIPAddress As System.Windows.Forms.RadioButton
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblTestVal As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents btnServer As System.Windows.Forms.Button
    Friend WithEvents lblFirstChar As System.Windows.Forms.Label
    Friend WithEvents lblCmd As System.Windows.Forms.Label

End Class
