''' <summary>
''' Runs the siren stand-in (stubs/Sirene) at Poort with the state below (or the one given), and keeps what it prints.
''' StartWithSirene starts frmMain with COMPORT pointing at it and waits for the first good read.
''' </summary>
Public Class SireneProces
    Implements IDisposable

    Public Const Poort As String = "/dev/ttyUSB9"
    Public Const Toestand As String =
        "firmware = 20" & vbLf & "evenemententeller = 2" & vbLf & "maandteller = 7" & vbLf &
        "siemensmeting = 100" & vbLf & "holdoffmeting = 1000" & vbLf & "toon = 3" & vbLf & "sirenetijd = 46080" & vbLf &
        "polariteit = 1" & vbLf & "batterijtest = 0" & vbLf & "batterijtestfrequentie = 4" & vbLf &
        "batterijfout_remote = 0" & vbLf & "installatienummer = 300" & vbLf & "geluidtesttijd = 540" & vbLf &
        "tampertesttijd = 30" & vbLf & "meetwaarden = 0 124 62" & vbLf &
        "evenement = 1 4 2 3 14 30" & vbLf & "evenement = 2 2 3 5 9 15" & vbLf

    Private ReadOnly proces As Diagnostics.Process
    ''' <summary>
    ''' The output event runs on another thread than the test, so every access to this buffer holds
    ''' its lock.
    ''' </summary>
    Private ReadOnly gelezen As New Text.StringBuilder()

    Public Sub New(Optional ByVal begintoestand As String = Toestand)
        Dim bestand As String = Path.Combine(Path.GetTempPath(), "sirene-test.txt")
        File.WriteAllText(bestand, begintoestand)
        proces = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono",
            """" & Path.Combine(AppFolder, "Sirene.exe") & """ " & Poort & " """ & bestand & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler proces.OutputDataReceived, Sub(s, e)
                                                  SyncLock gelezen
                                                      gelezen.AppendLine(e.Data)
                                                  End SyncLock
                                              End Sub
        ' Asynchronous reading starts only after the handler is attached.
        proces.BeginOutputReadLine()
        Assert.That(PumpUntil(Function() Uitvoer.Contains("sirene op"), 20000), "the stand-in started")
    End Sub

    Public ReadOnly Property Uitvoer As String
        Get
            SyncLock gelezen
                Return gelezen.ToString()
            End SyncLock
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Kill is skipped if the process has already ended. WaitForExit makes sure it is gone
        ' before its port is deleted.
        If Not proces.HasExited Then proces.Kill()
        proces.WaitForExit()
        File.Delete(Poort)
    End Sub

    Public Shared Function Geslaagd(ByVal f As frmMain) As Boolean
        ' Only the success status starts with this text; the failure status starts with "niet
        ' geslaagd" in its place.
        Return f.ToolStripStatusDevice.Text.StartsWith("Verbinding met de sirene is geslaagd")
    End Function

    ''' <summary>Starts frmMain in a new folder whose Intelli.xml names this stand-in's port.</summary>
    Public Function StartWithSirene() As frmMain
        Dim folder As String = NewFolder()
        File.WriteAllText(Path.Combine(folder, "Intelli.xml"), "<RENDAVAN><COMPORT>" & Poort & "</COMPORT><LANGUAGE>0</LANGUAGE></RENDAVAN>")
        Dim f As frmMain = StartMain(folder)
        ' Waiting also for installatienummer 300 from the state file ensures the whole first read
        ' has been shown, not just the connection status.
        Assert.That(PumpUntil(Function() Geslaagd(f) AndAlso f.lblParInstallatienummer.Text = "300", 20000), "the siren was read")
        Return f
    End Function
End Class
