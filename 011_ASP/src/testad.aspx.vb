Imports System.Configuration
Imports System.Web.UI
Imports Telerik.Web.UI
Imports System.DirectoryServices.AccountManagement

Partial Class admin_securitygroups_testad
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Counts trace entries written to DebugLabel. As an instance field of the page it starts at
    ''' zero on every request, and EnumerateButton_Click sets it to zero again before each
    ''' enumeration.
    ''' </summary>
    Dim DebugCounter As Int32 = 0
    ''' <summary>
    ''' Holds the SID strings of groups already expanded in the current request.
    ''' QuerySecurityGroupMembership checks it first, so a group that nests back into itself,
    ''' directly or through other groups, is expanded only once.
    ''' </summary>
    Dim VisitedGroupSIDs As New System.Collections.Generic.HashSet(Of String)


    ''' <summary>
    ''' The domain list is filled only on the first request. Postbacks keep the combo box items and
    ''' just capture a newly typed password.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then

            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            QueryADDomains()

        Else

            ' Only a non-empty box overwrites the stored value. A later postback with an empty
            ' Password box can still authenticate, because QuerySecurityGroupMembership falls back
            ' to Session("ADPassword").
            If Password.Text <> "" Then Session("ADPassword") = Password.Text

        End If

    End Sub


    Public Sub QueryADDomains()

        Dim objdtDomains As New DataTable
        Dim objdrDomain As DataRow
        Dim strDefaultDomainNetBIOS As String = ""

        Dim strQuery As String = ""

        ' The returned table must supply the ADDomainLDAP, ADDomainNetBIOS and DefaultDomain
        ' columns read below.
        objdtDomains = cs_lib.QueryADDomains(New String() {""})


        ' Response.Redirect with its default arguments ends the request here, so an empty domain
        ' table never reaches the selection step below.
        If objdtDomains.Rows.Count = 0 Then
            ' No record found
            Response.Redirect("/error/recordnotfound.aspx")
        Else

            For Each objdrDomain In objdtDomains.Rows

                ' Each item's text is the LDAP path and its value is the NetBIOS name.
                ' QueryADGroup binds to SelectedItem.Text, while enumeration passes SelectedValue
                ' to PrincipalContext.
                ADDomainComboBox.Items.Add(New RadComboBoxItem(CStr(objdrDomain("ADDomainLDAP")), CStr(objdrDomain("ADDomainNetBIOS"))))

                ' If several rows are marked default, the last one wins. If none is, the lookup
                ' below runs with an empty value.
                If objdrDomain("DefaultDomain") = "True" Then
                    strDefaultDomainNetBIOS = CStr(objdrDomain("ADDomainNetBIOS"))
                End If

            Next

        End If


        objdtDomains.Dispose()


        ADDomainComboBox.SelectedIndex = ADDomainComboBox.Items.IndexOf(ADDomainComboBox.Items.FindItemByValue(strDefaultDomainNetBIOS))

    End Sub


    Public Sub QueryADGroup()

        Dim blnRecordsFound As Boolean
        Dim LDAPPath As String

        If SecurityGroupName.Text <> "" Then

            Try

                Dim objSearchResult As System.DirectoryServices.SearchResult
                Dim objDirectoryEntry As DirectoryServices.DirectoryEntry
                Dim objListItem As RadListBoxItem

                Dim GroupName As String

                blnRecordsFound = False


                LDAPPath = ADDomainComboBox.SelectedItem.Text

                objDirectoryEntry = New System.DirectoryServices.DirectoryEntry

                Dim objSearcher As System.DirectoryServices.DirectorySearcher
                Dim timeout As System.TimeSpan

                ' An empty path uses the parameterless DirectoryEntry, which binds to the default
                ' domain of the running process.
                If LDAPPath Is DBNull.Value Or LDAPPath = "" Then
                    objDirectoryEntry = New System.DirectoryServices.DirectoryEntry
                Else
                    objDirectoryEntry = New System.DirectoryServices.DirectoryEntry("LDAP://" & LDAPPath)
                End If

                objSearcher = New System.DirectoryServices.DirectorySearcher(objDirectoryEntry)

                ' A non-zero PageSize makes FindAll page through results, so more rows than the
                ' server's single-response limit can be returned.
                objSearcher.PageSize = 1000
                objSearcher.SearchScope = DirectoryServices.SearchScope.Subtree
                timeout = objSearcher.ServerTimeLimit
                objSearcher.ServerTimeLimit = timeout

                GroupName = LCase(SecurityGroupName.Text)
                ' The backslash is escaped first so the escapes added afterwards are not escaped
                ' again. For example "a(b)" becomes "a\28b\29". The asterisk is left as a
                ' wildcard, which is why SearchButton_Click rejects a lone "*".
                GroupName = GroupName.Replace("\", "\5c").Replace("(", "\28").Replace(")", "\29").Replace(ChrW(0), "\00")

                ' The typed name matches anywhere in cn. For example "sales" gives
                ' (&(objectClass=group)(cn=*sales*)).
                objSearcher.Filter = "(&(objectClass=group)(cn=*" & GroupName & "*))"

                Using objSearchResults As System.DirectoryServices.SearchResultCollection = objSearcher.FindAll
                    For Each objSearchResult In objSearchResults

                        Dim groupSID As String
                        Dim certMgr As System.Security.Principal.SecurityIdentifier

                        blnRecordsFound = True
                        ' objectSID holds the binary SID. Reading it from offset 0 and calling
                        ' ToString yields the "S-1-5-..." form that GroupPrincipal.FindByIdentity
                        ' accepts later.
                        certMgr = New System.Security.Principal.SecurityIdentifier(CType(objSearchResult.Properties("objectSID")(0), Byte()), 0)

                        groupSID = certMgr.ToString()

                        Using objResultEntry As DirectoryServices.DirectoryEntry = objSearchResult.GetDirectoryEntry
                            ' The item's value is the group SID, which EnumerateButton_Click
                            ' passes on as the ObjectSID starting point.
                            objListItem = New RadListBoxItem(objResultEntry.Properties("name").Value.ToString, groupSID)
                        End Using
                        objListItem.ImageUrl = "~/images/securitygroups_12x12.png"

                        SecurityGroupListBox.Items.Add(objListItem)  ' Telerik RadListBox

                    Next
                End Using

                objSearcher.Dispose()
                objDirectoryEntry.Dispose()

                If blnRecordsFound = False Then

                    StatusLabel.Text = "Status: Security Group not found"

                Else
                    StatusLabel.Text = "Status: Records found"

                End If

            Catch ex As Exception

                ' Errors are only appended to the debug output and not rethrown. The status label
                ' keeps its previous text, and any items already added stay in the list.
                DebugLabel.Text &= "<strong>" & "Debug " & DebugCounter.ToString & ": Error executing function 'QueryADGroup()'. Error Message = " & ex.Message & ", Stack trace = " & ex.StackTrace & "</strong><br><br>"

            End Try

        End If


    End Sub

    ''' <summary>
    ''' Results from the previous search are cleared before anything else, so even the rejected "*"
    ''' case leaves an empty list.
    ''' </summary>
    Protected Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles SearchButton.Click

        SecurityGroupListBox.Items.Clear()

        If SecurityGroupName.Text = "*" Then

            StatusLabel.Text = "Status: Security Group not found."

            Exit Sub
        End If

        QueryADGroup()

    End Sub


    ''' <summary>
    ''' Returns whatever cs_lib.QueryNewADSecurityGroupID yields for the name and NetBIOS domain,
    ''' without changing it.
    ''' </summary>
    Public Function QueryNewADSecurityGroupID(ByVal strSecurityGroupName As String, ByVal strADDomainNetBIOS As String) As Integer

        Dim intADSecurityGroupID As Integer = 0

        intADSecurityGroupID = cs_lib.QueryNewADSecurityGroupID(strSecurityGroupName, strADDomainNetBIOS)

        Return intADSecurityGroupID

    End Function

    Protected Sub EnumerateButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnumerateButton.Click

        DebugLabel.Text = ""

        ' SelectedItem and SelectedValue are read below, so the handler stops when nothing is
        ' selected.
        If SecurityGroupListBox.SelectedItems.Count = 0 Then

            RadAjaxManager1.Alert("Please select one of the search result's Security Groups first")

        Else

            DebugCounter = 0
            DebugLabel.Text = ""

            ' The chosen group's name and ID are kept in session. Only their session copies are
            ' passed into the recursive walk.
            Session("SecurityGroupName") = SecurityGroupListBox.SelectedItem.Text
            Session("SecurityGroupID") = QueryNewADSecurityGroupID(CStr(Session("SecurityGroupName")), ADDomainComboBox.SelectedValue)

            QuerySecurityGroupMembership(CInt(Session("SecurityGroupID")), CStr(Session("SecurityGroupName")), ADDomainComboBox.SelectedValue, SecurityGroupListBox.SelectedValue)

        End If

    End Sub


    ''' <summary>
    ''' Walks a group's members depth first. Users with a UPN are resolved and their account, names
    ''' and email are written to DebugLabel, while nested groups recurse. intSecurityGroupID and
    ''' strSecurityGroup are passed down unchanged.
    ''' </summary>
    Public Sub QuerySecurityGroupMembership(ByVal intSecurityGroupID As Integer, ByVal strSecurityGroup As String, ByVal strDomainName As String, ByVal ObjectSID As String)

        ' HashSet.Add returns False for a SID already present, which ends recursion on cycles. For
        ' example, in A contains B contains A, the second visit to A returns immediately.
        If Not VisitedGroupSIDs.Add(ObjectSID) Then Exit Sub

        DebugCounter += 1
        DebugLabel.Text &= "Debug " & DebugCounter.ToString & ": Dim ctx As New PrincipalContext(ContextType.Domain, strDomainName)<br><br>"

        ' The context is created before Try so that Finally can always dispose it, including after
        ' it is replaced by a credentialed one.
        Dim ctx As New PrincipalContext(ContextType.Domain, strDomainName)

        Try

            Dim strFirstName As String
            Dim strLastName As String
            Dim strEmailAddress As String
            Dim userDisplayName As String  ' No longer required/used

            If ADUsername.Text <> "" Then

                DebugCounter += 1
                DebugLabel.Text &= DebugCounter.ToString & ": ctx = New PrincipalContext(ContextType.Domain, strDomainName, ADUsername.Text, Password.Text)<br><br>"

                ctx.Dispose()
                ' The default context is disposed before being replaced. The password comes from
                ' the box if filled, otherwise from the session copy.
                ctx = New PrincipalContext(ContextType.Domain, strDomainName, ADUsername.Text, If(Password.Text <> "", Password.Text, CStr(Session("ADPassword"))))

            End If


            DebugCounter += 1
            DebugLabel.Text &= "Debug " & DebugCounter.ToString & ": Dim GroupPrincipal As GroupPrincipal = GroupPrincipal.FindByIdentity(ctx, ObjectSID)<br><br>"


            ' Lookup is by SID string, so a renamed group is still found. Nothing means no match
            ' in this context, which is only logged.
            Dim GroupPrincipal As GroupPrincipal = GroupPrincipal.FindByIdentity(ctx, ObjectSID)

            If GroupPrincipal IsNot Nothing Then

                DebugCounter += 1
                DebugLabel.Text &= "Debug " & DebugCounter.ToString & ": For Each p As Principal In GroupPrincipal.GetMembers()<br><br>"

                For Each p As Principal In GroupPrincipal.GetMembers()

                    DebugCounter += 1
                    DebugLabel.Text &= "Debug " & DebugCounter.ToString & ": If p.StructuralObjectClass <> 'group' Then<br><br>"

                    ' Anything whose structural class is not "group" is treated as a potential
                    ' user. Groups go to the recursive branch.
                    If p.StructuralObjectClass <> "group" Then

                        DebugCounter += 1
                        DebugLabel.Text &= "Debug " & DebugCounter.ToString & ": If p.UserPrincipalName <> "" Then<br><br>"

                        ' Members without a UPN are logged and skipped.
                        If p.UserPrincipalName <> "" Then

                            DebugCounter += 1
                            DebugLabel.Text &= "Debug " & DebugCounter.ToString & ": Dim user As UserPrincipal = UserPrincipal.FindByIdentity(p.Context, IdentityType.DistinguishedName, p.DistinguishedName)<br><br>"

                            ' The member is fetched again as a UserPrincipal in its own context to
                            ' reach GivenName, Surname and EmailAddress.
                            Dim user As UserPrincipal = UserPrincipal.FindByIdentity(p.Context, IdentityType.DistinguishedName, p.DistinguishedName)

                            If user IsNot Nothing Then

                                userDisplayName = user.DisplayName
                                strFirstName = user.GivenName
                                strLastName = user.Surname
                                strEmailAddress = user.EmailAddress


                                DebugCounter += 1
                                DebugLabel.Text &= "Debug " & DebugCounter.ToString & ": Dim strUserID As String = LCase(GetUsersNetBIOSDomain(p.DistinguishedName) & ' \ ' & user.SamAccountName)<br><br>"

                                ' For example, DN "CN=Jo,OU=Staff,DC=corp,DC=example,DC=com"
                                ' resolves through the ADDomains table to a NetBIOS name such as
                                ' "CORP", giving "corp\jo" when the sAMAccountName is "Jo".
                                Dim strUserID As String = LCase(GetUsersNetBIOSDomain(p.DistinguishedName) & "\" & user.SamAccountName)

                                DebugCounter += 1
                                DebugLabel.Text &= "<strong>" & "Debug " & DebugCounter.ToString & ": Username=" & strUserID & ", Firstname=" & strFirstName & ", Surname=" & strLastName & ", EmailAddress=" & strEmailAddress & "</strong><br><br>"


                            Else

                                DebugCounter += 1
                                DebugLabel.Text &= "Debug " & DebugCounter.ToString & ": Else : If user IsNot Nothing Then <br><br>"

                            End If

                        Else

                            DebugCounter += 1
                            DebugLabel.Text &= "Debug " & DebugCounter.ToString & ": Else :  If p.UserPrincipalName <> "" Then<br><br>"

                        End If


                    Else

                        DebugCounter += 1
                        DebugLabel.Text &= "Debug " & DebugCounter.ToString & ": strDomainName = GetUsersNetBIOSDomain(p.DistinguishedName)<br><br>"

                        ' The nested group's own domain is derived from its DN, so the recursive
                        ' call opens a context in that domain rather than in the parent's.
                        strDomainName = GetUsersNetBIOSDomain(p.DistinguishedName)

                        DebugCounter += 1
                        DebugLabel.Text &= "Debug " & DebugCounter.ToString & ": QuerySecurityGroupMembership(intSecurityGroupID, p.Name, strDomainName, p.Sid.Value)<br><br>"

                        ' Recursive call to membership query, if group object found
                        QuerySecurityGroupMembership(intSecurityGroupID, p.Name, strDomainName, p.Sid.Value)


                    End If

                Next

            Else

                DebugCounter += 1
                DebugLabel.Text &= "Debug " & DebugCounter.ToString & ": Else : If GroupPrincipal IsNot Nothing Then<br><br>"

            End If

        Catch ex As Exception

            DebugCounter += 1
            DebugLabel.Text &= "<strong>" & "Debug " & DebugCounter.ToString & ": Error executing function 'QuerySecurityGroupMembership()'. Error Message = " & ex.Message & ", Stack trace = " & ex.StackTrace & "</strong><br><br>"

        Finally

            ctx.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds a domain's LDAP key from the DC parts of a distinguished name and looks up its
    ''' NetBIOS name in ADDomains. It returns "" when no row matches, the last row when several
    ''' match, and Nothing after an error.
    ''' </summary>
    Public Function GetUsersNetBIOSDomain(ByVal DistinguishedName As String) As String

        Dim strUsersDomain As String = ""

        Try

            Dim strSQLQuery As String = ""

            Dim objOleDbCommand As OleDb.OleDbCommand
            Dim objOleDBConnection As OleDb.OleDbConnection
            Dim objOleDbDataReader As OleDb.OleDbDataReader

            Dim strDistinguishedNameSplit As String() = DistinguishedName.Split(","c)

            Dim strADDomainLDAPSearch As String = ""

            Dim strValue As String()

            For Each DistinguishedNameComponent As String In strDistinguishedNameSplit

                strValue = DistinguishedNameComponent.Split("="c)

                ' The comparison is case-sensitive, so only components written as "DC="
                ' contribute.
                If strValue(0) = "DC" Then

                    strADDomainLDAPSearch &= "dc=" & strValue(1) & ","

                End If

            Next

            ' Drops the trailing comma. For example "dc=corp,dc=example," becomes
            ' "dc=corp,dc=example". With no DC parts, Left receives -1 and throws, so the method
            ' returns Nothing through the Catch.
            strADDomainLDAPSearch = Left(strADDomainLDAPSearch, strADDomainLDAPSearch.Length - 1)


            objOleDBConnection = New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            objOleDBConnection.Open()

            ' OleDb binds parameters by position, so the "@ADDomainLDAP" name added below is
            ' ignored and only the order matters.
            strSQLQuery = "SELECT * FROM [ADDomains] WHERE (ADDomainLDAP = ?)"

            objOleDbCommand = New OleDb.OleDbCommand(strSQLQuery, objOleDBConnection)
            objOleDbCommand.Parameters.AddWithValue("@ADDomainLDAP", strADDomainLDAPSearch)

            objOleDbDataReader = objOleDbCommand.ExecuteReader

            If objOleDbDataReader.HasRows Then

                While objOleDbDataReader.Read

                    strUsersDomain = objOleDbDataReader("ADDomainNetBIOS").ToString

                End While

            End If

            objOleDbDataReader.Dispose()
            objOleDbCommand.Dispose()
            objOleDBConnection.Dispose()


            Return strUsersDomain

        Catch ex As Exception

            ' The counter is not incremented here, so this entry reuses the number of the
            ' preceding trace line.
            DebugLabel.Text &= "<strong>" & "Debug " & DebugCounter.ToString & ": Error executing function 'GetUsersNetBIOSDomain()'. Error Message = " & ex.Message & ", Stack trace = " & ex.StackTrace & "</strong><br><br>"

        End Try

        Return Nothing

    End Function

    ''' <summary>
    ''' Changing the selection discards any membership trace from the previously selected group.
    ''' </summary>
    Protected Sub SecurityGroupListBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecurityGroupListBox.SelectedIndexChanged

        DebugLabel.Text = ""

    End Sub

    ''' <summary>
    ''' Clears the trace and the selection but keeps the search results, so another group can be
    ''' picked without searching again.
    ''' </summary>
    Protected Sub ClearButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearButton.Click

        DebugLabel.Text = ""
        SecurityGroupListBox.ClearSelection()


    End Sub

End Class
