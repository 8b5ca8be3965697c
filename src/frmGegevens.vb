''' <summary>
''' Shows the stored data of one installation and lets the user step through installations with
''' first, previous, next, last and search buttons. Each navigation handler follows the same order:
''' findInstallatienummer picks a number from the current one and a direction constant, findcustomer
''' loads that installation for this screen, visualevenement redraws the event and Siemens lists,
''' and the text box is set to the chosen number. visualevenement first calls GetEvenementen, which
''' cuts the fixed-width strings held on frmMain into clsGegEvenementen and SiemensWaarde. It then
''' uses CheckTimeFormat to turn the SortNr values of consecutive events into the gaps stored in
''' tryGegEvenementen. The Load handler must build both event arrays and CheckTimeFormat before any
''' of this runs.
''' </summary>
Public Class frmGegevens
    ''' <summary>
    ''' Events are numbered 1 to MAXEVENEMENT; the arrays get one extra slot, index 0, which is
    ''' allocated but never filled.
    ''' </summary>
    Public Const MAXEVENEMENT As Integer = 32
    Public Const MAXSIEMENSWAARDE As Integer = 128
    ''' <summary>
    ''' Events parsed from the frmMain strings, with indices 1 to 32 in use.
    ''' </summary>
    Private clsGegEvenementen As clsEvenement()
    ''' <summary>
    ''' Slot i+1 holds the time gap between event i and event i+1 as computed by GetDiff; slots 0
    ''' and 1 are never written by visualevenement.
    ''' </summary>
    Private tryGegEvenementen As clsEvenement()
    Public CheckTimeFormat As clsCheckTimeFormat
    ''' <summary>
    ''' Current installation number, starting at 0; each navigation handler passes it to
    ''' findInstallatienummer and replaces it with the result.
    ''' </summary>
    Private nInstallatienummer As Integer = 0
    ''' <summary>
    ''' Declared with upper bound MAXSIEMENSWAARDE, so indices 0 to 128 exist; only 2 to
    ''' MAXSIEMENSWAARDE are filled and shown, leaving 0 and 1 unused.
    ''' </summary>
    Private SiemensWaarde(MAXSIEMENSWAARDE) As Integer


    ''' <summary>
    ''' Sets every caption from ml_string, passing a numeric key and a Dutch text.
    ''' </summary>
    Private Sub ml_UpdateControls()

        Me.Text = ml_string(72, "RENDAVAN Remote Maintenance Software")

        Me.GroupBox1.Text = ml_string(24, "Instelling")
        Me.GrpBoxInstallateursTesten.Text = ml_string(45, "Installateurstesten")
        Me.GrpBoxKlantengegevens.Text = ml_string(13, "Klantengegevens")
        Me.grpBoxSirene.Text = ml_string(30, "Wijzigen sireneprogrammatie")
        Me.Label1.Text = ml_string(27, "FirmWareversie")
        Me.Label10.Text = ml_string(47, "Vorig Resultaat")
        Me.Label12.Text = ml_string(48, "Batterijmeetwaarde")
        Me.Label13.Text = ml_string(49, "Holdoff meting")
        Me.Label14.Text = ml_string(44, "Batterijtestfreq.")
        Me.Label19.Text = ml_string(59, "Dag")
        Me.Label20.Text = ml_string(58, "Week")
        Me.Label21.Text = ml_string(57, "Uur")
        Me.Label22.Text = ml_string(56, "Evenement")
        Me.Label23.Text = ml_string(55, "Min")
        Me.Label24.Text = ml_string(61, "Maand")
        Me.Label25.Text = ml_string(60, "Batterijmeetwaarde")
        Me.Label3.Text = ml_string(35, "Sirenetijd")
        Me.Label4.Text = ml_string(36, "Sirenetoon")
        Me.Label5.Text = ml_string(38, "Batterijtest")
        Me.Label6.Text = ml_string(37, "Installatienummer")
        Me.Label7.Text = ml_string(190, "tamper bij kabelbreuk")
        Me.Label9.Text = ml_string(32, "Omschrijving")
        ' Several value labels share key 31 and therefore start with the same placeholder caption.
        Me.lblBatterijtestfrequentie.Text = ml_string(31, "???")
        Me.lblBedrijf.Text = ml_string(23, "Bedrijf")
        Me.lblContactPersoon.Text = ml_string(22, "Contactpersoon")
        Me.lblDatumOnderhoud.Text = ml_string(15, "Datum onderhoud")
        Me.lblDienst.Text = ml_string(29, "In dienst:")
        Me.lblFirmWareVersie.Text = ml_string(26, "0")
        Me.lblGemeente.Text = ml_string(16, "Gemeente")
        Me.lblIngesteld.Text = ml_string(33, "Ingesteld op sirene op")
        Me.lblNummer.Text = ml_string(17, "Nummer")
        Me.lblOmschrijvingSirene.Text = ml_string(32, "Omschrijving")
        Me.lblOnderhoudstechnieker.Text = ml_string(19, "Technieker")
        Me.lblParBatterijtest.Text = ml_string(31, "???")
        Me.lblParGebalanceerd.Text = ml_string(31, "???")
        Me.lblParHoldoffMeting.Text = ml_string(31, "???")
        Me.lblParInstallatienummer.Text = ml_string(31, "???")
        Me.lblParPolariteit.Text = ml_string(31, "???")
        Me.lblParSiemensmeting.Text = ml_string(31, "???")
        Me.lblParSirenetijd.Text = ml_string(31, "???")
        Me.lblParSirenetoon.Text = ml_string(31, "???")
        Me.lblPolariteit.Text = ml_string(39, "Polariteit")
        Me.lblPostCode.Text = ml_string(20, "Postcode")
        Me.lblReferentie.Text = ml_string(18, "Referentie")
        Me.lblReferentienummer.Text = ml_string(14, "Referentienummer")
        Me.lblRemoteTest.Text = ml_string(31, "???")
        Me.lblStraat.Text = ml_string(21, "Straat:")
        Me.lblStrRemoteTest.Text = ml_string(43, "Remote test")

        Me.lblAantalMaanden.Text = ml_string(368, "maanden")

        Me.OK_Button.Text = ml_string(83, "Sluiten")
        Me.btnSearch.Text = ml_string(363, "Zoeken")

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub frmGegevens_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ReDim Preserve grows both arrays by one slot per pass, ending at 0 to 32 with a new
        ' clsEvenement in every slot, so later code can index any slot without a Nothing check.
        For devents = 0 To MAXEVENEMENT
            ReDim Preserve clsGegEvenementen(devents)
            ReDim Preserve tryGegEvenementen(devents)
            clsGegEvenementen(devents) = New clsEvenement()
            tryGegEvenementen(devents) = New clsEvenement()
        Next devents
        ' Must exist before visualevenement runs, because that method sets its TimeLatest and
        ' TimeFirst.
        CheckTimeFormat = New clsCheckTimeFormat()
        ml_UpdateControls()

        ' Starts from 0 with FIRSTCOL, so the form opens on whichever installation
        ' findInstallatienummer returns for that direction.
        nInstallatienummer = findInstallatienummer(FIRSTCOL, nInstallatienummer)
        findcustomer(SCREENFRMGEGEVENS, nInstallatienummer)
        visualevenement()
        txtInstallatienummer.Text = nInstallatienummer

    End Sub

    ''' <summary>
    ''' Jumps to the first installation using the same four steps as Load.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        nInstallatienummer = findInstallatienummer(FIRSTCOL, nInstallatienummer)
        findcustomer(SCREENFRMGEGEVENS, nInstallatienummer)
        visualevenement()
        txtInstallatienummer.Text = nInstallatienummer

    End Sub

    ''' <summary>
    ''' Steps back one installation from the current number.
    ''' </summary>
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click

        nInstallatienummer = findInstallatienummer(PREVCOL, nInstallatienummer)
        findcustomer(SCREENFRMGEGEVENS, nInstallatienummer)
        visualevenement()
        txtInstallatienummer.Text = nInstallatienummer

    End Sub

    ''' <summary>
    ''' Jumps to the last installation.
    ''' </summary>
    Private Sub BtnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnd.Click

        nInstallatienummer = findInstallatienummer(LASTCOL, nInstallatienummer)
        findcustomer(SCREENFRMGEGEVENS, nInstallatienummer)
        visualevenement()
        txtInstallatienummer.Text = nInstallatienummer

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' The "00000" mask allows at most five digits, so the highest number that can be entered
        ' is 99999. An empty box searches for 0.
        nInstallatienummer = Val(txtInstallatienummer.Text)
        ' There is no findInstallatienummer call here, so the typed number goes to findcustomer
        ' unchanged; writing it back replaces the typed text with the parsed integer.
        findcustomer(SCREENFRMGEGEVENS, nInstallatienummer)
        visualevenement()
        txtInstallatienummer.Text = nInstallatienummer

    End Sub

    ''' <summary>
    ''' Splits the fixed-width strings on frmMain into the arrays, reading each event field as 2
    ''' characters and each Siemens value as 4 characters at position pos. Event 1 starts at
    ''' character 1 and event 32 at character 63, so each event string needs 64 characters; the 127
    ''' Siemens values, stored in indices 2 to 128, need 508. A short or non-numeric field makes
    ''' CInt raise an error that reaches the caller's handler. When strweek is empty nothing
    ''' changes, so the arrays keep the values they already held.
    ''' </summary>
    Public Sub GetEvenementen()

        Dim cEvenementen As Integer
        Dim cSiemens As Integer
        Dim pos As Integer

        pos = 1

        If frmMain.strweek <> "" Then
            'Omzetting van de ontvangen string naar de Array
            For cEvenementen = 1 To MAXEVENEMENT
                clsGegEvenementen(cEvenementen).Week = CInt(Mid$(frmMain.strweek, pos, 2))
                clsGegEvenementen(cEvenementen).Dag = CInt(Mid$(frmMain.strDag, pos, 2))
                clsGegEvenementen(cEvenementen).Uur = CInt(Mid$(frmMain.strUur, pos, 2))
                clsGegEvenementen(cEvenementen).Min = CInt(Mid$(frmMain.strMin, pos, 2))
                clsGegEvenementen(cEvenementen).NrEvenement = CInt(Mid$(frmMain.strNrEvenement, pos, 2))
                clsGegEvenementen(cEvenementen).ActieEvenement = CInt(Mid$(frmMain.strActieEvenement, pos, 2))
                pos = pos + 2
            Next cEvenementen
            pos = 1
            'Omzetting van de ondvangen string naar de array.
            For cSiemens = 2 To MAXSIEMENSWAARDE
                ' Example: index 2 reads characters 1 to 4, and index 4 reads characters 9 to 12.
                SiemensWaarde(cSiemens) = CInt(Mid$(frmMain.strSiemens, pos, 4))
                pos = pos + 4
            Next cSiemens
        End If

    End Sub

    ''' <summary>
    ''' Variant of visualevenement with several differences. Row 1 gets blank time columns, and row
    ''' i shows the gap stored in tryGegEvenementen(i). Events with action 0 keep their computed
    ''' gap. Negative event or action numbers are shown as 0, and the Siemens list is filled only
    ''' when strweek is set. Resume Next continues after a failing statement instead of leaving the
    ''' method.
    ''' </summary>
    Public Sub visualEvenement1()
        Dim i As Integer
        Dim strbuf As String
        Dim curEvenement As Integer
        Dim curactie As Integer

        On Error GoTo errhdl

        LstEvenementen.Items.Clear()
        lstSiemenswaarde.Items.Clear()

        GetEvenementen()
        If frmMain.strweek <> "" Then
            For i = 1 To frmGegevens.MAXEVENEMENT
                If i < MAXEVENEMENT Then
                    CheckTimeFormat.TimeLatest = clsGegEvenementen(i).SortNr
                    CheckTimeFormat.TimeFirst = clsGegEvenementen(i + 1).SortNr
                    CheckTimeFormat.GetDiff()
                    tryGegEvenementen(i + 1).Week = CheckTimeFormat.Week
                    tryGegEvenementen(i + 1).Dag = CheckTimeFormat.Day
                    tryGegEvenementen(i + 1).Uur = CheckTimeFormat.Hour
                    tryGegEvenementen(i + 1).Min = CheckTimeFormat.Min
                End If
            Next i

            For i = 1 To frmGegevens.MAXEVENEMENT
                If i = 1 Then
                    strbuf = Space(21)
                Else
                    strbuf = Space(2) & Format(tryGegEvenementen(i).Week, ml_string(169, "00"))
                    strbuf = strbuf & Space(4) & Format(tryGegEvenementen(i).Dag, ml_string(26, "0"))
                    strbuf = strbuf & Space(4) & Format(tryGegEvenementen(i).Uur, ml_string(169, "00"))
                    strbuf = strbuf & Space(4) & Format(tryGegEvenementen(i).Min, ml_string(169, "00"))
                End If
                curEvenement = clsGegEvenementen(i).NrEvenement
                ' Clamps negative codes to 0 before they are passed to the frmMain text lookups.
                If curEvenement < 0 Then curEvenement = 0
                curactie = clsGegEvenementen(i).ActieEvenement
                If curactie < 0 Then curactie = 0

                strbuf = strbuf & Space(4) & frmMain.visualEvenement(curEvenement, curactie).PadRight(16)
                strbuf = strbuf & Space(4) & frmMain.visualActieEvenement(curEvenement, curactie)

                LstEvenementen.Items.Add(strbuf)
            Next i
            For i = 2 To frmGegevens.MAXSIEMENSWAARDE
                strbuf = Space(3) & Format(i - 1, ml_string(168, "000")) & Space(8) & Format$(SiemensWaarde(i) / 2.48, "0")
                lstSiemenswaarde.Items.Add(strbuf)
            Next i
        End If
        Dim weerstand As Integer
        If CInt(lblParSiemensmeting.Text) <= 0 Then
            lblParSiemensmeting.Text = "< 2 * 10"
        Else
            weerstand = CInt(CInt(lblParSiemensmeting.Text) / 2.48 / 10)
            lblParSiemensmeting.Text = weerstand.ToString & " * 10"
        End If

        If lblParHoldoffMeting.Text <> "" Then
            lblParHoldoffMeting.Text = frmMain.UHoldoff(lblParHoldoffMeting.Text) & "V"
        Else
            lblParHoldoffMeting.Text = ""
        End If
        Exit Sub
