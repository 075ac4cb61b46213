' Saves a contact message: on Button1 click, the four text boxes' values and the current time are
' inserted through a table adapter. On success, Label1 shows a green thank-you message; on any
' exception, it shows a red error message.
Partial Public Class contact
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Protected Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

        Dim ta As New VALVITIXTableAdapters.GARREBEX_AboutMeTableTableAdapter
        Try
            ta.InsertNewContactMe(TextBox1.Text, TextBox2.Text, TextBox3.Text, TextBox4.Text, Date.Now)
            ' The boxes are cleared only after the insert returns, so a failed insert leaves the
            ' user's text in place to send again.
            TextBox1.Text = String.Empty
            TextBox2.Text = String.Empty
            TextBox3.Text = String.Empty
            TextBox4.Text = String.Empty
            Label1.Visible = True
            Label1.ForeColor = Drawing.Color.Green
            Label1.Text = "با تشکر از شما ، متن ارسالی شما با موفقیت ارسال شد"
        Catch ex As Exception
            Label1.Visible = True
            Label1.ForeColor = Drawing.Color.Red
            Label1.Text = "در روند ثبت نظر شما خطایی رخ داده است"
        End Try
    End Sub
End Class
