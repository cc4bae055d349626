Imports NUnit.Framework

<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class RefreshTests
    Inherits Harness

    <Test> Public Sub Contacts_FillTheListsTheBadgeAndEachFilter_AndPickingOneWritesToThem()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        Assert.That(Main.Label_B_Contacts.Text, [Is].EqualTo("1"))
        Assert.That(Main.cb_Empfänger.Items.Contains("dirk"), [Is].True)
        Click(Main, "btn_M_AddContact_Click")
        Assert.That(Main.Panel_Contacts.Visible, [Is].True)
        ' The expected strings are sorted because the shown items are compared through OrderBy; On
        ' and Off follow the friend's online state, and the gender filters follow the gender the
        ' site reports.
        For Each Filter As String() In {New String() {"Kontakte: Online", "ben On"}, New String() {"Kontakte: Offline", "clara Off,dirk Off"}, New String() {"Kontakte: Männlich", "ben On,dirk Off"}, New String() {"Kontakte: Weiblich", "clara Off"}, New String() {"Kontakte: Alle", "ben On,clara Off,dirk Off"}}
            Main.ComboBox_Kontakte.SelectedItem = Filter(0)
            Dim Shown = Main.ListView_Contacts.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & " " & i.ImageKey).OrderBy(Function(t) t)
            Assert.That(String.Join(",", Shown), [Is].EqualTo(Filter(1)), Filter(0))
        Next
        ' After the last filter, "Alle", this item is expected to be dirk.
        Main.ListView_Contacts.Items(2).Selected = True
        Assert.That(Main.cb_Empfänger.Text, [Is].EqualTo("dirk"))
        Assert.That(Main.Panel_NewMail.Visible, [Is].True)
    End Sub

    <Test> Public Sub ANewMail_ShowsAfterTheRefreshButton_WithAMessageBox()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        ' The mail is added at the site from a separate session, so the window can learn of it
        ' only through a refresh.
        SendAs("ben", "passwort", "anna", "Neu!")
        Click(Main, "btn_Refresh_Click")
        ' Anna's one unread mail plus the new one gives 2.
        WaitUntil(Function() Main.Label_B_Mails.Text = "2")
        ' The two mails from sign-in plus the new one.
        Assert.That(Main.ListView_Mails.Items.Count, [Is].EqualTo(3))
        Assert.That(Dialogs, [Is].EqualTo({"Neue Nachricht"}))
    End Sub

    <Test> Public Sub ANewMail_IsToldAfterAMailWasRead_AndARefreshWithoutOneTellsNothing()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        Click(Main, "btn_Mail_Click")
        ' Reading a1b2c3d4 marks it read at the site, so after the new mail arrives the badge
        ' counts only that one.
        Main.ListView_Mails.Items("a1b2c3d4").Selected = True
        WaitUntil(Function() Main.WebBrowser_ActiveMail.DocumentText.Contains("kommst du morgen?"))
        SendAs("ben", "passwort", "anna", "Neu!")
        Click(Main, "btn_Refresh_Click")
        WaitUntil(Function() Main.ListView_Mails.Items.Count = 3)
        Assert.That(Main.Label_B_Mails.Text & " " & String.Join(",", Dialogs), [Is].EqualTo("1 Neue Nachricht"))
        ' Clearing the label lets the wait below detect when the second refresh has finished; with
        ' no new mail, that refresh must add no dialog.
        Main.Label_LastRefresh.Text = ""
        Click(Main, "btn_Refresh_Click")
        WaitUntil(Function() Main.Label_LastRefresh.Text <> "")
        Assert.That(Dialogs, [Is].EqualTo({"Neue Nachricht"}))
    End Sub

    <Test> Public Sub TheRefreshTimer_ReadsTheMailboxAtItsDelay_WithoutAMessageBoxWhenThatIsOff()
        ' These are set after SetUp's Reset but before SignIn, so the window is created with them.
        Global.ObveDor.My.MySettings.Default.Autorefresh = True
        Global.ObveDor.My.MySettings.Default.MsgBox = False
        Global.ObveDor.My.MySettings.Default.Refreshrate = 9
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        SendAs("clara", "clara1", "anna", "Hallo")
        ' With Refreshrate 9 the test expects a maximum delay of 120.
        Assert.That(Field(Main, "RefreshDelay_Max").GetValue(Main), [Is].EqualTo(120))
        ' With the counter two below the maximum, the first tick must leave the badge at 1, and
        ' only the second tick starts a refresh.
        Field(Main, "RefreshDelay_Cur").SetValue(Main, 118)
        Click(Main, "Timer_RefreshMailbox_Tick")
        Assert.That(Main.Label_B_Mails.Text, [Is].EqualTo("1"))
        Click(Main, "Timer_RefreshMailbox_Tick")
        WaitUntil(Function() Main.Label_B_Mails.Text = "2")
        ' MsgBox is off, so the refresh that found the new mail shows no message box.
        Assert.That(Dialogs, [Is].Empty)
    End Sub

    <Test> Public Sub TheActivityBar_LogsOutWhenEmpty()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        ' With the field set to 2, one tick leaves the bar at 1 and the next one signs the user
        ' out.
        Field(Main, "Refreshed").SetValue(Main, 2)
        Click(Main, "Timer_Refresh_Tick")
        Assert.That(Main.Progressbar_RefreshToolbar.Value, [Is].EqualTo(1))
        Click(Main, "Timer_Refresh_Tick")
        Assert.That(Main.IsDisposed, [Is].True)
        Assert.That(Application.OpenForms.OfType(Of Window_Login)().Any(), [Is].True)
    End Sub

End Class
