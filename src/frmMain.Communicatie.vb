' Runs a serial session with a siren and shows the result on the main form. A periodic tick starts
' each session. TransmitSerial acts on the current nCommStatus state, and ReceiveSerial moves that
' state on for each character it receives. In order, the PC arms the link, sends a sync text,
' receives table 1 (measurements and event log) and table 2 (current settings), then sends a
' parameter frame, and the siren confirms each step with an ACK or NACK character. Received frames
' fill serRxBuf and the outgoing frame is built in serTxBuf; InstelSirene holds the settings to
' send and IngesteldSirene holds what the siren reports.
Imports System.Text

Partial Public Class frmMain

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Requests the checked installer tests and sizes the progress bar as minutes * 2 + 7 steps,
    ''' which the tick handler counts down. Each checked test rewrites the maximum. A 3-minute sound
    ''' test gives 13. A checked Siemens measurement then sets the minutes to 4, giving 15. A tamper
    ''' test raises the minutes only if its own time is larger, so a tamper time of 6 after the
    ''' Siemens measurement gives 19.
    ''' </summary>
    Private Sub btnInstallateurtesten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstallateurtesten.Click
        Dim minutenwaarde As Integer
        ' Set before sending, so SetTxTable clears the test requests after it sends a frame while
        ' this flag is up.
        bSendParSirene = True
        sendParSirene()
        SendInstallateurstesten()
        If chkGeluidsTest.Checked Then
            minutenwaarde = UpDownGeluidtesttijd.Value
            ToolStripProgressBarCom.Maximum = minutenwaarde * 2 + 7
            ToolStripProgressBarCom.Value = ToolStripProgressBarCom.Maximum
            ToolStripProgressBarCom.Visible = True
            ' While this is set, the tick handler shows the testing text instead of a connection
            ' error.
            bToolStripCounterDown = True
        End If
        If chkSiemensMeting.Checked Then
            minutenwaarde = 4
            ToolStripProgressBarCom.Maximum = minutenwaarde * 2 + 7
            ToolStripProgressBarCom.Value = ToolStripProgressBarCom.Maximum
            ToolStripProgressBarCom.Visible = True
            bToolStripCounterDown = True
        End If
        If chkTampertest.Checked Then
            If minutenwaarde < CInt(UpDownTampertesttijd.Value) Then
                minutenwaarde = UpDownTampertesttijd.Value
            End If
            ToolStripProgressBarCom.Maximum = minutenwaarde * 2 + 7
            ToolStripProgressBarCom.Value = ToolStripProgressBarCom.Maximum
            ToolStripProgressBarCom.Visible = True
            bToolStripCounterDown = True
        End If
    End Sub
    ''' <summary>
    ''' Redraws the events, Siemens values and reported settings from data already stored, without
    ''' any serial traffic.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call Me.visualEvenement(False)
        Call Me.visualSiemenswaarde()
        Call Me.visualingesteldsirene()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ModVar.readCustomerXML()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ModVar.saveCustomerXML()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ModVar.addcustomer()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Steps to the previous installation number and loads that customer. The text box must
        ' hold a whole number, because CInt throws otherwise and this handler has no error trap.
        txtInstallatienummer.Text = ModVar.findInstallatienummer(PREVCOL, CInt(txtInstallatienummer.Text))
        ModVar.findcustomer(SCREENFRMMAIN, txtInstallatienummer.Text)
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Same as the previous button, but steps forward.
        txtInstallatienummer.Text = ModVar.findInstallatienummer(NEXTCOL, CInt(txtInstallatienummer.Text))
        ModVar.findcustomer(SCREENFRMMAIN, txtInstallatienummer.Text)
    End Sub
    ''' <summary>
    ''' Acts as the session watchdog: counts down the device timeout, starts or drops sessions
    ''' through nRetryCount, runs the progress bar and sets the status text.
    ''' </summary>
    Private Sub TimerAlgemeen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAlgemeen.Tick
        ' ReceiveSerial reloads nDeviceError with MAXTIMEOUTERROR whenever it sees a start
        ' character, so this only goes negative after that many ticks without one.
        nDeviceError = nDeviceError - 1
        If nDeviceError < 0 Then
            bDeviceError = True
        End If
        If bStatusCom Then
            ' While idle, nRetryCount spaces out new sessions: when it reaches zero a session
            ' starts, and the next one waits 10 ticks.
            If nCommStatus = STARTNOTHING Then
                nRetryCount = nRetryCount - 1
                If nRetryCount <= 0 Then
                    nCommStatus = STARTNOTHING
                    StartTransmitting()
                    nRetryCount = 10
                End If
            Else
                ' In any other state the same counter acts as a session timeout; when it runs out,
                ' the state falls back to STARTNOTHING. The NACK handling also uses this counter,
                ' after the Set routines load it with MAXRETRY.
                nRetryCount = nRetryCount - 1
                If nRetryCount <= 0 Then
                    nCommStatus = STARTNOTHING
                End If
            End If
            If ToolStripProgressBarCom.Visible Then
                If ToolStripProgressBarCom.Value > 0 Then
                    ToolStripProgressBarCom.Value = ToolStripProgressBarCom.Value - 1
                End If
                If ToolStripProgressBarCom.Value <= 0 Then
                    ToolStripProgressBarCom.Visible = False
                    bToolStripCounterDown = False
                End If
            End If
            ' A device error is shown only when no test countdown is running. bVisualDeviceError
            ' makes visualCommunicationError run once per error spell, and nErrorTeller counts
            ' every tick spent in error.
            If bDeviceError Then
                If bToolStripCounterDown = False Then
                    ToolStripStatusDevice.Text = ml_string(240, "Verbinding met de sirene is niet geslaagd ")
                    nErrorTeller = nErrorTeller + 1
                    ToolStripStatusDevice.BackColor = Color.Red
                    If bVisualDeviceError = False Then
                        bVisualDeviceError = True
                        visualCommunicationError()
                    End If
                Else
                    ToolStripStatusDevice.Text = ml_string(241, "Sirene aan het testen                    ")
                    ToolStripStatusDevice.BackColor = Color.Green
                End If
            Else
                If bToolStripCounterDown = False Then
                    ToolStripStatusDevice.Text = ml_string(242, "Verbinding met de sirene is geslaagd     ")
                    ToolStripStatusDevice.BackColor = Color.Green
                    ' Cleared here so the next loss of connection calls visualCommunicationError
                    ' again.
                    bVisualDeviceError = False
                End If
            End If

        Else
            ' With the port closed, the bar is refilled and turned red.
            ToolStripProgressBarCom.Value = ToolStripProgressBarCom.Maximum
            ToolStripProgressBarCom.ForeColor = Color.Red
            ToolStripStatusDevice.Text = ml_string(2433, "")
        End If
    End Sub
    ''' <summary>
    ''' Opens the configured COM port at 9600 baud, 8 data bits, no parity and one stop bit, then
    ''' enables the transmit timer. Any failure jumps to the empty handler and returns without
    ''' setting bStatusCom.
    ''' </summary>
    Public Sub InitSerial()
        On Error GoTo SetSerialError
        ToolStripStatusCOMPORT.Text = strComPort & ml_string(176, "  ")
        ToolStripStatusDevice.Text = ml_string(240, "Verbinding met sirene is niet geslaagd")
        ' MaxTimeout is 40 divided by the timer interval, for example 4 for a 10 ms interval.
        Me.MaxTimeout = 40 / Me.TxTimer.Interval
        Me.TxTimer.Enabled = True
        ' Closed first because SerialPort refuses to change PortName while the port is open.
        If Me.SerialPort.IsOpen Then Me.SerialPort.Close()
        With Me.SerialPort
            .PortName = strComPort
            .BaudRate = 9600
            .Parity = System.IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = System.IO.Ports.StopBits.One
            .DtrEnable = True
            .RtsEnable = True
            ' Code page 1252 is single-byte, so each received byte decodes to exactly one
            ' character.
            .Encoding = Encoding.GetEncoding(1252)
        End With
        Me.SerialPort.Open()
        Me.bStatusCom = True
        ' The first Table2 then seeds the settings to send from the siren's own.
        Me.bStartupCommunication = True

        Exit Sub

SetSerialError:
    End Sub
    ''' <summary>
    ''' Stops the transmit timer and closes the port; errors are ignored, so it can be called when
    ''' the port is already closed.
    ''' </summary>
    Public Sub StopSerial()

        On Error Resume Next
        Me.TxTimer.Enabled = False
        If Me.SerialPort.IsOpen Then Me.SerialPort.Close()
        Me.bStatusCom = False
    End Sub
    ''' <summary>
    ''' Only sets the state; the next TransmitSerial call moves it on to STARTSERIAL.
    ''' </summary>
    Public Sub StartTransmitting()
        nCommStatus = STARTCOMMUNICATION
    End Sub
    ''' <summary>
    ''' Arms a new exchange without writing anything: marks the link busy and resets the retry
    ''' count, timeout and receive count. While busy it acts only if a NACK asked for a retransmit,
    ''' and then it keeps the retry count, so retries go on counting down.
    ''' </summary>
    Public Sub SetStartSerial()
        On Error Resume Next
        If Me.bSerBusy = False Then
            Me.SerialPort.RtsEnable = True
            Me.bSerBusy = True
            Me.bRetransmit = False
            Me.nRetryCount = MAXRETRY
            Me.nTimeOut = MaxTimeout
            Me.nRxCount = 0
        ElseIf Me.bRetransmit = True Then
            Me.SerialPort.RtsEnable = True
            Me.bSerBusy = True
            Me.bRetransmit = False
            Me.nTimeOut = MaxTimeout
            Me.nRxCount = 0
        End If
    End Sub
    ''' <summary>
    ''' Arms the link as SetStartSerial does and also writes the sync text. Thanks to the guard,
    ''' TransmitSerial can call this on every pass while only one sync goes out until a NACK
    ''' requests another.
    ''' </summary>
    Public Sub SetStartSync()
        On Error Resume Next
        If Me.bSerBusy = False Then
            Me.SerialPort.RtsEnable = True
            Me.SerialPort.Write(SERSYNCSTART)
            Me.bSerBusy = True
            Me.bRetransmit = False
            Me.nRetryCount = MAXRETRY
            Me.nTimeOut = MaxTimeout
            Me.nRxCount = 0
        ElseIf Me.bRetransmit = True Then
            Me.SerialPort.RtsEnable = True
            Me.SerialPort.Write(SERSYNCSTART)
            Me.bSerBusy = True
            Me.bRetransmit = False
            Me.nTimeOut = MaxTimeout
            Me.nRxCount = 0
        End If
    End Sub
    ''' <summary>
    ''' Builds the parameter frame and writes serTxBuf indices 1 to 17. serTxBuf(0) holds 15, and 15
    ''' + 2 covers the 16 data bytes plus the checksum; the length byte itself is never sent.
    ''' </summary>
    Public Sub SetTxTable()
        Dim txCount As Integer
        On Error Resume Next
        Call MakeTransmitTable()
        If Me.bSerBusy = False Then
            Me.SerialPort.RtsEnable = True
            txCount = serTxBuf(0) + 2
            Me.SerialPort.Write(Me.serTxBuf, 1, txCount)
            Me.bSerBusy = True
            Me.bRetransmit = False
            Me.nRetryCount = MAXRETRY
            Me.nTimeOut = MaxTimeout
            Me.nRxCount = 0
        ElseIf Me.bRetransmit = True Then
            Me.SerialPort.RtsEnable = True
            txCount = serTxBuf(0) + 2
            Me.SerialPort.Write(Me.serTxBuf, 1, txCount)
            Me.bSerBusy = True
            Me.bRetransmit = False
            Me.nTimeOut = MaxTimeout
            Me.nRxCount = 0
        End If
        ' Once a frame has gone out with this flag up, the four test requests are withdrawn and
        ' bDeactiveSendParameters is raised.
        If bSendParSirene Then
            bSendParSirene = False
            bDeactiveSendParameters = True
            InstelSirene.Siemenstest = False
            InstelSirene.Holdofftest = False
            InstelSirene.Geluidstest = False
            InstelSirene.Tampertest = False
        End If
        ' During a test countdown bDeviceError is forced, so the tick handler shows the testing
        ' text instead of the connected text.
        If bToolStripCounterDown = True Then
            bDeviceError = True
            ToolStripStatusDevice.Text = ml_string(241, "Sirene aan het testen                    ")
            ToolStripStatusDevice.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Confirms a received frame or start character to the siren; write errors are ignored.
    ''' </summary>
    Public Sub SendAck()
        On Error Resume Next
        Me.SerialPort.RtsEnable = True
        Me.SerialPort.Write(SERACK)
    End Sub
    ''' <summary>
    ''' Sent when a received table fails its checksum.
    ''' </summary>
    Public Sub sendNack()
        On Error Resume Next
        Me.SerialPort.RtsEnable = True
        Me.SerialPort.Write(SERNACK)
    End Sub
    ''' <summary>
    ''' Withdraws all four test requests without raising bRefreshInstallateurTesten, unlike
    ''' ClearTest.
    ''' </summary>
    Public Sub ClearInStelling()
        InstelSirene.Siemenstest = False
        InstelSirene.Holdofftest = False
        InstelSirene.Geluidstest = False
        InstelSirene.Tampertest = False
    End Sub
    ''' <summary>
    ''' Fills serTxBuf as follows: 1 tone, 2-3 siren time, 4 polarity, 5 battery test, 6 test
    ''' frequency, 7 the two nibbles, 8-9 installation number, 10-13 test requests, 14-15 sound-test
    ''' time, 16 tamper-test time, 17 checksum. Each 16-bit value goes most significant byte first,
    ''' split from its four-digit hex text.
    ''' </summary>
    Private Sub MakeTransmitTable()
        Dim DebLsb As Byte
        Dim DebMsb As Byte
        Dim hexTemp As String
        Dim DecTemp As Integer
        Dim HexChar(3) As Char
        Dim BytChar(3) As Byte

        serTxBuf(0) = MAXLENTX
        serTxBuf(1) = InstelSirene.Sirenetoon
        ' Sirenetijd 3 gives 34560, equal to SIRENETIJDDRIEMIN. Anything above SIRENETIJDVIJFMIN
        ' becomes 65500; for example, 6 would give 69120, which does not fit 16 bits.
        DecTemp = InstelSirene.Sirenetijd * TIMEMULTIPLY
        If DecTemp > SIRENETIJDVIJFMIN Then
            DecTemp = SIRENETIJDZESMIN
        End If
        ' With four hex digits, 34560 becomes 8700, so byte 2 gets 0x87 and byte 3 gets 0x00.
        hexTemp = DecTemp.ToString(ml_string(177, "X4"))
        DebMsb = Convert.ToByte(Mid(hexTemp, 1, 2), 16)
        DebLsb = Convert.ToByte(Mid(hexTemp, 3, 2), 16)
        serTxBuf(2) = DebMsb
        serTxBuf(3) = DebLsb

        serTxBuf(4) = InstelSirene.Polariteit
        If InstelSirene.Batterijtest = True Then
            serTxBuf(5) = 1
        Else
            serTxBuf(5) = 0
        End If
        serTxBuf(6) = InstelSirene.Batterijtestfrequentie
        ' Byte 7 carries Batterijfoutdetectie in the high nibble (value 1 sets bit 4) and
        ' RemoteTestActiveren in the low nibble; ProcessTable2 splits byte 15 of the reply the
        ' same way.
        If InstelSirene.Batterijfoutdetectie = 1 Then
            serTxBuf(7) = 16 + InstelSirene.RemoteTestActiveren
        Else
            serTxBuf(7) = InstelSirene.RemoteTestActiveren
        End If

        ' Same MSB/LSB split for the installation number: 1234 becomes 04D2, giving 0x04 and 0xD2.
        DecTemp = InstelSirene.Installatienummer
        hexTemp = DecTemp.ToString(ml_string(177, "X4"))
        DebMsb = Convert.ToByte(Mid(hexTemp, 1, 2), 16)
        DebLsb = Convert.ToByte(Mid(hexTemp, 3, 2), 16)
        serTxBuf(8) = DebMsb
        serTxBuf(9) = DebLsb
        If InstelSirene.Holdofftest = True Then
            serTxBuf(10) = 1
        Else
            serTxBuf(10) = 0
        End If
        If InstelSirene.Siemenstest = True Then
            serTxBuf(11) = 1
        Else
            serTxBuf(11) = 0
        End If
        If InstelSirene.Geluidstest = True Then
            serTxBuf(12) = 1
        Else
            serTxBuf(12) = 0
        End If
        If InstelSirene.Tampertest = True Then
            serTxBuf(13) = 1
        Else
            serTxBuf(13) = 0
        End If

        ' Sound-test time times 180: 5 gives 900 = 0x0384, sent as 0x03 and 0x84.
        DecTemp = InstelSirene.Geluidtesttijd * TIMEMULTIPLYGELUIDTEST

        hexTemp = DecTemp.ToString(ml_string(177, "X4"))
        DebMsb = Convert.ToByte(Mid(hexTemp, 1, 2), 16)
        DebLsb = Convert.ToByte(Mid(hexTemp, 3, 2), 16)

        serTxBuf(14) = DebMsb
        serTxBuf(15) = DebLsb

        ' A single byte, so Tampertesttijd times 10 must stay at or below 255, which means a
        ' tamper time of at most 25.
        serTxBuf(16) = InstelSirene.Tampertesttijd * TIMEMULTIPLYTAMPERTEST
        ' GetChecksum XORs indices 1 to MAXLENTX.
        serTxBuf(17) = GetChecksum(serTxBuf, MAXLENTX)


    End Sub
    ''' <summary>
    ''' Withdraws any pending test request when the session ends, and raises
    ''' bRefreshInstallateurTesten only if a request was actually pending.
    ''' </summary>
    Private Sub ClearTest()
        If InstelSirene.Siemenstest = True Then
            InstelSirene.Siemenstest = False
            Me.bRefreshInstallateurTesten = True
        End If
        If InstelSirene.Holdofftest = True Then
            InstelSirene.Holdofftest = False
            Me.bRefreshInstallateurTesten = True
        End If
        If InstelSirene.Geluidstest = True Then
            InstelSirene.Geluidstest = False
            Me.bRefreshInstallateurTesten = True
        End If
        If InstelSirene.Tampertest = True Then
            InstelSirene.Tampertest = False
            Me.bRefreshInstallateurTesten = True
        End If
    End Sub
    ''' <summary>
    ''' Decodes table 1: bytes 1 to MAXSIEMENSWAARDE are raw Siemens values, followed by four blocks
    ''' of MAXEVENEMENT bytes each for the event log.
    ''' </summary>
    Private Sub ProcessTable1()
        On Error Resume Next
        Dim eg As Integer 'nummer event
        Dim eb As Integer 'betekenis event
        Dim em As Integer 'min event
        Dim eu As Integer 'uur event
        Dim ed As Integer 'dag event
        Dim ew As Integer 'week event
        Dim i As Integer 'teller

        For i = MAXSIEMENSWAARDE To 1 Step -1
            If Not (serRxBuf(i) = 0) Then
                ' A raw 0 keeps the old entry instead of dividing by zero. SiemensWaarde holds
                ' Integers, so the quotient is rounded: raw 100 gives 32.20, stored as 32.
                SiemensWaarde(i) = 3220.1405 / (serRxBuf(i))
            End If
        Next
        ' Event i takes one byte from each block. The first packs the number (high nibble) and
        ' meaning (low nibble), so 0xA3 gives number 10 and meaning 3. The second is the minute.
        ' The third holds the day in bits 0-2 and the hour in bits 3-7, so 125 gives day 5 and
        ' hour 15. The fourth is the week.
        For i = 1 To MAXEVENEMENT
            eg = serRxBuf(i + MAXSIEMENSWAARDE) >> 4
            eb = serRxBuf(i + MAXSIEMENSWAARDE) And 15
            em = serRxBuf(i + MAXSIEMENSWAARDE + MAXEVENEMENT)
            ed = serRxBuf(i + MAXSIEMENSWAARDE + MAXEVENEMENT * 2) And 7
            eu = serRxBuf(i + MAXSIEMENSWAARDE + MAXEVENEMENT * 2) >> 3
            ew = serRxBuf(i + MAXSIEMENSWAARDE + MAXEVENEMENT * 3)

            Evenementen(i).NrEvenement = eg
            Evenementen(i).ActieEvenement = eb
            Evenementen(i).Min = em
            Evenementen(i).Uur = eu
            Evenementen(i).Dag = ed
            Evenementen(i).Week = ew

        Next i
    End Sub

    ''' <summary>
    ''' Decodes table 2 into IngesteldSirene and settles any test request the siren now reports as
    ''' running. On the first table after InitSerial it also seeds InstelSirene.
    ''' </summary>
    Private Sub ProcessTable2()

        Dim RxMsb As Byte
        Dim RxLsb As Byte
        Dim Dectemp As Integer
        IngesteldSirene.EvenementenTeller = serRxBuf(5)
        IngesteldSirene.BatterijMaandTeller = serRxBuf(6)
        IngesteldSirene.Firmware = serRxBuf(8)
        ' The low nibble of the firmware byte selects the polarity control: 0 shows polarity, 3
        ' shows trigger polarity, and any other value shows neither. For example, 0x23 gives
        ' trigger polarity.
        If (serRxBuf(8) And 15) = 0 Then
            IngesteldSirene.ShowPolariteit = True
        Else
            IngesteldSirene.ShowPolariteit = False
        End If
        If (serRxBuf(8) And 15) = 3 Then
            IngesteldSirene.ShowTriggerPolariteit = True
        Else
            IngesteldSirene.ShowTriggerPolariteit = False
        End If

        IngesteldSirene.Sirenetoon = serRxBuf(9)
        RxMsb = serRxBuf(10)
        RxLsb = serRxBuf(11)
        Dectemp = (RxMsb * 256 + RxLsb)
        ' Raw siren time snaps up to the next step. From 28800 to 34560 it becomes 34560, up to
        ' 46080 it becomes 46080, up to 57600 it becomes 57600, and 65500 or more becomes 65500;
        ' for example, 40000 becomes 46080, which divides to 4. Values below 28800, or from 57601
        ' to 65499, pass unchanged.
        If Dectemp >= 28800 And Dectemp <= SIRENETIJDDRIEMIN Then
            Dectemp = SIRENETIJDDRIEMIN
        ElseIf Dectemp > SIRENETIJDDRIEMIN And Dectemp <= SIRENETIJDVIERMIN Then
            Dectemp = SIRENETIJDVIERMIN
        ElseIf Dectemp > SIRENETIJDVIERMIN And Dectemp <= SIRENETIJDVIJFMIN Then
            Dectemp = SIRENETIJDVIJFMIN
        ElseIf Dectemp >= SIRENETIJDZESMIN Then
            Dectemp = SIRENETIJDZESMIN
        End If

        IngesteldSirene.Sirenetijd = Dectemp / TIMEMULTIPLY

        IngesteldSirene.Polariteit = serRxBuf(12)
        If serRxBuf(13) = 0 Then
            IngesteldSirene.Batterijtest = False
        Else
            IngesteldSirene.Batterijtest = True
        End If
        IngesteldSirene.Batterijtestfrequentie = serRxBuf(14)
        ' Example: 0x12 gives RemoteTestActiveren 2 and Batterijfoutdetectie 1.
        IngesteldSirene.RemoteTestActiveren = serRxBuf(15) And 15

        IngesteldSirene.Batterijfoutdetectie = serRxBuf(15) And 240
        IngesteldSirene.Batterijfoutdetectie = (IngesteldSirene.Batterijfoutdetectie >> 4)


        RxMsb = serRxBuf(16)
        RxLsb = serRxBuf(17)
        Dectemp = (RxMsb * 256 + RxLsb)
        IngesteldSirene.Installatienummer = Dectemp
        ' Bytes 18 to 21 report the tests in the order of the parameter frame's bytes 10 to 13.
        IngesteldSirene.Holdofftest = serRxBuf(18) <> 0
        IngesteldSirene.Siemenstest = serRxBuf(19) <> 0
        IngesteldSirene.Geluidstest = serRxBuf(20) <> 0
        IngesteldSirene.Tampertest = serRxBuf(21) <> 0

        RxMsb = serRxBuf(22)
        RxLsb = serRxBuf(23)
        Dectemp = (RxMsb * 256 + RxLsb)
        ' Reverses the transmit scaling: raw 900 gives a sound-test time of 5, and a tamper byte
        ' of 30 gives 3.
        IngesteldSirene.Geluidtesttijd = Dectemp / TIMEMULTIPLYGELUIDTEST
        IngesteldSirene.Tampertesttijd = serRxBuf(24) / TIMEMULTIPLYTAMPERTEST
        ' Only a nonzero byte replaces the last Siemens measurement, which avoids dividing by
        ' zero.
        If serRxBuf(25) <> 0 Then
            IngesteldSirene.Siemensmeting = 3220.1405 / (serRxBuf(25))
        End If

        RxMsb = serRxBuf(26)
        RxLsb = serRxBuf(27)
        Dectemp = (RxMsb * 256 + RxLsb)

        ' Linear conversion of the raw hold-off count: raw 1000 gives (4.48 + 0.2) * 2.7727, about
        ' 12.98.
        IngesteldSirene.Holdoffmeting = ((Dectemp * 0.00448) + 0.2) * 2.772727272727273
        ' A requested test that the siren now reports as active is withdrawn and
        ' bRefreshInstallateurTesten is raised; otherwise the request stays set.
        If InstelSirene.Siemenstest = True Then
            If IngesteldSirene.Siemenstest = True Then
                InstelSirene.Siemenstest = False
                Me.bRefreshInstallateurTesten = True
            End If
        End If
        If InstelSirene.Holdofftest = True Then
            If IngesteldSirene.Holdofftest = True Then
                InstelSirene.Holdofftest = False
                Me.bRefreshInstallateurTesten = True
            End If
        End If
        If InstelSirene.Geluidstest = True Then
            If IngesteldSirene.Geluidstest = True Then
                InstelSirene.Geluidstest = False
                Me.bRefreshInstallateurTesten = True
            End If
        End If
        If InstelSirene.Tampertest = True Then
            If IngesteldSirene.Tampertest = True Then
                InstelSirene.Tampertest = False
                Me.bRefreshInstallateurTesten = True
            End If
        End If
        ' Copies ten reported settings; the four test flags are left as they are.
        If Me.bStartupCommunication = True Then
            Me.bStartupCommunication = False
            bVisualReceiveToScreen = True
            InstelSirene.Sirenetijd = IngesteldSirene.Sirenetijd
            InstelSirene.Sirenetoon = IngesteldSirene.Sirenetoon
            InstelSirene.Polariteit = IngesteldSirene.Polariteit
            InstelSirene.Batterijtest = IngesteldSirene.Batterijtest
            InstelSirene.Installatienummer = IngesteldSirene.Installatienummer
            InstelSirene.Geluidtesttijd = IngesteldSirene.Geluidtesttijd
            InstelSirene.Tampertesttijd = IngesteldSirene.Tampertesttijd
            InstelSirene.Batterijtestfrequentie = IngesteldSirene.Batterijtestfrequentie
            InstelSirene.RemoteTestActiveren = IngesteldSirene.RemoteTestActiveren
            InstelSirene.Batterijfoutdetectie = IngesteldSirene.Batterijfoutdetectie
        End If
    End Sub

    ''' <summary>
    ''' XORs indices 1 to Length, so the length byte at index 0 never counts. For example, bytes 1,
    ''' 2 and 3 give 0, and the result always fits in a byte.
    ''' </summary>
    Private Function GetChecksum(ByRef RxBuf() As Byte, ByVal Length As Integer) As Byte
        Dim i As Integer
        Dim chkSUM As Integer
        chkSUM = 0
        For i = 1 To Length
            chkSUM = chkSUM Xor RxBuf(i)
        Next i
        Return CByte(chkSUM)
    End Function

    ''' <summary>
    ''' Char overload: XORs the character codes at positions 1 to Length, then converts the sum
    ''' through its hexadecimal text.
    ''' </summary>
    Private Function GetChecksum(ByRef RxBuf() As Char, ByVal Length As Integer) As Char


        Dim i As Integer
        Dim hexTemp As String
        Dim DebMsb As Integer
        Dim DebLsb As Integer

        Dim chkSUM As Integer
        chkSUM = 0
        For i = 1 To Length
            chkSUM = chkSUM Xor Convert.ToInt32(RxBuf(i))
        Next i
        hexTemp = chkSUM.ToString(ml_string(178, "X"))
        DebMsb = Convert.ToByte(Mid(hexTemp, 1, 2), 16)
        DebLsb = Convert.ToByte(Mid(hexTemp, 3, 2), 16)
        Return (Chr(DebLsb))

    End Function
    ''' <summary>
    ''' Runs when a full frame is in serRxBuf. The state and receive count move on before the
    ''' checksum test, so the exchange proceeds to the next step whether it sends an ACK or a NACK.
    ''' </summary>
    Public Sub ProcessRxTable()
        If nCommStatus = STARTRXTABLE1 Then
            nCommStatus = STARTRXTABLE2
            nRxCount = 0
            ' Table 1 data sits at indices 1 to 256, with its checksum at 257.
            If GetChecksum(serRxBuf, 256) = serRxBuf(257) Then
                ' Command is ok
                ' process Table1
                Call ProcessTable1()
                SendAck()
            Else
                sendNack()
            End If
        ElseIf nCommStatus = STARTRXTABLE2 Then
            nCommStatus = STARTTXTABLE
            nRxCount = 0
            ' Table 2 data sits at indices 1 to MAXLENGTHTABLE2 (30), with its checksum at 31.
            If GetChecksum(serRxBuf, MAXLENGTHTABLE2) = serRxBuf(MAXLENGTHTABLE2 + 1) Then
                Call ProcessTable2()
                SendAck()
            Else
                sendNack()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Collects frame bytes in serRxBuf from index 0; the first byte is the length and sets how
    ''' many bytes make up the frame.
    ''' </summary>
    Public Sub ProcessRxBytes(ByVal rxchar As Char)
        If nRxCount = 0 Then
            nMaxRxLength = Convert.ToInt32(rxchar) '0 is lengte byte bevat Lengte byte

            ' Table 1 announces 255 but carries 256 data bytes plus a checksum, so it needs length
            ' + 2 = 257, covering indices 0 to 257. Other frames use length + 1, so a length of 30
            ' covers indices 0 to 31.
            If nMaxRxLength = MAXLENGTHTABLE1 Then
                nMaxRxLength = nMaxRxLength + 2
            Else
                nMaxRxLength = nMaxRxLength + 1
            End If
        End If

        serRxBuf(nRxCount) = Convert.ToByte(rxchar)
        nRxCount = nRxCount + 1
        ' Past MAXRXBUF the count wraps to 1 rather than growing any further.
        If nRxCount > MAXRXBUF Then
            'ErrorBuf
            nRxCount = 1
        End If

        ' The frame is complete once nRxCount passes nMaxRxLength, for example at 258 bytes for
        ' table 1.
        If nRxCount > nMaxRxLength Then
            Call ProcessRxTable()
        End If
    End Sub
    ''' <summary>
    ''' Handles one received character. While a table is being received, every character is frame
    ''' data, including the start, ACK and NACK codes; otherwise these three codes drive the state
    ''' machine.
    ''' </summary>
    Public Sub ReceiveSerial(ByVal rxchar As Char)
        Select Case rxchar
            ' Outside table reception, a start character from the siren restarts the session at
            ' STARTSERIAL with an ACK. Every start character also reloads the device timeout.
            Case SERSTARTEN
                If Me.nCommStatus = STARTRXTABLE1 Or Me.nCommStatus = STARTRXTABLE2 Then
                    nDeviceError = MAXTIMEOUTERROR
                    Call ProcessRxBytes(rxchar)
                Else
                    If Me.nCommStatus = STARTNOTHING Then
                        Me.nCommStatus = STARTSERIAL
                        Call SendAck()
                        nDeviceError = MAXTIMEOUTERROR
                    Else
                        Call SendAck()
                        Me.nCommStatus = STARTSERIAL
                        nDeviceError = MAXTIMEOUTERROR
                    End If
                End If
                bDeviceError = False


            ' An ACK moves the state one step: STARTCOMMUNICATION or STARTSERIAL to STARTSYNC,
            ' STARTSYNC to STARTRXTABLE1, STARTTXTABLE to STARTNOTHING. It also frees the link for
            ' the next write.
            Case SERACK
                If Me.nCommStatus = STARTRXTABLE1 Or Me.nCommStatus = STARTRXTABLE2 Then
                    Call ProcessRxBytes(rxchar)
                Else
                    If Me.nCommStatus = STARTCOMMUNICATION Then
                        Me.nCommStatus = STARTSYNC
                    ElseIf Me.nCommStatus = STARTSERIAL Then
                        Me.nCommStatus = STARTSYNC
                    ElseIf Me.nCommStatus = STARTTXTABLE Then
                        Me.nCommStatus = STARTNOTHING
                    ElseIf Me.nCommStatus = STARTSYNC Then
                        Me.nCommStatus = STARTRXTABLE1
                    End If
                    Me.bSerBusy = False
                    ' A state whose value exceeds STARTTXTABLE ends the session and drops any
                    ' pending test requests.
                    If Me.nCommStatus > STARTTXTABLE Then
                        Call ClearTest()
                        Me.nCommStatus = STARTNOTHING
                    End If
                End If
                bDeviceError = False
            ' A NACK asks for the last write to be repeated; once the retry count loaded when the
            ' link was armed runs out, the session is abandoned.
            Case SERNACK
                If Me.nCommStatus = STARTRXTABLE1 Or Me.nCommStatus = STARTRXTABLE2 Then
                    Call ProcessRxBytes(rxchar)
                Else
                    Me.nRetryCount = Me.nRetryCount - 1
                    Me.bRetransmit = True
                    If Me.nRetryCount <= 0 Then
                        Me.nCommStatus = STARTNOTHING
                        Me.bSerBusy = False
                        Me.bRetransmit = False
                    End If
                End If
            Case Else
                Call ProcessRxBytes(rxchar)
        End Select
    End Sub

    ''' <summary>
    ''' Acts on the current state each time it is called. Waiting states do nothing, and the Set
    ''' routines write only when the link is free or a retransmit is due.
    ''' </summary>
    Public Sub TransmitSerial()
        Select Case Me.nCommStatus
            Case STARTNOTHING
            Case STARTCOMMUNICATION
                Me.nCommStatus = STARTSERIAL
            Case STARTSERIAL
                Call SetStartSerial()
            Case STARTSYNC
                Call SetStartSync()
                ' Reset so that the length byte of table 1 lands at index 0.
                Me.nRxCount = 0
            Case STARTRXTABLE1
            Case STARTRXTABLE2
            Case STARTTXTABLE
                Call SetTxTable()
        End Select
    End Sub
    ''' <summary>
    ''' Reloads the language texts through Init.readLang, relabels the fields, resets the test
    ''' checkbox texts to inactive and refills the choice lists. The lists are cleared first so
    ''' repeated calls do not duplicate entries.
    ''' </summary>
    Private Sub ml_UpdateCurrentCmd()
        Init.readLang()
        Me.Text = Init(clsInit.LNGINTEL)
        Me.lblBedrijf.Text = Init(clsInit.LNGBEDRIJF)
        Me.lblContactPersoon.Text = Init(clsInit.LNGCONTACT)
        Me.lblStraat.Text = Init(clsInit.LNGSTRAAT)
        Me.lblPostCode.Text = Init(clsInit.LNGPOSTCODE)
        Me.lblOnderhoudstechnieker.Text = Init(clsInit.LNGONDERHOUD)
        Me.lblReferentie.Text = Init(clsInit.LNGREF)
        Me.lblNummer.Text = Init(clsInit.LNGNR)
        Me.lblGemeente.Text = Init(clsInit.LNGGEMEENTE)
        Me.lblDatumOnderhoud.Text = Init(clsInit.LNGDATUM)
        Me.lblReferentienummer.Text = Init(clsInit.LNGREFER)


        Me.chkBatterijTest.Text = Init(clsInit.LNGNONACTIEF)
        Me.chkSiemensMeting.Text = Init(clsInit.LNGNONACTIEF)
        Me.chkHoldoffmeting.Text = Init(clsInit.LNGNONACTIEF)
        Me.chkGeluidsTest.Text = Init(clsInit.LNGNONACTIEF)
        Me.chkTampertest.Text = Init(clsInit.LNGNONACTIEF)

        Me.cmbSireneToon.Items.Clear()
        Me.cmbSireneToon.Items.Add(Init(clsInit.LNGSNELDRIEHOEK2KHZ))
        Me.cmbSireneToon.Items.Add(Init(clsInit.LNGTRAAGDRIEHOEK2KHZ))
        Me.cmbSireneToon.Items.Add(Init(clsInit.LNGSNELZAAGTAND2KHZ))
        Me.cmbSireneToon.Items.Add(Init(clsInit.LNGTRAAGZAAGTAND2KHZ))
        Me.cmbSireneToon.Items.Add(Init(clsInit.LNGSNELDRIEHOEK4KHZ))
        Me.cmbSireneToon.Items.Add(Init(clsInit.LNGSNELZAAGTAND4KHZ))
        Me.cmbSireneToon.Items.Add(Init(clsInit.LNGTRAAGZAAGTAND4KHZ))
        ' The eighth tone is offered only when bPassword is set.
        If bPassword = True Then
            Me.cmbSireneToon.Items.Add(Init(clsInit.LNGSIRENE))
        End If
        Me.cmbPolariteit.Items.Clear()
        Me.cmbPolariteit.Items.Add(ml_string(231, "Positief"))
        Me.cmbPolariteit.Items.Add(ml_string(232, "Negatief"))
        Me.cmbGebalanceerd.Items.Clear()
        Me.cmbGebalanceerd.Items.Add(ml_string(233, "Actief"))
        Me.cmbGebalanceerd.Items.Add(ml_string(234, "Niet actief"))
        Me.cmbRemote.Items.Clear()
        Me.cmbRemote.Items.Add(Init(clsInit.LNGNONACTIEF))
        Me.cmbRemote.Items.Add(Init(clsInit.LNGACTPROTOCOL1))
        Me.cmbRemote.Items.Add(Init(clsInit.LNGACTPROTOCOL2))
        Me.cmbBatterijtestfrequentie.Items.Clear()
        Me.cmbBatterijtestfrequentie.Items.Add(Init(clsInit.LNGSEC))
        Me.cmbBatterijtestfrequentie.Items.Add(Init(clsInit.LNGMIN))
        Me.cmbBatterijtestfrequentie.Items.Add(Init(clsInit.LNGUUR))
        Me.cmbBatterijtestfrequentie.Items.Add(Init(clsInit.LNGDAG))
    End Sub
    ''' <summary>
    ''' Sets each test checkbox text to the active or inactive string, matching its checked state.
    ''' </summary>
    Private Sub ml_UpdateCurrentControls()

        If chkSiemensMeting.Checked = True Then
            Me.chkSiemensMeting.Text = Init(clsInit.LNGACTIEF)
        Else
            Me.chkSiemensMeting.Text = Init(clsInit.LNGNONACTIEF)
        End If
        If chkHoldoffmeting.Checked = True Then
            Me.chkHoldoffmeting.Text = Init(clsInit.LNGACTIEF)
        Else
            Me.chkHoldoffmeting.Text = Init(clsInit.LNGNONACTIEF)
        End If

        If chkGeluidsTest.Checked = True Then
            Me.chkGeluidsTest.Text = Init(clsInit.LNGACTIEF)
        Else
            Me.chkGeluidsTest.Text = Init(clsInit.LNGNONACTIEF)
        End If

        If chkTampertest.Checked = True Then
            Me.chkTampertest.Text = Init(clsInit.LNGACTIEF)
        Else
            Me.chkTampertest.Text = Init(clsInit.LNGNONACTIEF)
        End If
        If chkBatterijTest.Checked = True Then
            Me.chkBatterijTest.Text = Init(clsInit.LNGACTIEF)
        Else
            Me.chkBatterijTest.Text = Init(clsInit.LNGNONACTIEF)
        End If
    End Sub
    ''' <summary>
    ''' Sets every fixed caption through ml_string, passing each its message number and Dutch text.
    ''' It also stores strGraad4, strProfessional and strInvisible in fields.
    ''' </summary>
    Private Sub ml_UpdateControls()
        Me.Text = ml_string(72, "RENDAVAN Remote Maintenance Software")
        strGraad4 = ml_string(396, "Graad 4")
        strProfessional = ml_string(397, "Professional")
        strInvisible = ml_string(398, "Invisible")

        Me.GrpBoxKlantengegevens.Text = ml_string(13, "Klantengegevens")
        Me.lblBedrijf.Text = ml_string(23, "Bedrijf")
        Me.lblContactPersoon.Text = ml_string(22, "Contactpersoon")
        Me.lblStraat.Text = ml_string(21, "Straat:")
        Me.lblPostCode.Text = ml_string(20, "Postcode")
        Me.lblOnderhoudstechnieker.Text = ml_string(19, "Technieker")
        Me.lblReferentie.Text = ml_string(18, "Referentie")
        Me.lblNummer.Text = ml_string(17, "Nummer")
        Me.lblGemeente.Text = ml_string(16, "Gemeente")
        Me.lblDatumOnderhoud.Text = ml_string(15, "Datum onderhoud")
        Me.lblReferentienummer.Text = ml_string(14, "Referentienummer")
        Me.btnOpslaan.Text = ml_string(371, "Opslaan")
        Me.btnSearch.Text = ml_string(363, "Zoeken")
        Me.btnNieuwInstal.Text = ml_string(375, "Nieuw")

        Me.GroupBox1.Text = ml_string(24, "Instelling")
        Me.Label1.Text = ml_string(27, "FirmWareversie")
        Me.lblSireneType.Text = ml_string(372, "Type Sirene :")
        Me.lblDienst.Text = ml_string(29, "In dienst:")
        Me.lblAantalMaanden.Text = ml_string(368, "maanden")
        Me.lblTaal.Text = ml_string(373, "Taal:")

        Me.grpBoxSirene.Text = ml_string(30, "Wijzigen sireneprogrammatie")
        Me.lblOmschrijvingSirene.Text = ml_string(32, "Omschrijving")
        Me.lblIngesteld.Text = ml_string(33, "Ingesteld op sirene op")
        Me.lblInstelling.Text = ml_string(374, "Instelling te wijzigen naar:")
        Me.Label3.Text = ml_string(35, "Sirenetijd")
        Me.Label4.Text = ml_string(36, "Sirenetoon")
        Me.Label6.Text = ml_string(37, "Installatienummer")
        Me.Label5.Text = ml_string(38, "Batterijtest")
        Me.lblPolariteit.Text = ml_string(39, "Polariteit")
        Me.Label7.Text = ml_string(190, "tamper bij kabelbreuk")
        Me.lblStrRemoteTest.Text = ml_string(43, "Remote test")
        Me.Label14.Text = ml_string(44, "Batterijtestfreq.")
        Me.btnSirenProgrammatie.Text = ml_string(87, "Toepassen")

        Me.GrpBoxInstallateursTesten.Text = ml_string(45, "Installateurstesten")
        Me.Label9.Text = ml_string(32, "Omschrijving")
        Me.Label10.Text = ml_string(47, "Vorig Resultaat")
        Me.Label11.Text = ml_string(53, "Activeren")
        Me.Label12.Text = ml_string(48, "Batterijmeetwaarde")
        Me.Label13.Text = ml_string(49, "Holdoff meting")
        Me.Label15.Text = ml_string(377, "Geluidtesttijd")
        Me.Label16.Text = ml_string(378, "Tampertest")
        Me.Label17.Text = ml_string(379, "Geluidstest")
        Me.Label18.Text = ml_string(376, "Tampertesttijd")
        Me.btnInstallateurtesten.Text = ml_string(87, "Toepassen")

        Me.label20.Text = ml_string(58, "Week")
        Me.label30.Text = ml_string(59, "Dag")
        Me.label21.Text = ml_string(57, "Uur")
        Me.Label23.Text = ml_string(55, "Min")
        Me.Label22.Text = ml_string(56, "Evenement")
        Me.label30test.Text = ml_string(380, "Tijdsverloop")
        Me.Label24.Text = ml_string(61, "Maand")
        Me.Label25.Text = ml_string(60, "Batterijmeetwaarde")
        Me.lblLaatsteEvenement.Text = ml_string(391, "Laatste evenement staat bovenaan")
        Me.chkBoxVisualEvenement.Text = ml_string(392, "Visualisatie wisselen")
        Me.btnVisualEvenement.Text = ml_string(56, "Evenement")

        Me.BestandToolStripMenuItem.Text = ml_string(381, "Bestand")
        Me.AfsluitenToolStripMenuItem.Text = ml_string(382, "Afsluiten")
        Me.CommunicatieToolStripMenuItem.Text = ml_string(383, "Communicatie")
        Me.EigenschappenToolStripMenuItem.Text = ml_string(384, "Eigenschappen")
        Me.GeavanceerdToolStripMenuItem.Text = ml_string(86, "Geavanceerd")
        Me.GegevensToolStripMenuItem.Text = ml_string(388, "Gegevens")
        Me.TaalToolStripMenuItem.Text = ml_string(389, "Taal")
        Me.LoginToolStripMenuItem.Text = ml_string(390, "Login")
        Me.InfoToolStripMenuItem.Text = ml_string(385, "Help")
        Me.HandleidingToolStripMenuItem.Text = ml_string(386, "Handleiding")
        Me.InfoToolStripMenuItem1.Text = ml_string(387, "Info")
    End Sub

#Region "Public Variable Declarations"


    'Constants

    'Instellingen en meetwaarden van de sirene

#End Region

#Region "Private Variable Declarations"
    'Serial status var
    Private Const SERSYNCSTART As String = "starten"
    ''' <summary>
    ''' Leaves room for the 258 bytes of table 1.
    ''' </summary>
    Private Const MAXRXBUF As Integer = 260
    ''' <summary>
    ''' Siren-time scale: 3, 4 and 5 times this give SIRENETIJDDRIEMIN, SIRENETIJDVIERMIN and
    ''' SIRENETIJDVIJFMIN.
    ''' </summary>
    Private Const TIMEMULTIPLY As Integer = 11520
    ''' <summary>
    ''' Scale for the two-byte sound-test time; 5 becomes 900.
    ''' </summary>
    Private Const TIMEMULTIPLYGELUIDTEST As Integer = 180
    ''' <summary>
    ''' Scale for the one-byte tamper-test time; 3 becomes 30.
    ''' </summary>
    Private Const TIMEMULTIPLYTAMPERTEST As Integer = 10
    ''' <summary>
    ''' Length byte that table 1 announces; ProcessRxBytes recognises table 1 by it.
    ''' </summary>
    Private Const MAXLENGTHTABLE1 As Integer = 255
    ''' <summary>
    ''' Number of table 2 bytes covered by its checksum.
    ''' </summary>
    Private Const MAXLENGTHTABLE2 As Integer = 30
    ''' <summary>
    ''' Stored in serTxBuf(0); SetTxTable sends this plus 2 bytes, and the checksum covers this
    ''' many.
    ''' </summary>
    Private Const MAXLENTX As Integer = 15
    Private Const SIRENETIJDDRIEMIN As Integer = 34560
    Private Const SIRENETIJDVIERMIN As Integer = 46080
    Private Const SIRENETIJDVIJFMIN As Integer = 57600
    ''' <summary>
    ''' Cap for the siren time, just under the 16-bit limit of 65535, since 6 * 11520 would exceed
    ''' it.
    ''' </summary>
    Private Const SIRENETIJDZESMIN As Integer = 65500



#End Region
End Class
