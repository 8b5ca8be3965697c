''' <summary>Reading, programming and testing the siren, through frmMain and the siren stand-in on a pseudo-terminal.</summary>
<TestFixture>
Public Class SerialTests

    <Test>
    Public Sub ReadShowsTheSirenAndItsLossShowsFailure()
        Dim sirene As New SireneProces()
        Dim f As frmMain
        Try
            f = sirene.StartWithSirene()
            Assert.That(f.lblParSirenetijd.Text, [Is].EqualTo("4 min"))
            Assert.That(f.lblParSirenetoon.Text, [Is].EqualTo("3"))
            Assert.That(f.lblParPolariteit.Text, [Is].EqualTo("Positief"))
            Assert.That(f.lblFirmWareVersie.Text, [Is].EqualTo("20"))
            Assert.That(f.lblTypeSIrene.Text, [Is].EqualTo("Graad 4"))
            Assert.That(f.lblIndienst.Text, [Is].EqualTo("7"))
            ' Only the first row of each list is checked. The event row is matched by a pattern
            ' because the number of spaces after "tamper" is not fixed.
            Assert.That(f.LstEvenementen.Items(0), Does.Match("^  01    1    18    45    tamper +actief"))
            Assert.That(f.lstSiemenswaarde.Items(0), [Is].EqualTo("   001        10"))
            ' The first read seeds the settings to change.
            Assert.That(f.UpDownSirentijd.Value, [Is].EqualTo(4))
            ' Tone 3 becomes index 2, one less than the tone. The programming test relies on the
            ' same mapping the other way round, where index 5 is sent as tone 6.
            Assert.That(f.cmbSireneToon.SelectedIndex, [Is].EqualTo(2))
        Finally
            sirene.Dispose()
        End Try
        ' Losing the siren must both set the failure status within 10 seconds and reset the
        ' parameter labels to "???", so no stale value stays on screen.
        Assert.That(PumpUntil(Function() f.ToolStripStatusDevice.Text.StartsWith("Verbinding met de sirene is niet geslaagd"), 10000))
        Assert.That(f.lblParSirenetijd.Text, [Is].EqualTo("???"))
    End Sub

    <Test>
    Public Sub ComPoortOpenenAndSluitenShowThePortState()
        Dim f As frmMain
        Using sirene As New SireneProces()
            f = sirene.StartWithSirene()
            Assert.That(f.ToolStripStatusCom.Text.Trim(), [Is].EqualTo("ComPoort is geopend"))
            Assert.That(f.StatusCom.Text, [Is].EqualTo(SireneProces.Poort & " is geopend"))
        End Using
        ' Closed while the siren does not answer.
        Assert.That(PumpUntil(Function() f.ToolStripStatusDevice.Text.StartsWith("Verbinding met de sirene is niet geslaagd"), 10000))
        ' While the port is open, this menu item closes it, and its text changes to name the next
        ' action.
        f.OpenenToolStripMenuItem.PerformClick()
        Assert.That(f.SerialPort.IsOpen, [Is].False)
        Assert.That(f.ToolStripStatusCom.Text.Trim(), [Is].EqualTo("ComPoort is gesloten"))
        Assert.That(f.OpenenToolStripMenuItem.Text, [Is].EqualTo("ComPoort Openen"))
        Assert.That(f.StatusCom.Text, [Is].EqualTo(SireneProces.Poort & " is gesloten"))
        Using sirene As New SireneProces()
            f.OpenenToolStripMenuItem.PerformClick()
            Assert.That(f.ToolStripStatusCom.Text.Trim(), [Is].EqualTo("ComPoort is geopend"))
            Assert.That(f.OpenenToolStripMenuItem.Text, [Is].EqualTo("ComPoort Sluiten"))
            Assert.That(PumpUntil(Function() SireneProces.Geslaagd(f), 10000))
        End Using
    End Sub

    <Test>
    Public Sub ZoekenFindsTheSirensPortAndOkSavesIt()
        Using sirene As New SireneProces()
            ' A new folder has no saved port yet, so the program starts with the default COM1.
            Dim folder As String = NewFolder()
            Dim f As frmMain = StartMain(folder)
            ' OK with no port chosen (the saved COM1 is not listed) keeps the saved port.
            OnDialog(Sub(d) DirectCast(d, frmEigenschappen).OK_Button.PerformClick())
            f.EigenschappenToolStripMenuItem.PerformClick()
            Assert.That(File.ReadAllText(Path.Combine(folder, "Intelli.xml")), Does.Contain("<COMPORT>COM1</COMPORT>"))
            Dim gevonden As String = Nothing
            OnDialog(Sub(d)
                         Dim e As frmEigenschappen = DirectCast(d, frmEigenschappen)
                         e.btnSearch.PerformClick()
                         ' The wait ends once btnSearch is enabled again, which the test takes as
                         ' the end of the search. It allows up to two minutes.
                         PumpUntil(Function() e.btnSearch.Enabled, 120000)
                         ' The result text is read before OK closes the dialog.
                         gevonden = e.lblCommunication.Text
                         e.OK_Button.PerformClick()
                     End Sub)
            f.EigenschappenToolStripMenuItem.PerformClick()
            Assert.That(gevonden, [Is].EqualTo("Com poort is geopend en verbinding is geslaagd."))
            ' After a successful search, OK saves the found port in place of COM1.
            Assert.That(File.ReadAllText(Path.Combine(folder, "Intelli.xml")), Does.Contain("<COMPORT>" & SireneProces.Poort & "</COMPORT>"))
        End Using
    End Sub

    <Test>
    Public Sub ToepassenProgramsTheSirenAndTheReadBackShowsIt()
        Using sirene As New SireneProces()
            Dim f As frmMain = sirene.StartWithSirene()
            f.UpDownSirentijd.Value = 6
            f.cmbSireneToon.SelectedIndex = 5
            f.txtInstallatienummer.Text = "4321"
            f.btnSirenProgrammatie.PerformClick()
            ' The installation number label changes only after the read-back that follows
            ' programming, so waiting on it means the other labels are current too.
            Assert.That(PumpUntil(Function() f.lblParInstallatienummer.Text = "4321", 10000))
            Assert.That(sirene.Uitvoer, Does.Contain("toon 6, sirenetijd 65500, polariteit 1"))
            Assert.That(f.lblParSirenetoon.Text, [Is].EqualTo("6"))
            Assert.That(f.lblParSirenetijd.Text, [Is].EqualTo("6 min"))
        End Using
    End Sub

    <Test>
    Public Sub InstallerTestCountsDownShowsItsResultAndCanBeAskedAgain()
        Using sirene As New SireneProces()
            Dim f As frmMain = sirene.StartWithSirene()
            ' Two passes prove that a finished test can be requested again.
            For keer As Integer = 1 To 2
                f.chkGeluidsTest.Checked = True
                f.UpDownGeluidtesttijd.Value = 5
                f.btnInstallateurtesten.PerformClick()
                ' The progress bar maximum follows from the test time of 5. The countdown counts
                ' as over once the bar is hidden again.
                Assert.That(f.ToolStripProgressBarCom.Maximum, [Is].EqualTo(17))
                Assert.That(PumpUntil(Function() f.ToolStripStatusDevice.Text.StartsWith("Sirene aan het testen"), 5000))
                ' The siren reports the test while it runs; then it can be asked again.
                Assert.That(PumpUntil(Function() f.lblGeluidsTest.Text = "actief", 5000), "request " & keer & " runs")
                Assert.That(PumpUntil(Function() Not f.ToolStripProgressBarCom.Visible AndAlso SireneProces.Geslaagd(f), 15000), "the countdown ends")
                Assert.That(Text.RegularExpressions.Regex.Matches(sirene.Uitvoer, "testen 0010, geluidtesttijd 900").Count, [Is].EqualTo(keer))
                Assert.That(PumpUntil(Function() f.lblGeluidsTest.Text <> "actief", 5000), "request " & keer & " is over")
                ' The request clears its checkbox, so each pass must check it again.
                Assert.That(f.chkGeluidsTest.Checked, [Is].False)
            Next
        End Using
    End Sub

    <Test>
    Public Sub AdvancedSettingsGoIntoTheNextFrameAndWarnOnAMouseChange()
        Using sirene As New SireneProces()
            Dim f As frmMain = sirene.StartWithSirene()
            Dim waarschuwing As String = Nothing
            OnDialog(Sub(d)
                         Dim a As frmAdvanced = DirectCast(d, frmAdvanced)
                         Assert.That(a.cmbRemote.Visible, "firmware 20 shows the remote test")
                         ' A nested handler catches the message box that the mouse change raises
                         ' and keeps its text.
                         OnDialog(Sub(m) waarschuwing = MessageText(m))
                         ' The warning is set off by the simulated mouse-up on cmbRemote, which
                         ' comes before the index change.
                         RecordTests.MouseUp(a.cmbRemote)
                         a.cmbRemote.SelectedIndex = 1
                         a.cmbBatterijfoutdetectie.SelectedIndex = 1
                         a.btnInstallateurtesten.PerformClick()
                     End Sub)
            f.GeavanceerdToolStripMenuItem.PerformClick()
            Assert.That(waarschuwing, Does.StartWith("Waarschuwing !"))
            ' Remote index 1 and battery fault detection index 1 travel together in one value,
            ' "fout/remote 11".
            Assert.That(PumpUntil(Function() sirene.Uitvoer.Contains("fout/remote 11"), 10000))
            Assert.That(PumpUntil(Function() f.lblRemoteTest.Text = "actief, protocol1", 5000))
        End Using
    End Sub

    <Test>
    Public Sub AnUnknownPolarityIsSentBackAsItWas()
        Using sirene As New SireneProces(SireneProces.Toestand.Replace("polariteit = 1", "polariteit = 3"))
            Dim f As frmMain = sirene.StartWithSirene()
            OnDialog(Sub(d)
                         Dim a As frmAdvanced = DirectCast(d, frmAdvanced)
                         a.cmbBatterijfoutdetectie.SelectedIndex = 1
                         a.btnInstallateurtesten.PerformClick()
                     End Sub)
            f.GeavanceerdToolStripMenuItem.PerformClick()
            ' With only battery fault detection set, the combined value is "fout/remote 10";
            ' compare the "11" of the remote test.
            Assert.That(PumpUntil(Function() sirene.Uitvoer.Contains("fout/remote 10"), 10000))
            f.UpDownSirentijd.Value = 6
            f.btnSirenProgrammatie.PerformClick()
            Assert.That(PumpUntil(Function() sirene.Uitvoer.Contains("sirenetijd 65500"), 10000))
            ' The unknown polarity 3 must be sent back unchanged. The pattern rejects any
            ' "polariteit" followed by something other than 3.
            Assert.That(sirene.Uitvoer, Does.Contain("polariteit 3").And.Not.Match("polariteit [^3]"))
        End Using
    End Sub
End Class
