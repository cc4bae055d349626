' When the form closes, the files at Path_Contacts and Path_Mails are deleted, and any exception
' from that is swallowed so closing is not interrupted. LoadMySettings copies the saved user
' settings into the credential fields, checkboxes, trackbars and form opacity, and derives the
' maximum refresh delay. It also attaches image lists to both list views and the tab pages, and
' shows the start page in the mail browser. On an OS whose name contains "XP", opacity is forced
' to full and the opacity trackbars and sound option are disabled.
Partial Public Class Window_Main_Small
    Inherits System.Windows.Forms.Form

#Region "Überwachung"

#Region "Dateien löschen bei Anwendungsende"
	Private Sub Window_Main_Small_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Try
			' If this delete throws, the second delete is skipped, since both share one Try.
			My.Computer.FileSystem.DeleteFile(Path_Contacts)
			My.Computer.FileSystem.DeleteFile(Path_Mails)
		Catch ex As Exception

		End Try
	End Sub

#End Region

#End Region

#Region "Einstellungen"

#Region "LadeEinstellungen"

	Private Sub LoadMySettings()
		Label_Status.Text = "Lade Einstellungen"
		' Refresh repaints at once so the status text is visible before the rest of loading runs
		' on this thread.
		Me.Refresh()

		Username = My.Settings.Username
		Password = My.Settings.Password

		'Allgemein
		cb_Autotoggle.Checked = My.Settings.AutoToggle
		cb_Notification.Checked = My.Settings.Notifications
		cb_Sound.Checked = My.Settings.Sound
		cb_TopMost.Checked = My.Settings.TopMost
		TopMost = My.Settings.TopMost

		'Benachrichtigung
		cb_Autorefresh.Checked = My.Settings.Autorefresh
		cb_msgbox.Checked = My.Settings.MsgBox

		If My.Computer.Info.OSFullName.Contains("XP") Then 'XP Fehlermeldung vermeiden
			Opacity = 1
			TrackBar_Deckkraft_Aktiv.Value = 10
			TrackBar_Deckkraft_Inaktiv.Value = 10
			TrackBar_Deckkraft_Minimiert.Value = 10
			' Writing 10 back into the settings keeps the stored values at full opacity as well.
			My.Settings.Dekkraft_A = 10
			My.Settings.Dekkraft_I = 10
			My.Settings.Dekkraft_M = 10

			TrackBar_Deckkraft_Aktiv.Enabled = False
			TrackBar_Deckkraft_Inaktiv.Enabled = False
			TrackBar_Deckkraft_Minimiert.Enabled = False
			cb_Sound.Enabled = False

		Else
			' Trackbar values are tenths of opacity, so a stored 7 gives Opacity 0.7.
			Opacity = My.Settings.Dekkraft_A / 10
			TrackBar_Deckkraft_Aktiv.Value = My.Settings.Dekkraft_A
			TrackBar_Deckkraft_Inaktiv.Value = My.Settings.Dekkraft_I
			TrackBar_Deckkraft_Minimiert.Value = My.Settings.Dekkraft_M
		End If

		TrackBar_Refresh.Value = My.Settings.Refreshrate
		' A higher refresh rate gives a shorter maximum: rate 1 yields 600, rate 10 yields 60.
		RefreshDelay_Max = (11 - My.Settings.Refreshrate) * 60

		Label_Username.Text = Username

		'Die ImageList sich zuweisen
		ImageList1.Images.Add("On", My.Resources.Mac_Control_Gruen)
		ImageList1.Images.Add("Off", My.Resources.Mac_Control_Schwarz)
		' Grey reuses the same black image as Off.
		ImageList1.Images.Add("Grey", My.Resources.Mac_Control_Schwarz)
		ListView_Contacts.SmallImageList = ImageList1
		ListView_Mails.SmallImageList = ImageList1


		'Bilder der Tabs
		ImageList2.Images.Add("Benachrichtigungen", My.Resources.spechbubble_sq_line)
		ImageList2.Images.Add("Ansicht", My.Resources.zoom)
		ImageList2.Images.Add("News", My.Resources.rss_sq)
		TabControl1.ImageList = ImageList2

		'Tab - Icons
		TabPage_Benachrichtigung.ImageKey = "Benachrichtigungen"
		TabPage_Ansicht.ImageKey = "Ansicht"
		TabPage_News.ImageKey = "News"


		'Startseite der Mailansicht
		WebBrowser_ActiveMail.DocumentText = My.Resources.StartHTML & My.Resources.EndHTML
	End Sub

#End Region

#End Region

End Class
