Imports NUnit.Framework

''' <summary>
''' STA is needed because WinForms controls, and the WebBrowser control above all, must run on a
''' single-threaded apartment thread.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class MailTests
    Inherits Harness

    <Test> Public Sub ReadingAMail_ShowsItsText_AndMarksItReadAtTheSite()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        Click(Main, "btn_Mail_Click")
        ' Items(key) looks the item up by its Name, which holds the mail id; selecting it starts
        ' loading that mail.
        Main.ListView_Mails.Items("a1b2c3d4").Selected = True
        ' The mail loads asynchronously, so the test waits on the browser text rather than
        ' checking it at once.
        WaitUntil(Function() Main.WebBrowser_ActiveMail.DocumentText.Contains("kommst du morgen?[/b]"))
        Assert.That(Main.WebBrowser_ActiveMail.DocumentText, Does.Contain("<i>ben<br />schrieb 15.12.2026 18:05:</i>"))
        Assert.That(Main.WebBrowser_ActiveMail.Visible And Main.btn_M_Back.Visible, [Is].True)
        ' The browser's screen origin must equal the panel's screen point at the browser's
        ' Location, which holds only if the panel is its parent.
        Assert.That(Main.WebBrowser_ActiveMail.PointToScreen(Point.Empty), [Is].EqualTo(Main.Panel_Mailbox.PointToScreen(Main.WebBrowser_ActiveMail.Location)), "shown inside its panel")
        Click(Main, "btn_M_Back_Click")
        Assert.That(Main.WebBrowser_ActiveMail.Visible, [Is].False)
        Click(Main, "btn_Refresh_Click")
        ' Fetching the mail made the site set Unread to False, so after the refresh the unread
        ' count drops from 1 to 0.
        WaitUntil(Function() Main.Label_UnreadMails.Text = "0")
    End Sub

    <Test> Public Sub AnUnknownMail_SaysItIsNotFound()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        ' The site answers 200 with "Diese Mail gibt es nicht." for an id that is not addressed to
        ' the signed-in user, so the window has to judge the body, not the status.
        Field(Main, "Mail_ID").SetValue(Main, "c9d0e1f2")
        Run(Main, "GetMail")
        WaitUntil(Function() Main.WebBrowser_ActiveMail.DocumentText.Contains("Nachricht nicht gefunden"))
    End Sub

    <Test> Public Sub ASentMail_ReachesTheRecipient_WithItsBBCode()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        Click(Main, "btn_M_NewMail_Click")
        Main.cb_Empfänger.Text = "ben"
        Main.tb_Nachricht.Text = "Hallo [b]Ben[/b] & [url=http://a.example]mehr[/url]"
        ' PerformClick goes through the real button click, unlike the Click helper, which calls
        ' the handler directly.
        Main.btn_Send.PerformClick()
        Assert.That(Main.Panel_Mailbox.Visible And Main.tb_Nachricht.Text = "", [Is].True)
        ' This confirmation is the page the site returns from /mailbox/send.
        WaitUntil(Function() Main.WebBrowser_Main.DocumentText.Contains("Nachricht an ben gesendet"))
        Main.Close()
        ' Signing in again hits the same site process, and it keeps sent mail in memory until the
        ' test ends.
        Dim Ben As Window_Main_Small = SignIn("ben", "passwort")
        Assert.That(Ben.ListView_Mails.Items(0).Text & " " & Ben.ListView_Mails.Items(0).ImageKey, [Is].EqualTo("anna On"))
        Ben.ListView_Mails.Items(0).Selected = True
        ' The site HTML-encodes the stored text, so "&" comes back as "&amp;" while the brackets
        ' and URL are unchanged.
        WaitUntil(Function() Ben.WebBrowser_ActiveMail.DocumentText.Contains("Hallo [b]Ben[/b] &amp; [url=http://a.example]mehr[/url]"))
    End Sub

    <Test> Public Sub FormatButtons_WrapTheSelection_OrInsertAnEmptyPair_AndTheLinkPanelInserts()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        'Only the selected word is wrapped, not the same word elsewhere in the text.
        For Each Button_Tag As String() In {New String() {"btn_M_Fett_Click", "b"}, New String() {"btn_M_Unterstrichen_Click", "u"}, New String() {"btn_M_Kursiv_Click", "i"}, New String() {"btn_M_Zitat_Click", "quote"}, New String() {"btn_M_List_Click", "list"}, New String() {"btn_M_Center_Click", "center"}}
            ' The text is reset on each pass so that every button sees the same input.
            Main.tb_Nachricht.Text = "Hallo Welt, Welt"
            ' Index 12 with length 4 covers the second "Welt": "Hallo " takes 0-5, the first
            ' "Welt" 6-9, ", " 10-11.
            Main.tb_Nachricht.Select(12, 4)
            Click(Main, Button_Tag(0))
            Assert.That(Main.tb_Nachricht.Text, [Is].EqualTo("Hallo Welt, [" & Button_Tag(1) & "]Welt[/" & Button_Tag(1) & "]"), Button_Tag(0))
        Next
        ' The text is still what the last button (center) left; an empty selection at 0 should
        ' insert an empty pair there.
        Main.tb_Nachricht.Select(0, 0)
        Click(Main, "btn_M_Kursiv_Click")
        Assert.That(Main.tb_Nachricht.Text, [Is].EqualTo("[i][/i]Hallo Welt, [center]Welt[/center]"))
        Main.tb_Nachricht.Text = "Hallo "
        ' The caret goes to index 6, the end of "Hallo ", so the image tag is appended.
        Main.tb_Nachricht.Select(6, 0)
        Click(Main, "btn_M_Bild_Click")
        Main.tb_M_Addresse.Text = "http://a.example/b.png"
        Click(Main, "btn_M_Insert_Click")
        Assert.That(Main.tb_Nachricht.Text, [Is].EqualTo("Hallo [img]http://a.example/b.png[/img]"))
        Assert.That(Main.Panel_Link.Visible, [Is].False)
    End Sub

    <Test> Public Sub MailContextMenu_MarksTheMail_AndWritesToItsSender()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        Assert.That(Main.ListView_Mails.ContextMenuStrip, [Is].SameAs(Main.ContextMenuStrip_Mail))
        ' Items(1) is clara's mail, matching the ben-then-clara order that
        ' SignIn_FillsTheHomePanelAndTheMailList expects, so Antworten should fill in clara.
        Main.ListView_Mails.Items(1).Focused = True
        Main.UngelesenToolStripMenuItem.PerformClick()
        Assert.That(Main.ListView_Mails.Items(1).ImageKey, [Is].EqualTo("On"))
        Main.GelesenToolStripMenuItem.PerformClick()
        Assert.That(Main.ListView_Mails.Items(1).ImageKey, [Is].EqualTo("Grey"))
        Main.AntwortenToolStripMenuItem.PerformClick()
        Assert.That(Main.cb_Empfänger.Text, [Is].EqualTo("clara"))
    End Sub

End Class
