Imports System.ComponentModel

Partial Class Window_Main_Small
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Window_Main_Small))
        Me.btn_Toggle = New System.Windows.Forms.PictureBox
        Me.btn_Home = New System.Windows.Forms.PictureBox
        Me.btn_Mail = New System.Windows.Forms.PictureBox
        Me.btn_Contacts = New System.Windows.Forms.PictureBox
        Me.btn_Settings = New System.Windows.Forms.PictureBox
        Me.Panel_Home = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.btn_Refresh = New System.Windows.Forms.PictureBox
        Me.Progressbar_RefreshToolbar = New System.Windows.Forms.ProgressBar
        Me.btn_Minimize = New System.Windows.Forms.PictureBox
        Me.btn_Close = New System.Windows.Forms.PictureBox
        Me.Label_LetzterEmpfang = New System.Windows.Forms.Label
        Me.Label_OnlineSince = New System.Windows.Forms.Label
        Me.img_Loading = New System.Windows.Forms.PictureBox
        Me.Label_LastRefresh = New System.Windows.Forms.Label
        Me.Label_LetzterAbsender = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label_Profilbild = New System.Windows.Forms.Label
        Me.Label_UnreadMails = New System.Windows.Forms.Label
        Me.btn_Logout = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label_Online = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_Status = New System.Windows.Forms.Label
        Me.WebBrowser_Back = New System.Windows.Forms.WebBrowser
        Me.WebBrowser_Mailbox = New System.Windows.Forms.WebBrowser
        Me.Label_Friends = New System.Windows.Forms.Label
        Me.Img_Userpicture = New System.Windows.Forms.PictureBox
        Me.Label_Rang = New System.Windows.Forms.Label
        Me.Label_Username = New System.Windows.Forms.Label
        Me.Panel_Mailbox = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.btn_M_Back = New System.Windows.Forms.PictureBox
        Me.WebBrowser_ActiveMail = New System.Windows.Forms.WebBrowser
        Me.ListView_Mails = New System.Windows.Forms.ListView
        Me.ColumnHeader_Username = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader_Time = New System.Windows.Forms.ColumnHeader
        Me.btn_M_NewMail = New System.Windows.Forms.PictureBox
        Me.WebBrowser_Main = New System.Windows.Forms.WebBrowser
        Me.Panel_NewMail = New System.Windows.Forms.Panel
        Me.btn_M_Center = New System.Windows.Forms.PictureBox
        Me.btn_M_List = New System.Windows.Forms.PictureBox
        Me.btn_M_Bild = New System.Windows.Forms.PictureBox
        Me.Panel_Link = New System.Windows.Forms.Panel
        Me.btn_M_Cancel = New System.Windows.Forms.PictureBox
        Me.btn_M_Insert = New System.Windows.Forms.PictureBox
        Me.tb_M_LinkText = New System.Windows.Forms.TextBox
        Me.tb_M_Addresse = New System.Windows.Forms.TextBox
        Me.btn_M_Link = New System.Windows.Forms.PictureBox
        Me.tb_Betreff = New System.Windows.Forms.TextBox
        Me.btn_M_Zitat = New System.Windows.Forms.PictureBox
        Me.cb_Empfänger = New System.Windows.Forms.ComboBox
        Me.btn_M_Unterstrichen = New System.Windows.Forms.PictureBox
        Me.btn_CancelMail = New System.Windows.Forms.Button
        Me.btn_M_Kursiv = New System.Windows.Forms.PictureBox
        Me.btn_Send = New System.Windows.Forms.Button
        Me.btn_M_Fett = New System.Windows.Forms.PictureBox
        Me.tb_Nachricht = New System.Windows.Forms.TextBox
        Me.btn_M_AddContact = New System.Windows.Forms.PictureBox
        Me.Panel_Contacts = New System.Windows.Forms.Panel
        Me.ComboBox_Kontakte = New System.Windows.Forms.ComboBox
        Me.Listbox_Contacts_Online = New System.Windows.Forms.ListBox
        Me.Listbox_Contacts_Offline = New System.Windows.Forms.ListBox
        Me.Listbox_Contacts_Male = New System.Windows.Forms.ListBox
        Me.Listbox_Contacts_Female = New System.Windows.Forms.ListBox
        Me.Listbox_Contacts_All = New System.Windows.Forms.ListBox
        Me.ListView_Contacts = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.Panel_Settings = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage_Ansicht = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cb_TopMost = New System.Windows.Forms.CheckBox
        Me.cb_Autotoggle = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TrackBar_Deckkraft_Minimiert = New System.Windows.Forms.TrackBar
        Me.Label7 = New System.Windows.Forms.Label
        Me.TrackBar_Deckkraft_Inaktiv = New System.Windows.Forms.TrackBar
        Me.Label6 = New System.Windows.Forms.Label
        Me.TrackBar_Deckkraft_Aktiv = New System.Windows.Forms.TrackBar
        Me.TabPage_Benachrichtigung = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TrackBar_Refresh = New System.Windows.Forms.TrackBar
        Me.cb_Autorefresh = New System.Windows.Forms.CheckBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cb_msgbox = New System.Windows.Forms.CheckBox
        Me.cb_Notification = New System.Windows.Forms.CheckBox
        Me.cb_Sound = New System.Windows.Forms.CheckBox
        Me.TabPage_News = New System.Windows.Forms.TabPage
        Me.WebBrowser_News = New System.Windows.Forms.WebBrowser
        Me.btn_Save = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip_Mail = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer_Refresh = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_RefreshMailbox = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip_Mail = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AntwortenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LesenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.MarkierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GelesenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UngelesenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer_WaitMail = New System.Windows.Forms.Timer(Me.components)
        Me.Label_B_Mails = New System.Windows.Forms.Label
        Me.Label_B_Contacts = New System.Windows.Forms.Label
        CType(Me.btn_Toggle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Home, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Contacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Settings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Home.SuspendLayout()
        CType(Me.btn_Refresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Minimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_Loading, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Logout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Img_Userpicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Mailbox.SuspendLayout()
        CType(Me.btn_M_Back, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_M_NewMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_NewMail.SuspendLayout()
        CType(Me.btn_M_Center, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_M_List, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_M_Bild, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Link.SuspendLayout()
        CType(Me.btn_M_Cancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_M_Insert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_M_Link, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_M_Zitat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_M_Unterstrichen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_M_Kursiv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_M_Fett, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_M_AddContact, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Contacts.SuspendLayout()
        Me.Panel_Settings.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_Ansicht.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TrackBar_Deckkraft_Minimiert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Deckkraft_Inaktiv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Deckkraft_Aktiv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Benachrichtigung.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBar_Refresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_News.SuspendLayout()
        Me.ContextMenuStrip_Mail.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Toggle
        '
        Me.btn_Toggle.BackColor = System.Drawing.Color.Transparent
        Me.btn_Toggle.BackgroundImage = My.Resources.Resources.arrow_bottom
        Me.btn_Toggle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Toggle.Location = New System.Drawing.Point(6, 5)
        Me.btn_Toggle.Name = "btn_Toggle"
        Me.btn_Toggle.Size = New System.Drawing.Size(18, 18)
        Me.btn_Toggle.TabIndex = 0
        Me.btn_Toggle.TabStop = False
        '
        'btn_Home
        '
        Me.btn_Home.BackColor = System.Drawing.Color.Transparent
        Me.btn_Home.BackgroundImage = My.Resources.Resources.home
        Me.btn_Home.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Home.Location = New System.Drawing.Point(50, 5)
        Me.btn_Home.Name = "btn_Home"
        Me.btn_Home.Size = New System.Drawing.Size(18, 18)
        Me.btn_Home.TabIndex = 1
        Me.btn_Home.TabStop = False
        '
        'btn_Mail
        '
        Me.btn_Mail.BackColor = System.Drawing.Color.Transparent
        Me.btn_Mail.BackgroundImage = My.Resources.Resources.mail_2
        Me.btn_Mail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Mail.Location = New System.Drawing.Point(88, 5)
        Me.btn_Mail.Name = "btn_Mail"
        Me.btn_Mail.Size = New System.Drawing.Size(18, 18)
        Me.btn_Mail.TabIndex = 2
        Me.btn_Mail.TabStop = False
        '
        'btn_Contacts
        '
        Me.btn_Contacts.BackColor = System.Drawing.Color.Transparent
        Me.btn_Contacts.BackgroundImage = My.Resources.Resources.users
        Me.btn_Contacts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Contacts.Location = New System.Drawing.Point(126, 5)
        Me.btn_Contacts.Name = "btn_Contacts"
        Me.btn_Contacts.Size = New System.Drawing.Size(18, 18)
        Me.btn_Contacts.TabIndex = 3
        Me.btn_Contacts.TabStop = False
        '
        'btn_Settings
        '
        Me.btn_Settings.BackColor = System.Drawing.Color.Transparent
        Me.btn_Settings.BackgroundImage = My.Resources.Resources.cog
        Me.btn_Settings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Settings.Location = New System.Drawing.Point(164, 5)
        Me.btn_Settings.Name = "btn_Settings"
        Me.btn_Settings.Size = New System.Drawing.Size(18, 18)
        Me.btn_Settings.TabIndex = 4
        Me.btn_Settings.TabStop = False
        '
        'Panel_Home
        '
        Me.Panel_Home.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Home.BackgroundImage = CType(resources.GetObject("Panel_Home.BackgroundImage"), System.Drawing.Image)
        Me.Panel_Home.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Home.Controls.Add(Me.Label15)
        Me.Panel_Home.Controls.Add(Me.btn_Refresh)
        Me.Panel_Home.Controls.Add(Me.Progressbar_RefreshToolbar)
        Me.Panel_Home.Controls.Add(Me.btn_Minimize)
        Me.Panel_Home.Controls.Add(Me.btn_Close)
        Me.Panel_Home.Controls.Add(Me.Label_LetzterEmpfang)
        Me.Panel_Home.Controls.Add(Me.Label_OnlineSince)
        Me.Panel_Home.Controls.Add(Me.img_Loading)
        Me.Panel_Home.Controls.Add(Me.Label_LastRefresh)
        Me.Panel_Home.Controls.Add(Me.Label_LetzterAbsender)
        Me.Panel_Home.Controls.Add(Me.Label11)
        Me.Panel_Home.Controls.Add(Me.Label13)
        Me.Panel_Home.Controls.Add(Me.Label_Profilbild)
        Me.Panel_Home.Controls.Add(Me.Label_UnreadMails)
        Me.Panel_Home.Controls.Add(Me.btn_Logout)
        Me.Panel_Home.Controls.Add(Me.Label2)
        Me.Panel_Home.Controls.Add(Me.Label4)
        Me.Panel_Home.Controls.Add(Me.Label_Online)
        Me.Panel_Home.Controls.Add(Me.Label3)
        Me.Panel_Home.Controls.Add(Me.Label1)
        Me.Panel_Home.Controls.Add(Me.Label_Status)
        Me.Panel_Home.Controls.Add(Me.WebBrowser_Back)
        Me.Panel_Home.Controls.Add(Me.WebBrowser_Mailbox)
        Me.Panel_Home.Controls.Add(Me.Label_Friends)
        Me.Panel_Home.Controls.Add(Me.Img_Userpicture)
        Me.Panel_Home.Controls.Add(Me.Label_Rang)
        Me.Panel_Home.Controls.Add(Me.Label_Username)
        Me.Panel_Home.Location = New System.Drawing.Point(12, 42)
        Me.Panel_Home.Name = "Panel_Home"
        Me.Panel_Home.Size = New System.Drawing.Size(175, 245)
        Me.Panel_Home.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(42, 221)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 19)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "ObveDor"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Refresh
        '
        Me.btn_Refresh.BackgroundImage = My.Resources.Resources.playback_reload
        Me.btn_Refresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Refresh.Location = New System.Drawing.Point(21, 221)
        Me.btn_Refresh.Name = "btn_Refresh"
        Me.btn_Refresh.Size = New System.Drawing.Size(18, 18)
        Me.btn_Refresh.TabIndex = 35
        Me.btn_Refresh.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_Refresh, "Aktualisieren")
        '
        'Progressbar_RefreshToolbar
        '
        Me.Progressbar_RefreshToolbar.Location = New System.Drawing.Point(3, 92)
        Me.Progressbar_RefreshToolbar.Name = "Progressbar_RefreshToolbar"
        Me.Progressbar_RefreshToolbar.Size = New System.Drawing.Size(60, 10)
        Me.Progressbar_RefreshToolbar.TabIndex = 1
        Me.ToolTip_Mail.SetToolTip(Me.Progressbar_RefreshToolbar, "Ist die Aktivitätsleiste leer, werden Sie abgemeldet")
        '
        'btn_Minimize
        '
        Me.btn_Minimize.BackgroundImage = My.Resources.Resources.checkbox_unchecked
        Me.btn_Minimize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Minimize.Location = New System.Drawing.Point(150, 179)
        Me.btn_Minimize.Name = "btn_Minimize"
        Me.btn_Minimize.Size = New System.Drawing.Size(20, 20)
        Me.btn_Minimize.TabIndex = 34
        Me.btn_Minimize.TabStop = False
        Me.btn_Minimize.Visible = False
        '
        'btn_Close
        '
        Me.btn_Close.BackgroundImage = My.Resources.Resources.on_off
        Me.btn_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Close.Location = New System.Drawing.Point(136, 221)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(18, 18)
        Me.btn_Close.TabIndex = 33
        Me.btn_Close.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_Close, "Schließen")
        '
        'Label_LetzterEmpfang
        '
        Me.Label_LetzterEmpfang.Location = New System.Drawing.Point(86, 144)
        Me.Label_LetzterEmpfang.Name = "Label_LetzterEmpfang"
        Me.Label_LetzterEmpfang.Size = New System.Drawing.Size(77, 13)
        Me.Label_LetzterEmpfang.TabIndex = 23
        Me.Label_LetzterEmpfang.Text = "n.a."
        '
        'Label_OnlineSince
        '
        Me.Label_OnlineSince.Location = New System.Drawing.Point(86, 184)
        Me.Label_OnlineSince.Name = "Label_OnlineSince"
        Me.Label_OnlineSince.Size = New System.Drawing.Size(77, 13)
        Me.Label_OnlineSince.TabIndex = 22
        Me.Label_OnlineSince.Text = "n.a."
        '
        'img_Loading
        '
        Me.img_Loading.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.img_Loading.Image = My.Resources.Resources.Loading
        Me.img_Loading.Location = New System.Drawing.Point(104, 67)
        Me.img_Loading.Name = "img_Loading"
        Me.img_Loading.Size = New System.Drawing.Size(24, 24)
        Me.img_Loading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.img_Loading.TabIndex = 32
        Me.img_Loading.TabStop = False
        '
        'Label_LastRefresh
        '
        Me.Label_LastRefresh.Location = New System.Drawing.Point(86, 171)
        Me.Label_LastRefresh.Name = "Label_LastRefresh"
        Me.Label_LastRefresh.Size = New System.Drawing.Size(77, 13)
        Me.Label_LastRefresh.TabIndex = 21
        Me.Label_LastRefresh.Text = "n.a."
        '
        'Label_LetzterAbsender
        '
        Me.Label_LetzterAbsender.Location = New System.Drawing.Point(86, 132)
        Me.Label_LetzterAbsender.Name = "Label_LetzterAbsender"
        Me.Label_LetzterAbsender.Size = New System.Drawing.Size(77, 13)
        Me.Label_LetzterAbsender.TabIndex = 22
        Me.Label_LetzterAbsender.Text = "n.a."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label11.Location = New System.Drawing.Point(1, 171)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 12)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Aktualisiert:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label13.Location = New System.Drawing.Point(1, 184)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 12)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Online seit:"
        '
        'Label_Profilbild
        '
        Me.Label_Profilbild.AutoSize = True
        Me.Label_Profilbild.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profilbild.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label_Profilbild.Location = New System.Drawing.Point(5, 26)
        Me.Label_Profilbild.Name = "Label_Profilbild"
        Me.Label_Profilbild.Size = New System.Drawing.Size(53, 36)
        Me.Label_Profilbild.TabIndex = 31
        Me.Label_Profilbild.Text = "Fehler beim" & vbCrLf & "laden des" & vbCrLf & "Prfilbildes"
        Me.Label_Profilbild.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Profilbild.Visible = False
        '
        'Label_UnreadMails
        '
        Me.Label_UnreadMails.Location = New System.Drawing.Point(86, 109)
        Me.Label_UnreadMails.Name = "Label_UnreadMails"
        Me.Label_UnreadMails.Size = New System.Drawing.Size(77, 13)
        Me.Label_UnreadMails.TabIndex = 21
        Me.Label_UnreadMails.Text = "n.a."
        '
        'btn_Logout
        '
        Me.btn_Logout.BackgroundImage = My.Resources.Resources.doc_export
        Me.btn_Logout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Logout.Location = New System.Drawing.Point(112, 221)
        Me.btn_Logout.Name = "btn_Logout"
        Me.btn_Logout.Size = New System.Drawing.Size(18, 18)
        Me.btn_Logout.TabIndex = 30
        Me.btn_Logout.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_Logout, "Abmelden")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label2.Location = New System.Drawing.Point(1, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 12)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Ungelesene Mails:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label4.Location = New System.Drawing.Point(1, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 12)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Letzter Empfang:"
        '
        'Label_Online
        '
        Me.Label_Online.AutoSize = True
        Me.Label_Online.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label_Online.Location = New System.Drawing.Point(67, 46)
        Me.Label_Online.Name = "Label_Online"
        Me.Label_Online.Size = New System.Drawing.Size(43, 13)
        Me.Label_Online.TabIndex = 17
        Me.Label_Online.Text = "Online: "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label3.Location = New System.Drawing.Point(1, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 12)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Letzter Absender:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label1.Location = New System.Drawing.Point(68, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 12)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Status:"
        '
        'Label_Status
        '
        Me.Label_Status.AutoSize = True
        Me.Label_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Status.Location = New System.Drawing.Point(68, 89)
        Me.Label_Status.Name = "Label_Status"
        Me.Label_Status.Size = New System.Drawing.Size(64, 12)
        Me.Label_Status.TabIndex = 15
        Me.Label_Status.Text = "Statusanzeige"
        '
        'WebBrowser_Back
        '
        Me.WebBrowser_Back.Location = New System.Drawing.Point(40, 238)
        Me.WebBrowser_Back.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_Back.Name = "WebBrowser_Back"
        Me.WebBrowser_Back.ScriptErrorsSuppressed = True
        Me.WebBrowser_Back.Size = New System.Drawing.Size(31, 28)
        Me.WebBrowser_Back.TabIndex = 12
        Me.WebBrowser_Back.Visible = False
        '
        'WebBrowser_Mailbox
        '
        Me.WebBrowser_Mailbox.Location = New System.Drawing.Point(3, 238)
        Me.WebBrowser_Mailbox.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_Mailbox.Name = "WebBrowser_Mailbox"
        Me.WebBrowser_Mailbox.ScriptErrorsSuppressed = True
        Me.WebBrowser_Mailbox.Size = New System.Drawing.Size(38, 28)
        Me.WebBrowser_Mailbox.TabIndex = 14
        Me.WebBrowser_Mailbox.Visible = False
        '
        'Label_Friends
        '
        Me.Label_Friends.AutoSize = True
        Me.Label_Friends.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label_Friends.Location = New System.Drawing.Point(67, 33)
        Me.Label_Friends.Name = "Label_Friends"
        Me.Label_Friends.Size = New System.Drawing.Size(52, 13)
        Me.Label_Friends.TabIndex = 11
        Me.Label_Friends.Text = "Freunde: "
        '
        'Img_Userpicture
        '
        Me.Img_Userpicture.Location = New System.Drawing.Point(3, 3)
        Me.Img_Userpicture.Name = "Img_Userpicture"
        Me.Img_Userpicture.Size = New System.Drawing.Size(60, 88)
        Me.Img_Userpicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Img_Userpicture.TabIndex = 7
        Me.Img_Userpicture.TabStop = False
        '
        'Label_Rang
        '
        Me.Label_Rang.AutoSize = True
        Me.Label_Rang.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label_Rang.Location = New System.Drawing.Point(67, 20)
        Me.Label_Rang.Name = "Label_Rang"
        Me.Label_Rang.Size = New System.Drawing.Size(36, 13)
        Me.Label_Rang.TabIndex = 10
        Me.Label_Rang.Text = "Rang:"
        '
        'Label_Username
        '
        Me.Label_Username.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Username.Location = New System.Drawing.Point(67, 3)
        Me.Label_Username.Name = "Label_Username"
        Me.Label_Username.Size = New System.Drawing.Size(94, 15)
        Me.Label_Username.TabIndex = 8
        Me.Label_Username.Text = "Benutzername"
        '
        'Panel_Mailbox
        '
        Me.Panel_Mailbox.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Mailbox.Controls.Add(Me.Label9)
        Me.Panel_Mailbox.Controls.Add(Me.btn_M_Back)
        Me.Panel_Mailbox.Controls.Add(Me.WebBrowser_ActiveMail)
        Me.Panel_Mailbox.Controls.Add(Me.ListView_Mails)
        Me.Panel_Mailbox.Controls.Add(Me.btn_M_NewMail)
        Me.Panel_Mailbox.Controls.Add(Me.WebBrowser_Main)
        Me.Panel_Mailbox.Location = New System.Drawing.Point(204, 42)
        Me.Panel_Mailbox.Name = "Panel_Mailbox"
        Me.Panel_Mailbox.Size = New System.Drawing.Size(176, 245)
        Me.Panel_Mailbox.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Mailbox"
        '
        'btn_M_Back
        '
        Me.btn_M_Back.BackColor = System.Drawing.Color.Transparent
        Me.btn_M_Back.BackgroundImage = My.Resources.Resources.arrow_left
        Me.btn_M_Back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_Back.Location = New System.Drawing.Point(132, 3)
        Me.btn_M_Back.Name = "btn_M_Back"
        Me.btn_M_Back.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_Back.TabIndex = 29
        Me.btn_M_Back.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_Back, "Zurück zur Mailbox")
        Me.btn_M_Back.Visible = False
        '
        'WebBrowser_ActiveMail
        '
        Me.WebBrowser_ActiveMail.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser_ActiveMail.Location = New System.Drawing.Point(0, 24)
        Me.WebBrowser_ActiveMail.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_ActiveMail.Name = "WebBrowser_ActiveMail"
        Me.WebBrowser_ActiveMail.ScriptErrorsSuppressed = True
        Me.WebBrowser_ActiveMail.Size = New System.Drawing.Size(176, 221)
        Me.WebBrowser_ActiveMail.TabIndex = 16
        Me.WebBrowser_ActiveMail.Visible = False
        '
        'ListView_Mails
        '
        Me.ListView_Mails.BackColor = System.Drawing.Color.Gainsboro
        Me.ListView_Mails.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView_Mails.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader_Username, Me.ColumnHeader_Time})
        Me.ListView_Mails.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView_Mails.Location = New System.Drawing.Point(0, 24)
        Me.ListView_Mails.MultiSelect = False
        Me.ListView_Mails.Name = "ListView_Mails"
        Me.ListView_Mails.Size = New System.Drawing.Size(176, 221)
        Me.ListView_Mails.TabIndex = 15
        Me.ListView_Mails.UseCompatibleStateImageBehavior = False
        Me.ListView_Mails.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader_Username
        '
        Me.ColumnHeader_Username.Text = "Nutzername"
        Me.ColumnHeader_Username.Width = 100
        '
        'ColumnHeader_Time
        '
        Me.ColumnHeader_Time.Text = "Uhrzeit"
        Me.ColumnHeader_Time.Width = 107
        '
        'btn_M_NewMail
        '
        Me.btn_M_NewMail.BackColor = System.Drawing.Color.Transparent
        Me.btn_M_NewMail.BackgroundImage = My.Resources.Resources.doc_plus
        Me.btn_M_NewMail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_NewMail.Location = New System.Drawing.Point(153, 3)
        Me.btn_M_NewMail.Name = "btn_M_NewMail"
        Me.btn_M_NewMail.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_NewMail.TabIndex = 14
        Me.btn_M_NewMail.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_NewMail, "Neue Mail schreiben")
        '
        'WebBrowser_Main
        '
        Me.WebBrowser_Main.Location = New System.Drawing.Point(0, 235)
        Me.WebBrowser_Main.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_Main.Name = "WebBrowser_Main"
        Me.WebBrowser_Main.ScriptErrorsSuppressed = True
        Me.WebBrowser_Main.Size = New System.Drawing.Size(44, 31)
        Me.WebBrowser_Main.TabIndex = 13
        '
        'Panel_NewMail
        '
        Me.Panel_NewMail.BackColor = System.Drawing.Color.Transparent
        Me.Panel_NewMail.Controls.Add(Me.btn_M_Center)
        Me.Panel_NewMail.Controls.Add(Me.btn_M_List)
        Me.Panel_NewMail.Controls.Add(Me.btn_M_Bild)
        Me.Panel_NewMail.Controls.Add(Me.Panel_Link)
        Me.Panel_NewMail.Controls.Add(Me.btn_M_Link)
        Me.Panel_NewMail.Controls.Add(Me.tb_Betreff)
        Me.Panel_NewMail.Controls.Add(Me.btn_M_Zitat)
        Me.Panel_NewMail.Controls.Add(Me.cb_Empfänger)
        Me.Panel_NewMail.Controls.Add(Me.btn_M_Unterstrichen)
        Me.Panel_NewMail.Controls.Add(Me.btn_CancelMail)
        Me.Panel_NewMail.Controls.Add(Me.btn_M_Kursiv)
        Me.Panel_NewMail.Controls.Add(Me.btn_Send)
        Me.Panel_NewMail.Controls.Add(Me.btn_M_Fett)
        Me.Panel_NewMail.Controls.Add(Me.tb_Nachricht)
        Me.Panel_NewMail.Controls.Add(Me.btn_M_AddContact)
        Me.Panel_NewMail.Location = New System.Drawing.Point(386, 42)
        Me.Panel_NewMail.Name = "Panel_NewMail"
        Me.Panel_NewMail.Size = New System.Drawing.Size(176, 245)
        Me.Panel_NewMail.TabIndex = 17
        '
        'btn_M_Center
        '
        Me.btn_M_Center.BackgroundImage = My.Resources.Resources.align_center
        Me.btn_M_Center.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_Center.Location = New System.Drawing.Point(87, 190)
        Me.btn_M_Center.Name = "btn_M_Center"
        Me.btn_M_Center.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_Center.TabIndex = 43
        Me.btn_M_Center.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_Center, "Zentriert")
        '
        'btn_M_List
        '
        Me.btn_M_List.BackgroundImage = My.Resources.Resources.list_bullets
        Me.btn_M_List.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_List.Location = New System.Drawing.Point(65, 190)
        Me.btn_M_List.Name = "btn_M_List"
        Me.btn_M_List.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_List.TabIndex = 42
        Me.btn_M_List.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_List, "Liste")
        '
        'btn_M_Bild
        '
        Me.btn_M_Bild.BackgroundImage = My.Resources.Resources.picture
        Me.btn_M_Bild.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_Bild.Location = New System.Drawing.Point(153, 190)
        Me.btn_M_Bild.Name = "btn_M_Bild"
        Me.btn_M_Bild.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_Bild.TabIndex = 41
        Me.btn_M_Bild.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_Bild, "Bild")
        '
        'Panel_Link
        '
        Me.Panel_Link.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_Link.Controls.Add(Me.btn_M_Cancel)
        Me.Panel_Link.Controls.Add(Me.btn_M_Insert)
        Me.Panel_Link.Controls.Add(Me.tb_M_LinkText)
        Me.Panel_Link.Controls.Add(Me.tb_M_Addresse)
        Me.Panel_Link.Location = New System.Drawing.Point(3, 135)
        Me.Panel_Link.Name = "Panel_Link"
        Me.Panel_Link.Size = New System.Drawing.Size(170, 50)
        Me.Panel_Link.TabIndex = 16
        Me.Panel_Link.Visible = False
        '
        'btn_M_Cancel
        '
        Me.btn_M_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.btn_M_Cancel.BackgroundImage = My.Resources.Resources.delete
        Me.btn_M_Cancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_Cancel.Location = New System.Drawing.Point(147, 3)
        Me.btn_M_Cancel.Name = "btn_M_Cancel"
        Me.btn_M_Cancel.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_Cancel.TabIndex = 28
        Me.btn_M_Cancel.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_Cancel, "Abbrechen")
        '
        'btn_M_Insert
        '
        Me.btn_M_Insert.BackColor = System.Drawing.Color.Transparent
        Me.btn_M_Insert.BackgroundImage = My.Resources.Resources.checkmark
        Me.btn_M_Insert.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_Insert.Location = New System.Drawing.Point(147, 26)
        Me.btn_M_Insert.Name = "btn_M_Insert"
        Me.btn_M_Insert.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_Insert.TabIndex = 30
        Me.btn_M_Insert.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_Insert, "Einfügen")
        '
        'tb_M_LinkText
        '
        Me.tb_M_LinkText.BackColor = System.Drawing.SystemColors.Control
        Me.tb_M_LinkText.Location = New System.Drawing.Point(3, 26)
        Me.tb_M_LinkText.Name = "tb_M_LinkText"
        Me.tb_M_LinkText.Size = New System.Drawing.Size(141, 20)
        Me.tb_M_LinkText.TabIndex = 29
        Me.tb_M_LinkText.Text = "Beschreibung"
        '
        'tb_M_Addresse
        '
        Me.tb_M_Addresse.BackColor = System.Drawing.SystemColors.Control
        Me.tb_M_Addresse.Location = New System.Drawing.Point(3, 3)
        Me.tb_M_Addresse.Name = "tb_M_Addresse"
        Me.tb_M_Addresse.Size = New System.Drawing.Size(141, 20)
        Me.tb_M_Addresse.TabIndex = 28
        Me.tb_M_Addresse.Text = "Adresse"
        '
        'btn_M_Link
        '
        Me.btn_M_Link.BackgroundImage = My.Resources.Resources.link
        Me.btn_M_Link.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_Link.Location = New System.Drawing.Point(132, 190)
        Me.btn_M_Link.Name = "btn_M_Link"
        Me.btn_M_Link.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_Link.TabIndex = 40
        Me.btn_M_Link.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_Link, "Link")
        '
        'tb_Betreff
        '
        Me.tb_Betreff.BackColor = System.Drawing.SystemColors.Control
        Me.tb_Betreff.Location = New System.Drawing.Point(45, 70)
        Me.tb_Betreff.Name = "tb_Betreff"
        Me.tb_Betreff.Size = New System.Drawing.Size(81, 20)
        Me.tb_Betreff.TabIndex = 27
        Me.tb_Betreff.Text = "Ralrevio"
        Me.tb_Betreff.Visible = False
        '
        'btn_M_Zitat
        '
        Me.btn_M_Zitat.BackgroundImage = My.Resources.Resources.spechbubble_sq
        Me.btn_M_Zitat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_Zitat.Location = New System.Drawing.Point(111, 190)
        Me.btn_M_Zitat.Name = "btn_M_Zitat"
        Me.btn_M_Zitat.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_Zitat.TabIndex = 39
        Me.btn_M_Zitat.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_Zitat, "Zitat")
        '
        'cb_Empfänger
        '
        Me.cb_Empfänger.BackColor = System.Drawing.SystemColors.Control
        Me.cb_Empfänger.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb_Empfänger.FormattingEnabled = True
        Me.cb_Empfänger.Location = New System.Drawing.Point(3, 2)
        Me.cb_Empfänger.Name = "cb_Empfänger"
        Me.cb_Empfänger.Size = New System.Drawing.Size(144, 21)
        Me.cb_Empfänger.Sorted = True
        Me.cb_Empfänger.TabIndex = 15
        Me.cb_Empfänger.Text = "Empfänger"
        '
        'btn_M_Unterstrichen
        '
        Me.btn_M_Unterstrichen.BackgroundImage = My.Resources.Resources.font_underline
        Me.btn_M_Unterstrichen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_Unterstrichen.Location = New System.Drawing.Point(41, 190)
        Me.btn_M_Unterstrichen.Name = "btn_M_Unterstrichen"
        Me.btn_M_Unterstrichen.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_Unterstrichen.TabIndex = 38
        Me.btn_M_Unterstrichen.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_Unterstrichen, "Unterstrichen")
        '
        'btn_CancelMail
        '
        Me.btn_CancelMail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_CancelMail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_CancelMail.ForeColor = System.Drawing.Color.Black
        Me.btn_CancelMail.Location = New System.Drawing.Point(3, 217)
        Me.btn_CancelMail.Name = "btn_CancelMail"
        Me.btn_CancelMail.Size = New System.Drawing.Size(75, 23)
        Me.btn_CancelMail.TabIndex = 20
        Me.btn_CancelMail.Text = "Abbrechen"
        Me.btn_CancelMail.UseVisualStyleBackColor = False
        '
        'btn_M_Kursiv
        '
        Me.btn_M_Kursiv.BackgroundImage = My.Resources.Resources.font_italic
        Me.btn_M_Kursiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_Kursiv.Location = New System.Drawing.Point(22, 190)
        Me.btn_M_Kursiv.Name = "btn_M_Kursiv"
        Me.btn_M_Kursiv.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_Kursiv.TabIndex = 37
        Me.btn_M_Kursiv.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_Kursiv, "Kursiv")
        '
        'btn_Send
        '
        Me.btn_Send.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_Send.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Send.ForeColor = System.Drawing.Color.Black
        Me.btn_Send.Location = New System.Drawing.Point(98, 217)
        Me.btn_Send.Name = "btn_Send"
        Me.btn_Send.Size = New System.Drawing.Size(75, 23)
        Me.btn_Send.TabIndex = 19
        Me.btn_Send.Text = "Senden"
        Me.btn_Send.UseVisualStyleBackColor = False
        '
        'btn_M_Fett
        '
        Me.btn_M_Fett.BackgroundImage = My.Resources.Resources.font_bold
        Me.btn_M_Fett.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_Fett.Location = New System.Drawing.Point(3, 190)
        Me.btn_M_Fett.Name = "btn_M_Fett"
        Me.btn_M_Fett.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_Fett.TabIndex = 36
        Me.btn_M_Fett.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_Fett, "Fett")
        '
        'tb_Nachricht
        '
        Me.tb_Nachricht.BackColor = System.Drawing.SystemColors.Control
        Me.tb_Nachricht.Location = New System.Drawing.Point(3, 27)
        Me.tb_Nachricht.Multiline = True
        Me.tb_Nachricht.Name = "tb_Nachricht"
        Me.tb_Nachricht.Size = New System.Drawing.Size(170, 158)
        Me.tb_Nachricht.TabIndex = 18
        '
        'btn_M_AddContact
        '
        Me.btn_M_AddContact.BackColor = System.Drawing.Color.Transparent
        Me.btn_M_AddContact.BackgroundImage = My.Resources.Resources.user
        Me.btn_M_AddContact.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_M_AddContact.Location = New System.Drawing.Point(150, 3)
        Me.btn_M_AddContact.Name = "btn_M_AddContact"
        Me.btn_M_AddContact.Size = New System.Drawing.Size(20, 20)
        Me.btn_M_AddContact.TabIndex = 17
        Me.btn_M_AddContact.TabStop = False
        Me.ToolTip_Mail.SetToolTip(Me.btn_M_AddContact, "Kontakt Suchen")
        '
        'Panel_Contacts
        '
        Me.Panel_Contacts.Controls.Add(Me.ComboBox_Kontakte)
        Me.Panel_Contacts.Controls.Add(Me.Listbox_Contacts_Online)
        Me.Panel_Contacts.Controls.Add(Me.Listbox_Contacts_Offline)
        Me.Panel_Contacts.Controls.Add(Me.Listbox_Contacts_Male)
        Me.Panel_Contacts.Controls.Add(Me.Listbox_Contacts_Female)
        Me.Panel_Contacts.Controls.Add(Me.Listbox_Contacts_All)
        Me.Panel_Contacts.Controls.Add(Me.ListView_Contacts)
        Me.Panel_Contacts.Location = New System.Drawing.Point(568, 42)
        Me.Panel_Contacts.Name = "Panel_Contacts"
        Me.Panel_Contacts.Size = New System.Drawing.Size(176, 245)
        Me.Panel_Contacts.TabIndex = 18
        '
        'ComboBox_Kontakte
        '
        Me.ComboBox_Kontakte.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox_Kontakte.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox_Kontakte.FormattingEnabled = True
        Me.ComboBox_Kontakte.Items.AddRange(New Object() {"Kontakte: Alle", "Kontakte: Online", "Kontakte: Offline", "Kontakte: Männlich", "Kontakte: Weiblich"})
        Me.ComboBox_Kontakte.Location = New System.Drawing.Point(0, 0)
        Me.ComboBox_Kontakte.Name = "ComboBox_Kontakte"
        Me.ComboBox_Kontakte.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox_Kontakte.TabIndex = 8
        Me.ComboBox_Kontakte.Text = "Kontakte: Alle"
        '
        'Listbox_Contacts_Online
        '
        Me.Listbox_Contacts_Online.FormattingEnabled = True
        Me.Listbox_Contacts_Online.Location = New System.Drawing.Point(31, 246)
        Me.Listbox_Contacts_Online.Name = "Listbox_Contacts_Online"
        Me.Listbox_Contacts_Online.Size = New System.Drawing.Size(22, 17)
        Me.Listbox_Contacts_Online.TabIndex = 7
        Me.Listbox_Contacts_Online.Visible = False
        '
        'Listbox_Contacts_Offline
        '
        Me.Listbox_Contacts_Offline.FormattingEnabled = True
        Me.Listbox_Contacts_Offline.Location = New System.Drawing.Point(56, 246)
        Me.Listbox_Contacts_Offline.Name = "Listbox_Contacts_Offline"
        Me.Listbox_Contacts_Offline.Size = New System.Drawing.Size(22, 17)
        Me.Listbox_Contacts_Offline.TabIndex = 6
        Me.Listbox_Contacts_Offline.Visible = False
        '
        'Listbox_Contacts_Male
        '
        Me.Listbox_Contacts_Male.FormattingEnabled = True
        Me.Listbox_Contacts_Male.Location = New System.Drawing.Point(82, 246)
        Me.Listbox_Contacts_Male.Name = "Listbox_Contacts_Male"
        Me.Listbox_Contacts_Male.Size = New System.Drawing.Size(22, 17)
        Me.Listbox_Contacts_Male.TabIndex = 5
        Me.Listbox_Contacts_Male.Visible = False
        '
        'Listbox_Contacts_Female
        '
        Me.Listbox_Contacts_Female.FormattingEnabled = True
        Me.Listbox_Contacts_Female.Location = New System.Drawing.Point(110, 246)
        Me.Listbox_Contacts_Female.Name = "Listbox_Contacts_Female"
        Me.Listbox_Contacts_Female.Size = New System.Drawing.Size(22, 17)
        Me.Listbox_Contacts_Female.TabIndex = 4
        Me.Listbox_Contacts_Female.Visible = False
        '
        'Listbox_Contacts_All
        '
        Me.Listbox_Contacts_All.FormattingEnabled = True
        Me.Listbox_Contacts_All.Location = New System.Drawing.Point(3, 246)
        Me.Listbox_Contacts_All.Name = "Listbox_Contacts_All"
        Me.Listbox_Contacts_All.Size = New System.Drawing.Size(22, 17)
        Me.Listbox_Contacts_All.TabIndex = 3
        Me.Listbox_Contacts_All.Visible = False
        '
        'ListView_Contacts
        '
        Me.ListView_Contacts.BackColor = System.Drawing.Color.Gainsboro
        Me.ListView_Contacts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView_Contacts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView_Contacts.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView_Contacts.Location = New System.Drawing.Point(0, 20)
        Me.ListView_Contacts.MultiSelect = False
        Me.ListView_Contacts.Name = "ListView_Contacts"
        Me.ListView_Contacts.Size = New System.Drawing.Size(176, 226)
        Me.ListView_Contacts.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView_Contacts.TabIndex = 0
        Me.ListView_Contacts.UseCompatibleStateImageBehavior = False
        Me.ListView_Contacts.View = System.Windows.Forms.View.SmallIcon
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Status"
        Me.ColumnHeader1.Width = 59
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Nutzername"
        Me.ColumnHeader2.Width = 100
        '
        'Panel_Settings
        '
        Me.Panel_Settings.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Settings.Controls.Add(Me.TabControl1)
        Me.Panel_Settings.Controls.Add(Me.btn_Save)
        Me.Panel_Settings.Location = New System.Drawing.Point(750, 42)
        Me.Panel_Settings.Name = "Panel_Settings"
        Me.Panel_Settings.Size = New System.Drawing.Size(176, 245)
        Me.Panel_Settings.TabIndex = 19
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage_Ansicht)
        Me.TabControl1.Controls.Add(Me.TabPage_Benachrichtigung)
        Me.TabControl1.Controls.Add(Me.TabPage_News)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(176, 220)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage_Ansicht
        '
        Me.TabPage_Ansicht.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage_Ansicht.Controls.Add(Me.GroupBox4)
        Me.TabPage_Ansicht.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Ansicht.Name = "TabPage_Ansicht"
        Me.TabPage_Ansicht.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Ansicht.Size = New System.Drawing.Size(168, 191)
        Me.TabPage_Ansicht.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox4.Controls.Add(Me.cb_TopMost)
        Me.GroupBox4.Controls.Add(Me.cb_Autotoggle)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.TrackBar_Deckkraft_Minimiert)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.TrackBar_Deckkraft_Inaktiv)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.TrackBar_Deckkraft_Aktiv)
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(169, 202)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ansicht"
        '
        'cb_TopMost
        '
        Me.cb_TopMost.AutoSize = True
        Me.cb_TopMost.Checked = True
        Me.cb_TopMost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cb_TopMost.Location = New System.Drawing.Point(13, 174)
        Me.cb_TopMost.Name = "cb_TopMost"
        Me.cb_TopMost.Size = New System.Drawing.Size(128, 17)
        Me.cb_TopMost.TabIndex = 11
        Me.cb_TopMost.Text = "Immer im Vordergrund"
        Me.cb_TopMost.UseVisualStyleBackColor = True
        '
        'cb_Autotoggle
        '
        Me.cb_Autotoggle.AutoSize = True
        Me.cb_Autotoggle.Location = New System.Drawing.Point(13, 157)
        Me.cb_Autotoggle.Name = "cb_Autotoggle"
        Me.cb_Autotoggle.Size = New System.Drawing.Size(137, 17)
        Me.cb_Autotoggle.TabIndex = 10
        Me.cb_Autotoggle.Text = "Automatisch Minimieren"
        Me.cb_Autotoggle.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(10, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Deckkraft Minimiert:"
        '
        'TrackBar_Deckkraft_Minimiert
        '
        Me.TrackBar_Deckkraft_Minimiert.AutoSize = False
        Me.TrackBar_Deckkraft_Minimiert.Location = New System.Drawing.Point(6, 116)
        Me.TrackBar_Deckkraft_Minimiert.Name = "TrackBar_Deckkraft_Minimiert"
        Me.TrackBar_Deckkraft_Minimiert.Size = New System.Drawing.Size(156, 24)
        Me.TrackBar_Deckkraft_Minimiert.TabIndex = 8
        Me.TrackBar_Deckkraft_Minimiert.Value = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(10, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Deckkraft Inaktiv:"
        '
        'TrackBar_Deckkraft_Inaktiv
        '
        Me.TrackBar_Deckkraft_Inaktiv.AutoSize = False
        Me.TrackBar_Deckkraft_Inaktiv.Location = New System.Drawing.Point(6, 72)
        Me.TrackBar_Deckkraft_Inaktiv.Name = "TrackBar_Deckkraft_Inaktiv"
        Me.TrackBar_Deckkraft_Inaktiv.Size = New System.Drawing.Size(156, 24)
        Me.TrackBar_Deckkraft_Inaktiv.TabIndex = 6
        Me.TrackBar_Deckkraft_Inaktiv.Value = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(10, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Deckkraft Aktiv:"
        '
        'TrackBar_Deckkraft_Aktiv
        '
        Me.TrackBar_Deckkraft_Aktiv.AutoSize = False
        Me.TrackBar_Deckkraft_Aktiv.Location = New System.Drawing.Point(6, 29)
        Me.TrackBar_Deckkraft_Aktiv.Name = "TrackBar_Deckkraft_Aktiv"
        Me.TrackBar_Deckkraft_Aktiv.Size = New System.Drawing.Size(156, 24)
        Me.TrackBar_Deckkraft_Aktiv.TabIndex = 0
        Me.TrackBar_Deckkraft_Aktiv.Value = 10
        '
        'TabPage_Benachrichtigung
        '
        Me.TabPage_Benachrichtigung.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage_Benachrichtigung.Controls.Add(Me.GroupBox3)
        Me.TabPage_Benachrichtigung.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Benachrichtigung.Name = "TabPage_Benachrichtigung"
        Me.TabPage_Benachrichtigung.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Benachrichtigung.Size = New System.Drawing.Size(168, 191)
        Me.TabPage_Benachrichtigung.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.TrackBar_Refresh)
        Me.GroupBox3.Controls.Add(Me.cb_Autorefresh)
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.cb_msgbox)
        Me.GroupBox3.Controls.Add(Me.cb_Notification)
        Me.GroupBox3.Controls.Add(Me.cb_Sound)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(169, 205)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Benachrichtigungen"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(142, 169)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "10"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(12, 169)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(11, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(134, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Aktualisierungen / 10 Min.:"
        '
        'TrackBar_Refresh
        '
        Me.TrackBar_Refresh.AutoSize = False
        Me.TrackBar_Refresh.Location = New System.Drawing.Point(7, 142)
        Me.TrackBar_Refresh.Minimum = 1
        Me.TrackBar_Refresh.Name = "TrackBar_Refresh"
        Me.TrackBar_Refresh.Size = New System.Drawing.Size(156, 24)
        Me.TrackBar_Refresh.TabIndex = 8
        Me.TrackBar_Refresh.Value = 7
        '
        'cb_Autorefresh
        '
        Me.cb_Autorefresh.AutoSize = True
        Me.cb_Autorefresh.Location = New System.Drawing.Point(6, 109)
        Me.cb_Autorefresh.Name = "cb_Autorefresh"
        Me.cb_Autorefresh.Size = New System.Drawing.Size(145, 17)
        Me.cb_Autorefresh.TabIndex = 7
        Me.cb_Autorefresh.Text = "Regelmäßig Aktualisieren"
        Me.cb_Autorefresh.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox2.Location = New System.Drawing.Point(1, 102)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(167, 1)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(3, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Bei neuer Nachricht:"
        '
        'cb_msgbox
        '
        Me.cb_msgbox.AutoSize = True
        Me.cb_msgbox.Checked = True
        Me.cb_msgbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cb_msgbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_msgbox.Location = New System.Drawing.Point(6, 40)
        Me.cb_msgbox.Name = "cb_msgbox"
        Me.cb_msgbox.Size = New System.Drawing.Size(129, 17)
        Me.cb_msgbox.TabIndex = 2
        Me.cb_msgbox.Text = "Hinweisfenster zeigen"
        Me.cb_msgbox.UseVisualStyleBackColor = True
        '
        'cb_Notification
        '
        Me.cb_Notification.AutoSize = True
        Me.cb_Notification.Location = New System.Drawing.Point(6, 80)
        Me.cb_Notification.Name = "cb_Notification"
        Me.cb_Notification.Size = New System.Drawing.Size(134, 17)
        Me.cb_Notification.TabIndex = 1
        Me.cb_Notification.Text = "Automatisch ausfahren"
        Me.cb_Notification.UseVisualStyleBackColor = True
        '
        'cb_Sound
        '
        Me.cb_Sound.AutoSize = True
        Me.cb_Sound.Location = New System.Drawing.Point(6, 60)
        Me.cb_Sound.Name = "cb_Sound"
        Me.cb_Sound.Size = New System.Drawing.Size(105, 17)
        Me.cb_Sound.TabIndex = 0
        Me.cb_Sound.Text = "Sound abspielen"
        Me.cb_Sound.UseVisualStyleBackColor = True
        '
        'TabPage_News
        '
        Me.TabPage_News.Controls.Add(Me.WebBrowser_News)
        Me.TabPage_News.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_News.Name = "TabPage_News"
        Me.TabPage_News.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_News.Size = New System.Drawing.Size(168, 191)
        Me.TabPage_News.TabIndex = 2
        Me.TabPage_News.UseVisualStyleBackColor = True
        '
        'WebBrowser_News
        '
        Me.WebBrowser_News.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser_News.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser_News.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_News.Name = "WebBrowser_News"
        Me.WebBrowser_News.ScriptErrorsSuppressed = True
        Me.WebBrowser_News.Size = New System.Drawing.Size(168, 195)
        Me.WebBrowser_News.TabIndex = 17
        Me.WebBrowser_News.Url = New System.Uri("http://news.example/html/app_news.html", System.UriKind.Absolute)
        '
        'btn_Save
        '
        Me.btn_Save.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Save.ForeColor = System.Drawing.Color.Black
        Me.btn_Save.Location = New System.Drawing.Point(101, 221)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(75, 23)
        Me.btn_Save.TabIndex = 1
        Me.btn_Save.Text = "Speichern"
        Me.btn_Save.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(12, 12)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ToolTip_Mail
        '
        Me.ToolTip_Mail.AutoPopDelay = 5000
        Me.ToolTip_Mail.InitialDelay = 500
        Me.ToolTip_Mail.ReshowDelay = 500
        '
        'ImageList2
        '
        Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList2.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        '
        'Timer_Refresh
        '
        Me.Timer_Refresh.Interval = 1000
        '
        'Timer_RefreshMailbox
        '
        Me.Timer_RefreshMailbox.Interval = 1000
        '
        'ContextMenuStrip_Mail
        '
        Me.ContextMenuStrip_Mail.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AntwortenToolStripMenuItem, Me.LesenToolStripMenuItem, Me.ToolStripSeparator1, Me.MarkierenToolStripMenuItem})
        Me.ContextMenuStrip_Mail.Name = "ContextMenuStrip_Mail"
        Me.ContextMenuStrip_Mail.Size = New System.Drawing.Size(181, 76)
        '
        'AntwortenToolStripMenuItem
        '
        Me.AntwortenToolStripMenuItem.Name = "AntwortenToolStripMenuItem"
        Me.AntwortenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AntwortenToolStripMenuItem.Text = "Nachricht schreiben"
        '
        'LesenToolStripMenuItem
        '
        Me.LesenToolStripMenuItem.Name = "LesenToolStripMenuItem"
        Me.LesenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.LesenToolStripMenuItem.Text = "Lesen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'MarkierenToolStripMenuItem
        '
        Me.MarkierenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GelesenToolStripMenuItem, Me.UngelesenToolStripMenuItem})
        Me.MarkierenToolStripMenuItem.Name = "MarkierenToolStripMenuItem"
        Me.MarkierenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MarkierenToolStripMenuItem.Text = "Markieren"
        '
        'GelesenToolStripMenuItem
        '
        Me.GelesenToolStripMenuItem.Name = "GelesenToolStripMenuItem"
        Me.GelesenToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.GelesenToolStripMenuItem.Text = "Gelesen"
        '
        'UngelesenToolStripMenuItem
        '
        Me.UngelesenToolStripMenuItem.Name = "UngelesenToolStripMenuItem"
        Me.UngelesenToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.UngelesenToolStripMenuItem.Text = "Ungelesen"
        '
        'Timer_WaitMail
        '
        Me.Timer_WaitMail.Interval = 500
        '
        'Label_B_Mails
        '
        Me.Label_B_Mails.BackColor = System.Drawing.Color.Transparent
        Me.Label_B_Mails.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_Mails.Location = New System.Drawing.Point(105, 12)
        Me.Label_B_Mails.Name = "Label_B_Mails"
        Me.Label_B_Mails.Size = New System.Drawing.Size(22, 13)
        Me.Label_B_Mails.TabIndex = 37
        Me.Label_B_Mails.Text = "0"
        '
        'Label_B_Contacts
        '
        Me.Label_B_Contacts.BackColor = System.Drawing.Color.Transparent
        Me.Label_B_Contacts.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_Contacts.Location = New System.Drawing.Point(143, 12)
        Me.Label_B_Contacts.Name = "Label_B_Contacts"
        Me.Label_B_Contacts.Size = New System.Drawing.Size(22, 13)
        Me.Label_B_Contacts.TabIndex = 38
        Me.Label_B_Contacts.Text = "0"
        '
        'Window_Main_Small
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Fuchsia
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(936, 300)
        Me.Controls.Add(Me.Panel_Settings)
        Me.Controls.Add(Me.Panel_Contacts)
        Me.Controls.Add(Me.Panel_NewMail)
        Me.Controls.Add(Me.Panel_Mailbox)
        Me.Controls.Add(Me.Panel_Home)
        Me.Controls.Add(Me.btn_Settings)
        Me.Controls.Add(Me.btn_Contacts)
        Me.Controls.Add(Me.btn_Mail)
        Me.Controls.Add(Me.btn_Home)
        Me.Controls.Add(Me.btn_Toggle)
        Me.Controls.Add(Me.Label_B_Mails)
        Me.Controls.Add(Me.Label_B_Contacts)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(200, 30)
        Me.Name = "Window_Main_Small"
        Me.ShowInTaskbar = False
        Me.Text = "Ralrevio - Jappy"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        CType(Me.btn_Toggle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Home, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Contacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Settings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Home.ResumeLayout(False)
        Me.Panel_Home.PerformLayout()
        CType(Me.btn_Refresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Minimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_Loading, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Logout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Img_Userpicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Mailbox.ResumeLayout(False)
        Me.Panel_Mailbox.PerformLayout()
        CType(Me.btn_M_Back, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_M_NewMail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_NewMail.ResumeLayout(False)
        Me.Panel_NewMail.PerformLayout()
        CType(Me.btn_M_Center, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_M_List, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_M_Bild, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Link.ResumeLayout(False)
        Me.Panel_Link.PerformLayout()
        CType(Me.btn_M_Cancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_M_Insert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_M_Link, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_M_Zitat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_M_Unterstrichen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_M_Kursiv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_M_Fett, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_M_AddContact, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Contacts.ResumeLayout(False)
        Me.Panel_Settings.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_Ansicht.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TrackBar_Deckkraft_Minimiert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Deckkraft_Inaktiv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Deckkraft_Aktiv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Benachrichtigung.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TrackBar_Refresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_News.ResumeLayout(False)
        Me.ContextMenuStrip_Mail.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
