Imports NUnit.Framework

''' <summary>
''' WinForms windows and the WebBrowser control need a single-threaded apartment, so every test in
''' this fixture runs on an STA thread.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class WindowTests
    Inherits Harness

    <Test> Public Sub Settings_SavedByTheButton_ComeBackInANewWindow()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        Click(Main, "btn_Settings_Click")
        Main.cb_Sound.Checked = True
        Main.TrackBar_Deckkraft_Inaktiv.Value = 3
        Main.TrackBar_Refresh.Value = 9
        Main.btn_Save.PerformClick()
        Main.Close()
        ' Reload rereads the persisted settings, so the second window proves the values were
        ' actually saved and not just held in memory.
        Global.ObveDor.My.MySettings.Default.Reload()
        Dim Second As New Window_Main_Small()
        Second.Show()
        Assert.That(Second.cb_Sound.Checked And Second.TrackBar_Deckkraft_Inaktiv.Value = 3 And Second.TrackBar_Refresh.Value = 9, [Is].True)
        Assert.That(Field(Second, "RefreshDelay_Max").GetValue(Second), [Is].EqualTo(120))
    End Sub

    <Test> Public Sub Opacity_FollowsActiveInactiveAndCollapsed_AndAutoCollapseOnlyWhenOn()
        ' The assertions below expect each setting divided by ten: 9 gives 0.9 when active, 4
        ' gives 0.4 when inactive and 2 gives 0.2 when collapsed.
        Global.ObveDor.My.MySettings.Default.Dekkraft_A = 9
        Global.ObveDor.My.MySettings.Default.Dekkraft_I = 4
        Global.ObveDor.My.MySettings.Default.Dekkraft_M = 2
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        Click(Main, "Window_Main_Small_Deactivate")
        Assert.That(Main.Opacity, [Is].EqualTo(0.4).Within(0.01))
        ' AutoToggle is only set True further down, so until then deactivating must dim the window
        ' but keep its 200 by 300 size.
        Assert.That(Main.Size, [Is].EqualTo(New Size(200, 300)))
        Click(Main, "Window_Main_Small_Activated")
        Assert.That(Main.Opacity, [Is].EqualTo(0.9).Within(0.01))
        Click(Main, "btn_Toggle_Click")
        Assert.That(Main.Size = Main.MinimumSize And Math.Abs(Main.Opacity - 0.2) < 0.01, [Is].True)
        ' A second toggle must restore both the full size and the active opacity.
        Click(Main, "btn_Toggle_Click")
        Assert.That(Main.Size = New Size(200, 300) And Math.Abs(Main.Opacity - 0.9) < 0.01, [Is].True)
        Global.ObveDor.My.MySettings.Default.AutoToggle = True
        Click(Main, "Window_Main_Small_Deactivate")
        Assert.That(Main.Size, [Is].EqualTo(Main.MinimumSize))
    End Sub

    <Test> Public Sub PanelButtonsShowOnlyTheirPanel_MinimizeCollapses_CloseEndsTheWindow()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        Dim Panels As Panel() = {Main.Panel_Home, Main.Panel_Mailbox, Main.Panel_NewMail, Main.Panel_Contacts, Main.Panel_Settings}
        ' Each pair holds a handler name and the one panel it is expected to leave visible.
        For Each Button_Panel As Object() In {New Object() {"btn_Mail_Click", Main.Panel_Mailbox}, New Object() {"btn_Contacts_Click", Main.Panel_Contacts}, New Object() {"btn_Home_Click", Main.Panel_Home}}
            Click(Main, CStr(Button_Panel(0)))
            ' Comparing the sequence of visible panels with a one-element array requires exactly
            ' one visible panel, and the handler name labels any failure.
            Assert.That(Panels.Where(Function(p) p.Visible), [Is].EqualTo({Button_Panel(1)}), CStr(Button_Panel(0)))
        Next
        Click(Main, "btn_Minimize_Click")
        Assert.That(Main.Size, [Is].EqualTo(Main.MinimumSize))
        ' The file at Path_Mails must exist while the window is open and be gone once the close
        ' handler runs.
        Dim Work_File As String = CStr(Field(Main, "Path_Mails").GetValue(Main))
        Assert.That(IO.File.Exists(Work_File), [Is].True)
        Click(Main, "btn_Close_Click")
        Assert.That(Main.IsDisposed And Not IO.File.Exists(Work_File), [Is].True)
    End Sub

    <Test> Public Sub TheNewsTab_ShowsTheNewsPage()
        Dim Main As Window_Main_Small = SignIn("anna", "geheim")
        ' The news page text arrives after navigation, so the check goes through WaitUntil instead
        ' of a single immediate assertion.
        WaitUntil(Function() Main.WebBrowser_News.DocumentText.Contains("Mails schreiben mit BBCode"))
    End Sub

End Class
