<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdvanced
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.GrpBoxInstallateursTesten = New System.Windows.Forms.GroupBox()
        Me.TableLayoutAdvanced = New System.Windows.Forms.TableLayoutPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblStrBatterijtestfrequentie = New System.Windows.Forms.Label()
        Me.lblStrRemoteTest = New System.Windows.Forms.Label()
        Me.cmbBatterijfoutdetectie = New System.Windows.Forms.ComboBox()
        Me.lblRemoteBatterijfout = New System.Windows.Forms.Label()
        Me.cmbBatterijtestfrequentie = New System.Windows.Forms.ComboBox()
        Me.cmbRemote = New System.Windows.Forms.ComboBox()
        Me.lblRemoteTest = New System.Windows.Forms.Label()
        Me.lblTriggerPolariteit = New System.Windows.Forms.Label()
        Me.cmbPolariteit = New System.Windows.Forms.ComboBox()
        Me.lblPolariteit = New System.Windows.Forms.Label()
        Me.lblBatterijfout = New System.Windows.Forms.Label()
        Me.btnInstallateurtesten = New System.Windows.Forms.Button()
        Me.lblBatterijtestfrequentie = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GrpBoxInstallateursTesten.SuspendLayout()
        Me.TableLayoutAdvanced.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(488, 264)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(142, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(74, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(65, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Sluiten"
        '
        'GrpBoxInstallateursTesten
        '
        Me.GrpBoxInstallateursTesten.Controls.Add(Me.TableLayoutAdvanced)
        Me.GrpBoxInstallateursTesten.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GrpBoxInstallateursTesten.Location = New System.Drawing.Point(16, 8)
        Me.GrpBoxInstallateursTesten.Name = "GrpBoxInstallateursTesten"
        Me.GrpBoxInstallateursTesten.Size = New System.Drawing.Size(616, 240)
        Me.GrpBoxInstallateursTesten.TabIndex = 7
        Me.GrpBoxInstallateursTesten.TabStop = False
        Me.GrpBoxInstallateursTesten.Text = "Installateurstesten"
        '
        'TableLayoutAdvanced
        '
        Me.TableLayoutAdvanced.ColumnCount = 4
        Me.TableLayoutAdvanced.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutAdvanced.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutAdvanced.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutAdvanced.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 365.0!))
        Me.TableLayoutAdvanced.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutAdvanced.Controls.Add(Me.Label10, 1, 0)
        Me.TableLayoutAdvanced.Controls.Add(Me.Label11, 3, 0)
        Me.TableLayoutAdvanced.Controls.Add(Me.lblStrBatterijtestfrequentie, 0, 2)
        Me.TableLayoutAdvanced.Controls.Add(Me.lblStrRemoteTest, 0, 4)
        Me.TableLayoutAdvanced.Controls.Add(Me.cmbBatterijfoutdetectie, 3, 5)
        Me.TableLayoutAdvanced.Controls.Add(Me.lblRemoteBatterijfout, 1, 5)
        Me.TableLayoutAdvanced.Controls.Add(Me.cmbBatterijtestfrequentie, 3, 2)
        Me.TableLayoutAdvanced.Controls.Add(Me.cmbRemote, 3, 4)
        Me.TableLayoutAdvanced.Controls.Add(Me.lblRemoteTest, 1, 4)
        Me.TableLayoutAdvanced.Controls.Add(Me.lblTriggerPolariteit, 0, 3)
        Me.TableLayoutAdvanced.Controls.Add(Me.cmbPolariteit, 3, 3)
        Me.TableLayoutAdvanced.Controls.Add(Me.lblPolariteit, 1, 3)
        Me.TableLayoutAdvanced.Controls.Add(Me.lblBatterijfout, 0, 5)
        Me.TableLayoutAdvanced.Controls.Add(Me.btnInstallateurtesten, 3, 7)
        Me.TableLayoutAdvanced.Controls.Add(Me.lblBatterijtestfrequentie, 1, 2)
        Me.TableLayoutAdvanced.Location = New System.Drawing.Point(8, 32)
        Me.TableLayoutAdvanced.Name = "TableLayoutAdvanced"
        Me.TableLayoutAdvanced.RowCount = 8
        Me.TableLayoutAdvanced.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutAdvanced.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutAdvanced.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutAdvanced.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutAdvanced.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutAdvanced.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutAdvanced.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutAdvanced.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutAdvanced.Size = New System.Drawing.Size(600, 192)
        Me.TableLayoutAdvanced.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Omschrijving"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(123, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Vorig Resultaat"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(238, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Activeren"
        '
        'lblStrBatterijtestfrequentie
        '
        Me.lblStrBatterijtestfrequentie.AutoSize = True
        Me.lblStrBatterijtestfrequentie.Location = New System.Drawing.Point(3, 45)
        Me.lblStrBatterijtestfrequentie.Name = "lblStrBatterijtestfrequentie"
        Me.lblStrBatterijtestfrequentie.Size = New System.Drawing.Size(103, 13)
        Me.lblStrBatterijtestfrequentie.TabIndex = 35
        Me.lblStrBatterijtestfrequentie.Text = "Batterijtestfrequentie"
        '
        'lblStrRemoteTest
        '
        Me.lblStrRemoteTest.AutoSize = True
        Me.lblStrRemoteTest.Location = New System.Drawing.Point(3, 95)
        Me.lblStrRemoteTest.Name = "lblStrRemoteTest"
        Me.lblStrRemoteTest.Size = New System.Drawing.Size(64, 13)
        Me.lblStrRemoteTest.TabIndex = 20
        Me.lblStrRemoteTest.Text = "Remote test"
        Me.lblStrRemoteTest.Visible = False
        '
        'cmbBatterijfoutdetectie
        '
        Me.cmbBatterijfoutdetectie.FormattingEnabled = True
        Me.cmbBatterijfoutdetectie.Location = New System.Drawing.Point(238, 120)
        Me.cmbBatterijfoutdetectie.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.cmbBatterijfoutdetectie.Name = "cmbBatterijfoutdetectie"
        Me.cmbBatterijfoutdetectie.Size = New System.Drawing.Size(116, 21)
        Me.cmbBatterijfoutdetectie.TabIndex = 40
        '
        'lblRemoteBatterijfout
        '
        Me.lblRemoteBatterijfout.AutoSize = True
        Me.lblRemoteBatterijfout.Location = New System.Drawing.Point(123, 120)
        Me.lblRemoteBatterijfout.Name = "lblRemoteBatterijfout"
        Me.lblRemoteBatterijfout.Size = New System.Drawing.Size(25, 13)
        Me.lblRemoteBatterijfout.TabIndex = 41
        Me.lblRemoteBatterijfout.Text = "???"
        '
        'cmbBatterijtestfrequentie
        '
        Me.cmbBatterijtestfrequentie.FormattingEnabled = True
        Me.cmbBatterijtestfrequentie.Location = New System.Drawing.Point(238, 45)
        Me.cmbBatterijtestfrequentie.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.cmbBatterijtestfrequentie.Name = "cmbBatterijtestfrequentie"
        Me.cmbBatterijtestfrequentie.Size = New System.Drawing.Size(116, 21)
        Me.cmbBatterijtestfrequentie.TabIndex = 33
        '
        'cmbRemote
        '
        Me.cmbRemote.FormattingEnabled = True
        Me.cmbRemote.Location = New System.Drawing.Point(238, 95)
        Me.cmbRemote.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.cmbRemote.Name = "cmbRemote"
        Me.cmbRemote.Size = New System.Drawing.Size(116, 21)
        Me.cmbRemote.TabIndex = 32
        Me.cmbRemote.Visible = False
        '
        'lblRemoteTest
        '
        Me.lblRemoteTest.AutoSize = True
        Me.lblRemoteTest.Location = New System.Drawing.Point(123, 95)
        Me.lblRemoteTest.Name = "lblRemoteTest"
        Me.lblRemoteTest.Size = New System.Drawing.Size(25, 13)
        Me.lblRemoteTest.TabIndex = 31
        Me.lblRemoteTest.Text = "???"
        Me.lblRemoteTest.Visible = False
        '
        'lblTriggerPolariteit
        '
        Me.lblTriggerPolariteit.AutoSize = True
        Me.lblTriggerPolariteit.Location = New System.Drawing.Point(3, 70)
        Me.lblTriggerPolariteit.Name = "lblTriggerPolariteit"
        Me.lblTriggerPolariteit.Size = New System.Drawing.Size(79, 13)
        Me.lblTriggerPolariteit.TabIndex = 37
        Me.lblTriggerPolariteit.Text = "Triggerpolariteit"
        '
        'cmbPolariteit
        '
        Me.cmbPolariteit.FormattingEnabled = True
        Me.cmbPolariteit.ItemHeight = 13
        Me.cmbPolariteit.Location = New System.Drawing.Point(238, 70)
        Me.cmbPolariteit.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.cmbPolariteit.Name = "cmbPolariteit"
        Me.cmbPolariteit.Size = New System.Drawing.Size(116, 21)
        Me.cmbPolariteit.TabIndex = 39
        '
        'lblPolariteit
        '
        Me.lblPolariteit.AutoSize = True
        Me.lblPolariteit.Location = New System.Drawing.Point(123, 70)
        Me.lblPolariteit.Name = "lblPolariteit"
        Me.lblPolariteit.Size = New System.Drawing.Size(25, 13)
        Me.lblPolariteit.TabIndex = 38
        Me.lblPolariteit.Text = "???"
        '
        'lblBatterijfout
        '
        Me.lblBatterijfout.AutoSize = True
        Me.lblBatterijfout.Location = New System.Drawing.Point(3, 120)
        Me.lblBatterijfout.Name = "lblBatterijfout"
        Me.lblBatterijfout.Size = New System.Drawing.Size(95, 13)
        Me.lblBatterijfout.TabIndex = 42
        Me.lblBatterijfout.Text = "Batterijfoutdetectie"
        '
        'btnInstallateurtesten
        '
        Me.btnInstallateurtesten.Location = New System.Drawing.Point(238, 168)
        Me.btnInstallateurtesten.Name = "btnInstallateurtesten"
        Me.btnInstallateurtesten.Size = New System.Drawing.Size(116, 21)
        Me.btnInstallateurtesten.TabIndex = 44
        Me.btnInstallateurtesten.Text = "Toepassen"
        Me.btnInstallateurtesten.UseVisualStyleBackColor = True
        '
        'lblBatterijtestfrequentie
        '
        Me.lblBatterijtestfrequentie.AutoSize = True
        Me.lblBatterijtestfrequentie.Location = New System.Drawing.Point(123, 45)
        Me.lblBatterijtestfrequentie.Name = "lblBatterijtestfrequentie"
        Me.lblBatterijtestfrequentie.Size = New System.Drawing.Size(25, 13)
        Me.lblBatterijtestfrequentie.TabIndex = 36
        Me.lblBatterijtestfrequentie.Text = "???"
        '
        'frmAdvanced
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 302)
        Me.Controls.Add(Me.GrpBoxInstallateursTesten)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAdvanced"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Geavanceerd"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GrpBoxInstallateursTesten.ResumeLayout(False)
        Me.TableLayoutAdvanced.ResumeLayout(False)
        Me.TableLayoutAdvanced.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GrpBoxInstallateursTesten As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutAdvanced As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblStrRemoteTest As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblRemoteTest As System.Windows.Forms.Label
    Friend WithEvents cmbRemote As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBatterijtestfrequentie As System.Windows.Forms.ComboBox
    Friend WithEvents lblStrBatterijtestfrequentie As System.Windows.Forms.Label
    Friend WithEvents lblBatterijtestfrequentie As System.Windows.Forms.Label
    Friend WithEvents lblTriggerPolariteit As System.Windows.Forms.Label
    Friend WithEvents lblPolariteit As System.Windows.Forms.Label
    Friend WithEvents cmbPolariteit As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBatterijfoutdetectie As System.Windows.Forms.ComboBox
    Friend WithEvents lblRemoteBatterijfout As System.Windows.Forms.Label
    Friend WithEvents lblBatterijfout As System.Windows.Forms.Label
    Friend WithEvents btnInstallateurtesten As System.Windows.Forms.Button
End Class
