''' <summary>
''' Code-behind page with no server-side logic; its markup alone renders it.
''' </summary>
Public Class Contact_us
    Inherits System.Web.UI.Page

    Protected Sub btnOrder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOrder.Click
        Dim g As New gGlobal

        g.gProcSendMail("noreply@site.example", "owner@mail.example", "Feedback on examplecorp", "<html>Feedback on examplecorp from " + Server.HtmlEncode(txtEmail.Text) + "<br> The Details are below: <br>" & vbCrLf & "First Name : " + Server.HtmlEncode(txtFirst.Text) & vbCrLf & "<br>Last Name: " + Server.HtmlEncode(txtLast.Text) & vbCrLf & "<br>Address :" + Server.HtmlEncode(txtAdd.Text) & vbCrLf & " <br> Country: " + Server.HtmlEncode(txtCountry.Text) & vbCrLf & " <br>State : " + Server.HtmlEncode(txtState.Text) & vbCrLf & " <br> City : " + Server.HtmlEncode(txtCity.Text) & vbCrLf & " <br> Pin : " + Server.HtmlEncode(txtPin.Text) & vbCrLf & " <br> Phone No:" + Server.HtmlEncode(txtContact.Text) & vbCrLf & " <br> Fax: " + Server.HtmlEncode(txtFax.Text) & vbCrLf & " <br>  Feedback: <br> " + Replace(Server.HtmlEncode(txtFeedback.Text), vbCrLf, "<br>") & "<br> </html> ", True, False)
        g.gProcSendMail("noreply@site.example", "info@company.example", "Feedback on examplecorp", "<html>Feedback on examplecorp from " + Server.HtmlEncode(txtEmail.Text) + "<br> The Details are below: <br>" & vbCrLf & "First Name : " + Server.HtmlEncode(txtFirst.Text) & vbCrLf & "<br>Last Name: " + Server.HtmlEncode(txtLast.Text) & vbCrLf & "<br>Address :" + Server.HtmlEncode(txtAdd.Text) & vbCrLf & " <br> Country: " + Server.HtmlEncode(txtCountry.Text) & vbCrLf & " <br>State : " + Server.HtmlEncode(txtState.Text) & vbCrLf & " <br> City : " + Server.HtmlEncode(txtCity.Text) & vbCrLf & " <br> Pin : " + Server.HtmlEncode(txtPin.Text) & vbCrLf & " <br> Phone No:" + Server.HtmlEncode(txtContact.Text) & vbCrLf & " <br> Fax: " + Server.HtmlEncode(txtFax.Text) & vbCrLf & " <br>  Feedback: <br> " + Replace(Server.HtmlEncode(txtFeedback.Text), vbCrLf, "<br>") & "<br> </html> ", True, False)
        Response.Redirect("default.aspx")
    End Sub
End Class
