' STAND-IN: a plain browser engine for Mono's WinForms WebBrowser, not a real one. Mono loads it by the
' assembly name mono-webkit when MONO_BROWSER_ENGINE=webkit. It fetches pages over HTTP (honouring
' http_proxy), shares one cookie jar between all browsers, submits a page's form when a program clicks an
' element in it, and shows a page's text without its tags. It runs no script and renders no HTML.
Imports System.Net
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Text.RegularExpressions
Imports System.Threading
Imports System.Windows.Forms
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit

'The class that Mono creates. IWebBrowser has an event whose handler returns a value, which Visual Basic
'cannot declare; so creating this class gives a proxy that answers for IWebBrowser and hands each call to
'the Engine below by its name (events: by their add_ and remove_ calls).
<EngineProxy()> _
Public Class WebBrowser
    Inherits ContextBoundObject
End Class

<AttributeUsage(AttributeTargets.Class)> _
Public Class EngineProxyAttribute
    Inherits ProxyAttribute

    Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
        Return CType(New EngineProxy(serverType).GetTransparentProxy(), MarshalByRefObject)
    End Function
End Class

Public Class EngineProxy
    Inherits RealProxy
    Implements IRemotingTypeInfo

    Private ReadOnly Engine_Cur As New Engine()

    Public Sub New(ByVal serverType As Type)
        MyBase.New(serverType)
    End Sub

    Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return fromType.IsAssignableFrom(GetType(WebBrowser)) OrElse fromType Is GetType(IWebBrowser)
    End Function

    Public Property TypeName() As String Implements IRemotingTypeInfo.TypeName
        Get
            Return GetType(WebBrowser).FullName
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
        Dim Call_Cur As IMethodCallMessage = CType(msg, IMethodCallMessage)
        Try
            Dim Result As Object = Nothing
            If TypeOf msg Is Activation.IConstructionCallMessage Then
                Return Services.EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, Activation.IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            ElseIf Call_Cur.MethodName.StartsWith("add_") Then
                Engine_Cur.Handlers(Call_Cur.MethodName.Substring(4)) = [Delegate].Combine(Engine_Cur.Handler(Call_Cur.MethodName.Substring(4)), CType(Call_Cur.Args(0), [Delegate]))
            ElseIf Call_Cur.MethodName.StartsWith("remove_") Then
                Engine_Cur.Handlers(Call_Cur.MethodName.Substring(7)) = [Delegate].Remove(Engine_Cur.Handler(Call_Cur.MethodName.Substring(7)), CType(Call_Cur.Args(0), [Delegate]))
            Else
                Dim Target As MethodInfo = GetType(Engine).GetMethod(Call_Cur.MethodName, CType(Call_Cur.MethodSignature, Type()))
                If Target Is Nothing Then Throw New NotSupportedException("IWebBrowser." & Call_Cur.MethodName)
                Engine_Cur.Proxy = GetTransparentProxy()
                Result = Target.Invoke(Engine_Cur, Call_Cur.Args)
            End If
            Return New ReturnMessage(Result, Nothing, 0, Call_Cur.LogicalCallContext, Call_Cur)
        Catch ex As TargetInvocationException
            Return New ReturnMessage(ex.InnerException, Call_Cur)
        Catch ex As Exception
            Return New ReturnMessage(ex, Call_Cur)
        End Try
    End Function
End Class

