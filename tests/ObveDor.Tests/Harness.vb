Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Windows.Forms
Imports NUnit.Framework

'Starts the site stand-in afresh for each test (it keeps sent and read mails in memory), drives the
'program's message loop, answers its message boxes, and calls the window's private handlers.
Public MustInherit Class Harness

    ''' <summary>
    ''' The site process for the current test; its standard output is redirected so StartSite can
    ''' read the line that says it is listening, and StopSite kills it.
    ''' </summary>
    Private Site As Process
    ''' <summary>
    ''' Captions of the modal forms DialogCloser has closed, in closing order; cleared at each SetUp
    ''' so a test compares only its own message boxes.
    ''' </summary>
    Protected ReadOnly Dialogs As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer raises Tick through the message loop of this STA test thread, so it
    ''' only fires while something pumps messages, such as a modal dialog's own loop or WaitUntil's
    ''' DoEvents.
    ''' </summary>
    Private WithEvents DialogCloser As New Timer With {.Interval = 100}

    <SetUp> Public Sub StartSite()
        ' The port comes from http_proxy, so the site listens exactly where the program's HTTP
        ' traffic is sent; with the variable unset, New Uri(Nothing) throws and setup fails.
        Dim Port As Integer = New Uri(Environment.GetEnvironmentVariable("http_proxy")).Port
        ' The data file is found five folders above the test binaries' folder, so the build output
        ' has to keep that depth.
        Dim Data As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/site/site.txt"))
        ' Arguments follow the site's DATAFILE PORT order; both paths are quoted so spaces in them
        ' survive.
        Site = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "site.exe") & """ """ & Data & """ " & Port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' ReadLine waits for a whole line, so the 20 second deadline is only checked between lines
        ' the site prints.
        WaitUntil(Function() Site.StandardOutput.ReadLine().Contains("listening"))
        ' Settings go back to defaults before each test, so values a test sets before SignIn
        ' (Autorefresh, Autologin) never leak into the next one.
        Global.ObveDor.My.MySettings.Default.Reset()
        Dialogs.Clear()
        DialogCloser.Start()
    End Sub

    <TearDown> Public Sub StopSite()
        ' Stopping the timer first keeps a tick from running while the forms below are being
        ' disposed.
        DialogCloser.Stop()
        ' The list is copied first because disposing a form removes it from OpenForms, which would
        ' break enumeration.
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Open.Dispose()
        Next
        ' Waiting for the exit frees the port before the next SetUp starts a new site on it.
        Site.Kill()
        Site.WaitForExit()
    End Sub

    'A message box is a modal form: note its caption and close it.
    Private Sub DialogCloser_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles DialogCloser.Tick
        ' Copied for the same reason as in StopSite, since Close removes the form from OpenForms.
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' Only modal forms are closed, so the main and login windows stay open for the test to
            ' inspect.
            If Open.Modal Then
                Dialogs.Add(Open.Text)
                Open.Close()
            End If
        Next
    End Sub

    Protected Shared Sub WaitUntil(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Integer = 20)
        Dim Deadline As Date = Now.AddSeconds(Seconds)
        Do Until Condition()
            ' Assert.Fail throws, which ends both the loop and the test.
            If Now > Deadline Then Assert.Fail("timed out")
            ' DoEvents lets the program's queued UI work and the DialogCloser ticks run on this
            ' same thread; the 20 ms sleep spaces out the checks.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    'Signs in through the program: the main window as the login window opens it.
    Protected Function SignIn(ByVal Name As String, ByVal Password As String) As Window_Main_Small
        ' The credentials are written to the settings before the window is created, because the
        ' settings are how this helper hands them over.
        Global.ObveDor.My.MySettings.Default.Username = Name
        Global.ObveDor.My.MySettings.Default.Password = Password
        Dim Main As New Window_Main_Small()
        Main.Show()
        ' Returns once the status reads "Aktiv" or the window has closed itself, as it does on a
        ' failed sign-in; otherwise the test times out after 20 seconds.
        WaitUntil(Function() Main.IsDisposed OrElse Main.Label_Status.Text = "Aktiv")
        Return Main
    End Function

    Protected Shared Function Run(ByVal Target As Object, ByVal Name As String, ParamArray Args As Object()) As Object
        ' Invokes a private instance method by name; an unknown name makes GetMethod return
        ' Nothing and the call throw, and an overloaded name throws AmbiguousMatchException.
        Return Target.GetType().GetMethod(Name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, Args)
    End Function

    Protected Shared Sub Click(ByVal Target As Object, ByVal Handler As String)
        ' Calls an event handler directly with the target as sender, so the control's Enabled or
        ' Visible state plays no part.
        Run(Target, Handler, Target, EventArgs.Empty)
    End Sub

    Protected Shared Function Field(ByVal Target As Object, ByVal Name As String) As FieldInfo
        ' Gives the FieldInfo of a private instance field, which tests use with GetValue and
        ' SetValue.
        Return Target.GetType().GetField(Name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    'Another session of the site: signs in and sends a mail, as another user's browser would.
    Protected Shared Sub SendAs(ByVal Name As String, ByVal Password As String, ByVal Recipient As String, ByVal Text As String)
        ' One container serves both requests, so the session cookie that the login step sets with
        ' Path=/ goes out with the send step.
        Dim Cookies As New CookieContainer()
        ' Only the text is escaped; name, password and recipient go in raw, and the site
        ' URL-decodes every value it reads. The site reads no subject field.
        For Each Step_Cur As String() In {New String() {"login", "username=" & Name & "&password=" & Password}, New String() {"mailbox/send", "to=" & Recipient & "&subject=x&text=" & Uri.EscapeDataString(Text)}}
            ' The full host address is used because the site also accepts proxied requests that
            ' carry the whole address.
            Dim Request As HttpWebRequest = CType(WebRequest.Create("http://m.jappy.de/" & Step_Cur(0)), HttpWebRequest)
            Request.CookieContainer = Cookies
            Request.Method = "POST"
            Request.ContentType = "application/x-www-form-urlencoded"
            Using Writer As New StreamWriter(Request.GetRequestStream())
                Writer.Write(Step_Cur(1))
            End Using
            ' Failures pass silently here, because the site answers 200 to both a failed login and
            ' an unknown recipient, so GetResponse throws no WebException.
            Request.GetResponse().Close()
        Next
    End Sub

End Class
