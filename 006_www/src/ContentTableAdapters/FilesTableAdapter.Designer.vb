Imports System.Data.SqlClient
Namespace ContentTableAdapters
    
    '''<summary>
    '''Reads and writes the GARREBEX_Files rows (an attachment's file stored in the database) into
    '''the Content DataSet's Files table.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class FilesTableAdapter
        Inherits SqlTableAdapter
        
        Protected Overrides Function CreateCommands() As SqlCommand()
            Return New SqlCommand() { _
                NewCommand("SELECT FileID, ContentAttachmentID, FileContent, FileFormat FROM GARREBEX_Files WHERE (ContentAttachmentID = @ContentAttachmentID)", _
                    New SqlParameter("@ContentAttachmentID", SqlDbType.BigInt, 8)), _
                NewCommand("INSERT INTO GARREBEX_Files (ContentAttachmentID, FileContent, FileFormat) VALUES (@ContentAttachmentID, @FileContent, @FileFormat); SELECT SCOPE_IDENTITY()", _
                    New SqlParameter("@ContentAttachmentID", SqlDbType.BigInt, 8), New SqlParameter("@FileContent", SqlDbType.VarBinary, -1), New SqlParameter("@FileFormat", SqlDbType.NVarChar, 50)), _
                NewCommand("UPDATE GARREBEX_Files SET FileContent = @FileContent, FileFormat = @FileFormat WHERE (ContentAttachmentID = @ContentAttachmentID)", _
                    New SqlParameter("@FileContent", SqlDbType.VarBinary, -1), New SqlParameter("@FileFormat", SqlDbType.NVarChar, 50), New SqlParameter("@ContentAttachmentID", SqlDbType.BigInt, 8))}
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function RetriveFilesByContentAttachmentID(ByVal ContentAttachmentID As Global.System.Nullable(Of Long)) As Content.FilesDataTable
            Return GetData(Of Content.FilesDataTable)(0, ContentAttachmentID)
        End Function
        
        '''<summary>Returns the new FileID (SCOPE_IDENTITY), or Nothing.</summary>
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overridable Function RegisterNewFile(ByVal ContentAttachmentID As Global.System.Nullable(Of Long), ByVal FileContent() As Byte, ByVal FileFormat As String) As Object
            Dim returnValue As Object = ExecuteCommand(1, True, ContentAttachmentID, FileContent, FileFormat)
            If TypeOf returnValue Is Global.System.DBNull Then Return Nothing
            Return returnValue
        End Function
        
        '''<summary>Replaces the file of an attachment; returns the number of rows changed.</summary>
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Function ReviseFile(ByVal ContentAttachmentID As Global.System.Nullable(Of Long), ByVal FileContent() As Byte, ByVal FileFormat As String) As Integer
            Return ExecuteCommand(2, False, FileContent, FileFormat, ContentAttachmentID)
        End Function
    End Class
    
End Namespace
