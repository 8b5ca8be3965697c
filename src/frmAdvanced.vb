' Advanced siren settings dialog. It fills four combo boxes with localized choices, selects the
' entries that match the values in frmMain.InstelSirene, and hides rows depending on debug mode
' and the last decimal digit of the firmware number. The apply button writes the selections back
' into frmMain.InstelSirene and mirrors them into frmMain's own combo boxes. Each MouseUp handler
' sets a flag that the next selection-change handler reads and clears, so warnings appear only
' after mouse interaction and not when Load selects entries in code.
Option Explicit On

Public Class frmAdvanced
    ''' <summary>
    ''' Set by cmbRemote_MouseUp, then read and cleared by cmbRemote_SelectedValueChanged, so the
    ''' remote-test warning shows only after a mouse interaction.
    ''' </summary>
    Private bChangedRemoteActive As Boolean = False
    ''' <summary>
    ''' Works the same way for the polarity combo, so the polarity warning shows only after a mouse
    ''' interaction.
    ''' </summary>
    Private bChangedPolariteitActive As Boolean = False
    Private bChangedRemotetest As Boolean
    ''' <summary>
    ''' Closing does not write any selection back; only btnInstallateurtesten_Click does. Both flags
    ''' are cleared so no later selection change can raise a warning.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        bChangedPolariteitActive = False
        bChangedRemoteActive = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the Cancel result, clears both flags and closes without writing any selection back.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        bChangedPolariteitActive = False
        bChangedRemoteActive = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' The lists are cleared before items are added, so loading again does not duplicate entries.
    ''' They must be filled before the SelectedIndex assignments below, or those assignments would
    ''' fall out of range.
    ''' </summary>
    Private Sub frmAdvanced_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call ml_UpdateControls()

        cmbBatterijfoutdetectie.Items.Clear()
        cmbPolariteit.Items.Clear()
        cmbRemote.Items.Clear()
        cmbBatterijtestfrequentie.Items.Clear()

        ' The item order fixes the mapping: the index equals the stored RemoteTestActiveren value,
        ' 0 to 2.
        cmbRemote.Items.Add(frmMain.Init(clsInit.LNGNONACTIEF))
        cmbRemote.Items.Add(frmMain.Init(clsInit.LNGACTPROTOCOL1))
        cmbRemote.Items.Add(frmMain.Init(clsInit.LNGACTPROTOCOL2))

        cmbBatterijfoutdetectie.Items.Add(ml_string(234, "Niet actief"))
        cmbBatterijfoutdetectie.Items.Add(ml_string(233, "Actief"))

        ' The stored value is the index plus 1, so seconds=1, minutes=2, hours=3 and days=4.
        cmbBatterijtestfrequentie.Items.Add(frmMain.Init(clsInit.LNGSEC))
        cmbBatterijtestfrequentie.Items.Add(frmMain.Init(clsInit.LNGMIN))
        cmbBatterijtestfrequentie.Items.Add(frmMain.Init(clsInit.LNGUUR))
        cmbBatterijtestfrequentie.Items.Add(frmMain.Init(clsInit.LNGDAG))

        ' Positief is index 0 and Negatief is index 1; btnInstallateurtesten_Click relies on these
        ' indexes.
        cmbPolariteit.Items.Add(ml_string(231, "Positief"))
        cmbPolariteit.Items.Add(ml_string(232, "Negatief"))


        ' Setting SelectedIndex outside -1 to Count-1 throws. RemoteTestActiveren must be 0 to 2
        ' and Batterijfoutdetectie 0 or 1.
        cmbRemote.SelectedIndex = frmMain.InstelSirene.RemoteTestActiveren
        ' Batterijtestfrequentie must be 1 to 4. For example, a stored 3 selects index 2, the
        ' hours entry.
        cmbBatterijtestfrequentie.SelectedIndex = frmMain.InstelSirene.Batterijtestfrequentie - 1
        cmbBatterijfoutdetectie.SelectedIndex = frmMain.InstelSirene.Batterijfoutdetectie

        ' Codes 1 and 2 mean positive and codes 4 and 5 mean negative. The second code of each
        ' pair records the cmbGebalanceerd choice made when the settings are applied.
        Select Case frmMain.InstelSirene.Polariteit
            Case 1
                cmbPolariteit.SelectedItem = ml_string(231, "Positief")
            Case 2
                cmbPolariteit.SelectedItem = ml_string(231, "Positief")
            Case 4
                cmbPolariteit.SelectedItem = ml_string(232, "Negatief")
            Case 5
                cmbPolariteit.SelectedItem = ml_string(232, "Negatief")
            Case Else
                ' This text is not one of the two added items, so neither polarity entry is
                ' selected.
                cmbPolariteit.SelectedItem = "Niet gekend"
        End Select


        ' Setting a row height to 0 collapses that row of the table layout, so the hidden controls
        ' leave no gap.
        If frmMain.bDebug = True Then
            cmbBatterijtestfrequentie.Visible = True
            lblStrBatterijtestfrequentie.Visible = True
            lblBatterijtestfrequentie.Visible = True
            TableLayoutAdvanced.RowStyles(2).Height = 25
        Else
            cmbBatterijtestfrequentie.Visible = False
            lblStrBatterijtestfrequentie.Visible = False
            lblBatterijtestfrequentie.Visible = False
            TableLayoutAdvanced.RowStyles(2).Height = 0
        End If

        ' Only the last decimal digit counts. For example, firmware 23 gives 23 Mod 10 = 3, which
        ' hides the polarity row.
        If (frmMain.IngesteldSirene.Firmware Mod 10) = 3 Then
            cmbPolariteit.Visible = False
            lblPolariteit.Visible = False
            lblTriggerPolariteit.Visible = False
            TableLayoutAdvanced.RowStyles(3).Height = 0
        Else
            cmbPolariteit.Visible = True
            lblPolariteit.Visible = True
            lblTriggerPolariteit.Visible = True
            TableLayoutAdvanced.RowStyles(3).Height = 25
        End If

        ' The remote-test row is shown only when the last digit is 0, for example firmware 40.
        If (frmMain.IngesteldSirene.Firmware Mod 10) = 0 Then
            cmbRemote.Visible = True
            lblStrRemoteTest.Visible = True
            lblRemoteTest.Visible = True
            TableLayoutAdvanced.RowStyles(4).Height = 25
        Else
            cmbRemote.Visible = False
            lblStrRemoteTest.Visible = False
            lblRemoteTest.Visible = False
            TableLayoutAdvanced.RowStyles(4).Height = 0
        End If


    End Sub

    ''' <summary>
    ''' Writes the selections into the shared frmMain.InstelSirene object, then copies them into
    ''' frmMain's combo boxes so both forms agree.
    ''' </summary>
    Private Sub btnInstallateurtesten_Click(sender As Object, e As EventArgs) Handles btnInstallateurtesten.Click
        frmMain.InstelSirene.RemoteTestActiveren = cmbRemote.SelectedIndex
        frmMain.InstelSirene.Batterijfoutdetectie = cmbBatterijfoutdetectie.SelectedIndex
        ' This reverses the Load mapping, turning index 0 to 3 back into 1 to 4.
        frmMain.InstelSirene.Batterijtestfrequentie = cmbBatterijtestfrequentie.SelectedIndex + 1

        ' For example, Negatief with cmbGebalanceerd at index 1 stores 5. With no polarity
        ' selected (an unknown stored code) the stored code is kept.
        If cmbPolariteit.SelectedIndex = 0 Then
            ' Index 0 of frmMain.cmbGebalanceerd selects the first code of each pair; any other
            ' index selects the second.
            If frmMain.cmbGebalanceerd.SelectedIndex = 0 Then
                frmMain.InstelSirene.Polariteit = 1
            Else
                frmMain.InstelSirene.Polariteit = 2
            End If
        ElseIf cmbPolariteit.SelectedIndex = 1 Then
            If frmMain.cmbGebalanceerd.SelectedIndex = 0 Then
                frmMain.InstelSirene.Polariteit = 4
            Else
                frmMain.InstelSirene.Polariteit = 5
            End If
        End If

        ' The stored frequency is turned back into an index by subtracting 1, as in Load.
        frmMain.cmbRemote.SelectedIndex = frmMain.InstelSirene.RemoteTestActiveren
        frmMain.cmbBatterijtestfrequentie.SelectedIndex = frmMain.InstelSirene.Batterijtestfrequentie - 1
        ' The index is copied directly, so frmMain.cmbPolariteit must list the two polarities in
        ' the same order.
        frmMain.cmbPolariteit.SelectedIndex = cmbPolariteit.SelectedIndex
    End Sub

    ''' <summary>
    ''' The captions are set here and again in Load.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call ml_UpdateControls()
    End Sub

    ''' <summary>
    ''' Each caption comes from ml_string, which takes a message number and a Dutch default text.
    ''' Both value labels share message 31.
    ''' </summary>
    Private Sub ml_UpdateControls()
        Me.Text = ml_string(86, "Geavanceerd")
        btnInstallateurtesten.Text = ml_string(87, "Toepassen")
        GrpBoxInstallateursTesten.Text = ml_string(45, "Installateurstesten")
        Label10.Text = ml_string(47, "Vorig Resultaat")
        Label11.Text = ml_string(53, "Activeren")
        Label9.Text = ml_string(32, "Omschrijving")
        lblBatterijtestfrequentie.Text = ml_string(31, "???")
        lblRemoteTest.Text = ml_string(31, "???")
        lblStrBatterijtestfrequentie.Text = ml_string(44, "Batterijtestfrequentie")
        lblStrRemoteTest.Text = ml_string(43, "Remote test")
        OK_Button.Text = ml_string(83, "Sluiten")
        lblBatterijfout.Text = ml_string(230, "Batterijfoutdetectie")
        lblTriggerPolariteit.Text = ml_string(362, "Triggerpolariteit")
    End Sub

    Private Sub cmbRemote_MouseUp(sender As Object, e As MouseEventArgs) Handles cmbRemote.MouseUp
        bChangedRemoteActive = True
    End Sub

    Private Sub cmbRemote_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbRemote.SelectedValueChanged
        ' Index 0 is the non-active entry, so the warning appears only when the remote test is
        ' being turned on through the mouse.
        If bChangedRemoteActive = True And cmbRemote.SelectedIndex <> 0 Then
            MsgBox(ml_string(350, "Waarschuwing !") & Chr(13) & Chr(10) & _
                ml_string(351, "Indien de remote test actief gezet wordt dient de remote testingang (CI)") & Chr(13) & Chr(10) & _
                ml_string(352, "in rust gebracht te worden.") & Chr(13) & Chr(10) & _
                ml_string(353, "(verbinden met positieve spanning, al dan niet via weerstand, bij positieve referentie)") & Chr(13) & Chr(10) & _
                ml_string(354, "(verbinden met massa, al dan niet via weerstand, bij negatieve referentie)") & Chr(13) & Chr(10), MsgBoxStyle.OkOnly, _
                ml_string(355, "Remote test"))
        End If
        ' The flag is cleared after every change, so a later change made in code does not warn.
        bChangedRemoteActive = False
    End Sub

    Private Sub cmbPolariteit_MouseUp(sender As Object, e As MouseEventArgs) Handles cmbPolariteit.MouseUp
        bChangedPolariteitActive = True
    End Sub

    ''' <summary>
    ''' Unlike the remote-test warning, this one appears for any mouse-driven change, whichever
    ''' polarity is chosen.
    ''' </summary>
    Private Sub cmbPolariteit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPolariteit.SelectedIndexChanged
        If bChangedPolariteitActive = True Then
            MsgBox(ml_string(356, "De triggerpolariteit dient enkel uitzonderlijk gewijzigd te worden.") & Chr(13) & Chr(10) & _
                ml_string(357, "Pas indien mogelijk de triggerpolariteit aan in de diefstalcentrale.") & Chr(13) & Chr(10) & _
                ml_string(358, "Om de triggerpolariteit te wijzigen dient de procedure") & Chr(13) & Chr(10) & _
                ml_string(359, "omschreven in help gevolgd te worden.") & Chr(13) & Chr(10) & _
                ml_string(360, "Indien deze procedure niet gevolgd wordt zal mogelijks de sirene in werking") & Chr(13) & Chr(10) & _
                ml_string(361, "treden en is tijdelijk geen pc communicatie mogelijk"), _
                MsgBoxStyle.OkOnly, ml_string(362, "Triggerpolariteit"))
        End If
        bChangedPolariteitActive = False
    End Sub

    ''' <summary>
    ''' Opens frmLogin without blocking this dialog.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        frmLogin.Show()
    End Sub
End Class
