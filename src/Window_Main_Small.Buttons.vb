' Connects the small main window's buttons, lists and context menu to its panels and shared state.
' Navigation goes through ShowPanel, which calls Toggle when ToggleIn is False and then calls
' HideAllPanels before showing the requested panel. The compose panel edits tb_Nachricht by
' wrapping the current selection in bracket tags, and sending loads the ComposeMail resource into
' WebBrowser_Main after filling in its placeholders. The fields Mail_Username, Mail_ID, Mail_Time,
' Insert and Selected_Cur carry values from one handler to the next; for example, selecting a
' contact or a mail sets Mail_Username, which later fills the recipient box. Window opacity is set
' from the Dekkraft_A and Dekkraft_I settings divided by 10, and only while ToggleIn is True.
Partial Public Class Window_Main_Small
    Inherits System.Windows.Forms.Form

#Region "SettingsGlobal"

    Private Sub btn_Contacts_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Contacts.MouseLeave

    End Sub
    Private Sub btn_Contacts_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Contacts.MouseHover
    End Sub
    Private Sub btn_Home_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Home.MouseHover
    End Sub
    Private Sub btn_Home_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Home.MouseLeave
    End Sub
    Private Sub btn_Mail_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Mail.MouseHover
    End Sub
    Private Sub btn_Mail_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Mail.MouseLeave
    End Sub
    Private Sub btn_Close_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Close.MouseHover
    End Sub
    Private Sub btn_Close_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Close.MouseLeave
    End Sub
    Private Sub btn_Minimize_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Minimize.MouseHover
    End Sub
    Private Sub btn_Minimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Minimize.MouseLeave
    End Sub

