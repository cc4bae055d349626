' STAND-IN: a small replacement for the mobile social-network site and its news host, which can't be had
' here. It is used as the program's HTTP proxy (http_proxy=http://127.0.0.1:PORT), so the program's own
' addresses stay as they are, and serves the pages of the contract in shared/JOBS.md from one data file.
' Usage: site DATAFILE [PORT]   (PORT: 8642 when left out)
Imports System.Net
Imports System.Text

Module Site

    Private Class User
        Public Name, Password, Rank, Gender, Online As String
        Public Friends As New List(Of String)
    End Class

    Private Class Mail
        Public Id, Sender, Recipient, Time, Text As String
        Public Unread As Boolean
    End Class

    Private ReadOnly Users As New Dictionary(Of String, User)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Mails As New List(Of Mail)
    Private ReadOnly Sessions As New Dictionary(Of String, User)
    Private News As String = ""

    Sub Main(ByVal args As String())
        For Each Line As String In IO.File.ReadAllLines(args(0))
            Dim Field As String() = Line.Split("|"c)
            Select Case Field(0)
                Case "user"
                    Users(Field(1)) = New User With {.Name = Field(1), .Password = Field(2), .Rank = Field(3), .Gender = Field(4), .Online = Field(5)}
                Case "friend"
                    Users(Field(1)).Friends.Add(Field(2))
                    Users(Field(2)).Friends.Add(Field(1))
                Case "mail"
                    Mails.Add(New Mail With {.Id = Field(1), .Sender = Field(2), .Recipient = Field(3), .Time = Field(4), .Text = Field(5), .Unread = Field(6) = "unread"})
                Case "news"
                    News = Field(1)
            End Select
        Next
        Dim Listener As New HttpListener()
        Listener.Prefixes.Add("http://*:" & If(args.Length > 1, args(1), "8642") & "/")
        Listener.Start()
        Console.WriteLine("Stand-in site listening on " & Listener.Prefixes.First())
        Do
            Dim Context As HttpListenerContext = Listener.GetContext()
            Try
                Answer(Context)
            Catch ex As Exception
                Console.WriteLine("error: " & ex.Message)
            End Try
            Context.Response.Close()
        Loop
    End Sub

    Private Sub Answer(ByVal Context As HttpListenerContext)
        Dim Request As HttpListenerRequest = Context.Request
        'Proxied requests carry the whole address; direct ones only the path.
        Dim Address As New Uri(If(Request.RawUrl.StartsWith("http"), Request.RawUrl, "http://" & Request.Headers("Host") & Request.RawUrl))
        Dim Path As String = Address.AbsolutePath.TrimEnd("/"c)
        Dim Form As New Dictionary(Of String, String)
        If Request.HasEntityBody Then
            Using Reader As New IO.StreamReader(Request.InputStream, Encoding.UTF8)
                For Each Pair As String In Reader.ReadToEnd().Split("&"c)
                    Dim Parts As String() = Pair.Split({"="c}, 2)
                    If Parts.Length = 2 Then Form(WebUtility.UrlDecode(Parts(0))) = WebUtility.UrlDecode(Parts(1))
                Next
            End Using
        End If
        Dim Session As Cookie = Request.Cookies("session")
        Dim Me_Cur As User = Nothing
        If Session IsNot Nothing Then Sessions.TryGetValue(Session.Value, Me_Cur)
        Console.WriteLine("{0} {1} ({2})", Request.HttpMethod, Address, If(Me_Cur Is Nothing, "not signed in", Me_Cur.Name))

        Dim Segment As String() = Path.Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
        If Path = "/html/app_news.html" Then
            Send(Context, 200, Page(Html(News)))
        ElseIf Segment.Length = 2 AndAlso Segment(0) = "pic" AndAlso Segment(1).EndsWith(".png") AndAlso Users.ContainsKey(Segment(1).Replace(".png", "")) Then
            Using Picture As New Drawing.Bitmap(60, 88), Paint As Drawing.Graphics = Drawing.Graphics.FromImage(Picture), Data As New IO.MemoryStream()
                Paint.Clear(Drawing.Color.FromArgb(Segment(1).GetHashCode() Or &HFF000000))
                Picture.Save(Data, Drawing.Imaging.ImageFormat.Png)
                Context.Response.ContentType = "image/png"
                Context.Response.OutputStream.Write(Data.ToArray(), 0, CInt(Data.Length))
            End Using
        ElseIf Segment.Length = 2 AndAlso Segment(0) = "pic" Then
            Send(Context, 404, Page("Bild nicht gefunden"))
        ElseIf Path = "/login" AndAlso Request.HttpMethod = "POST" Then
            Dim Found As User = Nothing
            If Form.ContainsKey("username") AndAlso Users.TryGetValue(Form("username"), Found) AndAlso Found.Password = Form("password") Then
                Dim Token As String = Guid.NewGuid().ToString("N")
                Sessions(Token) = Found
                Context.Response.Headers.Add("Set-Cookie", "session=" & Token & "; Path=/")
                Send(Context, 200, Page("Willkommen, " & Html(Found.Name) & "! <a href=""/mailbox"">Mailbox</a>"))
            Else
                Send(Context, 200, LoggedOut())
            End If
        ElseIf Me_Cur Is Nothing Then
            Send(Context, 200, LoggedOut())
        ElseIf Segment.Length >= 2 AndAlso Segment(0) = "user" AndAlso Not Users.ContainsKey(Segment(1)) Then
            Send(Context, 404, Page("Mitglied nicht gefunden"))
        ElseIf Segment.Length = 2 AndAlso Segment(0) = "user" Then
            Dim Shown As User = Users(Segment(1))
            Send(Context, 200, Page("<h1>" & Html(Shown.Name) & "</h1>" & vbLf &
                "<span class=""grade"">" & Html(Shown.Rank) & "</span>" & vbLf &
                "<span class=""friends"">" & Shown.Friends.Count & "</span>" & vbLf &
                "<span class=""online"">" & Html(Shown.Online) & "</span>" & vbLf &
                "<img class=""pic"" src=""http://" & Address.Authority & "/pic/" & Html(Shown.Name) & ".png"" />"))
        ElseIf Segment.Length = 3 AndAlso Segment(0) = "user" AndAlso Segment(2) = "friends" Then
            Dim List As New StringBuilder("<ul>" & vbLf)
            For Each Name As String In Users(Segment(1)).Friends
                Dim Friend_Cur As User = Users(Name)
                List.AppendFormat("<li class=""{0} {1}""><a href=""/user/{2}"">{2}</a></li>" & vbLf, If(Friend_Cur.Online = "offline", "off", "on"), Friend_Cur.Gender, Html(Friend_Cur.Name))
            Next
            Send(Context, 200, Page(List.ToString() & "</ul>"))
        ElseIf Path = "/mailbox" Then
            Dim List As New StringBuilder("<h1>Mailbox</h1>" & vbLf & "<div class=""boG2"">" & vbLf)
            For Each Mail_Cur As Mail In Mails.Where(Function(m) m.Recipient.Equals(Me_Cur.Name, StringComparison.OrdinalIgnoreCase)).OrderByDescending(Function(m) DateTime.ParseExact(m.Time, "dd.MM.yyyy HH:mm", Nothing))
                List.AppendFormat("<a href=""/mailbox/mail/{0}""{1}>" & vbLf & "<a href=""/user/{2}"">{2}</a>" & vbLf & "<span class=""ts"" >{3}</span></a>" & vbLf, Mail_Cur.Id, If(Mail_Cur.Unread, " class=""fwB""", ""), Html(Mail_Cur.Sender), Html(Mail_Cur.Time))
            Next
            Send(Context, 200, Page(List.ToString() & "</div>"))
        ElseIf Segment.Length = 3 AndAlso Path.StartsWith("/mailbox/mail/") Then
            Dim Mail_Cur As Mail = Mails.FirstOrDefault(Function(m) m.Id = Segment(2) AndAlso m.Recipient.Equals(Me_Cur.Name, StringComparison.OrdinalIgnoreCase))
            If Mail_Cur Is Nothing Then
                Send(Context, 200, Page("Diese Mail gibt es nicht."))
            Else
                Mail_Cur.Unread = False
                Send(Context, 200, Page("<p>Von " & Html(Mail_Cur.Sender) & ", " & Html(Mail_Cur.Time) & "</p>" & vbLf & "<div class=""message""><big>" & Html(Mail_Cur.Text) & "</big></div>"))
            End If
        ElseIf Path = "/mailbox/send" AndAlso Request.HttpMethod = "POST" Then
            Dim Recipient As User = Nothing
            If Not Users.TryGetValue(If(Form.ContainsKey("to"), Form("to"), ""), Recipient) Then
                Send(Context, 200, Page("Empfänger " & Html(If(Form.ContainsKey("to"), Form("to"), "")) & " unbekannt."))
            Else
                Mails.Add(New Mail With {.Id = Guid.NewGuid().ToString("N").Substring(0, 8), .Sender = Me_Cur.Name, .Recipient = Recipient.Name, .Time = DateTime.Now.ToString("dd.MM.yyyy HH:mm"), .Text = If(Form.ContainsKey("text"), Form("text"), ""), .Unread = True})
                Send(Context, 200, Page("Nachricht an " & Html(Recipient.Name) & " gesendet."))
            End If
        Else
            Send(Context, 404, Page("Seite nicht gefunden"))
        End If
    End Sub

    Private Function Html(ByVal text As String) As String
        Return WebUtility.HtmlEncode(text)
    End Function

    Private Function Page(ByVal body As String) As String
        Return "<html><body>" & vbLf & body & vbLf & "</body></html>"
    End Function

    Private Function LoggedOut() As String
        Return Page("Nicht angemeldet. <a href=""/signup"">Jetzt registrieren</a>")
    End Function

    Private Sub Send(ByVal Context As HttpListenerContext, ByVal status As Integer, ByVal text As String)
        Dim Data As Byte() = Encoding.UTF8.GetBytes(text)
        Context.Response.StatusCode = status
        Context.Response.ContentType = "text/html; charset=utf-8"
        Context.Response.OutputStream.Write(Data, 0, Data.Length)
    End Sub

End Module
