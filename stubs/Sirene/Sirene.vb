''' <summary>
''' Stand-in for the alarm siren (stubs/, not part of RendaVan). It plays the siren's side of the
''' serial exchange that frmMain.Communicatie.vb expects (ReceiveSerial, TransmitSerial,
''' ProcessRxTable) on a pseudo-terminal linked at the path given, so that the program's own serial
''' code runs on it.
''' Written from the program's side of the protocol alone; its first state comes from a file.
''' Usage: mono Sirene.exe /dev/ttyUSB0 sirene.txt
''' </summary>
Public Module Sirene
    ''' <summary>The settings as the parameter frame carries them: index 1 to 16 are its bytes 1 to 16.</summary>
    Private Instelling(16) As Byte
    Private ReadOnly Plaats As New Dictionary(Of String, Integer()) From {
        {"toon", {1, 1}}, {"sirenetijd", {2, 2}}, {"polariteit", {4, 1}}, {"batterijtest", {5, 1}},
        {"batterijtestfrequentie", {6, 1}}, {"batterijfout_remote", {7, 1}}, {"installatienummer", {8, 2}},
        {"holdofftest", {10, 1}}, {"siemenstest", {11, 1}}, {"geluidstest", {12, 1}}, {"tampertest", {13, 1}},
        {"geluidtesttijd", {14, 2}}, {"tampertesttijd", {16, 1}}}
    Private Firmware, EvenementenTeller, MaandTeller, Siemensmeting As Byte
    Private Holdoffmeting As Integer
    Private Meetwaarden(128) As Byte
    ''' <summary>When the sound test (12) and the tamper test (13) that the siren runs are over.</summary>
    Private TestEinde(13) As Date
    ''' <summary>Per event 1 to 32: number, action, week, day, hour, minute.</summary>
    Private Evenementen(32)() As Integer

    Public Function Main(ByVal args() As String) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("gebruik: mono Sirene.exe <poort, b.v. /dev/ttyUSB0> <toestandsbestand>")
            Return 2
        End If
        LeesToestand(args(1))
        Using poort As New Pty(args(0))
            AddHandler Console.CancelKeyPress, Sub() poort.Dispose()
            Console.WriteLine("sirene op " & poort.Link & " (" & poort.SlaveName & ")")
            Do
                If poort.Luistert() Then Uitwisseling(poort)
                Threading.Thread.Sleep(300)
            Loop
        End Using
    End Function

    Private Sub LeesToestand(ByVal bestand As String)
        For i As Integer = 1 To 32
            Evenementen(i) = New Integer(5) {}
        Next
        Dim nr As Integer = 0
        For Each regel As String In IO.File.ReadAllLines(bestand)
            Dim delen() As String = regel.Split("#"c)(0).Split("="c)
            If delen.Length <> 2 Then Continue For
            Dim naam As String = delen(0).Trim()
            Dim waarden() As Integer = delen(1).Split({" "c, ","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(w) CInt(w)).ToArray()
            Select Case naam
                Case "firmware" : Firmware = CByte(waarden(0))
                Case "evenemententeller" : EvenementenTeller = CByte(waarden(0))
                Case "maandteller" : MaandTeller = CByte(waarden(0))
                Case "siemensmeting" : Siemensmeting = CByte(waarden(0))
                Case "holdoffmeting" : Holdoffmeting = waarden(0)
                Case "meetwaarden"
                    For i As Integer = 0 To Math.Min(waarden.Length, 128) - 1
                        Meetwaarden(i + 1) = CByte(waarden(i))
                    Next
                Case "evenement"
                    nr += 1
                    Evenementen(nr) = waarden
                Case Else
                    Dim p() As Integer = Plaats(naam)
                    If p(1) = 2 Then
                        Instelling(p(0)) = CByte(waarden(0) >> 8)
                        Instelling(p(0) + 1) = CByte(waarden(0) And 255)
                    Else
                        Instelling(p(0)) = CByte(waarden(0))
                    End If
            End Select
        Next
    End Sub

    ''' <summary>
    ''' One exchange: 'j'; the program's ack is answered with 'o'; "starten" with 'o'; Table1 and
    ''' Table2 follow, each after the answer to the one before; then the parameter frame, answered
    ''' 'o' when its checksum holds (its settings are kept) and '!' when not (up to three tries).
    ''' </summary>
    Private Sub Uitwisseling(ByVal poort As Pty)
        poort.Leeg()
        poort.Zend("j")
        If Not poort.Wacht("o", 300) Then Return
        poort.Zend("o")
        If Not poort.Wacht("starten", 500) Then Return
        poort.Zend("o")
        Threading.Thread.Sleep(50)
        poort.Zend(Tabel(Tabel1()))
        poort.Lees(1, 500)
        poort.Zend(Tabel(Tabel2()))
        poort.Lees(1, 500)
        For poging As Integer = 1 To 3
            Dim frame() As Byte = poort.Lees(17, 1000)
            If frame Is Nothing Then Return
            Dim goed As Boolean = Checksum(frame, 0, 15) = frame(16)
            Console.WriteLine(String.Format("frame: toon {0}, sirenetijd {1}, polariteit {2}, batterijtest {3}, frequentie {4}, fout/remote {5:X2}, " &
                "installatienummer {6}, testen {7}{8}{9}{10}, geluidtesttijd {11}, tampertesttijd {12}: {13}",
                frame(0), frame(1) * 256 + frame(2), frame(3), frame(4), frame(5), frame(6), frame(7) * 256 + frame(8),
                frame(9), frame(10), frame(11), frame(12), frame(13) * 256 + frame(14), frame(15), If(goed, "o", "checksum fout, !")))
            If goed Then
                ' A requested test (bytes 10 to 13) starts; a frame without it leaves a running test be.
                For i As Integer = 1 To 16
                    If i < 10 OrElse i > 13 OrElse frame(i - 1) <> 0 Then Instelling(i) = frame(i - 1)
                Next
                ' The sound test runs its time at 180 units, the tamper test at 10, per second "(s)".
                If frame(11) <> 0 Then TestEinde(12) = Date.Now.AddSeconds((frame(13) * 256 + frame(14)) / 180)
                If frame(12) <> 0 Then TestEinde(13) = Date.Now.AddSeconds(frame(15) / 10)
                poort.Zend("o")
                Return
            End If
            poort.Zend("!")
        Next
    End Sub

    ''' <summary>Table1: 128 measurements, then per event number/action, minute, hour/day and week.</summary>
    Private Function Tabel1() As Byte()
        Dim t(255) As Byte
        For i As Integer = 1 To 128
            t(i - 1) = Meetwaarden(i)
        Next
        For i As Integer = 1 To 32
            Dim e() As Integer = Evenementen(i)
            t(127 + i) = CByte((e(0) << 4) Or e(1))
            t(159 + i) = CByte(e(5))
            t(191 + i) = CByte((e(4) << 3) Or e(3))
            t(223 + i) = CByte(e(2))
        Next
        Return t
    End Function

    ''' <summary>
    ''' Table2: counters and firmware, the settings at bytes 9 to 24, then the measurements. A test
    ''' is reported (bytes 18 to 21 with the length byte) while it runs: the sound and tamper tests
    ''' until their time is over, the two measurements in this one report.
    ''' </summary>
    Private Function Tabel2() As Byte()
        Dim t(29) As Byte
        t(4) = EvenementenTeller
        t(5) = MaandTeller
        t(7) = Firmware
        For i As Integer = 12 To 13
            If Date.Now >= TestEinde(i) Then Instelling(i) = 0
        Next
        Array.Copy(Instelling, 1, t, 8, 16)
        Instelling(10) = 0
        Instelling(11) = 0
        t(24) = Siemensmeting
        t(25) = CByte(Holdoffmeting >> 8)
        t(26) = CByte(Holdoffmeting And 255)
        Return t
    End Function

    ''' <summary>Length byte (255 for the 256 bytes of Table1), the data, and their XOR.</summary>
    Public Function Tabel(ByVal data() As Byte) As Byte()
        Dim t(data.Length + 1) As Byte
        t(0) = CByte(If(data.Length = 256, 255, data.Length))
        data.CopyTo(t, 1)
        t(data.Length + 1) = Checksum(data, 0, data.Length)
        Return t
    End Function

    Public Function Checksum(ByVal data() As Byte, ByVal start As Integer, ByVal count As Integer) As Byte
        Dim x As Byte = 0
        For i As Integer = start To start + count - 1
            x = x Xor data(i)
        Next
        Return x
    End Function
End Module
