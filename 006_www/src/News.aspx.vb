' Partial ASP.NET Web Forms page class whose only member is an empty constructor.
Partial Public Class News
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' The base Page constructor still runs implicitly before this empty body.
    ''' </summary>
    Public Sub New()
    End Sub

End Class
