''' <summary>
''' Opens the site root and checks it ends on CPanel/Default.aspx with status 200 and links to each
''' listed page.
''' </summary>
<Collection("site")>
Public Class StartPageTests
    <Fact>
    Public Sub StartPageAnswersWithItsLinks()
        Dim b As New Browser
        b.Open("")
        Assert.Equal(200, b.Status)
        Assert.EndsWith("/CPanel/Default.aspx", b.Url)
        For Each page In {"News.aspx", "Articals.aspx", "Projects.aspx", "outcry.aspx", "Links.aspx", "../contact.aspx", "../comment.aspx", "../ac.aspx", "../cm.aspx", "../TestUCTest.aspx", "../TestUCLinksByLinkCategoryID.aspx"}
            ' Only the start of each href is matched, so anything after the page name still
            ' passes.
            Assert.Contains("href=""" & page, b.Html)
        Next
    End Sub
End Class
