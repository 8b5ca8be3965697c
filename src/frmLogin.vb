''' <summary>
''' Asks for a user name and password and keeps them in frmMain.myUserName and frmMain.myPassword.
''' The program holds no user list and no password, so every login is refused and bPassword and
''' bDebug stay False.
''' </summary>
Public Class frmLogin

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        frmMain.myUserName = txtUserName.Text
        frmMain.myPassword = txtPassword.Text
        MsgBox(ml_string(395, "Login geweigerd"), MsgBoxStyle.OkOnly, ml_string(390, "Login"))
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ml_UpdateControls()
    End Sub

    Private Sub ml_UpdateControls()
        Me.Text = ml_string(390, "Login")
        lblUserName.Text = ml_string(393, "Gebruikersnaam")
        lblPassword.Text = ml_string(394, "Paswoord")
        OK_Button.Text = ml_string(74, "OK")
        Cancel_Button.Text = ml_string(73, "Cancel")
    End Sub
End Class
