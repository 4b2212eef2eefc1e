' Shows one email template, chosen by the EmailTemplateID query-string value, for editing in a
' subject box and a rich editor, and writes the edits back with UpdateEmailTemplate. The page
' reads session state for the current user's name and address, the mail server settings and the
' PassiveNode flag. A test button fills the template's placeholder tokens and mails the result to
' the current user through the shared SendEmail routine. QuerySessionStatus is called with the
' page path before the template is loaded and again before each save.
Imports System.Data.SqlClient

Partial Public Class admin_emailtemplates_edit
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Fields are filled only on the first request, so a postback does not replace the user's
        ' edits with the stored values.
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            PopulateFields()
            ' When PassiveNode is True, Save is blocked three ways: disabled on the server,
            ' cancelled in the browser's click handler, and styled as disabled.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"
            End If
        End If
    End Sub

    Sub PopulateFields()
        Dim strControlText AS String = ""
        Dim objDataTable As New DataTable
        objDataTable = QueryEmailTemplate(Lcase(Request.QueryString("EmailTemplateID")))

        ' An unknown ID gives no rows, and the user is sent to the record-not-found page instead
        ' of a blank form.
        If objDataTable.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            Dim objDataRow As DataRow
            ' Each row overwrites the three controls, so if several rows come back, the last one
            ' is shown.
            For Each objDataRow In objDataTable.Rows
                CategoryLabel.Text = objDataRow("Category").ToString
                EmailSubject.Text = objDataRow("EmailSubject").ToString
                RadEditor1.Content = objDataRow("EmailBody").ToString
            Next 
        End If
        objDataTable.Dispose()
    End Sub

    Protected Sub TestButton_Click(sender As Object, e As EventArgs) Handles TestButton.Click
        Dim strHtml As String = RadEditor1.Content
        Dim strFromAddress AS String
        Dim strSiteAddress AS String

        If Request.IsSecureConnection
            strSiteAddress = "<a href='https://" & Request.ServerVariables("HTTP_HOST") & "'>https://" & Request.ServerVariables("HTTP_HOST") & "</a>"
        Else
            strSiteAddress = "<a href='http://" & Request.ServerVariables("HTTP_HOST") & "'>http://" & Request.ServerVariables("HTTP_HOST") & "</a>"
        End If
        strFromAddress = Session("FirstName") & " " & Session("Surname") & " <" & Session("EmailAddress") & ">"

        ' The test goes to the current user, so the recipient token and the sender tokens are all
        ' filled from that user's own session values.
        strHtml = Replace(strHtml, "[ToFirstName]", CStr(Session("FirstName")))
        strHtml = Replace(strHtml, "[FromFirstName]", CStr(Session("FirstName")))
        strHtml = Replace(strHtml, "[FromSurname]", CStr(Session("Surname")))
        strHtml = Replace(strHtml, "[SiteURL]", strSiteAddress)

        ' These tokens have no real data in a test, so fixed Test_ texts stand in for them.
        strHtml = Replace(strHtml, "[FirstNameOwnership]", "Test_FirstName")
        strHtml = Replace(strHtml, "[SurnameOwnership]", "Test_Surname")
        strHtml = Replace(strHtml, "[SharedPasswordList]", "Test_Shared Password List")
        strHtml = Replace(strHtml, "[SharedPassword]", "Test_Shared Password")
        strHtml = Replace(strHtml, "[FirstNameOwnership]", "Test_FirstName")

        SendEmail(EmailSubject.Text, strFromAddress, Session("EmailAddress"), strHtml)
    End Sub

    ''' <summary>
    ''' Sends one HTML message to a single recipient. Host and port come from session, and
    ''' credentials are set only when MB_SendViaMB is the string "True". Any failure ends in a
    ''' redirect instead of an exception reaching the caller, and the message and client are
    ''' disposed either way.
    ''' </summary>
    Public Shared Sub SendEmail(ByVal strSubject As String, ByVal strFromAddress As String, ByVal strToAddress As String, ByVal strBody As String)
        Dim strLocation As String = ""
        Dim objStmpClient As System.Net.Mail.SmtpClient = Nothing
        Dim newEmail As System.Net.Mail.MailMessage = Nothing
        Try
            objStmpClient = New System.Net.Mail.SmtpClient()

            objStmpClient.Host = System.Web.HttpContext.Current.Session("MailServer")
            objStmpClient.Port = System.Web.HttpContext.Current.Session("MailServerPort")

            If System.Web.HttpContext.Current.Session("MB_SendViaMB") = "True" Then
                objStmpClient.UseDefaultCredentials = False
                objStmpClient.Credentials = New System.Net.NetworkCredential(System.Web.HttpContext.Current.Session("MB_UserName").ToString(), System.Web.HttpContext.Current.Session("MB_Password").ToString(), System.Web.HttpContext.Current.Session("MB_DomainName").ToString())
            End If

            objStmpClient.DeliveryMethod = System.Net.Mail.SmtpDeliveryMethod.Network

            newEmail = New System.Net.Mail.MailMessage()

            newEmail.To.Clear()
            newEmail.IsBodyHtml = True
            newEmail.To.Add(New System.Net.Mail.MailAddress(strToAddress))
            newEmail.From = New System.Net.Mail.MailAddress(strFromAddress)
            newEmail.Subject = strSubject
            newEmail.Body = strBody
            objStmpClient.Send(newEmail)
        Catch exp As Exception
            If exp.Message = "RedirectException" Then
                System.Web.HttpContext.Current.Response.Redirect(strLocation, True)
            Else
                ' The message and stack trace are URL-encoded so that spaces and symbols in them
                ' cannot break the query string.
                System.Web.HttpContext.Current.Response.Redirect("/error/customerror.aspx" & "?ErrorCode=" & System.Web.HttpContext.Current.Server.UrlEncode(exp.Message) & "&stacktrace=" & System.Web.HttpContext.Current.Server.UrlEncode(exp.StackTrace), False)
            End If
        Finally
            If newEmail IsNot Nothing Then newEmail.Dispose()
            If objStmpClient IsNot Nothing Then objStmpClient.Dispose()
        End Try
    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        ' Page_Load checks the session only on the first request, so the save postback repeats the
        ' check here.
        QuerySessionStatus(Page.Request.Url.AbsolutePath)
        ' Content longer than 8000 characters is refused with a field-length error page and
        ' nothing is saved.
        If RadEditor1.Content.Length > 8000 Then
            Response.Redirect("/error/fieldlengtherror.aspx?fieldname=Email Body&length=8000")
        Else
            UpdateEmailTemplate(Request.QueryString("EmailTemplateID"), CategoryLabel.Text, EmailSubject.Text, RadEditor1.Content)
            Response.Redirect("default.aspx")
        End If
    End Sub

End Class
