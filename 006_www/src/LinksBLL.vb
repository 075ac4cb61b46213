''' <summary>
''' The links directory's business class, on the LinksDALTableAdapters. As in ContentBLL, write
''' methods report their outcome as a number: 1 for success, -1 when the database did not return the
''' expected result, -2 when the title is already taken (or, for a delete, the group no longer
''' exists), and -1000 when an exception was caught. Lookup methods return Nothing instead of
''' throwing. A ParentID of null or 0 means a top-level group and is stored as null; a UserID of 0
''' or null is stored as null.
''' </summary>
<System.ComponentModel.DataObject(True)> _
Public Class LinksBLL
    Private _LinkServicesAdapter As LinksDALTableAdapters.LinkServicesTableAdapter
    Private _LinkCategoriesAdapter As LinksDALTableAdapters.LinkCategoriesTableAdapter
    Private _LinksAdapter As LinksDALTableAdapters.LinksTableAdapter

    Protected ReadOnly Property LinkServicesAdapter() As LinksDALTableAdapters.LinkServicesTableAdapter
        Get
            If _LinkServicesAdapter Is Nothing Then _LinkServicesAdapter = New LinksDALTableAdapters.LinkServicesTableAdapter
            Return _LinkServicesAdapter
        End Get
    End Property
    Protected ReadOnly Property LinkCategoriesAdapter() As LinksDALTableAdapters.LinkCategoriesTableAdapter
        Get
            If _LinkCategoriesAdapter Is Nothing Then _LinkCategoriesAdapter = New LinksDALTableAdapters.LinkCategoriesTableAdapter
            Return _LinkCategoriesAdapter
        End Get
    End Property
    Protected ReadOnly Property LinksAdapter() As LinksDALTableAdapters.LinksTableAdapter
        Get
            If _LinksAdapter Is Nothing Then _LinksAdapter = New LinksDALTableAdapters.LinksTableAdapter
            Return _LinksAdapter
        End Get
    End Property

    ''' <summary>Runs a lookup; Nothing when it throws.</summary>
    Private Shared Function Lookup(Of T)(ByVal Read As Func(Of T)) As T
        Try
            Return Read()
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Runs a write that returns the number of rows it changed, or -2, and gives the class's code:
    ''' 1 when exactly one row changed, -2 as returned, -1 otherwise, -1000 when it throws.
    ''' </summary>
    Private Shared Function Outcome(ByVal Write As Func(Of Integer)) As Integer
        Try
            Dim Result As Integer = Write()
            If Result = 1 OrElse Result = -2 Then Return Result
            Return -1
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    ''' <summary>An insert's new identity (SCOPE_IDENTITY) counts as one row added when it is above 0.</summary>
    Private Shared Function Added(ByVal NewID As Object) As Integer
        Return If(CLng(NewID) > 0, 1, 0)
    End Function

#Region "Link Services"
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, True)> _
    Public Function LinkServices() As LinksDAL.LinkServicesDataTable
        Return Lookup(Function() LinkServicesAdapter.RetrieveLinkServices())
    End Function
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function LinkServiceByLinkServiceID(ByVal LinkServiceID As Long) As LinksDAL.LinkServicesDataTable
        Return Lookup(Function() LinkServicesAdapter.RetrieveLinkServiceByLinkServiceID(LinkServiceID))
    End Function
#End Region

