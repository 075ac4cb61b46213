' Page helpers: persianDate turns a date into Persian-calendar text through the Persia library,
' and u builds a de.aspx link from an id.
Imports Persia

Partial Public Class cm
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
    Public Function persianDate(ByVal RDate As Date) As String
        Dim d As SunDate = Calendar.ConvertToPersian(RDate)
        Return d.Simple
    End Function

    Public Function u(ByVal id As Long) As String
        Return "de.aspx?id=" & id.ToString
    End Function
End Class