errhdl:
        Resume Next
    End Sub

    ''' <summary>
    ''' Redraws both lists for the current installation. The first loop stores in
    ''' tryGegEvenementen(i+1) the difference between the SortNr values of event i and event i+1,
    ''' forced to all zeros when event i+1 has action 0. The second loop prints row i with that gap
    ''' next to event i's name and action. Any error jumps to errhdl, which ends the method and
    ''' skips the remaining steps.
    ''' </summary>
    Private Sub visualevenement()
        Dim i As Integer
        Dim strbuf As String


        On Error GoTo errhdl

        LstEvenementen.Items.Clear()
        lstSiemenswaarde.Items.Clear()

        GetEvenementen()

        ' Verschillen tussen alle tijden berekenen en verwijderde evenementen op ondenkbare tijd zetten.
        If frmMain.strweek <> "" Then
            For i = 1 To frmGegevens.MAXEVENEMENT
                ' Event 32 has no successor, so only 31 gaps are computed.
                If i < MAXEVENEMENT Then
                    CheckTimeFormat.TimeLatest = clsGegEvenementen(i).SortNr
                    CheckTimeFormat.TimeFirst = clsGegEvenementen(i + 1).SortNr
                    CheckTimeFormat.GetDiff()
                    tryGegEvenementen(i + 1).Week = CheckTimeFormat.Week
                    tryGegEvenementen(i + 1).Dag = CheckTimeFormat.Day
                    tryGegEvenementen(i + 1).Uur = CheckTimeFormat.Hour
                    tryGegEvenementen(i + 1).Min = CheckTimeFormat.Min
                    If clsGegEvenementen(i + 1).ActieEvenement = 0 Then
                        tryGegEvenementen(i + 1).Week = 0
                        tryGegEvenementen(i + 1).Dag = 0
                        tryGegEvenementen(i + 1).Uur = 0
                        tryGegEvenementen(i + 1).Min = 0
                    End If
                End If
            Next i

            For i = 1 To frmGegevens.MAXEVENEMENT
                If i < MAXEVENEMENT Then
                    ' If GetDiff returns a negative part, the row shows dashes instead of numbers.
                    If tryGegEvenementen(i + 1).Week < 0 Or tryGegEvenementen(i + 1).Dag < 0 Or tryGegEvenementen(i + 1).Uur < 0 Or tryGegEvenementen(i + 1).Min < 0 Then
                        strbuf = ""
                        strbuf = strbuf & Space(2) & "--"
                        strbuf = strbuf & Space(4) & "-"
                        strbuf = strbuf & Space(4) & "--"
                        strbuf = strbuf & Space(4) & "--"
                    Else
                        strbuf = ""
                        ' The format masks are also fetched through ml_string, key 169 for two
                        ' digits and key 26 for one; key 26 also supplies the firmware label's
                        ' caption.
                        strbuf = strbuf & Space(2) & Format(tryGegEvenementen(i + 1).Week, ml_string(169, "00"))
                        strbuf = strbuf & Space(4) & Format(tryGegEvenementen(i + 1).Dag, ml_string(26, "0"))
                        strbuf = strbuf & Space(4) & Format(tryGegEvenementen(i + 1).Uur, ml_string(169, "00"))
                        strbuf = strbuf & Space(4) & Format(tryGegEvenementen(i + 1).Min, ml_string(169, "00"))
                    End If
                Else
                    ' Last row: 21 spaces match the width of the time columns (2+2+4+1+4+2+4+2
                    ' with a one-digit day), so the name column stays aligned.
                    strbuf = Space(21)
                End If
                ' PadRight(18) aligns the action column; names longer than 18 characters are not
                ' cut.
                strbuf = strbuf & Space(4) & frmMain.visualEvenement(clsGegEvenementen(i).NrEvenement, clsGegEvenementen(i).ActieEvenement).PadRight(18)
                strbuf = strbuf & Space(4) & frmMain.visualActieEvenement(clsGegEvenementen(i).NrEvenement, clsGegEvenementen(i).ActieEvenement)

                LstEvenementen.Items.Add(strbuf)
            Next i
        End If
        For i = 2 To frmGegevens.MAXSIEMENSWAARDE
            ' Numbers each value from 001 (index 2) and divides the raw value by 2.48, rounded by
            ' the "0" format; for example, 248 prints as 100.
            strbuf = Space(3) & Format(i - 1, ml_string(168, "000")) & Space(8) & Format$(SiemensWaarde(i) / 2.48, "0")
            lstSiemenswaarde.Items.Add(strbuf)
        Next i

        Dim weerstand As Integer
        ' The label holds a raw reading: for example, 496 gives 496 / 2.48 / 10 = 20, shown as "20
        ' * 10", while zero or a negative value reads as "< 2 * 10". Text that is not a number
        ' makes CInt fail and ends the method through errhdl.
        If CInt(lblParSiemensmeting.Text) <= 0 Then
            lblParSiemensmeting.Text = "< 2 * 10"
        Else
            weerstand = CInt(CInt(lblParSiemensmeting.Text) / 2.48 / 10)
            lblParSiemensmeting.Text = weerstand.ToString & " * 10"
        End If

        ' A non-empty hold-off reading is passed to frmMain.UHoldoff and shown with a V suffix; an
        ' empty reading stays empty.
        If lblParHoldoffMeting.Text <> "" Then
            lblParHoldoffMeting.Text = frmMain.UHoldoff(lblParHoldoffMeting.Text) & "V"
        Else
            lblParHoldoffMeting.Text = ""
        End If
' This label is reached both after an error and by falling through at the end of the method.
errhdl:
        Exit Sub

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        nInstallatienummer = findInstallatienummer(NEXTCOL, nInstallatienummer)
        findcustomer(SCREENFRMGEGEVENS, nInstallatienummer)
        visualevenement()
        txtInstallatienummer.Text = nInstallatienummer

    End Sub


End Class