#Region "Link Categories"
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function LinkCategoriesByServiceID(ByVal LinkServiceID As Long?) As LinksDAL.LinkCategoriesDataTable
        Return Lookup(Function() LinkCategoriesAdapter.RetrieveLinkCategoriesByLinkServiceID(LinkServiceID))
    End Function
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function LinkCategoriesByParentID(ByVal ParentID As Long?) As LinksDAL.LinkCategoriesDataTable
        Return Lookup(Function() LinkCategoriesAdapter.RetriveLinkCategoriesByParentID(ParentID))
    End Function
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function LinkCategoryByLinkCategoryID(ByVal LinkCategoryID As Long) As LinksDAL.LinkCategoriesDataTable
        Return Lookup(Function() LinkCategoriesAdapter.RetrieveCategoryByCategoryID(LinkCategoryID))
    End Function
    ''' <summary>
    ''' Top-level titles must be unique among top-level groups, other titles among the groups of the
    ''' same parent; a clash gives -2 before anything is written.
    ''' </summary>
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Function AddNewLinkCategory(ByVal ParentID As Long?, ByVal LinkServiceID As Long, ByVal Title As String, ByVal Description As String, ByVal UserID As Long?, ByVal CustomOrder As Short, ByVal Status As Boolean) As Integer
        Return Outcome(Function()
                           Dim Count As Integer
                           If ParentID.GetValueOrDefault = 0 Then
                               Count = LinkCategoriesAdapter.CountLinkCategoryByTitleParentIDNull(Title)
                           Else
                               Count = LinkCategoriesAdapter.CountLinkCategoryByTitleParentID(Title, ParentID)
                           End If
                           If Count <> 0 Then Return -2
                           Return Added(LinkCategoriesAdapter.RegisterNewLinkCategory(If(ParentID = 0, Nothing, ParentID), LinkServiceID, Title, Description, If(UserID = 0, Nothing, UserID), CustomOrder, Status))
                       End Function)
    End Function
    ''' <summary>
    ''' The title check excludes this group itself, so saving with its current title passes.
    ''' </summary>
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function UpdateLinkCategoryByLinkCategoryID(ByVal ParentID As Long?, ByVal LinkServiceID As Long, ByVal Title As String, ByVal Description As String, ByVal UserID As Long?, ByVal CustomOrder As Short, ByVal Status As Boolean, ByVal LinkCategoryID As Long) As Integer
        Return Outcome(Function()
                           Dim Count As Integer
                           If ParentID.GetValueOrDefault = 0 Then
                               Count = LinkCategoriesAdapter.CountLinkCategoriesByTitleLinkCategoryIDParentIDNUll(Title, LinkCategoryID)
                           Else
                               Count = LinkCategoriesAdapter.CountLinkCategoriesByTitleLinkCategoryIDParentID(Title, LinkCategoryID, ParentID)
                           End If
                           If Count <> 0 Then Return -2
                           Return LinkCategoriesAdapter.ReviseLinkCategoryByLinkCategoryID(If(ParentID = 0, Nothing, ParentID), LinkServiceID, Title, Description, If(UserID = 0, Nothing, UserID), CustomOrder, Status, LinkCategoryID)
                       End Function)
    End Function
    Public Function UpdateLinkCategoryStatus(ByVal Status As Boolean, ByVal LinkCategoryID As Long) As Integer
        Return Outcome(Function() LinkCategoriesAdapter.ReviseLinkCategoryStatusByLinkCategoryID(Status, LinkCategoryID))
    End Function
    ''' <summary>
    ''' Removes the group with its links and, depth first, its sub-groups. A group that no longer
    ''' exists (for example one already removed with its parent in the same selection) gives -2.
    ''' </summary>
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Delete, True)> _
    Public Function DeletelinkCategoryByLinkCategoryID(ByVal LinkCategoryID As Long) As Integer
        Return Outcome(Function()
                           If LinkCategoriesAdapter.CountLinkCategoriesByLinkCategoryID(LinkCategoryID) = 0 Then Return -2
                           For Each Child As LinksDAL.LinkCategoriesRow In LinkCategoriesAdapter.RetriveLinkCategoriesByParentID(LinkCategoryID)
                               DeletelinkCategoryByLinkCategoryID(Child.LinkCategoryID)
                           Next
                           LinksAdapter.RemoveLinksByLinkCategoryID(LinkCategoryID)
                           Return LinkCategoriesAdapter.RemoveLinkCategoryByLinkCategoryID(LinkCategoryID)
                       End Function)
    End Function
#End Region

#Region "Links"
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function LinksByLinkID(ByVal LinkID As Long) As LinksDAL.LinksDataTable
        Return Lookup(Function() LinksAdapter.RetrieveLinksByLinkID(LinkID))
    End Function
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function LinksByLinkCategoryID(ByVal LinkCategoryID As Long?) As LinksDAL.LinksDataTable
        Return Lookup(Function() LinksAdapter.RetrieveLinksByLinkCategoryID(LinkCategoryID))
    End Function
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function LinksByServiceName(ByVal ServiceName As String) As LinksDAL.LinksDataTable
        Return Lookup(Function() LinksAdapter.RetrieveLinksByServiceName(ServiceName))
    End Function
    ''' <summary>
    ''' Link titles must be unique within their group; a clash gives -2 before anything is written.
    ''' </summary>
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Function AddNewLink(ByVal LinkCategoryID As Long, ByVal Title As String, ByVal Description As String, ByVal URL As String, ByVal UserID As Long?, ByVal CustomOrder As Short, ByVal Status As Boolean, ByVal ThumbImage As Byte(), ByVal ThumbImageType As String) As Integer
        Return Outcome(Function()
                           If LinksAdapter.CountLinksByTitleLinkCategoryID(Title, LinkCategoryID) <> 0 Then Return -2
                           Return Added(LinksAdapter.RegisterNewLink(LinkCategoryID, Title, Description, URL, If(UserID = 0, Nothing, UserID), CustomOrder, Status, ThumbImage, ThumbImageType))
                       End Function)
    End Function
    ''' <summary>
    ''' Keeps the stored thumbnail (UpdateLinkThumbImage replaces it). The title check excludes this
    ''' link itself.
    ''' </summary>
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function UpdateLinkByLinkID(ByVal LinkID As Long, ByVal LinkCategoryID As Long, ByVal Title As String, ByVal Description As String, ByVal URL As String, ByVal UserID As Long?, ByVal CustomOrder As Short, ByVal Status As Boolean) As Integer
        Return Outcome(Function()
                           If LinksAdapter.CountLinksByTitleLinkCategoryIDLinkID(Title, LinkCategoryID, LinkID) <> 0 Then Return -2
                           Return LinksAdapter.ReviseLinkByLinkID(LinkCategoryID, Title, Description, URL, If(UserID = 0, Nothing, UserID), CustomOrder, Status, LinkID)
                       End Function)
    End Function
    Public Function UpdateLinkStatus(ByVal Status As Boolean, ByVal LinkID As Long) As Integer
        Return Outcome(Function() LinksAdapter.ReviseLinkStatusByLinkID(Status, LinkID))
    End Function
    Public Function UpdateLinkThumbImage(ByVal ThumbImage As Byte(), ByVal ThumbImageType As String, ByVal LinkID As Long) As Integer
        Return Outcome(Function() LinksAdapter.ReviseLinkThumbImageByLinkID(ThumbImage, ThumbImageType, LinkID))
    End Function
    <System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Delete, True)> _
    Public Function DeleteLinkByLinkID(ByVal LinkID As Long) As Integer
        Return Outcome(Function() LinksAdapter.RemoveLinkByLinkID(LinkID))
    End Function
#End Region
End Class
