''' <summary>The rules the siren link rests on, through frmMain's own receive and send code.</summary>
<TestFixture>
Public Class ProtocolTests

    ''' <summary>Table2's 30 data bytes, set by their index in the program's receive buffer.</summary>
    Private Shared Function Tabel2(ByVal ParamArray waarden() As Integer) As Byte()
        ' Arguments come in pairs of buffer index and value. Index i goes to t(i - 1) because the
        ' length byte comes first in the buffer. For example, Tabel2(16, 1, 17, 44) sets t(15) = 1
        ' and t(16) = 44.
        Dim t(29) As Byte
        For i As Integer = 0 To waarden.Length - 1 Step 2
            t(waarden(i) - 1) = CByte(waarden(i + 1))
        Next
        ' Framed as the siren stub frames it: length byte 30, the data, and their XOR.
        Return Global.Sirene.Sirene.Tabel(t)
    End Function

    ''' <summary>Hands each byte to ReceiveSerial, as the port's DataReceived handler does.</summary>
    Private Shared Sub Ontvang(ByVal f As frmMain, ByVal toestand As Integer, ByVal data() As Byte)
        ' The status chooses what ReceiveSerial expects. The tests below use 4 for Table1 and 5
        ' for Table2.
        f.nCommStatus = toestand
        For Each b As Byte In data
            ' ChrW keeps each byte value from 0 to 255 as its own code point.
            f.ReceiveSerial(ChrW(b))
        Next
    End Sub

    <Test>
    Public Sub BadChecksumIsNackedSplitTableIsReadAndNackedFrameIsResent()
        Const poort As String = "/dev/ttyUSB8"
        ' The pty is created before StartMain, so the port named in Intelli.xml exists when
        ' frmMain starts.
        Using pty As New Global.Sirene.Pty(poort)
            Dim folder As String = NewFolder()
            File.WriteAllText(Path.Combine(folder, "Intelli.xml"), "<RENDAVAN><COMPORT>" & poort & "</COMPORT><LANGUAGE>0</LANGUAGE></RENDAVAN>")
            Dim f As frmMain = StartMain(folder)
            Dim tabel1() As Byte = Global.Sirene.Sirene.Tabel(New Byte(255) {})
            ' Index 257 is Table1's checksum (1 length byte plus 256 data bytes). Flipping its
            ' lowest bit makes the checksum wrong.
            tabel1(257) = tabel1(257) Xor CByte(1)
            ' Buffer bytes 16 and 17 hold 1 and 44, so the installation number is 1 * 256 + 44 =
            ' 300. Byte 9 is the tone, 3, which the frame must carry back.
            Dim tweede() As Byte = Tabel2(16, 1, 17, 44, 9, 3)
            ' The siren's side runs on a worker thread while the test thread pumps messages, so
            ' frmMain's handlers can answer it.
            Dim peer As Task(Of Byte()()) = Task.Run(Function()
                                                         pty.Zend("j")
                                                         pty.Wacht("o", 3000)
                                                         pty.Zend("o")
                                                         pty.Wacht("starten", 3000)
                                                         pty.Zend("o")
                                                         Threading.Thread.Sleep(50)
                                                         pty.Zend(tabel1)
                                                         Dim antwoord1() As Byte = pty.Lees(1, 3000)
                                                         ' Table2 arrives in two pieces 100 ms apart, and the
                                                         ' program must join them before it checks the table.
                                                         pty.Zend(tweede.Take(10).ToArray())
                                                         Threading.Thread.Sleep(100)
                                                         pty.Zend(tweede.Skip(10).ToArray())
                                                         Dim antwoord2() As Byte = pty.Lees(1, 3000)
                                                         Dim frame1() As Byte = pty.Lees(17, 3000)
                                                         ' The first frame is nacked, so the program must
                                                         ' send the identical frame again.
                                                         pty.Zend("!")
                                                         Dim frame2() As Byte = pty.Lees(17, 3000)
                                                         pty.Zend("o")
                                                         Return {antwoord1, antwoord2, frame1, frame2}
                                                     End Function)
            Assert.That(PumpUntil(Function() peer.IsCompleted, 20000))
            Dim r()() As Byte = peer.Result
            Assert.That(r(0), [Is].EqualTo({AscW("!"c)}), "Table1 with a wrong checksum is nacked")
            Assert.That(r(1), [Is].EqualTo({AscW("o"c)}), "Table2 in two pieces is acked")
            Assert.That(frmMain.IngesteldSirene.Installatienummer, [Is].EqualTo(300))
            Assert.That(r(2)(0), [Is].EqualTo(3), "the frame carries the tone read back")
            ' Byte 16 is the XOR of frame bytes 0 to 14, the same range the siren stub checks.
            Assert.That(r(2)(16), [Is].EqualTo(Global.Sirene.Sirene.Checksum(r(2), 0, 15)))
            Assert.That(r(3), [Is].EqualTo(r(2)), "the nacked frame is sent again")
        End Using
    End Sub

    <Test>
    Public Sub Table2NibblesSixteenBitValuesAndTestFlags()
        Dim f As frmMain = StartMain(NewFolder())
        ' Examples: firmware 35 is &H23, whose low nibble 3 is asserted below. Byte 15 &H12 gives
        ' remote test 2 and battery fault detection 1. Bytes 22 and 23 give 2 * 256 + 28 = 540,
        ' which is 540 / 180 = 3 s of sound test. Byte 24, 50, is 50 / 10 = 5 s of tamper test.
        ' Bytes 18 to 21 give the flags 0, 1, 0, 1.
        Ontvang(f, 5, Tabel2(5, 7, 6, 9, 8, 35, 15, &H12, 16, 1, 17, 44, 18, 0, 19, 1, 20, 0, 21, 1,
                             22, 2, 23, 28, 24, 50, 25, 100, 26, 3, 27, 232))
        Dim s As clsParameters = frmMain.IngesteldSirene
        Assert.That({s.EvenementenTeller, s.BatterijMaandTeller, s.Firmware}, [Is].EqualTo({7, 9, 35}))
        Assert.That(s.ShowTriggerPolariteit And Not s.ShowPolariteit, "firmware low nibble 3")
        Assert.That({s.RemoteTestActiveren, s.Batterijfoutdetectie}, [Is].EqualTo({2, 1}))
        Assert.That({s.Installatienummer, s.Geluidtesttijd, s.Tampertesttijd, s.Siemensmeting}, [Is].EqualTo({300, 3, 5, 32}))
        Assert.That(s.Holdoffmeting, [Is].EqualTo(12.98).Within(0.01))
        Assert.That({s.Holdofftest, s.Siemenstest, s.Geluidstest, s.Tampertest}, [Is].EqualTo({False, True, False, True}))
        ' A good Table2 moves the status from 5 to 6.
        Assert.That(f.nCommStatus, [Is].EqualTo(6))

        ' A wrong checksum leaves the values as they were.
        Dim fout() As Byte = Tabel2(16, 0, 17, 9)
        ' fout(31) is the checksum byte (1 length byte plus 30 data bytes). With it flipped the
        ' whole table is rejected, so number 9 must not replace 300.
        fout(31) = fout(31) Xor CByte(1)
        Ontvang(f, 5, fout)
        Assert.That(s.Installatienummer, [Is].EqualTo(300))
    End Sub

    <Test>
    Public Sub SirenTimeReadBackIsRoundedToWholeSteps()
        Dim f As frmMain = StartMain(NewFolder())
        ' Each case pairs a raw 16-bit siren time with the step expected back. 46081 and 60000
        ' both give 5.
        For Each geval As Integer() In {({20000, 2}), ({28800, 3}), ({34561, 4}), ({46081, 5}), ({60000, 5}), ({65500, 6})}
            ' Buffer bytes 10 and 11 take the high and low byte: 20000 gives 78 and 32.
            Ontvang(f, 5, Tabel2(10, geval(0) >> 8, 11, geval(0) And 255))
            Assert.That(frmMain.IngesteldSirene.Sirenetijd, [Is].EqualTo(geval(1)), "raw " & geval(0))
        Next
    End Sub

    <Test>
    Public Sub Table1EventNibblesAndMeasurements()
        Dim f As frmMain = StartMain(NewFolder())
        Dim t(255) As Byte
        ' Measurement byte 1 is expected back as SiemensWaarde(2), 26 for raw 124.
        t(1) = 124
        ' Event 1's bytes, in the stub's Tabel1 layout: &H24 is number 2 and action 4, 30 is the
        ' minute, (14 << 3) Or 3 = 115 packs hour 14 with day 3, and 2 is the week.
        t(128) = &H24
        t(160) = 30
        t(192) = (14 << 3) Or 3
        t(224) = 2
        Ontvang(f, 4, Global.Sirene.Sirene.Tabel(t))
        Dim e As clsEvenement = f.Evenementen(1)
        Assert.That({e.NrEvenement, e.ActieEvenement, e.Min, e.Uur, e.Dag, e.Week}, [Is].EqualTo({2, 4, 30, 14, 3, 2}))
        Assert.That(f.SiemensWaarde(2), [Is].EqualTo(26))
        ' A good Table1 moves the status from 4 to 5.
        Assert.That(f.nCommStatus, [Is].EqualTo(5))
    End Sub

    <Test>
    Public Sub HoldoffVoltageBands()
        Dim f As frmMain = StartMain(NewFolder())
        ' Each pair of inputs, 10.45 and 10.46, then 13.26 and 13.27, falls on either side of a
        ' band edge; 0 shows no reading.
        Assert.That({f.UHoldoff(0.0), f.UHoldoff(10.45), f.UHoldoff(10.46), f.UHoldoff(12.0), f.UHoldoff(13.26), f.UHoldoff(13.27)},
                    [Is].EqualTo({"---", "<10,6", "10,6", "12,3", "14,3", ">=14,5"}))
    End Sub

    <Test>
    Public Sub InstallationNumberOutsideItsRangeIsRefused()
        Dim f As frmMain = StartMain(NewFolder())
        Dim meldingen As New List(Of String)
        ' 0 and 70000 lie outside 1 to 65535, and each must be refused with its own message.
        For Each nummer As String In {"0", "70000"}
            f.txtInstallatienummer.Text = nummer
            ' A new handler is set each pass, because a handler stops after one dialog.
            OnDialog(Sub(d) meldingen.Add(MessageText(d)))
            f.btnSirenProgrammatie.PerformClick()
        Next
        Assert.That(meldingen, [Is].EqualTo({"Installatienummer is te klein (min. 1", "Installatienummer is te groot (max. 65535"}))
        Assert.That(frmMain.InstelSirene.Installatienummer, [Is].Not.EqualTo(70000))
    End Sub
End Class
