''' <summary>Login, the Evenement window, Visualisatie wisselen and Handleiding.</summary>
<TestFixture>
Public Class ExtrasTests

    <Test>
    Public Sub VisualisatieWisselenSwapsTheListsAndBack()
        ' kop is the header table's offset from the Siemens list. The swap must carry the header
        ' along with its list, so this offset is compared in both positions.
        Dim f As frmMain = StartMain(NewFolder())
        Dim evenementen As Integer = f.LstEvenementen.Left, siemens As Integer = f.lstSiemenswaarde.Left
        Dim kop As Integer = f.TableLayoutSiemenswaarde.Left - siemens
        f.chkBoxVisualEvenement.Checked = True
        ' With the box checked, the Siemens list takes the events list's old left edge, and its
        ' header keeps the same offset.
        Assert.That({f.lstSiemenswaarde.Left, f.TableLayoutSiemenswaarde.Left - f.lstSiemenswaarde.Left}, [Is].EqualTo({evenementen, kop}))
        Assert.That(f.LstEvenementen.Right, [Is].EqualTo(siemens + f.lstSiemenswaarde.Width), "the events list ends where the other list ended")
        ' The events list moves to the right of the Siemens list with no overlap, and stays inside
        ' the window's client area.
        Assert.That(f.LstEvenementen.Left, [Is].GreaterThan(f.lstSiemenswaarde.Right))
        Assert.That(f.LstEvenementen.Right, [Is].LessThanOrEqualTo(f.ClientSize.Width))
        f.chkBoxVisualEvenement.Checked = False
        ' Unchecking puts all three positions back exactly as they were, so the swap can be
        ' reversed.
        Assert.That({f.LstEvenementen.Left, f.lstSiemenswaarde.Left, f.TableLayoutSiemenswaarde.Left - f.lstSiemenswaarde.Left}, [Is].EqualTo({evenementen, siemens, kop}))
    End Sub

    <Test>
    Public Sub LoginRefusesAnyEntry()
        Dim f As frmMain = StartMain(NewFolder())
        Dim melding As String = Nothing
        ' The handler is queued before the click because the login dialog is modal. It fills the
        ' fields and queues a second handler for the message box that OK raises, then the login
        ' form itself is closed.
        OnDialog(Sub(d)
                     Dim l As frmLogin = DirectCast(d, frmLogin)
                     l.txtUserName.Text = "installateur"
                     l.txtPassword.Text = "geheim"
                     OnDialog(Sub(m) melding = MessageText(m))
                     l.OK_Button.PerformClick()
                 End Sub)
        f.LoginToolStripMenuItem.PerformClick()
        Assert.That(melding, [Is].EqualTo("Login geweigerd"))
        ' The entered name and password stay on frmMain although the login is refused, and neither
        ' the password flag nor the debug flag is set.
        Assert.That({f.myUserName, f.myPassword}, [Is].EqualTo({"installateur", "geheim"}))
        Assert.That(f.bPassword Or f.bDebug, [Is].False)
    End Sub

    <Test>
    Public Sub EvenementInDebugModeListsTheSirensEvents()
        Directory.SetCurrentDirectory(NewFolder())
        ' The default instance is cleared and fetched directly, so bDebug can be set before Show
        ' and the form is shown already in debug mode.
        Global.RendaVan.My.MyProject.Forms.frmMain = Nothing
        Dim f As frmMain = MainForm
        f.bDebug = True
        f.Show()
        ' List row 1 is event 2. Its expected text begins with the number and week set here,
        ' followed by the text expected for action 2.
        f.Evenementen(2).Week = 7
        f.Evenementen(2).NrEvenement = 2
        f.Evenementen(2).ActieEvenement = 2
        f.btnVisualEvenement.PerformClick()
        Dim venster As frmTryEvenement = Global.RendaVan.My.MyProject.Forms.frmTryEvenement
        Dim lijst As ListBox = venster.LstEvenementen
        Assert.That(venster.Visible)
        Assert.That(lijst.Items.Count, [Is].EqualTo(32))
        Assert.That(lijst.Items(1), Does.Match("^02    07    1    01    01    tamper +actief"))
        Dim koppen As TableLayoutPanel = venster.TableLayoutEvenementen
        ' The first five cells of the header table's top row hold these titles, in this order.
        Assert.That(Enumerable.Range(0, 5).Select(Function(k) koppen.GetControlFromPosition(k, 0).Text), [Is].EqualTo({"Week", "Dag", "Uur", "Min", "Evenement"}))
        venster.Close()
    End Sub

    <Test>
    Public Sub HandleidingLeavesTheProgramRunning()
        Dim f As frmMain = StartMain(NewFolder())
        f.HandleidingToolStripMenuItem.PerformClick()
        ' Pump lets the handler and timers run for half a second. The test passes only if the main
        ' form is then still shown and not disposed.
        Pump(500)
        Assert.That(f.Visible And Not f.IsDisposed)
    End Sub
End Class
