''' <summary>
''' Dialog that lists every event in frmMain's event table, one row each, showing week, day, hour,
''' minute, event name and action, and shows the event counter. The constructor sets translated
''' captions and blanks the counter label, so visualevenementen must run after construction to fill
''' both.
''' </summary>
Public Class frmTryEvenement
    Public Sub visualevenementen()
        Dim s As String
        Dim i As Integer

        LstEvenementen.Items.Clear()
        For i = 1 To frmMain.MAXEVENEMENT
            s = Format(i, "00") + Space(2)
            ' The format pattern itself comes from the string table (ID 169, default "00"), so
            ' week 5 shows as "05".
            s = s + Space(2) + Format(frmMain.Evenementen(i).Week, ml_string(169, "00"))
            s = s + Space(4) + Format(frmMain.Evenementen(i).Dag, ml_string(26, "0"))
            s = s + Space(4) + Format(frmMain.Evenementen(i).Uur, ml_string(169, "00"))
            s = s + Space(4) + Format(frmMain.Evenementen(i).Min, ml_string(169, "00"))
            ' Pads the event name to 16 characters so the action column lines up; longer names
            ' push it to the right.
            s = s + Space(4) + frmMain.visualEvenement(frmMain.Evenementen(i).NrEvenement, frmMain.Evenementen(i).ActieEvenement).PadRight(16)
            s = s + Space(4) + frmMain.visualActieEvenement(frmMain.Evenementen(i).NrEvenement, frmMain.Evenementen(i).ActieEvenement)
            LstEvenementen.Items.Add(s)
        Next i
        lblEvenement.Text = frmMain.IngesteldSirene.EvenementenTeller.ToString

    End Sub
    Private Sub ml_UpdateControls()
        Label19.Text = ml_string(59, "Dag")
        Label20.Text = ml_string(58, "Week")
        Label21.Text = ml_string(57, "Uur")
        Label22.Text = ml_string(56, "Evenement")
        Label23.Text = ml_string(55, "Min")
        lblTeller.Text = ml_string(370, "Teller")
        lblEvenement.Text = ""

        Me.Text = ml_string(56, "Evenement")
        OK_Button.Text = ml_string(83, "Sluiten")


    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ml_UpdateControls()

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult lets a ShowDialog caller see OK after Close.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
End Class
