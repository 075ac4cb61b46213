Imports System.Data.SqlClient
Imports www

''' <summary>
''' The data classes (FilesTableAdapter, the comment and contact adapters, LinksDAL and
''' LinksBLL), called in-process the way the pages call them, against the started SQL Server stand-in.
''' </summary>
<Collection("site")>
Public Class DataClassesTests
    ''' <summary>
    ''' Each test gets its own class instance under xunit, so every test has its own 12 hex
    ''' characters to put in titles and names; this keeps rows from different tests and runs apart
    ''' in a shared database.
    ''' </summary>
    Private ReadOnly Unique As String = Guid.NewGuid.ToString("N").Substring(0, 12)

    ''' <summary>A content or group id that no other run uses (the link and comment tables have no foreign keys).</summary>
    Private Shared Function UnusedID() As Long
        ' The low 24 bits of a GUID's hash added to 900000000 give an id from 900000000 to
        ' 916777215.
        Return 900000000L + (Guid.NewGuid.GetHashCode() And &HFFFFFF)
    End Function

    Private Shared Function Scalar(ByVal sql As String, ByVal value As Object) As Object
        Using c As New SqlConnection(Configuration.ConfigurationManager.ConnectionStrings("GARREBEXConnectionString").ConnectionString)
            c.Open()
            Using cmd As New SqlCommand(sql, c)
                cmd.Parameters.AddWithValue("@p", value)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    <Fact>
    Public Sub LinkGroupIsAddedListedRefusedAsDuplicateEditedAndDeleted()
        Dim Bll As New LinksBLL
        ' The registration's result is taken as the new service's id.
        Dim ServiceID = CLng(New LinksDALTableAdapters.LinkServicesTableAdapter().RegisterNewLinkServices("s" & Unique, "t", Nothing, 0, True))
        Dim Title = "گروه " & Unique
        ' Adding returns 1; a second group with the same title in the same service returns -2 and
        ' is not stored, even with another parent and order.
        Assert.Equal(1, Bll.AddNewLinkCategory(Nothing, ServiceID, Title, "d", Nothing, 1, True))
        Assert.Equal(-2, Bll.AddNewLinkCategory(0, ServiceID, Title, "d", Nothing, 2, True))
        Dim Group As LinksDAL.LinkCategoriesRow = Bll.LinkCategoriesByServiceID(ServiceID).Single()
        Assert.Equal(Title, Group.Title)
        ' A group added with a Nothing parent is read back with ParentID 0.
        Assert.Equal(0L, Group.ParentID)
        ' The child's parent is the group just added, so it can be found by
        ' LinkCategoriesByParentID.
        Assert.Equal(1, Bll.AddNewLinkCategory(Group.LinkCategoryID, ServiceID, "c" & Unique, Nothing, 0, 1, True))
        Dim Child As LinksDAL.LinkCategoriesRow = Bll.LinkCategoriesByParentID(Group.LinkCategoryID).Single()

        Assert.Equal(1, Bll.UpdateLinkCategoryByLinkCategoryID(Nothing, ServiceID, Title & "2", "e", Nothing, 3, True, Group.LinkCategoryID))
        Assert.Equal(1, Bll.UpdateLinkCategoryStatus(False, Group.LinkCategoryID))
        Dim Edited As LinksDAL.LinkCategoriesRow = Bll.LinkCategoryByLinkCategoryID(Group.LinkCategoryID).Single()
        Assert.Equal(Title & "2", Edited.Title)
        Assert.Equal(CShort(3), Edited.CustomOrder)
        Assert.False(Edited.Status)

        ' The child goes with its parent, so deleting it afterwards finds nothing (-2).
        Assert.Equal(1, Bll.DeletelinkCategoryByLinkCategoryID(Group.LinkCategoryID))
        ' The service no longer lists any group, so the child is gone as well as the parent.
        Assert.Equal(0, Bll.LinkCategoriesByServiceID(ServiceID).Count)
        Assert.Equal(-2, Bll.DeletelinkCategoryByLinkCategoryID(Child.LinkCategoryID))
    End Sub

    <Fact>
    Public Sub LinkIsAddedWithItsThumbnailEditedAndDeleted()
        Dim Bll As New LinksBLL
        Dim GroupID = UnusedID()
        ' The arbitrary bytes include 0 and 255, so the round trip must keep the binary value
        ' exactly.
        Dim Thumb As Byte() = {137, 80, 78, 71, 0, 255, 1}
        Assert.Equal(1, Bll.AddNewLink(GroupID, "l" & Unique, "d", "http://a.example/", Nothing, 1, True, Thumb, "image/png"))
        ' The same title in the same group is refused with -2, even with a different URL and no
        ' thumbnail.
        Assert.Equal(-2, Bll.AddNewLink(GroupID, "l" & Unique, "d", "http://b.example/", Nothing, 1, True, Nothing, ""))
        ' The link's id comes straight from the adapter, because AddNewLink returns only a count.
        Dim LinkID = CLng(New LinksDALTableAdapters.LinksTableAdapter().RetrieveLinksByLinkCategoryID(GroupID).Single()("LinkID"))
        Dim Link As LinksDAL.LinksRow = Bll.LinksByLinkID(LinkID).Single()
        Assert.Equal(Thumb, Link.ThumbImage)
        Assert.Equal("image/png", Link.ThumbImageType)

        Dim Thumb2 As Byte() = {71, 73, 70, 56}
        Assert.Equal(1, Bll.UpdateLinkThumbImage(Thumb2, "image/gif", LinkID))
        Assert.Equal(1, Bll.UpdateLinkByLinkID(LinkID, GroupID, "m" & Unique, "e", "http://c.example/", Nothing, 2, True))
        Assert.Equal(1, Bll.UpdateLinkStatus(False, LinkID))
        Link = Bll.LinksByLinkID(LinkID).Single()
        Assert.Equal(Thumb2, Link.ThumbImage)
        Assert.Equal("http://c.example/", Link.URL)
        Assert.False(Link.Status)

        Assert.Equal(1, Bll.DeleteLinkByLinkID(LinkID))
        Assert.Equal(0, Bll.LinksByLinkID(LinkID).Count)
        ' Deleting a link that is already gone returns -1, not the -2 that the group delete
        ' returns.
        Assert.Equal(-1, Bll.DeleteLinkByLinkID(LinkID))
    End Sub

    <Fact>
    Public Sub AttachmentFileIsStoredThroughContentBLLAndReadBack()
        Dim Bll As New ContentBLL
        Dim ContentID = TestData.NewItem(Unique)
        Dim File As Byte() = {1, 2, 3, 0, 250}
        Assert.Equal(1, Bll.AddNewFileAttachmentDataBaseMode("a" & Unique, "d", ContentID, 0, Nothing, 0, True, File, "application/pdf", True))
        ' The attachment's id is also the key of its row in the files table, as the next line's
        ' lookup shows.
        Dim AttachmentID = CLng(Bll.ContentAttachmentsByContentID(ContentID).Rows(0)("ContentAttachmentID"))
        Dim Stored As Content.FilesRow = CType(Bll.FilesByFileID(AttachmentID), Content.FilesDataTable).Single()
        Assert.Equal(File, Stored.FileContent)
        Assert.Equal("application/pdf", Stored.FileFormat)

        ' UpdateFile replaces both the bytes and the format. The check then reads the file back
        ' through the attachment query to confirm that both queries find the same row.
        Assert.Equal(1, Bll.UpdateFile(AttachmentID, New Byte() {9}, "text/plain"))
        Stored = CType(Bll.ContentsFilesByContentAttachmentID(AttachmentID), Content.FilesDataTable).Single()
        Assert.Equal(New Byte() {9}, Stored.FileContent)
    End Sub

    <Fact>
    Public Sub CommentIsInsertedUnapprovedThenApproved()
        Dim Adapter As New VALVITIXTableAdapters.GARREBEX_ContentCommentsTableAdapter
        Dim Name = "نظر " & Unique
        ' Status False stores the comment as not yet approved.
        Assert.Equal(1, Adapter.InsertNewComment(UnusedID(), Name, "a@b.example", "http://w.example", "متن", Date.Now, False))
        ' The name holds this test's Unique, so exactly one row matches.
        Dim CommentID = CLng(Scalar("SELECT CommentID FROM GARREBEX_ContentComments WHERE Name = @p", Name))
        Assert.False(Adapter.CommentBycommentID(CommentID).Single().Status)
        Assert.Equal(1, Adapter.updatecomment(True, CommentID))
        Dim Approved As VALVITIX.GARREBEX_ContentCommentsRow = Adapter.CommentBycommentID(CommentID).Single()
        Assert.True(Approved.Status)
        Assert.Equal(Name, Approved.Name)
    End Sub

    <Fact>
    Public Sub ContactMessageIsInserted()
        Dim Name = "پیام " & Unique
        Assert.Equal(1, New VALVITIXTableAdapters.GARREBEX_AboutMeTableTableAdapter().InsertNewContactMe(Name, "l", "a@b.example", "متن", Date.Now))
        Assert.Equal("متن", Scalar("SELECT Text FROM GARREBEX_AboutMeTable WHERE Name = @p", Name))
    End Sub
End Class
