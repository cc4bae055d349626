''' <summary>
''' Fills the login fields from the stored settings and, when auto-login is stored as on, goes
''' straight to the main window. A login click needs a non-empty user name, then stores and saves
''' name, password and the auto-login flag before opening the main window and closing this one.
''' </summary>
Public Class Window_Login

    Private Sub Window_Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tb_Username.Text = My.Settings.Username
        tb_Password.Text = My.Settings.Password
        cb_Autologin.Checked = My.Settings.Autologin
        'Angemeldet bleiben: direkt zum Hauptfenster
        If My.Settings.Autologin = True Then
            OpenMainWindow()
        End If
    End Sub

    Private Sub btn_Login_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Login.Click
        If tb_Username.Text = "" Then
            MsgBox("Bitte geben Sie Ihren Benutzernamen ein.", MsgBoxStyle.Exclamation, "Anmeldung")
            Exit Sub
        End If
        My.Settings.Username = tb_Username.Text
        My.Settings.Password = tb_Password.Text
        My.Settings.Autologin = cb_Autologin.Checked
        My.Settings.Save()
        OpenMainWindow()
    End Sub

    Private Sub OpenMainWindow()
        My.Forms.Window_Main_Small.Show()
        Me.Close()
    End Sub

End Class
