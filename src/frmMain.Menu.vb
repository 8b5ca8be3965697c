' Sets up the main window at startup and handles its menu actions. Load reads the saved settings
' and the language strings, builds the event arrays, and fills the labels and combo boxes from
' InstelSirene's values. It then looks up the customer and opens the serial port. The menu
' handlers toggle the port, open the dialogs and the help file, and switch language while the
' program runs, which relabels the window and redraws the port status through visualComStatus.
' Incoming serial bytes go one at a time from the DataReceived event to ReceiveSerial, and TxTimer
' calls TransmitSerial on each tick; strLang is the language index shared by visualLanguage, the
' Taal menu and the help lookup.
Option Strict Off
Option Explicit On
Imports System.IO
Imports RendaVan.ModVar
Imports RendaVan.ModLang
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

	Private Sub frmMain_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        ' This runs on every activation, so a tone that bPassword allowed is listed as soon as the
        ' flag is set; the Contains check stops load and later activations from adding it twice.
        If bPassword AndAlso Not cmbSireneToon.Items.Contains(Init(clsInit.LNGSIRENE)) Then cmbSireneToon.Items.Add(Init(clsInit.LNGSIRENE))

	End Sub
	
	Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'Read language file
        ModVar.LoadXML()
        ' Readlanguage is given strLang only after LoadXML has run; TaalGekozen repeats this read
        ' later with a newly chosen index.
        ModLang.Readlanguage(strLang)

        'Visualise user interface
        ml_UpdateControls()

        ' These objects must exist before the labels and combo boxes below read Init and
        ' InstelSirene.
        InstelSirene = New clsParameters
        IngesteldSirene = New clsParameters
        Init = New clsInit
        CheckTimeFormat = New clsCheckTimeFormat

        With Me
            Dim i As Integer
            ' The loop runs from 0 To MAXEVENEMENT, so each of the four arrays ends with
            ' MAXEVENEMENT + 1 elements, and every slot holds its own clsEvenement instead of
            ' Nothing.
            For i = 0 To MAXEVENEMENT
                ReDim Preserve Evenementen(i)
                ReDim Preserve EvenementenOld(i)
                ReDim Preserve SortEvenement(i)
                ReDim Preserve TryEvenementen(i)
                Evenementen(i) = New clsEvenement
                EvenementenOld(i) = New clsEvenement
                SortEvenement(i) = New clsEvenement
                TryEvenementen(i) = New clsEvenement
            Next
            TempEvenement = New clsEvenement

            ' Wait for the splashscreen, to be completed
            SplashScreen1.ShowDialog()

            ' Varible initialisation
            .Text = Init(clsInit.LNGINTEL)
            .lblBedrijf.Text = Init(clsInit.LNGBEDRIJF)
            .lblContactPersoon.Text = Init(clsInit.LNGCONTACT)
            .lblStraat.Text = Init(clsInit.LNGSTRAAT)
            .lblPostCode.Text = Init(clsInit.LNGPOSTCODE)
            .lblOnderhoudstechnieker.Text = Init(clsInit.LNGONDERHOUD)
            .lblReferentie.Text = Init(clsInit.LNGREF)
            .lblNummer.Text = Init(clsInit.LNGNR)
            .lblGemeente.Text = Init(clsInit.LNGGEMEENTE)
            .lblDatumOnderhoud.Text = Init(clsInit.LNGDATUM)
            .lblReferentienummer.Text = Init(clsInit.LNGREFER)
            .chkBatterijTest.Text = Init(clsInit.LNGNONACTIEF)
            .chkSiemensMeting.Text = Init(clsInit.LNGNONACTIEF)
            .chkHoldoffmeting.Text = Init(clsInit.LNGNONACTIEF)
            .chkGeluidsTest.Text = Init(clsInit.LNGNONACTIEF)
            .chkTampertest.Text = Init(clsInit.LNGNONACTIEF)

            ' init sireneToon
            .cmbSireneToon.Items.Add(Init(clsInit.LNGSNELDRIEHOEK2KHZ))
            .cmbSireneToon.Items.Add(Init(clsInit.LNGTRAAGDRIEHOEK2KHZ))
            .cmbSireneToon.Items.Add(Init(clsInit.LNGSNELZAAGTAND2KHZ))
            .cmbSireneToon.Items.Add(Init(clsInit.LNGTRAAGZAAGTAND2KHZ))
            .cmbSireneToon.Items.Add(Init(clsInit.LNGSNELDRIEHOEK4KHZ))
            .cmbSireneToon.Items.Add(Init(clsInit.LNGSNELZAAGTAND4KHZ))
            .cmbSireneToon.Items.Add(Init(clsInit.LNGTRAAGZAAGTAND4KHZ))
            ' The extra tone is listed here only when bPassword is already set at load;
            ' frmMain_Activated adds it later otherwise.
            If (bPassword) Then .cmbSireneToon.Items.Add(Init(clsInit.LNGSIRENE))

            ' Init Polariteit
            .cmbPolariteit.Items.Add(ml_string(231, "Positief"))
            .cmbPolariteit.Items.Add(ml_string(232, "Negatief"))

            .cmbGebalanceerd.Items.Add(ml_string(233, "Actief"))
            .cmbGebalanceerd.Items.Add(ml_string(234, "Niet actief"))

            ' Init Remote
            .cmbRemote.Items.Add(Init(clsInit.LNGNONACTIEF))
            .cmbRemote.Items.Add(Init(clsInit.LNGACTPROTOCOL1))
            .cmbRemote.Items.Add(Init(clsInit.LNGACTPROTOCOL2))

            ' Init Batterijtestfrequentie
            .cmbBatterijtestfrequentie.Items.Add(Init(clsInit.LNGSEC))
            .cmbBatterijtestfrequentie.Items.Add(Init(clsInit.LNGMIN))
            .cmbBatterijtestfrequentie.Items.Add(Init(clsInit.LNGUUR))
            .cmbBatterijtestfrequentie.Items.Add(Init(clsInit.LNGDAG))

            ' Init Variables with standard values
            .cmbSireneToon.SelectedItem = 1
            ' Sirenetoon counts from 1 and the combo index counts from 0, so tone 1 selects the
            ' first item; this line sets the final choice.
            .cmbSireneToon.SelectedIndex = InstelSirene.Sirenetoon - 1

            ' Polariteit packs both choices into one number: 1 and 2 are positive, 4 and 5
            ' negative, while 1 and 4 are balanced active and 2 and 5 not active. Any other value,
            ' 3 included, falls to Case Else.
            Select Case InstelSirene.Polariteit
                Case 1
                    .cmbPolariteit.SelectedItem = ml_string(231, "Positief")
                    .cmbGebalanceerd.SelectedItem = ml_string(233, "Actief")

                Case 2
                    .cmbPolariteit.SelectedItem = ml_string(231, "Positief")
                    .cmbGebalanceerd.SelectedItem = ml_string(234, "Niet actief")

                Case 4
                    .cmbPolariteit.SelectedItem = ml_string(232, "Negatief")
                    .cmbGebalanceerd.SelectedItem = ml_string(233, "Actief")

                Case 5
                    .cmbPolariteit.SelectedItem = ml_string(232, "Negatief")
                    .cmbGebalanceerd.SelectedItem = ml_string(234, "Niet actief")
                    
                Case Else
                    .cmbPolariteit.SelectedItem = ml_string(235, "Niet gekend")
                    .cmbGebalanceerd.SelectedItem = ml_string(235, "Niet gekend")
            End Select

            ' RemoteTestActiveren is used directly as the index, so 0 selects the non-active entry
            ' and 1 and 2 the two protocols, in the order they were added above.
            .cmbRemote.SelectedIndex = InstelSirene.RemoteTestActiveren
            ' Batterijtestfrequentie counts from 1: 1 selects seconds, 2 minutes, 3 hours and 4
            ' days, in the order the items were added.
            .cmbBatterijtestfrequentie.SelectedIndex = InstelSirene.Batterijtestfrequentie - 1

            .txtInstallatienummer.Text = InstelSirene.Installatienummer

            ' The customer list has to be read before findcustomer looks up the installation
            ' number just copied into the text box.
            Call readCustomerXML()
            Call findcustomer(SCREENFRMMAIN, txtInstallatienummer.Text)

            Dim strCom As String
            strCom = ml_string(165, "ComPoort is gesloten")
            ' Space pads the text on the left to 22 characters so it lines up on the right; a
            ' 20-character text gets two leading spaces. visualComStatus uses the same padding.
            ToolStripStatusCom.Text = Space(22 - Len(strCom)) & strCom
            ' initiate serial communication
            InitSerial()

            ' visualisate communication status
            visualComStatus()

            visualLanguage()

            ' In debug mode row 7 of the layout is opened to 21 pixels and the two debug controls
            ' are shown; otherwise the row gets no height and they are hidden.
            If (bDebug) Then
                .TableLayoutPanel1.RowStyles(7).Height = 21
                .btnVisualEvenement.Visible = True
                .cmbBatterijtestfrequentie.Visible = True
            Else
                .TableLayoutPanel1.RowStyles(7).Height = 0
                .btnVisualEvenement.Visible = False
                .cmbBatterijtestfrequentie.Visible = False
            End If
        End With

        ' The starting left edges of both lists are kept so that
        ' chkBoxVisualEvenement_CheckedChanged can swap the lists and later put them back.
        VisualPositieLeft = lstSiemenswaarde.Left
        VisualPositieRight = LstEvenementen.Left

        UpDownGeluidtesttijd.Value = 3
        UpDownTampertesttijd.Value = 3

    End Sub

    Public Sub visualLanguage()
        ' CInt converts the stored index string. Each number from 0 to 14 has a name, and any
        ' other number shows Not defined.
        Select Case CInt(ModVar.strLang)
            Case 0
                Me.lblLanguage.Text = ml_string(270, "Nederlands")
            Case 1
                Me.lblLanguage.Text = ml_string(271, "French")
            Case 2
                Me.lblLanguage.Text = ml_string(272, "Englisch")
            Case 3
                Me.lblLanguage.Text = ml_string(273, "Spanisch")
            Case 4
                Me.lblLanguage.Text = ml_string(280, "Czech Republic")
            Case 5
                Me.lblLanguage.Text = ml_string(281, "German")
            Case 6
                Me.lblLanguage.Text = ml_string(282, "Greek")
            Case 7
                Me.lblLanguage.Text = ml_string(283, "Hungary")
            Case 8
                Me.lblLanguage.Text = ml_string(284, "Sweden")
            Case 9
                Me.lblLanguage.Text = ml_string(285, "Italy")
			Case 10
				Me.lblLanguage.Text = ml_string(286, "Norway")
			Case 11
				Me.lblLanguage.Text = ml_string(287, "Finland")
			Case 12
				Me.lblLanguage.Text = ml_string(288, "Denmark")
			Case 13
				Me.lblLanguage.Text = ml_string(289, "Poland")
			Case 14
				Me.lblLanguage.Text = ml_string(290, "Portugal")
            Case Else
                Me.lblLanguage.Text = ml_string(291, "Not defined")
        End Select
    End Sub

    ''' <summary>
    ''' Offers the fifteen languages under the Taal menu, by the names visualLanguage shows.
    ''' </summary>
    Private Sub TaalToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TaalToolStripMenuItem.Click
        ' The list is built only when it is empty, so repeated clicks in the same language add no
        ' duplicates.
        If TaalToolStripMenuItem.DropDownItems.Count = 0 Then
            Dim huidig As String = strLang
            For taal As Integer = 0 To 14
                ' strLang and lblLanguage are borrowed here: each index is set in turn so that
                ' visualLanguage writes its name into the label, which becomes the menu text, and
                ' the index string goes into Tag for TaalGekozen.
                strLang = CStr(taal)
                visualLanguage()
                TaalToolStripMenuItem.DropDownItems.Add(lblLanguage.Text, Nothing, AddressOf TaalGekozen).Tag = strLang
            Next
            ' Restoring strLang and redrawing the label undoes the borrowing before the menu
            ' opens.
            strLang = huidig
            visualLanguage()
            TaalToolStripMenuItem.ShowDropDown()
        End If
    End Sub

    ''' <summary>
    ''' Stores the chosen language, reads its strings and relabels the window; the combo boxes keep
    ''' their choice. The other windows take it when they next open.
    ''' </summary>
    Private Sub TaalGekozen(ByVal sender As Object, ByVal e As EventArgs)
        ' The indexes are taken before the relabelling and set again after it, so each choice is
        ' kept by its position, which does not change when the item texts change language.
        Dim toon As Integer = cmbSireneToon.SelectedIndex
        Dim polariteit As Integer = cmbPolariteit.SelectedIndex
        Dim gebalanceerd As Integer = cmbGebalanceerd.SelectedIndex
        Dim remote As Integer = cmbRemote.SelectedIndex
        Dim frequentie As Integer = cmbBatterijtestfrequentie.SelectedIndex

        ' The Tag holds the index string set when the menu was built, for example 2. SaveXML
        ' stores it before the new strings are read.
        strLang = CStr(CType(sender, ToolStripItem).Tag)
        SaveXML()
        ModLang.Readlanguage(strLang)
        ml_UpdateControls()
        ml_UpdateCurrentCmd()
        ml_UpdateCurrentControls()
        visualLanguage()
        ' The events list and the port status are only redrawn on a change; both are forced here.
        If LstEvenementen.Items.Count > 0 Then visualEvenement(True)
        ' visualComStatus rewrites the strip only when its colour differs from the state's green
        ' or red; Color.Empty matches neither, so the status text is redone in the new language.
        ToolStripStatusCom.BackColor = Color.Empty
        visualComStatus()

        cmbSireneToon.SelectedIndex = toon
        cmbPolariteit.SelectedIndex = polariteit
        cmbGebalanceerd.SelectedIndex = gebalanceerd
        cmbRemote.SelectedIndex = remote
        cmbBatterijtestfrequentie.SelectedIndex = frequentie
        ' The names are made again, in the new language, on the next click.
        TaalToolStripMenuItem.DropDownItems.Clear()
    End Sub

	Public Sub visualComStatus()
		' procedure to visualise serial status
		
		Dim Lentxt As String
        ' The menu item and the StatusCom text are rewritten on every call. The strip image,
        ' padded text and colour change only when the colour still shows the other state, so
        ' repeated calls leave them as they are.
        If (bStatusCom = True) Then
            OpenenToolStripMenuItem.Text = ml_string(161, "ComPoort Sluiten")
            StatusCom.Text = strComPort & ml_string(164, " is geopend")
            If ToolStripStatusCom.BackColor <> Color.Green Then
                ToolStripStatusCom.Image = ImageList.Images.Item(0)
                Lentxt = ml_string(163, "ComPoort is geopend")
                ToolStripStatusCom.Text = Space(22 - Len(Lentxt)) & Lentxt
                ToolStripStatusCom.BackColor = Color.Green
            End If
		Else
            OpenenToolStripMenuItem.Text = ml_string(65, "ComPoort Openen")
            StatusCom.Text = strComPort & ml_string(162, " is gesloten")
            If ToolStripStatusCom.BackColor <> Color.Red Then
                ToolStripStatusCom.Image = ImageList.Images.Item(1)
                Lentxt = ml_string(165, "ComPoort is gesloten")
                ToolStripStatusCom.Text = Space(22 - Len(Lentxt)) & Lentxt
                ToolStripStatusCom.BackColor = Color.Red
            End If
		End If
	End Sub
	
	Private Sub OpenenToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpenenToolStripMenuItem.Click
		' Any error jumps to VOUT and ends the handler without a message.
		On Error GoTo VOUT
		' close serial port when it is open
		If SerialPort.IsOpen = True Then
			StopSerial()
			visualComStatus()
			Exit Sub
		End If
		
		' Initialise serial
		InitSerial()
		' The flags follow whether InitSerial actually opened the port, so a failed open is shown
		' as closed.
		If SerialPort.IsOpen = True Then
			bStartupCommunication = True
            bStatusCom = True
        Else
            bStartupCommunication = False
            bStatusCom = False
		End If
		
		' visualise communication status
		visualComStatus()
VOUT: 
	End Sub
	
	''' <summary>
	''' ShowDialog opens the window modally, so the main window waits until it closes.
	''' </summary>
	Private Sub EigenschappenToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EigenschappenToolStripMenuItem.Click
		frmEigenschappen.ShowDialog()
	End Sub
	
	Private Sub GeavanceerdToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GeavanceerdToolStripMenuItem.Click
		frmAdvanced.ShowDialog()
	End Sub

    Private Sub HandleidingToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HandleidingToolStripMenuItem.Click
        ' Each language index opens its own compiled help file at the table of contents; a strLang
        ' outside 0 to 14 opens nothing.
        Select Case strLang
            Case "0"
                Help.ShowHelp(Me, "rendavan.nl.chm", HelpNavigator.TableOfContents)
            Case "1"
                Help.ShowHelp(Me, "rendavan.fr.chm", HelpNavigator.TableOfContents)
            Case "2"
                Help.ShowHelp(Me, "rendavan.en.chm", HelpNavigator.TableOfContents)
            Case "3"
                Help.ShowHelp(Me, "rendavan.es.chm", HelpNavigator.TableOfContents)
            Case "4"
                Help.ShowHelp(Me, "rendavan.cz.chm", HelpNavigator.TableOfContents)
            Case "5"
                Help.ShowHelp(Me, "rendavan.ge.chm", HelpNavigator.TableOfContents)
            Case "6"
                Help.ShowHelp(Me, "rendavan.gr.chm", HelpNavigator.TableOfContents)
            Case "7"
                Help.ShowHelp(Me, "rendavan.hu.chm", HelpNavigator.TableOfContents)
            Case "8"
                Help.ShowHelp(Me, "rendavan.sw.chm", HelpNavigator.TableOfContents)
            Case "9"
                Help.ShowHelp(Me, "rendavan.it.chm", HelpNavigator.TableOfContents)
            Case "10"
                Help.ShowHelp(Me, "rendavan.no.chm", HelpNavigator.TableOfContents)
            Case "11"
                Help.ShowHelp(Me, "rendavan.fi.chm", HelpNavigator.TableOfContents)
            Case "12"
                Help.ShowHelp(Me, "rendavan.de.chm", HelpNavigator.TableOfContents)
            Case "13"
                Help.ShowHelp(Me, "rendavan.pl.chm", HelpNavigator.TableOfContents)
            Case "14"
                Help.ShowHelp(Me, "rendavan.po.chm", HelpNavigator.TableOfContents)
        End Select
    End Sub

    Private Sub GegevensToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GegevensToolStripMenuItem.Click
        frmGegevens.ShowDialog()
    End Sub

    Private Sub LoginToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoginToolStripMenuItem.Click
        frmLogin.ShowDialog()
    End Sub

    ''' <summary>
    ''' The debug event view is filled first, and then frmTryEvenement opens without blocking the
    ''' main window.
    ''' </summary>
    Private Sub btnVisualEvenement_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnVisualEvenement.Click
        visualDebugEvenementen()
        frmTryEvenement.Show()
    End Sub

    ''' <summary>
    ''' Checked, the two lists swap within the same space: the Batterijmeetwaarde list starts where
    ''' the events list started (VisualPositieRight), and the events list ends where that list ended
    ''' (VisualPositieLeft plus its width), so the gap stays; unchecked puts them back. Each header
    ''' panel moves with its list.
    ''' </summary>
    Private Sub chkBoxVisualEvenement_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoxVisualEvenement.CheckedChanged
        ' Example: lstSiemenswaarde sits at 10 and is 200 wide, and the events list sits at 230
        ' and is 150 wide. Checked gives evenementen = 10 + 200 - 150 = 60 and siemens = 230, so
        ' the events span 60 to 210 and the other list 230 to 430, and the 20-pixel gap stays.
        Dim evenementen As Integer = If(chkBoxVisualEvenement.Checked, VisualPositieLeft + lstSiemenswaarde.Width - LstEvenementen.Width, VisualPositieRight)
        Dim siemens As Integer = If(chkBoxVisualEvenement.Checked, VisualPositieRight, VisualPositieLeft)
        ' The header panels move by the distance from the lists' current positions, so they must
        ' shift before the Left values of the lists are changed below.
        TableLayoutEvenementen.Left += evenementen - LstEvenementen.Left
        TableLayoutPanel3.Left += evenementen - LstEvenementen.Left
        TableLayoutSiemenswaarde.Left += siemens - lstSiemenswaarde.Left
        LstEvenementen.Left = evenementen
        lstSiemenswaarde.Left = siemens
    End Sub

    Private Sub InfoToolStripMenuItem1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InfoToolStripMenuItem1.Click
        AboutBox1.ShowDialog()
    End Sub
	
	''' <summary>
	''' End stops the program at once, without raising the form's closing events.
	''' </summary>
	Private Sub AfsluitenToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AfsluitenToolStripMenuItem.Click
		End
	End Sub
	
	Private Sub SerialPort_DataReceived(ByVal eventSender As System.Object, ByVal eventArgs As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort.DataReceived
		
		' On com port byte is received procedure starts.
		On Error GoTo VOUT
		' DataReceived is raised on a secondary thread, so ReceiveSerial runs off the UI thread.
		If (SerialPort.BytesToRead > 0) Then
			
			' read bytes untill the buffer is empty
			Do While SerialPort.BytesToRead > 0
				' Each byte becomes a character from 0 to 255 and goes to ReceiveSerial one at a
				' time, in the order it arrived.
				rxchar = Convert.ToChar(SerialPort.ReadByte)
                ReceiveSerial(rxchar)
            Loop
            
        Else
            ' When the event finds nothing to read, the input buffer is cleared.
            SerialPort.DiscardInBuffer()
        End If
        
    Exit Sub
        
' Errors jump here and are dropped; bytes not yet read stay in the port's buffer for the next
' event.
VOUT: 
    
    End Sub

    Private Sub TxTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxTimer.Tick

        ' TransmitSerial runs once per tick, so the timer's interval sets the pace of the output.
        TransmitSerial()

    End Sub

End Class
