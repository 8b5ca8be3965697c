Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents InfoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip

    Friend WithEvents SecTimer As System.Windows.Forms.Timer
    Friend WithEvents lblTampertesttijd As System.Windows.Forms.Label
    Friend WithEvents cmbSireneToon As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPolariteit As System.Windows.Forms.ComboBox
    Friend WithEvents UpDownSirentijd As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtReferentienummer As System.Windows.Forms.TextBox
    Friend WithEvents txtDatumOnderhoud As System.Windows.Forms.TextBox
    Friend WithEvents txtGemeente As System.Windows.Forms.TextBox
    Friend WithEvents txtNummer As System.Windows.Forms.TextBox
    Friend WithEvents txtReferentie As System.Windows.Forms.TextBox
    Friend WithEvents txtOnderhoudstechnieker As System.Windows.Forms.TextBox
    Friend WithEvents txtPostcode As System.Windows.Forms.TextBox
    Friend WithEvents txtStraat As System.Windows.Forms.TextBox
    Friend WithEvents txtContactpersoon As System.Windows.Forms.TextBox
    Friend WithEvents txtBedrijf As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblBatterijtestfrequentie As System.Windows.Forms.Label
    Friend WithEvents cmbRemote As System.Windows.Forms.ComboBox
    Friend WithEvents lblRemoteTest As System.Windows.Forms.Label
    Friend WithEvents lblStrRemoteTest As System.Windows.Forms.Label
    Friend WithEvents cmbBatterijtestfrequentie As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripProgressBarCom As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusCom As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TimerAlgemeen As System.Windows.Forms.Timer
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusCOMPORT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblFirmWareVersie As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbGebalanceerd As System.Windows.Forms.ComboBox
    Friend WithEvents lblParGebalanceerd As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusDevice As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblIndienst As System.Windows.Forms.Label
    Friend WithEvents lblPolariteit1 As System.Windows.Forms.Label
    Friend WithEvents DsBedrijf1 As RendaVan.dsBedrijf
    Friend WithEvents BindingBedrijf As System.Windows.Forms.BindingSource
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtInstallatienummer As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnNieuwInstal As System.Windows.Forms.Button

    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnOpslaan As System.Windows.Forms.Button
    Friend WithEvents hlpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents lblLanguage As System.Windows.Forms.Label
    Friend WithEvents lblAantalMaanden As System.Windows.Forms.Label
End Class