#End Region

    ''' <summary>
    ''' Shared by the navigation buttons. HideAllPanels runs before Panel_Cur.Show, so the requested
    ''' panel ends up visible even though HideAllPanels was just called.
    ''' </summary>
    Private Sub ShowPanel(ByVal Panel_Cur As Panel)
        If ToggleIn = False Then
            Toggle() 'Menu ausfahren
        End If
        HideAllPanels()
        Panel_Cur.Show()
    End Sub
    Private Sub btn_Home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Home.Click
        ShowPanel(Panel_Home)
    End Sub
    Private Sub btn_Mail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Mail.Click
        ShowPanel(Panel_Mailbox)
    End Sub
    Private Sub btn_Contacts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Contacts.Click
        ShowPanel(Panel_Contacts)
    End Sub
    Private Sub btn_Toggle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Toggle.Click
        Toggle()
    End Sub
    ''' <summary>
    ''' Only calls Toggle, and only when ToggleIn is True. The window's WindowState is never
    ''' changed, and clicking while ToggleIn is False does nothing.
    ''' </summary>
    Private Sub btn_Minimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Minimize.Click
        If ToggleIn = True Then
            Toggle()
        End If
    End Sub
    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Converts the 0–10 setting to the 0–1 range that Opacity uses, so Dekkraft_A = 8 gives 0.8.
    ''' </summary>
    Private Sub Window_Main_Small_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If ToggleIn = True Then
            Me.Opacity = My.Settings.Dekkraft_A / 10
        End If
    End Sub
    ''' <summary>
    ''' The AutoToggle check runs first, and ToggleIn is read again afterwards. If the Toggle call
    ''' changes ToggleIn to False, the inactive opacity below is skipped. Example: Dekkraft_I = 4
    ''' gives an opacity of 0.4.
    ''' </summary>
    Private Sub Window_Main_Small_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        If My.Settings.AutoToggle = True AndAlso ToggleIn = True Then
            Toggle()
        End If
        If ToggleIn = True Then
            Me.Opacity = My.Settings.Dekkraft_I / 10
        End If
    End Sub

    Private Sub btn_Settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Settings.Click
        ShowPanel(Panel_Settings)
        ' Maroon marks the settings as not yet saved. btn_Save_Click sets the color back to Black.
        btn_Save.ForeColor = Color.Maroon
    End Sub
    Private Sub btn_Settings_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Settings.MouseHover
    End Sub
    Private Sub btn_Settings_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Settings.MouseLeave
    End Sub
    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ' A manual refresh sets RefreshDelay_Cur back to zero, then fetches the mailbox before the
        ' contacts.
        RefreshDelay_Cur = 0
        img_Loading.Show()
        GetMailBox()
        GetContacts()
    End Sub
    Private Sub btn_Refresh_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Refresh.MouseHover
    End Sub
    Private Sub btn_Refresh_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Refresh.MouseLeave
    End Sub
    ''' <summary>
    ''' Rebuilds ListView_Contacts from the hidden list boxes, using the filter text in the combo
    ''' box. Combo text that matches none of the five strings leaves the list as it is. For the
    ''' gender and "Alle" filters, the image key is decided by whether the item is in
    ''' Listbox_Contacts_Online. An entry found in both Listbox_Contacts_Female and
    ''' Listbox_Contacts_Online gets "On", and one found only in Female gets "Off".
    ''' </summary>
    Private Sub ComboBox_Kontakte_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Kontakte.SelectedIndexChanged
        If ComboBox_Kontakte.Text = "Kontakte: Online" Then
            Me.ListView_Contacts.Items.Clear()
            ' Here every item gets "On", and in the next branch every item gets "Off", without
            ' checking the other list.
            For Each Listbox_Contacts_OnlineItem In Listbox_Contacts_Online.Items
                ListView_Contacts.Items.Add(Listbox_Contacts_OnlineItem, "On")
            Next

        ElseIf ComboBox_Kontakte.Text = "Kontakte: Offline" Then
            Me.ListView_Contacts.Items.Clear()
            For Each Listbox_Contacts_OfflineItem In Listbox_Contacts_Offline.Items
                ListView_Contacts.Items.Add(Listbox_Contacts_OfflineItem, "Off")
            Next
        ElseIf ComboBox_Kontakte.Text = "Kontakte: Männlich" Then
            Me.ListView_Contacts.Items.Clear()
            For Each Listbox_Contacts_MaleItem In Listbox_Contacts_Male.Items
                If Listbox_Contacts_Online.Items.Contains(Listbox_Contacts_MaleItem) Then
                    ListView_Contacts.Items.Add(Listbox_Contacts_MaleItem, "On")
                Else
                    ListView_Contacts.Items.Add(Listbox_Contacts_MaleItem, "Off")
                End If
            Next
        ElseIf ComboBox_Kontakte.Text = "Kontakte: Weiblich" Then
            Me.ListView_Contacts.Items.Clear()
            For Each Listbox_Contacts_FemaleItem In Listbox_Contacts_Female.Items
                If Listbox_Contacts_Online.Items.Contains(Listbox_Contacts_FemaleItem) Then
                    ListView_Contacts.Items.Add(Listbox_Contacts_FemaleItem, "On")
                Else
                    ListView_Contacts.Items.Add(Listbox_Contacts_FemaleItem, "Off")
                End If
            Next
        ElseIf ComboBox_Kontakte.Text = "Kontakte: Alle" Then
            Me.ListView_Contacts.Items.Clear()
            For Each Listbox_Contacts_AllItem In Listbox_Contacts_All.Items
                If Listbox_Contacts_Online.Items.Contains(Listbox_Contacts_AllItem) Then
                    ListView_Contacts.Items.Add(Listbox_Contacts_AllItem, "On")
                Else
                    ListView_Contacts.Items.Add(Listbox_Contacts_AllItem, "Off")
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' When nothing is selected, SelectedItems.Item(0) throws, which happens while the list is
    ''' being reset. The outer Catch swallows that exception, so the panel does not change.
    ''' </summary>
    Private Sub ListView_Contacts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView_Contacts.SelectedIndexChanged
        Try
            Mail_Username = ListView_Contacts.SelectedItems.Item(0).Text
            Try
                ' Clearing the mail selection raises ListView_Mails_SelectedIndexChanged, whose
                ' own Try guards its empty selection. If no mail is selected, this line itself
                ' throws, and the inner Catch ignores it so the contact still opens.
                ListView_Mails.SelectedItems(0).Selected = False
            Catch ex As Exception

            End Try
            ' An empty contact name stops the handler before the compose panel replaces the
            ' current view.
            If Mail_Username = "" Then Exit Sub
            HideAllPanels()
            Panel_NewMail.Show()
            cb_Empfänger.Text = Mail_Username
        Catch ex As Exception
            'beim resetten ausgelöst, kann ignoriert werden
        End Try
    End Sub

#Region "Panel_New_Mail"

    ''' <summary>
    ''' Switches panels directly rather than through ShowPanel, so Toggle is not called here.
    ''' </summary>
    Private Sub btn_M_AddContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_AddContact.Click
        HideAllPanels()
        Panel_Contacts.Show()
    End Sub

    Private Sub btn_M_Insert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_Insert.Click
        Nachricht = tb_Nachricht.Text
        If Insert = "Link" Then
            tb_Nachricht.SelectedText = "[url=" & tb_M_Addresse.Text & "]" & tb_M_LinkText.Text & "[/url]"
        ElseIf Insert = "Bild" Then
            tb_Nachricht.SelectedText = "[img]" & tb_M_Addresse.Text & "[/img]"
        End If
        tb_Nachricht.Focus()
        Panel_Link.Hide()
    End Sub

    Private Sub btn_M_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_Cancel.Click
        tb_M_Addresse.Clear()
        tb_M_LinkText.Clear()
        Panel_Link.Hide()
    End Sub

    Private Sub btn_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Send.Click
        ' Items.Add does not check for duplicates, so sending to the same recipient twice adds
        ' that name to the list twice.
        cb_Empfänger.Items.Add(cb_Empfänger.Text)
        ' The three Replace calls run in order on the template. Text inserted by an earlier call
        ' is searched again by the later ones, and every occurrence of each placeholder is
        ' replaced.
        WebBrowser_Main.DocumentText = My.Resources.ComposeMail.Replace("BENUTZERNAME", cb_Empfänger.Text).Replace("BETREFF", tb_Betreff.Text).Replace("NACHRICHT", tb_Nachricht.Text)
        HideAllPanels()
        WebBrowser_ActiveMail.Hide()
        Panel_Mailbox.Show()
        tb_Betreff.Clear()
        tb_Nachricht.Clear()
    End Sub
    
    Private Sub btn_CancelMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CancelMail.Click
        HideAllPanels()
        Panel_Mailbox.Show()
        tb_Betreff.Clear()
        tb_Nachricht.Clear()
    End Sub