'The browser itself: IWebBrowser's members that the control reaches, and its navigation.
Public Class Engine
    Implements INavigation

    Friend ReadOnly Handlers As New Dictionary(Of String, [Delegate])
    Friend Proxy As Object

    Private Shared ReadOnly Cookies As New CookieContainer()
    Private Context As SynchronizationContext
    Private View As Label
    Private Page_Cur As Page

    Friend Function Handler(ByVal name As String) As [Delegate]
        Dim Found As [Delegate] = Nothing
        Handlers.TryGetValue(name, Found)
        Return Found
    End Function

    Private Sub Raise(ByVal name As String, ByVal e As EventArgs)
        If Handler(name) IsNot Nothing Then Handler(name).DynamicInvoke(Proxy, e)
    End Sub

    Public Sub New()
        Page_Cur = New Page(Me, "about:blank", "")
    End Sub

    Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean
        Context = If(SynchronizationContext.Current, New WindowsFormsSynchronizationContext())
        View = New Label With {.Dock = DockStyle.Fill, .AutoSize = False, .BackColor = Drawing.Color.White}
        Control.FromHandle(handle).Controls.Add(View)
        AddHandler Control.FromHandle(handle).VisibleChanged, AddressOf Host_VisibleChanged
        Return True
    End Function

    'Mono makes the control's window before it has a parent and leaves one that is hidden then under its parking
    'window; taking it out of its parent and putting it back at the same place, the first time it shows, moves it in.
    Private Sub Host_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim Host As Control = CType(sender, Control)
        If Not Host.Visible OrElse Host.Parent Is Nothing OrElse Not Host.Parent.IsHandleCreated Then Return
        RemoveHandler Host.VisibleChanged, AddressOf Host_VisibleChanged
        Dim Parent As Control = Host.Parent, Index As Integer = Parent.Controls.GetChildIndex(Host)
        Parent.Controls.Remove(Host)
        Parent.Controls.Add(Host)
        Parent.Controls.SetChildIndex(Host, Index)
    End Sub

    Public ReadOnly Property Initialized() As Boolean
        Get
            Return View IsNot Nothing
        End Get
    End Property

    Public ReadOnly Property Document() As IDocument
        Get
            Return Page_Cur
        End Get
    End Property

    Public ReadOnly Property Navigation() As INavigation
        Get
            Return Me
        End Get
    End Property

    Public Sub Render(ByVal html As String)
        Show_Text("about:blank", html)
    End Sub

    ''' <summary>
    ''' The content type is ignored: the text is always treated as HTML and shown with its tags
    ''' stripped.
    ''' </summary>
    Public Sub Render(ByVal html As String, ByVal uri As String, ByVal contentType As String)
        Show_Text(uri, html)
    End Sub

    ''' <summary>
    ''' The page is fetched with a plain HTTP request and only its text is shown, with tags
    ''' stripped. A real browser engine renders the HTML and runs its scripts.
    ''' </summary>
    Public Sub Go(ByVal url As String) Implements INavigation.Go
        Fetch(url, "GET", Nothing)
    End Sub

    ''' <summary>
    ''' The load flags are ignored, so this loads exactly as Go(url) does.
    ''' </summary>
    Public Sub Go(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
        Fetch(url, "GET", Nothing)
    End Sub

    'Text given by the program: the page is replaced at once, its load completes after the caller returns.
    Friend Sub Show_Text(ByVal url As String, ByVal html As String)
        Page_Cur = New Page(Me, url, html)
        Context.Post(Sub(state) Complete(url), Nothing)
    End Sub

    'A request: sent after the caller returns, its answer (or an error page) becomes the document.
    Friend Sub Fetch(ByVal url As String, ByVal method As String, ByVal body As String)
        Context.Post(Sub(state)
                         Raise("LoadStarted", New LoadStartedEventArgs(url, ""))
                         Page_Cur = New Page(Me, url, Download(url, method, body))
                         Complete(url)
                     End Sub, Nothing)
    End Sub

    Private Shared Function Download(ByVal url As String, ByVal method As String, ByVal body As String) As String
        Try
            Dim Request As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
            Request.CookieContainer = Cookies
            Request.Method = method
            Request.Timeout = 15000
            If body IsNot Nothing Then
                Request.ContentType = "application/x-www-form-urlencoded"
                Dim Data As Byte() = Text.Encoding.UTF8.GetBytes(body)
                Request.ContentLength = Data.Length
                Request.GetRequestStream().Write(Data, 0, Data.Length)
            End If
            Return Read(Request.GetResponse())
        Catch ex As WebException When ex.Response IsNot Nothing
            Return Read(ex.Response)
        Catch ex As Exception
            Return "<html><body>Seite nicht erreichbar: " & WebUtility.HtmlEncode(ex.Message) & "</body></html>"
        End Try
    End Function

    Private Shared Function Read(ByVal Response As WebResponse) As String
        ' The body is always decoded as UTF-8, whatever charset the server declares. A real engine
        ' honours the declared charset.
        Using Reader As New IO.StreamReader(Response.GetResponseStream(), Text.Encoding.UTF8)
            Return Reader.ReadToEnd()
        End Using
    End Function

    Private Sub Complete(ByVal url As String)
        ' Progress jumps straight to 100 of 100, together with the commit and finish events, after
        ' the whole page is in. A real engine also reports progress while the page is still
        ' loading.
        Dim Shown As String = Regex.Replace(Page_Cur.Html, "<br\s*/?>|</(p|div|li|h\d|tr)>", vbCrLf, RegexOptions.IgnoreCase)
        View.Text = WebUtility.HtmlDecode(Regex.Replace(Regex.Replace(Shown, "<(script|style)\b.*?</\1>", "", RegexOptions.Singleline Or RegexOptions.IgnoreCase), "<[^>]*>", ""))
        Raise("LoadCommited", New LoadCommitedEventArgs(url))
        Raise("ProgressChanged", New ProgressChangedEventArgs(100, 100))
        Raise("LoadFinished", New LoadFinishedEventArgs(url))
    End Sub

    'Reached by the control itself: nothing to do for a page without layout.
    Public Sub Resize(ByVal width As Integer, ByVal height As Integer)
    End Sub
    Public Sub Activate()
    End Sub
    Public Sub Deactivate()
    End Sub
    Public Sub FocusIn(ByVal focus As FocusOption)
    End Sub
    Public Sub FocusOut()
    End Sub
    Public Sub Shutdown()
    End Sub
    ''' <summary>
    ''' Stop does nothing here. A fetch already posted still runs and replaces the page.
    ''' </summary>
    Public Sub [Stop]() Implements INavigation.Stop
    End Sub
    ''' <summary>
    ''' Reload does nothing here, and the page is not fetched again. A real engine loads the current
    ''' page anew.
    ''' </summary>
    Public Sub Reload() Implements INavigation.Reload
    End Sub
    Public Sub Reload(ByVal [option] As ReloadOption) Implements INavigation.Reload
    End Sub

    'Not reached by the program: a plain engine has none of this.
    Public ReadOnly Property Navigation_CanGoBack() As Boolean Implements INavigation.CanGoBack
        Get
            ' CanGoBack and the other history members below throw NotSupportedException, since no
            ' history is kept. A real engine answers them from its session history.
            Throw New NotSupportedException("INavigation.CanGoBack")
        End Get
    End Property
    Public ReadOnly Property Navigation_CanGoForward() As Boolean Implements INavigation.CanGoForward
        Get
            Throw New NotSupportedException("INavigation.CanGoForward")
        End Get
    End Property
    Public ReadOnly Property Navigation_HistoryCount() As Integer Implements INavigation.HistoryCount
        Get
            Throw New NotSupportedException("INavigation.HistoryCount")
        End Get
    End Property
    Public Function Navigation_Back() As Boolean Implements INavigation.Back
        Throw New NotSupportedException("INavigation.Back")
    End Function
    Public Function Navigation_Forward() As Boolean Implements INavigation.Forward
        Throw New NotSupportedException("INavigation.Forward")
    End Function
    Public Sub Navigation_Go(ByVal index As Integer) Implements INavigation.Go
        Throw New NotSupportedException("INavigation.Go")
    End Sub
    Public Sub Navigation_Go(ByVal index As Integer, ByVal relative As Boolean) Implements INavigation.Go
        Throw New NotSupportedException("INavigation.Go")
    End Sub
    Public Sub Navigation_Home() Implements INavigation.Home
        Throw New NotSupportedException("INavigation.Home")
    End Sub
