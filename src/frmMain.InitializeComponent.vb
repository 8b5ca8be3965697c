Option Strict Off
Option Explicit On

Imports System.io
Imports System.Data
Imports System.Text
Imports System.ComponentModel

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.StatusCom = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusCOMPORT = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusCom = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusDevice = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBarCom = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GrpBoxKlantengegevens = New System.Windows.Forms.GroupBox()
        Me.btnOpslaan = New System.Windows.Forms.Button()
        Me.txtReferentienummer = New System.Windows.Forms.TextBox()
        Me.txtDatumOnderhoud = New System.Windows.Forms.TextBox()
        Me.txtGemeente = New System.Windows.Forms.TextBox()
        Me.txtNummer = New System.Windows.Forms.TextBox()
        Me.txtReferentie = New System.Windows.Forms.TextBox()
        Me.txtOnderhoudstechnieker = New System.Windows.Forms.TextBox()
        Me.txtPostcode = New System.Windows.Forms.TextBox()
        Me.txtStraat = New System.Windows.Forms.TextBox()
        Me.txtContactpersoon = New System.Windows.Forms.TextBox()
        Me.txtBedrijf = New System.Windows.Forms.TextBox()
        Me.lblReferentienummer = New System.Windows.Forms.Label()
        Me.lblDatumOnderhoud = New System.Windows.Forms.Label()
        Me.lblGemeente = New System.Windows.Forms.Label()
        Me.lblNummer = New System.Windows.Forms.Label()
        Me.lblReferentie = New System.Windows.Forms.Label()
        Me.lblOnderhoudstechnieker = New System.Windows.Forms.Label()
        Me.lblPostCode = New System.Windows.Forms.Label()
        Me.lblStraat = New System.Windows.Forms.Label()
        Me.lblContactPersoon = New System.Windows.Forms.Label()
        Me.lblBedrijf = New System.Windows.Forms.Label()
        Me.SerialPort = New MonoSerialPort(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblTypeSIrene = New System.Windows.Forms.Label()
        Me.lblSireneType = New System.Windows.Forms.Label()
        Me.lblAantalMaanden = New System.Windows.Forms.Label()
        Me.lblLanguage = New System.Windows.Forms.Label()
        Me.lblIndienst = New System.Windows.Forms.Label()
        Me.lblFirmWareVersie = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTaal = New System.Windows.Forms.Label()
        Me.lblDienst = New System.Windows.Forms.Label()
        Me.grpBoxSirene = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.UpDownSirentijd = New System.Windows.Forms.NumericUpDown()
        Me.lblParInstallatienummer = New System.Windows.Forms.Label()
        Me.lblParBatterijtest = New System.Windows.Forms.Label()
        Me.lblParPolariteit = New System.Windows.Forms.Label()
        Me.lblOmschrijvingSirene = New System.Windows.Forms.Label()
        Me.lblIngesteld = New System.Windows.Forms.Label()
        Me.lblInstelling = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblParSirenetijd = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblPolariteit = New System.Windows.Forms.Label()
        Me.btnSirenProgrammatie = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbSireneToon = New System.Windows.Forms.ComboBox()
        Me.cmbPolariteit = New System.Windows.Forms.ComboBox()
        Me.cmbGebalanceerd = New System.Windows.Forms.ComboBox()
        Me.lblParGebalanceerd = New System.Windows.Forms.Label()
        Me.lblStrRemoteTest = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblRemoteTest = New System.Windows.Forms.Label()
        Me.lblBatterijtestfrequentie = New System.Windows.Forms.Label()
        Me.cmbRemote = New System.Windows.Forms.ComboBox()
        Me.cmbBatterijtestfrequentie = New System.Windows.Forms.ComboBox()
        Me.chkBatterijTest = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtInstallatienummer = New System.Windows.Forms.MaskedTextBox()
        Me.btnNieuwInstal = New System.Windows.Forms.Button()
        Me.lblParSirenetoon = New System.Windows.Forms.Label()
        Me.GrpBoxInstallateursTesten = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblGeluidtesttijd = New System.Windows.Forms.Label()
        Me.lblTampertest = New System.Windows.Forms.Label()
        Me.lblGeluidsTest = New System.Windows.Forms.Label()
        Me.lblParHoldoffMeting = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblParSiemensmeting = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblTampertesttijd = New System.Windows.Forms.Label()
        Me.UpDownTampertesttijd = New System.Windows.Forms.NumericUpDown()
        Me.chkSiemensMeting = New System.Windows.Forms.CheckBox()
        Me.chkHoldoffmeting = New System.Windows.Forms.CheckBox()
        Me.chkGeluidsTest = New System.Windows.Forms.CheckBox()
        Me.chkTampertest = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnInstallateurtesten = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.UpDownGeluidtesttijd = New System.Windows.Forms.NumericUpDown()
        Me.LstEvenementen = New System.Windows.Forms.ListBox()
        Me.lstSiemenswaarde = New System.Windows.Forms.ListBox()
        Me.TableLayoutEvenementen = New System.Windows.Forms.TableLayoutPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.label30test = New System.Windows.Forms.Label()
        Me.TableLayoutSiemenswaarde = New System.Windows.Forms.TableLayoutPanel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblVScrllSirenetijd = New System.Windows.Forms.Label()
        Me.TxTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BestandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfsluitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunicatieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EigenschappenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeavanceerdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HandleidingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.GegevensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TimerAlgemeen = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblPolariteit1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.hlpProvider = New System.Windows.Forms.HelpProvider()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.btnVisualEvenement = New System.Windows.Forms.Button()
        Me.lblLaatsteEvenement = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.label20 = New System.Windows.Forms.Label()
        Me.label21 = New System.Windows.Forms.Label()
        Me.label30 = New System.Windows.Forms.Label()
        Me.chkBoxVisualEvenement = New System.Windows.Forms.CheckBox()
        Me.DsBedrijf1 = New dsBedrijf()
        Me.BindingBedrijf = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusCom.SuspendLayout()
        Me.GrpBoxKlantengegevens.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpBoxSirene.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.UpDownSirentijd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GrpBoxInstallateursTesten.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.UpDownTampertesttijd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownGeluidtesttijd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutEvenementen.SuspendLayout()
        Me.TableLayoutSiemenswaarde.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.DsBedrijf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingBedrijf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusCom
        '
        Me.StatusCom.AutoSize = False
        Me.StatusCom.BackColor = System.Drawing.SystemColors.Control
        Me.StatusCom.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusCOMPORT, Me.ToolStripStatusCom, Me.ToolStripStatusLabel1, Me.ToolStripStatusDevice, Me.ToolStripProgressBarCom, Me.ToolStripStatusLabel2})
        Me.StatusCom.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.StatusCom.Location = New System.Drawing.Point(0, 666)
        Me.StatusCom.Name = "StatusCom"
        Me.StatusCom.Size = New System.Drawing.Size(1165, 23)
        Me.StatusCom.TabIndex = 0
        Me.StatusCom.Text = "Communicatie Status"
        '
        'ToolStripStatusCOMPORT
        '
        Me.ToolStripStatusCOMPORT.Name = "ToolStripStatusCOMPORT"
        Me.ToolStripStatusCOMPORT.Size = New System.Drawing.Size(46, 18)
        Me.ToolStripStatusCOMPORT.Text = "COM??  "
        '
        'ToolStripStatusCom
        '
        Me.ToolStripStatusCom.BackColor = System.Drawing.Color.Red
        Me.ToolStripStatusCom.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedInner
        Me.ToolStripStatusCom.Name = "ToolStripStatusCom"
        Me.ToolStripStatusCom.Size = New System.Drawing.Size(59, 18)
        Me.ToolStripStatusCom.Text = "Verbonden"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(28, 18)
        Me.ToolStripStatusLabel1.Text = "       "
        '
        'ToolStripStatusDevice
        '
        Me.ToolStripStatusDevice.BackColor = System.Drawing.Color.Red
        Me.ToolStripStatusDevice.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedInner
        Me.ToolStripStatusDevice.Name = "ToolStripStatusDevice"
        Me.ToolStripStatusDevice.Size = New System.Drawing.Size(59, 18)
        Me.ToolStripStatusDevice.Text = "Verbonden"
        '
        'ToolStripProgressBarCom
        '
        Me.ToolStripProgressBarCom.Maximum = 10
        Me.ToolStripProgressBarCom.Name = "ToolStripProgressBarCom"
        Me.ToolStripProgressBarCom.Size = New System.Drawing.Size(100, 17)
        Me.ToolStripProgressBarCom.Visible = False
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(28, 18)
        Me.ToolStripStatusLabel2.Text = "       "
        '
        'GrpBoxKlantengegevens
        '
        Me.GrpBoxKlantengegevens.Controls.Add(Me.btnOpslaan)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.txtReferentienummer)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.txtDatumOnderhoud)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.txtGemeente)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.txtNummer)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.txtReferentie)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.txtOnderhoudstechnieker)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.txtPostcode)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.txtStraat)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.txtContactpersoon)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.txtBedrijf)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.lblReferentienummer)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.lblDatumOnderhoud)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.lblGemeente)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.lblNummer)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.lblReferentie)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.lblOnderhoudstechnieker)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.lblPostCode)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.lblStraat)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.lblContactPersoon)
        Me.GrpBoxKlantengegevens.Controls.Add(Me.lblBedrijf)
        Me.GrpBoxKlantengegevens.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GrpBoxKlantengegevens.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.GrpBoxKlantengegevens.Location = New System.Drawing.Point(8, 76)
        Me.GrpBoxKlantengegevens.Name = "GrpBoxKlantengegevens"
        Me.GrpBoxKlantengegevens.Size = New System.Drawing.Size(480, 140)
        Me.GrpBoxKlantengegevens.TabIndex = 2
        Me.GrpBoxKlantengegevens.TabStop = False
        Me.GrpBoxKlantengegevens.Text = "Klantengegevens"
        '
        'btnOpslaan
        '
        Me.btnOpslaan.Location = New System.Drawing.Point(412, 116)
        Me.btnOpslaan.Name = "btnOpslaan"
        Me.btnOpslaan.Size = New System.Drawing.Size(64, 20)
        Me.btnOpslaan.TabIndex = 38
        Me.btnOpslaan.Text = "Opslaan"
        Me.btnOpslaan.UseVisualStyleBackColor = True
        '
        'txtReferentienummer
        '
        Me.txtReferentienummer.Location = New System.Drawing.Point(396, 96)
        Me.txtReferentienummer.Name = "txtReferentienummer"
        Me.txtReferentienummer.Size = New System.Drawing.Size(80, 18)
        Me.txtReferentienummer.TabIndex = 19
        '
        'txtDatumOnderhoud
        '
        Me.txtDatumOnderhoud.Location = New System.Drawing.Point(396, 76)
        Me.txtDatumOnderhoud.Name = "txtDatumOnderhoud"
        Me.txtDatumOnderhoud.Size = New System.Drawing.Size(80, 18)
        Me.txtDatumOnderhoud.TabIndex = 18
        '
        'txtGemeente
        '
        Me.txtGemeente.Location = New System.Drawing.Point(396, 56)
        Me.txtGemeente.Name = "txtGemeente"
        Me.txtGemeente.Size = New System.Drawing.Size(80, 18)
        Me.txtGemeente.TabIndex = 17
        '
        'txtNummer
        '
        Me.txtNummer.Location = New System.Drawing.Point(396, 36)
        Me.txtNummer.Name = "txtNummer"
        Me.txtNummer.Size = New System.Drawing.Size(80, 18)
        Me.txtNummer.TabIndex = 16
        '
        'txtReferentie
        '
        Me.txtReferentie.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtReferentie.Location = New System.Drawing.Point(120, 116)
        Me.txtReferentie.Name = "txtReferentie"
        Me.txtReferentie.Size = New System.Drawing.Size(164, 18)
        Me.txtReferentie.TabIndex = 15
        '
        'txtOnderhoudstechnieker
        '
        Me.txtOnderhoudstechnieker.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtOnderhoudstechnieker.Location = New System.Drawing.Point(120, 96)
        Me.txtOnderhoudstechnieker.Name = "txtOnderhoudstechnieker"
        Me.txtOnderhoudstechnieker.Size = New System.Drawing.Size(164, 18)
        Me.txtOnderhoudstechnieker.TabIndex = 14
        '
        'txtPostcode
        '
        Me.txtPostcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtPostcode.Location = New System.Drawing.Point(120, 76)
        Me.txtPostcode.Name = "txtPostcode"
        Me.txtPostcode.Size = New System.Drawing.Size(164, 18)
        Me.txtPostcode.TabIndex = 13
        '
        'txtStraat
        '
        Me.txtStraat.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtStraat.Location = New System.Drawing.Point(120, 56)
        Me.txtStraat.Name = "txtStraat"
        Me.txtStraat.Size = New System.Drawing.Size(164, 18)
        Me.txtStraat.TabIndex = 12
        '
        'txtContactpersoon
        '
        Me.txtContactpersoon.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtContactpersoon.Location = New System.Drawing.Point(120, 36)
        Me.txtContactpersoon.Name = "txtContactpersoon"
        Me.txtContactpersoon.Size = New System.Drawing.Size(164, 18)
        Me.txtContactpersoon.TabIndex = 11
        '
        'txtBedrijf
        '
        Me.txtBedrijf.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtBedrijf.Location = New System.Drawing.Point(120, 16)
        Me.txtBedrijf.Name = "txtBedrijf"
        Me.txtBedrijf.Size = New System.Drawing.Size(164, 18)
        Me.txtBedrijf.TabIndex = 10
        '
        'lblReferentienummer
        '
        Me.lblReferentienummer.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblReferentienummer.Location = New System.Drawing.Point(288, 100)
        Me.lblReferentienummer.Name = "lblReferentienummer"
        Me.lblReferentienummer.Size = New System.Drawing.Size(104, 12)
        Me.lblReferentienummer.TabIndex = 9
        Me.lblReferentienummer.Text = "Referentienummer:"
        Me.lblReferentienummer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDatumOnderhoud
        '
        Me.lblDatumOnderhoud.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDatumOnderhoud.Location = New System.Drawing.Point(292, 80)
        Me.lblDatumOnderhoud.Name = "lblDatumOnderhoud"
        Me.lblDatumOnderhoud.Size = New System.Drawing.Size(100, 12)
        Me.lblDatumOnderhoud.TabIndex = 8
        Me.lblDatumOnderhoud.Text = "Datum onderhoud:"
        Me.lblDatumOnderhoud.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGemeente
        '
        Me.lblGemeente.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblGemeente.Location = New System.Drawing.Point(288, 60)
        Me.lblGemeente.Name = "lblGemeente"
        Me.lblGemeente.Size = New System.Drawing.Size(104, 12)
        Me.lblGemeente.TabIndex = 7
        Me.lblGemeente.Text = "Gemeente:"
        Me.lblGemeente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNummer
        '
        Me.lblNummer.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNummer.Location = New System.Drawing.Point(288, 40)
        Me.lblNummer.Name = "lblNummer"
        Me.lblNummer.Size = New System.Drawing.Size(104, 12)
        Me.lblNummer.TabIndex = 6
        Me.lblNummer.Text = "Nummer:"
        Me.lblNummer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReferentie
        '
        Me.lblReferentie.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblReferentie.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblReferentie.Location = New System.Drawing.Point(4, 116)
        Me.lblReferentie.Name = "lblReferentie"
        Me.lblReferentie.Size = New System.Drawing.Size(110, 12)
        Me.lblReferentie.TabIndex = 5
        Me.lblReferentie.Text = "Referentie:"
        Me.lblReferentie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOnderhoudstechnieker
        '
        Me.lblOnderhoudstechnieker.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblOnderhoudstechnieker.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOnderhoudstechnieker.Location = New System.Drawing.Point(8, 96)
        Me.lblOnderhoudstechnieker.Name = "lblOnderhoudstechnieker"
        Me.lblOnderhoudstechnieker.Size = New System.Drawing.Size(108, 16)
        Me.lblOnderhoudstechnieker.TabIndex = 4
        Me.lblOnderhoudstechnieker.Text = "Technieker:"
        Me.lblOnderhoudstechnieker.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPostCode
        '
        Me.lblPostCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblPostCode.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPostCode.Location = New System.Drawing.Point(4, 76)
        Me.lblPostCode.Name = "lblPostCode"
        Me.lblPostCode.Size = New System.Drawing.Size(112, 16)
        Me.lblPostCode.TabIndex = 3
        Me.lblPostCode.Text = "Postcode:"
        Me.lblPostCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStraat
        '
        Me.lblStraat.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblStraat.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStraat.Location = New System.Drawing.Point(4, 56)
        Me.lblStraat.Name = "lblStraat"
        Me.lblStraat.Size = New System.Drawing.Size(112, 16)
        Me.lblStraat.TabIndex = 2
        Me.lblStraat.Text = "Straat:"
        Me.lblStraat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblContactPersoon
        '
        Me.lblContactPersoon.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblContactPersoon.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblContactPersoon.Location = New System.Drawing.Point(4, 40)
        Me.lblContactPersoon.Name = "lblContactPersoon"
        Me.lblContactPersoon.Size = New System.Drawing.Size(112, 12)
        Me.lblContactPersoon.TabIndex = 1
        Me.lblContactPersoon.Text = "Contactpersoon:"
        Me.lblContactPersoon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBedrijf
        '
        Me.lblBedrijf.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblBedrijf.Location = New System.Drawing.Point(4, 20)
        Me.lblBedrijf.Name = "lblBedrijf"
        Me.lblBedrijf.Size = New System.Drawing.Size(112, 16)
        Me.lblBedrijf.TabIndex = 0
        Me.lblBedrijf.Text = "Bedrijf:"
        Me.lblBedrijf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SerialPort
        '
        Me.SerialPort.ReadBufferSize = 128
        Me.SerialPort.WriteBufferSize = 128
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblTypeSIrene)
        Me.GroupBox1.Controls.Add(Me.lblSireneType)
        Me.GroupBox1.Controls.Add(Me.lblAantalMaanden)
        Me.GroupBox1.Controls.Add(Me.lblLanguage)
        Me.GroupBox1.Controls.Add(Me.lblIndienst)
        Me.GroupBox1.Controls.Add(Me.lblFirmWareVersie)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblTaal)
        Me.GroupBox1.Controls.Add(Me.lblDienst)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 52)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Instelling"
        '
        'lblTypeSIrene
        '
        Me.lblTypeSIrene.AutoSize = True
        Me.lblTypeSIrene.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblTypeSIrene.Location = New System.Drawing.Point(408, 32)
        Me.lblTypeSIrene.Name = "lblTypeSIrene"
        Me.lblTypeSIrene.Size = New System.Drawing.Size(11, 12)
        Me.lblTypeSIrene.TabIndex = 9
        Me.lblTypeSIrene.Text = "0"
        '
        'lblSireneType
        '
        Me.lblSireneType.AutoSize = True
        Me.lblSireneType.Location = New System.Drawing.Point(316, 32)
        Me.lblSireneType.Name = "lblSireneType"
        Me.lblSireneType.Size = New System.Drawing.Size(71, 12)
        Me.lblSireneType.TabIndex = 8
        Me.lblSireneType.Text = "Type Sirene :"
        '
        'lblAantalMaanden
        '
        Me.lblAantalMaanden.AutoSize = True
        Me.lblAantalMaanden.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblAantalMaanden.Location = New System.Drawing.Point(112, 16)
        Me.lblAantalMaanden.Name = "lblAantalMaanden"
        Me.lblAantalMaanden.Size = New System.Drawing.Size(50, 12)
        Me.lblAantalMaanden.TabIndex = 7
        Me.lblAantalMaanden.Text = "maanden"
        '
        'lblLanguage
        '
        Me.lblLanguage.AutoSize = True
        Me.lblLanguage.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblLanguage.Location = New System.Drawing.Point(80, 32)
        Me.lblLanguage.Name = "lblLanguage"
        Me.lblLanguage.Size = New System.Drawing.Size(11, 12)
        Me.lblLanguage.TabIndex = 6
        Me.lblLanguage.Text = "0"
        '
        'lblIndienst
        '
        Me.lblIndienst.AutoSize = True
        Me.lblIndienst.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblIndienst.Location = New System.Drawing.Point(80, 16)
        Me.lblIndienst.Name = "lblIndienst"
        Me.lblIndienst.Size = New System.Drawing.Size(11, 12)
        Me.lblIndienst.TabIndex = 5
        Me.lblIndienst.Text = "0"
        '
        'lblFirmWareVersie
        '
        Me.lblFirmWareVersie.AutoSize = True
        Me.lblFirmWareVersie.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblFirmWareVersie.Location = New System.Drawing.Point(408, 16)
        Me.lblFirmWareVersie.Name = "lblFirmWareVersie"
        Me.lblFirmWareVersie.Size = New System.Drawing.Size(11, 12)
        Me.lblFirmWareVersie.TabIndex = 3
        Me.lblFirmWareVersie.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(300, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "FirmWareversie"
        '
        'lblTaal
        '
        Me.lblTaal.AutoSize = True
        Me.lblTaal.Location = New System.Drawing.Point(16, 32)
        Me.lblTaal.Name = "lblTaal"
        Me.lblTaal.Size = New System.Drawing.Size(30, 12)
        Me.lblTaal.TabIndex = 1
        Me.lblTaal.Text = "Taal:"
        '
        'lblDienst
        '
        Me.lblDienst.AutoSize = True
        Me.lblDienst.Location = New System.Drawing.Point(16, 16)
        Me.lblDienst.Name = "lblDienst"
        Me.lblDienst.Size = New System.Drawing.Size(53, 12)
        Me.lblDienst.TabIndex = 0
        Me.lblDienst.Text = "In dienst:"
        '
        'grpBoxSirene
        '
        Me.grpBoxSirene.Controls.Add(Me.TableLayoutPanel1)
        Me.grpBoxSirene.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.grpBoxSirene.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.grpBoxSirene.Location = New System.Drawing.Point(8, 220)
        Me.grpBoxSirene.Name = "grpBoxSirene"
        Me.grpBoxSirene.Size = New System.Drawing.Size(452, 240)
        Me.grpBoxSirene.TabIndex = 4
        Me.grpBoxSirene.TabStop = False
        Me.grpBoxSirene.Text = "Wijzigen sireneprogrammatie"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.UpDownSirentijd, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblParInstallatienummer, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblParBatterijtest, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblParPolariteit, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOmschrijvingSirene, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIngesteld, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblInstelling, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblParSirenetijd, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPolariteit, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSirenProgrammatie, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbSireneToon, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbPolariteit, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbGebalanceerd, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblParGebalanceerd, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStrRemoteTest, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRemoteTest, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblBatterijtestfrequentie, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbRemote, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbBatterijtestfrequentie, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.chkBatterijTest, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblParSirenetoon, 1, 2)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 16)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(436, 220)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'UpDownSirentijd
        '
        Me.UpDownSirentijd.Location = New System.Drawing.Point(229, 24)
        Me.UpDownSirentijd.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.UpDownSirentijd.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownSirentijd.Name = "UpDownSirentijd"
        Me.UpDownSirentijd.Size = New System.Drawing.Size(36, 18)
        Me.UpDownSirentijd.TabIndex = 10
        Me.UpDownSirentijd.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblParInstallatienummer
        '
        Me.lblParInstallatienummer.AutoSize = True
        Me.lblParInstallatienummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblParInstallatienummer.Location = New System.Drawing.Point(129, 125)
        Me.lblParInstallatienummer.Name = "lblParInstallatienummer"
        Me.lblParInstallatienummer.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblParInstallatienummer.Size = New System.Drawing.Size(23, 15)
        Me.lblParInstallatienummer.TabIndex = 19
        Me.lblParInstallatienummer.Text = "???"
        Me.lblParInstallatienummer.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblParBatterijtest
        '
        Me.lblParBatterijtest.AutoSize = True
        Me.lblParBatterijtest.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblParBatterijtest.Location = New System.Drawing.Point(129, 104)
        Me.lblParBatterijtest.Name = "lblParBatterijtest"
        Me.lblParBatterijtest.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblParBatterijtest.Size = New System.Drawing.Size(23, 15)
        Me.lblParBatterijtest.TabIndex = 16
        Me.lblParBatterijtest.Text = "???"
        Me.lblParBatterijtest.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblParPolariteit
        '
        Me.lblParPolariteit.AutoSize = True
        Me.lblParPolariteit.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblParPolariteit.Location = New System.Drawing.Point(129, 63)
        Me.lblParPolariteit.Name = "lblParPolariteit"
        Me.lblParPolariteit.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblParPolariteit.Size = New System.Drawing.Size(23, 15)
        Me.lblParPolariteit.TabIndex = 14
        Me.lblParPolariteit.Text = "???"
        Me.lblParPolariteit.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblOmschrijvingSirene
        '
        Me.lblOmschrijvingSirene.AutoSize = True
        Me.lblOmschrijvingSirene.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblOmschrijvingSirene.Location = New System.Drawing.Point(3, 0)
        Me.lblOmschrijvingSirene.Name = "lblOmschrijvingSirene"
        Me.lblOmschrijvingSirene.Size = New System.Drawing.Size(72, 12)
        Me.lblOmschrijvingSirene.TabIndex = 1
        Me.lblOmschrijvingSirene.Text = "Omschrijving"
        '
        'lblIngesteld
        '
        Me.lblIngesteld.AutoSize = True
        Me.lblIngesteld.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblIngesteld.Location = New System.Drawing.Point(129, 0)
        Me.lblIngesteld.Name = "lblIngesteld"
        Me.lblIngesteld.Size = New System.Drawing.Size(70, 21)
        Me.lblIngesteld.TabIndex = 2
        Me.lblIngesteld.Text = "Ingesteld op sirene op:"
        '
        'lblInstelling
        '
        Me.lblInstelling.AutoSize = True
        Me.lblInstelling.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblInstelling.Location = New System.Drawing.Point(229, 0)
        Me.lblInstelling.Name = "lblInstelling"
        Me.lblInstelling.Size = New System.Drawing.Size(139, 12)
        Me.lblInstelling.TabIndex = 3
        Me.lblInstelling.Text = "Instelling te wijzigen naar:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(3, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label3.Size = New System.Drawing.Size(53, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Sirenetijd"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(3, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label4.Size = New System.Drawing.Size(59, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Sirenetoon"
        '
        'lblParSirenetijd
        '
        Me.lblParSirenetijd.AutoSize = True
        Me.lblParSirenetijd.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblParSirenetijd.Location = New System.Drawing.Point(129, 21)
        Me.lblParSirenetijd.Name = "lblParSirenetijd"
        Me.lblParSirenetijd.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblParSirenetijd.Size = New System.Drawing.Size(23, 15)
        Me.lblParSirenetijd.TabIndex = 10
        Me.lblParSirenetijd.Text = "???"
        Me.lblParSirenetijd.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(3, 125)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label6.Size = New System.Drawing.Size(96, 15)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Installatienummer"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(3, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label5.Size = New System.Drawing.Size(62, 15)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Batterijtest"
        '
        'lblPolariteit
        '
        Me.lblPolariteit.AutoSize = True
        Me.lblPolariteit.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblPolariteit.Location = New System.Drawing.Point(3, 63)
        Me.lblPolariteit.Name = "lblPolariteit"
        Me.lblPolariteit.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblPolariteit.Size = New System.Drawing.Size(51, 15)
        Me.lblPolariteit.TabIndex = 18
        Me.lblPolariteit.Text = "Polariteit"
        '
        'btnSirenProgrammatie
        '
        Me.btnSirenProgrammatie.Location = New System.Drawing.Point(229, 195)
        Me.btnSirenProgrammatie.Name = "btnSirenProgrammatie"
        Me.btnSirenProgrammatie.Size = New System.Drawing.Size(116, 21)
        Me.btnSirenProgrammatie.TabIndex = 9
        Me.btnSirenProgrammatie.Text = "Toepassen"
        Me.btnSirenProgrammatie.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(3, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label7.Size = New System.Drawing.Size(115, 15)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "Tamper bij kabelbreuk"
        '
        'cmbSireneToon
        '
        Me.cmbSireneToon.FormattingEnabled = True
        Me.cmbSireneToon.Location = New System.Drawing.Point(229, 45)
        Me.cmbSireneToon.Name = "cmbSireneToon"
        Me.cmbSireneToon.Size = New System.Drawing.Size(196, 20)
        Me.cmbSireneToon.TabIndex = 30
        '
        'cmbPolariteit
        '
        Me.cmbPolariteit.Enabled = False
        Me.cmbPolariteit.FormattingEnabled = True
        Me.cmbPolariteit.ItemHeight = 12
        Me.cmbPolariteit.Location = New System.Drawing.Point(229, 66)
        Me.cmbPolariteit.Name = "cmbPolariteit"
        Me.cmbPolariteit.Size = New System.Drawing.Size(116, 20)
        Me.cmbPolariteit.TabIndex = 31
        '
        'cmbGebalanceerd
        '
        Me.cmbGebalanceerd.FormattingEnabled = True
        Me.cmbGebalanceerd.ItemHeight = 12
        Me.cmbGebalanceerd.Location = New System.Drawing.Point(229, 87)
        Me.cmbGebalanceerd.Name = "cmbGebalanceerd"
        Me.cmbGebalanceerd.Size = New System.Drawing.Size(116, 20)
        Me.cmbGebalanceerd.TabIndex = 50
        '
        'lblParGebalanceerd
        '
        Me.lblParGebalanceerd.AutoSize = True
        Me.lblParGebalanceerd.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblParGebalanceerd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblParGebalanceerd.Location = New System.Drawing.Point(129, 84)
        Me.lblParGebalanceerd.Name = "lblParGebalanceerd"
        Me.lblParGebalanceerd.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblParGebalanceerd.Size = New System.Drawing.Size(23, 15)
        Me.lblParGebalanceerd.TabIndex = 51
        Me.lblParGebalanceerd.Text = "???"
        Me.lblParGebalanceerd.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblStrRemoteTest
        '
        Me.lblStrRemoteTest.AutoSize = True
        Me.lblStrRemoteTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblStrRemoteTest.Location = New System.Drawing.Point(3, 171)
        Me.lblStrRemoteTest.Name = "lblStrRemoteTest"
        Me.lblStrRemoteTest.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblStrRemoteTest.Size = New System.Drawing.Size(67, 15)
        Me.lblStrRemoteTest.TabIndex = 47
        Me.lblStrRemoteTest.Text = "Remote test"
        Me.lblStrRemoteTest.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(3, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label14.Size = New System.Drawing.Size(86, 15)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "Batterijtestfreq."
        '
        'lblRemoteTest
        '
        Me.lblRemoteTest.AutoSize = True
        Me.lblRemoteTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblRemoteTest.Location = New System.Drawing.Point(129, 171)
        Me.lblRemoteTest.Name = "lblRemoteTest"
        Me.lblRemoteTest.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblRemoteTest.Size = New System.Drawing.Size(23, 15)
        Me.lblRemoteTest.TabIndex = 46
        Me.lblRemoteTest.Text = "???"
        Me.lblRemoteTest.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblRemoteTest.Visible = False
        '
        'lblBatterijtestfrequentie
        '
        Me.lblBatterijtestfrequentie.AutoSize = True
        Me.lblBatterijtestfrequentie.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblBatterijtestfrequentie.Location = New System.Drawing.Point(129, 150)
        Me.lblBatterijtestfrequentie.Name = "lblBatterijtestfrequentie"
        Me.lblBatterijtestfrequentie.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblBatterijtestfrequentie.Size = New System.Drawing.Size(23, 15)
        Me.lblBatterijtestfrequentie.TabIndex = 43
        Me.lblBatterijtestfrequentie.Text = "???"
        Me.lblBatterijtestfrequentie.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'cmbRemote
        '
        Me.cmbRemote.Enabled = False
        Me.cmbRemote.FormattingEnabled = True
        Me.cmbRemote.Location = New System.Drawing.Point(229, 174)
        Me.cmbRemote.Name = "cmbRemote"
        Me.cmbRemote.Size = New System.Drawing.Size(116, 20)
        Me.cmbRemote.TabIndex = 45
        Me.cmbRemote.Visible = False
        '
        'cmbBatterijtestfrequentie
        '
        Me.cmbBatterijtestfrequentie.Enabled = False
        Me.cmbBatterijtestfrequentie.FormattingEnabled = True
        Me.cmbBatterijtestfrequentie.Location = New System.Drawing.Point(229, 153)
        Me.cmbBatterijtestfrequentie.Name = "cmbBatterijtestfrequentie"
        Me.cmbBatterijtestfrequentie.Size = New System.Drawing.Size(116, 20)
        Me.cmbBatterijtestfrequentie.TabIndex = 48
        '
        'chkBatterijTest
        '
        Me.chkBatterijTest.AutoSize = True
        Me.chkBatterijTest.Location = New System.Drawing.Point(229, 107)
        Me.chkBatterijTest.Name = "chkBatterijTest"
        Me.chkBatterijTest.Size = New System.Drawing.Size(55, 15)
        Me.chkBatterijTest.TabIndex = 27
        Me.chkBatterijTest.Text = "Actief"
        Me.chkBatterijTest.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.btnSearch)
        Me.Panel1.Controls.Add(Me.txtInstallatienummer)
        Me.Panel1.Controls.Add(Me.btnNieuwInstal)
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(229, 128)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(199, 19)
        Me.Panel1.TabIndex = 52
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(60, 0)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(64, 20)
        Me.btnSearch.TabIndex = 39
        Me.btnSearch.Text = "Zoeken"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtInstallatienummer
        '
        Me.txtInstallatienummer.Location = New System.Drawing.Point(0, 0)
        Me.txtInstallatienummer.Mask = "00000"
        Me.txtInstallatienummer.Name = "txtInstallatienummer"
        Me.txtInstallatienummer.PromptChar = " "c
        Me.txtInstallatienummer.RejectInputOnFirstFailure = True
        Me.txtInstallatienummer.Size = New System.Drawing.Size(48, 18)
        Me.txtInstallatienummer.TabIndex = 38
        Me.txtInstallatienummer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtInstallatienummer.ValidatingType = GetType(Integer)
        '
        'btnNieuwInstal
        '
        Me.btnNieuwInstal.Location = New System.Drawing.Point(132, 0)
        Me.btnNieuwInstal.Name = "btnNieuwInstal"
        Me.btnNieuwInstal.Size = New System.Drawing.Size(64, 20)
        Me.btnNieuwInstal.TabIndex = 37
        Me.btnNieuwInstal.Text = "Nieuw"
        Me.btnNieuwInstal.UseVisualStyleBackColor = True
        '
        'lblParSirenetoon
        '
        Me.lblParSirenetoon.AutoSize = True
        Me.lblParSirenetoon.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblParSirenetoon.Location = New System.Drawing.Point(129, 42)
        Me.lblParSirenetoon.Name = "lblParSirenetoon"
        Me.lblParSirenetoon.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblParSirenetoon.Size = New System.Drawing.Size(23, 15)
        Me.lblParSirenetoon.TabIndex = 12
        Me.lblParSirenetoon.Text = "???"
        Me.lblParSirenetoon.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GrpBoxInstallateursTesten
        '
        Me.GrpBoxInstallateursTesten.Controls.Add(Me.TableLayoutPanel2)
        Me.GrpBoxInstallateursTesten.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GrpBoxInstallateursTesten.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.GrpBoxInstallateursTesten.Location = New System.Drawing.Point(8, 464)
        Me.GrpBoxInstallateursTesten.Name = "GrpBoxInstallateursTesten"
        Me.GrpBoxInstallateursTesten.Size = New System.Drawing.Size(452, 196)
        Me.GrpBoxInstallateursTesten.TabIndex = 5
        Me.GrpBoxInstallateursTesten.TabStop = False
        Me.GrpBoxInstallateursTesten.Text = "Installateurstesten"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblGeluidtesttijd, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTampertest, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblGeluidsTest, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblParHoldoffMeting, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblParSiemensmeting, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTampertesttijd, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.UpDownTampertesttijd, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.chkSiemensMeting, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.chkHoldoffmeting, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.chkGeluidsTest, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.chkTampertest, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.btnInstallateurtesten, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.UpDownGeluidtesttijd, 2, 5)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 8
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(436, 176)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(3, 125)
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label18.Size = New System.Drawing.Size(78, 15)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Tampertesttijd"
        '
        'lblGeluidtesttijd
        '
        Me.lblGeluidtesttijd.AutoSize = True
        Me.lblGeluidtesttijd.Location = New System.Drawing.Point(129, 104)
        Me.lblGeluidtesttijd.Name = "lblGeluidtesttijd"
        Me.lblGeluidtesttijd.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblGeluidtesttijd.Size = New System.Drawing.Size(0, 15)
        Me.lblGeluidtesttijd.TabIndex = 19
        Me.lblGeluidtesttijd.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTampertest
        '
        Me.lblTampertest.AutoSize = True
        Me.lblTampertest.Location = New System.Drawing.Point(129, 83)
        Me.lblTampertest.Name = "lblTampertest"
        Me.lblTampertest.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblTampertest.Size = New System.Drawing.Size(23, 15)
        Me.lblTampertest.TabIndex = 16
        Me.lblTampertest.Text = "???"
        Me.lblTampertest.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblGeluidsTest
        '
        Me.lblGeluidsTest.AutoSize = True
        Me.lblGeluidsTest.Location = New System.Drawing.Point(129, 62)
        Me.lblGeluidsTest.Name = "lblGeluidsTest"
        Me.lblGeluidsTest.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblGeluidsTest.Size = New System.Drawing.Size(23, 15)
        Me.lblGeluidsTest.TabIndex = 14
        Me.lblGeluidsTest.Text = "???"
        Me.lblGeluidsTest.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblParHoldoffMeting
        '
        Me.lblParHoldoffMeting.AutoSize = True
        Me.lblParHoldoffMeting.Location = New System.Drawing.Point(129, 41)
        Me.lblParHoldoffMeting.Name = "lblParHoldoffMeting"
        Me.lblParHoldoffMeting.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblParHoldoffMeting.Size = New System.Drawing.Size(23, 15)
        Me.lblParHoldoffMeting.TabIndex = 12
        Me.lblParHoldoffMeting.Text = "???"
        Me.lblParHoldoffMeting.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Omschrijving"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(129, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 12)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Vorig Resultaat"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 41)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label13.Size = New System.Drawing.Size(79, 15)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Holdoff meting"
        '
        'lblParSiemensmeting
        '
        Me.lblParSiemensmeting.AutoSize = True
        Me.lblParSiemensmeting.Location = New System.Drawing.Point(129, 20)
        Me.lblParSiemensmeting.Name = "lblParSiemensmeting"
        Me.lblParSiemensmeting.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblParSiemensmeting.Size = New System.Drawing.Size(23, 15)
        Me.lblParSiemensmeting.TabIndex = 10
        Me.lblParSiemensmeting.Text = "???"
        Me.lblParSiemensmeting.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 104)
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label15.Size = New System.Drawing.Size(73, 15)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Geluidtesttijd"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(3, 83)
        Me.Label16.Name = "Label16"
        Me.Label16.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label16.Size = New System.Drawing.Size(62, 15)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Tampertest"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(3, 62)
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label17.Size = New System.Drawing.Size(63, 15)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "Geluidstest"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(229, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 12)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Activeren"
        '
        'lblTampertesttijd
        '
        Me.lblTampertesttijd.AutoSize = True
        Me.lblTampertesttijd.Location = New System.Drawing.Point(129, 125)
        Me.lblTampertesttijd.Name = "lblTampertesttijd"
        Me.lblTampertesttijd.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblTampertesttijd.Size = New System.Drawing.Size(0, 15)
        Me.lblTampertesttijd.TabIndex = 31
        Me.lblTampertesttijd.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'UpDownTampertesttijd
        '
        Me.UpDownTampertesttijd.Location = New System.Drawing.Point(229, 128)
        Me.UpDownTampertesttijd.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.UpDownTampertesttijd.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownTampertesttijd.Name = "UpDownTampertesttijd"
        Me.UpDownTampertesttijd.Size = New System.Drawing.Size(42, 18)
        Me.UpDownTampertesttijd.TabIndex = 41
        Me.UpDownTampertesttijd.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkSiemensMeting
        '
        Me.chkSiemensMeting.AutoSize = True
        Me.chkSiemensMeting.Location = New System.Drawing.Point(229, 23)
        Me.chkSiemensMeting.Name = "chkSiemensMeting"
        Me.chkSiemensMeting.Size = New System.Drawing.Size(55, 15)
        Me.chkSiemensMeting.TabIndex = 27
        Me.chkSiemensMeting.Text = "Actief"
        Me.chkSiemensMeting.UseVisualStyleBackColor = True
        '
        'chkHoldoffmeting
        '
        Me.chkHoldoffmeting.AutoSize = True
        Me.chkHoldoffmeting.Location = New System.Drawing.Point(229, 44)
        Me.chkHoldoffmeting.Name = "chkHoldoffmeting"
        Me.chkHoldoffmeting.Size = New System.Drawing.Size(55, 15)
        Me.chkHoldoffmeting.TabIndex = 28
        Me.chkHoldoffmeting.Text = "Actief"
        Me.chkHoldoffmeting.UseVisualStyleBackColor = True
        '
        'chkGeluidsTest
        '
        Me.chkGeluidsTest.AutoSize = True
        Me.chkGeluidsTest.Location = New System.Drawing.Point(229, 65)
        Me.chkGeluidsTest.Name = "chkGeluidsTest"
        Me.chkGeluidsTest.Size = New System.Drawing.Size(55, 15)
        Me.chkGeluidsTest.TabIndex = 29
        Me.chkGeluidsTest.Text = "Actief"
        Me.chkGeluidsTest.UseVisualStyleBackColor = True
        '
        'chkTampertest
        '
        Me.chkTampertest.AutoSize = True
        Me.chkTampertest.Location = New System.Drawing.Point(229, 86)
        Me.chkTampertest.Name = "chkTampertest"
        Me.chkTampertest.Size = New System.Drawing.Size(58, 15)
        Me.chkTampertest.TabIndex = 30
        Me.chkTampertest.Text = "Actiief"
        Me.chkTampertest.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(3, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label12.Size = New System.Drawing.Size(104, 15)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Batterijmeetwaarde"
        '
        'Label8
        '
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(311, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 19)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "(s)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnInstallateurtesten
        '
        Me.btnInstallateurtesten.Location = New System.Drawing.Point(311, 149)
        Me.btnInstallateurtesten.Name = "btnInstallateurtesten"
        Me.btnInstallateurtesten.Size = New System.Drawing.Size(116, 24)
        Me.btnInstallateurtesten.TabIndex = 9
        Me.btnInstallateurtesten.Text = "Toepassen"
        Me.btnInstallateurtesten.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.Location = New System.Drawing.Point(311, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 19)
        Me.Label26.TabIndex = 43
        Me.Label26.Text = "(s)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UpDownGeluidtesttijd
        '
        Me.UpDownGeluidtesttijd.Location = New System.Drawing.Point(229, 107)
        Me.UpDownGeluidtesttijd.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.UpDownGeluidtesttijd.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownGeluidtesttijd.Name = "UpDownGeluidtesttijd"
        Me.UpDownGeluidtesttijd.Size = New System.Drawing.Size(42, 18)
        Me.UpDownGeluidtesttijd.TabIndex = 40
        Me.UpDownGeluidtesttijd.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LstEvenementen
        '
        Me.LstEvenementen.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LstEvenementen.FormattingEnabled = True
        Me.hlpProvider.SetHelpKeyword(Me.LstEvenementen, "est")
        Me.LstEvenementen.ItemHeight = 16
        Me.LstEvenementen.Location = New System.Drawing.Point(492, 72)
        Me.LstEvenementen.Name = "LstEvenementen"
        Me.hlpProvider.SetShowHelp(Me.LstEvenementen, True)
        Me.LstEvenementen.Size = New System.Drawing.Size(444, 532)
        Me.LstEvenementen.TabIndex = 6
        '
        'lstSiemenswaarde
        '
        Me.lstSiemenswaarde.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lstSiemenswaarde.FormattingEnabled = True
        Me.lstSiemenswaarde.ItemHeight = 16
        Me.lstSiemenswaarde.Location = New System.Drawing.Point(940, 72)
        Me.lstSiemenswaarde.Name = "lstSiemenswaarde"
        Me.lstSiemenswaarde.ScrollAlwaysVisible = True
        Me.lstSiemenswaarde.Size = New System.Drawing.Size(216, 532)
        Me.lstSiemenswaarde.TabIndex = 7
        '
        'TableLayoutEvenementen
        '
        Me.TableLayoutEvenementen.ColumnCount = 5
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 171.0!))
        Me.TableLayoutEvenementen.Controls.Add(Me.Label22, 4, 0)
        Me.TableLayoutEvenementen.Controls.Add(Me.label30test, 0, 0)
        Me.TableLayoutEvenementen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TableLayoutEvenementen.Location = New System.Drawing.Point(496, 28)
        Me.TableLayoutEvenementen.Name = "TableLayoutEvenementen"
        Me.TableLayoutEvenementen.RowCount = 1
        Me.TableLayoutEvenementen.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutEvenementen.Size = New System.Drawing.Size(336, 24)
        Me.TableLayoutEvenementen.TabIndex = 8
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(168, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(78, 15)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Evenement"
        '
        'label30test
        '
        Me.label30test.AutoSize = True
        Me.label30test.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.label30test.Location = New System.Drawing.Point(3, 0)
        Me.label30test.Name = "label30test"
        Me.label30test.Size = New System.Drawing.Size(85, 15)
        Me.label30test.TabIndex = 11
        Me.label30test.Text = "Tijdsverloop"
        '
        'TableLayoutSiemenswaarde
        '
        Me.TableLayoutSiemenswaarde.ColumnCount = 2
        Me.TableLayoutSiemenswaarde.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutSiemenswaarde.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutSiemenswaarde.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutSiemenswaarde.Controls.Add(Me.Label24, 0, 0)
        Me.TableLayoutSiemenswaarde.Location = New System.Drawing.Point(952, 28)
        Me.TableLayoutSiemenswaarde.Name = "TableLayoutSiemenswaarde"
        Me.TableLayoutSiemenswaarde.RowCount = 1
        Me.TableLayoutSiemenswaarde.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutSiemenswaarde.Size = New System.Drawing.Size(200, 24)
        Me.TableLayoutSiemenswaarde.TabIndex = 9
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(60, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(132, 15)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "Batterijmeetwaarde"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(3, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 15)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Maand"
        '
        'lblVScrllSirenetijd
        '
        Me.lblVScrllSirenetijd.AutoSize = True
        Me.lblVScrllSirenetijd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVScrllSirenetijd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.lblVScrllSirenetijd.Location = New System.Drawing.Point(216, 120)
        Me.lblVScrllSirenetijd.Name = "lblVScrllSirenetijd"
        Me.lblVScrllSirenetijd.Size = New System.Drawing.Size(20, 22)
        Me.lblVScrllSirenetijd.TabIndex = 21
        Me.lblVScrllSirenetijd.Text = "0"
        '
        'TxTimer
        '
        Me.TxTimer.Interval = 20
        '
        'BestandToolStripMenuItem
        '
        Me.BestandToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AfsluitenToolStripMenuItem})
        Me.BestandToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.BestandToolStripMenuItem.Name = "BestandToolStripMenuItem"
        Me.BestandToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.BestandToolStripMenuItem.Text = "Bestand"
        '
        'AfsluitenToolStripMenuItem
        '
        Me.AfsluitenToolStripMenuItem.Name = "AfsluitenToolStripMenuItem"
        Me.AfsluitenToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.AfsluitenToolStripMenuItem.Text = "Afsluiten"
        '
        'CommunicatieToolStripMenuItem
        '
        Me.CommunicatieToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenenToolStripMenuItem, Me.EigenschappenToolStripMenuItem})
        Me.CommunicatieToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.CommunicatieToolStripMenuItem.Name = "CommunicatieToolStripMenuItem"
        Me.CommunicatieToolStripMenuItem.Size = New System.Drawing.Size(87, 20)
        Me.CommunicatieToolStripMenuItem.Text = "Communicatie"
        '
        'OpenenToolStripMenuItem
        '
        Me.OpenenToolStripMenuItem.Name = "OpenenToolStripMenuItem"
        Me.OpenenToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.OpenenToolStripMenuItem.Text = "ComPoort Openen"
        '
        'EigenschappenToolStripMenuItem
        '
        Me.EigenschappenToolStripMenuItem.Name = "EigenschappenToolStripMenuItem"
        Me.EigenschappenToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.EigenschappenToolStripMenuItem.Text = "Eigenschappen"
        '
        'GeavanceerdToolStripMenuItem
        '
        Me.GeavanceerdToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.GeavanceerdToolStripMenuItem.Name = "GeavanceerdToolStripMenuItem"
        Me.GeavanceerdToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.GeavanceerdToolStripMenuItem.Text = "Geavanceerd"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HandleidingToolStripMenuItem, Me.InfoToolStripMenuItem1})
        Me.InfoToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem.Text = "Help"
        '
        'HandleidingToolStripMenuItem
        '
        Me.HandleidingToolStripMenuItem.Name = "HandleidingToolStripMenuItem"
        Me.HandleidingToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.HandleidingToolStripMenuItem.Text = "Handleiding"
        '
        'InfoToolStripMenuItem1
        '
        Me.InfoToolStripMenuItem1.Name = "InfoToolStripMenuItem1"
        Me.InfoToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.InfoToolStripMenuItem1.Text = "Info"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BestandToolStripMenuItem, Me.GegevensToolStripMenuItem, Me.CommunicatieToolStripMenuItem, Me.GeavanceerdToolStripMenuItem, Me.TaalToolStripMenuItem, Me.LoginToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1165, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'GegevensToolStripMenuItem
        '
        Me.GegevensToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.GegevensToolStripMenuItem.Name = "GegevensToolStripMenuItem"
        Me.GegevensToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.GegevensToolStripMenuItem.Text = "Gegevens"
        '
        'TaalToolStripMenuItem
        '
        Me.TaalToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaalToolStripMenuItem.Name = "TaalToolStripMenuItem"
        Me.TaalToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.TaalToolStripMenuItem.Text = "Taal"
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        Me.LoginToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.LoginToolStripMenuItem.Text = "Login"
        '
        'SecTimer
        '
        Me.SecTimer.Enabled = True
        Me.SecTimer.Interval = 50
        '
        'TimerAlgemeen
        '
        Me.TimerAlgemeen.Enabled = True
        Me.TimerAlgemeen.Interval = 500
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "HANDSHAK.ICO")
        Me.ImageList.Images.SetKeyName(1, "NET11.ICO")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(952, 532)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(168, 28)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'lblPolariteit1
        '
        Me.lblPolariteit1.AutoSize = True
        Me.lblPolariteit1.Location = New System.Drawing.Point(820, 256)
        Me.lblPolariteit1.Name = "lblPolariteit1"
        Me.lblPolariteit1.Size = New System.Drawing.Size(307, 65)
        Me.lblPolariteit1.TabIndex = 11
        Me.lblPolariteit1.Text = resources.GetString("lblPolariteit1.Text")
        Me.lblPolariteit1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(792, 588)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 36)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Open"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(864, 588)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(68, 36)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(940, 588)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(68, 36)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "Add"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(1012, 588)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(68, 36)
        Me.Button5.TabIndex = 15
        Me.Button5.Text = "Find"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(792, 628)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(68, 36)
        Me.Button6.TabIndex = 16
        Me.Button6.Text = "Prev"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(864, 628)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(68, 36)
        Me.Button7.TabIndex = 17
        Me.Button7.Text = "Next"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(940, 628)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(68, 36)
        Me.Button8.TabIndex = 18
        Me.Button8.Text = "Update"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(1016, 628)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(68, 36)
        Me.Button9.TabIndex = 19
        Me.Button9.Text = "FindFree"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(1084, 588)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(68, 36)
        Me.Button10.TabIndex = 20
        Me.Button10.Text = "FindFree"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'btnVisualEvenement
        '
        Me.btnVisualEvenement.Location = New System.Drawing.Point(1080, 628)
        Me.btnVisualEvenement.Name = "btnVisualEvenement"
        Me.btnVisualEvenement.Size = New System.Drawing.Size(76, 36)
        Me.btnVisualEvenement.TabIndex = 21
        Me.btnVisualEvenement.Text = "Evenement"
        Me.btnVisualEvenement.UseVisualStyleBackColor = True
        '
        'lblLaatsteEvenement
        '
        Me.lblLaatsteEvenement.AutoSize = True
        Me.lblLaatsteEvenement.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaatsteEvenement.Location = New System.Drawing.Point(492, 608)
        Me.lblLaatsteEvenement.Name = "lblLaatsteEvenement"
        Me.lblLaatsteEvenement.Size = New System.Drawing.Size(197, 15)
        Me.lblLaatsteEvenement.TabIndex = 24
        Me.lblLaatsteEvenement.Text = "Laatste evenement staat bovenaan"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 171.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label23, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.label20, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.label21, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.label30, 1, 0)
        Me.TableLayoutPanel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(496, 52)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(336, 16)
        Me.TableLayoutPanel3.TabIndex = 25
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(130, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 13)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "Min"
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label20.Location = New System.Drawing.Point(3, 0)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(36, 13)
        Me.label20.TabIndex = 8
        Me.label20.Text = "Week"
        Me.label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label21.Location = New System.Drawing.Point(92, 0)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(24, 13)
        Me.label21.TabIndex = 9
        Me.label21.Text = "Uur"
        '
        'label30
        '
        Me.label30.AutoSize = True
        Me.label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label30.Location = New System.Drawing.Point(52, 0)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(27, 13)
        Me.label30.TabIndex = 7
        Me.label30.Text = "Dag"
        '
        'chkBoxVisualEvenement
        '
        Me.chkBoxVisualEvenement.AutoSize = True
        Me.chkBoxVisualEvenement.Location = New System.Drawing.Point(496, 628)
        Me.chkBoxVisualEvenement.Name = "chkBoxVisualEvenement"
        Me.chkBoxVisualEvenement.Size = New System.Drawing.Size(121, 17)
        Me.chkBoxVisualEvenement.TabIndex = 29
        Me.chkBoxVisualEvenement.Text = "Visualisatie wisselen"
        Me.chkBoxVisualEvenement.UseVisualStyleBackColor = True
        '
        'DsBedrijf1
        '
        Me.DsBedrijf1.DataSetName = "dsBedrijf"
        Me.DsBedrijf1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingBedrijf
        '
        Me.BindingBedrijf.DataSource = Me.DsBedrijf1
        Me.BindingBedrijf.Position = 0
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1165, 689)
        Me.Controls.Add(Me.chkBoxVisualEvenement)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.lblLaatsteEvenement)
        Me.Controls.Add(Me.btnVisualEvenement)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.lblPolariteit1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TableLayoutSiemenswaarde)
        Me.Controls.Add(Me.TableLayoutEvenementen)
        Me.Controls.Add(Me.lstSiemenswaarde)
        Me.Controls.Add(Me.LstEvenementen)
        Me.Controls.Add(Me.GrpBoxInstallateursTesten)
        Me.Controls.Add(Me.grpBoxSirene)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GrpBoxKlantengegevens)
        Me.Controls.Add(Me.StatusCom)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "RENDAVAN Remote Maintenance Software"
        Me.StatusCom.ResumeLayout(False)
        Me.StatusCom.PerformLayout()
        Me.GrpBoxKlantengegevens.ResumeLayout(False)
        Me.GrpBoxKlantengegevens.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpBoxSirene.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.UpDownSirentijd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GrpBoxInstallateursTesten.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.UpDownTampertesttijd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownGeluidtesttijd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutEvenementen.ResumeLayout(False)
        Me.TableLayoutEvenementen.PerformLayout()
        Me.TableLayoutSiemenswaarde.ResumeLayout(False)
        Me.TableLayoutSiemenswaarde.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.DsBedrijf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingBedrijf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
