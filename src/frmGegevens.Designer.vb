<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGegevens
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGegevens))
        Me.BindingBedrijf = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBedrijf1 = New RendaVan.dsBedrijf
        Me.grpBoxSirene = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblParInstallatienummer = New System.Windows.Forms.Label
        Me.lblParBatterijtest = New System.Windows.Forms.Label
        Me.lblParPolariteit = New System.Windows.Forms.Label
        Me.lblOmschrijvingSirene = New System.Windows.Forms.Label
        Me.lblIngesteld = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblParSirenetijd = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblPolariteit = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblParGebalanceerd = New System.Windows.Forms.Label
        Me.lblStrRemoteTest = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblRemoteTest = New System.Windows.Forms.Label
        Me.lblBatterijtestfrequentie = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblParSirenetoon = New System.Windows.Forms.Label
        Me.lblBedrijf = New System.Windows.Forms.Label
        Me.lblContactPersoon = New System.Windows.Forms.Label
        Me.lblStraat = New System.Windows.Forms.Label
        Me.lblPostCode = New System.Windows.Forms.Label
        Me.lblOnderhoudstechnieker = New System.Windows.Forms.Label
        Me.lblReferentie = New System.Windows.Forms.Label
        Me.lblNummer = New System.Windows.Forms.Label
        Me.lblGemeente = New System.Windows.Forms.Label
        Me.lblDatumOnderhoud = New System.Windows.Forms.Label
        Me.lblReferentienummer = New System.Windows.Forms.Label
        Me.txtBedrijf = New System.Windows.Forms.TextBox
        Me.GrpBoxKlantengegevens = New System.Windows.Forms.GroupBox
        Me.txtReferentienummer = New System.Windows.Forms.TextBox
        Me.txtDatumOnderhoud = New System.Windows.Forms.TextBox
        Me.txtGemeente = New System.Windows.Forms.TextBox
        Me.txtNummer = New System.Windows.Forms.TextBox
        Me.txtReferentie = New System.Windows.Forms.TextBox
        Me.txtOnderhoudstechnieker = New System.Windows.Forms.TextBox
        Me.txtPostcode = New System.Windows.Forms.TextBox
        Me.txtStraat = New System.Windows.Forms.TextBox
        Me.txtContactpersoon = New System.Windows.Forms.TextBox
        Me.SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.lblDienst = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblFirmWareVersie = New System.Windows.Forms.Label
        Me.lblIndienst = New System.Windows.Forms.Label
        Me.lblAantalMaanden = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblTypeSIrene = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LstEvenementen = New System.Windows.Forms.ListBox
        Me.lstSiemenswaarde = New System.Windows.Forms.ListBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TableLayoutEvenementen = New System.Windows.Forms.TableLayoutPanel
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TableLayoutSiemenswaarde = New System.Windows.Forms.TableLayoutPanel
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.hlpProvider = New System.Windows.Forms.HelpProvider
        Me.GrpBoxInstallateursTesten = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblParHoldoffMeting = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblParSiemensmeting = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TimerAlgemeen = New System.Windows.Forms.Timer(Me.components)
        Me.SecTimer = New System.Windows.Forms.Timer(Me.components)
        Me.OK_Button = New System.Windows.Forms.Button
        Me.btnStart = New System.Windows.Forms.Button
        Me.btnPrevious = New System.Windows.Forms.Button
        Me.btnSearch = New System.Windows.Forms.Button
        Me.txtInstallatienummer = New System.Windows.Forms.MaskedTextBox
        Me.BtnEnd = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        CType(Me.BindingBedrijf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBedrijf1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBoxSirene.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GrpBoxKlantengegevens.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutEvenementen.SuspendLayout()
        Me.TableLayoutSiemenswaarde.SuspendLayout()
        Me.GrpBoxInstallateursTesten.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BindingBedrijf
        '
        Me.BindingBedrijf.DataSource = Me.DsBedrijf1
        Me.BindingBedrijf.Position = 0
        '
        'DsBedrijf1
        '
        Me.DsBedrijf1.DataSetName = "dsBedrijf"
        Me.DsBedrijf1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grpBoxSirene
        '
        Me.grpBoxSirene.Controls.Add(Me.TableLayoutPanel1)
        Me.grpBoxSirene.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.grpBoxSirene.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.grpBoxSirene.Location = New System.Drawing.Point(8, 204)
        Me.grpBoxSirene.Name = "grpBoxSirene"
        Me.grpBoxSirene.Size = New System.Drawing.Size(456, 240)
        Me.grpBoxSirene.TabIndex = 26
        Me.grpBoxSirene.TabStop = False
        Me.grpBoxSirene.Text = "Wijzigen sireneprogrammatie"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblParInstallatienummer, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblParBatterijtest, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblParPolariteit, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOmschrijvingSirene, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIngesteld, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblParSirenetijd, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPolariteit, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblParGebalanceerd, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStrRemoteTest, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRemoteTest, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblBatterijtestfrequentie, 1, 7)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(440, 220)
        Me.TableLayoutPanel1.TabIndex = 0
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(229, 128)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(203, 19)
        Me.Panel1.TabIndex = 52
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
        'lblBedrijf
        '
        Me.lblBedrijf.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblBedrijf.Location = New System.Drawing.Point(4, 20)
        Me.lblBedrijf.Name = "lblBedrijf"
        Me.lblBedrijf.Size = New System.Drawing.Size(116, 16)
        Me.lblBedrijf.TabIndex = 0
        Me.lblBedrijf.Text = "Bedrijf:"
        Me.lblBedrijf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblContactPersoon
        '
        Me.lblContactPersoon.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblContactPersoon.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblContactPersoon.Location = New System.Drawing.Point(4, 40)
        Me.lblContactPersoon.Name = "lblContactPersoon"
        Me.lblContactPersoon.Size = New System.Drawing.Size(116, 12)
        Me.lblContactPersoon.TabIndex = 1
        Me.lblContactPersoon.Text = "Contactpersoon:"
        Me.lblContactPersoon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStraat
        '
        Me.lblStraat.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblStraat.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStraat.Location = New System.Drawing.Point(4, 56)
        Me.lblStraat.Name = "lblStraat"
        Me.lblStraat.Size = New System.Drawing.Size(116, 16)
        Me.lblStraat.TabIndex = 2
        Me.lblStraat.Text = "Straat:"
        Me.lblStraat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPostCode
        '
        Me.lblPostCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblPostCode.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPostCode.Location = New System.Drawing.Point(4, 76)
        Me.lblPostCode.Name = "lblPostCode"
        Me.lblPostCode.Size = New System.Drawing.Size(116, 16)
        Me.lblPostCode.TabIndex = 3
        Me.lblPostCode.Text = "Postcode:"
        Me.lblPostCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOnderhoudstechnieker
        '
        Me.lblOnderhoudstechnieker.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblOnderhoudstechnieker.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOnderhoudstechnieker.Location = New System.Drawing.Point(8, 96)
        Me.lblOnderhoudstechnieker.Name = "lblOnderhoudstechnieker"
        Me.lblOnderhoudstechnieker.Size = New System.Drawing.Size(112, 16)
        Me.lblOnderhoudstechnieker.TabIndex = 4
        Me.lblOnderhoudstechnieker.Text = "Technieker:"
        Me.lblOnderhoudstechnieker.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReferentie
        '
        Me.lblReferentie.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblReferentie.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblReferentie.Location = New System.Drawing.Point(4, 116)
        Me.lblReferentie.Name = "lblReferentie"
        Me.lblReferentie.Size = New System.Drawing.Size(116, 12)
        Me.lblReferentie.TabIndex = 5
        Me.lblReferentie.Text = "Referentie:"
        Me.lblReferentie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'txtBedrijf
        '
        Me.txtBedrijf.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtBedrijf.Location = New System.Drawing.Point(120, 16)
        Me.txtBedrijf.Name = "txtBedrijf"
        Me.txtBedrijf.Size = New System.Drawing.Size(168, 18)
        Me.txtBedrijf.TabIndex = 10
        '
        'GrpBoxKlantengegevens
        '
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
        Me.GrpBoxKlantengegevens.Location = New System.Drawing.Point(8, 60)
        Me.GrpBoxKlantengegevens.Name = "GrpBoxKlantengegevens"
        Me.GrpBoxKlantengegevens.Size = New System.Drawing.Size(480, 140)
        Me.GrpBoxKlantengegevens.TabIndex = 24
        Me.GrpBoxKlantengegevens.TabStop = False
        Me.GrpBoxKlantengegevens.Text = "Klantengegevens"
        '
        'txtReferentienummer
        '
        Me.txtReferentienummer.Location = New System.Drawing.Point(396, 96)
        Me.txtReferentienummer.Name = "txtReferentienummer"
        Me.txtReferentienummer.Size = New System.Drawing.Size(84, 18)
        Me.txtReferentienummer.TabIndex = 19
        '
        'txtDatumOnderhoud
        '
        Me.txtDatumOnderhoud.Location = New System.Drawing.Point(396, 76)
        Me.txtDatumOnderhoud.Name = "txtDatumOnderhoud"
        Me.txtDatumOnderhoud.Size = New System.Drawing.Size(84, 18)
        Me.txtDatumOnderhoud.TabIndex = 18
        '
        'txtGemeente
        '
        Me.txtGemeente.Location = New System.Drawing.Point(396, 56)
        Me.txtGemeente.Name = "txtGemeente"
        Me.txtGemeente.Size = New System.Drawing.Size(84, 18)
        Me.txtGemeente.TabIndex = 17
        '
        'txtNummer
        '
        Me.txtNummer.Location = New System.Drawing.Point(396, 36)
        Me.txtNummer.Name = "txtNummer"
        Me.txtNummer.Size = New System.Drawing.Size(84, 18)
        Me.txtNummer.TabIndex = 16
        '
        'txtReferentie
        '
        Me.txtReferentie.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtReferentie.Location = New System.Drawing.Point(120, 116)
        Me.txtReferentie.Name = "txtReferentie"
        Me.txtReferentie.Size = New System.Drawing.Size(168, 18)
        Me.txtReferentie.TabIndex = 15
        '
        'txtOnderhoudstechnieker
        '
        Me.txtOnderhoudstechnieker.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtOnderhoudstechnieker.Location = New System.Drawing.Point(120, 96)
        Me.txtOnderhoudstechnieker.Name = "txtOnderhoudstechnieker"
        Me.txtOnderhoudstechnieker.Size = New System.Drawing.Size(168, 18)
        Me.txtOnderhoudstechnieker.TabIndex = 14
        '
        'txtPostcode
        '
        Me.txtPostcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtPostcode.Location = New System.Drawing.Point(120, 76)
        Me.txtPostcode.Name = "txtPostcode"
        Me.txtPostcode.Size = New System.Drawing.Size(168, 18)
        Me.txtPostcode.TabIndex = 13
        '
        'txtStraat
        '
        Me.txtStraat.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtStraat.Location = New System.Drawing.Point(120, 56)
        Me.txtStraat.Name = "txtStraat"
        Me.txtStraat.Size = New System.Drawing.Size(168, 18)
        Me.txtStraat.TabIndex = 12
        '
        'txtContactpersoon
        '
        Me.txtContactpersoon.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtContactpersoon.Location = New System.Drawing.Point(120, 36)
        Me.txtContactpersoon.Name = "txtContactpersoon"
        Me.txtContactpersoon.Size = New System.Drawing.Size(168, 18)
        Me.txtContactpersoon.TabIndex = 11
        '
        'SerialPort
        '
        Me.SerialPort.ReadBufferSize = 128
        Me.SerialPort.WriteBufferSize = 128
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(296, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "FirmWareversie"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblTypeSIrene)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblAantalMaanden)
        Me.GroupBox1.Controls.Add(Me.lblIndienst)
        Me.GroupBox1.Controls.Add(Me.lblFirmWareVersie)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblDienst)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 52)
        Me.GroupBox1.TabIndex = 25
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(296, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 12)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Type Sirene :"
        '
        'TxTimer
        '
        Me.TxTimer.Interval = 20
        '
        'LstEvenementen
        '
        Me.LstEvenementen.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LstEvenementen.FormattingEnabled = True
        Me.LstEvenementen.ItemHeight = 16
        Me.LstEvenementen.Location = New System.Drawing.Point(492, 36)
        Me.LstEvenementen.Name = "LstEvenementen"
        Me.LstEvenementen.Size = New System.Drawing.Size(444, 532)
        Me.LstEvenementen.TabIndex = 28
        '
        'lstSiemenswaarde
        '
        Me.lstSiemenswaarde.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lstSiemenswaarde.FormattingEnabled = True
        Me.lstSiemenswaarde.ItemHeight = 16
        Me.lstSiemenswaarde.Location = New System.Drawing.Point(940, 36)
        Me.lstSiemenswaarde.Name = "lstSiemenswaarde"
        Me.lstSiemenswaarde.ScrollAlwaysVisible = True
        Me.lstSiemenswaarde.Size = New System.Drawing.Size(220, 532)
        Me.lstSiemenswaarde.TabIndex = 29
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(52, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(27, 13)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "Dag"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "Week"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutEvenementen
        '
        Me.TableLayoutEvenementen.ColumnCount = 5
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 175.0!))
        Me.TableLayoutEvenementen.Controls.Add(Me.Label22, 4, 0)
        Me.TableLayoutEvenementen.Controls.Add(Me.Label23, 3, 0)
        Me.TableLayoutEvenementen.Controls.Add(Me.Label21, 2, 0)
        Me.TableLayoutEvenementen.Controls.Add(Me.Label19, 1, 0)
        Me.TableLayoutEvenementen.Controls.Add(Me.Label20, 0, 0)
        Me.TableLayoutEvenementen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TableLayoutEvenementen.Location = New System.Drawing.Point(492, 12)
        Me.TableLayoutEvenementen.Name = "TableLayoutEvenementen"
        Me.TableLayoutEvenementen.RowCount = 1
        Me.TableLayoutEvenementen.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutEvenementen.Size = New System.Drawing.Size(340, 24)
        Me.TableLayoutEvenementen.TabIndex = 30
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(172, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(61, 13)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Evenement"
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
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(92, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 13)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "Uur"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 13)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Maand"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(60, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(97, 13)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "Batterijmeetwaarde"
        '
        'TableLayoutSiemenswaarde
        '
        Me.TableLayoutSiemenswaarde.ColumnCount = 2
        Me.TableLayoutSiemenswaarde.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutSiemenswaarde.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutSiemenswaarde.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutSiemenswaarde.Controls.Add(Me.Label24, 0, 0)
        Me.TableLayoutSiemenswaarde.Location = New System.Drawing.Point(952, 12)
        Me.TableLayoutSiemenswaarde.Name = "TableLayoutSiemenswaarde"
        Me.TableLayoutSiemenswaarde.RowCount = 1
        Me.TableLayoutSiemenswaarde.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutSiemenswaarde.Size = New System.Drawing.Size(200, 24)
        Me.TableLayoutSiemenswaarde.TabIndex = 31
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "HANDSHAK.ICO")
        Me.ImageList.Images.SetKeyName(1, "NET11.ICO")
        '
        'GrpBoxInstallateursTesten
        '
        Me.GrpBoxInstallateursTesten.Controls.Add(Me.TableLayoutPanel2)
        Me.GrpBoxInstallateursTesten.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GrpBoxInstallateursTesten.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.GrpBoxInstallateursTesten.Location = New System.Drawing.Point(8, 448)
        Me.GrpBoxInstallateursTesten.Name = "GrpBoxInstallateursTesten"
        Me.GrpBoxInstallateursTesten.Size = New System.Drawing.Size(456, 88)
        Me.GrpBoxInstallateursTesten.TabIndex = 27
        Me.GrpBoxInstallateursTesten.TabStop = False
        Me.GrpBoxInstallateursTesten.Text = "Installateurstesten"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblParHoldoffMeting, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblParSiemensmeting, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 1)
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
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(440, 64)
        Me.TableLayoutPanel2.TabIndex = 0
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
        'TimerAlgemeen
        '
        Me.TimerAlgemeen.Enabled = True
        Me.TimerAlgemeen.Interval = 500
        '
        'SecTimer
        '
        Me.SecTimer.Enabled = True
        Me.SecTimer.Interval = 50
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(360, 560)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(65, 31)
        Me.OK_Button.TabIndex = 50
        Me.OK_Button.Text = "Sluiten"
        '
        'btnStart
        '
        Me.btnStart.AutoSize = True
        Me.btnStart.Image = My.Resources.Resources.begin
        Me.btnStart.Location = New System.Drawing.Point(200, 558)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(30, 32)
        Me.btnStart.TabIndex = 52
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnPrevious
        '
        Me.btnPrevious.Image = My.Resources.Resources.backover
        Me.btnPrevious.Location = New System.Drawing.Point(240, 558)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(32, 33)
        Me.btnPrevious.TabIndex = 51
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Image = My.Resources.Resources.CRDFLE04
        Me.btnSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSearch.Location = New System.Drawing.Point(120, 558)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 32)
        Me.btnSearch.TabIndex = 46
        Me.btnSearch.Text = "Zoeken"
        Me.btnSearch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtInstallatienummer
        '
        Me.txtInstallatienummer.Location = New System.Drawing.Point(56, 566)
        Me.txtInstallatienummer.Mask = "00000"
        Me.txtInstallatienummer.Name = "txtInstallatienummer"
        Me.txtInstallatienummer.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtInstallatienummer.RejectInputOnFirstFailure = True
        Me.txtInstallatienummer.Size = New System.Drawing.Size(48, 20)
        Me.txtInstallatienummer.TabIndex = 49
        Me.txtInstallatienummer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtInstallatienummer.ValidatingType = GetType(Integer)
        '
        'BtnEnd
        '
        Me.BtnEnd.AutoSize = True
        Me.BtnEnd.Image = My.Resources.Resources.skipover
        Me.BtnEnd.Location = New System.Drawing.Point(320, 558)
        Me.BtnEnd.Name = "BtnEnd"
        Me.BtnEnd.Size = New System.Drawing.Size(30, 32)
        Me.BtnEnd.TabIndex = 47
        Me.BtnEnd.UseVisualStyleBackColor = True
        Me.BtnEnd.Visible = False
        '
        'btnNext
        '
        Me.btnNext.Image = My.Resources.Resources.nextover
        Me.btnNext.Location = New System.Drawing.Point(280, 558)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(32, 33)
        Me.btnNext.TabIndex = 48
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'frmGegevens
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1161, 615)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtInstallatienummer)
        Me.Controls.Add(Me.BtnEnd)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.GrpBoxInstallateursTesten)
        Me.Controls.Add(Me.TableLayoutSiemenswaarde)
        Me.Controls.Add(Me.TableLayoutEvenementen)
        Me.Controls.Add(Me.lstSiemenswaarde)
        Me.Controls.Add(Me.LstEvenementen)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GrpBoxKlantengegevens)
        Me.Controls.Add(Me.grpBoxSirene)
        Me.Name = "frmGegevens"
        Me.Text = "Gegevens"
        CType(Me.BindingBedrijf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBedrijf1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBoxSirene.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GrpBoxKlantengegevens.ResumeLayout(False)
        Me.GrpBoxKlantengegevens.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutEvenementen.ResumeLayout(False)
        Me.TableLayoutEvenementen.PerformLayout()
        Me.TableLayoutSiemenswaarde.ResumeLayout(False)
        Me.TableLayoutSiemenswaarde.PerformLayout()
        Me.GrpBoxInstallateursTesten.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingBedrijf As System.Windows.Forms.BindingSource
    Friend WithEvents DsBedrijf1 As RendaVan.dsBedrijf
    Friend WithEvents grpBoxSirene As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblParInstallatienummer As System.Windows.Forms.Label
    Friend WithEvents lblParBatterijtest As System.Windows.Forms.Label
    Friend WithEvents lblParPolariteit As System.Windows.Forms.Label
    Friend WithEvents lblOmschrijvingSirene As System.Windows.Forms.Label
    Friend WithEvents lblIngesteld As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblParSirenetijd As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblPolariteit As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblParGebalanceerd As System.Windows.Forms.Label
    Friend WithEvents lblStrRemoteTest As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblRemoteTest As System.Windows.Forms.Label
    Friend WithEvents lblBatterijtestfrequentie As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblParSirenetoon As System.Windows.Forms.Label
    Friend WithEvents lblBedrijf As System.Windows.Forms.Label
    Friend WithEvents lblContactPersoon As System.Windows.Forms.Label
    Friend WithEvents lblStraat As System.Windows.Forms.Label
    Friend WithEvents lblPostCode As System.Windows.Forms.Label
    Friend WithEvents lblOnderhoudstechnieker As System.Windows.Forms.Label
    Friend WithEvents lblReferentie As System.Windows.Forms.Label
    Friend WithEvents lblNummer As System.Windows.Forms.Label
    Friend WithEvents lblGemeente As System.Windows.Forms.Label
    Friend WithEvents lblDatumOnderhoud As System.Windows.Forms.Label
    Friend WithEvents lblReferentienummer As System.Windows.Forms.Label
    Friend WithEvents txtBedrijf As System.Windows.Forms.TextBox
    Friend WithEvents GrpBoxKlantengegevens As System.Windows.Forms.GroupBox
    Friend WithEvents txtReferentienummer As System.Windows.Forms.TextBox
    Friend WithEvents txtDatumOnderhoud As System.Windows.Forms.TextBox
    Friend WithEvents txtGemeente As System.Windows.Forms.TextBox
    Friend WithEvents txtNummer As System.Windows.Forms.TextBox
    Friend WithEvents txtReferentie As System.Windows.Forms.TextBox
    Friend WithEvents txtOnderhoudstechnieker As System.Windows.Forms.TextBox
    Friend WithEvents txtPostcode As System.Windows.Forms.TextBox
    Friend WithEvents txtStraat As System.Windows.Forms.TextBox
    Friend WithEvents txtContactpersoon As System.Windows.Forms.TextBox
    Friend WithEvents SerialPort As System.IO.Ports.SerialPort
    Friend WithEvents lblDienst As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblFirmWareVersie As System.Windows.Forms.Label
    Friend WithEvents lblIndienst As System.Windows.Forms.Label
    Friend WithEvents lblAantalMaanden As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTypeSIrene As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxTimer As System.Windows.Forms.Timer
    Friend WithEvents LstEvenementen As System.Windows.Forms.ListBox
    Friend WithEvents lstSiemenswaarde As System.Windows.Forms.ListBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutEvenementen As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutSiemenswaarde As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents hlpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents GrpBoxInstallateursTesten As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblParHoldoffMeting As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblParSiemensmeting As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TimerAlgemeen As System.Windows.Forms.Timer
    Friend WithEvents SecTimer As System.Windows.Forms.Timer
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtInstallatienummer As System.Windows.Forms.MaskedTextBox
    Friend WithEvents BtnEnd As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button

End Class
