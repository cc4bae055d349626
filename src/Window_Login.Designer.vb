<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Window_Login
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_Username = New System.Windows.Forms.Label
        Me.tb_Username = New System.Windows.Forms.TextBox
        Me.Label_Password = New System.Windows.Forms.Label
        Me.tb_Password = New System.Windows.Forms.TextBox
        Me.cb_Autologin = New System.Windows.Forms.CheckBox
        Me.btn_Login = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label_Username
        '
        Me.Label_Username.AutoSize = True
        Me.Label_Username.ForeColor = System.Drawing.Color.Gray
        Me.Label_Username.Location = New System.Drawing.Point(12, 12)
        Me.Label_Username.Name = "Label_Username"
        Me.Label_Username.Text = "Benutzername:"
        '
        'tb_Username
        '
        Me.tb_Username.Location = New System.Drawing.Point(12, 28)
        Me.tb_Username.Name = "tb_Username"
        Me.tb_Username.Size = New System.Drawing.Size(170, 20)
        Me.tb_Username.TabIndex = 0
        '
        'Label_Password
        '
        Me.Label_Password.AutoSize = True
        Me.Label_Password.ForeColor = System.Drawing.Color.Gray
        Me.Label_Password.Location = New System.Drawing.Point(12, 56)
        Me.Label_Password.Name = "Label_Password"
        Me.Label_Password.Text = "Passwort:"
        '
        'tb_Password
        '
        Me.tb_Password.Location = New System.Drawing.Point(12, 72)
        Me.tb_Password.Name = "tb_Password"
        Me.tb_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tb_Password.Size = New System.Drawing.Size(170, 20)
        Me.tb_Password.TabIndex = 1
        '
        'cb_Autologin
        '
        Me.cb_Autologin.AutoSize = True
        Me.cb_Autologin.Location = New System.Drawing.Point(12, 100)
        Me.cb_Autologin.Name = "cb_Autologin"
        Me.cb_Autologin.TabIndex = 2
        Me.cb_Autologin.Text = "Angemeldet bleiben"
        Me.cb_Autologin.UseVisualStyleBackColor = True
        '
        'btn_Login
        '
        Me.btn_Login.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_Login.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Login.Location = New System.Drawing.Point(107, 126)
        Me.btn_Login.Name = "btn_Login"
        Me.btn_Login.Size = New System.Drawing.Size(75, 23)
        Me.btn_Login.TabIndex = 3
        Me.btn_Login.Text = "Anmelden"
        Me.btn_Login.UseVisualStyleBackColor = False
        '
        'Window_Login
        '
        Me.AcceptButton = Me.btn_Login
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(194, 161)
        Me.Controls.Add(Me.Label_Username)
        Me.Controls.Add(Me.tb_Username)
        Me.Controls.Add(Me.Label_Password)
        Me.Controls.Add(Me.tb_Password)
        Me.Controls.Add(Me.cb_Autologin)
        Me.Controls.Add(Me.btn_Login)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Window_Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anmelden"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Username As System.Windows.Forms.Label
    Friend WithEvents tb_Username As System.Windows.Forms.TextBox
    Friend WithEvents Label_Password As System.Windows.Forms.Label
    Friend WithEvents tb_Password As System.Windows.Forms.TextBox
    Friend WithEvents cb_Autologin As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Login As System.Windows.Forms.Button
End Class
