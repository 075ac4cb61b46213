Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>Starts the site the way start.sh does (unless one already answers), for every test in the "site" collection.</summary>
Public Class SiteFixture
    Implements IDisposable

    Public Shared ReadOnly BaseUrl As String = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("PORT"), "8080") & "/"
    ''' <summary>
    ''' Stays Nothing when a site already answered, so Dispose then leaves that site running.
    ''' </summary>
    Private ReadOnly started As Process

    Public Sub New()
        ' Mono's web requests leave a timer of this idle time per connection use; with the default
        ' (100 s) thousands wait when xunit unloads the test domain, and the unload can then hang.
        ServicePointManager.MaxServicePointIdleTime = 1000
        If Answers() Then Return
        ' The repository root is five directories above the test binaries, where start.sh lives.
        Dim root = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
        Dim info As New ProcessStartInfo("bash", Path.Combine(root, "start.sh")) With {.UseShellExecute = False}
        info.EnvironmentVariables("RUN_DIR") = "/tmp/www-site-tests"
        started = Process.Start(info)
        ' Polls every 300 ms for up to 60 s. The constructor returns when that time is up whether
        ' or not the site has answered.
        Dim until = Date.Now.AddSeconds(60)
        While Not Answers() AndAlso Date.Now < until
            Threading.Thread.Sleep(300)
        End While
    End Sub

    ''' <summary>
    ''' Any HTTP response counts as an answer, even an error status. Only a failure that has no
    ''' response, such as a refused connection or a timeout, gives False.
    ''' </summary>
    Private Shared Function Answers() As Boolean
        Try
            Dim r = CType(WebRequest.Create(BaseUrl & "CPanel/Default.aspx"), HttpWebRequest)
            r.Timeout = 30000
            Using resp = r.GetResponse()
                Return True
            End Using
        Catch ex As WebException
            Return ex.Response IsNot Nothing
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Only a process that this fixture started and that is still running is stopped.
        If started Is Nothing OrElse started.HasExited Then Return
        ' start.sh stops its servers when it ends.
        Process.Start("kill", "-TERM " & started.Id.ToString).WaitForExit()
        ' Waits up to 10 s for the script itself to end after the kill command has finished.
        started.WaitForExit(10000)
    End Sub
End Class

''' <summary>
''' Every class marked with the "site" collection shares one SiteFixture, and xunit runs the tests
''' of one collection one after another.
''' </summary>
<CollectionDefinition("site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of SiteFixture)
End Class

''' <summary>A browser's session: cookies, the last page, and its form posted back with its view state.</summary>
Public Class Browser
    ''' <summary>
    ''' One cookie container holds the session across every Send and Download of this browser.
    ''' </summary>
    Private ReadOnly cookies As New CookieContainer
    ''' <summary>
    ''' Url, Html and Status describe the last response, and each Send replaces them.
    ''' </summary>
    Public Url As String
    Public Html As String
    Public Status As Integer

    Public Function Open(ByVal relative As String) As String
        ' The path is resolved against BaseUrl, so "CPanel/Links.aspx?id=0" becomes BaseUrl plus
        ' that path. It is sent as a GET because there is no form.
        Return Send(New Uri(New Uri(SiteFixture.BaseUrl), relative).ToString, Nothing, Nothing)
    End Function

    ''' <summary>The form's fields as a browser would post them: inputs, checked boxes, selected options, text areas.</summary>
    Public Function Fields() As Dictionary(Of String, String)
        Dim f As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(Html, "<input\b[^>]*>", RegexOptions.IgnoreCase)
            Dim tag = m.Value
            Dim name = Attr(tag, "name"), type = If(Attr(tag, "type"), "text").ToLower
            ' Buttons and file inputs are left out, so a click is posted only when the caller
            ' names the button in the changes.
            If name Is Nothing OrElse type = "submit" OrElse type = "image" OrElse type = "button" OrElse type = "file" Then Continue For
            If (type = "checkbox" OrElse type = "radio") AndAlso Not Regex.IsMatch(tag, "\bchecked\b", RegexOptions.IgnoreCase) Then Continue For
            ' A later field with the same name overwrites an earlier one. A checked box that has
            ' no value posts "on".
            f(name) = If(Attr(tag, "value"), If(type = "checkbox" OrElse type = "radio", "on", ""))
        Next
        For Each m As Match In Regex.Matches(Html, "<textarea\b([^>]*)>(.*?)</textarea>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim name = Attr(m.Groups(1).Value, "name")
            ' One leading line break is dropped, as browsers drop the newline that follows
            ' <textarea>.
            If name IsNot Nothing Then f(name) = WebUtility.HtmlDecode(m.Groups(2).Value).TrimStart(ControlChars.Lf, ControlChars.Cr)
        Next
        For Each m As Match In Regex.Matches(Html, "<select\b([^>]*)>(.*?)</select>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim name = Attr(m.Groups(1).Value, "name")
            Dim options = Regex.Matches(m.Groups(2).Value, "<option\b[^>]*>", RegexOptions.IgnoreCase).Cast(Of Match).ToList
            If name Is Nothing OrElse options.Count = 0 Then Continue For
            ' The first option marked selected is used, or else the first option, as a browser
            ' would post it.
            Dim chosen = options.FirstOrDefault(Function(o) Regex.IsMatch(o.Value, "\bselected\b", RegexOptions.IgnoreCase))
            f(name) = Attr(If(chosen, options(0)).Value, "value")
        Next
        Return f
    End Function

    ''' <summary>Posts the page's form back: changes set or override fields, a button's name or an __EVENTTARGET says what was clicked.</summary>
    Public Function Post(ByVal changes As Dictionary(Of String, String), Optional ByVal files As Dictionary(Of String, Tuple(Of String, Byte())) = Nothing) As String
        Dim f = Fields()
        If changes IsNot Nothing Then
            For Each kv In changes
                ' A Nothing value removes the field from the post, and any other value sets or
                ' overrides it.
                If kv.Value Is Nothing Then f.Remove(kv.Key) Else f(kv.Key) = kv.Value
            Next
        End If
        ' The form's action is resolved against the current Url, so an empty action posts back to
        ' the same page.
        Dim action = WebUtility.HtmlDecode(If(Attr(Regex.Match(Html, "<form\b[^>]*>", RegexOptions.IgnoreCase).Value, "action"), ""))
        Return Send(New Uri(New Uri(Url), action).ToString, f, files)
    End Function

    ''' <summary>Clicks a link button (or any control that posts back through __doPostBack).</summary>
    Public Function PostBack(ByVal target As String, Optional ByVal argument As String = "", Optional ByVal changes As Dictionary(Of String, String) = Nothing) As String
        ' A dictionary passed as changes gets the two event fields written into it.
        Dim c = If(changes, New Dictionary(Of String, String))
        c("__EVENTTARGET") = target
        c("__EVENTARGUMENT") = argument
        Return Post(c)
    End Function

    Private Function Send(ByVal target As String, ByVal form As Dictionary(Of String, String), ByVal files As Dictionary(Of String, Tuple(Of String, Byte()))) As String
        Dim r = CType(WebRequest.Create(target), HttpWebRequest)
        r.CookieContainer = cookies
        ' Redirects are followed, so Url and Html describe the final page.
        r.AllowAutoRedirect = True
        r.Timeout = 120000
        ' A form of Nothing makes the request a GET.
        If form IsNot Nothing Then
            r.Method = "POST"
            Dim boundary = "----www" & Guid.NewGuid.ToString("N")
            r.ContentType = "multipart/form-data; boundary=" & boundary
            Using body As New MemoryStream
                ' Writes text into the body as UTF-8.
                Dim w = Sub(s As String)
                            Dim b = Encoding.UTF8.GetBytes(s)
                            body.Write(b, 0, b.Length)
                        End Sub
                For Each kv In form
                    ' Each field becomes one part, with its value written as it is.
                    w("--" & boundary & vbCrLf & "Content-Disposition: form-data; name=""" & kv.Key & """" & vbCrLf & vbCrLf & kv.Value & vbCrLf)
                Next
                If files IsNot Nothing Then
                    For Each kv In files
                        ' Each file part is sent as application/octet-stream, whatever its file
                        ' name.
                        w("--" & boundary & vbCrLf & "Content-Disposition: form-data; name=""" & kv.Key & """; filename=""" & kv.Value.Item1 & """" & vbCrLf & "Content-Type: application/octet-stream" & vbCrLf & vbCrLf)
                        body.Write(kv.Value.Item2, 0, kv.Value.Item2.Length)
                        w(vbCrLf)
                    Next
                End If
                w("--" & boundary & "--" & vbCrLf)
                ' The whole body is built in memory first, so its length is known before the
                ' request stream opens.
                r.ContentLength = body.Length
                Using s = r.GetRequestStream()
                    body.WriteTo(s)
                End Using
            End Using
        End If
        Dim resp As HttpWebResponse
        Try
            resp = CType(r.GetResponse(), HttpWebResponse)
        Catch ex As WebException When ex.Response IsNot Nothing
            resp = CType(ex.Response, HttpWebResponse)
        End Try
        Using resp
            Status = CInt(resp.StatusCode)
            Url = resp.ResponseUri.ToString
            Using rd As New StreamReader(resp.GetResponseStream(), Encoding.UTF8)
                Html = rd.ReadToEnd()
            End Using
        End Using
        Return Html
    End Function

    ''' <summary>The bytes at a URL, with this session's cookies.</summary>
    Public Function Download(ByVal relative As String, ByRef contentType As String) As Byte()
        ' The path is resolved against the current page, not BaseUrl, which is why CPanel pages
        ' use "../Picture.aspx".
        Dim r = CType(WebRequest.Create(New Uri(New Uri(Url), relative)), HttpWebRequest)
        r.CookieContainer = cookies
        ' There is no catch here, so an error status throws instead of returning bytes.
        Using resp = CType(r.GetResponse(), HttpWebResponse), ms As New MemoryStream
            contentType = resp.ContentType
            resp.GetResponseStream().CopyTo(ms)
            Return ms.ToArray()
        End Using
    End Function

    Public Shared Function Attr(ByVal tag As String, ByVal name As String) As String
        ' Only quoted values match, in double or single quotes, and the first match wins. A value
        ' such as "a&amp;b" is returned decoded as "a&b".
        Dim m = Regex.Match(tag, "\b" & name & "\s*=\s*(""([^""]*)""|'([^']*)')", RegexOptions.IgnoreCase)
        If Not m.Success Then Return Nothing
        Return WebUtility.HtmlDecode(If(m.Groups(2).Success, m.Groups(2).Value, m.Groups(3).Value))
    End Function
End Class

''' <summary>Test data made through the site's own ContentBLL.</summary>
Public Module TestData
    ''' <summary>A new item in a new group of a new service, all named after Tag: its ContentID.</summary>
    Public Function NewItem(ByVal Tag As String) As Long
        Dim Bll As New www.ContentBLL
        ' The service is titled "s " plus Tag, which is what the tests use to delete by service
        ' title.
        Bll.InsertNewService("s " & Tag, "o " & Tag, True, 0, Nothing)
        Dim Services As www.Content.ContentServicesDataTable = Bll.ContentServiceByServiceTitle("s " & Tag)
        ' The group has no parent, and its id comes back from the insert.
        Dim Group = Bll.InsertNewContentCategoryReturnScopeIdentity(Services(0).ContentServiceID, Nothing, "g " & Tag, Nothing, 0, True, 0, Nothing)
        ' The item is published now with Status True, so it shows as a live item.
        Return Bll.InsertNewContentReturnScopeIdentity(Group, "item " & Tag, "", Date.Now, Date.Now, Nothing, 0, 0, Nothing, False, True)
    End Function
End Module
