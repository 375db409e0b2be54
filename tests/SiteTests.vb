''' <summary>
''' Runs against the site that ./start serves, with the mail that its SMTP server stores in MAIL_DIR.
''' </summary>
Public Class SiteTests
    ''' <summary>
    ''' Every request goes to this base address, with the page name appended to it.
    ''' </summary>
    Private Const Site As String = "http://127.0.0.1:8080/"
    ''' <summary>
    ''' Each name must appear on the home page as a link to "&lt;name&gt;.aspx", and that page must
    ''' contain Form1.
    ''' </summary>
    Private Shared ReadOnly Pages As String() = {"About_Us", "Books_on_various_Subject", "Cash_Crops", "Chemical_Reagents", "Engineering_Project_Management", "Farm_machinery", "Grinding_Machine", "Lathe_machine", "Medical_Accessories", "Metal_steel", "Milk_Product", "Pharmaceuticals_Products", "Printing_Solution", "SOLRETOR", "Textile_machinery"}
    ''' <summary>
    ''' The mail test fills each field with its own name plus " &amp; O'Neil" and expects that text
    ''' HTML-encoded in both messages.
    ''' </summary>
    Private Shared ReadOnly Fields As String() = {"txtEmail", "txtFirst", "txtLast", "txtAdd", "txtCity", "txtState", "txtCountry", "txtPin", "txtContact", "txtFax"}

    ''' <summary>
    ''' Sends a GET, or a URL-encoded POST when form is given. Redirects are not followed, so a
    ''' caller can check a 302 status and its Location header.
    ''' </summary>
    Private Shared Function Open(ByVal page As String, Optional ByVal form As String = Nothing) As HttpWebResponse
        Dim request As HttpWebRequest = CType(WebRequest.Create(Site & page), HttpWebRequest)
        request.AllowAutoRedirect = False
        If form IsNot Nothing Then
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            Using writer As New StreamWriter(request.GetRequestStream())
                writer.Write(form)
            End Using
        End If
        ' GetResponse throws a WebException for error statuses, so a failing page stops the test
        ' here.
        Return CType(request.GetResponse(), HttpWebResponse)
    End Function

    Private Shared Function Read(ByVal page As String) As String
        Using response As HttpWebResponse = Open(page)
            Assert.Equal(HttpStatusCode.OK, response.StatusCode)
            Return New StreamReader(response.GetResponseStream()).ReadToEnd()
        End Using
    End Function

    ''' <summary>
    ''' Returns an escaped "name=value" pair for a hidden field, ready to join into a form body.
    ''' </summary>
    Private Shared Function Hidden(ByVal html As String, ByVal name As String) As String
        ' The pattern needs the id attribute to be followed directly by the value attribute.
        Dim value As String = Text.RegularExpressions.Regex.Match(html, "id=""" & name & """ value=""([^""]*)""").Groups(1).Value
        Return name & "=" & Uri.EscapeDataString(value)
    End Function

    <Fact>
    Public Sub HomeAndEveryPageOpenWithTheirForm()
        ' An empty page name requests the site root.
        Dim home As String = Read("")
        Assert.Contains("href=""Contact_us.aspx""", home)
        For Each page As String In Pages
            Assert.Contains("href=""" & page & ".aspx""", home)
            Assert.Contains("id=""Form1""", Read(page & ".aspx"))
        Next
    End Sub

    <Fact>
    Public Sub ContactFormMailsBothAddressesEncodedAndReturnsHome()
        Dim mailDir As String = Environment.GetEnvironmentVariable("MAIL_DIR")
        ' Files already in MAIL_DIR are recorded so that only messages from this post are counted.
        Dim before As String() = Directory.GetFiles(mailDir)
        Dim page As String = Read("Contact_us.aspx")
        ' Sending back the page's view state and event validation lets ASP.NET accept the
        ' postback, and btnOrder=Send names the clicked button. The feedback holds a CRLF and an
        ' ampersand.
        Dim form As String = Hidden(page, "__VIEWSTATE") & "&" & Hidden(page, "__EVENTVALIDATION") & "&btnOrder=Send&txtFeedback=" & Uri.EscapeDataString("Line one" & vbCrLf & "Ann & Co")
        For Each field As String In Fields
            form &= "&" & field & "=" & Uri.EscapeDataString(field & " & O'Neil")
        Next
        ' A successful submission answers 302 Found and redirects to default.aspx.
        Using response As HttpWebResponse = Open("Contact_us.aspx", form)
            Assert.Equal(HttpStatusCode.Found, response.StatusCode)
            Assert.EndsWith("/default.aspx", response.Headers("Location"))
        End Using

        Dim mails As New List(Of String)
        For Each file As String In Directory.GetFiles(mailDir)
            If Array.IndexOf(before, file) < 0 Then mails.Add(IO.File.ReadAllText(file))
        Next
        ' Exactly two new messages are expected, one for each address.
        Assert.Equal(2, mails.Count)
        Assert.Single(mails, Function(m) m.Contains("To: <owner@mail.example>"))
        Assert.Single(mails, Function(m) m.Contains("To: <info@company.example>"))
        For Each mail As String In mails
            Assert.Contains("Content-Type: text/html", mail)
            ' "Line one", CRLF, "Ann & Co" must arrive as "Line one<br>Ann &amp; Co<br>".
            Assert.Contains("Feedback: <br> Line one<br>Ann &amp; Co<br>", mail)
            For Each field As String In Fields
                ' For example, txtCity must arrive as "txtCity &amp; O&#39;Neil".
                Assert.Contains(field & " &amp; O&#39;Neil", mail)
            Next
        Next
    End Sub
End Class
