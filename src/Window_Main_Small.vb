<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Window_Main_Small
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base class disposes the form's own window resources even
        ' if disposing the component container throws.
        Try
            ' Other components are released only when disposing is True, which is the call from
            ' Dispose(). On the finalizer path they are skipped, because the objects they refer to
            ' may already have been finalized.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls are declared WithEvents so that any event handler marked with Handles on one of
    ''' these fields is attached or detached automatically whenever the field is assigned. Replacing
    ''' a control object therefore moves its handlers with it.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_Ansicht As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cb_TopMost As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Autotoggle As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Deckkraft_Minimiert As System.Windows.Forms.TrackBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Deckkraft_Inaktiv As System.Windows.Forms.TrackBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Deckkraft_Aktiv As System.Windows.Forms.TrackBar
    Friend WithEvents TabPage_Benachrichtigung As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Refresh As System.Windows.Forms.TrackBar
    Friend WithEvents cb_Autorefresh As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cb_msgbox As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Notification As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Sound As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage_News As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser_News As System.Windows.Forms.WebBrowser
    Friend WithEvents btn_Save As System.Windows.Forms.Button
    ''' <summary>
    ''' The two image lists and the tooltip are components rather than child controls. They are tied
    ''' to the form's lifetime through the components container that Dispose releases.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolTip_Mail As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Three separate WinForms timers are declared. All of them raise Tick on the UI thread, so
    ''' their handlers can touch these controls directly without marshalling.
    ''' </summary>
    Friend WithEvents Timer_Refresh As System.Windows.Forms.Timer
    Friend WithEvents Timer_RefreshMailbox As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip_Mail As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AntwortenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LesenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MarkierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GelesenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UngelesenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer_WaitMail As System.Windows.Forms.Timer
    Friend WithEvents btn_Refresh As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Minimize As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Close As System.Windows.Forms.PictureBox
    Friend WithEvents btn_M_Bild As System.Windows.Forms.PictureBox
    Friend WithEvents btn_M_Link As System.Windows.Forms.PictureBox
    Friend WithEvents btn_M_Zitat As System.Windows.Forms.PictureBox
    Friend WithEvents btn_M_Unterstrichen As System.Windows.Forms.PictureBox
    Friend WithEvents btn_M_Kursiv As System.Windows.Forms.PictureBox
    Friend WithEvents btn_M_Fett As System.Windows.Forms.PictureBox
    Friend WithEvents btn_M_List As System.Windows.Forms.PictureBox
    Friend WithEvents btn_M_Center As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label_B_Mails As System.Windows.Forms.Label
    Friend WithEvents Label_B_Contacts As System.Windows.Forms.Label

    ''' <summary>
    ''' Class-level Dim declares a Private field. This and the fields below are visible only inside
    ''' this partial class, including its other partial files.
    ''' </summary>
    Dim RalrevioID As String = "ID-APPLICATION-MAILANYWHERE"
    ''' <summary>
    ''' These Point fields are structures, so before assignment they hold (0,0) rather than Nothing.
    ''' </summary>
    Dim CursorInForm As System.Drawing.Point
    Dim Position_New As System.Drawing.Point
    Dim Mausposition_Old As Point
    Dim Mausposition_New As Point
    Dim AllowMove As Boolean
    Dim AllowToggle As Boolean
    ''' <summary>
    ''' At start, a connection is assumed to be available while the user counts as not logged in.
    ''' Code that checks these flags sees that combination until something changes them.
    ''' </summary>
    Dim ConnectionAvailable As Boolean = True
    Dim LogedIn As Boolean = False
    Dim ToggleIn As Boolean = True
    Dim WaitFor As String

    ''' <summary>
    ''' Username and Password are ordinary String fields. They are Nothing until assigned.
    ''' </summary>
    Dim Username As String
    Dim Password As String
    ''' <summary>
    ''' These addresses use plain http. The user and contacts URLs contain the literal segment
    ''' BENUTZERNAME, so code that reads them unchanged gets that text, not the signed-in name.
    ''' </summary>
    Dim URL_Mailbox As String = "http://m.jappy.de/mailbox"
    Dim URL_User As String = "http://m.jappy.de/user/BENUTZERNAME"
    Dim URL_Contacts As String = "http://m.jappy.de/user/BENUTZERNAME/friends"
    ''' <summary>
    ''' This address points to a different host from the other three URLs.
    ''' </summary>
    Dim URL_CheckUser As String = "http://userpages.example/html/trayuser.html"
    Dim Source_Login_New As String
    Dim Source_Main_New As String
    Dim Source_Remove As String

    Dim Path_Contacts As String
    Dim Path_Mails As String
    Dim Contact_Cur As String
    Dim Mail_Cur As String
    Dim Line_Cur As String
    Dim UnreadMessages As String
    Dim Selected_Cur As String

    ''' <summary>
    ''' The recipient, subject and message fields hold message text as separate strings. Each is
    ''' Nothing until set.
    ''' </summary>
    Dim Empfänger As String
    Dim Betreff As String
    Dim Nachricht As String

    Dim Insert As String
    Dim Start As String

    Dim User_Online As String
    Dim User_PicUrl As String
    Dim User_Friends As String
    Dim User_Grade As String

    Dim Mail_ID As String
    Dim Mail_Username As String
    Dim Mail_Message As String
    Dim Mail_Time As String

    ''' <summary>
    ''' Counter has no initializer, so it starts at 0 like any Integer field.
    ''' </summary>
    Dim Counter As Integer
    ''' <summary>
    ''' RefreshDelay_Cur starts at 0 and RefreshDelay_Max at 60. The code shown here gives no unit
    ''' for either value.
    ''' </summary>
    Dim RefreshDelay_Cur As Integer = 0
    Dim RefreshDelay_Max As Integer = 60
    ''' <summary>
    ''' MinutesAfk is a Long, unlike the Integer counters around it, so it can hold values beyond
    ''' Integer's range.
    ''' </summary>
    Dim MinutesAfk As Long
    ''' <summary>
    ''' Refreshed starts at 600 rather than 0.
    ''' </summary>
    Dim Refreshed As Integer = 600
    Dim OnlineSince As Integer

    ''' <summary>
    ''' Field initializers such as the URLs and the flags run before the constructor body in VB.
    ''' They are already set when InitializeComponent runs, so any handler it triggers during setup
    ''' sees those defaults.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
