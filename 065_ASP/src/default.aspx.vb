' Renders the landing page on its first request only. It first redirects away if setup is not
' complete, if the web server is not registered, or if a tamper-detection flag is passed. It then
' fills the logo, build label and banners from session values. On a non-passive node,
' CheckForUpdates decides whether CheckForNewBuildNo must fetch an XML build feed over HTTP,
' through a proxy when one is configured. That fetch stores the new version, the new build and the
' check time in SystemSettings and in session, and then the build banner is chosen. Administrators
' also get the queued email count and the active user count passed to the parent window through a
' startup script.
Imports System.Data
Imports System.Data.OleDb
Imports System.Configuration
Imports System.Security.Cryptography
Imports System.IO
Imports System.Xml
Imports System.Net

Imports Telerik.Web.UI
Imports System.Web
Imports System.Web.Services
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls

''' <summary>
''' Code-behind for the default page. The WithEvents fields are the markup's controls, and all state
''' is read from and written to Session and Application rather than kept in fields.
''' </summary>
Public Class _default
    Inherits System.Web.UI.Page

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents PopupWindow As Global.Telerik.Web.UI.RadWindowManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents PasswordstateLogo As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents ClearClipboardButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents PassiveNodeMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents BuildLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents BuildDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NewBuildLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents NewBuildDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NoEmails As Global.System.Web.UI.WebControls.Label
    Protected WithEvents QueuedEmailsDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents AnnualMaintenanceLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AnnualMaintenanceDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PendingAccessRequestsLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PendingAccessRequestsDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ActiveUsersLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ActiveUsersDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ResetPasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents AD_UI1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents TipsButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents LogoutButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' All work is skipped on postbacks, so the labels and banners keep what the first render set.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            ' A missing setting compares as an empty string in VB, so it also triggers the
            ' redirect to setup.
            If System.Configuration.ConfigurationManager.AppSettings("SetupStage") <> "Setup Complete" Then
                ' The True argument ends the request, so nothing below runs for an unfinished
                ' setup.
                Response.Redirect("/setup/", True)
                Exit Sub
            End If

            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            cs_lib.ValidateLicenseKeys()

            ' The emergency access account is exempt from this check. The host name is passed so
            ' the error page can name the server, and because endResponse is False, the rest of
            ' Page_Load still executes after this redirect is issued.
            If Session("WebServerRegistered") = False And Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                System.Web.HttpContext.Current.Response.Redirect("/error/webservernotregistered.aspx?HostName=" & System.Net.Dns.GetHostName(), False)
            End If

            ' AndAlso skips CBool when the parameter is absent. When it is present, it must
            ' convert to Boolean, such as "true", "false" or a number.
            If Not (Request.QueryString("altd") Is Nothing) AndAlso (CBool(Request.QueryString("altd")) And Session("PassiveNode") = False) Then
                Response.Redirect("/admin/auditing/tamperdetection.aspx")
            End If

            ' An empty CustomLogoFileName falls back to the default logo image.
            If Session("CustomLogoFileName").ToString() <> "" Then
                PasswordstateLogo.Attributes("src") = "/images/logos/" & Session("CustomLogoFileName").ToString()
            Else
                PasswordstateLogo.Attributes("src") = "/images/logos/passwordstate_logo.png"
            End If

            ' Passive nodes show only a notice and skip the update check and all administrator
            ' banners.
            If Session("PassiveNode") = True Then
                PassiveNodeMessage.Visible = True
            Else
                CheckForUpdates()

                ' Perform Administrators only tasks (mainly related to color-coding certain parts of the top menu bar)
                If Session("UserIsAdministrator") = True Then
                    Dim annualMaintenanceTitle As String
                    Dim script As String
                    Dim activeUsers As Integer

                    ActiveUsersDiv.Visible = True

                    ' SupportExpires is a day count, and the separate If blocks split it into
                    ' ranges. Below 0 means expired, 0 means today, 1 means tomorrow, and 2 to 30
                    ' shows the count, so 12 gives "expires in 12 days". Above 30 hides the div.
                    If Session("SupportExpires").ToString() <> "" Then
                        annualMaintenanceTitle = ""
                        If CInt(Session("SupportExpires")) < 0 Then
                            AnnualMaintenanceLabel.Text = "Your Annual Maintenance has expired"
                            AnnualMaintenanceDiv.Visible = True
                        End If

                        If CInt(Session("SupportExpires")) = 0 Then
                            AnnualMaintenanceLabel.Text = "Your Annual Maintenance expires today"
                            AnnualMaintenanceDiv.Visible = True
                        End If

                        If CInt(Session("SupportExpires")) = 1 Then
                            AnnualMaintenanceLabel.Text = "Your Annual Maintenance expires tomorrow"
                            AnnualMaintenanceDiv.Visible = True
                        End If

                        If CInt(Session("SupportExpires")) <= 30 And CInt(Session("SupportExpires")) > 1 Then
                            AnnualMaintenanceLabel.Text = "Your Annual Maintenance expires in " & Session("SupportExpires").ToString() & " days"
                            AnnualMaintenanceDiv.Visible = True
                        End If

                        If CInt(Session("SupportExpires")) > 30 Then
                            AnnualMaintenanceDiv.Visible = False
                        End If

                    End If ' SupportExpires

                    ' Both counts are concatenated into a call on the parent window. For example,
                    ' 4 queued emails and 7 active users give parent.updateEmailUserAccount('4',
                    ' '7');
                    Dim emailAccount As Integer = cs_lib.QueryQueuedEmails()
                    activeUsers = CountActiveUsers()

                    script = "parent.updateEmailUserAccount('" & emailAccount & "', '" & activeUsers & "');"

                    ' The fixed key "AnyTitle" means only one script under that key is registered
                    ' for this page type per request.
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "AnyTitle", script.ToString(), True)
                End If

            End If

            Session("NavigatedFromAdministration") = False
            ' For example, Version "9.1" and BuildNo 9100 render as "V9.1 (Build 9100)".
            BuildLabel.Text = "V" & Session("Version") & " (Build " & Session("BuildNo") & ")"

            QueryUAPs()

            Call cs_lib.CheckPendingAccessRequest()

            ' The AD_UI1 section is shown only under forms-based authentication.
            If System.Web.HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                AD_UI1.Visible = True
            Else
                AD_UI1.Visible = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' A CheckForNewUpdates of 0 disables both the fetch and the banner. Any other value is the
    ''' number of days between fetches.
    ''' </summary>
    Sub CheckForUpdates()

        ' First check is we should even be checking for Updates, or if we should be displaying them to the user.
        ' If not, then don't
        If Session("CheckForNewUpdates") <> 0 Then

            ' With no recorded check, the feed is fetched at once. Otherwise it is fetched only
            ' once now passes the last check plus the interval, so a check on the 1st at noon with
            ' an interval of 7 fetches again after noon on the 8th.
            If Session("LastUpdateCheck").ToString() <> "" Then
                Dim date1 As Date = Now  ' Now
                Dim date2 As Date = CDate(Session("LastUpdateCheck")) ' Date of the last update check

                If date1 > DateAdd("d", Session("CheckForNewUpdates"), date2) Then
                    CheckForNewBuildNo()
                End If
            Else
                CheckForNewBuildNo()
            End If

            ' Builds are compared as integers, so 10000 counts as newer than 9999. A
            ' ShowNewBuildsTo of 0 shows the banner to everyone, and any other value shows it only
            ' to administrators.
            If Session("NewBuildNo").ToString() <> "" Then
                If CInt(Session("NewBuildNo")) > CInt(Session("BuildNo")) Then
                    If Session("ShowNewBuildsTo") = 0 Then
                        NewBuildLabel.Text = "New Version Available (V" & Session("NewVersionNo").ToString() & " Build " & Session("NewBuildNo") & ")"
                        NewBuildDiv.Visible = True

                    Else
                        If Session("UserIsAdministrator") = True Then
                            NewBuildLabel.Text = "New Version Available (V" & Session("NewVersionNo").ToString() & " Build " & Session("NewBuildNo") & ")"
                            NewBuildDiv.Visible = True

                        End If
                    End If
                End If
            End If ' NewBuildNo

        End If ' Session("CheckForNewUpdates")

    End Sub

    ''' <summary>
    ''' Fetches the update XML and takes the first VersionNo and BuildNo found anywhere in it. Only
    ''' when a build number was found does it write them and the check time to SystemSettings and
    ''' copy them into session, so CheckForUpdates can compare them on the same request.
    ''' </summary>
    Sub CheckForNewBuildNo()
        Dim objOleDBCommand As OleDbCommand
        Dim objOleDBConnection As OleDbConnection
        Dim sSQL As String = ""
        Dim _recsAffected As Integer = 0

        Dim errorPageURL As String = ""

        Dim sNewBuildNo As String = ""
        Dim newVersionNumber As String = ""

        ' The proxy is late bound as Object, so its property assignments, including the string
        ' "True" for UseDefaultCredentials, are resolved and converted at run time.
        Dim proxyServer As String = Session("ProxyServer").ToString()
        Dim proxy As Object = Nothing
        Try
            ' Setup Proxy information if required
            If proxyServer <> "" Then
                proxy = New WebProxy(proxyServer, True)
                proxy.UseDefaultCredentials = "True"
                ' When a proxy user name is configured, explicit credentials replace the default
                ' credentials.
                If Session("ProxyUserName").ToString() <> "" Then
                    proxy.Credentials = New NetworkCredential(Session("ProxyUserName").ToString(), Session("ProxyPassword").ToString())
                End If
            End If

            Dim xmlDocURL As String = "http://updates.example/NewBuildInfo.xml"
            Dim updateRequest As WebRequest = System.Net.WebRequest.Create(xmlDocURL)
            updateRequest.Method = "GET"
            ' The timeout is 10 seconds. A timeout or network failure becomes an exception that
            ' the outer Catch turns into a redirect.
            updateRequest.Timeout = 10000
            If proxyServer <> "" Then
                updateRequest.Proxy = proxy
            End If
            Using updateResponse As WebResponse = updateRequest.GetResponse()
                Using reader As XmlTextReader = New XmlTextReader(updateResponse.GetResponseStream())
                    ' The DTD is ignored and no resolver is set, so loading the feed processes no
                    ' DTD and fetches no external resources.
                    reader.DtdProcessing = DtdProcessing.Ignore
                    reader.XmlResolver = Nothing

                    ' Create an XML document from the XML file, and find the Build Number
                    Dim xmlDoc As New XmlDocument()
                    xmlDoc.Load(reader)
                    Dim root As XmlElement = xmlDoc.DocumentElement()

                    Dim VersionNodes As XmlNodeList = root.SelectNodes("descendant::VersionNo")
                    Dim BuildNodes As XmlNodeList = root.SelectNodes("descendant::BuildNo")

                    ' Only the first match of each element is used, and later matches are ignored.
                    If BuildNodes.Count > 0 Then
                        newVersionNumber = VersionNodes.Item(0).InnerXml
                        sNewBuildNo = BuildNodes.Item(0).InnerXml
                    End If

                    xmlDoc = Nothing
                End Using
            End Using

            ' An empty build number skips the database write and the session refresh.
            ' LastUpdateCheck then stays unchanged, so the next page load past the interval
            ' fetches again.
            If sNewBuildNo <> "" Then

                'Build OleDB Connection to the database
                objOleDBConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                'SQL statement
                sSQL = "UPDATE [SystemSettings] SET NewVersionNo = ?, NewBuildNo = ?, LastUpdateCheck = ?"

                'Declare OleDB Command & Pass the SQL statement and connection information
                objOleDBCommand = New OleDbCommand(sSQL, objOleDBConnection)

                'Add Parameters to Command object
                objOleDBCommand.Parameters.AddWithValue("NewVersionNo", newVersionNumber) 'New Version No
                ' OleDb binds ? markers by position, not by name, so these AddWithValue calls must
                ' stay in the same order as the SET list.
                objOleDBCommand.Parameters.AddWithValue("NewBuildNo", sNewBuildNo) 'New Build No
                objOleDBCommand.Parameters.AddWithValue("LastUpdateCheck", Now) 'Last time we checked

                ' Finally disposes the command and the connection even if Open or ExecuteNonQuery
                ' throws, and that exception then reaches the outer Catch.
                Try
                    'Open connection to the database
                    objOleDBConnection.Open()

                    'Execute Query
                    _recsAffected = objOleDBCommand.ExecuteNonQuery()

                    'Close connection
                    objOleDBConnection.Close()
                Finally
                    objOleDBCommand.Dispose()
                    objOleDBConnection.Dispose()
                End Try

                ' The session copies let CheckForUpdates compare builds without reading the
                ' database again. LastUpdateCheck is stored as a string, which CDate parses back
                ' later.
                Session("NewVersionNo") = newVersionNumber
                Session("NewBuildNo") = sNewBuildNo
                Session("LastUpdateCheck") = Now.ToString()

            End If
        Catch ex As Exception
            If ex.Message = "RedirectException" Then
                System.Web.HttpContext.Current.Response.Redirect(errorPageURL, True)
            Else
                ' Any other failure, whether network, XML parsing or database, redirects to the
                ' timeout error page with the URL-encoded message and stack trace in the query
                ' string.
                System.Web.HttpContext.Current.Response.Redirect("/error/httprequesttimeout.aspx?ErrorCode=" & System.Web.HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & System.Web.HttpContext.Current.Server.UrlEncode(ex.StackTrace))
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Scans every handshake request row and returns the HandshakeRequestID of the last row where
    ''' the current user is either approver. It returns 0 when no row matches or the query throws.
    ''' </summary>
    Protected Function QueryHandshakeRequests() As Integer
        Dim tmpQuery As String = ""
        Dim dt As New DataTable
        Dim rowCounter As Integer = 1
        Dim ruleCounter As Integer = 0
        Dim ruleCounterReturn As Integer

        Try
            Dim row As DataRow
            ' A one-element array holding an empty string is passed as the parameter list.
            Dim strparameterValue(0) As String
            strparameterValue(0) = ""

            Try

                dt = cs_lib.QueryHandshakeRequest(strparameterValue)

                For Each row In dt.Rows
                    ' Or evaluates both comparisons, and a later matching row overwrites an
                    ' earlier one, so matches on IDs 3 and 8 return 8.
                    If row("Approver1UserID") = Session("UserID") Or row("Approver2UserID") = Session("UserID") Then ruleCounter = row("HandshakeRequestID")
                Next

                GoTo CleanUpandReturn

            Catch ex As Exception
                ' Because endResponse is False, execution continues and the function still returns
                ' the counter, which is 0 when the query itself failed.
                System.Web.HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & System.Web.HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & System.Web.HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
                GoTo CleanUpandReturn
            End Try
        Finally
            dt.Dispose()
        End Try
CleanUpandReturn:
        ruleCounterReturn = ruleCounter
        Return ruleCounterReturn
    End Function

    ''' <summary>
    ''' Counts the security group UAP rows returned for an empty argument. Any row at all copies
    ''' SGPolicyAlertOption into PolicyAlertOption, and otherwise the session is left unchanged.
    ''' </summary>
    Protected Sub QueryUAPs()
        Dim tmpParentSQL As String = ""
        Dim tmpChildSQL As String = ""
        Dim tmpWhereClause As String = ""
        Dim dtParent As New DataTable
        Dim rowCounter As Integer = 0

        dtParent = cs_lib.QuerySecurityGroupUAPs("")

        For Each rowParent As DataRow In dtParent.Rows
            rowCounter += 1
        Next

        If rowCounter > 0 Then
            Session("PolicyAlertOption") = Session("SGPolicyAlertOption")
        End If

        dtParent.Dispose()

    End Sub

    Protected Sub LogoutButton_Click(sender As Object, e As ImageClickEventArgs) Handles LogoutButton.Click
        ' Only the session timestamp is cleared here, and this handler performs no redirect or
        ' sign-out itself.
        Session("LastActiveSessionTime") = Nothing
    End Sub

    ''' <summary>
    ''' Counts entries in the application-wide ActiveUsers list by enumeration, so a name listed
    ''' twice is counted twice. Page_Load passes the result to the parent window for administrators.
    ''' </summary>
    Public Function CountActiveUsers() As Integer

        Dim count As Integer = 0
        Dim activeUsers As List(Of String) = CType(Application("ActiveUsers"), List(Of String))
        For Each var As Object In activeUsers
            count += 1
        Next

        Return count
    End Function


End Class
