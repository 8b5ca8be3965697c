''' <summary>Customer records: the main window's buttons, the Gegevens window and the tamper warning.</summary>
<TestFixture>
Public Class RecordTests

    Private Shared Sub SlaOp(ByVal f As frmMain, ByVal nummer As Integer, ByVal bedrijf As String)
        ' Each call with a new number adds a row, which later tests browse and search.
        f.txtInstallatienummer.Text = CStr(nummer)
        f.txtBedrijf.Text = bedrijf
        f.btnOpslaan.PerformClick()
    End Sub

    ''' <summary>A mouse release on the control, as a user's click gives it.</summary>
    Public Shared Sub MouseUp(ByVal c As Control)
        ' OnMouseUp is protected, so it is reached through reflection. The tamper test uses it to
        ' mark the next combo-box change as the user's.
        GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
    End Sub

    <Test>
    Public Sub OpslaanStoresTheCustomerWithTheEventsReadZoekenAndNieuwFindIt()
        Using sirene As New SireneProces()
            Dim f As frmMain = sirene.StartWithSirene()
            f.txtBedrijf.Text = "Bouwbedrijf Peeters"
            f.txtGemeente.Text = "Gent"
            f.btnOpslaan.PerformClick()
            ' There is exactly one row after the first save, and its elements are in the dataset's
            ' XML namespace.
            Dim rij As XElement = XDocument.Load("Customer.xml").Root.Elements().Single()
            ' No number is typed in this test; the row takes 300, the number on the form after
            ' StartWithSirene.
            Assert.That(rij.Element("{http://tempuri.org/dsBedrijf.xsd}Installatienummer").Value, [Is].EqualTo("300"))
            Assert.That(rij.Element("{http://tempuri.org/dsBedrijf.xsd}Bedrijf").Value, [Is].EqualTo("Bouwbedrijf Peeters"))
            ' Weeks are stored two digits per event, as shown by the comparison with strweek
            ' below, and measurements four digits each from SiemensWaarde(2) onward.
            Assert.That(rij.Element("{http://tempuri.org/dsBedrijf.xsd}EvenementWeek").Value, Does.StartWith("0302"))
            Assert.That(rij.Element("{http://tempuri.org/dsBedrijf.xsd}EvenementSiemens").Value, Does.StartWith("00260052"))

            f.btnNieuwInstal.PerformClick()
            ' Nieuw clears the customer fields and offers number 1 here.
            Assert.That(f.txtInstallatienummer.Text, [Is].EqualTo("1"))
            Assert.That(f.txtBedrijf.Text, [Is].Empty)
            f.txtInstallatienummer.Text = "300"
            f.btnSearch.PerformClick()
            Assert.That(f.txtBedrijf.Text, [Is].EqualTo("Bouwbedrijf Peeters"))
            Assert.That(f.txtGemeente.Text, [Is].EqualTo("Gent"))

            ' A second save of the same number updates its row.
            f.txtGemeente.Text = "Brugge"
            f.btnOpslaan.PerformClick()
            ' Saving the same number again replaces its row, so the old town is gone from the
            ' file.
            Assert.That(File.ReadAllText("Customer.xml"), Does.Contain("Brugge").And.Not.Contain("Gent"))

            ' The stored event strings load back into the event and measurement arrays.
            Dim opgeslagen As String() = {frmMain.strweek, frmMain.strActieEvenement, frmMain.strSiemens}
            ' GetEvenementen parses the stored strings back into the arrays. Formatting the arrays
            ' the same way must give the strings again: two digits per week and per action, four
            ' per measurement.
            f.GetEvenementen()
            Assert.That({String.Concat(f.Evenementen.Skip(1).Select(Function(e) Format(e.Week, "00"))),
                         String.Concat(f.Evenementen.Skip(1).Select(Function(e) Format(e.ActieEvenement, "00"))),
                         String.Concat(f.SiemensWaarde.Skip(2).Select(Function(w) Format(w, "0000")))}, [Is].EqualTo(opgeslagen))

            ' A number with no record takes none of the events shown before.
            f.txtInstallatienummer.Text = "301"
            ' 301 has no row, so searching must clear the events shown before, and the new row
            ' stores no action string.
            f.btnSearch.PerformClick()
            f.btnOpslaan.PerformClick()
            rij = XDocument.Load("Customer.xml").Root.Elements().Single(Function(r) r.Element("{http://tempuri.org/dsBedrijf.xsd}Installatienummer").Value = "301")
            Assert.That(CStr(rij.Element("{http://tempuri.org/dsBedrijf.xsd}ActieEvenement")), [Is].Null.Or.Empty)

            ' With no number, Opslaan says so.
            Dim melding As String = Nothing
            OnDialog(Sub(d) melding = MessageText(d))
            f.txtInstallatienummer.Text = ""
            f.btnOpslaan.PerformClick()
            ' Only that some message appears is checked, not its wording.
            Assert.That(melding, [Is].Not.Null.And.Not.Empty)
        End Using
    End Sub

    <Test>
    Public Sub GegevensBrowsesTheStoredCustomers()
        Dim f As frmMain = StartMain(NewFolder())
        ' Saved out of order (7, 3, 12); the window browses in number order.
        SlaOp(f, 7, "Zeven")
        SlaOp(f, 3, "Drie")
        SlaOp(f, 12, "Twaalf")
        Dim gezien As New List(Of String)
        OnDialog(Sub(d)
                     Dim g As frmGegevens = DirectCast(d, frmGegevens)
                     gezien.Add(g.txtBedrijf.Text)
                     ' From Drie (3): next is Zeven, next is Twaalf, previous is Zeven, and start
                     ' is Drie again.
                     For Each knop As Button In {g.btnNext, g.btnNext, g.btnPrevious, g.btnStart}
                         knop.PerformClick()
                         gezien.Add(g.txtBedrijf.Text)
                     Next
                     g.txtInstallatienummer.Text = "12"
                     g.btnSearch.PerformClick()
                     gezien.Add(g.txtBedrijf.Text & " " & g.lblParInstallatienummer.Text)
                     g.txtInstallatienummer.Text = ""
                     g.btnSearch.PerformClick()
                     ' An empty search leaves the company empty and sets the number box to 0,
                     ' which is the " 0" at the end of the expected string.
                     gezien.Add(g.txtBedrijf.Text & " " & g.txtInstallatienummer.Text)
                 End Sub)
        f.GegevensToolStripMenuItem.PerformClick()
        Assert.That(String.Join(",", gezien), [Is].EqualTo("Drie,Zeven,Twaalf,Zeven,Drie,Twaalf 12, 0"))
    End Sub

    <Test>
    Public Sub HiddenRecordButtonsMakeTheCallTheirTextNames()
        Dim f As frmMain = StartMain(NewFolder())
        SlaOp(f, 3, "Drie")
        SlaOp(f, 7, "Zeven")
        ' OnClick is invoked by reflection because these buttons are hidden, and PerformClick does
        ' not fire on a control that cannot be selected.
        Dim klik As Action(Of Button) = Sub(b) GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
        klik(f.Button6)
        ' From number 7, Prev moves to 3.
        Assert.That({f.Button6.Text, f.txtInstallatienummer.Text, f.txtBedrijf.Text}, [Is].EqualTo({"Prev", "3", "Drie"}))
        klik(f.Button7)
        Assert.That({f.Button7.Text, f.txtInstallatienummer.Text, f.txtBedrijf.Text}, [Is].EqualTo({"Next", "7", "Zeven"}))
        klik(f.Button9)
        ' FindFree gives 1 while 3 and 7 are taken.
        Assert.That({f.Button9.Text, f.txtInstallatienummer.Text}, [Is].EqualTo({"FindFree", "1"}))
        f.txtBedrijf.Text = "Een"
        klik(f.Button4)
        ' Add puts the row in the dataset only, Close writes Customer.xml, and Open reloads it
        ' into the cleared dataset: rows 3, 7 and 1.
        Assert.That(File.ReadAllText("Customer.xml"), Does.Not.Contain("Een"), "Add keeps the row in memory")
        klik(f.Button3)
        Assert.That(File.ReadAllText("Customer.xml"), Does.Contain("Een"), "Close writes the file")
        f.DsBedrijf1.Clear()
        klik(f.Button2)
        Assert.That(f.DsBedrijf1.Tables("customer").Rows.Count, [Is].EqualTo(3), "Open reads it again")
    End Sub

    <Test>
    Public Sub FindInstallatienummerFirstNextPreviousLast()
        Dim f As frmMain = StartMain(NewFolder())
        SlaOp(f, 3, "Drie")
        SlaOp(f, 7, "Zeven")
        SlaOp(f, 12, "Twaalf")
        ' Expected: first is 3; next after 3 is 7, after 12 it stays 12; previous of 7 is 3, of 3
        ' stays 3; last from 7 is 12, and from 13, which is not stored, is 0.
        Assert.That({findInstallatienummer(FIRSTCOL, 0), findInstallatienummer(NEXTCOL, 3), findInstallatienummer(NEXTCOL, 12),
                     findInstallatienummer(PREVCOL, 7), findInstallatienummer(PREVCOL, 3), findInstallatienummer(LASTCOL, 7),
                     findInstallatienummer(LASTCOL, 13)},
                    [Is].EqualTo({3, 7, 12, 3, 3, 12, 0}))
    End Sub

    <Test>
    Public Sub TamperWarningFollowsOnlyAUsersChangeOfTamperBijKabelbreuk()
        Dim f As frmMain = StartMain(NewFolder())
        Dim meldingen As New List(Of String)
        ' The index is set from code with no mouse release first, so programming must give no
        ' cable-break warning.
        f.cmbGebalanceerd.SelectedIndex = 0
        OnDialog(Sub(d) meldingen.Add(MessageText(d)))
        f.btnSirenProgrammatie.PerformClick()
        Pump(300)
        Assert.That(meldingen, [Is].Empty, "a change from code gives no warning")

        ' A mouse release first marks the following change as the user's, and programming then
        ' warns exactly once.
        MouseUp(f.cmbGebalanceerd)
        f.cmbGebalanceerd.SelectedIndex = 1
        f.btnSirenProgrammatie.PerformClick()
        Assert.That(meldingen.Single(), Does.StartWith("Waarschuwing!" & vbCrLf & "Indien 'tamper bij kabelbreuk' actief gezet wordt"))

        ' An empty number is refused with a message.
        f.txtInstallatienummer.Text = ""
        OnDialog(Sub(d) meldingen.Add(MessageText(d)))
        f.btnSirenProgrammatie.PerformClick()
        Assert.That(meldingen.Last(), [Is].EqualTo("Installatienummer is te klein (min. 1"))
    End Sub
End Class