End Class

'The document and its elements: a page's text, and for an element the id it was asked by.
Friend Class Page
    Implements IDocument, IElement

    Friend ReadOnly Html As String
    Private ReadOnly Browser As Engine
    Private ReadOnly Address As String
    Private ReadOnly Doc As Page
    Private ReadOnly Id As String
    Private Clicked As Page

    Friend Sub New(ByVal browser As Engine, ByVal address As String, ByVal html As String, Optional ByVal doc As Page = Nothing, Optional ByVal id As String = Nothing)
        Me.Browser = browser
        Me.Address = address
        Me.Html = html
        Me.Doc = If(doc, Me)
        Me.Id = id
    End Sub

    Public ReadOnly Property DocumentElement() As IElement Implements IDocument.DocumentElement
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property Owner() As IDocument Implements INode.Owner
        Get
            Return Doc
        End Get
    End Property

    Public ReadOnly Property Url() As String Implements IDocument.Url
        Get
            Return Address
        End Get
    End Property

    Public Property OuterHTML() As String Implements IElement.OuterHTML
        Get
            ' The getter gives the whole page's HTML, even on an object returned by
            ' GetElementById, not just that element's markup.
            Return Html
        End Get
        Set(ByVal value As String)
            ' Setting it on any element replaces the whole page with the given text at
            ' about:blank. In a real DOM, setting outerHTML replaces only that element.
            Browser.Show_Text("about:blank", value)
        End Set
    End Property

    Public Function GetElementById(ByVal id As String) As IElement Implements IDocument.GetElementById
        ' Only an id written in double quotes in the raw HTML counts. Each call gives a new object
        ' that knows only its id, where a real DOM returns the same parsed element.
        If Not Regex.IsMatch(Html, "\bid\s*=\s*""" & Regex.Escape(id) & """") Then Return Nothing
        ' The element last asked for is remembered here, so a later InvokeScript acts on it
        ' whether or not that element came from this call chain.
        Clicked = New Page(Browser, Address, Html, Me, id)
        Return Clicked
    End Function

    'eval ('click()'): the element last asked for is clicked; a click submits the form that holds it.
    Public Function InvokeScript(ByVal script As String) As String Implements IDocument.InvokeScript
        ' No script is run. Any text containing click() submits the form that holds the remembered
        ' element, and anything else returns "" with no effect. A real engine evaluates the script
        ' and returns its result.
        If Not script.Contains("click()") OrElse Clicked Is Nothing Then Return ""
        For Each Form As Match In Regex.Matches(Html, "<form\b([^>]*)>(.*?)</form>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            Dim Inner As String = Form.Groups(2).Value
            If Not Regex.IsMatch(Inner, "\bid\s*=\s*""" & Regex.Escape(Clicked.Id) & """") Then Continue For
            Dim Fields As New List(Of String)
            ' Every input with a name is sent with its value attribute, even an unchecked box and
            ' every submit button. Select elements are left out. A browser sends only checked
            ' boxes, the clicked button and the selected options.
            For Each Input As Match In Regex.Matches(Inner, "<input\b([^>]*)>", RegexOptions.IgnoreCase)
                If Attribute(Input.Groups(1).Value, "name") <> "" Then Fields.Add(Encode(Attribute(Input.Groups(1).Value, "name"), Attribute(Input.Groups(1).Value, "value")))
            Next
            For Each Area As Match In Regex.Matches(Inner, "<textarea\b([^>]*)>(.*?)</textarea>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                Fields.Add(Encode(Attribute(Area.Groups(1).Value, "name"), WebUtility.HtmlDecode(Area.Groups(2).Value)))
            Next
            ' The action is used as written, not resolved against the page's address as a browser
            ' does. A form with method get, action "/s?x=1" and one field q=a leads to a GET of
            ' "/s?x=1&q=a".
            Dim Action As String = Attribute(Form.Groups(1).Value, "action")
            Dim Body As String = String.Join("&", Fields)
            ' Any method other than POST, or a missing method, is sent as GET.
            If Attribute(Form.Groups(1).Value, "method").ToUpperInvariant() = "POST" Then
                Browser.Fetch(Action, "POST", Body)
            Else
                Browser.Fetch(Action & If(Action.Contains("?"), "&", "?") & Body, "GET", Nothing)
            End If
            Exit For
        Next
        Return ""
    End Function

    Private Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
        Dim Found As Match = Regex.Match(tag, "\b" & name & "\s*=\s*""([^""]*)""", RegexOptions.IgnoreCase)
        Return WebUtility.HtmlDecode(Found.Groups(1).Value)
    End Function

    Private Shared Function Encode(ByVal name As String, ByVal value As String) As String
        Return Uri.EscapeDataString(name) & "=" & Uri.EscapeDataString(value)
    End Function

    Public Overrides Function GetHashCode() As Integer Implements IDocument.GetHashCode, IElement.GetHashCode, INode.GetHashCode
        Return MyBase.GetHashCode()
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean Implements INode.Equals
        Return MyBase.Equals(obj)
    End Function

    'Not reached by the program: a plain engine has none of this.
    Public ReadOnly Property Document_Active() As IElement Implements IDocument.Active
        Get
            ' This member and the other DOM members below throw NotSupportedException, where a
            ' real DOM returns values or performs the change.
            Throw New NotSupportedException("IDocument.Active")
        End Get
    End Property
    Public Property Document_ActiveLinkColor() As String Implements IDocument.ActiveLinkColor
        Get
            Throw New NotSupportedException("IDocument.ActiveLinkColor")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IDocument.ActiveLinkColor")
        End Set
    End Property
    Public ReadOnly Property Document_Anchors() As IElementCollection Implements IDocument.Anchors
        Get
            Throw New NotSupportedException("IDocument.Anchors")
        End Get
    End Property
    Public ReadOnly Property Document_Applets() As IElementCollection Implements IDocument.Applets
        Get
            Throw New NotSupportedException("IDocument.Applets")
        End Get
    End Property
    Public Property Document_BackColor() As String Implements IDocument.BackColor
        Get
            Throw New NotSupportedException("IDocument.BackColor")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IDocument.BackColor")
        End Set
    End Property
    Public Property Document_Background() As String Implements IDocument.Background
        Get
            Throw New NotSupportedException("IDocument.Background")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IDocument.Background")
        End Set
    End Property
    Public ReadOnly Property Document_Body() As IElement Implements IDocument.Body
        Get
            Throw New NotSupportedException("IDocument.Body")
        End Get
    End Property
    Public Property Document_Charset() As String Implements IDocument.Charset
        Get
            Throw New NotSupportedException("IDocument.Charset")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IDocument.Charset")
        End Set
    End Property
    Public Property Document_Cookie() As String Implements IDocument.Cookie
        Get
            Throw New NotSupportedException("IDocument.Cookie")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IDocument.Cookie")
        End Set
    End Property
    Public ReadOnly Property Document_DocType() As IDocumentType Implements IDocument.DocType
        Get
            Throw New NotSupportedException("IDocument.DocType")
        End Get
    End Property
    Public ReadOnly Property Document_Domain() As String Implements IDocument.Domain
        Get
            Throw New NotSupportedException("IDocument.Domain")
        End Get
    End Property
    Public Property Document_ForeColor() As String Implements IDocument.ForeColor
        Get
            Throw New NotSupportedException("IDocument.ForeColor")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IDocument.ForeColor")
        End Set
    End Property
    Public ReadOnly Property Document_Forms() As IElementCollection Implements IDocument.Forms
        Get
            Throw New NotSupportedException("IDocument.Forms")
        End Get
    End Property
    Public ReadOnly Property Document_Images() As IElementCollection Implements IDocument.Images
        Get
            Throw New NotSupportedException("IDocument.Images")
        End Get
    End Property
    Public ReadOnly Property Document_Implementation() As IDOMImplementation Implements IDocument.Implementation
        Get
            Throw New NotSupportedException("IDocument.Implementation")
        End Get
    End Property
    Public Property Document_LinkColor() As String Implements IDocument.LinkColor
        Get
            Throw New NotSupportedException("IDocument.LinkColor")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IDocument.LinkColor")
        End Set
    End Property
    Public ReadOnly Property Document_Links() As IElementCollection Implements IDocument.Links
        Get
            Throw New NotSupportedException("IDocument.Links")
        End Get
    End Property
    Public ReadOnly Property Document_Stylesheets() As IStylesheetList Implements IDocument.Stylesheets
        Get
            Throw New NotSupportedException("IDocument.Stylesheets")
        End Get
    End Property
    Public Property Document_Title() As String Implements IDocument.Title
        Get
            Throw New NotSupportedException("IDocument.Title")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IDocument.Title")
        End Set
    End Property
    Public Property Document_VisitedLinkColor() As String Implements IDocument.VisitedLinkColor
        Get
            Throw New NotSupportedException("IDocument.VisitedLinkColor")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IDocument.VisitedLinkColor")
        End Set
    End Property
    Public ReadOnly Property Document_Window() As IWindow Implements IDocument.Window
        Get
            Throw New NotSupportedException("IDocument.Window")
        End Get
    End Property
    Public Function Document_CreateAttribute(ByVal name As String) As IAttribute Implements IDocument.CreateAttribute
        Throw New NotSupportedException("IDocument.CreateAttribute")
    End Function
    Public Function Document_CreateElement(ByVal tagName As String) As IElement Implements IDocument.CreateElement
        Throw New NotSupportedException("IDocument.CreateElement")
    End Function
    Public Function Document_GetElement(ByVal x As Integer, ByVal y As Integer) As IElement Implements IDocument.GetElement
        Throw New NotSupportedException("IDocument.GetElement")
    End Function
    Public Function Document_GetElementsByTagName(ByVal id As String) As IElementCollection Implements IDocument.GetElementsByTagName
        Throw New NotSupportedException("IDocument.GetElementsByTagName")
    End Function
    Public Sub Document_Write(ByVal text As String) Implements IDocument.Write
        Throw New NotSupportedException("IDocument.Write")
    End Sub
    ''' <summary>
    ''' LoadStopped and the node events below are never raised by this engine.
    ''' </summary>
    Public Event Document_LoadStopped As EventHandler Implements IDocument.LoadStopped
    Public ReadOnly Property Element_All() As IElementCollection Implements IElement.All
        Get
            Throw New NotSupportedException("IElement.All")
        End Get
    End Property
    Public ReadOnly Property Element_Children() As IElementCollection Implements IElement.Children
        Get
            Throw New NotSupportedException("IElement.Children")
        End Get
    End Property
    Public ReadOnly Property Element_ClientHeight() As Integer Implements IElement.ClientHeight
        Get
            Throw New NotSupportedException("IElement.ClientHeight")
        End Get
    End Property
    Public ReadOnly Property Element_ClientWidth() As Integer Implements IElement.ClientWidth
        Get
            Throw New NotSupportedException("IElement.ClientWidth")
        End Get
    End Property
    Public ReadOnly Property Element_ContentStream() As System.IO.Stream Implements IElement.ContentStream
        Get
            Throw New NotSupportedException("IElement.ContentStream")
        End Get
    End Property
    Public Property Element_Disabled() As Boolean Implements IElement.Disabled
        Get
            Throw New NotSupportedException("IElement.Disabled")
        End Get
        Set(ByVal value As Boolean)
            Throw New NotSupportedException("IElement.Disabled")
        End Set
    End Property
    Public Property Element_InnerHTML() As String Implements IElement.InnerHTML
        Get
            Throw New NotSupportedException("IElement.InnerHTML")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IElement.InnerHTML")
        End Set
    End Property
    Public Property Element_InnerText() As String Implements IElement.InnerText
        Get
            Throw New NotSupportedException("IElement.InnerText")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IElement.InnerText")
        End Set
    End Property
    Public ReadOnly Property Element_OffsetHeight() As Integer Implements IElement.OffsetHeight
        Get
            Throw New NotSupportedException("IElement.OffsetHeight")
        End Get
    End Property
    Public ReadOnly Property Element_OffsetLeft() As Integer Implements IElement.OffsetLeft
        Get
            Throw New NotSupportedException("IElement.OffsetLeft")
        End Get
    End Property
    Public ReadOnly Property Element_OffsetParent() As IElement Implements IElement.OffsetParent
        Get
            Throw New NotSupportedException("IElement.OffsetParent")
        End Get
    End Property
    Public ReadOnly Property Element_OffsetTop() As Integer Implements IElement.OffsetTop
        Get
            Throw New NotSupportedException("IElement.OffsetTop")
        End Get
    End Property
    Public ReadOnly Property Element_OffsetWidth() As Integer Implements IElement.OffsetWidth
        Get
            Throw New NotSupportedException("IElement.OffsetWidth")
        End Get
    End Property
    Public Property Element_OuterText() As String Implements IElement.OuterText
        Get
            Throw New NotSupportedException("IElement.OuterText")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IElement.OuterText")
        End Set
    End Property
    Public ReadOnly Property Element_ScrollHeight() As Integer Implements IElement.ScrollHeight
        Get
            Throw New NotSupportedException("IElement.ScrollHeight")
        End Get
    End Property
    Public Property Element_ScrollLeft() As Integer Implements IElement.ScrollLeft
        Get
            Throw New NotSupportedException("IElement.ScrollLeft")
        End Get
        Set(ByVal value As Integer)
            Throw New NotSupportedException("IElement.ScrollLeft")
        End Set
    End Property
    Public Property Element_ScrollTop() As Integer Implements IElement.ScrollTop
        Get
            Throw New NotSupportedException("IElement.ScrollTop")
        End Get
        Set(ByVal value As Integer)
            Throw New NotSupportedException("IElement.ScrollTop")
        End Set
    End Property
    Public ReadOnly Property Element_ScrollWidth() As Integer Implements IElement.ScrollWidth
        Get
            Throw New NotSupportedException("IElement.ScrollWidth")
        End Get
    End Property
    Public Property Element_Style() As String Implements IElement.Style
        Get
            Throw New NotSupportedException("IElement.Style")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("IElement.Style")
        End Set
    End Property
    Public Property Element_TabIndex() As Integer Implements IElement.TabIndex
        Get
            Throw New NotSupportedException("IElement.TabIndex")
        End Get
        Set(ByVal value As Integer)
            Throw New NotSupportedException("IElement.TabIndex")
        End Set
    End Property
    Public ReadOnly Property Element_TagName() As String Implements IElement.TagName
        Get
            Throw New NotSupportedException("IElement.TagName")
        End Get
    End Property
    Public Function Element_AppendChild(ByVal child As IElement) As IElement Implements IElement.AppendChild
        Throw New NotSupportedException("IElement.AppendChild")
    End Function
    Public Sub Element_Blur() Implements IElement.Blur
        Throw New NotSupportedException("IElement.Blur")
    End Sub
    Public Sub Element_Focus() Implements IElement.Focus
        Throw New NotSupportedException("IElement.Focus")
    End Sub
    Public Function Element_GetAttribute(ByVal name As String) As String Implements IElement.GetAttribute
        Throw New NotSupportedException("IElement.GetAttribute")
    End Function
    Public Function Element_GetElementsByTagName(ByVal id As String) As IElementCollection Implements IElement.GetElementsByTagName
        Throw New NotSupportedException("IElement.GetElementsByTagName")
    End Function
    Public Function Element_HasAttribute(ByVal name As String) As Boolean Implements IElement.HasAttribute
        Throw New NotSupportedException("IElement.HasAttribute")
    End Function
    Public Sub Element_ScrollIntoView(ByVal alignWithTop As Boolean) Implements IElement.ScrollIntoView
        Throw New NotSupportedException("IElement.ScrollIntoView")
    End Sub
    Public Sub Element_SetAttribute(ByVal name As String, ByVal value As String) Implements IElement.SetAttribute
        Throw New NotSupportedException("IElement.SetAttribute")
    End Sub
    Public ReadOnly Property Node_AccessibleObject() As IntPtr Implements INode.AccessibleObject
        Get
            Throw New NotSupportedException("INode.AccessibleObject")
        End Get
    End Property
    Public ReadOnly Property Node_Attributes() As IAttributeCollection Implements INode.Attributes
        Get
            Throw New NotSupportedException("INode.Attributes")
        End Get
    End Property
    Public ReadOnly Property Node_ChildNodes() As INodeList Implements INode.ChildNodes
        Get
            Throw New NotSupportedException("INode.ChildNodes")
        End Get
    End Property
    Public ReadOnly Property Node_FirstChild() As INode Implements INode.FirstChild
        Get
            Throw New NotSupportedException("INode.FirstChild")
        End Get
    End Property
    Public ReadOnly Property Node_LastChild() As INode Implements INode.LastChild
        Get
            Throw New NotSupportedException("INode.LastChild")
        End Get
    End Property
    Public ReadOnly Property Node_LocalName() As String Implements INode.LocalName
        Get
            Throw New NotSupportedException("INode.LocalName")
        End Get
    End Property
    Public ReadOnly Property Node_Next() As INode Implements INode.Next
        Get
            Throw New NotSupportedException("INode.Next")
        End Get
    End Property
    Public ReadOnly Property Node_Parent() As INode Implements INode.Parent
        Get
            Throw New NotSupportedException("INode.Parent")
        End Get
    End Property
    Public ReadOnly Property Node_Previous() As INode Implements INode.Previous
        Get
            Throw New NotSupportedException("INode.Previous")
        End Get
    End Property
    Public ReadOnly Property Node_Type() As NodeType Implements INode.Type
        Get
            Throw New NotSupportedException("INode.Type")
        End Get
    End Property
    Public Property Node_Value() As String Implements INode.Value
        Get
            Throw New NotSupportedException("INode.Value")
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException("INode.Value")
        End Set
    End Property
    Public Function Node_AppendChild(ByVal child As INode) As INode Implements INode.AppendChild
        Throw New NotSupportedException("INode.AppendChild")
    End Function
    Public Sub Node_AttachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.AttachEventHandler
        Throw New NotSupportedException("INode.AttachEventHandler")
    End Sub
    Public Sub Node_AttachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.AttachEventHandler
        Throw New NotSupportedException("INode.AttachEventHandler")
    End Sub
    Public Sub Node_DetachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.DetachEventHandler
        Throw New NotSupportedException("INode.DetachEventHandler")
    End Sub
    Public Sub Node_DetachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.DetachEventHandler
        Throw New NotSupportedException("INode.DetachEventHandler")
    End Sub
    Public Sub Node_FireEvent(ByVal eventName As String) Implements INode.FireEvent
        Throw New NotSupportedException("INode.FireEvent")
    End Sub
    Public Function Node_InsertBefore(ByVal newChild As INode, ByVal refChild As INode) As INode Implements INode.InsertBefore
        Throw New NotSupportedException("INode.InsertBefore")
    End Function
    Public Function Node_RemoveChild(ByVal child As INode) As INode Implements INode.RemoveChild
        Throw New NotSupportedException("INode.RemoveChild")
    End Function
    Public Function Node_ReplaceChild(ByVal newChild As INode, ByVal oldChild As INode) As INode Implements INode.ReplaceChild
        Throw New NotSupportedException("INode.ReplaceChild")
    End Function
    ''' <summary>
    ''' No click, key, mouse or focus event ever fires here, because the page has no live elements
    ''' to raise them.
    ''' </summary>
    Public Event Node_Click As NodeEventHandler Implements INode.Click
    Public Event Node_DoubleClick As NodeEventHandler Implements INode.DoubleClick
    Public Event Node_KeyDown As NodeEventHandler Implements INode.KeyDown
    Public Event Node_KeyPress As NodeEventHandler Implements INode.KeyPress
    Public Event Node_KeyUp As NodeEventHandler Implements INode.KeyUp
    Public Event Node_MouseDown As NodeEventHandler Implements INode.MouseDown
    Public Event Node_MouseEnter As NodeEventHandler Implements INode.MouseEnter
    Public Event Node_MouseLeave As NodeEventHandler Implements INode.MouseLeave
    Public Event Node_MouseMove As NodeEventHandler Implements INode.MouseMove
    Public Event Node_MouseOver As NodeEventHandler Implements INode.MouseOver
    Public Event Node_MouseUp As NodeEventHandler Implements INode.MouseUp
    Public Event Node_OnBlur As NodeEventHandler Implements INode.OnBlur
    Public Event Node_OnFocus As NodeEventHandler Implements INode.OnFocus
End Class

End Namespace
