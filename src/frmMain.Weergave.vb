' Keeps the main window in step with a connected siren. Each timer tick redraws the read-back
' settings labels, the event log and the conductance list from shared module state. It also acts
' on flags set elsewhere, either loading received values into the edit controls or clearing the
' installer tests. IngesteldSirene feeds the read-only labels, while InstelSirene is what the edit
' controls load from and write back to. Going the other way, btnSirenProgrammatie_Click checks the
' installation number and offers to save customer data, then sendParSirene copies the controls
' into InstelSirene. Event rows are drawn newest first from a ring buffer, and SaveEvenementen and
' GetEvenementen turn them into fixed-width digit strings and back.
Imports RendaVan.ModVar
Imports RendaVan.ModLang

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While no device error is flagged, every tick runs the redraw steps below in order. Any
    ''' exception in either branch is swallowed by the empty Catch, so the remaining steps of that
    ''' tick are skipped and the next tick starts over.
    ''' </summary>
    Private Sub SecTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecTimer.Tick

        'hier begint de sirene polling
        Try
            If bDeviceError = False Then
                ' Passing False redraws the event list only when the event counter has moved since
                ' it was last drawn.
                visualEvenement(False)
                visualingesteldsirene()
                visualSiemenswaarde()
                ' The flag is cleared only after the copy, so if VisualInstallateurstesten raises,
                ' the flag stays set and the next tick tries again.
                If bRefreshInstallateurTesten Then
                    VisualInstallateurstesten()
                    bRefreshInstallateurTesten = False
                End If
                ' Cleared before the copy, so each request loads the edit controls once;
                ' visualStartupConditions ignores its own errors anyway.
                If bVisualReceiveToScreen Then
                    bVisualReceiveToScreen = False
                    visualStartupConditions()
                End If
                ' Unchecking a checked box fires its CheckedChanged handler, which switches the
                ' caption to the inactive text.
                If bDeactiveSendParameters Then
                    bDeactiveSendParameters = False
                    chkSiemensMeting.Checked = False
                    chkHoldoffmeting.Checked = False
                    chkGeluidsTest.Checked = False
                    chkTampertest.Checked = False
                End If
                ' While the read-back number is 0, this runs on every tick. InstelSirene takes
                ' whatever number the text box holds after ModVar.findNextInstallatienummer. Text
                ' that CInt cannot convert raises an exception here, and the Catch then skips
                ' visualComStatus for that tick.
                If IngesteldSirene.Installatienummer = 0 Then
                    'update installatienummer
                    ModVar.findNextInstallatienummer()
                    InstelSirene.Installatienummer = CInt(txtInstallatienummer.Text)

                End If
                visualComStatus()

            Else
                ' With a device error and the port still open nothing happens; only a closed port
                ' while bStatusCom is still set is treated as a pulled connector.
                If SerialPort.IsOpen Then
                Else
                    If bStatusCom Then
                        SerialPort.Close()

                        ' Clearing bStatusCom makes this block run once. Both timers are stopped
                        ' before the modal MsgBox, so no further ticks fire while it waits for the
                        ' user.
                        bStatusCom = False
                        visualComStatus()
                        SecTimer.Enabled = False
                        TxTimer.Enabled = False
                        Dim antw As MsgBoxResult = MsgBox("De USB connector is verwijderd geweest zonder eerst de poort af te sluiten." + vbCrLf + vbCrLf + "Gelieve het programma af te sluiten en terug op te starten", MsgBoxStyle.OkOnly, "Waarschuwing")
                        If antw = MsgBoxResult.Ok Then
                            SecTimer.Enabled = False
                            TxTimer.Enabled = False
                        End If


                    End If
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub




    
    ''' <summary>
    ''' Loads the edit controls from InstelSirene. On Error Resume Next skips any assignment that
    ''' fails and carries on with the next line, for instance a time outside UpDownSirentijd's range
    ''' or a tone number past the end of the tone list.
    ''' </summary>
    Private Sub visualStartupConditions()
        On Error Resume Next
        UpDownSirentijd.Value = InstelSirene.Sirenetijd
        cmbSireneToon.SelectedIndex = InstelSirene.Sirenetoon - 1

        ' Each of the polarity codes 1, 2, 4 and 5 sets both combos, and sendParSirene rebuilds
        ' the code from the two selected indexes. The round trip holds only while Positief and
        ' Actief sit at index 0 of their lists. Example: code 4 selects Negatief and Actief, which
        ' are indexes 1 and 0, and sendParSirene turns them back into 4.
        Select Case InstelSirene.Polariteit
            Case 1 '" positief / geen balancering"
                cmbPolariteit.SelectedItem = ml_string(231, "Positief")
                cmbGebalanceerd.SelectedItem = ml_string(233, "Actief")
            Case 2 '" positief / balancering"
                cmbPolariteit.SelectedItem = ml_string(231, "Positief")
                cmbGebalanceerd.SelectedItem = ml_string(234, "Niet actief")
            Case 4 '" negatief / geen balancering"
                cmbPolariteit.SelectedItem = ml_string(232, "Negatief")
                cmbGebalanceerd.SelectedItem = ml_string(233, "Actief")
            Case 5 '" negatief / balancering"
                cmbPolariteit.SelectedItem = ml_string(232, "Negatief")
                cmbGebalanceerd.SelectedItem = ml_string(234, "Niet actief")
            Case Else
                cmbPolariteit.SelectedItem = ml_string(235, "Niet gekend")
                cmbGebalanceerd.SelectedItem = ml_string(235, "Niet gekend")
        End Select

        If InstelSirene.Batterijtest Then
            chkBatterijTest.Checked = True
        Else
            chkBatterijTest.Checked = False
        End If
        txtInstallatienummer.Text = InstelSirene.Installatienummer
        ModVar.findcustomer(SCREENFRMMAIN, txtInstallatienummer.Text)
        ' findcustomer refills the event texts from Customer.xml; a forced redraw puts the events
        ' just read back in them.
        visualEvenement(True)
    End Sub

    ''' <summary>
    ''' Shows IngesteldSirene in the read-only labels and mirrors several of them into frmAdvanced.
    ''' It runs on every error-free tick, so the labels follow the latest read-back values.
    ''' </summary>
    Private Sub visualingesteldsirene()
        lblParSirenetijd.Text = IngesteldSirene.Sirenetijd & ml_string(166, " min")
        lblParSirenetoon.Text = IngesteldSirene.Sirenetoon & ""

        Select Case IngesteldSirene.Polariteit
            Case 1 '" positief / geen balancering"
                lblParPolariteit.Text = ml_string(231, "Positief")
                lblParGebalanceerd.Text = ml_string(233, "Actief")
            Case 2 '" positief / balancering"
                lblParPolariteit.Text = ml_string(231, "Positief")
                lblParGebalanceerd.Text = ml_string(234, "Niet actief")
            Case 4 '" negatief / geen balancering"
                lblParPolariteit.Text = ml_string(232, "Negatief")
                lblParGebalanceerd.Text = ml_string(233, "Actief")
            Case 5 '" negatief / balancering"
                lblParPolariteit.Text = ml_string(232, "Negatief")
                lblParGebalanceerd.Text = ml_string(234, "Niet actief")
            Case Else
                lblParPolariteit.Text = ml_string(235, "Niet gekend")
                lblParGebalanceerd.Text = ml_string(235, "Niet gekend")
        End Select

        If IngesteldSirene.Batterijtest Then
            lblParBatterijtest.Text = Init(clsInit.LNGACTIEF)
        Else
            lblParBatterijtest.Text = Init(clsInit.LNGNONACTIEF)

        End If
        lblParInstallatienummer.Text = IngesteldSirene.Installatienummer.ToString()
        Dim siemenswaarde As Integer
        ' The raw reading is divided by 2.48 and then by 10, and CInt rounds to the nearest
        ' integer, halves to even. Example: 620 / 2.48 = 250, then / 10 = 25, shown as "25 * 10".
        ' A reading of 0 or below shows the fixed "< 2 * 10" text.
        If IngesteldSirene.Siemensmeting > 0 Then
            siemenswaarde = CInt(IngesteldSirene.Siemensmeting / 2.48 / 10)

            lblParSiemensmeting.Text = siemenswaarde.ToString + " * 10"
        Else
            lblParSiemensmeting.Text = "< 2 * 10"
        End If
        lblParHoldoffMeting.Text = UHoldoff(IngesteldSirene.Holdoffmeting) + "V"

        If IngesteldSirene.Geluidstest Then
            lblGeluidsTest.Text = Init(clsInit.LNGACTIEF)
        Else
            lblGeluidsTest.Text = Init(clsInit.LNGNONACTIEF)
        End If
        If IngesteldSirene.Tampertest Then
            lblTampertest.Text = Init(clsInit.LNGACTIEF)
        Else
            lblTampertest.Text = Init(clsInit.LNGNONACTIEF)
        End If
        lblFirmWareVersie.Text = IngesteldSirene.Firmware.ToString()
        ' The siren type comes from the firmware number modulo 5. Example: firmware 13 gives 3 and
        ' shows strProfessional, 10 gives 0 and 12 gives 2. Remainders 1 and 4 blank the label.
        Select Case (IngesteldSirene.Firmware Mod 5)
            Case 0 'graad 4
                lblTypeSIrene.Text = strGraad4
            Case 3
                lblTypeSIrene.Text = strProfessional
            Case 2
                lblTypeSIrene.Text = strInvisible
            Case Else
                lblTypeSIrene.Text = ""

        End Select
        Select Case IngesteldSirene.RemoteTestActiveren
            Case 0 'niet actief
                lblRemoteTest.Text = Init(clsInit.LNGNONACTIEF)
            Case 1
                lblRemoteTest.Text = Init(clsInit.LNGACTPROTOCOL1)
            Case 2
                lblRemoteTest.Text = Init(clsInit.LNGACTPROTOCOL2)
            Case Else
                lblRemoteTest.Text = ml_string(235, "Niet gekend")
        End Select

        ' frmAdvanced is reached through its VB default instance, so these labels are updated
        ' whether or not that form is on screen.
        frmAdvanced.lblRemoteTest.Text = lblRemoteTest.Text

        Select Case IngesteldSirene.Batterijtestfrequentie
            Case 1
                lblBatterijtestfrequentie.Text = Init(clsInit.LNGSEC)
            Case 2
                lblBatterijtestfrequentie.Text = Init(clsInit.LNGMIN)
            Case 3
                lblBatterijtestfrequentie.Text = Init(clsInit.LNGUUR)
            Case 4
                lblBatterijtestfrequentie.Text = Init(clsInit.LNGDAG)
            Case Else
                lblBatterijtestfrequentie.Text = ml_string(235, "Niet gekend")

        End Select
        frmAdvanced.lblBatterijtestfrequentie.Text = lblBatterijtestfrequentie.Text
        frmAdvanced.lblPolariteit.Text = lblParPolariteit.Text
        ' Only 0 and 1 are mapped; any other value leaves frmAdvanced's label as it was.
        Select Case IngesteldSirene.Batterijfoutdetectie
            Case 0
                frmAdvanced.lblRemoteBatterijfout.Text = ml_string(234, "Niet Actief")
            Case 1
                frmAdvanced.lblRemoteBatterijfout.Text = ml_string(233, "Actief")
        End Select

        ' ShowPolariteit shows or hides the whole remote-test row: its caption, its value and the
        ' cmbRemote selector.
        If IngesteldSirene.ShowPolariteit Then
            lblStrRemoteTest.Visible = True
            lblRemoteTest.Visible = True
            cmbRemote.Visible = True
        Else
            lblStrRemoteTest.Visible = False
            lblRemoteTest.Visible = False
            cmbRemote.Visible = False
        End If
        If IngesteldSirene.ShowTriggerPolariteit Then
        End If
        lblIndienst.Text = IngesteldSirene.BatterijMaandTeller.ToString

    End Sub

    ''' <summary>
    ''' Turns a hold-off reading into a display voltage written with a fixed decimal comma, whatever
    ''' the current culture. Each ElseIf band covers (lower, upper] and the bands are tested in
    ''' rising order. Example: 12.0 lies in (11.95, 12.04] and returns "12,3". Exactly 0 gives
    ''' "---", anything up to 10.45 (negatives included) gives "&lt;10,6", and anything above 13.26
    ''' gives "&gt;=14,5". Only NaN, which fails every comparison, reaches "?-?".
    ''' </summary>
    Public Function UHoldoff(ByVal Uin As Double) As String

        Dim strU As String = ""

        If Uin = 0.0 Then
            strU = "---"
        ElseIf Uin <= 10.45 Then
            strU = "<10,6"

        ElseIf Uin > 10.45 And Uin <= 10.52 Then
            strU = "10,6"
        ElseIf Uin > 10.52 And Uin <= 10.61 Then
            strU = "10,7"
        ElseIf Uin > 10.61 And Uin <= 10.77 Then
            strU = "10,8"
        ElseIf Uin > 10.77 And Uin <= 10.86 Then
            strU = "10,9"
        ElseIf Uin > 10.86 And Uin <= 10.9 Then
            strU = "11,0"
        ElseIf Uin > 10.9 And Uin <= 10.97 Then
            strU = "11,1"
        ElseIf Uin > 10.97 And Uin <= 11.03 Then
            strU = "11,1"
        ElseIf Uin > 11.03 And Uin <= 11.08 Then
            strU = "11,2"
        ElseIf Uin > 11.08 And Uin <= 11.13 Then
            strU = "11,2"
        ElseIf Uin > 11.13 And Uin <= 11.17 Then
            strU = "11,3"
        ElseIf Uin > 11.17 And Uin <= 11.25 Then
            strU = "11,4"
        ElseIf Uin > 11.25 And Uin <= 11.38 Then
            strU = "11,5"
        ElseIf Uin > 11.38 And Uin <= 11.49 Then
            strU = "11,6"
        ElseIf Uin > 11.49 And Uin <= 11.55 Then
            strU = "11,7"
        ElseIf Uin > 11.55 And Uin <= 11.61 Then
            strU = "11,8"
        ElseIf Uin > 11.61 And Uin <= 11.71 Then
            strU = "11,9"
        ElseIf Uin > 11.71 And Uin <= 11.79 Then
            strU = "12,0"
        ElseIf Uin > 11.79 And Uin <= 11.87 Then
            strU = "12,1"
        ElseIf Uin > 11.87 And Uin <= 11.95 Then
            strU = "12,2"
        ElseIf Uin > 11.95 And Uin <= 12.04 Then
            strU = "12,3"
        ElseIf Uin > 12.04 And Uin <= 12.12 Then
            strU = "12,4"
        ElseIf Uin > 12.12 And Uin <= 12.21 Then
            strU = "12,5"
        ElseIf Uin > 12.21 And Uin <= 12.31 Then
            strU = "12,6"
        ElseIf Uin > 12.31 And Uin <= 12.36 Then
            strU = "12,7"
        ElseIf Uin > 12.36 And Uin <= 12.4 Then
            strU = "12,8"
        ElseIf Uin > 12.4 And Uin <= 12.48 Then
            strU = "12,9"
        ElseIf Uin > 12.48 And Uin <= 12.57 Then
            strU = "13,0"
        ElseIf Uin > 12.57 And Uin <= 12.61 Then
            strU = "13,1"
        ElseIf Uin > 12.61 And Uin <= 12.68 Then
            strU = "13,2"
        ElseIf Uin > 12.68 And Uin <= 12.78 Then
            strU = "13,3"
        ElseIf Uin > 12.78 And Uin <= 12.86 Then
            strU = "13,5"
        ElseIf Uin > 12.86 And Uin <= 12.92 Then
            strU = "13,6"
        ElseIf Uin > 12.92 And Uin <= 12.98 Then
            strU = "13,7"
        ElseIf Uin > 12.98 And Uin <= 13.03 Then
            strU = "13,8"
        ElseIf Uin > 13.03 And Uin <= 13.07 Then
            strU = "13,9"
        ElseIf Uin > 13.07 And Uin <= 13.1 Then
            strU = "13,9"
        ElseIf Uin > 13.1 And Uin <= 13.15 Then
            strU = "14,0"
        ElseIf Uin > 13.15 And Uin <= 13.19 Then
            strU = "14,1"
        ElseIf Uin > 13.19 And Uin <= 13.22 Then
            strU = "14,2"
        ElseIf Uin > 13.22 And Uin <= 13.25 Then
            strU = "14,3"
        ElseIf Uin > 13.25 And Uin <= 13.26 Then
            strU = "14,3"
        ElseIf Uin > 13.26 Then
            strU = ">=14,5"
        Else
            strU = "?-?"

        End If
        Return (strU)
    End Function

    ''' <summary>
    ''' Replaces the settings labels with "???"; lblTypeSIrene, lblIndienst and the frmAdvanced
    ''' labels keep their previous text.
    ''' </summary>
    Private Sub visualCommunicationError()
        lblParSirenetijd.Text = "???"
        lblParSirenetoon.Text = "???"
        lblParPolariteit.Text = "???"
        lblParGebalanceerd.Text = "???"
        lblParBatterijtest.Text = "???"
        lblParInstallatienummer.Text = "???"
        lblParSiemensmeting.Text = "???"
        lblParHoldoffMeting.Text = "???"

        lblGeluidsTest.Text = "???"
        lblTampertest.Text = "???"
        lblRemoteTest.Text = "???"

        lblBatterijtestfrequentie.Text = "???"
        lblFirmWareVersie.Text = "???"

    End Sub

   
    ''' <summary>
    ''' Rebuilds lstSiemenswaarde only when some entry of SiemensWaarde differs from its copy in
    ''' SiemensOldWaarde, and updates the copy as it compares. Index 1 takes part in the comparison
    ''' but is never listed, so a change there alone still triggers a rebuild.
    ''' </summary>
    Public Sub visualSiemenswaarde()
        Dim bDiff As Boolean

        For i As Integer = 1 To MAXSIEMENSWAARDE
            If SiemensWaarde(i) <> SiemensOldWaarde(i) Then
                SiemensOldWaarde(i) = SiemensWaarde(i)
                bDiff = True
            End If
        
        Next
        If bDiff Then
            Dim text As String
            lstSiemenswaarde.Items.Clear()
            
            For i As Integer = 2 To MAXSIEMENSWAARDE
                ' Row i shows the number i - 1 and the value divided by 2.48, rounded by the "0"
                ' format. Example: i = 2 with value 124 gives three spaces, "001", eight spaces
                ' and "50".
                text = Space(3) + Format(i - 1, ml_string(168, "000")) + Space(8) + Format(SiemensWaarde(i) / 2.48, "0")
                lstSiemenswaarde.Items.Add(text)
            Next

        End If

    End Sub

    Public Sub visualDebugEvenementen()
        frmTryEvenement.visualevenementen()

    End Sub
    ''' <summary>
    ''' Holds the event counter for which the list was last drawn. Since it starts at 0, a counter
    ''' that is still 0 draws nothing until visualEvenement(True) forces a redraw.
    ''' </summary>
    Dim oldEvenementenTeller As Integer
    ''' <summary>
    ''' Redraws LstEvenementen when the event counter has changed or visual is True, then stores the
    ''' sorted events through SaveEvenementen. The first loop only brings EvenementenOld up to date
    ''' field by field; the redraw decision rests on the counter and visual alone.
    ''' </summary>
    Public Sub visualEvenement(ByVal visual As Boolean)
        ' mutatie vanaf 01->03
        'de evenementen het laatste eerst 
        '->het laatste kan 100 op het 2de scherm er van zijn
        'na een maand zal het laatste event terug op 00 komen
        'het eerste event is het 01 event
        ' zendt het laatste event waarna recupereren terug event 00 zendt

        Dim bEvenementChanged As Boolean

        For f As Integer = 1 To MAXEVENEMENT
            If EvenementenOld(f).Week <> Evenementen(f).Week Then
                bEvenementChanged = True
                EvenementenOld(f).Week = Evenementen(f).Week
            End If
            If EvenementenOld(f).Dag <> Evenementen(f).Dag Then
                bEvenementChanged = True
                EvenementenOld(f).Dag = Evenementen(f).Dag
            End If
            If EvenementenOld(f).Uur <> Evenementen(f).Uur Then
                bEvenementChanged = True
                EvenementenOld(f).Uur = Evenementen(f).Uur
            End If
            If EvenementenOld(f).Min <> Evenementen(f).Min Then
                bEvenementChanged = True
                EvenementenOld(f).Min = Evenementen(f).Min
            End If
            If EvenementenOld(f).NrEvenement <> Evenementen(f).NrEvenement Then
                bEvenementChanged = True

                EvenementenOld(f).NrEvenement = Evenementen(f).NrEvenement

            End If
            If EvenementenOld(f).ActieEvenement <> Evenementen(f).ActieEvenement Then
                bEvenementChanged = True
                EvenementenOld(f).ActieEvenement = Evenementen(f).ActieEvenement
            End If
        Next
        If oldEvenementenTeller <> IngesteldSirene.EvenementenTeller Or visual Then
            oldEvenementenTeller = IngesteldSirene.EvenementenTeller

            visualDebugEvenementen()
            LstEvenementen.Items.Clear()
            For i As Integer = 1 To MAXEVENEMENT
                SortEvenement(i) = Evenementen(i)
            Next

            'nu alles sorteren
            Dim teller As Integer = IngesteldSirene.EvenementenTeller
            ' Evenementen is read as a ring buffer, backwards from the counter, newest first.
            ' Example: counter 3 gives indexes 3, 2, 1, MAXEVENEMENT, MAXEVENEMENT - 1 and so on.
            ' A counter of 0, or one above MAXEVENEMENT, starts at Evenementen(0). From any other
            ' start, index 0 is skipped because the wrap happens at 0.
            If teller > MAXEVENEMENT Then teller = 0
            For i As Integer = 1 To MAXEVENEMENT
                SortEvenement(i) = Evenementen(teller)
                ' TryEvenementen(i) starts with the event's own time; the next loop overwrites
                ' entries 2 onward.
                TryEvenementen(i).Week = SortEvenement(i).Week
                TryEvenementen(i).Dag = SortEvenement(i).Dag
                TryEvenementen(i).Uur = SortEvenement(i).Uur
                TryEvenementen(i).Min = SortEvenement(i).Min

                teller = teller - 1
                If teller <= 0 Then teller = MAXEVENEMENT
            Next
            ' Entry i + 1 receives what CheckTimeFormat.GetDiff yields for the SortNr values of
            ' SortEvenement(i), the newer event, and SortEvenement(i + 1), the older one. Only
            ' TryEvenementen(1) keeps a raw time.
            For i As Integer = 1 To MAXEVENEMENT
                If i < MAXEVENEMENT Then
                    CheckTimeFormat.TimeLatest = SortEvenement(i).SortNr
                    CheckTimeFormat.TimeFirst = SortEvenement(i + 1).SortNr
                    CheckTimeFormat.GetDiff()
                    TryEvenementen(i + 1).Week = CheckTimeFormat.Week
                    TryEvenementen(i + 1).Dag = CheckTimeFormat.Day
                    TryEvenementen(i + 1).Uur = CheckTimeFormat.Hour
                    TryEvenementen(i + 1).Min = CheckTimeFormat.Min
                    'als sf0 (sf0=ActieEvenement=0) een lege samples bevat 
                    'dan worden er ook geen tijden getoond
                    If SortEvenement(i + 1).ActieEvenement = 0 Then
                        TryEvenementen(i + 1).Week = 0
                        TryEvenementen(i + 1).Dag = 0
                        TryEvenementen(i + 1).Uur = 0
                        TryEvenementen(i + 1).Min = 0

                    End If

                End If
            Next

            ' Each row pairs event i's name and action with the time held in TryEvenementen(i +
            ' 1). The time block is 21 characters (2+2, 4+1, 4+2, 4+2). The last row has no older
            ' neighbour, so it uses Space(21) to keep the name column aligned.
            For i As Integer = 1 To MAXEVENEMENT
                Dim str As String
                If i < MAXEVENEMENT Then
                    ' A negative week, day, hour or minute shows dashes in the same column widths as
                    ' the number row.
                    If (TryEvenementen(i + 1).Week < 0 Or TryEvenementen(i + 1).Dag < 0 Or TryEvenementen(i + 1).Uur < 0 Or TryEvenementen(i + 1).Min < 0) Then
                        str = ""
                        str = str & Space(2) & "--"
                        str = str & Space(4) & "-"

                        str = str & Space(4) & "--"
                        str = str & Space(4) & "--"
                    Else
                        str = ""
                        str = str & Space(2) & Format(TryEvenementen(i + 1).Week, ml_string(169, "00"))
                        str = str & Space(4) & Format(TryEvenementen(i + 1).Dag, ml_string(26, "0"))
                        str = str & Space(4) & Format(TryEvenementen(i + 1).Uur, ml_string(169, "00"))
                        str = str & Space(4) & Format(TryEvenementen(i + 1).Min, ml_string(169, "00"))
                    End If
                Else
                    str = Space(21)
                End If
                ' The two-argument visualEvenement is the String overload that names the event
                ' kind; PadRight(18) keeps the action column aligned.
                str = str & Space(4) & visualEvenement(SortEvenement(i).NrEvenement, SortEvenement(i).ActieEvenement).PadRight(18)
                str = str & Space(4) & visualActieEvenement(SortEvenement(i).NrEvenement, SortEvenement(i).ActieEvenement)
                LstEvenementen.Items.Add(str)
            Next
            ' A save stores the events and measurements last read.
            SaveEvenementen()

        End If
    End Sub
    ''' <summary>
    ''' Serializes SortEvenement, in its newest-first order, into the shared strings at two digits
    ''' per field, and SiemensWaarde(2 to MAXSIEMENSWAARDE) at four digits each. GetEvenementen
    ''' reads them back at the same fixed widths, so the layout holds only for values 0 to 99 and 0
    ''' to 9999. A longer or negative formatted value shifts every later field.
    ''' </summary>
    Public Sub SaveEvenementen()
        ' All strings are reset first because the loops below only append.
        strweek = ""
        strDag = ""
        strUur = ""
        strMin = ""
        strNrEvenement = ""
        strSiemens = ""
        strActieEvenement = ""
        For i As Integer = 1 To MAXEVENEMENT
            strweek = strweek & Format(SortEvenement(i).Week, "00")
            strDag = strDag & Format(SortEvenement(i).Dag, "00")
            strUur = strUur & Format(SortEvenement(i).Uur, "00")
            strMin = strMin & Format(SortEvenement(i).Min, "00")
            strNrEvenement = strNrEvenement & Format(SortEvenement(i).NrEvenement, "00")
            strActieEvenement = strActieEvenement & Format(SortEvenement(i).ActieEvenement, "00")

        Next
        For i As Integer = 2 To MAXSIEMENSWAARDE
            strSiemens = strSiemens & Format(SiemensWaarde(i), "0000")
        Next
    End Sub
    ''' <summary>
    ''' Reverses SaveEvenementen: slot i of Evenementen receives the i-th saved event, so the
    ''' restored order matches SortEvenement's order at save time. Example: event 3 starts at pos 5,
    ''' and Mid takes characters 5 and 6. A string shorter than the loop needs makes Mid return an
    ''' empty result, and CInt of an empty string raises an exception.
    ''' </summary>
    Public Sub GetEvenementen()
        Dim pos As Integer = 1
        For i As Integer = 1 To MAXEVENEMENT
            Evenementen(i).Week = CInt(Mid(strweek, pos, 2))
            Evenementen(i).Dag = CInt(Mid(strDag, pos, 2))
            Evenementen(i).Uur = CInt(Mid(strUur, pos, 2))
            Evenementen(i).Min = CInt(Mid(strMin, pos, 2))
            Evenementen(i).NrEvenement = CInt(Mid(strNrEvenement, pos, 2))
            Evenementen(i).ActieEvenement = CInt(Mid(strActieEvenement, pos, 2))

            pos = pos + 2

        Next
        pos = 1
        ' Conductance values take four characters each, as SaveEvenementen writes them.
        For i As Integer = 2 To MAXSIEMENSWAARDE
            SiemensWaarde(i) = CInt(Mid(strSiemens, pos, 4))
            pos = pos + 4
        Next
    End Sub
    ''' <summary>
    ''' An action code of 0 marks an empty sample and gives "----" whatever the event number; event
    ''' numbers outside 0 to 6 give an empty string.
    ''' </summary>
    Public Function visualEvenement(ByVal nrEvenement As Integer, ByVal nrActieEvenement As Integer) As String

        If nrActieEvenement = 0 Then
            Return ("----")
        End If

        Select Case nrEvenement
            Case 0
                Return (ml_string(123, "remote test input"))
            Case 1
                Return (ml_string(124, "triggeringang"))
            Case 2
                Return (ml_string(125, "tamper"))
            Case 3
                Return (ml_string(126, "flashingang"))
            Case 4
                Return (ml_string(127, "batterijspanning"))
            Case 5
                Return (ml_string(128, "holdoffspanning"))
            Case 6
                Return (ml_string(129, "PC communicatie"))

            Case Else
                Return ("")
        End Select
    End Function
    ''' <summary>
    ''' Decodes the action code for each event kind. Kinds 0, 1 and 3 use codes 1, 2 and 4, and kind
    ''' 2 uses 1 and 2. Kind 4 maps 1, 2, 4 and 8 to battery voltage bands and sends every other
    ''' code, 0 included, to the lowest band. Kind 5 maps 0, 1 and 2. Example: kind 4 with code 8
    ''' gives "10,25V &gt; Vbat &lt; 10,5V". Unlisted codes and kinds, 6 among them, give an empty
    ''' string.
    ''' </summary>
    Public Function visualActieEvenement(ByVal NrEvenement As Integer, ByVal ActieEvenement As Integer) As String
        Select Case NrEvenement
            Case 0, 1, 3
                Select Case ActieEvenement
                    Case 1
                        visualActieEvenement = ml_string(131, "rust")
                    Case 2
                        visualActieEvenement = ml_string(130, "kabelbreuk")
                    Case 4
                        visualActieEvenement = ml_string(99, "actief")
                    Case Else
                        visualActieEvenement = ""
                End Select
            Case 2
                Select Case ActieEvenement
                    Case 1
                        visualActieEvenement = ml_string(131, "rust")
                    Case 2
                        visualActieEvenement = ml_string(99, "actief")

                    Case Else
                        visualActieEvenement = ""
                End Select
            Case 4 'nodig voor opvragen batterijtijd
                Select Case ActieEvenement
                    Case 1
                        visualActieEvenement = ml_string(132, "Vbat > 12V")
                    Case 2
                        visualActieEvenement = ml_string(133, "11V> Vbat < 12V")
                    Case 4
                        visualActieEvenement = ml_string(134, "10,5V > Vbat < 11V")
                    Case 8
                        visualActieEvenement = ml_string(135, "10,25V > Vbat < 10,5V")
                    Case Else
                        visualActieEvenement = ml_string(170, "vbat < 10,25V")

                End Select
            Case 5
                Select Case ActieEvenement
                    Case 0
                        visualActieEvenement = ml_string(170, "vbat < 10,25V")
                    Case 1
                        visualActieEvenement = ml_string(171, "10V > 10,5V")
                    Case 2
                        visualActieEvenement = ml_string(139, "Vho < 10,5V")
                    Case Else
                        visualActieEvenement = ""
                End Select

            Case Else
                Return ("")
        End Select

    End Function

    ''' <summary>
    ''' The caption follows the checked state, so changes made from code, as in SecTimer_Tick and
    ''' VisualInstallateurstesten, relabel the box as well. The handlers for the other three test
    ''' boxes and for chkBatterijTest work the same way.
    ''' </summary>
    Private Sub chkSiemensMeting_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSiemensMeting.CheckedChanged
        If chkSiemensMeting.Checked Then
            chkSiemensMeting.Text = Init(clsInit.LNGACTIEF)
        Else
            chkSiemensMeting.Text = Init(clsInit.LNGNONACTIEF)


        End If
    End Sub

    Private Sub chkHoldoffmeting_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHoldoffmeting.CheckedChanged
        If chkHoldoffmeting.Checked Then
            chkHoldoffmeting.Text = Init(clsInit.LNGACTIEF)
        Else
            chkHoldoffmeting.Text = Init(clsInit.LNGNONACTIEF)
        End If
    End Sub

    Private Sub chkGeluidsTest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGeluidsTest.CheckedChanged
        If chkGeluidsTest.Checked Then
            chkGeluidsTest.Text = Init(clsInit.LNGACTIEF)
        Else
            chkGeluidsTest.Text = Init(clsInit.LNGNONACTIEF)
        End If
    End Sub

    Private Sub chkTampertest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTampertest.CheckedChanged
        If chkTampertest.Checked Then
            chkTampertest.Text = Init(clsInit.LNGACTIEF)
        Else
            chkTampertest.Text = Init(clsInit.LNGNONACTIEF)
        End If
    End Sub

    ''' <summary>
    ''' As frmAdvanced does: only a change made with the mouse raises the tamper warning that
    ''' btnSirenProgrammatie_Click shows before sending.
    ''' </summary>
    Private Sub cmbGebalanceerd_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles cmbGebalanceerd.MouseUp
        bChangedBalanced = True
    End Sub

    ''' <summary>
    ''' Consumes the mouse flag: an index change after a MouseUp marks the remote-test warning as
    ''' due, and every index change clears the flag. A MouseUp that leaves the selection unchanged
    ''' keeps the flag set until the next index change, whatever causes it.
    ''' </summary>
    Private Sub cmbGebalanceerd_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbGebalanceerd.SelectedIndexChanged
        If bChangedBalanced Then bChangedRemoteTest = True
        bChangedBalanced = False
    End Sub

    Private Sub chkBatterijTest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBatterijTest.CheckedChanged
        If chkBatterijTest.Checked Then
            chkBatterijTest.Text = Init(clsInit.LNGACTIEF)
        Else
            chkBatterijTest.Text = Init(clsInit.LNGNONACTIEF)


        End If
    End Sub

    
    ''' <summary>
    ''' Copies the edit controls into InstelSirene and does nothing more. The tone index is stored
    ''' plus one, the inverse of visualStartupConditions. If cmbPolariteit has neither index 0 nor 1
    ''' selected, Polariteit keeps its previous value.
    ''' </summary>
    Public Sub sendParSirene()

        InstelSirene.Sirenetijd = UpDownSirentijd.Value
        InstelSirene.Sirenetoon = cmbSireneToon.SelectedIndex + 1
        If cmbPolariteit.SelectedIndex = 0 Then
            If cmbGebalanceerd.SelectedIndex = 0 Then
                InstelSirene.Polariteit = 1 '" positief / geen balancering"
            Else
                InstelSirene.Polariteit = 2 '" positief / balancering"
            End If

        ElseIf cmbPolariteit.SelectedIndex = 1 Then
            If cmbGebalanceerd.SelectedIndex = 0 Then
                InstelSirene.Polariteit = 4 '" negatief / geen balancering"
            Else
                InstelSirene.Polariteit = 5 '" negatief / balancering"
            End If
        End If

        InstelSirene.Batterijtest = chkBatterijTest.Checked
        ' An empty box stores 0. Other text is converted implicitly, and text that is not a number
        ' raises an exception to the caller.
        If txtInstallatienummer.Text = "" Then
            InstelSirene.Installatienummer = 0
        Else
            InstelSirene.Installatienummer = txtInstallatienummer.Text
        End If
        InstelSirene.Geluidtesttijd = UpDownGeluidtesttijd.Value
        InstelSirene.Tampertesttijd = UpDownTampertesttijd.Value


    End Sub
    ''' <summary>
    ''' SendInstallateurstesten and VisualInstallateurstesten mirror each other: the first copies
    ''' the four test checkboxes into InstelSirene, the second copies those fields back into the
    ''' boxes.
    ''' </summary>
    Private Sub SendInstallateurstesten()
        InstelSirene.Siemenstest = chkSiemensMeting.Checked
        InstelSirene.Holdofftest = chkHoldoffmeting.Checked
        InstelSirene.Geluidstest = chkGeluidsTest.Checked
        InstelSirene.Tampertest = chkTampertest.Checked

    End Sub
    ''' <summary>
    ''' Called from SecTimer_Tick when bRefreshInstallateurTesten is set; each Checked assignment
    ''' that changes a box also updates its caption through CheckedChanged.
    ''' </summary>
    Private Sub VisualInstallateurstesten()
        chkSiemensMeting.Checked = InstelSirene.Siemenstest
        chkHoldoffmeting.Checked = InstelSirene.Holdofftest
        chkGeluidsTest.Checked = InstelSirene.Geluidstest
        chkTampertest.Checked = InstelSirene.Tampertest

    End Sub
    Private Sub btnOpslaan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpslaan.Click, Button8.Click
        ModVar.updatecustomer()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click, Button5.Click
        ModVar.findcustomer(SCREENFRMMAIN, txtInstallatienummer.Text)
    End Sub

    ''' <summary>
    ''' Unlike the zero-number case in SecTimer_Tick, this handler does not copy the new number into
    ''' InstelSirene.
    ''' </summary>
    Private Sub btnNieuwInstal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNieuwInstal.Click, Button9.Click
        ModVar.findNextInstallatienummer()
    End Sub

    Private Sub btnSirenProgrammatie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSirenProgrammatie.Click
        ' The accepted range is 1 to 65535, the largest unsigned 16-bit value. The checks run
        ' before sendParSirene, which converts the same text. An empty box counts as 0.
        If (Val(txtInstallatienummer.Text) > 65535) Then
            MsgBox(ml_string(140, "Installatienummer is te groot (max. 65535"))
        ElseIf Val(txtInstallatienummer.Text) < 1 Then
            MsgBox(ml_string(172, "Installatienummer is te klein (min. 1"))

        Else
            ' Cancel only skips saving; bChangedCustomer stays set, so the question returns on the
            ' next click, and programming continues either way.
            If bChangedCustomer Then

                Dim antw As MsgBoxResult = MsgBox( _
                ml_string(306, "Mogen de klantengegevens worden opgeslagen?"), MsgBoxStyle.OkCancel, ml_string(307, "Klantengegevens"))
                If antw = MsgBoxResult.Ok Then

                    updatecustomer()
                    bChangedCustomer = False
                End If
            End If
            ' The flag is cleared before asking, so Cancel drops both this send and the warning.
            ' The next click then sends without asking, unless the balance combo has been changed
            ' with the mouse again.
            If bChangedRemoteTest Then
                bChangedRemoteTest = False
                Dim antw As MsgBoxResult = MsgBox(ml_string(300, "Waarschuwing!") & vbCrLf & ml_string(301, "Indien 'tamper bij kabelbreuk' actief gezet wordt") & _
                            vbCrLf & ml_string(302, "dient gewerkt te worden met pull up of pull down weerstanden") & _
                            vbCrLf & ml_string(303, "zoals in figuur 1 of figuur 4 in de installatiehandleiding") & _
                            vbCrLf & ml_string(304, "Polariteit"), MsgBoxStyle.OkCancel, ml_string(305, "RemoteTest"))
                If antw = MsgBoxResult.Ok Then

                    sendParSirene()
                End If
            Else
                sendParSirene()
            End If

        End If

    End Sub

    
End Class
