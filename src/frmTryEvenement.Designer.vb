<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmTryEvenement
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
        Me.LstEvenementen = New System.Windows.Forms.ListBox
        Me.TableLayoutEvenementen = New System.Windows.Forms.TableLayoutPanel
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.OK_Button = New System.Windows.Forms.Button
        Me.lblTeller = New System.Windows.Forms.Label
        Me.lblEvenement = New System.Windows.Forms.Label
        Me.TableLayoutEvenementen.SuspendLayout()
        Me.SuspendLayout()
        '
        'LstEvenementen
        '
        Me.LstEvenementen.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LstEvenementen.FormattingEnabled = True
        Me.LstEvenementen.ItemHeight = 16
        Me.LstEvenementen.Location = New System.Drawing.Point(40, 40)
        Me.LstEvenementen.Name = "LstEvenementen"
        Me.LstEvenementen.Size = New System.Drawing.Size(480, 612)
        Me.LstEvenementen.TabIndex = 7
        '
        'TableLayoutEvenementen
        '
        Me.TableLayoutEvenementen.ColumnCount = 5
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutEvenementen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 171.0!))
        Me.TableLayoutEvenementen.Controls.Add(Me.Label23, 3, 0)
        Me.TableLayoutEvenementen.Controls.Add(Me.Label22, 4, 0)
        Me.TableLayoutEvenementen.Controls.Add(Me.Label21, 2, 0)
        Me.TableLayoutEvenementen.Controls.Add(Me.Label20, 0, 0)
        Me.TableLayoutEvenementen.Controls.Add(Me.Label19, 1, 0)
        Me.TableLayoutEvenementen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutEvenementen.Location = New System.Drawing.Point(72, 8)
        Me.TableLayoutEvenementen.Name = "TableLayoutEvenementen"
        Me.TableLayoutEvenementen.RowCount = 1
        Me.TableLayoutEvenementen.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutEvenementen.Size = New System.Drawing.Size(336, 24)
        Me.TableLayoutEvenementen.TabIndex = 9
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
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(168, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(61, 13)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Evenement"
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
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(528, 624)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(65, 31)
        Me.OK_Button.TabIndex = 51
        Me.OK_Button.Text = "Sluiten"
        '
        'lblTeller
        '
        Me.lblTeller.AutoSize = True
        Me.lblTeller.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeller.Location = New System.Drawing.Point(48, 664)
        Me.lblTeller.Name = "lblTeller"
        Me.lblTeller.Size = New System.Drawing.Size(39, 13)
        Me.lblTeller.TabIndex = 52
        Me.lblTeller.Text = "Teller :"
        '
        'lblEvenement
        '
        Me.lblEvenement.AutoSize = True
        Me.lblEvenement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvenement.Location = New System.Drawing.Point(120, 664)
        Me.lblEvenement.Name = "lblEvenement"
        Me.lblEvenement.Size = New System.Drawing.Size(0, 13)
        Me.lblEvenement.TabIndex = 53
        '
        'frmTryEvenement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(639, 687)
        Me.Controls.Add(Me.lblEvenement)
        Me.Controls.Add(Me.lblTeller)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.TableLayoutEvenementen)
        Me.Controls.Add(Me.LstEvenementen)
        Me.Name = "frmTryEvenement"
        Me.Text = "frmTryEvenement"
        Me.TableLayoutEvenementen.ResumeLayout(False)
        Me.TableLayoutEvenementen.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LstEvenementen As System.Windows.Forms.ListBox
    Friend WithEvents TableLayoutEvenementen As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents lblTeller As System.Windows.Forms.Label
    Friend WithEvents lblEvenement As System.Windows.Forms.Label
End Class
