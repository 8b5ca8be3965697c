''' <summary>The Taal menu and the language files.</summary>
<TestFixture>
Public Class LanguageTests

    <Test>
    Public Sub TaalRelabelsTheWindowInEachLanguageAndTheChoiceStays()
        Dim folder As String
        Using sirene As New SireneProces()
            Dim f As frmMain = sirene.StartWithSirene()
            ' The current directory is where the language files are read from and where
            ' Intelli.xml is checked after the start.
            folder = Directory.GetCurrentDirectory()
            Assert.That(LoginNaam(f), [Is].EqualTo("Gebruikersnaam"))
            ' The tone box is set to index 4 once. Each pass checks that it then shows that
            ' language's text for id 95, so the selection survives the relabelling.
            f.cmbSireneToon.SelectedIndex = 4
            ' The codes are in menu order: menu item taal is compared against
            ' multilang.<codes(taal)>.resx.
            Dim codes() As String = {"nl", "fr", "en", "es", "cz", "ge", "gr", "hu", "sw", "it", "no", "fi", "de", "pl", "po"}
            For taal As Integer = 0 To 14
                Dim tekst As Dictionary(Of String, String) = ReadLanguageFile(Path.Combine(folder, "multilang." & codes(taal) & ".resx"))
                f.TaalToolStripMenuItem.PerformClick()
                ' The menu is opened before each choice and must hold 15 items, one per code.
                Assert.That(f.TaalToolStripMenuItem.DropDownItems.Count, [Is].EqualTo(15))
                f.TaalToolStripMenuItem.DropDownItems(taal).PerformClick()
                Assert.That(f.GrpBoxKlantengegevens.Text, [Is].EqualTo(tekst("_13")), codes(taal))
                ' Each language has its own label id: 270 to 273 for the first four items, then
                ' 280 to 290. For example, item 4 (cz) expects id 280.
                Assert.That(f.lblLanguage.Text, [Is].EqualTo(tekst("_" & {270, 271, 272, 273, 280, 281, 282, 283, 284, 285, 286, 287, 288, 289, 290}(taal))))
                Assert.That(f.cmbSireneToon.Text, [Is].EqualTo(tekst("_95")), "the tone chosen stays chosen")
                ' Row 0 of the events list must contain the texts for ids 125 and 99 in the chosen
                ' language.
                Assert.That(f.LstEvenementen.Items(0), Does.Contain(tekst("_125")).And.Contain(tekst("_99")), "the events list")
                Assert.That(f.ToolStripStatusCom.Text.Trim(), [Is].EqualTo(tekst("_163").Trim()), "the port status")
            Next
            f.TaalToolStripMenuItem.PerformClick()
            ' Item 2 (en) is chosen last, and the choice must be stored in Intelli.xml as LANGUAGE
            ' 2.
            f.TaalToolStripMenuItem.DropDownItems(2).PerformClick()
            Assert.That(File.ReadAllText(Path.Combine(folder, "Intelli.xml")), Does.Contain("<LANGUAGE>2</LANGUAGE>"))
            Assert.That(LoginNaam(f), [Is].EqualTo("User name"), "Login opens in the new language")
        End Using

        ' StartMain resets strLang to "0", so an English window after the restart can only come
        ' from the stored Intelli.xml.
        Dim herstart As frmMain = StartMain(folder)
        Assert.That(herstart.GrpBoxKlantengegevens.Text, [Is].EqualTo("Customer data"), "a restart comes up in English")
        Assert.That(herstart.chkBatterijTest.Text, [Is].EqualTo("not active"))
    End Sub

    ''' <summary>
    ''' The handler is set before the click, because the modal dialog keeps the click from returning
    ''' until it is closed.
    ''' </summary>
    Private Function LoginNaam(ByVal f As frmMain) As String
        Dim naam As String = Nothing
        OnDialog(Sub(d) naam = DirectCast(d, frmLogin).lblUserName.Text)
        f.LoginToolStripMenuItem.PerformClick()
        Return naam
    End Function

    <Test>
    Public Sub TheChosenFileLiesOverTheDutchOne()
        Dim folder As String = NewFolder()
        Directory.SetCurrentDirectory(folder)
        ' The French file is rewritten as the Dutch file's header (everything before the first
        ' data element) plus a single entry, id 13.
        File.WriteAllText(Path.Combine(folder, "multilang.fr.resx"),
            File.ReadAllText(Path.Combine(folder, "multilang.nl.resx")).Split({"  <data "}, StringSplitOptions.None)(0) &
            "  <data name=""_13"" xml:space=""preserve""><value>Données client</value></data>" & vbLf & "</root>")
        ' Code 1 reads the French file over the Dutch texts: id 13 comes from the French file, and
        ' id 23, which that file lacks, keeps its Dutch text.
        ModLang.Readlanguage("1")
        Assert.That(ml_string(13, ""), [Is].EqualTo("Données client"))
        Assert.That(ml_string(23, ""), [Is].EqualTo("Bedrijf"), "an id the file lacks keeps the Dutch text")
        ' An unknown code brings id 13 back to Dutch, so no French entry from the earlier read is
        ' left over.
        ModLang.Readlanguage("99")
        Assert.That(ml_string(13, ""), [Is].EqualTo("Klantengegevens"), "an unknown code reads Dutch")
    End Sub
End Class
