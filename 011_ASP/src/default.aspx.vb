' Code-behind for a page that lists security groups in a Telerik grid and runs per-row actions
' from a context menu. Those actions are editing, managing members, resetting accepted UAPs,
' deleting, and manually synchronizing Active Directory groups. Each row's menu items carry a
' ¿-delimited value built in RadGrid1_ItemDataBound, which RadMenu1_ItemClick splits to find the
' target group. A manual sync runs in a fixed order: count AD users missing from the database,
' check licences, add members by walking nested AD groups, remove stored members no longer found
' in AD, then optionally sync each member's enabled or deleted state. The recursive AD walks
' report back through Session values (a running count, the top-level group name and a found flag)
' rather than through return values, and most errors become a redirect to the custom error page
' that does not end the response.
Imports System.Configuration
Imports System.Data.OleDb
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports Telerik.Web.UI
Imports System.Web.UI.WebControls
Imports System.Globalization
Imports System.Web

''' <summary>
''' Session state is required because nearly every decision here, from passive-node checks to the
''' sync bookkeeping shared between recursive calls, reads or writes Session values.
''' </summary>
Public Class admin_securitygroups_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Each WithEvents field is bound to the markup control with the same ID.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Image3 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Image4 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents AD_UI1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents SqlDataSource2 As Global.System.Web.UI.WebControls.SqlDataSource
    Protected WithEvents AddLocalSGButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents AddADSGButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents AD_UI2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents HelpButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents GridActionsComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GridActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents popupmessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Typed view of Context.Profile, cast to the default profile class.
    ''' </summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Typed view of the running application instance, cast to the Global.asax class.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    ''' <summary>
    ''' All setup runs only on the first request. On postbacks the Visible and Enabled settings made
    ''' here come back from view state.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then

            ' The session check runs first, with this page's path, before anything below reads
            ' Session values.
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' Restores the grid layout stored under the key SecurityGroups for the session's
            ' screen resolution. GridActionsComboBox_SelectedIndexChanged writes to the same key.
            LoadGridSettings("SecurityGroups", Session("ScreenResolution"), RadGrid1)

            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                ' These elements are not needed in Passwordstate forms based authentication mode
                AD_UI1.Visible = False
                AD_UI2.Visible = False
                ' Also hides the sync time column, which RadGrid1_ItemDataBound would otherwise
                ' fill with a date or ---.
                RadGrid1.MasterTableView.GetColumn("ADSyncTime").Visible = False
            End If

            ' This array contains the pages that are allowed to refer into this page
            Dim ReferringPages() As String = {"/defaultshell.aspx"}

            ' Ensure the user arrived at this page via one of the pages contained in the above array
            ValidateReferringPage(ReferringPages)

            ' On a passive node the add buttons are blocked in three ways. Enabled = False stops
            ' the server event, the 'return false;' handler stops the client click, and the CSS
            ' class changes their look. Per-row menu items are disabled separately in
            ' RadGrid1_ItemDataBound.
            If Session("PassiveNode") = True Then
                GridActionsComboBox.Enabled = False
                AddLocalSGButton.Enabled = False
                AddLocalSGButton.Attributes("OnClick") = "return false;"
                AddLocalSGButton.CssClass = "LinkButton_Disabled"
                AddADSGButton.Enabled = False
                AddADSGButton.Attributes("OnClick") = "return false;"
                AddADSGButton.CssClass = "LinkButton_Disabled"
            End If

        End If

    End Sub

    Protected Sub AddLocalSGButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddLocalSGButton.Click

        ' Response.Redirect with one argument ends the response, so nothing after it runs.
        Response.Redirect("addlocalsg.aspx")

    End Sub

    Protected Sub AddADSGButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddADSGButton.Click

        Response.Redirect("addadsg.aspx")

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause and is wired from the per-row RadMenu1 in markup. Its
    ''' value is the five-field string from RadGrid1_ItemDataBound: ID, name, AD flag, NetBIOS
    ''' domain and object SID. For example 12¿Finance¿True¿CORP¿SID gives strArray(0) = 12 through
    ''' strArray(4) = SID. A name containing ¿ would shift every later index.
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)

        Dim strArray() As String = e.Item.Value.ToString.Split(New [Char]() {"¿"c})
        ' Dispatch uses the item's visible text, so these strings must match the menu texts used
        ' in RadGrid1_ItemDataBound and the markup exactly.
        Select Case e.Item.Text

            Case "Manage Members"
                ' strArray(2) is the text True or False and is converted to Boolean for this
                ' comparison. Local groups (False) go to viewmembers.aspx and AD groups to
                ' viewadmembers.aspx.
                If strArray(2) = False Then
                    Response.Redirect("viewmembers.aspx?securitygroupid=" & strArray(0) & "&securitygroupname=" & Server.UrlEncode(strArray(1)) & "&adsecuritygroup=" & strArray(2))
                Else
                    Response.Redirect("viewadmembers.aspx?securitygroupid=" & strArray(0) & "&securitygroupname=" & Server.UrlEncode(strArray(1)) & "&adsecuritygroup=" & strArray(2))
                End If


            Case "Reset Any Accepted UAPs For Members"
                ' Passes the group ID under the scope string SecurityGroup.
                ResetAcceptedUAP("SecurityGroup", strArray(0))

            Case "Edit Security Group Details"
                ' Same True/False test on the AD flag, choosing between the local and the AD edit
                ' page.
                If strArray(2) = False Then
                    Response.Redirect("editlocalsg.aspx?securitygroupid=" & strArray(0) & "&securitygroupname=" & Server.UrlEncode(strArray(1)))
                Else
                    Response.Redirect("editadsg.aspx?securitygroupid=" & strArray(0) & "&securitygroupname=" & Server.UrlEncode(strArray(1)))
                End If

            Case "Manual Synchronization"
                ' Fields 3 and 4 are only meaningful for AD groups. RadGrid1_ItemDataBound hides
                ' this item for local groups.
                ManualResynchronize(strArray(0), strArray(1), strArray(3), strArray(4))     ' Parameters are: Security Group ID, Security Group Name, AD Domain NetBIOS Name, AD Object SID
                RadGrid1.Rebind()

                ' Account status sync runs unless both options are off. SyncADEnabledStatus False
                ' with SyncADDeleteStatus 2 skips it, while either SyncADEnabledStatus True or
                ' SyncADDeleteStatus 0 or 1 is enough to run it. SynchronizeADAccountStatus checks
                ' the same two values again for each account.
                If Session("SyncADEnabledStatus") = True Or Session("SyncADDeleteStatus") <> 2 Then
                    SynchronizeADAccountStatus(strArray(0))
                End If

            Case "Delete"
                ' The reminder runs before the delete so that its query still finds this group's
                ' membership and access-list rows by ID.
                SendPasswordResetReminder(strArray(0))
                DeleteSecurityGroup(strArray(0), strArray(1), strArray(2))
                RadGrid1.Rebind()

        End Select

    End Sub

    ''' <summary>
    ''' Synchronizes one AD-backed group in two passes: an add pass driven by AD, then a removal
    ''' pass driven by the database. SecurityGroupID arrives as text from the menu value and is
    ''' converted to Integer on the call. Both Session values set below must be in place before the
    ''' helpers run, because those helpers read or update them instead of returning results.
    ''' </summary>
    Sub ManualResynchronize(ByVal SecurityGroupID As Integer, ByVal SecurityGroupName As String, ByVal ADDomainNetBIOS As String, ByVal ObjectSID As String)

        ' Create a Datatable variable that will be used to keep track of accounts that still belong to the AD Security Group
        Dim GroupContains_dt As New DataTable

        ' Set up Session variable to keep track of how many accounts need to be added to the Passwordstate database
        Session("TotalNumberOfAccountsToAdd") = 0

        ' Store the Security Group name in a Session variable
        Session("SecurityGroupName") = SecurityGroupName

        ' Run a count to see how many new user accounts need to be added
        CountNumberOfRequiredLicenses(Session("SecurityGroupName"), ADDomainNetBIOS, ObjectSID)

        ' The add pass runs only if the licence check accepts the count just gathered. Either way
        ' both Session values are cleared afterwards, so a later request does not see a stale
        ' count.
        If CheckLicenseCountForCSVImport(Session("TotalNumberOfAccountsToAdd")) Then

            ' Call function to Synchronize groups
            QuerySecurityGroupMembership(SecurityGroupID, Session("SecurityGroupName"), ADDomainNetBIOS, ObjectSID)

            Session("TotalNumberOfAccountsToAdd") = 0
            Session("SecurityGroupName") = ""

        Else

            Session("TotalNumberOfAccountsToAdd") = 0
            Session("SecurityGroupName") = ""

            ' Shown as a browser alert through the AJAX manager. The removal pass below still runs
            ' even when adding was refused.
            RadAjaxManager1.Alert("You do not have sufficient Client Access Licenses for Passwordstate to add the required number of user accounts. \n \nAdditional licenses can be purchased if you wish to synchronize more Active Directory accounts.")
        End If

        ' Grab the Current membership of this security group from Passwordstate
        GroupContains_dt = cs_lib.QuerySecurityGroupMembership(SecurityGroupID)

        ' Reset SessionUserExistsInADSecurityGroup Session variable back to false, as it may have been set to True from the above Count
        Session("UserExistsInADSecurityGroup") = False
        ' The name is stored again because both branches above cleared it, and the removal pass
        ' passes it both to the AD walk and to RemoveUserFromSecurityGroup.
        Session("SecurityGroupName") = SecurityGroupName

        ' Loop through each of the Current users belonging to this Passwordstate Security Group and see if they still belong to this AD Security Group.  If not, remove them from the Passwordstate Security Group. 
        ' Only loop if there are any records at all.
        If GroupContains_dt.Rows.Count <> 0 Then

            ' Each stored member triggers a full recursive AD walk of the group, so the work grows
            ' with stored members times AD members. A member is removed only when the walk leaves
            ' the flag False.
            For Each row As DataRow In GroupContains_dt.Rows

                ' Sub routine passes the UserID of user who is a member of the Security Group.  If it is found, then nothing happens.  If not, then remove the user from the Passwordstate version of the Security Group. 
                QueryIfUserExistsInADSecurityGroup(SecurityGroupID, Session("SecurityGroupName"), ADDomainNetBIOS, row("UserID").ToString, ObjectSID)

                If Session("UserExistsInADSecurityGroup") = False Then
                    RemoveUserFromSecurityGroup(SecurityGroupID, Session("SecurityGroupName").ToString, row("FirstName").ToString & " " & row("Surname").ToString, row("UserID").ToString)
                    ' The reminder call is made once per removed member. Removing three members
                    ' calls it three times for the same group.
                    SendPasswordResetReminder(SecurityGroupID)
                End If

                ' Reset before the next row, because the walk only ever sets the flag to True.
                Session("UserExistsInADSecurityGroup") = False

            Next

        End If

        ' Update the ADSyncTime for this Security Group
        UpdateADSyncTime(SecurityGroupID)

        ' Refresh the grid
        RadGrid1.Rebind()

    End Sub

    Sub QueryIfUserExistsInADSecurityGroup(ByVal intSecurityGroupID As Integer, ByVal strSecurityGroup As String, ByVal strDomainName As String, ByVal UserID As String, ByVal ObjectSID As String)

        Try
            Using ctx As New PrincipalContext(ContextType.Domain, strDomainName)
                Using grp As GroupPrincipal = GroupPrincipal.FindByIdentity(ctx, ObjectSID)
                    Dim adUser As UserPrincipal
                    Dim email, firstname, lastname, displayname, memberUserID As String

                    If grp Is Nothing = False Then

                        For Each p As Principal In grp.GetMembers

                            ' If this is a group, recursively iterate into it
                            If p.StructuralObjectClass = "group" Then

                                ' A nested group may sit in another domain, so its NetBIOS name is
                                ' resolved from its distinguished name before recursing with its
                                ' own SID.
                                strDomainName = GetUsersNetBIOSDomain(p.DistinguishedName)

                                QueryIfUserExistsInADSecurityGroup(intSecurityGroupID, p.Name, strDomainName, UserID, p.Sid.Value)
                            Else

                                ' else deal with the principal that is a member, if it is a user
                                If p.UserPrincipalName <> "" Then

                                    adUser = System.DirectoryServices.AccountManagement.UserPrincipal.FindByIdentity(p.Context, IdentityType.DistinguishedName, p.DistinguishedName)
                                    If adUser Is Nothing = False Then

                                        displayname = adUser.DisplayName
                                        firstname = adUser.GivenName
                                        lastname = adUser.Surname
                                        email = adUser.EmailAddress
                                        ' Builds the same lowercased DOMAIN\sam form that is
                                        ' stored as UserID. The domain part comes from
                                        ' GetUsersNetBIOSDomain, not from the PrincipalContext.
                                        memberUserID = LCase(GetUsersNetBIOSDomain(p.DistinguishedName) & "\" & adUser.SamAccountName)

                                        If memberUserID = UserID Then
                                            ' We have a match with the user, therefore set the SessionUserExistsInADSecurityGroup variable to true.  This is checked by the routine that called this function. 
                                            Session("UserExistsInADSecurityGroup") = True
                                        End If
                                    End If
                                End If

                            End If

                        Next ' For Each p As Principal

                    End If

                End Using
            End Using

        Catch ex As Exception
            ' A failed lookup counts as found, so the caller keeps the member rather than removing it.
            Session("UserExistsInADSecurityGroup") = True
            ' Redirect with endResponse False does not stop execution. Control returns to
            ' ManualResynchronize, which carries on with its loop.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        End Try

    End Sub

    ''' <summary>
    ''' Maps a distinguished name to the NetBIOS name stored in the ADDomains table. Only components
    ''' whose key is exactly uppercase DC are kept, and they are rebuilt with lowercase dc=. For
    ''' example CN=User1,OU=Staff,DC=corp,DC=example,DC=com becomes dc=corp,dc=example,dc=com, which
    ''' must equal ADDomainLDAP in some row. The result is an empty string when no row matches, and
    ''' the last row read when several match.
    ''' </summary>
    Function GetUsersNetBIOSDomain(ByVal DistinguishedName As String) As String

        Dim NetBIOSDomain As String = ""

        Try
            Dim sqlQuery As String = ""

            Dim strArray() As String = DistinguishedName.Split(New [Char]() {","c})
            Dim strArray2() As String

            Dim strFullLDAPPath As String = ""

            For Each strKey As String In strArray
                strArray2 = strKey.Split("=")
                If strArray2(0) = "DC" Then
                    strFullLDAPPath &= "dc=" & strArray2(1) & ","
                End If
            Next

            ' Drops the trailing comma that the loop leaves after the last dc= part.
            strFullLDAPPath = Left(strFullLDAPPath, strFullLDAPPath.Length - 1)

            ' Open database connection
            Dim objConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            objConnection.Open()

            'Query database
            sqlQuery = "SELECT * FROM [ADDomains] WHERE (ADDomainLDAP = ?)"
            Dim objCommand As New OleDbCommand(sqlQuery, objConnection)
            ' OleDb parameters bind by position to the ? markers. The name given here is only a
            ' label.
            objCommand.Parameters.AddWithValue("ADDomainLDAP", strFullLDAPPath)
            Dim objReader As OleDbDataReader = objCommand.ExecuteReader()

            If objReader.HasRows Then

                While objReader.Read()
                    NetBIOSDomain = objReader("ADDomainNetBIOS").ToString
                End While

            End If

            objReader.Dispose()
            objCommand.Dispose()
            objConnection.Dispose()

            Return NetBIOSDomain

        Catch ex As Exception
            ' After this redirect the function falls through and returns Nothing. Callers
            ' concatenate that result, and & treats Nothing like an empty string.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        End Try

    End Function

    ''' <summary>
    ''' Adds one to Session('TotalNumberOfAccountsToAdd') for each AD user member, nested members
    ''' included, whose DOMAIN\sam is not yet in the database. The caller must set the counter
    ''' before the call. For example, direct users a and b plus a nested group holding c, where only
    ''' a already exists, raise the counter by 2. strSecurityGroup is carried through the recursion
    ''' but not read.
    ''' </summary>
    Sub CountNumberOfRequiredLicenses(ByVal strSecurityGroup As String, ByVal strDomainName As String, ByVal ObjectSID As String)

        Try
            Dim ctx As New PrincipalContext(ContextType.Domain, strDomainName)
            Dim grp As GroupPrincipal = GroupPrincipal.FindByIdentity(ctx, ObjectSID)
            Dim adUser As UserPrincipal
            Dim email, firstname, lastname, displayname, userid As String

            If grp Is Nothing = False Then

                For Each p As Principal In grp.GetMembers

                    ' If this is a group, recursively iterate into it
                    If p.StructuralObjectClass = "group" Then

                        strDomainName = GetUsersNetBIOSDomain(p.DistinguishedName)

                        CountNumberOfRequiredLicenses(p.Name, strDomainName, p.Sid.Value)
                    Else

                        ' else deal with the principal that is a member, if it is a user
                        If p.UserPrincipalName <> "" Then

                            adUser = System.DirectoryServices.AccountManagement.UserPrincipal.FindByIdentity(p.Context, IdentityType.DistinguishedName, p.DistinguishedName)
                            If adUser Is Nothing = False Then

                                displayname = adUser.DisplayName
                                firstname = adUser.GivenName
                                lastname = adUser.Surname
                                email = adUser.EmailAddress
                                userid = LCase(GetUsersNetBIOSDomain(p.DistinguishedName) & "\" & adUser.SamAccountName)

                                ' If the user does not exist in the Passwordstate Database, then increment the counter.  This is used to see if we have a sufficient license count to add the required number of accounts to Passwordstate
                                If QueryIfUserExists(userid) = False Then
                                    ' The Session value is an Object holding an Integer, so +=
                                    ' works through late binding and stores the new value back.
                                    Session("TotalNumberOfAccountsToAdd") += 1
                                End If


                            End If
                        End If

                    End If

                Next ' For Each p As Principal

            End If

        Catch ex As Exception
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        End Try

    End Sub

    ''' <summary>
    ''' The add pass of the sync. For every user member reachable from the AD group, it makes sure a
    ''' database account exists and that the account belongs to intSecurityGroupID. Nested members
    ''' land in the top-level group: the ID passed down never changes, and adds use
    ''' Session('SecurityGroupName'), not the nested group's name in strSecurityGroup.
    ''' </summary>
    Sub QuerySecurityGroupMembership(ByVal intSecurityGroupID As Integer, ByVal strSecurityGroup As String, ByVal strDomainName As String, ByVal ObjectSID As String)

        Try
            Using ctx As New PrincipalContext(ContextType.Domain, strDomainName)
                Using grp As GroupPrincipal = GroupPrincipal.FindByIdentity(ctx, ObjectSID)
                    Dim adUser As UserPrincipal
                    Dim email, firstname, lastname, displayname, userid As String

                    If grp Is Nothing = False Then

                        ' Check to ensure that the name of the Security Group was not renamed
                        CheckIfSecurityGroupRenameRequired(strSecurityGroup, strDomainName, ObjectSID)

                        For Each p As Principal In grp.GetMembers

                            ' If this is a group, recursively iterate into it
                            If p.StructuralObjectClass = "group" Then

                                strDomainName = GetUsersNetBIOSDomain(p.DistinguishedName)

                                QuerySecurityGroupMembership(intSecurityGroupID, p.Name, strDomainName, p.Sid.Value)
                            Else

                                ' else deal with the principal that is a member, if it is a user
                                If p.UserPrincipalName <> "" Then

                                    adUser = System.DirectoryServices.AccountManagement.UserPrincipal.FindByIdentity(p.Context, IdentityType.DistinguishedName, p.DistinguishedName)
                                    If adUser Is Nothing = False Then

                                        displayname = adUser.DisplayName
                                        firstname = adUser.GivenName
                                        lastname = adUser.Surname
                                        email = adUser.EmailAddress
                                        userid = LCase(GetUsersNetBIOSDomain(p.DistinguishedName) & "\" & adUser.SamAccountName)

                                        ' Existing accounts are linked only when not already
                                        ' members, so a user reached through two nested groups
                                        ' gets one membership row. New accounts are created first
                                        ' and then linked.
                                        If QueryIfUserExists(userid) Then
                                            ' We may have already added this user.  Before adding the user to the Security Group, check if they exist in the Security Group first.
                                            If QueryIfUserExistsInSecurityGroupsMembership(intSecurityGroupID, userid) = False Then
                                                AddUserToSecurityGroup(intSecurityGroupID, Session("SecurityGroupName"), displayname, userid)
                                            End If
                                        Else
                                            AddNewUserViaManualADSync(userid, firstname, lastname, email)
                                            AddUserToSecurityGroup(intSecurityGroupID, Session("SecurityGroupName"), displayname, userid)
                                        End If


                                    End If
                                End If

                            End If

                        Next ' For Each p As Principal

                    End If

                End Using
            End Using

        Catch ex As Exception
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        End Try

    End Sub

    ''' <summary>
    ''' Finds the group by objectSID in AD. When its cn differs from strSecurityGroup, ignoring
    ''' case, it writes the cn into SecurityGroupName of every SecurityGroups row with that
    ''' ObjectSID. A stored name finance and a cn of Finance count as a match and nothing is
    ''' written, while a cn of Finance-EU triggers the update. An empty domain name searches from
    ''' the default DirectoryEntry root.
    ''' </summary>
    Sub CheckIfSecurityGroupRenameRequired(ByVal strSecurityGroup As String, ByVal strDomainName As String, ByVal ObjectSID As String)

        Try
            Dim NameHasBeenChanged As Boolean = False
            Dim objADAM As New DirectoryEntry
            Dim objADAMSearcher As DirectorySearcher
            Dim objSearchResultCollection As System.DirectoryServices.SearchResultCollection
            Dim objSearchResult As System.DirectoryServices.SearchResult
            Dim time As TimeSpan
            Dim Description, GroupOrMemberName, UserPrincipalName, DisplayName, Title, Department, FirstNameFromAD, LastNameFromAD, CompanyName, SearchDomain, DistinguishedName As String

            If strDomainName Is DBNull.Value Or strDomainName = "" Then
                objADAM = New DirectoryEntry
            Else
                objADAM = New DirectoryEntry("LDAP://" & strDomainName)
            End If

            objADAMSearcher = New DirectorySearcher(objADAM)
            objADAMSearcher.PageSize = 1000
            objADAMSearcher.SearchScope = SearchScope.Subtree
            time = objADAMSearcher.ServerTimeLimit
            objADAMSearcher.ServerTimeLimit = time
            objADAMSearcher.Filter = "(&(objectClass=group) (objectSID=" & ObjectSID & "))"
            objSearchResultCollection = objADAMSearcher.FindAll

            For Each objSearchResult In objSearchResultCollection
                ' Takes the first value of cn from each result. Only results matching the SID
                ' filter reach this point.
                GroupOrMemberName = objSearchResult.Properties("cn")(0)

                If LCase(GroupOrMemberName.ToString) <> LCase(strSecurityGroup) Then

                    Dim sqlQuery As String = ""
                    Dim updatecount As Integer = 0

                    ' Open database connection
                    Dim objConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                    ' The row is matched by ObjectSID rather than by security group ID, so every
                    ' row carrying this SID gets the new name.
                    sqlQuery = "UPDATE [SecurityGroups] SET SecurityGroupName = ? WHERE (ObjectSID = ?)"
                    Dim objCommand2 As New OleDbCommand(sqlQuery, objConnection)

                    ' SecurityGroups table
                    objCommand2.Parameters.AddWithValue("SecurityGroupName", GroupOrMemberName)
                    objCommand2.Parameters.AddWithValue("ObjectSID", ObjectSID)

                    ' Open database connection and execute queries
                    objConnection.Open()
                    updatecount = objCommand2.ExecuteNonQuery
                    objConnection.Close()

                    objCommand2.Dispose()
                    objConnection.Dispose()

                End If

            Next

        Catch ex As Exception
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        End Try

    End Sub

    ''' <summary>
    ''' Calls SynchronizeFolderAccess once for each PasswordListID granted to this group through
    ''' PasswordListsACL. The inner joins drop lists without a matching ACL row. There is no Try
    ''' block here, so errors reach the caller.
    ''' </summary>
    Sub SyncPasswordFolderAccess(ByVal SecurityGroupID As Integer)

        Dim sqlQuery As String
        Dim objCommand As OleDbCommand
        Dim objConnection As OleDbConnection
        Dim objReader As OleDbDataReader

        sqlQuery = ""

        ' Open database connection
        objConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        objConnection.Open()

        ' Retrieve the list of Passwords Folder that this Security Group has access to
        sqlQuery = "SELECT PasswordLists.PasswordListID "
        sqlQuery &= "FROM [SecurityGroups] "
        sqlQuery &= "INNER JOIN [PasswordListsACL] ON SecurityGroups.SecurityGroupID = PasswordListsACL.SecurityGroupID "
        sqlQuery &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID "
        sqlQuery &= "WHERE (SecurityGroups.SecurityGroupID = ?)"
        objCommand = New OleDbCommand(sqlQuery, objConnection)
        objCommand.Parameters.AddWithValue("@SecurityGroupID", SecurityGroupID)
        objReader = objCommand.ExecuteReader()

        If objReader.HasRows Then

            While objReader.Read()
                ' Synchronize the Active Directory Security Groups with those Security Groups that have access to that Password List.
                SynchronizeFolderAccess(objReader("PasswordListID"))
            End While

        End If

        objReader.Dispose()
        objCommand.Dispose()
        objConnection.Dispose()

    End Sub

    Function QueryIfUserExists(ByVal strUserID As String) As Boolean

        QueryIfUserExists = False
        Dim user_dt As New DataTable

        user_dt = QueryUser(New [String]() {LCase(strUserID)})
        If user_dt.Rows.Count = 0 Then
            QueryIfUserExists = False
        Else
            QueryIfUserExists = True
        End If
        user_dt.Dispose()

    End Function

    ''' <summary>
    ''' Calls RecommendPasswordReset once for each password list this group appears on in
    ''' PasswordListsACL. The query starts from SecurityGroupsMembership with inner joins, so a
    ''' group with no members yields no rows and no calls. DISTINCT collapses the one-row-per-member
    ''' join into one row per list.
    ''' </summary>
    Sub SendPasswordResetReminder(ByVal SecurityGroupID As String)

        Dim redirectPage As String = ""
        Dim sqlQuery As String = ""
        Dim strPasswordListNames As String = ""
        Dim updatecount As Integer = 0

        Try

            Dim objConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Dim objCommand As New OleDbCommand(sqlQuery, objConnection)

            objConnection.Open()

            sqlQuery = "SELECT DISTINCT PasswordListsACL.PasswordListID, PasswordLists.PasswordList "
            sqlQuery &= "FROM [SecurityGroupsMembership] "
            sqlQuery &= "INNER JOIN [PasswordListsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordListsACL.SecurityGroupID "
            sqlQuery &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID "
            sqlQuery &= "WHERE (SecurityGroupsMembership.SecurityGroupID = ?) "

            objCommand = New OleDbCommand(sqlQuery, objConnection)
            objCommand.Parameters.AddWithValue("SecurityGroupID", SecurityGroupID)
            Dim objReader As OleDbDataReader = objCommand.ExecuteReader()

            If objReader.HasRows Then
                While objReader.Read()

                    ' Only the list ID and list name come from the query. The other two arguments
                    ' are passed as empty strings.
                    RecommendPasswordReset(objReader("PasswordListID"), "", objReader("PasswordList"), "")

                End While
            End If
            objReader.Dispose()

            objCommand.Dispose()
            objConnection.Dispose()



        Catch ex As Exception
            If ex.Message = "RedirectException" Then
                HttpContext.Current.Response.Redirect(redirectPage, True)
            Else
                ' Like the other handlers, this redirect leaves the response open, so the calling
                ' menu handler goes on to its next step.
                HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Bit values of the AD userAccountControl attribute. CheckADAccountStatus tests only
    ''' UF_ACCOUNTDISABLE, and UF_LOCKOUT and UF_ACCOUNT_LOCKOUT share the value &amp;H10.
    ''' </summary>
    Enum ADAccountOptions
        UF_TEMP_DUPLICATE_ACCOUNT = &H100
        UF_NORMAL_ACCOUNT = &H200
        UF_INTERDOMAIN_TRUST_ACCOUNT = &H800
        UF_WORKSTATION_TRUST_ACCOUNT = &H1000
        UF_SERVER_TRUST_ACCOUNT = &H2000
        UF_DONT_EXPIRE_PASSWD = &H10000
        UF_SCRIPT = &H1
        UF_ACCOUNTDISABLE = &H2
        UF_HOMEDIR_REQUIRED = &H8
        UF_LOCKOUT = &H10
        UF_PASSWD_NOTREQD = &H20
        UF_PASSWD_CANT_CHANGE = &H40
        UF_ACCOUNT_LOCKOUT = &H10
        UF_ENCRYPTED_TEXT_PASSWORD_ALLOWED = &H80
    End Enum

    ''' <summary>
    ''' For each data row, reads the row's data keys and stores one ¿-joined value on four of its
    ''' menu items, which RadMenu1_ItemClick later splits. A local group (AD flag False) hides
    ''' Manual Synchronization, and an AD group hides Manage Members.
    ''' </summary>
    Protected Sub RadGrid1_ItemDataBound(sender As Object, e As GridItemEventArgs) Handles RadGrid1.ItemDataBound

        If TypeOf e.Item Is GridDataItem Then

            Dim PasswordsMenu As RadMenu = DirectCast(e.Item.FindControl("RadMenu1"), RadMenu)
            ' DataKeyValues is indexed by the item's position in its table view. Each key read
            ' here must be among the grid's data key names, otherwise the Hashtable yields Nothing
            ' and ToString throws.
            Dim SecurityGroupID As String = DirectCast(DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex), Hashtable)("SecurityGroupID").ToString()
            Dim SecurityGroupName As String = DirectCast(DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex), Hashtable)("SecurityGroupName").ToString()
            Dim ADSecurityGroup As String = DirectCast(DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex), Hashtable)("ADSecurityGroup").ToString()
            Dim ADDomainNetBIOS As String = DirectCast(DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex), Hashtable)("ADDomainNetBIOS").ToString()
            Dim ObjectSID As String = DirectCast(DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex), Hashtable)("ObjectSID").ToString()

            ' The key value is text, and comparing it with False converts it to Boolean, so it
            ' must read True or False.
            If ADSecurityGroup = False Then
                PasswordsMenu.FindItemByText("Manual Synchronization").Visible = False
            Else
                PasswordsMenu.FindItemByText("Manage Members").Visible = False
            End If

            ' Field order here fixes the indices RadMenu1_ItemClick uses: 0 ID, 1 name, 2 AD flag,
            ' 3 NetBIOS domain, 4 object SID.
            Dim ItemValue As String = SecurityGroupID & "¿" & SecurityGroupName & "¿" & ADSecurityGroup & "¿" & ADDomainNetBIOS & "¿" & ObjectSID

            PasswordsMenu.FindItemByText("Manage Members").Value = ItemValue
            PasswordsMenu.FindItemByText("Reset Any Accepted UAPs For Members").Value = ItemValue
            PasswordsMenu.FindItemByText("Manual Synchronization").Value = ItemValue
            PasswordsMenu.FindItemByText("Delete").Value = ItemValue

            If TypeOf e.Item Is GridDataItem Then

                Dim item As GridDataItem = CType(e.Item, GridDataItem)

                ' The date 1900-01-01 00:00:00 is shown as --- instead of a formatted date. The
                ' test compares against the key value in that exact text form.
                If item.GetDataKeyValue("ADSyncTime") = "1900-01-01 00:00:00" Then
                    item("ADSyncTime").Text = "---"
                End If

            End If

            ' Disable some menu items in Passive Node
            If Session("PassiveNode") = True Then

                ' Manage Members and Edit Security Group Details are left enabled on a passive
                ' node.
                PasswordsMenu.FindItemByText("Reset Any Accepted UAPs For Members").Enabled = False
                PasswordsMenu.FindItemByText("Manual Synchronization").Enabled = False
                PasswordsMenu.FindItemByText("Delete").Enabled = False

            End If

        End If

    End Sub

    ''' <summary>
    ''' CommandArgument here is flag¿ID, the reverse of the menu value's order. For example True¿12
    ''' redirects to editadsg.aspx?securityGroupID=12.
    ''' </summary>
    Protected Sub RadGrid1_ItemCommand(ByVal source As Object, ByVal e As GridCommandEventArgs) Handles RadGrid1.ItemCommand

        If e.CommandName = "EditSecurityGroup" Then

            Dim strArray() As String = e.CommandArgument.ToString.Split(New [Char]() {"¿"c})
            Dim strRedirectPage As String = ""

            If strArray(0) = False Then
                strRedirectPage = "editlocalsg.aspx?securityGroupID=" & strArray(1)
            Else
                strRedirectPage = "editadsg.aspx?securityGroupID=" & strArray(1)
            End If

            Response.Redirect(strRedirectPage)

        End If

    End Sub

    ''' <summary>
    ''' Combo values: 0 turns paging off, Save keeps the current page size and only stores it, and
    ''' any other value is a row count per page. For example 50 sets PageSize to 50 and saves 50,
    ''' while 0 saves 0.
    ''' </summary>
    Protected Sub GridActionsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged

        Dim strRowsPerPage As String = GridActionsComboBox.SelectedValue

        If strRowsPerPage = "0" Then
            RadGrid1.AllowPaging = False
        Else
            If strRowsPerPage = "Save" Then
                strRowsPerPage = RadGrid1.PageSize
            Else
                RadGrid1.AllowPaging = True
                RadGrid1.PageSize = strRowsPerPage
            End If
        End If

        SaveGridSettings("SecurityGroups", Session("ScreenResolution"), RadGrid1, strRowsPerPage)

        ' The grid rebinds from the first page because the old page index may not exist under the
        ' new page size. The combo then shows its prompt text again.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()

        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

    End Sub

    ''' <summary>
    ''' Loads all groups by passing a one-element array that holds an empty string. The sync time
    ''' format is built from the culture's short date and time patterns, which gives {0:M/d/yyyy
    ''' h:mm tt} for en-US. The user's culture wins when it is non-empty. Otherwise
    ''' Session('CultureInfo') is used, and it must then be a valid culture name.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = QuerySecurityGroups(New [String]() {""})

        ' Apply any date formats for both user culture info
        Dim ADSyncTimeColumn As GridBoundColumn = DirectCast(RadGrid1.Columns.FindByUniqueName("ADSyncTime"), GridBoundColumn)

        If Session("UserCultureInfo").ToString <> "" Then
            Dim dateTimeFormat As DateTimeFormatInfo = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
            ADSyncTimeColumn.DataFormatString = "{0:" & dateTimeFormat.ShortDatePattern & " " & dateTimeFormat.ShortTimePattern & "}"
        Else
            Dim dateTimeFormat As DateTimeFormatInfo = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
            ADSyncTimeColumn.DataFormatString = "{0:" & dateTimeFormat.ShortDatePattern & " " & dateTimeFormat.ShortTimePattern & "}"
        End If

    End Sub

    ''' <summary>
    ''' Keeps only the filter functions listed below. i advances only when an item is kept, because
    ''' RemoveAt shifts the following items down one place, and advancing after a removal would skip
    ''' the next item.
    ''' </summary>
    Private Sub RadGrid1_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadGrid1.Init

        ' Custom filters, so remove some menu items. 
        Dim filterMenu As GridFilterMenu = Me.RadGrid1.FilterMenu
        Dim i As Integer = 0

        While i < filterMenu.Items.Count

            If filterMenu.Items(i).Text = "NoFilter" Or
                filterMenu.Items(i).Text = "Contains" Or
                filterMenu.Items(i).Text = "DoesNotContain" Or
                filterMenu.Items(i).Text = "StartsWith" Or
                filterMenu.Items(i).Text = "EndsWith" Or
                filterMenu.Items(i).Text = "EqualTo" Or
                filterMenu.Items(i).Text = "NotEqualTo" Or
                filterMenu.Items(i).Text = "GreaterThan" Or
                filterMenu.Items(i).Text = "LessThan" Or
                filterMenu.Items(i).Text = "GreaterThanOrEqualTo" Or
                filterMenu.Items(i).Text = "LessThanOrEqualTo" Then

                i = i + 1

            Else
                filterMenu.Items.RemoveAt(i)
            End If
        End While

    End Sub

    ''' <summary>
    ''' Compares each member account's stored Enabled flag with its AD state from
    ''' CheckADAccountStatus and acts on two session options. SyncADEnabledStatus True mirrors AD's
    ''' enabled or disabled state. SyncADDeleteStatus decides what happens to accounts not found in
    ''' AD: 0 deletes them, 1 disables them, and any other value leaves them alone.
    ''' </summary>
    Sub SynchronizeADAccountStatus(ByVal SecurityGroupID As Integer)

        Dim ADAccountStatus As Integer = 0
        Dim sqlQuery As String = ""
        Dim redirectPage As String = ""

        Try

            Dim objConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Dim objCommand As OleDbCommand
            Dim objReader As OleDbDataReader

            objConnection.Open()

            ' Query for the accounts that currently exist within this Security Group membership
            sqlQuery = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress, UserAccounts.Enabled "
            sqlQuery &= "FROM [SecurityGroupsMembership] "
            sqlQuery &= "RIGHT OUTER JOIN UserAccounts ON SecurityGroupsMembership.UserID = UserAccounts.UserID "
            ' The WHERE on SecurityGroupsMembership.SecurityGroupID drops outer-join rows with no
            ' membership, so only this group's members come back.
            sqlQuery &= "WHERE (SecurityGroupsMembership.SecurityGroupID = ?)"

            objCommand = New OleDbCommand(sqlQuery, objConnection)
            objCommand.Parameters.AddWithValue("@SecurityGroupID", SecurityGroupID)
            objReader = objCommand.ExecuteReader()

            If objReader.HasRows Then

                While objReader.Read()

                    ' Each row runs its own AD search while the reader stays open on this
                    ' connection.
                    ADAccountStatus = CheckADAccountStatus(objReader("UserID").ToString)

                    Select Case ADAccountStatus
                        Case -1
                            ' Error has occured querying for AD Account Status, therefore do no further action at this point. 

                        Case 0
                            ' AD Account is Enabled
                            If Session("SyncADEnabledStatus") = True AndAlso objReader("Enabled") = False Then
                                EnableUserAccount(objReader("UserID").ToString, objReader("FirstName").ToString, objReader("Surname").ToString, objReader("EmailAddress").ToString)
                            End If

                        Case 1
                            ' AD Account is Disabled
                            If Session("SyncADEnabledStatus") = True AndAlso objReader("Enabled") = True Then
                                DisableUserAccount(objReader("UserID").ToString, objReader("FirstName").ToString, objReader("Surname").ToString, objReader("EmailAddress").ToString)
                            End If

                        Case 2
                            ' AD Account has been deleted
                            If Session("SyncADDeleteStatus") = 0 Or Session("SyncADDeleteStatus") = 1 Then
                                ' Unlike the enabled and disabled cases, the deleted case does not
                                ' look at the stored Enabled flag before acting.
                                If Session("SyncADDeleteStatus") = 0 Then
                                    DeleteUserAccount(objReader("UserID").ToString, objReader("FirstName").ToString, objReader("Surname").ToString)
                                End If

                                If Session("SyncADDeleteStatus") = 1 Then
                                    DisableUserAccount(objReader("UserID").ToString, objReader("FirstName").ToString, objReader("Surname").ToString, objReader("EmailAddress").ToString)
                                End If

                            End If

                    End Select

                End While

            End If

            objReader.Dispose()
            objCommand.Dispose()
            objConnection.Dispose()

        Catch ex As Exception
            If ex.Message = "RedirectException" Then
                HttpContext.Current.Response.Redirect(redirectPage, True)
            Else
                HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Returns 0 for an enabled AD account, 1 for a disabled one, 2 when no person object has that
    ''' sAMAccountName, and -1 on any error. UserID must have the form DOMAIN\sam: the part before
    ''' the backslash picks the LDAP root, and the part after is searched. If several objects match,
    ''' the last one read decides the result.
    ''' </summary>
    Public Function CheckADAccountStatus(ByVal UserID As String) As Integer

        Dim properties() As String
        Dim properties2() As SearchResult
        Dim objectLevelInfo As SearchResult
        Dim objectLevelInfo2 As SearchResult
        Dim objectEntry As DirectoryEntry
        Dim objectLevelInfo3 As System.DirectoryServices.DirectoryEntries
        Dim objectLevelInfo4 As System.DirectoryServices.PropertyCollection
        Dim edtitem As System.DirectoryServices.PropertyValueCollection
        Dim objectSearcher As DirectorySearcher
        Dim time As TimeSpan
        Dim objectSearchResultCollection As System.DirectoryServices.SearchResultCollection
        Dim objectSearchResult As System.DirectoryServices.SearchResult
        Dim AccountControl As Integer
        Dim AccountOptions As Integer
        Dim ADAccountStatus As Integer
        Dim Counter As Integer = 0
        ADAccountStatus = -1            ' Default to return -1 for exception errors
        AccountOptions = Convert.ToInt32(ADAccountOptions.UF_ACCOUNTDISABLE)

        Try

            ' An ID without a backslash makes properties(1) throw, and the Catch turns that into
            ' -1.
            properties = UserID.Split(New [Char]() {"\"c})
            Dim DomainName As String = properties(0)
            Dim ADUserName As String = properties(1)

            ' Query Active Directory
            objectEntry = New DirectoryEntry
            If DomainName Is DBNull.Value Or DomainName = "" Then
                objectEntry = New DirectoryEntry
            Else
                objectEntry = New DirectoryEntry("LDAP://" & DomainName)
            End If

            objectSearcher = New DirectorySearcher(objectEntry)
            objectSearcher.PageSize = 1000
            objectSearcher.SearchScope = SearchScope.Subtree
            time = objectSearcher.ServerTimeLimit
            objectSearcher.ServerTimeLimit = time
            ' The backslash is escaped first so that the backslashes added by the later
            ' replacements are not escaped again. For example a(b) becomes a\28b\29.
            objectSearcher.Filter = "(&(objectCategory=person)(|(SAMAccountName=" & ADUserName.Replace("\", "\5c").Replace("*", "\2a").Replace("(", "\28").Replace(")", "\29").Replace(ControlChars.NullChar, "\00") & ")))"
            objectSearchResultCollection = objectSearcher.FindAll
            Using objectSearchResultCollection
                For Each objectSearchResult In objectSearchResultCollection

                    Using resultEntry As DirectoryEntry = objectSearchResult.GetDirectoryEntry
                        AccountControl = resultEntry.Properties("userAccountControl").Value
                    End Using

                    ' Check if the account disabled flag is set
                    If Convert.ToBoolean(AccountControl And AccountOptions) Then
                        ' Disabled account
                        ADAccountStatus = 1
                    Else
                        ' Enabled account
                        ADAccountStatus = 0
                    End If

                    Counter = Counter + 1

                Next
            End Using

            objectSearcher.Dispose()
            objectEntry.Dispose()

            ' No results at all are reported as status 2, which SynchronizeADAccountStatus handles
            ' as a deleted account.
            If Counter = 0 Then
                ADAccountStatus = 2
            End If

        Catch ex As Exception
            Return -1
        End Try

        Return ADAccountStatus

    End Function

    ''' <summary>
    ''' For each nested detail row whose Label1 is empty, clears the controls in the parent row's
    ''' ExpandColumn cell. Rows with nothing to expand then show no expand control.
    ''' </summary>
    Protected Sub RadGrid1_PreRender(ByVal sender As Object, ByVal e As EventArgs) Handles RadGrid1.PreRender

        Dim masterTableView As GridTableView = RadGrid1.MasterTableView
        Dim items() As GridItem = masterTableView.GetItems(GridItemType.NestedView)

        For Each nestedItem As GridNestedViewItem In items

            Dim expandLabel As Label = nestedItem.FindControl("Label1")
            If expandLabel.Text = "" Then
                Dim item As GridDataItem = nestedItem.ParentItem
                Dim column As TableCell = item("ExpandColumn")

                column.Controls.Clear()

            End If

        Next

    End Sub

End Class
