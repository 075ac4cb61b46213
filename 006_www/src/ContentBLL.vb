' Wraps the generated ContentTableAdapters in a business layer for four linked record kinds:
' content services, categories under a service, contents under a category, and attachments of a
' content with their stored file bytes. Each method builds a fresh adapter, runs one or a few
' adapter queries and maps the outcome to a plain result, so no adapter is shared between calls;
' the only shared state is the Shared FileUploadMode flag and the thumbnail width. Finders hand
' back the adapter's table, or Nothing when an exception is thrown. Most writers return 1 on
' success, -1 when the affected row count or new ID falls outside what they accept, -2 when a
' title check finds a clash, and -1000 when an exception is thrown. Insert and update methods run
' a title count query first and write only if it is zero, and the database-mode attachment inserts
' write the attachment row before the file row that points to it.
Imports System.Data.SqlClient
Public Class ContentBLL
    ''' <summary>
    ''' Nullable and Shared, so one value is seen by every instance in the process; it starts with
    ''' no value until a caller or the constructor assigns it.
    ''' </summary>
    Public Shared FileUploadMode As Boolean?
    ''' <summary>
    ''' Backing store for ThumbWidth, shared by every instance and starting at 100 until something
    ''' assigns a new width.
    ''' </summary>
    Private Shared _ThumbWidth As Integer = 100
    Public Sub New()
        ' Only fills an empty FileUploadMode, so a False assigned before the first instance is
        ' created is kept, and later constructions never overwrite an existing value.
        If Not FileUploadMode.HasValue Then FileUploadMode = True
    End Sub
    ''' <summary>
    ''' Declared without a type, so the property is Object: a value set here is converted to Integer
    ''' when stored, a Double such as 120.7 becomes 121, and a value that cannot convert throws at
    ''' the caller.
    ''' </summary>
    Public Shared Property ThumbWidth()
        Get
            Return _ThumbWidth
        End Get
        Set(ByVal value)
            _ThumbWidth = value
        End Set
    End Property


#Region "Content Service"
#Region "Find"
    Public Function CountContentServicesByTitle(ByVal Title As String) As Integer
        ' Despite its name this returns a flag, not the count: the adapter count is compared with
        ' zero, so 1 means no service uses the title, -1 means one or more do (a count of 3 also
        ' gives -1), and -1000 means the query threw.
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            Dim Count As Integer = 0
            If AAdapter.CountContentServicesByContentServiceTitle(Title) = Count Then
                ' if it is available return true
                Return 1
            Else
                ' if is is not available return false
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function CountContentServicesByOwnerSignature(ByVal Ownersignature As String) As Integer
        ' Same flag scheme as CountContentServicesByTitle, keyed on the owner signature instead: a
        ' zero count gives 1, any positive count gives -1, and an exception gives -1000.
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            Dim Count As Integer = 0
            If AAdapter.CountContentServicesByContentServiceOwnerSignature(Ownersignature) = Count Then
                ' If it is available return true
                Return 1
            Else
                ' If is is not available return false
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    ''' <summary>
    ''' Used for administration
    ''' </summary>
    Public Function ContentServices()
        ' The method has no declared return type, so callers receive Object and must cast it;
        ' Nothing here only ever comes from the Catch, so callers should test for it before
        ' reading rows.
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            Return AAdapter.RetriveContentServices()
        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    Public Function ContentServiceByContentServiceID(ByVal ServiceID As Long) As DataTable
        ' Every finder in this region follows one pattern: a new adapter, one query, and Nothing
        ' in place of any exception, so a caller must check for Nothing as well as for an empty
        ' table.
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            Return AAdapter.RetriveContentServiceByContentServiceID(ServiceID)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Public Function ContentServiceByServiceTitle(ByVal ServiceTitle As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            Return AAdapter.RetriveContentServicesByContentServiceTitle(ServiceTitle)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Public Function ContentServicesByServiceOwnerSignature(ByVal OwnerSignature As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            Return AAdapter.RetriveContentServicesByContentServiceOwnerSignature(OwnerSignature)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Public Function ContentServicesByServiceUserID(ByVal UserID As Long) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            ' The user ID is handed to the adapter unchanged; 0 is not turned into null here,
            ' unlike in the insert and update methods.
            Return AAdapter.RetriveContentServicesByContentServiceUserID(UserID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    '''  Used for Administration
    ''' </summary>
    Public Function ContentServicesStatus(ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            ' The Boolean goes straight to the adapter's status query, so the rows returned depend
            ' on which value the caller passes.
            Return AAdapter.RetriveContentServicesUsingStatus(Status)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    ''' <summary>
    ''' Used for both admin and public part 
    ''' </summary>
    Public Function ContentServiceByContentServiceIDStatus(ByVal ServiceID As Long, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            ' The adapter takes the service ID first and the status second, the same order as this
            ' method's parameters.
            Return AAdapter.RetriveContentServicesByContentServiceIDUsingStatus(ServiceID, Status)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Public Function ContentServiceByServiceTitleStatus(ByVal ServiceTitle As String, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            ' The title and status are passed in the same order as received; a title with no match
            ' gives whatever the adapter returns for an empty result, not Nothing.
            Return AAdapter.RetriveContentServiceByTitleUsingStatus(ServiceTitle, Status)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentServicesByServiceOwnerSignatureStatus(ByVal OwnerSignature As String, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            ' Owner signature first, then status, matching the adapter method's parameter order.
            Return AAdapter.RetriveContentServicesByOwnerSignatureUsingStatus(OwnerSignature, Status)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentServicesByContentServiceTitleANDOwnersignature(ByVal Title As String, ByVal Ownersignature As String, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            ' The adapter takes the owner signature before the title, the reverse of this method's
            ' parameters; keep that order if either signature changes, since both are strings and
            ' a swap would compile silently.
            Dim DTable As DataTable = AAdapter.RetriveContentServicesByContentServiceTitleANDOwnersigature(Ownersignature, Title, Status)
            Return DTable
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentServicesByContentServiceTitleANDOwnersignatureStatus(ByVal Title As String, ByVal Ownersignature As String, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            ' Issues the same adapter call with the same arguments as
            ' ContentServicesByContentServiceTitleANDOwnersignature, so the two methods return the
            ' same rows for the same input.
            Dim DTable As DataTable = AAdapter.RetriveContentServicesByContentServiceTitleANDOwnersigature(Ownersignature, Title, Status)
            Return DTable
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region
    Public Function InsertNewService(ByVal Title As String, ByVal OwnerSignature As String, ByVal Status As Boolean, ByVal CustomOrder As Short, ByVal UserID As Long?) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            Dim Count As Integer = 0
            ' Titles must not repeat across services: any existing row with this title makes the
            ' method return -2 before anything is written.
            If AAdapter.CountContentServicesByContentServiceTitle(Title) = Count Then
                ' A UserID of 0 is stored as null; a null UserID makes UserID = 0 evaluate to
                ' Nothing, which If treats as False, so null is passed through unchanged and both
                ' cases reach the adapter as null.
                Dim ID As Long = AAdapter.RegisterNewContentService(Title, OwnerSignature, Status, CustomOrder, If(UserID = 0, Nothing, UserID))
                ' The adapter result is taken as the new service ID, and only a value above 999
                ' counts as success, so a result of 0 or any value up to 999 gives -1.
                If ID > 999 Then
                    Return 1
                Else
                    Return -1
                End If
            Else
                ' Reached when the title check finds a clash; RegisterNewContentService is never
                ' called on this path.
                Return -2
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function UpdateContentService(ByVal ContentServiceID As Long, ByVal Title As String, ByVal OwnerSignature As String, ByVal Status As Short, ByVal Customorder As Short, ByVal UserID As Long) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            Dim Count As Integer = 0

            ' The clash check is given both the title and the ID of the service being edited, and
            ' only a zero count lets the update proceed; any other count returns -2 without
            ' writing.
            If AAdapter.CountContentServiceByTitleANDNOTContentServiceID(Title, ContentServiceID) = Count Then
                ' Success needs exactly one updated row; an update that touches no row, for
                ' example for a ContentServiceID that does not exist, gives -1.
                If AAdapter.ReviseContentService(Title, OwnerSignature, Status, Customorder, UserID, ContentServiceID) = 1 Then
                    Return 1
                Else
                    Return -1
                End If
            Else
                Return -2
            End If

        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentServiceByContentServiceID(ByVal ContentServiceID As Long) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            ' Deletes in this class follow one rule: 1 only when the adapter reports exactly one
            ' removed row, -1 for zero or several, and -1000 when an exception is thrown.
            Dim Returnvalue As Integer = AAdapter.RemoveContentServiceByContentServiceID(ContentServiceID)
            If Returnvalue = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentServicesByTitle(ByVal Title As String) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            ' If the adapter reports two removed rows for this title, the result is still -1,
            ' because success here means a count of exactly one.
            Dim Returnvalue As Integer = AAdapter.RemoveContentServiceByContentServiceTitle(Title)
            If Returnvalue = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentServicesByOwnerSignature(ByVal OwnerSignature As String) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            ' Same exactly-one rule as the title delete, applied to the owner signature; a
            ' signature owning several services reports more than one row and returns -1.
            Dim Returnvalue As Integer = AAdapter.RemoveContentServiceByContentServiceOwnerSignature(OwnerSignature)
            If Returnvalue = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentServicesByUserID(ByVal UserID As String) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentServicesTableAdapter
            ' The user ID arrives as a String and is handed to the adapter as is, with no parsing
            ' or zero-to-null conversion.
            If AAdapter.RemoveContentServiceByContentServiceUserID(UserID) = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
#End Region
#Region "Content Categories"
#Region "Find"
    Public Function ContentCategoriesByServiceTitleAndOwnersignature(ByVal Title As String, ByVal OwnerSignature As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            ' The adapter receives the owner signature before the title, the reverse of this
            ' method's parameter order.
            Return AAdapter.RetriveContentCategoriesByOwnerSignatureAndTitle(OwnerSignature, Title)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentCategoryByParentID(ByVal ParentID As Long) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            ' Returns only the direct children of ParentID;
            ' DeleteContentCategoryByContentCategoryID calls this at each level to walk the whole
            ' subtree.
            Return AAdapter.RetriveContentCategoriesByContentCategoryParentID(ParentID)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    ''' <summary>
    ''' Used for admin
    ''' </summary>
    Public Function ContentCategories()
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            ' No declared return type, so the adapter's table comes back as Object.
            Return AAdapter.RetriveContentCategories()
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Public Function ContentCategoriesStatus(ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            Return AAdapter.RetriveContentCategoriesUsingStatus(Status)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Rterrives content category by uts id
    ''' </summary>
    Public Function ContentCategoryByContentCategoryID(ByVal ContentCategoryID As Long) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            Return AAdapter.RetriveContentCategoryByContentCategoryID(ContentCategoryID)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Public Function ContentCategoryByContentServiceID(ByVal ContentServiceID As Long) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            ' Lists the categories of one service by its ID; no status filter is applied here,
            ' unlike ContentCategoryByContentServiceIDStatus.
            Return AAdapter.RetriveContentCategoriesByContentServiceID(ContentServiceID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentCategoryByContentServiceIDStatus(ByVal ContentServiceID As Long, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            Return AAdapter.RetriveContentCategoriesByContentServiceIDUsingStatus(ContentServiceID, Status)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentCategoryByContentCategoryTitle(ByVal Title As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            Return AAdapter.RetriveContentCategoryByContentCategoryTitle(Title)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentCategoryByUserID(ByVal UserID As Long) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            Return AAdapter.RetriveContentCategoriesByContentCategoryUserID(UserID)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Public Function ContentCategoryByUserIDStatus(ByVal UserID As Long, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            ' The user ID goes first and the status second, matching the adapter method's order.
            Return AAdapter.RetriveContentCategoriseByUserIDUsingStatus(UserID, Status)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentCategoriesByContentServiceTitle(ByVal ContentServiceTitle As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            Return AAdapter.RetriveContentCategoriesByContentServiceTitle(ContentServiceTitle)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentCategoriesByContentServiceOwnerSignature(ByVal OwnerSignature As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            Return AAdapter.RetriveContentCategoriesByContentServiceOwnerSignature(OwnerSignature)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentCategoriesByContentServiceTitleStatus(ByVal ContentServiceTitle As String, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            ' The adapter takes the status before the service title, the reverse of this method's
            ' parameters.
            Return AAdapter.RetriveContentCategoriesByContentServiceTitleUsingStatus(Status, ContentServiceTitle)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region
    Public Function InsertNewContentCategory(ByVal ContentServiceID As Long, ByVal ParentID As Long?, ByVal Title As String, ByVal URL As String, ByVal VisitCounter As Long, ByVal Status As Boolean, ByVal Customorder As Short, ByVal UserID As Long?) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            ' A ParentID of 0 marks a top-level category, whose clash check is given the title and
            ' the service ID. A null ParentID makes ParentID = 0 evaluate to Nothing, which If
            ' treats as False, so a null parent takes the child branch below.
            If ParentID = 0 Then
                If AAdapter.CountContentCategoryByContentNameANDParentIDisNULL(Title, ContentServiceID) = 0 Then
                    ' Inside this branch ParentID is 0, so the If always yields Nothing and the
                    ' row is stored with a null parent; a UserID of 0 likewise becomes null.
                    Dim ID As Long = AAdapter.RegisterNewContentCategory(ContentServiceID, If(ParentID = 0, Nothing, ParentID), Title, URL, VisitCounter, Status, Customorder, If(UserID = 0, Nothing, UserID))
                    ' Only an ID above 999 is accepted as a successful insert; anything up to 999
                    ' gives -1.
                    If ID > 999 Then
                        Return 1
                    Else
                        Return -1
                    End If
                Else
                    Return -2

                End If
            Else
                ' For a child category the clash check is given only the title and ParentID, not
                ' the service ID; any non-zero count returns -2.
                If AAdapter.CountContentCategoryByContentCategoryTitleANDParentID(Title, ParentID) = 0 Then
                    ' ParentID is non-zero here, so the If passes it through; the insert call is
                    ' kept identical to the top-level branch so both store rows the same way.
                    Dim ID As Long = AAdapter.RegisterNewContentCategory(ContentServiceID, If(ParentID = 0, Nothing, ParentID), Title, URL, VisitCounter, Status, Customorder, If(UserID = 0, Nothing, UserID))
                    If ID > 999 Then
                        Return 1
                    Else
                        Return -1
                    End If
                Else
                    Return -2
                End If
            End If
        Catch ex As Exception
            Return -1000
        End Try

    End Function
    Public Function InsertNewContentCategoryReturnScopeIdentity(ByVal ContentServiceID As Long, ByVal ParentID As Long?, ByVal Title As String, ByVal URL As String, ByVal VisitCounter As Long, ByVal Status As Boolean, ByVal Customorder As Short, ByVal UserID As Long?) As Integer
        Try
            Dim AContentCategoriesTableAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            ' Same checks and insert as InsertNewContentCategory, but success returns the new
            ' category ID instead of 1; callers can tell an ID from the codes -1, -2 and -1000
            ' because any ID returned is above 999.
            If ParentID = 0 Then
                If AContentCategoriesTableAdapter.CountContentCategoryByContentNameANDParentIDisNULL(Title, ContentServiceID) = 0 Then
                    Dim RetID As Long = AContentCategoriesTableAdapter.RegisterNewContentCategory(ContentServiceID, If(ParentID = 0, Nothing, ParentID), Title, URL, VisitCounter, Status, Customorder, If(UserID = 0, Nothing, UserID))
                    If RetID > 999 Then
                        ' RetID is a Long returned through an Integer result, so an ID above
                        ' 2,147,483,647 raises an OverflowException on the conversion, which the
                        ' Catch turns into -1000.
                        Return RetID
                    Else
                        Return -1
                    End If
                Else
                    Return -2
                End If
            Else
                If AContentCategoriesTableAdapter.CountContentCategoryByContentCategoryTitleANDParentID(Title, ParentID) = 0 Then
                    Dim RetID As Long = AContentCategoriesTableAdapter.RegisterNewContentCategory(ContentServiceID, If(ParentID = 0, Nothing, ParentID), Title, URL, VisitCounter, Status, Customorder, If(UserID = 0, Nothing, UserID))
                    If RetID > 999 Then
                        Return RetID
                    Else
                        Return -1
                    End If
                Else
                    Return -2
                End If
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function UpdateContentCategory(ByVal ContentCategoryID As Long, ByVal ContentServiceID As Long, ByVal ParentID As Long?, ByVal Title As String, ByVal URL As String, ByVal VisitCounter As Long, ByVal Status As Boolean, ByVal Customorder As Short, ByVal UserID As Long?) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            If ParentID = 0 Then

                ' Value is nullable, so if CountC yields no value the comparison with Count is
                ' Nothing, the If is not taken, and the method returns -2 without writing.
                Dim Value As Integer?
                Dim Count As Integer = 0
                ' CountC receives the title and this category's own ID; any result other than 0
                ' stops the update.
                Value = AAdapter.CountC(Title, ContentCategoryID)
                If Value = Count Then

                    ' Any result other than exactly one affected row, such as 0 for an unknown
                    ' ContentCategoryID, returns -1; the parent is stored as null because ParentID
                    ' is 0 in this branch.
                    Dim RowEffected As Long = AAdapter.ReviseCollectionCategory(ContentServiceID, If(ParentID = 0, Nothing, ParentID), Title, URL, VisitCounter, Status, Customorder, If(UserID = 0, Nothing, UserID), ContentCategoryID)
                    If RowEffected = 1 Then
                        Return 1
                    Else
                        Return -1
                    End If
                Else
                    Return -2
                End If
            Else
                ' For a child category the clash check receives the title, this category's ID and
                ' ParentID; only a zero count allows the update to run.
                If AAdapter.CountContentCategoryByTitleANDNOTContentCategoryID(Title, ContentCategoryID, ParentID) = 0 Then
                    Dim RowEffected As Long = AAdapter.ReviseCollectionCategory(ContentServiceID, If(ParentID = 0, Nothing, ParentID), Title, URL, VisitCounter, Status, Customorder, If(UserID = 0, Nothing, UserID), ContentCategoryID)
                    If RowEffected = 1 Then
                        Return 1
                    Else
                        Return -1
                    End If

                Else
                    Return -2
                End If
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function UpdateCategoryStatus(ByVal ContentCategoryID As Long, ByVal Status As Boolean) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            ' The adapter takes the status first and the category ID second, the reverse of this
            ' method's parameter order.
            Dim RowEffected As Integer = AAdapter.ReviseContentCategoryStatus(Status, ContentCategoryID)
            If RowEffected = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentCategoryByContentCategoryID(ByVal ContentCategoryID As Long) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            Dim ch As Content.ContentCategoriesDataTable
            ' Children come from ContentCategoryByParentID, whose DataTable is assigned to the
            ' typed table by implicit conversion; if that lookup throws it returns Nothing,
            ' ch.Rows then throws, and the whole call returns -1000.
            ch = ContentCategoryByParentID(ContentCategoryID)
            For Each raw As Content.ContentCategoriesRow In ch.Rows
                ' Depth-first: each child's subtree is removed before its parent, so for category
                ' 5 with child 7 and grandchild 9 the order is 9, then 7, then 5. The children's
                ' return codes are not checked, so a -1000 from one child does not stop the loop.
                DeleteContentCategoryByContentCategoryID(raw.ContentCategoryID)
            Next
            AAdapter.RemoveContentCategoryByContentCategoryID(ContentCategoryID)
            ' Returns 1 once the removal call completes, whatever number of rows it reports, so an
            ' ID with no row also gives 1.
            Return 1
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentCategoryByContentTitle(ByVal ContentTitle As String) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            Dim Returnvalue As Integer = AAdapter.RemoveContentCategoryByContentCategoryTitle(ContentTitle)
            If Returnvalue = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentCategoryByContentUserID(ByVal ContentUserID As Long) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            If AAdapter.RemoveContentCategoriesByContentCategoryUserID(ContentUserID) = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentCategoryByContentServiceID(ByVal ServiceID As Long) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            ' Returns 1 only when exactly one category is reported removed; if the adapter reports
            ' three rows for the service, the result is -1.
            If AAdapter.RemoveContentCategoriesByContentServiceID(ServiceID) = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentCategoryByContentServiceTitle(ByVal ServiceTitle As String) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentCategoriesTableAdapter
            ' The adapter call's name refers to collections, but it is given the content service
            ' title; the exactly-one-row rule still decides the result.
            Dim Returnvalue As Integer = AAdapter.RemoveColectionCategoriesByCollectionServiceTitle(ServiceTitle)
            If Returnvalue = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
#End Region
#Region "Contents"
#Region "Find"
    Public Function ContentsSearchByTitle(ByVal Title As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentsSearchByTitle(Title)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Public Function ContentsSearchByKeyword(ByVal Keyword As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            ' The keyword is passed for both adapter parameters, so both receive the same text.
            Return AAdapter.RetriveContentSearchByKeyword(Keyword, Keyword)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsSearchByCreationDate(ByVal DateOne As Date, ByVal DateTwo As Date) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            ' DateOne and DateTwo are passed in that order with no check that DateOne is the
            ' earlier date; the same holds for the publish and archive searches below.
            Return AAdapter.RetriveContentSearchByCreationDateBetween(DateOne, DateTwo)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsSearchByPublishDate(ByVal DateOne As Date, ByVal DateTwo As Date) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentSearchByPublishDateBetween(DateOne, DateTwo)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsSearchByArchiveDate(ByVal DateOne As Date, ByVal DateTwo As Date) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentSearchByArchiveDateBetween(DateOne, DateTwo)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Used for admin
    ''' </summary>
    Public Function Contents()
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            ' No declared return type, so callers get the full contents table back as Object.
            Return AAdapter.RetriveContents()
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Public Function ContentsStatus(ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentsUsingStatus(Status)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Public Function ContentsByContentID(ByVal ContentID As Long) As DataTable
        Try

            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            ' Returns the row for one content ID regardless of its status;
            ' ContentsByContentIDStatus adds a status filter.
            Return AAdapter.RetriveContentsByContentID(ContentID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByContentIDStatus(ByVal ContentID As Long, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentsByContentIDUsingStatus(ContentID, Status)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    Public Function Contentstop4ByTitleAndOwnersignature(ByVal Title As String, ByVal Ownersignature As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            ' Date.Now, the server's local time at the moment of the call, goes to the adapter
            ' first, followed by the owner signature and then the title, so the result can change
            ' between two identical calls.
            Return AAdapter.RetriveTop4ContentsByTitleAndOwnersignature(Date.Now, Ownersignature, Title)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByContentCategoryID(ByVal CategoryID As Long) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentsByContentCategoryID(CategoryID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByContentCategoryIDStatus(ByVal CategoryID As Long, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentsByContentCategoryIDUsingStatus(CategoryID, Status)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByContentTitle(ByVal Title As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentsByContentTitle(Title)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByContentOwnersihnatureANDArchived(ByVal OwnerSignature As String, ByVal Archived As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            ' Archived is passed first, the reverse of this method's parameter order.
            Return AAdapter.RetriveContentsByOwnersignatureAndArchived(Archived, OwnerSignature)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByContentTitleStatus(ByVal Title As String, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentsByContentsTitleUsingStatus(Title, Status)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByContentUserID(ByVal UserID As Long) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentsByContentUserID(UserID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByContentUserIDStatus(ByVal UserID As Long, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentsByUserIDUsingStatus(UserID, Status)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByContentServiceTitle(ByVal ServiceTitle As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentsByContentServiceTitle(ServiceTitle)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByContentServiceTitleStatus(ByVal ServiceTitle As String, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            ' The status goes before the service title, the reverse of this method's parameters.
            Return AAdapter.RetriveContentsByContentServiceTitleUsingStatus(Status, ServiceTitle)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByArchive(ByVal Archive As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            Return AAdapter.RetriveContentsByArchived(Archive)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByContentServiceTitleANDOwnersignature(ByVal Ownersignature As String, ByVal Title As String, ByVal archived As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            ' The adapter is given archived, the current local time, the owner signature and the
            ' service title in that order, while this method takes signature, title, archived.
            Return AAdapter.RetriveContentsByContentServiceTitleANDOwnersignature(archived, Date.Now, Ownersignature, Title)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsByContentServiceTitleANDOwnersignatureANDCategoryID(ByVal Ownersignature As String, ByVal Title As String, ByVal CategoryID As Long, ByVal archived As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            ' Same ordering as the call above, with CategoryID inserted after archived and before
            ' the current local time.
            Return AAdapter.RetriveContentsByTitleAndPublishDateByCategoryID(archived, CategoryID, Date.Now, Ownersignature, Title)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsTop3ByContentServiceTitleANDOwnersignature(ByVal Ownersignature As String, ByVal Title As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter()
            ' The current local time goes first, then the owner signature, then the service title.
            Return AAdapter.RetriveTop3ContentSByServiceTitleAndOwnerSignatute(Date.Now, Ownersignature, Title)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region
    Public Function InsertNewContentReturnScopeIdentity(ByVal ContentCategoryID As Long, ByVal Title As String, ByVal Detail As String, ByVal CreationDate As Date?, ByVal PublishDate As Date?, ByVal ArchiveDate As Date?, ByVal CustomOrder As Short, ByVal VisitCounter As Long, ByVal UserID As Long?, ByVal Archive As Boolean, ByVal Status As Boolean) As Integer
        Try
            Dim AdAdapter As New ContentTableAdapters.ContentsTableAdapter
            ' Titles must not repeat within one category: a non-zero count for this title and
            ' category returns -2 before anything is written.
            If AdAdapter.CountContentsByTitleANDCategoryID(Title, ContentCategoryID) = 0 Then
                ' All three dates are stored exactly as given, unlike InsertNewContent, which
                ' shifts the creation date first.
                Dim RetID As Long = AdAdapter.RegisterNewContent(ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, If(UserID = 0, Nothing, UserID), Archive, Status)
                If RetID > 999 Then
                    ' Returns the new content ID instead of 1; an ID above Integer.MaxValue raises
                    ' an OverflowException on the narrowing and ends in -1000.
                    Return RetID
                Else
                    Return -1
                End If
            Else
                Return -2
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function InsertNewContent(ByVal ContentCategoryID As Long, ByVal Title As String, ByVal Detail As String, ByVal CreationDate As Date?, ByVal PublishDate As Date?, ByVal ArchiveDate As Date?, ByVal CustomOrder As Short, ByVal VisitCounter As Long, ByVal UserID As Long?, ByVal Archive As Boolean, ByVal Status As Boolean) As Integer
        Try
            ' CreationDate must have a value: converting a null Date? throws, and the Catch
            ' returns -1000 before any check or write.
            Dim DateAsString As System.DateTime = CType(CreationDate, System.DateTime)
            ' ToUniversalTime treats a date of Local or Unspecified kind as server local time and
            ' leaves a Utc date unchanged.
            Dim UniversalTime As System.DateTime = DateAsString.ToUniversalTime()
            ' The stored creation date is UTC plus a fixed 210 minutes, independent of the
            ' server's zone; for example 09:00 on a server at UTC+1 becomes 08:00 UTC, and 11:30
            ' is stored.
            Dim LocalTime As System.DateTime = UniversalTime.AddMinutes(+210)
            Dim AdAdapter As New ContentTableAdapters.ContentsTableAdapter
            If AdAdapter.CountContentsByTitleANDCategoryID(Title, ContentCategoryID) = 0 Then
                ' Only the creation date is shifted; PublishDate and ArchiveDate reach the adapter
                ' unchanged.
                Dim RetID As Long = AdAdapter.RegisterNewContent(ContentCategoryID, Title, Detail, LocalTime, PublishDate, ArchiveDate, CustomOrder, VisitCounter, If(UserID = 0, Nothing, UserID), Archive, Status)
                ' Unlike InsertNewContentReturnScopeIdentity, success returns 1 rather than the
                ' new ID.
                If RetID > 999 Then
                    Return 1
                Else
                    Return -1
                End If
            Else
                Return -2
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function UpdateContentsStatus(ByVal ContentID As Long, ByVal Status As Boolean) As Integer
        Try
            Dim AAdaAapter As New ContentTableAdapters.ContentsTableAdapter
            ' Status is the first adapter argument and the content ID the second; success needs
            ' exactly one changed row.
            Dim RowEffected As Integer = AAdaAapter.ReviseContentStatus(Status, ContentID)
            If RowEffected = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function UpdateContentTitleByContentCategoryID(ByVal ContentCategoryID As Long, ByVal Title As String) As Integer
        Try
            Dim AAdaAapter As New ContentTableAdapters.ContentsTableAdapter
            ' Passes the title and the category ID to the adapter; if it reports two changed rows
            ' the result is -1, since only a count of exactly one is success.
            Dim RowEffected As Integer = AAdaAapter.ReviseContentCategoryByContentCategoryID(Title, ContentCategoryID)
            If RowEffected = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function UpdateContent(ByVal ContentID As Long, ByVal ContentCategoryID As Long, ByVal Title As String, ByVal Detail As String, ByVal CreationDate As Date?, ByVal PublishDate As Date?, ByVal ArchiveDate As Date?, ByVal CustomOrder As Short, ByVal VisitCounter As Long, ByVal UserID As Long?, ByVal Archive As Boolean, ByVal Status As Boolean) As Integer
        Try
            Dim AAdaAapter As New ContentTableAdapters.ContentsTableAdapter
            ' This clash check takes the category ID before the title, while
            ' CountContentsByTitleANDCategoryID takes the title first; ContentID is passed as
            ' well, and only a zero count allows the update.
            If AAdaAapter.CountContentByTitleANDCategoryIDANDNOTContentID(ContentCategoryID, Title, ContentID) = 0 Then
                ' All dates are stored as given, with no shift like InsertNewContent's, so a
                ' creation date read back and saved again keeps its stored value.
                Dim RowEffected As Integer = AAdaAapter.ReviseContent(ContentCategoryID, Title, Detail, CreationDate, PublishDate, ArchiveDate, CustomOrder, VisitCounter, If(UserID = 0, Nothing, UserID), Archive, Status, ContentID)
                If RowEffected = 1 Then
                    Return 1
                Else
                    Return -1
                End If
            Else
                Return -2
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function UpdateArchive(ByVal Archive As Boolean, ByVal ContentID As Long) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter
            ' The archive flag is passed before the content ID; exactly one changed row gives 1.
            If AAdapter.ReviseArchive(Archive, ContentID) = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentByContentID(ByVal ContentID As Long) As Integer
        Try
            Dim AAdaAapter As New ContentTableAdapters.ContentsTableAdapter
            Dim RowEffected As Integer = AAdaAapter.RemoveContentByContentID(ContentID)
            If RowEffected = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentByContentCaregoryID(ByVal ContentCategoryID As Long) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter
            ' Returns 1 only when exactly one content is reported removed; a category with no
            ' contents gives -1.
            If AAdapter.RemoveContentsByContentCategoryID(ContentCategoryID) = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentByContentUserID(ByVal ContentUserID As Long) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter
            If AAdapter.RemoveContentsByContentUserID(ContentUserID) = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentByContentServiceTitle(ByVal ContentServiceTitle As String) As Integer
        Try
            Dim AAdaAapter As New ContentTableAdapters.ContentsTableAdapter
            Dim RowEffected As Integer = AAdaAapter.RemoveContentsByContentServiceTitle(ContentServiceTitle)
            If RowEffected = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteContentByContentTitle(ByVal ContentTitle As String) As Integer
        Try
            Dim AAdaAapter As New ContentTableAdapters.ContentsTableAdapter
            Dim RowEffected As Integer = AAdaAapter.RemoveContentsByTitle(ContentTitle)
            If RowEffected = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    ''' <summary>
    ''' To be used for moving the whole contents of one collection category to another collection category 
    ''' </summary>
    Public Function CountContentsByContentCategoryID(ByVal ContentCategoryID As Long) As Integer
        Try
            'It returns minus if it is not able to do so
            Dim AAdapter As New ContentTableAdapters.ContentsTableAdapter
            ' The raw count is returned, so 0 is a valid result and only -1000 signals that an
            ' exception was thrown.
            Dim RetValue As Integer = AAdapter.CountContentsByContentCategoryID(ContentCategoryID)
            Return RetValue
        Catch ex As Exception
            Return -1000
        End Try

    End Function

#End Region
#Region "Content Attachments"
#Region "Find"
    Public Function ContentAttachmentsByContentIDStatusIsDefult(ByVal ContentID As Long) As DataTable
        Try
            Dim AAdaapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            ' Looks up the default attachments of one content through the adapter query for
            ' IsDefault true.
            Return AAdaapter.RetriveContentAttachmentsByContentIDAndIsDefaultTRUE(ContentID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentAttachmentsByContentIDAndIsDefaultTrue(ByVal ContentID As Long) As DataTable
        Try
            Dim AAdaapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            ' Calls the same adapter query as ContentAttachmentsByContentIDStatusIsDefult, so both
            ' return identical tables for the same ID.
            Return AAdaapter.RetriveContentAttachmentsByContentIDAndIsDefaultTRUE(ContentID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function MaxContentAttachmentIDByServiceTitleANDOwnerSignature(ByVal Title As String, ByVal Ownersignature As String, ByVal status As Boolean) As Long
        Try
            Dim AAdapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            ' The adapter receives the status, then the owner signature, then the title; an
            ' exception gives -1000, which callers must not mistake for an ID.
            Dim RetValue As Long = AAdapter.RetriveMAXContentAttachmentIDByContentServiceTitleANDOwnersignature(status, Ownersignature, Title)

            Return RetValue
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function CountAttachmentByContentID(ByVal ContentID As Long) As Long
        ' There is no Try block here: unlike the other methods, an adapter exception reaches the
        ' caller instead of becoming -1000.
        Dim AAdapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
        Dim RetValue As Long = AAdapter.CountContentAttachmentByContentID(ContentID)
        Return RetValue

    End Function
    ''' <summary>
    ''' Used for administration
    ''' </summary>
    Public Function ContentAttachments()
        Try
            Dim AAdapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            ' No declared return type, so the attachments table comes back as Object.
            Return AAdapter.RetriveContentAttachments

        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentAttachmentsByContentAttachmentID(ByVal ContentAtatchmentID As Long) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentAttachmentsTableAdapter()
            Return AAdapter.RetriveContentsAttachmentByContentAttachmentID(ContentAtatchmentID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentAttachmentsByContentID(ByVal ContentID As Long) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            Return AAdapter.RetriveContentAttachmentsByContentID(ContentID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentAttachmentsByContentIDTop1(ByVal ContentID As Long) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            ' Returns the single attachment row the adapter's top-one query picks for this
            ' content.
            Return AAdapter.RetriveContentAttachmentByContentIDTOP1(ContentID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentAttachmentsByContentIDStatus(ByVal ContentID As Long, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            Return AAdapter.RetriveContentAttachmentByContentIDUsingStatus(ContentID, Status)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentAttachmentsBycontentTitle(ByVal contentTitle As String) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            Return AAdapter.RetriveContentAttachmentsByContentsTitle(contentTitle)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentsFilesByContentAttachmentID(ByVal ContentAttachmentID As Long) As DataTable
        Try
            Dim AAadapter As New ContentTableAdapters.FilesTableAdapter
            ' Reads from the files table, not the attachments table, keyed on the attachment ID
            ' that each file row points to.
            Return AAadapter.RetriveFilesByContentAttachmentID(ContentAttachmentID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function ContentAttachmentsBycontentTitleStatus(ByVal contentTitle As String, ByVal Status As Boolean) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            Return AAdapter.RetriveContentAttachmentByContentsTitleUsingStatus(Status, contentTitle)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function FilesByFileID(ByVal ContentAttachmentID As Long) As DataTable
        Try
            Dim AAdapter As New ContentTableAdapters.FilesTableAdapter
            ' Despite its name this looks up files by attachment ID, using the same query as
            ' ContentsFilesByContentAttachmentID.
            Return AAdapter.RetriveFilesByContentAttachmentID(ContentAttachmentID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region
    Public Function AddNewFileAttachmentDataBaseModeReturnScopeIdentity(ByVal Title As String, ByVal Description As String, ByVal ContentID As Long, ByVal VisitCounter As Long, ByVal UserID As Long?, ByVal CustomOrder As Short, ByVal Status As Boolean, ByVal FileContent As Byte(), ByVal FileFormat As String, ByVal IsDefault As Boolean?) As Integer
        ' Despite the name, success returns 1, not an ID; the locals hold the IDs the two adapters
        ' return, and each must exceed 999 before the next step runs.
        Try

            Dim AttachmentTableAdapter As New ContentTableAdapters.ContentAttachments2TableAdapter
            Dim FileTableAdapter As New ContentTableAdapters.FilesTableAdapter
            Dim AttachmentScopIdentity, FileScopIdentity, NewAttachmentScopIdentity, FileScopIdentity2 As Long
            ' The clash check is on the title within one content, and -2 is returned before any
            ' default flag is changed or any row is written.
            If AttachmentTableAdapter.CountContentAttachmentByContentIDANDContentAttachmentTitle(Title, ContentID) = 0 Then
                'if it is not available the following code is processed
                Dim IsdfaultTrue As Boolean = True
                ' IsDefault is Boolean?, so a null value makes this comparison Nothing, which If
                ' treats as False, and the attachment is inserted as non-default.
                If IsDefault = IsdfaultTrue Then
                    'If there is any record with IsDefualt TRUE then all are changed to false
                    'After that the new record is inserted by IsDefult known as true 
                    AttachmentTableAdapter.ReviseAllIsDefalutTrueToFalse(False, ContentID)
                    ' The clearing above is not rolled back: if this insert or the file insert
                    ' fails, the flags already cleared stay cleared.
                    AttachmentScopIdentity = AttachmentTableAdapter.RegisterNewContentAttachment(Title, Description, ContentID, Nothing, True, VisitCounter, If(UserID = 0, Nothing, UserID), CustomOrder, Status)
                    If AttachmentScopIdentity > 999 Then
                        ' The file row is tied to the new attachment through its ID; FileContent
                        ' and FileFormat are passed unchanged, with no size or format check here.
                        FileScopIdentity = FileTableAdapter.RegisterNewFile(AttachmentScopIdentity, FileContent, FileFormat)
                        If FileScopIdentity > 999 Then
                            'Both File and Attachment have been inserted
                            Return 1
                        Else
                            'The record is made but no "File Content" exists related to it
                            Return -1
                        End If
                    Else
                        'The record is not made at all in content attachment (let us call this attachment) yet
                        Return -1
                    End If
                Else
                    'A new record is made with ISDEFULT Value  = FALSE
                    NewAttachmentScopIdentity = AttachmentTableAdapter.RegisterNewContentAttachment(Title, Description, ContentID, Nothing, False, VisitCounter, If(UserID = 0, Nothing, UserID), CustomOrder, Status)
                    If NewAttachmentScopIdentity > 999 Then
                        'The record of attachment inserted successfully
                        'Therefor inserting the file 
                        FileScopIdentity2 = FileTableAdapter.RegisterNewFile(NewAttachmentScopIdentity, FileContent, FileFormat)
                        If FileScopIdentity2 > 999 Then
                            Return 1
                        Else
                            Return -1
                        End If
                    Else
                        'attachment record insertion failed
                        Return -1
                    End If
                End If
            Else
                'If another attachment record is available with the same Title and content ID
                Return -2
            End If
        Catch ex As Exception

            Return -1000

        End Try
    End Function
    Public Function AddNewFileAttachmentDataBaseMode(ByVal Title As String, ByVal Description As String, ByVal ContentID As Long, ByVal VisitCounter As Long, ByVal UserID As Long?, ByVal CustomOrder As Short, ByVal Status As Boolean, ByVal FileContent As Byte(), ByVal FileFormat As String, ByVal IsDefault As Boolean?) As Integer
        Try

            Dim AttachmentTableAdapter As New ContentTableAdapters.ContentAttachments2TableAdapter
            Dim FileTableAdapter As New ContentTableAdapters.FilesTableAdapter
            Dim AttachmentScopIdentity, NewAttachmentScopIdentity, FileAffectedRowsCount, FileAffectedRowsCount2 As Long
            Dim IsDefaltTrue2FalseAffectedRowsCount As Integer
            ' Same steps and result codes as AddNewFileAttachmentDataBaseModeReturnScopeIdentity;
            ' the count returned by the default-clearing call is stored but does not change the
            ' result.
            If AttachmentTableAdapter.CountContentAttachmentByContentIDANDContentAttachmentTitle(Title, ContentID) = 0 Then
                Dim IsDefaultTrue As Boolean = True
                If IsDefault = IsDefaultTrue Then
                    IsDefaltTrue2FalseAffectedRowsCount = AttachmentTableAdapter.ReviseAllIsDefalutTrueToFalse(False, ContentID)
                    AttachmentScopIdentity = AttachmentTableAdapter.RegisterNewContentAttachment(Title, Description, ContentID, Nothing, True, VisitCounter, If(UserID = 0, Nothing, UserID), CustomOrder, Status)
                    If AttachmentScopIdentity > 999 Then
                        FileAffectedRowsCount = FileTableAdapter.RegisterNewFile(AttachmentScopIdentity, FileContent, FileFormat)
                        ' The file result must exceed 999, the same test applied to the attachment
                        ' ID above.
                        If FileAffectedRowsCount > 999 Then
                            Return 1
                        Else
                            Return -1
                        End If
                    Else
                        Return -1
                    End If
                Else
                    NewAttachmentScopIdentity = AttachmentTableAdapter.RegisterNewContentAttachment(Title, Description, ContentID, Nothing, False, VisitCounter, If(UserID = 0, Nothing, UserID), CustomOrder, Status)
                    If NewAttachmentScopIdentity > 999 Then
                        FileAffectedRowsCount2 = FileTableAdapter.RegisterNewFile(NewAttachmentScopIdentity, FileContent, FileFormat)
                        If FileAffectedRowsCount2 > 999 Then
                            Return 1
                        Else
                            Return -1
                        End If
                    Else
                        Return -1
                    End If
                End If
            Else
                Return -2
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function AddNewFileAttachmentFileMode(ByVal Title As String, ByVal Description As String, ByVal ContentID As Long, ByVal AttachmentFileURL As String, ByVal VisitCounter As Long, ByVal UserID As Long?, ByVal CustomOrder As Short, ByVal Status As Boolean, ByVal IsDefault As Boolean?) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            Dim FAdapter As New ContentTableAdapters.FilesTableAdapter
            Dim ScopIdentity, ScopIdentity2 As Long
            ' File mode records only AttachmentFileURL on the attachment row through
            ' ContentAttachmentsTableAdapter, and no file row is written on either branch.
            If AAdapter.CountContentAttachmentByContentIDANDContentAttachmentTitle(Title, ContentID) = 0 Then
                Dim IsDefaultTrue As Boolean = True
                If IsDefault = IsDefaultTrue Then
                    ' Clears the existing defaults for this content, passing 0 for the flag where
                    ' the database-mode methods pass False.
                    AAdapter.ReviseAllIsDefalutTrueToFalse(0, ContentID)
                    ' IsDefault is passed through as given, which is True in this branch; in the
                    ' other branch it may be False or null and is likewise passed unchanged.
                    ScopIdentity = AAdapter.RegisterNewContentAttachment(Title, Description, ContentID, AttachmentFileURL, IsDefault, VisitCounter, If(UserID = 0, Nothing, UserID), CustomOrder, Status)
                    If ScopIdentity > 999 Then
                        Return 1
                    Else
                        Return -1
                    End If
                Else
                    ScopIdentity2 = AAdapter.RegisterNewContentAttachment(Title, Description, ContentID, AttachmentFileURL, IsDefault, VisitCounter, If(UserID = 0, Nothing, UserID), CustomOrder, Status)
                    If ScopIdentity2 > 999 Then
                        Return 1
                    Else
                        Return -1
                    End If
                End If
            Else
                Return -2
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function UpdateAttachment(ByVal ContentAttachmentID As Long, ByVal Title As String, ByVal Description As String, ByVal ContentID As Long, ByVal AttachmentFileURL As String, ByVal VisitCounter As Long, ByVal UserID As Long?, ByVal CustomOrder As Short, ByVal Status As Boolean, ByVal IsDefault As Boolean?) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentAttachments2TableAdapter
            ' The clash check receives the title, the content ID and this attachment's ID; only a
            ' zero count lets the update run, any other returns -2.
            If AAdapter.CountContentAttachmentByTitleANDContentIDANDNOTContentAttachmentID(Title, ContentID, ContentAttachmentID) = 0 Then
                Dim IsDefaultTrue As Boolean = True
                If IsDefault = IsDefaultTrue Then
                    ' Clearing every default for the content also clears this attachment's own
                    ' flag, which the update below sets back to True; if that update then affects
                    ' no row, the flag stays cleared.
                    AAdapter.ReviseAllIsDefalutTrueToFalse(0, ContentID)
                    If AAdapter.ReviseContentAttachment(Title, Description, ContentID, AttachmentFileURL, True, VisitCounter, If(UserID = 0, Nothing, UserID), CustomOrder, Status, ContentAttachmentID) = 1 Then
                        Return 1
                    Else
                        Return -1
                    End If
                Else
                    ' A null IsDefault takes this branch and is written as False, so an update
                    ' stores a definite flag in both branches.
                    If AAdapter.ReviseContentAttachment(Title, Description, ContentID, AttachmentFileURL, False, VisitCounter, If(UserID = 0, Nothing, UserID), CustomOrder, Status, ContentAttachmentID) = 1 Then
                        Return 1
                    Else
                        Return -1
                    End If
                End If
            Else
                Return -2
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function UpdateContentAttachmentStatus(ByVal Status As Boolean, ByVal AttachmentID As Long) As Integer
        ' Declared outside the Try so both checks can read it; since RowEffected either equals 1
        ' or does not, one of the two Returns runs whenever no exception occurs.
        Dim RowEffected As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentAttachments2TableAdapter
            RowEffected = AAdapter.ReviseContentAttachmentStatus(Status, AttachmentID)
            If RowEffected = 1 Then
                Return 1
            End If
            If RowEffected <> 1 Then
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try

    End Function
    Public Function UpdateFile(ByVal ContentAttachmentID As Long, ByVal FileContent As Byte(), ByVal FileFormat As String) As Integer
        ' On an exception the function returns -1000, like the other write methods.
        Try
            Dim AAdapter As New ContentTableAdapters.FilesTableAdapter
            ' Success needs exactly one changed row; an attachment whose file row was never
            ' written, such as one added in file mode, gives -1.
            If AAdapter.ReviseFile(ContentAttachmentID, FileContent, FileFormat) = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try

    End Function
    Public Function DeleteContentAttachmentByContentIDAndIsDefaultTrue(ByVal ContentID As Long) As Integer
        Try
            Dim AAdapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            ' Calls the adapter's delete for this content's default attachments; a content with no
            ' default gives 0 rows and so returns -1.
            If AAdapter.DeleteContentAttachmentByContentIDAndIsDefaultTRUE(ContentID) = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteAttachmentByContentAttachmentID(ByVal ContentAttachmentID As Long) As Integer
        Try
            Dim AAdaapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            Dim Row As Integer = AAdaapter.RemoveContentAttachmentByContentAttachmentID(ContentAttachmentID)
            If Row = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteAttachmentByContentID(ByVal ContentID As Long) As Integer
        Try
            Dim AAdaapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            ' If the adapter reports several removed attachments for this content, the result is
            ' -1 under the exactly-one rule.
            If AAdaapter.RemoveContentAttachmentByContentID(ContentID) = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteAttachmentByUserID(ByVal UserID As Long) As Integer
        Try
            Dim AAdaapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            ' Calls RemoveContentsbyUserID on the attachments adapter; the same exactly-one-row
            ' rule decides between 1 and -1.
            If AAdaapter.RemoveContentsbyUserID(UserID) = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
    Public Function DeleteAttachmentByTitle(ByVal Title As String) As Integer
        Try
            Dim AAdaapter As New ContentTableAdapters.ContentAttachmentsTableAdapter
            ' An attachment title shared by several rows reports more than one removed row and
            ' returns -1.
            Dim Row As Integer = AAdaapter.RemoveContentAttachmentByTitle(Title)
            If Row = 1 Then
                Return 1
            Else
                Return -1
            End If
        Catch ex As Exception
            Return -1000
        End Try
    End Function
#End Region
End Class
