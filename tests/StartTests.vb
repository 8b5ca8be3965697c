
''' <summary>
''' Checks the program's first start in an empty folder: the window takes its labels from the Dutch
''' language file, the splash screen has closed, and the settings and customer files are written. It
''' also opens the about box through the menu and reads its product and description text. The last
''' test runs the whole program as its own mono process and checks that it ends by itself with exit
''' code 0. Each test gets a new folder from NewFolder, so no test sees another's files.
''' </summary>
<TestFixture>
Public Class StartTests

    <Test>
    Public Sub FirstStartLabelsTheWindowFromTheLanguageFileAndWritesItsFiles()
        Dim folder As String = NewFolder()
        Dim nl As String = Path.Combine(folder, "multilang.nl.resx")
        Dim doc As XDocument = XDocument.Load(nl)
        ' Entry _13 gets a text that appears nowhere else, so the group box title proves it came
        ' from this file.
        doc.Root.Elements("data").First(Function(e) e.Attribute("name").Value = "_13").Element("value").Value = "Klanten uit het bestand"
        doc.Save(nl)

        Dim f As frmMain = StartMain(folder)

        Assert.That(f.Visible)
        Assert.That(Application.OpenForms.OfType(Of SplashScreen1)().Any(), [Is].False, "the splash has closed")
        Assert.That(f.GrpBoxKlantengegevens.Text, [Is].EqualTo("Klanten uit het bestand"))
        ' The expected value is read from the same file, not written out here.
        Assert.That(f.lblBedrijf.Text, [Is].EqualTo(ReadLanguageFile(nl)("_108")))
        Assert.That(f.cmbRemote.Items(0), [Is].EqualTo("niet actief"))
        ' When no Intelli.xml exists, start-up writes one with COM1 as its port.
        Assert.That(File.ReadAllText(Path.Combine(folder, "Intelli.xml")), Does.Contain("<COMPORT>COM1</COMPORT>"))
        Assert.That(File.Exists(Path.Combine(folder, "Customer.xml")))
    End Sub

    <Test>
    Public Sub InfoShowsTheAboutBoxWithAssemblyInfoAndDescription()
        Dim f As frmMain = StartMain(NewFolder())
        Dim product As String = Nothing, description As String = Nothing
        OnDialog(Sub(d)
                     product = DirectCast(d, AboutBox1).LabelProductName.Text
                     description = DirectCast(d, AboutBox1).TextBoxDescription.Text
                 End Sub)
        f.InfoToolStripMenuItem1.PerformClick()
        Assert.That(product, [Is].EqualTo("RENDAVAN Remote Maintenance Software"))
        Assert.That(description, Does.StartWith("Waarom deze remote maintenance software interessant is :"))
    End Sub

    <Test>
    Public Sub AfsluitenEndsTheProgram()
        ' The program runs as its own process, so its end can be seen through its exit code and
        ' output without ending the test run.
        Dim p As New Diagnostics.ProcessStartInfo("mono", """" & Path.Combine(AppFolder, "RendaVan.Tests.exe") & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = NewFolder()}
        Using proc As Diagnostics.Process = Diagnostics.Process.Start(p)
            Assert.That(proc.WaitForExit(60000), "the program ended")
            ' "loaded" in the output shows the program got through start-up before it ended.
            Assert.That(proc.StandardOutput.ReadToEnd(), Does.Contain("loaded"))
            Assert.That(proc.ExitCode, [Is].EqualTo(0))
        End Using
    End Sub
End Class