#Region "Textformatierung"
    ''' <summary>
    ''' With no selection, an empty tag pair is inserted at the caret; otherwise the selection is
    ''' wrapped, so "abc" becomes "[b]abc[/b]". Focus returns to tb_Nachricht so typing can go on.
    ''' The underline, italic, quote, list and center buttons below follow the same pattern with
    ''' their own tags.
    ''' </summary>
    Private Sub btn_M_Fett_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_Fett.Click
        If tb_Nachricht.SelectedText = "" Then
            tb_Nachricht.SelectedText = "[b][/b]"
        Else
            Selected_Cur = tb_Nachricht.SelectedText
            tb_Nachricht.SelectedText = "[b]" & Selected_Cur & "[/b]"
        End If
        tb_Nachricht.Focus()
    End Sub
    Private Sub btn_M_Unterstrichen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_Unterstrichen.Click
        If tb_Nachricht.SelectedText = "" Then
            tb_Nachricht.SelectedText = "[u][/u]"
        Else
            Selected_Cur = tb_Nachricht.SelectedText
            tb_Nachricht.SelectedText = "[u]" & Selected_Cur & "[/u]"
        End If
        tb_Nachricht.Focus()
    End Sub
    Private Sub btn_M_Kursiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_Kursiv.Click
        If tb_Nachricht.SelectedText = "" Then
            tb_Nachricht.SelectedText = "[i][/i]"
        Else
            Selected_Cur = tb_Nachricht.SelectedText
            tb_Nachricht.SelectedText = "[i]" & Selected_Cur & "[/i]"
        End If
        tb_Nachricht.Focus()
    End Sub
    Private Sub btn_M_Zitat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_Zitat.Click
        If tb_Nachricht.SelectedText = "" Then
            tb_Nachricht.SelectedText = "[quote][/quote]"
        Else
            Selected_Cur = tb_Nachricht.SelectedText
            tb_Nachricht.SelectedText = "[quote]" & Selected_Cur & "[/quote]"
        End If
        tb_Nachricht.Focus()
    End Sub
    ''' <summary>
    ''' The link text is prefilled from the current selection, so btn_M_Insert_Click later replaces
    ''' that selection with the finished url tag.
    ''' </summary>
    Private Sub btn_M_Link_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_Link.Click
        Insert = "Link"
        tb_M_Addresse.Text = "http://"
        tb_M_LinkText.Clear()
        tb_M_LinkText.Enabled = True
        tb_M_LinkText.Text = tb_Nachricht.SelectedText
        Panel_Link.Show()
    End Sub
    ''' <summary>
    ''' The image tag uses only the address, so the link text box is cleared and disabled.
    ''' </summary>
    Private Sub btn_M_Bild_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_Bild.Click
        Insert = "Bild"
        tb_M_Addresse.Text = "http://"
        tb_M_LinkText.Clear()
        tb_M_LinkText.Enabled = False
        Panel_Link.Show()
    End Sub
    Private Sub btn_M_List_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_List.Click
        If tb_Nachricht.SelectedText = "" Then
            tb_Nachricht.SelectedText = "[list][/list]"
        Else
            Selected_Cur = tb_Nachricht.SelectedText
            tb_Nachricht.SelectedText = "[list]" & Selected_Cur & "[/list]"
        End If
        tb_Nachricht.Focus()
    End Sub
    Private Sub btn_M_Center_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_Center.Click
        If tb_Nachricht.SelectedText = "" Then
            tb_Nachricht.SelectedText = "[center][/center]"
        Else
            Selected_Cur = tb_Nachricht.SelectedText
            tb_Nachricht.SelectedText = "[center]" & Selected_Cur & "[/center]"
        End If
        tb_Nachricht.Focus()
    End Sub

#End Region

#End Region

#Region "Panel_Mailbox"

    ''' <summary>
    ''' Mail_Username keeps the last contact or mail that was selected, or the sender chosen through
    ''' the reply menu, and that name becomes the default recipient.
    ''' </summary>
    Private Sub btn_M_NewMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_NewMail.Click
        HideAllPanels()
        Panel_NewMail.Show()
        cb_Empfänger.Text = Mail_Username
    End Sub

    Private Sub btn_M_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M_Back.Click
        WebBrowser_ActiveMail.Hide()
        btn_M_Back.Hide()
    End Sub

    ''' <summary>
    ''' The item's Name is used as the mail id, its Text as the sender, and sub-item 1 as the time.
    ''' All three fields are set before GetMail is called. When the selection is empty, Item(0)
    ''' throws and the Catch ignores it.
    ''' </summary>
    Private Sub ListView_Mails_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView_Mails.SelectedIndexChanged
        Try
            Mail_ID = ListView_Mails.SelectedItems.Item(0).Name
            Mail_Username = ListView_Mails.SelectedItems.Item(0).Text
            Mail_Time = ListView_Mails.SelectedItems.Item(0).SubItems.Item(1).Text

            If Mail_ID = "" Then Exit Sub
            ' A placeholder page built from StartHTML and EndHTML is shown before GetMail runs.
            WebBrowser_ActiveMail.DocumentText = My.Resources.StartHTML + "Lese Nachricht..." + My.Resources.EndHTML
            ' "Grey" marks the mail as read; the same key is used by
            ' GelesenToolStripMenuItem_Click.
            ListView_Mails.SelectedItems.Item(0).ImageKey = "Grey"
            WebBrowser_ActiveMail.Show()
            btn_M_Back.Show()
            GetMail()
        Catch ex As Exception
            'nachricht resetten führt, beim lisview zu diesem event, hier schutz vor exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses FocusedItem rather than the selection, so the reply goes to the item under the context
    ''' menu. It then runs the new-mail handler with that sender as Mail_Username.
    ''' </summary>
    Private Sub AntwortenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AntwortenToolStripMenuItem.Click
        If ListView_Mails.FocusedItem Is Nothing Then Exit Sub
        Mail_Username = ListView_Mails.FocusedItem.Text
        btn_M_NewMail_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Deselecting and then reselecting raises SelectedIndexChanged again, so the focused mail is
    ''' loaded even if it was already selected.
    ''' </summary>
    Private Sub LesenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LesenToolStripMenuItem.Click
        If ListView_Mails.FocusedItem Is Nothing Then Exit Sub
        ListView_Mails.FocusedItem.Selected = False
        ListView_Mails.FocusedItem.Selected = True
    End Sub

    Private Sub GelesenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GelesenToolStripMenuItem.Click
        If ListView_Mails.FocusedItem IsNot Nothing Then ListView_Mails.FocusedItem.ImageKey = "Grey"
    End Sub

    Private Sub UngelesenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UngelesenToolStripMenuItem.Click
        ' "On" is the unread key, the counterpart of "Grey".
        If ListView_Mails.FocusedItem IsNot Nothing Then ListView_Mails.FocusedItem.ImageKey = "On"
    End Sub

#End Region

    ''' <summary>
    ''' The Black color undoes the Maroon "unsaved" mark set by btn_Settings_Click.
    ''' </summary>
    Private Sub btn_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Save.Click
        btn_Save.ForeColor = Color.Black
        SaveMySettings()
    End Sub

    ''' <summary>
    ''' Previews the opacity right away (trackbar value 7 gives 0.7), even when ToggleIn is False.
    ''' Window_Main_Small_Activated reads My.Settings.Dekkraft_A instead.
    ''' </summary>
    Private Sub TrackBar_Deckkraft_Aktiv_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_Deckkraft_Aktiv.Scroll
        Me.Opacity = TrackBar_Deckkraft_Aktiv.Value / 10
    End Sub

End Class
