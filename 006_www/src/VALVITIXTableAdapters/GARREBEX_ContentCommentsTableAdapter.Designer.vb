Imports System.Data.SqlClient
Namespace VALVITIXTableAdapters
    
    '''<summary>
    '''Visitors' comments on a content item (GARREBEX_ContentComments); Status True means approved.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class GARREBEX_ContentCommentsTableAdapter
        Inherits SqlTableAdapter
        
        Protected Overrides Function CreateCommands() As SqlCommand()
            Return New SqlCommand() { _
                NewCommand("SELECT CommentID, ContentID, Name, Email, WebPage, Text, InsertDate, Status FROM GARREBEX_ContentComments WHERE (CommentID = @CommentID)", _
                    New SqlParameter("@CommentID", SqlDbType.BigInt, 8)), _
                NewCommand("INSERT INTO GARREBEX_ContentComments (ContentID, Name, Email, WebPage, Text, InsertDate, Status) VALUES (@ContentID, @Name, @Email, @WebPage, @Text, @InsertDate, @Status)", _
                    New SqlParameter("@ContentID", SqlDbType.BigInt, 8), New SqlParameter("@Name", SqlDbType.NVarChar, 500), New SqlParameter("@Email", SqlDbType.NVarChar, 150), _
                    New SqlParameter("@WebPage", SqlDbType.NVarChar, 150), New SqlParameter("@Text", SqlDbType.NVarChar, -1), New SqlParameter("@InsertDate", SqlDbType.DateTime, 8), _
                    New SqlParameter("@Status", SqlDbType.Bit, 1)), _
                NewCommand("UPDATE GARREBEX_ContentComments SET Status = @Status WHERE (CommentID = @Original_CommentID)", _
                    New SqlParameter("@Status", SqlDbType.Bit, 1), New SqlParameter("@Original_CommentID", SqlDbType.BigInt, 8))}
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function CommentBycommentID(ByVal CommentID As Long) As VALVITIX.GARREBEX_ContentCommentsDataTable
            Return GetData(Of VALVITIX.GARREBEX_ContentCommentsDataTable)(0, CommentID)
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overridable Function InsertNewComment(ByVal ContentID As Global.System.Nullable(Of Long), ByVal Name As String, ByVal Email As String, ByVal WebPage As String, ByVal Text As String, ByVal InsertDate As Global.System.Nullable(Of Date), ByVal Status As Global.System.Nullable(Of Boolean)) As Integer
            Return ExecuteCommand(1, False, ContentID, Name, Email, WebPage, Text, InsertDate, Status)
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Function updatecomment(ByVal Status As Global.System.Nullable(Of Boolean), ByVal Original_CommentID As Long) As Integer
            Return ExecuteCommand(2, False, Status, Original_CommentID)
        End Function
    End Class
    
End Namespace
