Partial Public Class Window_Main_Small
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares the form before the login chain starts. Panels are stacked, the expanded size is
    ''' set, cache file paths are built and settings are loaded. Login then starts the chain of page
    ''' loads.
    ''' </summary>
    Private Sub Window_Main_Small_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Every content panel is moved onto Panel_Home's position, so switching panels only
        ' changes which one is visible.
        For Each Panel_Cur As Panel In New Panel() {Panel_Mailbox, Panel_NewMail, Panel_Contacts, Panel_Settings}
            Panel_Cur.Location = Panel_Home.Location
        Next
        HideAllPanels()
        Panel_Home.Show()
        ' 200 x 300 is the expanded size; Toggle treats exactly this size as expanded and any
        ' other size as collapsed.
        Me.Size = New Size(200, 300)
        ' 600 matches the value both DocumentCompleted handlers write into Refreshed, so the bar
        ' is full after each finished page and drains one step per Timer_Refresh tick.
        Progressbar_RefreshToolbar.Maximum = 600
        ListView_Mails.ContextMenuStrip = ContextMenuStrip_Mail
        ' Mailbox and contact pages are cached as text files beside the executable; FormClosing
        ' deletes them again.
        Path_Mails = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Mails.txt")
        Path_Contacts = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Contacts.txt")
        ' LoadMySettings must run before Login, because it copies the stored user name and
        ' password into Username and Password, which Login puts into the URLs and the login page.
        LoadMySettings()
        Login()
        If My.Settings.Autorefresh = True Then
            Timer_RefreshMailbox.Start()
        End If
    End Sub

    ''' <summary>
    ''' Copies every settings control back into My.Settings, applies TopMost and the refresh delay
    ''' at once, then saves.
    ''' </summary>
    Private Sub SaveMySettings()
        My.Settings.Notifications = cb_Notification.Checked
        My.Settings.Sound = cb_Sound.Checked
        My.Settings.TopMost = cb_TopMost.Checked
        Me.TopMost = My.Settings.TopMost
        My.Settings.AutoToggle = cb_Autotoggle.Checked
        My.Settings.Autorefresh = cb_Autorefresh.Checked
        My.Settings.MsgBox = cb_msgbox.Checked
        My.Settings.Dekkraft_A = TrackBar_Deckkraft_Aktiv.Value
        My.Settings.Dekkraft_I = TrackBar_Deckkraft_Inaktiv.Value
        My.Settings.Dekkraft_M = TrackBar_Deckkraft_Minimiert.Value
        ' CByte throws an OverflowException for a trackbar value outside 0 to 255.
        My.Settings.Refreshrate = CByte(TrackBar_Refresh.Value)
        ' Same formula as LoadMySettings: rate 5 gives (11 - 5) * 60 = 360 ticks of
        ' Timer_RefreshMailbox between automatic reloads.
        RefreshDelay_Max = (11 - My.Settings.Refreshrate) * 60
        My.Settings.Save()
        ' The timer is only started here; Timer_RefreshMailbox_Tick stops it itself once
        ' Autorefresh is off.
        If My.Settings.Autorefresh = True Then
            Timer_RefreshMailbox.Start()
        End If
    End Sub

    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner in screen coordinates, so
    ''' MouseMove can keep that offset while dragging. AllowToggle stays True only for a press
    ''' without movement.
    ''' </summary>
    Private Sub Window_Main_Small_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        CursorInForm.X = MousePosition.X - Me.Location.X
        CursorInForm.Y = MousePosition.Y - Me.Location.Y
        AllowMove = True
        AllowToggle = True
    End Sub

    ''' <summary>
    ''' Hovering lifts the window to the active opacity, stored in tenths like the other opacity
    ''' settings.
    ''' </summary>
    Private Sub Window_Main_Small_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        Me.Opacity = My.Settings.Dekkraft_A / 10
    End Sub

    Private Sub Window_Main_Small_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If AllowMove = True Then
            AllowToggle = False
            ' Subtracting the stored offset keeps the grabbed point under the cursor: cursor at
            ' (500, 400) with offset (30, 10) gives (470, 390).
            Position_New = MousePosition - CType(CursorInForm, Size)
            ' Below the bottom limit the form is clamped so its lower edge sits on the working
            ' area's height.
            If Position_New.Y > My.Computer.Screen.WorkingArea.Height - Me.Height Then
                Position_New.Y = My.Computer.Screen.WorkingArea.Size.Height - Me.Height
            End If
            ' Within 20 pixels of the top the form snaps to Y = 0.
            If Position_New.Y < 20 Then
                Position_New.Y = 0
            End If
            ' Near the right edge the form is pushed flush: with a working width of 1280 and a
            ' form width of 200, any X above 1060 becomes 1080.
            If Position_New.X > My.Computer.Screen.WorkingArea.Width - Me.Width - 20 Then
                Position_New.X = My.Computer.Screen.WorkingArea.Size.Width - Me.Width
            End If
            ' Within 20 pixels of the left side the form snaps to X = 0.
            If Position_New.X < 20 Then
                Position_New.X = 0
            End If
            Me.Location = Position_New
        End If
    End Sub

    Private Sub Window_Main_Small_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If AllowToggle = True Then
        End If
        AllowMove = False
    End Sub

    ''' <summary>
    ''' Switches between the expanded 200 x 300 size and MinimumSize, swapping the opacity setting,
    ''' the ToggleIn flag and the arrow image together.
    ''' </summary>
    Private Sub Toggle()
        If Me.Size = New Size(200, 300) Then
            ' A form resting flush on the bottom is moved down by the height difference so its
            ' lower edge stays on the bottom after shrinking.
            If Me.Location = New Point(Me.Location.X, My.Computer.Screen.WorkingArea.Height - Me.Height) Then
                Me.Location = New Point(Me.Location.X, My.Computer.Screen.WorkingArea.Height - Me.MinimumSize.Height)
            End If
            Me.Size = MinimumSize
            Me.Opacity = My.Settings.Dekkraft_M / 10
            ' ToggleIn is True only while expanded; ShowPanel, the Activated and Deactivate
            ' handlers and NewMailNotice all read it.
            ToggleIn = False
            btn_Toggle.BackgroundImage = My.Resources.arrow_top
        Else
            Me.Size = New Size(200, 300)
            Me.Opacity = My.Settings.Dekkraft_A / 10
            ' The mirror case: a collapsed form on the bottom is moved up so the expanded form
            ' still ends at the bottom.
            If Me.Location = New Point(Me.Location.X, My.Computer.Screen.WorkingArea.Height - Me.MinimumSize.Height) Then
                Me.Location = New Point(Me.Location.X, My.Computer.Screen.WorkingArea.Height - Me.Height)
            End If
            ToggleIn = True
            btn_Toggle.BackgroundImage = My.Resources.arrow_bottom
        End If
    End Sub

    ''' <summary>
    ''' Starts the login chain by loading the filled login page into WebBrowser_Back; its
    ''' DocumentCompleted handler continues while WaitFor is "Login".
    ''' </summary>
    Private Sub Login()
        Label_Status.Text = "Anmeldung"
        Me.Refresh()
        img_Loading.Visible = True
        ' Without a connection only a message is shown and no page load starts.
        If ConnectionAvailable = True Then
            WaitFor = "Login"
            ' The template is copied from the resource each time, so the placeholders below are
            ' always present in this copy.
            Source_Login_New = My.Resources.Source_Login_Old
            ' Replace works on the stored URLs themselves, so their placeholder is filled only
            ' once per form instance.
            URL_User = URL_User.Replace("BENUTZERNAME", Username)
            URL_Contacts = URL_Contacts.Replace("BENUTZERNAME", Username)
            Source_Login_New = Source_Login_New.Replace("BENUTZERNAME", Username)
            Source_Login_New = Source_Login_New.Replace("KENNWORT", Password)
            WebBrowser_Back.DocumentText = Source_Login_New
        Else
            MsgBox("Prüfen Sie Ihre Interetverbindung", , "Fehler")
        End If
    End Sub

    Private Sub btn_Logout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Logout.Click
        ' Clearing Autologin keeps Window_Login_Load from opening this window again right away.
        My.Settings.Autologin = False
        Logout()
    End Sub

    Private Sub Logout()
        ' The login window is shown before this one closes; closing raises FormClosing, which
        ' deletes the cache files.
        My.Forms.Window_Login.Show()
        Me.Close()
    End Sub

    Private Sub WaitGetMail()
        Timer_WaitMail.Start()
    End Sub

    ''' <summary>
    ''' Clearing the selection raises ListView_Mails_SelectedIndexChanged with an empty selection,
    ''' which that handler's Catch absorbs. The mail page for Mail_ID is then loaded and polled for
    ''' by Timer_WaitMail.
    ''' </summary>
    Private Sub GetMail()
        Try
            ListView_Mails.SelectedItems(0).Selected = False
        Catch ex As Exception
        End Try
        WebBrowser_Mailbox.Navigate(URL_Mailbox & "/mail/" & Mail_ID)
        WaitGetMail()
    End Sub

    Private Sub GetMailBox()
        ' WaitFor must be set before navigating, because WebBrowser_Mailbox_DocumentCompleted only
        ' reads the page while it is "Mails".
        WaitFor = "Mails"
        WebBrowser_Mailbox.Navigate(URL_Mailbox)
    End Sub

    ''' <summary>
    ''' Cuts the message body out of the loaded mail page and shows it with sender and time in
    ''' WebBrowser_ActiveMail. Any failure while cutting shows a read error instead.
    ''' </summary>
    Private Sub ReadMail()
        Mail_Message = WebBrowser_Mailbox.DocumentText
        Try
            If InStr(Mail_Message, My.Resources.MessageStart) = 0 Then
                WebBrowser_ActiveMail.DocumentText = "<i>Nachricht nicht gefunden</i>"
            Else
                ' InStr is 1-based, so Substring(pos + 8) skips the word and the two characters
                ' after it: with "message" at position 10 the text starts at index 18.
                Mail_Message = Mail_Message.Substring(InStr(Mail_Message, "message") + 8)
                ' Keeps text up to just before the first "</big>"; without one InStr gives 0 and
                ' Remove(-1) throws into the Catch.
                Mail_Message = Mail_Message.Remove(InStr(Mail_Message, "</big>") - 1).Replace("<big>", "")
                WebBrowser_ActiveMail.DocumentText = My.Resources.StartHTML & "<i>" & Mail_Username & "<br />schrieb " & Mail_Time & ":</i><br /><br />" & Mail_Message & My.Resources.EndHTML
            End If
        Catch ex As Exception
            WebBrowser_ActiveMail.DocumentText = "<i>Fehler beim Lesen</i>"
        End Try
    End Sub

    ''' <summary>
    ''' Works in two stages within one call: while WaitFor is "Mails" the page is cached to disk and
    ''' WaitFor moves on, so the "MailsRead" block below runs straight after and rebuilds the list
    ''' from the file.
    ''' </summary>
    Private Sub ReadMailBox()
        If WaitFor = "Mails" Then
            Label_Status.Text = "Lese Mailbox"
            Me.Refresh()
            WaitFor = "MailsRead"
            Try
                ' Substring(InStr(...)) drops everything before "boG2" plus its first character;
                ' without the marker InStr gives 0 and the whole page is written.
                My.Computer.FileSystem.WriteAllText(Path_Mails, WebBrowser_Mailbox.DocumentText.Substring(InStr(WebBrowser_Mailbox.DocumentText, "boG2")), False)
            Catch ex As Exception
                MsgBox("Schreiben der Mailbox Fehlgeschlagen. Stellen Sie sicher das sich diese Anwendung in einem Verzeichniss ausführen indem Sie schreibberechtigung haben." & Path_Contacts, , "")
                ' On a write failure WaitFor stays "MailsRead" and the list keeps its old rows.
                Exit Sub
            End Try
        End If
        If WaitFor = "MailsRead" Then
            ListView_Mails.Items.Clear()
            Dim MailsReader As New System.IO.StreamReader(Path_Mails)
            ' Ungelesen carries over between lines, because one mail spans several lines: the id
            ' line sets it, the user line the sender, and a time line adds the row.
            Dim Ungelesen As Boolean
            Try
                Do While MailsReader.EndOfStream = False
                    Mail_Cur = MailsReader.ReadLine
                    If Mail_Cur.Contains("/mailbox/mail/") = True Then
                        ' "/mailbox/mail/" has 14 characters, so index pos + 13 is just past it
                        ' and Remove(8) keeps an 8-character id. A shorter tail throws out of this
                        ' method after Finally closes the reader.
                        Mail_ID = Mail_Cur.Substring(InStr(Mail_Cur, "/mailbox/mail/") + 13).Remove(8)
                        If Mail_Cur.Contains("fwB") = True Then
                            Ungelesen = True
                        Else
                            Ungelesen = False
                        End If
                    End If
                    If Mail_Cur.Contains("/user/") = True Then
                        ' "/user/" has 6 characters, so pos + 5 is just past it; the name then
                        ' ends before the next double quote.
                        Mail_Username = Mail_Cur.Substring(InStr(Mail_Cur, "/user/") + 5)
                        Mail_Username = Mail_Username.Remove(InStr(Mail_Username, Chr(34)) - 1)
                    End If
                    If Mail_Cur.Contains(" - ") = True Then
                        ' First time format: the time starts 8 characters before " - " and runs to
                        ' the line's end.
                        Mail_Time = Mail_Cur.Substring(InStr(Mail_Cur, " - ") - 9)
                        If Ungelesen = True Then
                            ' Inserting at Count appends; the mail id becomes the item's Name, the
                            ' sender its text, and the time SubItems(1).
                            ListView_Mails.Items.Insert(ListView_Mails.Items.Count, Mail_ID, Mail_Username, "On").SubItems.Add(Mail_Time)
                        Else
                            ListView_Mails.Items.Insert(ListView_Mails.Items.Count, Mail_ID, Mail_Username, "Off").SubItems.Add(Mail_Time)
                        End If
                    Else
                        If Mail_Cur.Contains("class=" & Chr(34) & "ts") = True Then
                            ' Second time format: the text starts three characters past the end of
                            ' the 9-character class="ts marker and ends before "</span>".
                            Mail_Time = Mail_Cur.Substring(InStr(Mail_Cur, "class=" & Chr(34) & "ts") + 11)
                            Mail_Time = Mail_Time.Remove(InStr(Mail_Time, "</span>") - 1)
                            If Ungelesen = True Then
                                ListView_Mails.Items.Insert(ListView_Mails.Items.Count, Mail_ID, Mail_Username, "On").SubItems.Add(Mail_Time)
                            Else
                                ListView_Mails.Items.Insert(ListView_Mails.Items.Count, Mail_ID, Mail_Username, "Off").SubItems.Add(Mail_Time)
                            End If
                        End If
                    End If
                Loop
            Finally
                ' Finally closes the reader even when parsing throws, so the cache file is not
                ' left open.
                MailsReader.Close()
                MailsReader.Dispose()
            End Try
            If ListView_Mails.Items.Count > 0 Then
                ' The first row of the rebuilt list is shown as the latest mail.
                Label_LetzterEmpfang.Text = ListView_Mails.Items(0).SubItems(1).Text
                Label_LetzterAbsender.Text = ListView_Mails.Items(0).Text
            End If
            Label_Status.Text = "Aktiv"
        End If
    End Sub

    Private Sub GetContacts()
        WaitFor = "Contacts"
        WebBrowser_Back.Navigate(URL_Contacts)
    End Sub

    Private Sub GetUserData()
        WaitFor = "User"
        WebBrowser_Back.Navigate(URL_User)
    End Sub

    ''' <summary>
    ''' Returns the text between the first Before and the next After, or "" when Before is missing.
    ''' E.g. Before of length 14 found at position 7 makes the text start at index 20; a missing
    ''' After makes Remove(-1) throw.
    ''' </summary>
    Private Function ReadValue(ByVal Source As String, ByVal Before As String, ByVal After As String) As String
        If InStr(Source, Before) = 0 Then Return ""
        Source = Source.Substring(InStr(Source, Before) + Before.Length - 1)
        Return Source.Remove(InStr(Source, After) - 1)
    End Function

    Private Sub ReadUserData()
        Dim Source As String = WebBrowser_Back.DocumentText
        User_Grade = ReadValue(Source, "class=" & Chr(34) & "grade" & Chr(34) & ">", "</span>")
        User_Friends = ReadValue(Source, "class=" & Chr(34) & "friends" & Chr(34) & ">", "</span>")
        User_Online = ReadValue(Source, "class=" & Chr(34) & "online" & Chr(34) & ">", "</span>")
        User_PicUrl = ReadValue(Source, "class=" & Chr(34) & "pic" & Chr(34) & " src=" & Chr(34), Chr(34))
        Label_Rang.Text = "Rang: " & User_Grade
        Label_Friends.Text = "Freunde: " & User_Friends
        Label_Online.Text = "Online: " & User_Online
        Try
            ' A picture address that cannot be loaded throws, and the placeholder label is shown
            ' instead.
            Img_Userpicture.Load(User_PicUrl)
            Label_Profilbild.Hide()
        Catch ex As Exception
            Label_Profilbild.Show()
        End Try
    End Sub

    Private Sub ReadContacts()
        Label_Status.Text = "Lese Kontakte"
        Me.Refresh()
        ' The page is cached first so it can be read line by line below.
        My.Computer.FileSystem.WriteAllText(Path_Contacts, WebBrowser_Back.DocumentText, False)
        ' All five lists are cleared so a reload does not append duplicates.
        For Each Listbox_Cur As ListBox In New ListBox() {Listbox_Contacts_All, Listbox_Contacts_Online, Listbox_Contacts_Offline, Listbox_Contacts_Male, Listbox_Contacts_Female}
            Listbox_Cur.Items.Clear()
        Next
        Dim ContactsReader As New System.IO.StreamReader(Path_Contacts)
        Do While ContactsReader.EndOfStream = False
            Line_Cur = ContactsReader.ReadLine
            If Line_Cur.Contains("/user/") = True Then
                Contact_Cur = Line_Cur.Substring(InStr(Line_Cur, "/user/") + 5)
                Contact_Cur = Contact_Cur.Remove(InStr(Contact_Cur, Chr(34)) - 1)
                Listbox_Contacts_All.Items.Add(Contact_Cur)
                ' A line containing class="on marks the contact online; every other contact counts
                ' as offline.
                If Line_Cur.Contains("class=" & Chr(34) & "on ") Then
                    Listbox_Contacts_Online.Items.Add(Contact_Cur)
                Else
                    Listbox_Contacts_Offline.Items.Add(Contact_Cur)
                End If
                ' A line with the m" marker is male; every other contact, including lines without
                ' any marker, goes to the female list.
                If Line_Cur.Contains(" m" & Chr(34)) Then
                    Listbox_Contacts_Male.Items.Add(Contact_Cur)
                Else
                    Listbox_Contacts_Female.Items.Add(Contact_Cur)
                End If
                ' Recipients gathered here join those added by btn_Send_Click, without duplicates.
                If cb_Empfänger.Items.Contains(Contact_Cur) = False Then cb_Empfänger.Items.Add(Contact_Cur)
            End If
        Loop
        ContactsReader.Close()
        ContactsReader.Dispose()
        Label_B_Contacts.Text = CStr(Listbox_Contacts_Online.Items.Count)
        ' Reapplies the current filter so ListView_Contacts shows the fresh lists.
        ComboBox_Kontakte_SelectedIndexChanged(ComboBox_Kontakte, EventArgs.Empty)
    End Sub

    'Anmeldung, dann Benutzerdaten, Kontakte und Mailbox nacheinander: WaitFor gilt für beide Browser.
    Private Sub WebBrowser_Back_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser_Back.DocumentCompleted
        ' Any finished page restarts the countdown: 600 Timer_Refresh ticks without one end in
        ' Logout.
        Refreshed = 600
        If WaitFor = "Login" Then
            ' The first page is the filled template, which still has the submit button, so it is
            ' clicked; the answer page lacks it and falls to the other branches.
            If WebBrowser_Back.DocumentText.Contains("loginSubmit") Then
                WebBrowser_Back.Document.GetElementById("loginSubmit").InvokeMember("click")
            ElseIf WebBrowser_Back.DocumentText.Contains("registrieren") Then
                MsgBox("Benutzername oder Passwort falsch.", MsgBoxStyle.Exclamation, "Anmeldung")
                Logout()
            Else
                LogedIn = True
                Label_Status.Text = "Angemeldet"
                OnlineSince = 0
                ' From here each finished page starts the next: user data, then contacts, then the
                ' mailbox.
                Timer_Refresh.Start()
                GetUserData()
            End If
        ElseIf WaitFor = "User" Then
            ReadUserData()
            GetContacts()
        ElseIf WaitFor = "Contacts" Then
            ReadContacts()
            GetMailBox()
        End If
    End Sub

    Private Sub WebBrowser_Mailbox_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser_Mailbox.DocumentCompleted
        Refreshed = 600
        If WaitFor = "Mails" Then
            ' Ids are taken before ReadMailBox clears the list, so new unread mails can be told
            ' apart from known ones.
            Dim Known As List(Of String) = ListView_Mails.Items.Cast(Of ListViewItem)().Select(Function(Mail_Item) Mail_Item.Name).ToList()
            ReadMailBox()
            Dim Unread As Integer = 0
            Dim NewMail As Boolean = False
            For Each Mail_Item As ListViewItem In ListView_Mails.Items
                If Mail_Item.ImageKey = "On" Then
                    Unread += 1
                    If Not Known.Contains(Mail_Item.Name) Then NewMail = True
                End If
            Next
            'Neu ist eine ungelesene Mail, die die Liste vorher nicht hatte; die erste Abfrage nach der Anmeldung setzt nur den Zähler.
            If UnreadMessages <> "" AndAlso NewMail Then NewMailNotice()
            UnreadMessages = CStr(Unread)
            Label_UnreadMails.Text = UnreadMessages
            Label_B_Mails.Text = UnreadMessages
            Label_LastRefresh.Text = Now.ToShortTimeString
            img_Loading.Hide()
        End If
    End Sub

    Private Sub NewMailNotice()
        If cb_Sound.Checked = True Then
            System.Media.SystemSounds.Asterisk.Play()
        End If
        ' An expanded window is left as it is; only a collapsed one is expanded.
        If cb_Notification.Checked = True AndAlso ToggleIn = False Then
            Toggle()
        End If
        If cb_msgbox.Checked = True Then
            MsgBox("Sie haben eine neue Nachricht.", MsgBoxStyle.Information, "Neue Nachricht")
        End If
    End Sub

    Private Sub Timer_WaitMail_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_WaitMail.Tick
        ' The mail page is detected by polling, because WebBrowser_Mailbox_DocumentCompleted only
        ' acts while WaitFor is "Mails"; the URL check makes sure it is the requested mail.
        If WebBrowser_Mailbox.ReadyState = WebBrowserReadyState.Complete AndAlso WebBrowser_Mailbox.Url IsNot Nothing AndAlso WebBrowser_Mailbox.Url.ToString.EndsWith(Mail_ID) Then
            Timer_WaitMail.Stop()
            ReadMail()
        End If
    End Sub

    Private Sub Timer_Refresh_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Refresh.Tick
        OnlineSince += 1
        ' Integer division gives whole minutes: 125 ticks show "2 Min.".
        Label_OnlineSince.Text = CStr(OnlineSince \ 60) & " Min."
        Refreshed -= 1
        ' Math.Max keeps the bar value from going below zero once Refreshed runs negative.
        Progressbar_RefreshToolbar.Value = Math.Max(Refreshed, 0)
        If Refreshed <= 0 Then
            Timer_Refresh.Stop()
            Logout()
        End If
    End Sub

    Private Sub Timer_RefreshMailbox_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_RefreshMailbox.Tick
        If My.Settings.Autorefresh = False Then
            Timer_RefreshMailbox.Stop()
            Exit Sub
        End If
        RefreshDelay_Cur += 1
        ' Using >= makes a delay lowered below the current count fire on the next tick;
        ' btn_Refresh_Click sets the count back to 0.
        If RefreshDelay_Cur >= RefreshDelay_Max Then
            btn_Refresh_Click(btn_Refresh, EventArgs.Empty)
        End If
    End Sub

    Private Sub HideAllPanels()
        Panel_Home.Hide()
        Panel_Mailbox.Hide()
        Panel_Contacts.Hide()
        Panel_Settings.Hide()
        Panel_NewMail.Hide()
    End Sub

    ''' <summary>
    ''' Handles the compose page loaded by btn_Send_Click: the registration check comes first, so a
    ''' lost session logs out instead of submitting, otherwise the send button is clicked
    ''' automatically.
    ''' </summary>
    Private Sub WebBrowser_Main_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser_Main.DocumentCompleted
        If WebBrowser_Main.DocumentText.Contains("registrieren") Then
            MsgBox("Sie wurden ausgelogt. Melden Sie sich erneut an und vermeiden Sie das aufrufen von Jappy.de im Browser.", MsgBoxStyle.Information, "Jappy - Offline")
            Logout()
        ElseIf WebBrowser_Main.DocumentText.Contains("mailSubmit") Then
            WebBrowser_Main.Document.GetElementById("mailSubmit").InvokeMember("click")
        End If
    End Sub
End Class
