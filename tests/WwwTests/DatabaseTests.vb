Imports System.Data.SqlClient
Imports www

''' <summary>
''' The site's data code against the started SQL Server stand-in (stubs/SqlServer), called in-process
''' the way the pages call it.
''' </summary>
<Collection("site")>
Public Class DatabaseTests
    Private ReadOnly Unique As String = Guid.NewGuid.ToString("N").Substring(0, 12)

    <Fact>
    Public Sub NewServiceIsListedAndItsTitleCounted()
        Dim Bll As New ContentBLL
        Dim Title = "سرویس " & Unique
        Assert.Equal(1, Bll.CountContentServicesByTitle(Title))
        Assert.Equal(1, Bll.InsertNewService(Title, "sig" & Unique, True, 5, Nothing))
        Assert.Equal(-1, Bll.CountContentServicesByTitle(Title))
        Dim Service = CType(Bll.ContentServices(), Content.ContentServicesDataTable).Single(Function(r) r.Title = Title)
        Assert.True(Service.ContentServiceID > 999)
        Assert.True(Service.Status)
        Assert.Equal(CShort(5), Service.CustomOrder)
        Assert.True(Service.IsUserIDNull)
    End Sub

    <Fact>
    Public Sub ContentItemIsStoredAndReadBackWithItsTypes()
        Dim Bll As New ContentBLL
        Dim ServiceTitle = "s" & Unique
        Bll.InsertNewService(ServiceTitle, "o" & Unique, True, 1, Nothing)
        Dim ServiceID = CType(Bll.ContentServiceByServiceTitle(ServiceTitle), Content.ContentServicesDataTable).Single().ContentServiceID
        Dim CategoryID = Bll.InsertNewContentCategoryReturnScopeIdentity(ServiceID, 0, "گروه " & Unique, "", 0, True, 1, Nothing)
        Assert.True(CategoryID > 999)

        ' A detail longer than 4000 characters travels as nvarchar(max).
        Dim Detail = String.Concat(Enumerable.Repeat("متن خبر ", 600))
        Dim Created = New Date(2024, 3, 20, 10, 20, 30, 500)
        Dim ID = Bll.InsertNewContentReturnScopeIdentity(CategoryID, "خبر " & Unique, Detail, Created, Date.Today.AddDays(-1), Nothing, 2, 0, Nothing, False, True)
        Assert.True(ID > 999)
        Assert.True(Bll.InsertNewContentReturnScopeIdentity(CategoryID, "off " & Unique, "", Created, Nothing, Nothing, 1, 0, Nothing, False, False) > 999)

        Dim Item = CType(Bll.ContentsByContentID(ID), Content.ContentsDataTable).Single()
        Assert.Equal(CLng(ID), Item.ContentID)
        Assert.Equal(CLng(CategoryID), Item.ContentCategoryID)
        Assert.Equal(Detail, Item.Detail)
        Assert.Equal(Created, Item.CreationDate)
        Assert.Equal(Date.Today.AddDays(-1), Item.PublishDate)
        Assert.True(Item.IsArchiveDateNull)
        Assert.Equal(CShort(2), Item.CustomOrder)
        Assert.False(Item.Archived)
        Assert.True(Item.Status)

        ' The visitors' list: TOP (3), Status = 'True', Archived = 'False', published by now.
        Dim Listed = CType(Bll.ContentsTop3ByContentServiceTitleANDOwnersignature("o" & Unique, ServiceTitle), Content.ContentsDataTable)
        Assert.Equal(New Long() {ID}, Listed.Select(Function(r) r.ContentID).ToArray())
        ' '%' + @Title + '%'
        Assert.Equal(2, Bll.ContentsSearchByTitle(Unique).Rows.Count)

        ' Its items go with a deleted group (the schema's ON DELETE CASCADE).
        Assert.Equal(1, Bll.DeleteContentCategoryByContentCategoryID(CategoryID))
        Assert.Equal(0, Bll.ContentsSearchByTitle(Unique).Rows.Count)
    End Sub

    <Fact>
    Public Sub ItemsAreDeletedByTheirServiceTitle()
        Dim ID = TestData.NewItem(Unique)
        Assert.Equal(1, New ContentBLL().DeleteContentByContentServiceTitle("s " & Unique))
        Assert.Equal(0, CType(New ContentBLL().ContentsByContentID(ID), Content.ContentsDataTable).Count)
    End Sub

    <Fact>
    Public Sub RefusedStatementIsAnExceptionTheCallerCatches()
        ' The adapter's own Insert sends the title unsized, so the database itself must refuse a
        ' title longer than the column's nvarchar(50), as SQL Server does (error 8152).
        Dim Title = "t" & Unique & New String("x"c, 40)
        Dim Thrown = Assert.Throws(Of SqlException)(Sub() Call New ContentTableAdapters.ContentServicesTableAdapter().Insert(Title, "sig", True, 1, Nothing))
        Assert.Equal(8152, Thrown.Number)
        Assert.Equal(1, New ContentBLL().CountContentServicesByTitle(Title.Substring(0, 50)))
    End Sub
End Class
