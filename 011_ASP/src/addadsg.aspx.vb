' Lets an administrator search Active Directory for a security group by partial name, pick one
' match and register it together with its members. On first load, the domain combo box is filled
' with items whose text is the LDAP domain name and whose value is the NetBIOS name. The search
' binds with the LDAP name and lists matching groups keyed by their SID string. Saving runs a
' fixed order of steps: count the new accounts needed, check that count against the licence limit,
' add the group, read back its ID, add and link members through nested groups, then align each
' member's enabled state with AD. Session values carry the group name, the new ID and the running
' account count between these calls.
Imports System.Data
Imports System.Data.OleDb
Imports System.Web.UI
Imports System
Imports System.Web
Imports Telerik.Web.UI
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports System.Configuration

Partial Class admin_securitygroups_addadsg
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' The domain list and tab visibility are set up only on the first request, not again on
    ''' postbacks.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            QueryADDomains()

            ' When the session is flagged as coming over the internet, the authentication options
            ' tab is hidden.
            If Session("AccessViaInternet") = True Then
                RadTabStrip1.FindTabByText("Authentication Options").Visible = False
            End If

            ' The preset is applied only on first load, so a choice the user makes survives later
            ' postbacks.
            SecondaryAuthentication.SelectedValue = -1
        End If
    End Sub

    ''' <summary>
    ''' Fills the domain combo box from the domains table and preselects the domain marked as
    ''' default. With no domains at all, the request goes to the not-found error page, and
    ''' Response.Redirect ends the response there.
    ''' </summary>
    Sub QueryADDomains()
        Dim strDomainDefaultNetBIOS As String = ""
        Dim dtDomains As New DataTable
        Dim drInsert As DataRow
        Dim strNetBIOS As String = ""

        dtDomains = cs_lib.QueryADDomains(New String() {""})
        If dtDomains.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each drInsert In dtDomains.Rows
                ' The text is the LDAP domain name used to bind searches. The value is the NetBIOS
                ' name used later for principal contexts, account names and the group record.
                ADDomainComboBox.Items.Add(New Telerik.Web.UI.RadComboBoxItem(drInsert("ADDomainLDAP"), drInsert("ADDomainNetBIOS")))
                ' If several rows are flagged as default, the last one read wins.
                If drInsert("DefaultDomain") = "True" Then
                    strNetBIOS = drInsert("ADDomainNetBIOS")
                End If
            Next
        End If
        dtDomains.Dispose()

        ' The selected index comes from the item whose value equals the default NetBIOS name found
        ' in the loop.
        ADDomainComboBox.SelectedIndex = ADDomainComboBox.Items.IndexOf(ADDomainComboBox.Items.FindItemByValue(strNetBIOS))
    End Sub

    ''' <summary>
    ''' Searches the selected domain for groups whose common name contains the typed text and
    ''' appends each match to the listbox, labelled with its name and keyed by its SID string. The
    ''' save handlers later pass that SID to GroupPrincipal.FindByIdentity.
    ''' </summary>
    Sub QueryADGroup()
        Dim strSecurityGroup As String
        Dim blnGroupFound As Boolean

        ' Empty input runs no search and leaves the status label unchanged.
        If SecurityGroupName.Text <> "" Then
            Try
                blnGroupFound = False
                Dim strDomainName As String
                strDomainName = ADDomainComboBox.SelectedItem.Text

                Dim root As New DirectoryEntry
                If strDomainName Is DBNull.Value Or strDomainName = "" Then
                    root = New DirectoryEntry()
                Else
                    root = New DirectoryEntry("LDAP://" & strDomainName)
                End If

                ' The directory entry and, in the inner Using, the result collection are disposed
                ' even when the search throws.
                Using root
                    Dim searcher As New DirectorySearcher(root)
                    ' A non-zero page size makes the searcher use paged results, so matches beyond
                    ' the server's per-query limit are still returned.
                    searcher.PageSize = 1000
                    searcher.SearchScope = DirectoryServices.SearchScope.Subtree

                    Dim timeout As TimeSpan = searcher.ServerTimeLimit
                    searcher.ServerTimeLimit = timeout

                    Dim result As SearchResult
                    strSecurityGroup = LCase(SecurityGroupName.Text)

                    ' The typed text is escaped and then wrapped in unescaped wildcards, giving a
                    ' contains match. For input a*b the filter becomes
                    ' (&(objectClass=group)(cn=*a\2ab*)), so the user's asterisk is matched
                    ' literally.
                    searcher.Filter = "(&(objectClass=group)(cn=*" & EscapeLdapFilterValue(strSecurityGroup) & "*))"

                    Using results As SearchResultCollection = searcher.FindAll()
                        ' Any result at all sets the found flag and so decides the status text.
                        For Each result In results
                            blnGroupFound = True
                            ' objectSID holds the binary SID. Reading it from offset 0 and calling
                            ' ToString gives the S-1-... string form that is stored as the item
                            ' value.
                            Dim sid As New System.Security.Principal.SecurityIdentifier(CType(result.Properties("objectSID")(0), Byte()), 0)
                            Dim strSID As String = sid.ToString

                            ' The display text comes from the entry's name property, and the SID
                            ' string becomes the item value.
                            Dim gName As New RadListBoxItem(result.GetDirectoryEntry.Properties("name").Value.ToString, strSID)
                            gName.ImageUrl = "~/images/securitygroups_12x12.png"
                            SecurityGroupListBox.Items.Add(gName)
                        Next
                    End Using

                    If blnGroupFound = False Then
                        StatusLabel.Text = "Status: Security Group not found"
                    Else
                        StatusLabel.Text = "Status: Records found"
                    End If
                End Using
            Catch ex As Exception
                ' Any failure, such as a bind error, a search error or a result without objectSID,
                ' sends the user to the AD error page with both the LDAP and NetBIOS names of the
                ' selected domain.
                HttpContext.Current.Response.Redirect("/error/aderror.aspx?domainname=" & ADDomainComboBox.SelectedItem.Text & "&netbiosname=" & ADDomainComboBox.SelectedValue)
            End Try
        End If
    End Sub


    Protected Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles SearchButton.Click
        ' Results from a previous search are cleared first, so the listbox shows only the current
        ' search.
        SecurityGroupListBox.Items.Clear()

        ' A lone asterisk is turned away with a not-found status before any directory call. All
        ' other text goes to QueryADGroup.
        If SecurityGroupName.Text <> "*" Then
            QueryADGroup()
        Else
            StatusLabel.Text = "Status: Security Group not found."
        End If

    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    ''' <summary>
    ''' Order matters here. The count must be complete before the licence check, and the group must
    ''' be added before its ID can be read back, because membership linking and status sync both
    ''' need that ID.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim blnAccountInADAlready As Boolean

        ' The editor content is capped at 5000 characters; longer content redirects to the field
        ' length error page and nothing is saved.
        If RadEditor1.Content.Length > 5000 Then
            Response.Redirect("/error/fieldlengtherror.aspx?fieldname=User Acceptance Policy&length=5000")
            Exit Sub
        End If

        ' A group that is already registered stops here with an alert, before any directory or
        ' licence work.
        blnAccountInADAlready = QueryIfSecurityGroupExists(SecurityGroupName.Text)

        If blnAccountInADAlready = True Then
            RadAjaxManager1.Alert("The Security Group you are trying to add already exists within Passwordstate.")
            Exit Sub
        End If

        ' The counter is reset because CountNumberOfRequiredLicenses only adds to it, across all
        ' its recursive calls, and a leftover value would inflate the count.
        Session("TotalNumberOfAccountsToAdd") = 0
        Session("SecurityGroupName") = SecurityGroupName.Text
        ' The group is identified by the listbox's selected value, its SID string, and the combo
        ' box's NetBIOS name picks the domain for the principal context.
        CountNumberOfRequiredLicenses(Session("SecurityGroupName"), ADDomainComboBox.SelectedValue, SecurityGroupListBox.SelectedValue)

        If CheckLicenseCountForCSVImport(Session("TotalNumberOfAccountsToAdd")) = True Then
            ' Add the AD Security Group into Passwordstate
            AddSecurityGroup(Session("SecurityGroupName"), SecurityGroupListBox.SelectedValue, Description.Text, True, ADDomainComboBox.SelectedValue, Now(), SecondaryAuthentication.SelectedValue, UAPEnabled.SelectedValue, UAPDescription.Text, RadEditor1.Content)
            ' The new ID is looked up by group name and NetBIOS domain rather than returned by the
            ' add call.
            Session("SecurityGroupID") = QueryNewADSecurityGroupID(Session("SecurityGroupName"), ADDomainComboBox.SelectedValue)

            ' Connect to AD and query all users and accounts that are members of the group, and add them to Passwordstate
            QuerySecurityGroupMembership(Session("SecurityGroupID"), Session("SecurityGroupName"), ADDomainComboBox.SelectedValue, SecurityGroupListBox.SelectedValue)

            ' Synchronize AD account statuses
            SynchronizeADAccountStatus(Session("SecurityGroupID"))

            ' Clearing the session values keeps them from carrying into a later add.
            Session("TotalNumberOfAccountsToAdd") = 0
            Session("SecurityGroupName") = ""
            Response.Redirect("default.aspx")
        Else
            ' Both values are also cleared on this path, where nothing was added, so the next
            ' attempt starts fresh.
            Session("TotalNumberOfAccountsToAdd") = 0
            Session("SecurityGroupName") = ""
            RadAjaxManager1.Alert("You do not have sufficient Client Access Licenses for Passwordstate to add the required number of user accounts. \n \nAdditional licenses can be purchased if you wish to synchronize more Active Directory accounts.")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Walks the group's direct members, recursing into nested groups, and adds one to the session
    ''' counter for each user member that has a UPN, is not yet registered and would be auto-added.
    ''' When ADSyncAutoAddUsers is not True, nothing is counted and the licence check receives 0.
    ''' </summary>
    Sub CountNumberOfRequiredLicenses(ByVal strSecurityGroup As String, ByVal strDomainName As String, ByVal ObjectSID As String)
        Try
            Dim pc As PrincipalContext
            Dim UserOrGroupPrincipal As GroupPrincipal
            Dim DirectMember As Principal

            ' strDomainName is a NetBIOS name here; for nested groups it is the name resolved from
            ' the ADDomains table below.
            pc = New PrincipalContext(ContextType.Domain, strDomainName)
            UserOrGroupPrincipal = GroupPrincipal.FindByIdentity(pc, ObjectSID)

            If UserOrGroupPrincipal IsNot Nothing Then
                For Each DirectMember In UserOrGroupPrincipal.GetMembers()
                    ' Anything whose structural class is not group is treated as a possible user;
                    ' groups go to the Else branch and are recursed into.
                    If DirectMember.StructuralObjectClass <> "group" Then
                        ' In Visual Basic a Nothing string compares equal to "", so members with
                        ' no UPN at all are skipped along with those whose UPN is empty.
                        If DirectMember.UserPrincipalName <> "" Then
                            ' The member is reloaded as a UserPrincipal by distinguished name to
                            ' reach user properties such as the account name.
                            Dim up As UserPrincipal = UserPrincipal.FindByIdentity(DirectMember.Context, IdentityType.DistinguishedName, DirectMember.DistinguishedName)
                            If up IsNot Nothing Then
                                Dim strDisplayName As String = up.DisplayName
                                Dim strFirstName As String = up.GivenName
                                Dim strSurname As String = up.Surname
                                Dim strEmail As String = up.EmailAddress
                                Dim strNTAccount As String = LCase(strDomainName & "\" & up.SamAccountName)

                                ' Users who are already registered need no new licence, so only
                                ' unknown accounts are counted.
                                If QueryIfUserExists(strNTAccount) = False Then
                                    If Session("ADSyncAutoAddUsers") = True Then
                                        Session("TotalNumberOfAccountsToAdd") += 1
                                    End If
                                End If
                            End If
                        End If
                    Else
                        Dim strSQL, strItem, strDC As String
                        Dim arrItems(), arrDC() As String

                        strSQL = ""
                        ' The group DN's domain part is rebuilt in lowercase dc= form to match
                        ' ADDomainLDAP. For CN=Admins,OU=Groups,DC=corp,DC=local the loop yields
                        ' dc=corp,dc=local, with a trailing comma.
                        arrItems = DirectMember.DistinguishedName.Split(",")
                        strDC = ""
                        For Each strItem In arrItems
                            arrDC = strItem.Split("=")
                            ' Only components whose key is exactly the uppercase DC are taken.
                            If arrDC(0) = "DC" Then
                                strDC = strDC & "dc=" & arrDC(1) & ","
                            End If
                        Next
                        ' Drops the trailing comma. If the DN had no DC component, the string is
                        ' empty, Left gets -1 and throws, and the Catch turns that into a
                        ' redirect.
                        strDC = Left(strDC, strDC.Length - 1)

                        Dim SQLconn As OleDbConnection
                        Dim SQLcmd As OleDbCommand
                        Dim SQLrecordset As OleDbDataReader

                        ' The provider is prefixed because the stored connection string is opened
                        ' through OleDb.
                        SQLconn = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                        SQLconn.Open()

                        ' Query the NetBIOS value from AD Domains table
                        strSQL = "SELECT * FROM [ADDomains] WHERE (ADDomainLDAP = ?)"
                        SQLcmd = New OleDbCommand(strSQL, SQLconn)
                        SQLcmd.Parameters.AddWithValue("@ADDomainLDAP", strDC)
                        SQLrecordset = SQLcmd.ExecuteReader()

                        ' Each matching row overwrites the name, so the last one wins. With no
                        ' match, strDomainName keeps the value passed in, and the nested group is
                        ' resolved in the parent's domain.
                        If SQLrecordset.HasRows Then
                            While SQLrecordset.Read()
                                strDomainName = SQLrecordset("ADDomainNetBIOS").ToString()
                            End While
                        End If
                        SQLrecordset.Dispose()

                        SQLcmd.Dispose()
                        SQLconn.Dispose()

                        ' Recursion passes the nested group's SID string, and the session counter
                        ' accumulates across all levels.
                        CountNumberOfRequiredLicenses(DirectMember.Name, strDomainName, DirectMember.Sid.Value)
                    End If
                Next
            End If
        Catch ex As Exception
            ' Any failure redirects to the AD error page with this request's DomainName query
            ' string value. Response.Redirect ends the response, so the save handler does not go
            ' on.
            HttpContext.Current.Response.Redirect("/error/aderror.aspx?domainname=" & Request.QueryString("DomainName"))
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same walk as the count, but acts on each user. Registered users are linked to
    ''' the new group, unknown users are created first only when auto-add is on, and the rest are
    ''' skipped. Every member, nested ones included, is linked under the ID passed down and the
    ''' top-level name held in session.
    ''' </summary>
    Sub QuerySecurityGroupMembership(ByVal intSecurityGroupID As Integer, ByVal strSecurityGroup As String, ByVal strDomainName As String, ByVal ObjectSID As String)
        Dim strFirstName, strSurname, strEmail, strDisplayName, strNTAccount As String

        Try
            Dim pc As PrincipalContext
            Dim UserOrGroupPrincipal As GroupPrincipal
            Dim DirectMember As Principal

            pc = New PrincipalContext(ContextType.Domain, strDomainName)
            ' The context is disposed once its members are walked; each nested call opens its own.
            Using pc
                UserOrGroupPrincipal = GroupPrincipal.FindByIdentity(pc, ObjectSID)

                If UserOrGroupPrincipal IsNot Nothing Then
                    For Each DirectMember In UserOrGroupPrincipal.GetMembers()
                        If DirectMember.StructuralObjectClass <> "group" Then
                            If DirectMember.UserPrincipalName <> "" Then
                                Dim up As UserPrincipal = UserPrincipal.FindByIdentity(DirectMember.Context, IdentityType.DistinguishedName, DirectMember.DistinguishedName)
                                If up IsNot Nothing Then
                                    strDisplayName = up.DisplayName
                                    strFirstName = up.GivenName
                                    strSurname = up.Surname
                                    strEmail = up.EmailAddress
                                    strNTAccount = LCase(GetUsersNetBIOSDomain(DirectMember.DistinguishedName) & "\" & up.SamAccountName)

                                    If QueryIfUserExists(strNTAccount) = True Then
                                        ' Link the users to the newly added Security Group
                                        AddUserToSecurityGroup(intSecurityGroupID, Session("SecurityGroupName"), strDisplayName, strNTAccount)
                                    Else
                                        ' When auto-add is off, unknown users are neither created
                                        ' nor linked, which matches the count ignoring them in
                                        ' that case.
                                        If Session("ADSyncAutoAddUsers") = True Then
                                            AddNewUserViaManualADSync(strNTAccount, strFirstName, strSurname, strEmail)
                                            AddUserToSecurityGroup(intSecurityGroupID, Session("SecurityGroupName"), strDisplayName, strNTAccount)
                                        End If
                                    End If
                                End If
                            End If
                        Else
                            ' The parameter is reused to hold the nested group's NetBIOS domain
                            ' before recursing.
                            strDomainName = GetUsersNetBIOSDomain(DirectMember.DistinguishedName)
                            QuerySecurityGroupMembership(intSecurityGroupID, DirectMember.Name, strDomainName, DirectMember.Sid.Value)
                        End If
                    Next
                End If
            End Using
        Catch ex As Exception
            ' As in the count, a failure redirects and ends the response.
            HttpContext.Current.Response.Redirect("/error/aderror.aspx?domainname=" & Request.QueryString("DomainName"))
        End Try

    End Sub

    ''' <summary>
    ''' Turns a distinguished name into the NetBIOS name recorded in ADDomains by matching its DC
    ''' components against ADDomainLDAP. It returns an empty string when no row matches.
    ''' </summary>
    Function GetUsersNetBIOSDomain(ByVal DistinguishedName As String) As String
        Dim strNetBIOSName As String = ""

        Try
            Dim strSQL As String
            Dim SQLconn As OleDbConnection
            Dim SQLcmd As OleDbCommand
            Dim SQLrecordset As OleDbDataReader
            Dim arrItems(), arrDC() As String
            Dim strItem, strDC As String

            strSQL = ""

            ' For example, CN=User1,OU=Staff,DC=corp,DC=local becomes dc=corp,dc=local once the
            ' trailing comma is cut below. A DN with no DC parts makes Left throw, which leads to
            ' the error redirect.
            arrItems = DistinguishedName.Split(",")
            strDC = ""
            For Each strItem In arrItems
                arrDC = strItem.Split("=")
                If arrDC(0) = "DC" Then
                    strDC = strDC & "dc=" & arrDC(1) & ","
                End If
            Next
            strDC = Left(strDC, strDC.Length - 1)

            SQLconn = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            SQLconn.Open()

            ' Query the NetBIOS value from AD Domains table
            strSQL = "SELECT * FROM [ADDomains] WHERE (ADDomainLDAP = ?)"
            SQLcmd = New OleDbCommand(strSQL, SQLconn)
            SQLcmd.Parameters.AddWithValue("@ADDomainLDAP", strDC)
            SQLrecordset = SQLcmd.ExecuteReader()

            If SQLrecordset.HasRows Then
                ' With several matching rows, the last one read wins.
                While SQLrecordset.Read()
                    strNetBIOSName = SQLrecordset("ADDomainNetBIOS").ToString()
                End While
            End If
            SQLrecordset.Dispose()

            SQLcmd.Dispose()
            SQLconn.Dispose()

            GetUsersNetBIOSDomain = strNetBIOSName

        Catch ex As Exception
            ' The redirect ends the response, so callers never receive a value from this path.
            HttpContext.Current.Response.Redirect("/error/aderror.aspx?domainname=" & ADDomainComboBox.SelectedItem.Text & "&netbiosname=" & ADDomainComboBox.SelectedValue)
        End Try

    End Function

    ''' <summary>
    ''' Any row returned for the lowercased account name counts as existing; because it lowercases
    ''' here too, callers may pass any case.
    ''' </summary>
    Function QueryIfUserExists(ByVal strUserID As String) As Boolean
        QueryIfUserExists = False
        Dim dtUsers As New DataTable

        dtUsers = QueryUser(New String() {(LCase(strUserID))})

        If dtUsers.Rows.Count = 0 Then
            QueryIfUserExists = False
        Else
            QueryIfUserExists = True
        End If
        dtUsers.Dispose()
    End Function

    ''' <summary>
    ''' Returns whatever cs_lib gives for this name and NetBIOS pair.
    ''' </summary>
    Function QueryNewADSecurityGroupID(ByVal strSecurityGroupName As String, ByVal strADDomainNetBIOS As String) As Int32
        QueryNewADSecurityGroupID = 0

        QueryNewADSecurityGroupID = cs_lib.QueryNewADSecurityGroupID(strSecurityGroupName, strADDomainNetBIOS)
    End Function

    ''' <summary>
    ''' For each registered user linked to the group, asks AD for the account state and, depending
    ''' on session settings, enables, disables or deletes the local account to match. Rows are read
    ''' one at a time, so each change runs while the reader is still open.
    ''' </summary>
    Sub SynchronizeADAccountStatus(ByVal SecurityGroupID As Int32)
        Dim strStatus As Integer = 0
        Dim strURL As String = ""

        Try
            Dim strSQL As String
            Dim SQLconn As OleDbConnection
            Dim SQLcmd As OleDbCommand
            Dim SQLrecordset As OleDbDataReader

            SQLconn = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            SQLconn.Open()

            strSQL = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress, UserAccounts.Enabled "
            strSQL += "FROM [SecurityGroupsMembership] "
            strSQL += "RIGHT OUTER JOIN UserAccounts ON SecurityGroupsMembership.UserID = UserAccounts.UserID "
            ' The condition on SecurityGroupsMembership keeps only users with a membership row for
            ' this group.
            strSQL += "WHERE (SecurityGroupsMembership.SecurityGroupID = ?)"

            SQLcmd = New OleDbCommand(strSQL, SQLconn)
            SQLcmd.Parameters.AddWithValue("@SecurityGroupID", SecurityGroupID)
            SQLrecordset = SQLcmd.ExecuteReader()
            If SQLrecordset.HasRows Then
                While SQLrecordset.Read()
                    ' UserID holds the domain\account name that CheckADAccountStatus splits.
                    strStatus = CheckADAccountStatus(SQLrecordset("UserID"))

                    Select Case strStatus
                        ' A failed lookup changes nothing for that user.
                        Case -1     ' Something went wrong checking the AD account status
                        Case 0      ' Account Enabled in AD
                            ' State is copied only when SyncADEnabledStatus is on and the local
                            ' state differs, so accounts that already match are not touched.
                            If Session("SyncADEnabledStatus") = True Then
                                If SQLrecordset("Enabled") = False Then
                                    EnableUserAccount(SQLrecordset("UserID").ToString(), SQLrecordset("FirstName").ToString(), SQLrecordset("Surname").ToString(), SQLrecordset("EmailAddress").ToString())
                                End If
                            End If
                        Case 1      ' Account Disabled in AD
                            If Session("SyncADEnabledStatus") = True Then
                                If SQLrecordset("Enabled") = True Then
                                    DisableUserAccount(SQLrecordset("UserID").ToString(), SQLrecordset("FirstName").ToString(), SQLrecordset("Surname").ToString(), SQLrecordset("EmailAddress").ToString())
                                End If
                            End If
                        Case 2      ' ADAccount has been deleted from Active Directory
                            ' A SyncADDeleteStatus of 0 deletes the local account, 1 disables it,
                            ' and any other value leaves it as it is.
                            If Session("SyncADDeleteStatus") = 0 Or Session("SyncADDeleteStatus") = 1 Then
                                If Session("SyncADDeleteStatus") = 0 Then
                                    DeleteUserAccount(SQLrecordset("UserID").ToString(), SQLrecordset("FirstName").ToString(), SQLrecordset("Surname").ToString())
                                End If
                                If Session("SyncADDeleteStatus") = 1 Then
                                    DisableUserAccount(SQLrecordset("UserID").ToString(), SQLrecordset("FirstName").ToString(), SQLrecordset("Surname").ToString(), SQLrecordset("EmailAddress").ToString())
                                End If
                            End If
                    End Select
                End While
            End If
            SQLrecordset.Dispose()

            SQLcmd.Dispose()
            SQLconn.Dispose()
        Catch ex As Exception
            ' Exceptions whose message is "RedirectException" redirect to strURL. All others go to
            ' the custom error page with the URL-encoded message and stack trace, ending the
            ' response.
            If ex.Message = "RedirectException" Then
                HttpContext.Current.Response.Redirect(strURL, True)
            Else
                HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), True)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns 0 when the AD account is enabled, 1 when disabled, 2 when no person with that
    ''' account name is found, and -1 on any error. The input must be domain\account; without a
    ''' backslash, reading the second part throws and gives -1.
    ''' </summary>
    Public Function CheckADAccountStatus(ByVal UserID As String) As Integer
        Dim strStatus As Integer = 0
        Dim intReturn As Integer = -1
        Dim intDisabled As Int32 = Convert.ToInt32(2)
        Dim result As SearchResult

        Try
            Dim arrUserID() As String = UserID.Split("\")
            Dim strDomainName As String = arrUserID(0)
            Dim strUserName As String = arrUserID(1)

            Dim root As New DirectoryEntry
            If strDomainName Is DBNull.Value Or strDomainName = "" Then
                root = New DirectoryEntry()
            Else
                root = New DirectoryEntry("LDAP://" & strDomainName)
            End If

            Using root
                Dim searcher As New DirectorySearcher(root)
                searcher.PageSize = 1000
                searcher.SearchScope = DirectoryServices.SearchScope.Subtree

                Dim timeout As TimeSpan = searcher.ServerTimeLimit
                searcher.ServerTimeLimit = timeout

                ' The account name is escaped, so characters such as * or ( are matched literally
                ' rather than changing the filter.
                searcher.Filter = "(&(objectCategory=person)(|(SAMAccountName=" & EscapeLdapFilterValue(strUserName) & ")))"

                Dim intVal As Integer

                Using results As SearchResultCollection = searcher.FindAll()
                    ' With several matches, the last one decides the returned state, while
                    ' strStatus counts how many matched.
                    For Each result In results
                        ' Bit value 2 of userAccountControl marks a disabled account. For example,
                        ' 514 And 2 gives 2, which returns 1, and 512 And 2 gives 0, which returns
                        ' 0.
                        intVal = result.GetDirectoryEntry.Properties("userAccountControl").Value And intDisabled
                        If intVal > 0 Then
                            intReturn = 1       ' AD account is disabled
                        Else
                            intReturn = 0       ' AD Account is enableed
                        End If
                        strStatus = strStatus + 1
                    Next
                End Using
            End Using

            ' No match at all is reported as 2, meaning the account is gone from that domain.
            If strStatus = 0 Then
                intReturn = 2           ' AD Account has been removed from ActiveDirectory
            End If

            Return intReturn
        Catch ex As Exception
            Return -1                   ' Status when something goes wrong
        End Try
    End Function

    ''' <summary>
    ''' Escapes each character that has meaning in an LDAP filter value as a backslash plus two hex
    ''' digits, so user text can sit inside a filter. For example, a(b)\c becomes a\28b\29\5cc. The
    ''' backslash itself must be escaped because it starts an escape, and all other characters pass
    ''' through unchanged.
    ''' </summary>
    Private Shared Function EscapeLdapFilterValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "\"c
                    sb.Append("\5c")
                Case "*"c
                    sb.Append("\2a")
                Case "("c
                    sb.Append("\28")
                Case ")"c
                    sb.Append("\29")
                Case ChrW(0)
                    sb.Append("\00")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Runs the same checks and steps as SaveButton_Click, but on success returns to this page so
    ''' another group can be added.
    ''' </summary>
    Protected Sub SaveAddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveAddButton.Click
        Dim blnAccountInADAlready As Boolean

        If RadEditor1.Content.Length > 5000 Then
            Response.Redirect("/error/fieldlengtherror.aspx?fieldname=User Acceptance Policy&length=5000")
            Exit Sub
        End If

        blnAccountInADAlready = QueryIfSecurityGroupExists(SecurityGroupName.Text)

        If blnAccountInADAlready = True Then
            RadAjaxManager1.Alert("The Security Group you are trying to add already exists within Passwordstate.")
            Exit Sub
        End If

        ' As in the Save handler, the counter must start at zero before the recursive count.
        Session("TotalNumberOfAccountsToAdd") = 0
        Session("SecurityGroupName") = SecurityGroupName.Text
        CountNumberOfRequiredLicenses(Session("SecurityGroupName"), ADDomainComboBox.SelectedValue, SecurityGroupListBox.SelectedValue)

        If CheckLicenseCountForCSVImport(Session("TotalNumberOfAccountsToAdd")) = True Then
            ' Add the AD Security Group into Passwordstate
            AddSecurityGroup(Session("SecurityGroupName"), SecurityGroupListBox.SelectedValue, Description.Text, True, ADDomainComboBox.SelectedValue, Now(), SecondaryAuthentication.SelectedValue, UAPEnabled.SelectedValue, UAPDescription.Text, RadEditor1.Content)
            Session("SecurityGroupID") = QueryNewADSecurityGroupID(Session("SecurityGroupName"), ADDomainComboBox.SelectedValue)

            ' Connect to AD and query all users and accounts that are members of the group, and add them to Passwordstate
            QuerySecurityGroupMembership(Session("SecurityGroupID"), Session("SecurityGroupName"), ADDomainComboBox.SelectedValue, SecurityGroupListBox.SelectedValue)

            ' Synchronize AD account statuses
            SynchronizeADAccountStatus(Session("SecurityGroupID"))

            Session("TotalNumberOfAccountsToAdd") = 0
            Session("SecurityGroupName") = ""
            ' Redirecting to this page again loads a fresh form with the default domain
            ' preselected.
            Response.Redirect("addadsg.aspx")
        Else
            Session("TotalNumberOfAccountsToAdd") = 0
            Session("SecurityGroupName") = ""
            RadAjaxManager1.Alert("You do not have sufficient Client Access Licenses for Passwordstate to add the required number of user accounts. \n \nAdditional licenses can be purchased if you wish to synchronize more Active Directory accounts.")
            Exit Sub
        End If
    End Sub

End Class
