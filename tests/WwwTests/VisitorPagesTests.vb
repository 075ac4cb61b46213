Imports System.Data.SqlClient
Imports System.Net
Imports System.Text.RegularExpressions

''' <summary>The visitors' pages: contact.aspx, comment.aspx?cid=, ac.aspx (approving comments) and cm.aspx.</summary>
<Collection("site")>
Public Class VisitorPagesTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own tag, and it finds its
    ''' own rows and text by it.
    ''' </summary>
    Private ReadOnly tag As String = Guid.NewGuid.ToString("N")

    ''' <summary>A new item of its own to comment on.</summary>
    Private Function NewItem() As Long
        Dim id = TestData.NewItem(tag)
        ' An id of 999 or less fails the test, and the message shows the value that came back.
        Assert.True(id > 999, "item not created: " & id)
        Return id
    End Function

    ''' <summary>The first row of a query on the site's database, one parameter @p.</summary>
    Private Shared Function Row(ByVal sql As String, ByVal p As Object) As Object()
        Using cn As New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("GARREBEXConnectionString").ConnectionString), cmd As New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@p", p)
            cn.Open()
            Using r = cmd.ExecuteReader()
                ' With no matching row the result is Nothing, which lets a test assert that
                ' nothing was stored.
                If Not r.Read() Then Return Nothing
                Dim values(r.FieldCount - 1) As Object
                r.GetValues(values)
                Return values
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Fields come in name/value pairs, so an odd count throws at fields(i + 1). The button's name
    ''' is posted with the value "x" so the form is sent as if that button was clicked.
    ''' </summary>
    Private Shared Function Send(ByVal b As Browser, ByVal button As String, ByVal ParamArray fields() As String) As String
        Dim changes As New Dictionary(Of String, String) From {{button, "x"}}
        For i = 0 To fields.Length - 1 Step 2
            ' A repeated field name keeps its last value.
            changes(fields(i)) = fields(i + 1)
        Next
        Return b.Post(changes)
    End Function

    <Fact>
    Public Sub ContactMessageIsStoredThankedAndCleared()
        Dim b As New Browser
        b.Open("contact.aspx")
        Send(b, "Button1", "TextBox1", "Ali", "TextBox2", "Rezaei", "TextBox3", "ali@example.org", "TextBox4", "hello " & tag)
        Assert.Matches("color:Green;?"">با تشکر از شما", b.Html)
        ' The tag is gone from the page because the message box was emptied after saving.
        Assert.DoesNotContain(tag, b.Html)
        Assert.Equal("", b.Fields()("TextBox1"))
        Assert.Equal(New Object() {"Ali", "Rezaei", "ali@example.org"}, Row("SELECT Name, LName, Email FROM GARREBEX_AboutMeTable WHERE Text = @p", "hello " & tag))
    End Sub

    <Fact>
    Public Sub ContactFormStopsAnEmptyTextOrABadEmailInTheBrowser()
        ' The validators do their checks in the visitor's browser, which the page serves them to.
        Dim html As String
        Using c As New WebClient With {.Encoding = Text.Encoding.UTF8}
            ' A desktop browser's User-Agent, so the page is downloaded as a visitor's browser
            ' would get it, validation script included.
            c.Headers(HttpRequestHeader.UserAgent) = "Mozilla/5.0 (X11; Linux x86_64) AppleWebKit/537.36 (KHTML, like Gecko) Chrome/120.0 Safari/537.36"
            html = c.DownloadString(SiteFixture.BaseUrl & "contact.aspx")
        End Using
        Assert.Contains("window.ValidatorOnSubmit()", html)
        Assert.Contains("RequiredFieldValidator1.controltovalidate = ""TextBox4""", html)
        Assert.Contains("RegularExpressionValidator1.controltovalidate = ""TextBox3""", html)
        ' The pattern sits escaped inside a script string literal, so it is unescaped first.
        ' Wrapping it in ^( )$ makes it match only whole values, as the client validator does.
        Dim pattern = Regex.Unescape(Regex.Match(html, "RegularExpressionValidator1.validationexpression = ""(.*)"";").Groups(1).Value)
        Assert.Matches("^(" & pattern & ")$", "ali@example.org")
        Assert.DoesNotMatch("^(" & pattern & ")$", "ali.example.org")
    End Sub

    <Fact>
    Public Sub CommentIsStoredUnapprovedWithHttpAndNotListed()
        Dim cid = NewItem()
        Dim b As New Browser
        b.Open("comment.aspx?cid=" & cid)
        Send(b, "Button1", "TextBox1", "Sara", "TextBox2", "sara@example.org", "TextBox3", "example.org", "TextBox4", "nice " & tag)
        Assert.Matches("color:Green;?"">نظر شما با موفقیت", b.Html)
        Assert.DoesNotContain(tag, b.Html)
        Assert.Equal(New Object() {cid, "Sara", "http://example.org", False}, Row("SELECT ContentID, Name, WebPage, Status FROM GARREBEX_ContentComments WHERE Text = @p", "nice " & tag))
    End Sub

    <Fact>
    Public Sub CommentOnAnItemThatIsNoNumberShowsTheRedLabel()
        Dim b As New Browser
        b.Open("comment.aspx?cid=abc")
        ' "abc" is not a number, so the page should show the red label, keep the typed name, and
        ' store no row.
        Send(b, "Button1", "TextBox1", "Sara", "TextBox4", "lost " & tag)
        Assert.Matches("color:Red;?"">در روند ثبت", b.Html)
        Assert.Equal("Sara", b.Fields()("TextBox1"))
        Assert.Null(Row("SELECT CommentID FROM GARREBEX_ContentComments WHERE Text = @p", "lost " & tag))
    End Sub

    <Fact>
    Public Sub ApprovedCommentIsListedOnItsItem()
        Dim cid = NewItem()
        Dim ta As New www.VALVITIXTableAdapters.GARREBEX_ContentCommentsTableAdapter
        ta.InsertNewComment(cid, "Reza", "", "", "approve me " & tag, New Date(2024, 3, 20, 10, 0, 0), False)
        Dim b As New Browser
        b.Open("ac.aspx")
        Dim at = b.Html.IndexOf("approve me " & tag)
        ' The text from the last "<tr" before the comment up to the comment belongs to that
        ' comment's row, so this checks that the row names the test's own item.
        Assert.Contains("item " & tag, b.Html.Substring(b.Html.LastIndexOf("<tr", at), at - b.Html.LastIndexOf("<tr", at)))
        ' The quotes in the postback call are HTML-encoded as &#39;. The lazy group takes the
        ' first target after the comment, which is that row's approve link.
        b.PostBack(Regex.Match(b.Html.Substring(at), "__doPostBack\(&#39;(.*?)&#39;").Groups(1).Value)
        Assert.Equal(True, Row("SELECT Status FROM GARREBEX_ContentComments WHERE Text = @p", "approve me " & tag)(0))
        b.Open("comment.aspx?cid=" & cid)
        ' The stored 2024-03-20 10:00:00 is shown as 1403/01/01 in the Persian calendar, with
        ' minutes and seconds unpadded (10:0:0).
        Assert.Contains("نوشته شده توسط : Reza - 1403/01/01 10:0:0", b.Html)
        Assert.Contains("approve me " & tag, b.Html)
    End Sub

    <Fact>
    Public Sub CommentsListShowsPersianDates()
        Dim cid = NewItem()
        ' Inserted with status True, so it is already approved and needs no approval step.
        Call New www.VALVITIXTableAdapters.GARREBEX_ContentCommentsTableAdapter().InsertNewComment(cid, "Nima", "", "", "dated " & tag, New Date(2024, 3, 20, 10, 0, 0), True)
        Dim b As New Browser
        b.Open("cm.aspx")
        Dim at = b.Html.IndexOf("dated " & tag)
        ' After the comment text come the rest of its cell, a date cell (1403/01/01), and a link
        ' to de.aspx?id= with the item's id, whose text starts with "item " and the tag.
        Assert.Matches("^[^<]*</td><td>1403/01/01</td><td>\s*<a [^>]*href=""de.aspx\?id=" & cid & """>item " & tag, b.Html.Substring(at + ("dated " & tag).Length))
    End Sub
End Class
