Imports System.Data.SqlClient
Namespace VALVITIXTableAdapters
    
    '''<summary>
    '''Messages that visitors send from the contact page (GARREBEX_AboutMeTable).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class GARREBEX_AboutMeTableTableAdapter
        Inherits SqlTableAdapter
        
        Protected Overrides Function CreateCommands() As SqlCommand()
            Return New SqlCommand() { _
                NewCommand("INSERT INTO GARREBEX_AboutMeTable (Name, LName, Email, Text, RDate) VALUES (@Name, @LName, @Email, @Text, @RDate)", _
                    New SqlParameter("@Name", SqlDbType.NVarChar, 200), New SqlParameter("@LName", SqlDbType.NVarChar, 200), New SqlParameter("@Email", SqlDbType.NVarChar, 150), _
                    New SqlParameter("@Text", SqlDbType.NVarChar, -1), New SqlParameter("@RDate", SqlDbType.DateTime, 8))}
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overridable Function InsertNewContactMe(ByVal Name As String, ByVal LName As String, ByVal Email As String, ByVal Text As String, ByVal RDate As Global.System.Nullable(Of Date)) As Integer
            Return ExecuteCommand(0, False, Name, LName, Email, Text, RDate)
        End Function
    End Class
    
End Namespace
