''' <summary>
''' Site-wide helpers. gProcSendMail sends one message through the SMTP server that web.config
''' names in appSettings("SmtpServer"). A send that fails throws.
''' </summary>
Public Class gGlobal

    Public Sub gProcSendMail(ByVal strFrom As String, ByVal strTo As String, ByVal strSubject As String, ByVal strBody As String, ByVal blnHtml As Boolean, ByVal blnHighPriority As Boolean)
        Dim msg As New System.Web.Mail.MailMessage()
        msg.From = strFrom
        msg.To = strTo
        msg.Subject = strSubject
        msg.Body = strBody
        If blnHtml Then msg.BodyFormat = System.Web.Mail.MailFormat.Html
        If blnHighPriority Then msg.Priority = System.Web.Mail.MailPriority.High
        System.Web.Mail.SmtpMail.SmtpServer = System.Web.Configuration.WebConfigurationManager.AppSettings("SmtpServer")
        System.Web.Mail.SmtpMail.Send(msg)
    End Sub
End Class
