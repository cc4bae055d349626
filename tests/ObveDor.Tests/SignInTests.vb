Imports NUnit.Framework

<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class SignInTests
    Inherits Harness

    <Test> Public Sub LoginWindow_OpensTheMainWindowForAName_NotForAnEmptyOne()
        Dim Login As New Window_Login()
        Login.Show()
        ' An empty name must raise a single message box and open no main window.
        Login.btn_Login.PerformClick()
        WaitUntil(Function() Dialogs.Count = 1)
        Assert.That(Application.OpenForms.OfType(Of Window_Main_Small)().Any(), [Is].False)
        Login.tb_Username.Text = "anna"
        Login.tb_Password.Text = "geheim"
        Login.btn_Login.PerformClick()
        ' PerformClick runs synchronously, so the main window is already open and the login window
        ' disposed when it returns.
        Assert.That(Application.OpenForms.OfType(Of Window_Main_Small)().Any(), [Is].True)
        Assert.That(Login.IsDisposed, [Is].True)
        Assert.That(Global.ObveDor.My.MySettings.Default.Username, [Is].EqualTo("anna"))
    End Sub

    <Test> Public Sub SignIn_FillsTheHomePanelAndTheMailList()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        Assert.That(Main.Size, [Is].EqualTo(New Size(200, 300)))
        Assert.That(Main.Panel_Home.Visible And Not Main.Panel_Mailbox.Visible, [Is].True)
        Assert.That(Main.Label_Username.Text, [Is].EqualTo("anna"))
        Assert.That(Main.Label_Rang.Text, [Is].EqualTo("Rang: Stammgast"))
        ' The friend count is read from the number the site puts on the user page.
        Assert.That(Main.Label_Friends.Text, [Is].EqualTo("Freunde: 3"))
        Assert.That(Main.Label_Online.Text, [Is].EqualTo("Online: seit 10:15"))
        Assert.That(Main.Img_Userpicture.Image, [Is].Not.Null)
        ' The two labels are joined, so "11" means 1 unread and a badge of 1.
        Assert.That(Main.Label_UnreadMails.Text & Main.Label_B_Mails.Text, [Is].EqualTo("11"))
        ' The site lists mail newest first, so 15.12.2026 18:05 from ben comes ahead of 14.12.2026
        ' 09:30 from clara.
        Assert.That(Main.Label_LetzterAbsender.Text & " " & Main.Label_LetzterEmpfang.Text, [Is].EqualTo("ben 15.12.2026 18:05"))
        Assert.That(Main.img_Loading.Visible, [Is].False)
        Dim Shown = Main.ListView_Mails.Items.Cast(Of ListViewItem)().Select(Function(i) i.Name & " " & i.Text & " " & i.SubItems(1).Text & " " & i.ImageKey)
        ' The list order is the site's descending order by time.
        Assert.That(Shown, [Is].EqualTo({"a1b2c3d4 ben 15.12.2026 18:05 On", "e5f6a7b8 clara 14.12.2026 09:30 Off"}))
    End Sub

    <Test> Public Sub AnEmptyMailbox_StillFinishesTheSignIn()
        Dim Main As Window_Main_Small = SignIn("emil", "emil1")
        ' With no mail, both counts are 0 and the last sender is shown as "n.a.".
        Assert.That(Main.ListView_Mails.Items.Count & " " & Main.Label_B_Mails.Text & " " & Main.Label_LetzterAbsender.Text, [Is].EqualTo("0 0 n.a."))
    End Sub

    <Test> Public Sub WrongPassword_BringsTheLoginWindowBack()
        ' The site answers a wrong password with 200 and its signed-out page, not an error status,
        ' yet the window must still notice the failure.
        Dim Main As Window_Main_Small = SignIn("anna", "falsch")
        Assert.That(Dialogs.Count, [Is].EqualTo(1))
        Assert.That(Main.IsDisposed, [Is].True)
        Assert.That(Application.OpenForms.OfType(Of Window_Login)().Any(), [Is].True)
    End Sub

    <Test> Public Sub Logout_TurnsAutologinOffAndShowsTheLoginWindow()
        ' Autologin is turned on first so the test can show that logging out turns it off.
        Global.ObveDor.My.MySettings.Default.Autologin = True
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        Click(Main, "btn_Logout_Click")
        Assert.That(Global.ObveDor.My.MySettings.Default.Autologin, [Is].False)
        Assert.That(Main.IsDisposed, [Is].True)
        Assert.That(Application.OpenForms.OfType(Of Window_Login)().Any(), [Is].True)
    End Sub

End Class
