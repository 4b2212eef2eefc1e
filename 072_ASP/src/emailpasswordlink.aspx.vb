' Builds an HTML email body with a permalink to a password record, taken from the query string and
' session values, and loads it into a rich-text editor for the user to edit. When the send button
' is clicked, it mails the editor's content to the address picked in a combobox over SMTP, using
' server, port, sender and optional credentials held in session state. It then registers client
' script to close the window. Send failures redirect to an error page.
Imports System.Data.SqlClient
Imports System.Web
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Net
Imports System.Net.Mail


Partial Public Class passwords_shared_emailpasswordlink
    Inherits System.Web.UI.Page

    Const ItemsPerRequest As Integer = 10

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs only on the first request, so text the user edits in the editor survives the
        ' postback caused by the send button.
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            PopulateFields()
            ' Contains filtering lets typed text match anywhere within an item's text, not only
            ' its start.
            UserCombobox.Filter = RadComboBoxFilter.Contains
        End If
    End Sub

    Sub PopulateFields()
        Dim MessageBody, Permalink As String

        MessageBody = ""
        Permalink = ""

        ' The password ID is URL-encoded before it is appended to the site URL.
        Permalink = Session("SiteURL") & "/pid=" & HttpUtility.UrlEncode(Request.QueryString("PasswordID"))

        MessageBody = "<div style=""font-family: verdana; font-size: 12px;"">"
        MessageBody = MessageBody & "<p>Hi,<br />"
        MessageBody += "<p>" & Session("FirstName") & " " & Session("Surname") & " is sending you the following Password Permalink.<br/>"
        MessageBody = MessageBody & "<br/>"
        ' Request.Item searches the query string, form, cookies and server variables in turn;
        ' values are HTML-encoded before being placed into the markup.
        MessageBody = MessageBody & "<strong>Password:</strong> " & HttpUtility.HtmlEncode(Request.Item("Title")) & "<br/>"
        MessageBody = MessageBody & "<strong>Password List:</strong> " & HttpUtility.HtmlEncode(Request.Item("PasswordList")) & "<br/>"
        MessageBody = MessageBody & "<strong>Permalink:</strong>&nbsp;<a href='" & Permalink & "'>" & Permalink & "</a><br/>"
        MessageBody = MessageBody & "<br clear=""all""/>"
        MessageBody = MessageBody & "Passwordstate&nbsp;&nbsp;- Secure Password Management.<br/>"
        MessageBody += "<a href='" & Session("SiteURL") & "'>" & Session("SiteURL") & "</a><br/>"
        MessageBody = MessageBody & "</div>"

        RadEditor1.Content = MessageBody

    End Sub


    Protected Sub SendEmailButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SendEmailButton.Click

        ' With no recipient selected nothing is sent and the window stays open.
        If Not UserCombobox.SelectedValue = "" Then
            SendEmail()

            Dim jscript As String = "Close_Window();"

            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", jscript.ToString, True)
        End If

    End Sub


    Sub SendEmail()
        Dim NewURL As String = ""
        Dim mail As MailMessage = Nothing
        Dim smtpserver As SmtpClient = Nothing

        Try
            smtpserver = New SmtpClient

            smtpserver.Host = HttpContext.Current.Session("MailServer")
            smtpserver.Port = HttpContext.Current.Session("MailServerPort")

            ' Explicit credentials are set only when the session flag is exactly the string
            ' "True"; otherwise the client keeps its default credential settings.
            If HttpContext.Current.Session("MB_SendViaMB") = "True" Then
                smtpserver.UseDefaultCredentials = False
                smtpserver.Credentials = New System.Net.NetworkCredential(HttpContext.Current.Session("MB_UserName").ToString(), HttpContext.Current.Session("MB_Password").ToString(), HttpContext.Current.Session("MB_DomainName").ToString())
            End If

            smtpserver.DeliveryMethod = SmtpDeliveryMethod.Network

            mail = New MailMessage()

            mail.To.Clear()
            mail.IsBodyHtml = True

            ' The combobox value is used as the recipient address; MailAddress throws on a
            ' malformed value, and the Catch below handles that.
            mail.To.Add(New MailAddress(UserCombobox.SelectedValue))
            mail.From = New MailAddress(Session("MB_SMTPAddress"))
            mail.Subject = EmailSubject.Text
            mail.Body = RadEditor1.Content

            smtpserver.Send(mail)

        Catch ex As Exception

            If ex.Message = "RedirectException" Then
                HttpContext.Current.Response.Redirect(NewURL, True)
            Else
                ' Passing False for endResponse lets SendEmail return normally, so the click
                ' handler still registers the close-window script.
                HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & _
               HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
            End If

        Finally
            ' Both objects are disposed whether the send succeeded or threw.
            If mail IsNot Nothing Then mail.Dispose()
            If smtpserver IsNot Nothing Then smtpserver.Dispose()
        End Try
    End Sub

End Class
