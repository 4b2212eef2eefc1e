' Hosts a split-pane shell for a navigation pane and a content pane. The first request does the
' setup work, not postbacks: it checks the session, then continues only once setup is complete. It
' stores screen resolution from the query string, restores the saved navigation pane width,
' redirects when the license count is exceeded and can point the navigation pane at a password
' view. Any exception there sends the browser to an error page with the message and stack trace,
' and user settings are only written when the session is not a passive node.
Imports System.Web.HttpContext
Imports Telerik.Web.UI
Imports System.Configuration
Imports System.Data.SqlClient


Public Class defaultshell
    Inherits System.Web.UI.Page

    Protected WithEvents RadCodeBlock3 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents navigationPane As Global.Telerik.Web.UI.RadPane
    Protected WithEvents RadSplitbar1 As Global.Telerik.Web.UI.RadSplitBar
    Protected WithEvents contentPane As Global.Telerik.Web.UI.RadPane
    Protected WithEvents RadSplitter1 As Global.Telerik.Web.UI.RadSplitter
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents AjaxLoadingPanel1 As Global.Telerik.Web.UI.RadAjaxLoadingPanel
    Protected WithEvents SaveRadSplitterBarButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Try
                cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
                ' Only an exact match of this app setting continues; otherwise the page renders
                ' with the markup's default layout.
                If ConfigurationManager.AppSettings("SetupStage") = "Setup Complete" Then
                    ' Restoring the pane width is nested here, so a request without
                    ' ScreenResolution keeps the markup's width.
                    If Request.QueryString("ScreenResolution") <> "" Then
                        Session("ScreenResolution") = Request.QueryString("ScreenResolution").ToString
                        Session("BrowserHeight") = Request.QueryString("BrowserHeight")
                        If Session("PassiveNode") = False Then
                            If Session("UserID") <> "" Then
                                ' Width and Height are passed as raw query strings, while
                                ' ScreenResolution itself is only kept in session.
                                cs_lib.UpdateScreenResolution(CStr(Session("UserID")), Request.QueryString("Width"), Request.QueryString("Height"))
                            End If
                        End If
                        If Session("PaneWidth") <> "" Then
                            navigationPane.Width = CInt(Session("PaneWidth"))
                        End If

                    End If
                    If cs_lib.CheckLicenseCountExceeded() Then
                        Dim redirectTarget As String = "/error/maxusers.aspx"
                        ' With False the response is not ended, so the rest of this handler still
                        ' runs after the redirect is set.
                        System.Web.HttpContext.Current.Response.Redirect(redirectTarget, False)
                    End If

                    If (Request.QueryString("ViewPassword") = "true") Or (Request.QueryString("ViewPasswordList") = "true") Then 'special condition - need to open password page in navigation shell
                        ' The whole query string is forwarded so the navigation shell sees the
                        ' same password flags.
                        navigationPane.ContentUrl = "/navshell.aspx?" & Request.QueryString.ToString
                    End If
                End If
            Catch ex As Exception
                ' Both values are URL-encoded so that text containing &, = or spaces cannot break
                ' up the error page's query.
                System.Web.HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & Current.Server.UrlEncode(ex.StackTrace), False)

            End Try
        End If

    End Sub

    Protected Sub SaveRadSplitterBarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveRadSplitterBarButton.Click
        If Session("PassiveNode") = False Then
            ' CInt rounds the pane width to a whole number before it is saved, so 250.5 becomes
            ' 250.
            cs_lib.UpdatePaneWidth(CInt(navigationPane.Width.Value))
        End If

    End Sub
End Class
