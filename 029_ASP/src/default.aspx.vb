' Builds the landing page shown after sign-in. On the first, non-postback request it runs a chain
' of gate checks: setup completion, the upgrade lock, session authentication, forced HTTPS,
' licence keys, the IP allow-list and web-server registration. Most failures redirect away. It
' then fills in the logo, version and banner labels. Administrators on an active node also get a
' periodic update check against a remote XML file, cached in the SystemSettings table and in
' session, plus counts of queued emails and active users pushed to the parent frame.
' SetupNavigationMenuItems then hides whole menus and delegates item-level greying to the
' feature-based and role-based helpers, all driven by session values that must already be
' populated.
Imports System.Data.OleDb
Imports System.IO
Imports System.Net
Imports System.Web.Security
Imports System.Xml
Imports System.Web
Imports System.Web.HttpContext
Imports Telerik.Web.UI
Imports System.Configuration
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Web.UI

Partial Public Class _default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState


    ''' <summary>
    ''' Returns the current context's profile cast to DefaultProfile; CType throws
    ''' InvalidCastException if the configured profile object is of another type.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Dim objPasswordstateProfile As Web.Profile.DefaultProfile
            objPasswordstateProfile = CType(Context.Profile, Web.Profile.DefaultProfile)

            Return objPasswordstateProfile
        End Get
    End Property

    ''' <summary>
    ''' Gives statically typed access to the running application object; the cast fails if
    ''' Context.ApplicationInstance is not the global_asax type.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Dim objPasswordstateApp As ASP.global_asax
            objPasswordstateApp = CType(Context.ApplicationInstance, ASP.global_asax)

            Return objPasswordstateApp
        End Get
    End Property


    ''' <summary>
    ''' Every step runs only on the initial request, so postbacks skip all gate checks and UI setup.
    ''' The order matters: the setup and upgrade gates run before anything reads the session, and
    ''' QuerySessionStatus runs before the Authenticated test. Each redirect that ends the response
    ''' stops the page at that point.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then

            ' Any value other than the exact text "Setup Complete", including a missing key, sends
            ' the visitor to the setup pages; passing True ends the response, so nothing after
            ' this runs.
            If ConfigurationManager.AppSettings("SetupStage") <> "Setup Complete" Then
                Response.Redirect("/setup/", True)
            Else

                ' An application-wide flag diverts every user while it is True; a missing key
                ' compares as False, so the page carries on.
                If Application("UpgradeInProgress") = True Then
                    HttpContext.Current.Response.Redirect("/error/upgradeinprogress.aspx", True)
                End If


                Dim FriendlyUrl As String = Page.Request.Url.AbsolutePath
                ' AbsolutePath excludes the query string, so a request for /default.aspx?altd=true
                ' is reported as /default.aspx.
                cs_lib.QuerySessionStatus(FriendlyUrl)


                'Setting this first else it doesn't work if it was setup to go straight to password level
                If Session("Authenticated") <> "True" Then
                    ' Redirect without an endResponse argument ends the response, so an
                    ' unauthenticated session never reaches the licence, IP or menu logic below.
                    Response.Redirect("/loggedout.aspx")
                End If

                ' Both operands of And are evaluated. When ForceSSL is on and the request arrived
                ' over plain HTTP, the browser is sent to the same host over HTTPS. The query is
                ' preserved by targeting default.aspx explicitly, so altd=true survives the
                ' switch; without a query the user lands on the site root.
                If Session("ForceSSL") = True And HttpContext.Current.Request.IsSecureConnection = False Then
                    If Request.QueryString.ToString = "" Then
                        Response.Redirect("https://" & HttpContext.Current.Request.ServerVariables("HTTP_HOST"))
                    Else
                        Response.Redirect("https://" & HttpContext.Current.Request.ServerVariables("HTTP_HOST") & "/default.aspx?" & Request.QueryString.ToString)
                    End If
                End If

                ' Licence validation runs only for authenticated sessions that are already on the
                ' required scheme.
                cs_lib.ValidateLicenseKeys()

                ' The built-in emergency access account bypasses both the client IP allow-list and
                ' the web-server registration check below; every other user from an address
                ' IsIpAddressValid rejects goes to the blocked-address page.
                If Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                    If cs_lib.IsIpAddressValid(HttpContext.Current.Request.UserHostAddress) = False Then
                        Response.Redirect("/error/blockedipaddress.aspx")
                    End If
                End If

                If Session("WebServerRegistered") = False And Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                    ' endResponse False queues the redirect but lets the rest of Page_Load keep
                    ' running for this request. The query carries this server's DNS host name.
                    HttpContext.Current.Response.Redirect("/error/webservernotregistered.aspx?HostName=" & Dns.GetHostName(), False)
                End If

                If Request.QueryString("altd") IsNot Nothing Then
                    ' altd=true in the query sends the user to the tamper-detection audit page,
                    ' but only on an active node; on a passive node the parameter is ignored.
                    If Request.QueryString("altd") = "true" And Session("PassiveNode") = False Then Response.Redirect("/admin/auditing/tamperdetection.aspx")
                End If


                'This is to handle fact that IE8 seems to ingore the window() method if user has change logo on login page, 
                'even though the window() is function call to change logo - weird !!
                If Session("CustomLogoFileName").ToString <> "" Then
                    ' The custom file name is appended to /images/logos/ unchanged. ToString on a
                    ' missing session key throws NullReferenceException, so the key must exist
                    ' even when it is empty.
                    PasswordstateLogo.Attributes.Item("src") = "/images/logos/" & Session("CustomLogoFileName").ToString
                Else
                    PasswordstateLogo.Attributes.Item("src") = "/images/logos/passwordstate_logo.png"
                End If


                ' A passive node only shows its notice and skips the administrator block. It
                ' therefore never runs the update check, never counts users and never emits the
                ' startup script.
                If Session("PassiveNode") = True Then
                    PassiveNodeMessage.Visible = True

                ElseIf Session("UserIsAdministrator") = True Then

                    ' Runs the update check and version banner for administrators on an active
                    ' node only.
                    CheckForUpdates()
                    ActiveUsersDiv.Visible = True

                    ' Check for expiring or expired maint agreement and set flags TRUE/FALSE
                    Dim ExpiringSupport As String


                    ' SupportExpires holds a day count; an empty value skips every maintenance
                    ' banner. The tests below map it to one message: below 0 expired, 0 today, 1
                    ' tomorrow, 2 through 30 a countdown (12 gives "expires in 12 days"), above 30
                    ' hidden. CInt throws on non-numeric text.
                    If Session("SupportExpires").ToString <> "" Then

                        ExpiringSupport = ""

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
                        ' The upper bound is inclusive: 30 still shows the countdown, while 31
                        ' falls into the hide branch below.
                        If CInt(Session("SupportExpires")) <= 30 And CInt(Session("SupportExpires")) > 1 Then
                            AnnualMaintenanceLabel.Text = "Your Annual Maintenance expires in " & Session("SupportExpires").ToString & " days"
                            AnnualMaintenanceDiv.Visible = True
                        End If
                        If CInt(Session("SupportExpires")) > 30 Then
                            AnnualMaintenanceDiv.Visible = False
                        End If
                    End If

                    ' The trial count is shown as-is when non-empty; otherwise the div keeps its
                    ' markup default.
                    If HttpContext.Current.Session("TrialDaysLeft").ToString <> "" Then
                        TrialDaysLeftDiv.Visible = True
                        TrialDaysLeft.Text = HttpContext.Current.Session("TrialDaysLeft").ToString
                    End If

                    ' Both counts are recomputed on every administrator first load;
                    ' CountActiveUsers reads the application-wide list, so it reflects all
                    ' sessions, not just this one.
                    Dim iQueuedEmails As Integer = cs_lib.QueryQueuedEmails()
                    Dim iActiveUsers As Integer = CountActiveUsers()

                    ' The numbers are embedded as quoted strings in a call on the parent window.
                    ' For example, 3 queued emails and 5 users give
                    ' parent.updateEmailUserAccount('3', '5'); so the page expects a parent frame
                    ' that defines that function.
                    Dim strJava As String = "parent.updateEmailUserAccount('" & iQueuedEmails & "', '" & iActiveUsers & "');"

                    ' True makes ScriptManager add the script tags; a second registration with the
                    ' same type and the key AnyTitle in this request is ignored.
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "AnyTitle", strJava.ToString, True)
                End If

                ' Cleared on each first load of this page, so any later reader of this flag sees
                ' False until another page sets it.
                Session("NavigatedFromAdministration") = False

                ' Session values are concatenated directly; Version 1.2 with BuildNo 345 renders
                ' as "V1.2 (Build 345)".
                BuildLabel.Text = "V" & Session("Version") & " (Build " & Session("BuildNo") & ")"
                cs_lib.CheckPendingAccessRequest()
                ' Menu setup runs after every ending redirect has been decided, so it only shapes
                ' the menu for requests that passed the gates.
                SetupNavigationMenuItems()

                ' Any value other than True, including a missing key, hides AD_UI1.
                If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                    AD_UI1.Visible = True
                Else
                    AD_UI1.Visible = False
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Decides whether to refresh the cached latest-build information, then whether to show the
    ''' new-version banner. CheckForNewUpdates is an interval in days, and 0 disables both steps. On
    ''' an active node a refresh happens when LastUpdateCheck is empty or older than the interval.
    ''' With 7 days and a last check on the 1st at 09:00, the first load after the 8th at 09:00
    ''' calls CheckForNewBuildNo. Passive nodes never fetch but still compare whatever session
    ''' holds.
    ''' </summary>
    Public Sub CheckForUpdates()
        If Session("CheckForNewUpdates") <> 0 Then ' If User wants to check for updates

            If Session("PassiveNode") = False Then   ' If node is active
                If Session("LastUpdateCheck").ToString <> "" Then
                    Dim dtNow As DateTime = Now
                    ' The session value is converted implicitly. After a refresh it holds the
                    ' Now.ToString text, so the conversion depends on the current culture reading
                    ' back its own date format.
                    Dim dtLastUpdateCheck As DateTime = Session("LastUpdateCheck")

                    If dtNow > DateAdd("d", Session("CheckForNewUpdates"), dtLastUpdateCheck) Then
                        CheckForNewBuildNo()
                    End If
                Else
                    'Never checked previously for latest updates
                    CheckForNewBuildNo()
                End If
            End If


            ' Build numbers are compared as integers. NewBuildNo 345 against BuildNo 340 shows the
            ' banner, while an equal or lower number shows nothing. ShowNewBuildsTo 0 shows it to
            ' every user reaching this code; any other value limits it to administrators.
            If Session("NewBuildNo").ToString <> "" Then
                'Check if there is a newer version available
                If CInt(Session("NewBuildNo")) > CInt(Session("BuildNo")) Then

                    If Session("ShowNewBuildsTo") = 0 Then
                        NewBuildLabel.Text = "New Version Available (V" + Session("NewVersionNo").ToString + " Build " & Session("NewBuildNo") & ")"
                        NewBuildDiv.Visible = True
                    ElseIf Session("UserIsAdministrator") = True Then
                        NewBuildLabel.Text = "New Version Available (V" + Session("NewVersionNo").ToString + " Build " & Session("NewBuildNo") & ")"
                        NewBuildDiv.Visible = True
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Downloads an XML document from the update server and takes the first VersionNo and BuildNo
    ''' elements found anywhere under its root. When a build number is found, it writes both values
    ''' plus the current time to SystemSettings and mirrors them into session. Any exception,
    ''' including a timeout, an unreachable server or a database failure, redirects the user to an
    ''' error page instead of rendering the landing page.
    ''' </summary>
    Public Sub CheckForNewBuildNo()
        Dim NewBuildNo As String = ""
        Dim objXMLResponse As XmlElement
        Dim ErrorCode As String = ""
        ' ToString means ProxyServer, ProxyUserName and ProxyPassword must all exist in session,
        ' even as empty strings, or a NullReferenceException reaches the Catch.
        Dim ProxyServer As String = Session("ProxyServer").ToString
        Dim sqlCommand As String = ""
        Dim count As Integer = 0
        Dim NewVersionNo As String = ""

        Dim objProxy As Object = Nothing
        Dim objRequest As WebRequest
        Dim objXMLReader As XmlTextReader
        Dim objXMLDoc As XmlDocument
        Dim xmlBuildNo As XmlNodeList
        Dim xmlVersionNo As XmlNodeList

        Try
            ' With a proxy configured, the True constructor argument bypasses the proxy for local
            ' addresses. Default credentials apply unless a proxy user name is set; in that case
            ' the explicit NetworkCredential replaces them.
            If ProxyServer <> "" Then
                'Setup any Web Proxies here
                objProxy = New WebProxy(ProxyServer, True)
                objProxy.UseDefaultCredentials = "True"

                If Session("ProxyUserName").ToString <> "" Then
                    objProxy.Credentials = New System.Net.NetworkCredential(Session("ProxyUserName").ToString, Session("ProxyPassword").ToString)
                End If
            End If

            objRequest = WebRequest.Create("http://updates.example/NewBuildInfo.xml")
            objRequest.Method = "GET"
            ' A 10-second ceiling; when it is exceeded, GetResponse throws a WebException that the
            ' Catch turns into the timeout error redirect.
            objRequest.Timeout = 10000 'Number of Milliseconds to time out after

            If ProxyServer <> "" Then
                objRequest.Proxy = objProxy
            End If

            ' Using disposes the response even if reading or parsing throws.
            Using objResponse As WebResponse = objRequest.GetResponse()
                objXMLReader = New XmlTextReader(objResponse.GetResponseStream())
                ' With no resolver, the reader does not fetch external DTDs or entities referenced
                ' by the downloaded document.
                objXMLReader.XmlResolver = Nothing

                objXMLDoc = New XmlDocument
                ' The inner Finally closes the reader even when Load throws on malformed XML; the
                ' exception still propagates to the outer Catch.
                Try
                    objXMLDoc.Load(objXMLReader)
                Finally
                    objXMLReader.Close()
                End Try
            End Using

            'Grab some XML values
            objXMLResponse = objXMLDoc.DocumentElement
            ' descendant:: matches elements at any depth under the root element.
            xmlVersionNo = objXMLResponse.SelectNodes("descendant::VersionNo")
            xmlBuildNo = objXMLResponse.SelectNodes("descendant::BuildNo")

            ' Only the BuildNo count is tested. A document with BuildNo but no VersionNo makes
            ' Item(0) return Nothing, so InnerXml throws and the Catch redirects.
            If xmlBuildNo.Count > 0 Then
                NewVersionNo = xmlVersionNo.Item(0).InnerXml()
                NewBuildNo = xmlBuildNo.Item(0).InnerXml()
            End If

            objXMLDoc = Nothing

            ' An empty build number leaves both database and session untouched. LastUpdateCheck
            ' therefore keeps its old value, and the next qualifying load tries again.
            If NewBuildNo <> "" Then
                ' The OLE DB provider prefix is prepended to the configured connection string.
                Dim objConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                Dim objCommand As OleDbCommand


                'Update the SystemSettings Table with the new Build Number
                sqlCommand = "UPDATE [SystemSettings] SET NewVersionNo = ?, NewBuildNo = ?, LastUpdateCheck = ?"
                ' The UPDATE has no WHERE clause, so it stamps every row of SystemSettings. OleDb
                ' binds ? placeholders by position, so the three AddWithValue calls must stay in
                ' this order; their names are only labels.
                objCommand = New OleDbCommand(sqlCommand, objConnection)
                objCommand.Parameters.AddWithValue("NewVersionNo", NewVersionNo)
                objCommand.Parameters.AddWithValue("NewBuildNo", NewBuildNo)
                objCommand.Parameters.AddWithValue("LastUpdateCheck", Now)

                ' Finally disposes the command and connection whether Open or ExecuteNonQuery
                ' succeeds or throws; a failure still reaches the outer Catch.
                Try
                    objConnection.Open()
                    count = objCommand.ExecuteNonQuery()
                    objConnection.Close()
                Finally
                    objCommand.Dispose()
                    objConnection.Dispose()
                End Try

                'Update the Session variable for use bwithin this Session
                Session("NewVersionNo") = NewVersionNo
                ' Session is updated only after the database write succeeds, so a failed write
                ' leaves this session showing the previous values.
                Session("NewBuildNo") = NewBuildNo
                ' The database received a DateTime, but session keeps text; CheckForUpdates
                ' converts it back on the next load.
                Session("LastUpdateCheck") = Now.ToString
            End If

        Catch ex As Exception
            ' Only an exception whose message is exactly "RedirectException" takes the first
            ' branch. Every other failure goes to the request-timeout error page, with its message
            ' and stack trace URL-encoded into the query.
            If ex.Message = "RedirectException" Then
                HttpContext.Current.Response.Redirect(ErrorCode, True)
            Else
                HttpContext.Current.Response.Redirect("/error/httprequesttimeout.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace))
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Counts entries in the application-wide ActiveUsers list by iterating it. Duplicates count
    ''' separately and an empty list gives 0, while a missing key (Nothing) makes For Each throw.
    ''' </summary>
    Function CountActiveUsers() As Integer
        Dim strUsers As List(Of String) = Application("ActiveUsers")
        Dim iUserNo As Integer = 0

        For Each item In strUsers
            iUserNo = iUserNo + 1
        Next

        CountActiveUsers = iUserNo
    End Function

    ''' <summary>
    ''' Scans the rows from QueryHandshakeRequest and returns the HandshakeRequestID of the last row
    ''' where the current user is either approver, or 0 when none match. An error redirects without
    ''' ending the response, so the Finally still disposes the table and the ID found so far is
    ''' returned.
    ''' </summary>
    Protected Function QueryHandshakeRequests() As Integer
        Dim dt As New DataTable()
        Dim iCount As Integer = 1
        Dim iHandshakeRequestID As Integer = 0
        Dim ErrorCode As String = ""

        Try

            dt = cs_lib.QueryHandshakeRequest(New String() {""})
            For Each dr As DataRow In dt.Rows
                ' Or evaluates both comparisons. Later matches overwrite earlier ones, so matching
                ' rows with IDs 4 then 9 return 9.
                If dr.Item("Approver1UserID") = Session("UserID") Or dr.Item("Approver2UserID") = Session("UserID") Then
                    iHandshakeRequestID = dr.Item("HandshakeRequestID")
                End If
            Next

        Catch ex As Exception
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        Finally
            dt.Dispose()
        End Try

        QueryHandshakeRequests = iHandshakeRequestID

    End Function

    ''' <summary>
    ''' Applies per-user visibility to the top menu. Ordinary users first get the Passwords and Help
    ''' items greyed by feature, then lose the whole Generator, Preferences and Auditing menus when
    ''' the matching feature row is absent. Administration is hidden for non-administrators and
    ''' trimmed item by item for administrators. The emergency access account instead loses
    ''' Passwords, Generator, Auditing and Preferences outright, and Administration is left
    ''' untouched.
    ''' </summary>
    Sub SetupNavigationMenuItems()
        ' A per-user session setting; when True, RadMenu opens submenus on click rather than on
        ' hover.
        RadMenu1.ClickToOpen = Session("ClickToOpenNavMenu")

        If Session("UserID") <> "Passwordstate\EmergencyAccess" Then

            DisablePasswordsAndHelpMenuItems()

            Dim dt As New DataTable()
            Dim bGenerator As Boolean = False
            Dim bPreferences As Boolean = False
            Dim bAuditing As Boolean = False

            ' Features are granted by presence: each row's Feature text must match exactly.
            ' DisablePasswordsAndHelpMenuItems queries the same list again, so each first load
            ' calls QueryAllFeaturesAccess twice.
            dt = cs_lib.QueryAllFeaturesAccess()

            For Each dr As DataRow In dt.Rows
                If dr.Item("Feature") = "Generator Menu" Then bGenerator = True
                If dr.Item("Feature") = "Preferences Menu" Then bPreferences = True
                If dr.Item("Feature") = "Auditing Menu" Then bAuditing = True
            Next
            dt.Dispose()

            ' FindItemByValue returns Nothing when the menu has no item with that value, so
            ' setting Visible would throw. The values Generator, Preferences, Auditing and
            ' Administration must exist in the markup.
            If bGenerator = False Then
                'Disable the 'Generator' menu item
                Me.RadMenu1.FindItemByValue("Generator").Visible = False
            End If

            If bPreferences = False Then
                'Disable the 'Preferences' menu item
                Me.RadMenu1.FindItemByValue("Preferences").Visible = False
            End If

            If bAuditing = False Then
                'Disable the 'Auditing' menu item
                Me.RadMenu1.FindItemByValue("Auditing").Visible = False
            End If


            ' Administrators keep the Administration menu, but its individual entries are disabled
            ' according to their Role_ session flags.
            If Session("UserIsAdministrator") = False Then
                Me.RadMenu1.FindItemByValue("Administration").Visible = False
            Else
                DisableAdministrationMenuItems()
            End If

        Else
            'This is the code behind the EmergencyAcess Account
            Me.RadMenu1.FindItemByValue("Passwords").Visible = False
            ' The emergency account never gets these menus, whatever its feature rows say, because
            ' no feature query is made on this branch.
            Me.RadMenu1.FindItemByValue("Generator").Visible = False
            Me.RadMenu1.FindItemByValue("Auditing").Visible = False
            Me.RadMenu1.FindItemByValue("Preferences").Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Greys out link buttons inside the Passwords and Help menu templates. Each button is disabled
    ''' when its feature row is missing or the server is a passive node. Disabling clears the client
    ''' click script and swaps the CSS class; the explanatory tooltip is added only on active nodes.
    ''' On a passive node, every button handled here is disabled without a tooltip.
    ''' </summary>
    Sub DisablePasswordsAndHelpMenuItems()
        Dim dt As New DataTable()

        Dim bAddSharedPasswordList As Boolean = False
        Dim bAddPersonalPasswordList As Boolean = False
        Dim bAddFolder As Boolean = False
        Dim bPasswordListTemplates As Boolean = False
        Dim bAdministerBulkPermissions As Boolean = False
        Dim bRequestAccessToPasswords As Boolean = False
        Dim bRequestAccessToSpecificPasswords As Boolean = False
        Dim bToggleAllPasswordListVisibility As Boolean = False
        Dim bExpiringPasswordsCalendar As Boolean = False
        Dim bSecurityAdministratorsManual As Boolean = False
        Dim bAPIDocumentation As Boolean = False

        ' Each flag starts False, and only a row whose Feature text matches exactly sets it.
        dt = cs_lib.QueryAllFeaturesAccess()

        For Each dr As DataRow In dt.Rows
            If dr.Item("Feature") = "Add Shared Password List" Then bAddSharedPasswordList = True
            If dr.Item("Feature") = "Add Private Password List" Then bAddPersonalPasswordList = True
            If dr.Item("Feature") = "Add Folder" Then bAddFolder = True
            If dr.Item("Feature") = "Password List Templates" Then bPasswordListTemplates = True
            If dr.Item("Feature") = "Administer Bulk Permissions" Then bAdministerBulkPermissions = True
            If dr.Item("Feature") = "Request Access to Passwords" Then bRequestAccessToPasswords = True
            If dr.Item("Feature") = "Request Access to Individual Passwords" Then bRequestAccessToSpecificPasswords = True
            If dr.Item("Feature") = "Toggle All Password Lists Visibility" Then bToggleAllPasswordListVisibility = True
            If dr.Item("Feature") = "Expiring Passwords Calendar" Then bExpiringPasswordsCalendar = True
            If dr.Item("Feature") = "Security Administrators Manual" Then bSecurityAdministratorsManual = True
            If dr.Item("Feature") = "Web API Documentation" Then bAPIDocumentation = True
        Next
        dt.Dispose()


        If bAddSharedPasswordList = False Or Session("PassiveNode") = True Then
            ' The button is found by ID inside the PasswordsTemplate item's template; the cast and
            ' the property sets assume both the item and the named LinkButton exist.
            Dim lnkNewPasswordList As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("NewPasswordListButton"), LinkButton)
            lnkNewPasswordList.Enabled = False
            ' Clearing OnClientClick removes the client-side handler, so no script runs when the
            ' greyed link is clicked.
            lnkNewPasswordList.OnClientClick = Nothing
            lnkNewPasswordList.CssClass = "NaviationLinkButton_Disabled"

            If Session("PassiveNode") = False Then
                lnkNewPasswordList.ToolTip = "This feature is not enabled for your account."
            End If
        End If

        If bAddPersonalPasswordList = False Or Session("PassiveNode") = True Then
            Dim lnkNewPrivatePasswordList As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("NewPrivatePasswordListButton"), LinkButton)
            lnkNewPrivatePasswordList.Enabled = False
            lnkNewPrivatePasswordList.OnClientClick = Nothing
            lnkNewPrivatePasswordList.CssClass = "NaviationLinkButton_Disabled"

            If Session("PassiveNode") = False Then
                lnkNewPrivatePasswordList.ToolTip = "This feature is not enabled for your account."
            End If
        End If

        If bAddFolder = False Or Session("PassiveNode") = True Then

            Dim lnkAddFolder As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("AddFolderButton"), LinkButton)
            lnkAddFolder.Enabled = False
            lnkAddFolder.OnClientClick = Nothing
            lnkAddFolder.CssClass = "NaviationLinkButton_Disabled"


            If Session("PassiveNode") = False Then
                lnkAddFolder.ToolTip = "This feature is not enabled for your account."
            End If
        End If

        If bPasswordListTemplates = False Or Session("PassiveNode") = True Then
            Dim lnkTemplates As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("TemplatesButton"), LinkButton)
            lnkTemplates.Enabled = False
            lnkTemplates.OnClientClick = Nothing
            lnkTemplates.CssClass = "NaviationLinkButton_Disabled"

            If Session("PassiveNode") = False Then
                lnkTemplates.ToolTip = "This feature is not enabled for your account."
            End If
        End If

        If bAdministerBulkPermissions = False Or Session("PassiveNode") = True Then
            Dim lnkBulkPermissions As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("BulkPermissionsButton"), LinkButton)
            lnkBulkPermissions.Enabled = False
            lnkBulkPermissions.OnClientClick = Nothing
            lnkBulkPermissions.CssClass = "NaviationLinkButton_Disabled"

            If Session("PassiveNode") = False Then
                lnkBulkPermissions.ToolTip = "This feature is not enabled for your account."
            End If
        End If

        ' The Request Access button serves two features and is disabled only when neither is
        ' granted or the node is passive. Granting only Request Access to Individual Passwords
        ' keeps it enabled.
        If bRequestAccessToPasswords = False Or Session("PassiveNode") = True Then
            If bRequestAccessToSpecificPasswords = False Or Session("PassiveNode") = True Then
                Dim lnkRequestAccess As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("RequestAccessButton"), LinkButton)
                lnkRequestAccess.Enabled = False
                lnkRequestAccess.OnClientClick = Nothing
                lnkRequestAccess.CssClass = "NaviationLinkButton_Disabled"

                If Session("PassiveNode") = False Then
                    lnkRequestAccess.ToolTip = "This feature is not enabled for your account."
                End If
            End If
        End If

        ' This tests the same two flags from the other side; on an active node it disables the
        ' button under the same condition, with both features missing.
        If bRequestAccessToSpecificPasswords = False Or Session("PassiveNode") = True Then
            If bRequestAccessToPasswords = False Then
                Dim lnkRequestAccess As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("RequestAccessButton"), LinkButton)
                lnkRequestAccess.Enabled = False
                lnkRequestAccess.OnClientClick = Nothing
                lnkRequestAccess.CssClass = "NaviationLinkButton_Disabled"

                If Session("PassiveNode") = False Then
                    lnkRequestAccess.ToolTip = "This feature is not enabled for your account."
                End If
            End If
        End If

        If bToggleAllPasswordListVisibility = False Or Session("PassiveNode") = True Then
            Dim lnkToggleButton As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("ToggleButton"), LinkButton)
            lnkToggleButton.Enabled = False
            lnkToggleButton.OnClientClick = Nothing
            lnkToggleButton.CssClass = "NaviationLinkButton_Disabled"

            If Session("PassiveNode") = False Then
                lnkToggleButton.ToolTip = "This feature is not enabled for your account."
            End If
        End If

        If bExpiringPasswordsCalendar = False Or Session("PassiveNode") = True Then
            Dim lnkCalendar As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("ExpiringCalendarButton"), LinkButton)
            lnkCalendar.Enabled = False
            lnkCalendar.OnClientClick = Nothing
            lnkCalendar.CssClass = "NaviationLinkButton_Disabled"

            If Session("PassiveNode") = False Then
                lnkCalendar.ToolTip = "This feature is not enabled for your account."
            End If
        End If

        If bSecurityAdministratorsManual = False Or Session("PassiveNode") = True Then
            ' Help items live in the HelpTemplate item rather than in PasswordsTemplate.
            Dim lnkSecurityAdminManual As LinkButton = CType(RadMenu1.FindItemByValue("HelpTemplate").FindControl("SecurityAdminManualButton"), LinkButton)
            lnkSecurityAdminManual.Enabled = False
            lnkSecurityAdminManual.OnClientClick = Nothing
            lnkSecurityAdminManual.CssClass = "NaviationLinkButton_Disabled"

            If Session("PassiveNode") = False Then
                lnkSecurityAdminManual.ToolTip = "This feature is not enabled for your account."
            End If
        End If

        If bAPIDocumentation = False Or Session("PassiveNode") = True Then
            Dim lnkWebAPIDocumentation As LinkButton = CType(RadMenu1.FindItemByValue("HelpTemplate").FindControl("WebAPIDocumentationButton"), LinkButton)
            lnkWebAPIDocumentation.Enabled = False
            lnkWebAPIDocumentation.OnClientClick = Nothing
            lnkWebAPIDocumentation.CssClass = "NaviationLinkButton_Disabled"

            If Session("PassiveNode") = False Then
                lnkWebAPIDocumentation.ToolTip = "This feature is not enabled for your account."
            End If
        End If
    End Sub

    ''' <summary>
    ''' Called from SetupNavigationMenuItems for administrators. It disables entries in the
    ''' AdministrationTemplate item per role flag, and each role can cover several buttons:
    ''' Role_PasswordLists covers four, namely password lists, custom images, folders and templates.
    ''' Unlike the feature-based method, it ignores the passive-node state and always sets the
    ''' tooltip.
    ''' </summary>
    Sub DisableAdministrationMenuItems()

        ' Flags are compared with False, so a missing session key (Nothing) also counts as False
        ' and disables the buttons.
        If Session("Role_UserAccounts") = False Then

            Dim lnkUserAccounts As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("UserAccountsButton"), LinkButton)
            lnkUserAccounts.Enabled = False
            lnkUserAccounts.ToolTip = "This feature is not enabled for your account."
            lnkUserAccounts.OnClientClick = Nothing
            lnkUserAccounts.CssClass = "NaviationLinkButton_Disabled"

            ' The policy button shares the user-accounts role, so the same variable is reused for
            ' it.
            lnkUserAccounts = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("UserAccountsPolicyButton"), LinkButton)
            lnkUserAccounts.Enabled = False
            lnkUserAccounts.ToolTip = "This feature is not enabled for your account."
            lnkUserAccounts.OnClientClick = Nothing
            lnkUserAccounts.CssClass = "NaviationLinkButton_Disabled"

        End If

        If Session("Role_SecurityAdministrators") = False Then

            Dim lnkSecurityAdmins As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("SecurityAdminsButton"), LinkButton)
            lnkSecurityAdmins.Enabled = False
            lnkSecurityAdmins.ToolTip = "This feature is not enabled for your account."
            lnkSecurityAdmins.OnClientClick = Nothing
            lnkSecurityAdmins.CssClass = "NaviationLinkButton_Disabled"

        End If

        If Session("Role_SecurityGroups") = False Then
            Dim lnkSecurityGroups As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("SecurityGroupsButton"), LinkButton)
            lnkSecurityGroups.Enabled = False
            lnkSecurityGroups.ToolTip = "This feature is not enabled for your account."
            lnkSecurityGroups.OnClientClick = Nothing
            lnkSecurityGroups.CssClass = "NaviationLinkButton_Disabled"

        End If


        If Session("Role_PasswordLists") = False Then
            Dim lnkPasswordLists As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("PasswordListsButton"), LinkButton)
            lnkPasswordLists.Enabled = False
            lnkPasswordLists.ToolTip = "This feature is not enabled for your account."
            lnkPasswordLists.OnClientClick = Nothing
            lnkPasswordLists.CssClass = "NaviationLinkButton_Disabled"

            lnkPasswordLists = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("CustomImagesButton"), LinkButton)
            lnkPasswordLists.Enabled = False
            lnkPasswordLists.ToolTip = "This feature is not enabled for your account."
            lnkPasswordLists.OnClientClick = Nothing
            lnkPasswordLists.CssClass = "NaviationLinkButton_Disabled"

            lnkPasswordLists = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("FoldersButton"), LinkButton)
            lnkPasswordLists.Enabled = False
            lnkPasswordLists.ToolTip = "This feature is not enabled for your account."
            lnkPasswordLists.OnClientClick = Nothing
            lnkPasswordLists.CssClass = "NaviationLinkButton_Disabled"

            lnkPasswordLists = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("TemplatesAdminButton"), LinkButton)
            lnkPasswordLists.Enabled = False
            lnkPasswordLists.ToolTip = "This feature is not enabled for your account."
            lnkPasswordLists.OnClientClick = Nothing
            lnkPasswordLists.CssClass = "NaviationLinkButton_Disabled"

        End If


        If Session("Role_Reporting") = False Then
            ' Whatever the variable name suggests, this block disables the reporting button,
            ' governed by Role_Reporting.
            Dim lnkLicensingButton As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("ReportingButton"), LinkButton)
            lnkLicensingButton.Enabled = False
            lnkLicensingButton.ToolTip = "This feature is not enabled for your account."
            lnkLicensingButton.OnClientClick = Nothing
            lnkLicensingButton.CssClass = "NaviationLinkButton_Disabled"

        End If

        If Session("Role_ExportPasswords") = False Then
            Dim lnkExport As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("ExportButton"), LinkButton)
            lnkExport.Enabled = False
            lnkExport.ToolTip = "This feature is not enabled for your account."
            lnkExport.OnClientClick = Nothing
            lnkExport.CssClass = "NaviationLinkButton_Disabled"

        End If

        If Session("Role_Auditing") = False Then
            Dim lnkAuditing As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("AuditingButton"), LinkButton)
            lnkAuditing.Enabled = False
            lnkAuditing.ToolTip = "This feature is not enabled for your account."
            lnkAuditing.OnClientClick = Nothing
            lnkAuditing.CssClass = "NaviationLinkButton_Disabled"

            ' Auditing graphs share the auditing role with the main auditing entry.
            lnkAuditing = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("AuditingGraphsButton"), LinkButton)
            lnkAuditing.Enabled = False
            lnkAuditing.ToolTip = "This feature is not enabled for your account."
            lnkAuditing.OnClientClick = Nothing
            lnkAuditing.CssClass = "NaviationLinkButton_Disabled"

        End If

        If Session("Role_EmailTemplates") = False Then
            Dim lnkTemplates As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("EmailTemplatesButton"), LinkButton)
            lnkTemplates.Enabled = False
            lnkTemplates.ToolTip = "This feature is not enabled for your account."
            lnkTemplates.OnClientClick = Nothing
            lnkTemplates.CssClass = "NaviationLinkButton_Disabled"

            ' Notifications share the email-templates role.
            lnkTemplates = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("NotificationsButton"), LinkButton)
            lnkTemplates.Enabled = False
            lnkTemplates.ToolTip = "This feature is not enabled for your account."
            lnkTemplates.OnClientClick = Nothing
            lnkTemplates.CssClass = "NaviationLinkButton_Disabled"
        End If

        If Session("Role_PasswordStrengthPolicy") = False Then
            Dim lnkStrength As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("StrengthButton"), LinkButton)
            lnkStrength.Enabled = False
            lnkStrength.ToolTip = "This feature is not enabled for your account."
            lnkStrength.OnClientClick = Nothing
            lnkStrength.CssClass = "NaviationLinkButton_Disabled"
        End If

        If Session("Role_BadPasswords") = False Then
            Dim lnkBadPasswords As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("BadPasswordsButton"), LinkButton)
            lnkBadPasswords.Enabled = False
            lnkBadPasswords.ToolTip = "This feature is not enabled for your account."
            lnkBadPasswords.OnClientClick = Nothing
            lnkBadPasswords.CssClass = "NaviationLinkButton_Disabled"
        End If

        If Session("Role_PasswordGenerator") = False Then
            ' This is the administration entry for the generator, separate from the top-level
            ' Generator menu that feature access hides.
            Dim lnkStrength As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("GeneratorButton"), LinkButton)
            lnkStrength.Enabled = False
            lnkStrength.ToolTip = "This feature is not enabled for your account."
            lnkStrength.OnClientClick = Nothing
            lnkStrength.CssClass = "NaviationLinkButton_Disabled"
        End If

        If Session("Role_ADDomains") = False Then

            Dim lnkStrength As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("ADButton"), LinkButton)
            lnkStrength.Enabled = False
            lnkStrength.ToolTip = "This feature is not enabled for your account."
            lnkStrength.OnClientClick = Nothing
            lnkStrength.CssClass = "NaviationLinkButton_Disabled"
        End If

        If Session("Role_SystemSettings") = False Then
            ' Role_SystemSettings governs three buttons: web servers, system settings and backups.
            Dim lnkSystemSettings As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("WebServersButton"), LinkButton)
            lnkSystemSettings.Enabled = False
            lnkSystemSettings.ToolTip = "This feature is not enabled for your account."
            lnkSystemSettings.OnClientClick = Nothing
            lnkSystemSettings.CssClass = "NaviationLinkButton_Disabled"

            lnkSystemSettings = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("SystemSettingsButton"), LinkButton)
            lnkSystemSettings.Enabled = False
            lnkSystemSettings.ToolTip = "This feature is not enabled for your account."
            lnkSystemSettings.OnClientClick = Nothing
            lnkSystemSettings.CssClass = "NaviationLinkButton_Disabled"

            lnkSystemSettings = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("BackupsButton"), LinkButton)
            lnkSystemSettings.Enabled = False
            lnkSystemSettings.ToolTip = "This feature is not enabled for your account."
            lnkSystemSettings.OnClientClick = Nothing
            lnkSystemSettings.CssClass = "NaviationLinkButton_Disabled"
        End If

        If Session("Role_EmergencyAccess") = False Then
            Dim lnkEmergencyAccess As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("EmergencyAccessButton"), LinkButton)
            lnkEmergencyAccess.Enabled = False
            lnkEmergencyAccess.ToolTip = "This feature is not enabled for your account."
            lnkEmergencyAccess.OnClientClick = Nothing
            lnkEmergencyAccess.CssClass = "NaviationLinkButton_Disabled"

        End If

        ' Licensing has its own role flag, independent of Role_SystemSettings.
        If Session("Role_Licensing") = False Then
            Dim lnkLicensingButton As LinkButton = CType(RadMenu1.FindItemByValue("AdministrationTemplate").FindControl("LicensingButton"), LinkButton)
            lnkLicensingButton.Enabled = False
            lnkLicensingButton.ToolTip = "This feature is not enabled for your account."
            lnkLicensingButton.OnClientClick = Nothing
            lnkLicensingButton.CssClass = "NaviationLinkButton_Disabled"

        End If

    End Sub


End Class
