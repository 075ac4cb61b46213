Imports Persia

Partial Public Class comment
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
    ''' <summary>
    ''' Looks up the comment by id and returns a prefixed label with its author's name. When no row
    ''' matches, the function ends without a Return, so it yields Nothing.
    ''' </summary>
    Public Function Name(ByVal id As Long) As String
        Dim ta As New VALVITIXTableAdapters.GARREBEX_ContentCommentsTableAdapter
        Dim dt As VALVITIX.GARREBEX_ContentCommentsDataTable = ta.CommentBycommentID(id)
        If dt.Rows.Count > 0 Then
            Dim dr As VALVITIX.GARREBEX_ContentCommentsRow = dt.Rows(0)
            ' Only the first matching row is used.
            Return "نوشته شده توسط :" & " " & dr.Name.ToString
        Else

        End If
    End Function
    ''' <summary>
    ''' Converts the Gregorian date to the Persian calendar with the Persia library and returns that
    ''' date's Simple text form. The time of day is not part of the result.
    ''' </summary>
    Public Function GetDate(ByVal Datex As Date) As String
        Dim dateE As SunDate = Calendar.ConvertToPersian(Datex)
        Return dateE.Simple
    End Function
    Public Function PersianDate(ByVal d As Date) As String
        ' Delegates to GetDate, so both return the same text.
        Return GetDate(d)
    End Function
    Public Function PersianTime(ByVal d As Date) As String
        ' No zero padding: 09:05:03 renders as 9:5:3.
        Return d.Hour.ToString & ":" & d.Minute.ToString & ":" & d.Second.ToString
    End Function
    Protected Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

        Label5.Visible = False
        Dim ta As New VALVITIXTableAdapters.GARREBEX_ContentCommentsTableAdapter
        Try
            ta.InsertNewComment(CLng(Request.QueryString("cid")), TextBox1.Text, TextBox2.Text, If(TextBox3.Text <> "", "http://" & TextBox3.Text, String.Empty), TextBox4.Text, Date.Now, False)
            Label5.Visible = True
            Label5.Text = "نظر شما با موفقیت ثبت گردد،پس از تایید در سایت قرار خواهد گرفت"
            Label5.ForeColor = Drawing.Color.Green
            ' Fields clear only after a successful insert, so a failed post keeps the visitor's
            ' text for a retry.
            TextBox1.Text = String.Empty
            TextBox2.Text = String.Empty
            TextBox3.Text = String.Empty
            TextBox4.Text = String.Empty

        Catch ex As Exception
            ' Any exception from the id conversion or the insert reaches this handler, which shows
            ' the error message in red.
            Label5.Visible = True
            Label5.Text = "در روند ثبت ، خطایی رخ داده است"
            Label5.ForeColor = Drawing.Color.Red
        End Try

    End Sub
End Class
