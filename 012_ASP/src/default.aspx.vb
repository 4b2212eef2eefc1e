' Routes a request for a password list to the page that should handle it, based on the list's
' access rows and the query string. Page_Load acts only on the first request: it stores the list
' name in the session, then either QueryAuthenticationOptions picks the target from the database's
' AuthenticationType, or AuthenticateTab picks it from an AuthType query parameter. When a
' password is being viewed, QueryAuthenticationOptions first fills session values for the list and
' then for its strength policy. That order matters because the policy ID is read back from the
' session. Each branch of the first-request path ends in Response.Redirect, carrying the incoming
' query string along.
Imports System.Data

Public Class passwords_auth_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Postbacks do nothing here; routing happens only on the initial request.
        If Page.IsPostBack = False Then

            'Query the password list name
            Session("PasswordList") = cs_lib.ReturnPasswordListName(Request.QueryString("PasswordListID"))

            ' A FromTab parameter with any value, even an empty one, selects the tab route. Only
            ' its absence selects the database route.
            If Request.QueryString("FromTab") Is Nothing Then
                'Query all of the available authentication options
                QueryAuthenticationOptions()
            Else
                'Query the authtype and redirect to the appropriate authentication file
                AuthenticateTab()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Reads the caller's access rows for the list and redirects to the page that authenticates the
    ''' list. Where authentication is skipped, it goes straight to viewing or editing.
    ''' </summary>
    Sub QueryAuthenticationOptions()

        Dim dt As New DataTable
        Dim PasswordListID(0) As String
        Dim AuthType, redir_url, passwordSessionVariables As String
        Dim AuthenticationPerSession As Boolean
        Dim AT As Integer
        Dim dRow As DataRow
        PasswordListID(0) = Request.QueryString("PasswordListID")

        dt = cs_lib.QueryPasswordListAccess(PasswordListID)

        'If viewing a password then query the password list session variables and the associated password strength policy
        If Request.QueryString("ViewPassword") Is Nothing = False Then
            QueryPasswordListSessionVariables()
            ' The session values must be loaded first, because this ID comes from
            ' Session("PasswordStrengthPolicyID"), which QueryPasswordListSessionVariables sets.
            ' CInt turns a missing value into 0.
            QueryPasswordStrengthPolicy(CInt(Session("PasswordStrengthPolicyID")))
        End If

        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/insufficientpermissions3.aspx?PasswordListID=" & Request.QueryString("PasswordListID"))
        Else
            ' Response.Redirect ends the request, so only the first row decides where the user
            ' goes.
            For Each dRow In dt.Rows
                redir_url = ""
                passwordSessionVariables = ""
                AT = dRow.Item("AuthenticationType")
                AuthenticationPerSession = dRow.Item("AuthenticationPerSession")
                passwordSessionVariables = passwordSessionVariables & Request.QueryString.ToString()
                ' The whole incoming query string is forwarded, with PasswordList added when it is
                ' absent. For PasswordListID=7&ViewPassword=3 and a list named Team A this gives
                ' PasswordListID=7&ViewPassword=3&PasswordList=Team+A, since UrlEncode writes a
                ' space as +.
                If Request.QueryString("PasswordList") Is Nothing Then passwordSessionVariables = passwordSessionVariables & "&PasswordList=" & Server.UrlEncode(dRow.Item("PasswordList").ToString())

                ' Type 0 skips any authentication page and goes to the viewing page, or to the
                ' edit page when ViewPassword is present. Types 1 to 4 each map to one
                ' authentication page.
                Select Case AT
                    Case 0
                        If Request.QueryString("ViewPassword") Is Nothing Then
                            redir_url = "/passwords/shared/viewpasswords.aspx?" & passwordSessionVariables
                        Else
                            redir_url = "/passwords/shared/editpassword.aspx?" & passwordSessionVariables
                        End If
                    Case 1
                        redir_url = "/passwords/auth/password_auth.aspx?" & passwordSessionVariables
                    Case 2
                        redir_url = "/passwords/auth/ad_auth.aspx?" & passwordSessionVariables
                    Case 3
                        redir_url = "/passwords/auth/scramble_auth.aspx?" & passwordSessionVariables
                    Case 4
                        redir_url = "/passwords/auth/forms_auth.aspx?" & passwordSessionVariables
                End Select

                'Test if password list has already been authenticated against
                If AuthenticationPerSession = True Then
                    ' The flag key is PasswordListAuthenticated_ followed by the list ID. A
                    ' missing flag compares as False, so the authentication page chosen above
                    ' stays.
                    If Session("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = True Then

                        If Request.QueryString("ViewPassword") Is Nothing Then
                            redir_url = "/passwords/shared/viewpasswords.aspx?" & passwordSessionVariables
                        Else
                            redir_url = "/passwords/shared/editpassword.aspx?" & passwordSessionVariables
                        End If

                    End If
                End If

                'Redirect to authentication page
                Response.Redirect(redir_url)

            Next
        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Copies the list's access settings from its row into session values for the pages that
    ''' follow. With more than one row, the last row's values remain.
    ''' </summary>
    Sub QueryPasswordListSessionVariables()

        Dim ApplyGuestPermissions As String = ""
        Dim Permissions As String = "G"
        Dim dt As New DataTable

        Dim dRow As DataRow
        Dim PasswordListID(0) As String
        PasswordListID(0) = Request.QueryString("PasswordListID")

        'Query the password list
        dt = cs_lib.QueryPasswordListAccess(PasswordListID)

        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/insufficientpermissions.aspx")
        Else
            For Each dRow In dt.Rows

                Permissions = dRow.Item("Permissions")

                'Setting guest permissions
                If Permissions = "G" = True And Session("GuestCanCreatePasswords") = True Then
                    Session("ApplyGuestPermissions") = True
                    ' Readers of this value must use the key spelled exactly as it is here.
                    Session("GuestPermissionsSecurityGropID") = dRow.Item("SecurityGroupID").ToString()
                    Session("ADSecurityGroup") = dRow.Item("ADSecurityGroup").ToString()
                    Session("SecurityGroupName") = dRow.Item("SecurityGroupName").ToString()
                Else
                    ' Clearing the guest keys keeps values stored for an earlier list from
                    ' carrying over in the session.
                    Session("ApplyGuestPermissions") = False
                    Session("GuestPermissionsSecurityGropID") = Nothing
                    Session("ADSecurityGroup") = Nothing
                    Session("SecurityGroupName") = Nothing
                End If

                Session("PasswordListPermissions") = Permissions
                Session("PrivatePasswordList") = dRow.Item("PrivatePasswordList").ToString()
                Session("PasswordList") = dRow.Item("PasswordList")
                ' Stored as the raw column value; QueryAuthenticationOptions converts it with CInt
                ' right after this method returns.
                Session("PasswordStrengthPolicyID") = dRow.Item("PasswordStrengthPolicyID")
                Session("PasswordGeneratorID") = dRow.Item("PasswordGeneratorID").ToString()
                Session("PasswordListCodePage") = dRow.Item("CodePage").ToString()
                Session("PreventPasswordReuse") = dRow.Item("PreventPasswordReuse").ToString()
            Next
        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Loads the strength policy's row into session values. The integer ID is converted to its
    ''' string form inside a one-element array, so ID 5 is passed as {"5"}.
    ''' </summary>
    Sub QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyID As Integer)

        Dim PasswordStrengthCompliance As String = ""
        Dim dt As New DataTable

        Dim dRow As DataRow
        Dim PasswordStrengthPolicyIDArray(0) As String
        PasswordStrengthPolicyIDArray(0) = PasswordStrengthPolicyID

        'Query the password strength policy
        dt = cs_lib.QueryPasswordStrengthPolicy(PasswordStrengthPolicyIDArray)

        If dt.Rows.Count = 0 Then
            ' No matching policy row ends the request at the record-not-found page.
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each dRow In dt.Rows
                Session("MinimumLowerCaseCharacters") = dRow.Item("MinimumLowerCaseCharacters")
                Session("MinimumUpperCaseCharacters") = dRow.Item("MinimumUpperCaseCharacters")
                Session("MinimumNumericCharacters") = dRow.Item("MinimumNumericCharacters")
                Session("MinimumSymbolCharacters") = dRow.Item("MinimumSymbolCharacters")
                Session("PreferredPasswordLength") = dRow.Item("PreferredPasswordLength")
                Session("RequiresUpperAndLowerCase") = dRow.Item("RequiresUpperAndLowerCase")
                Session("CalculationWeightings") = dRow.Item("CalculationWeightings")
                Session("PasswordStrengthCompliance") = dRow.Item("PasswordStrengthCompliance")
                Session("ComplianceMandatory") = dRow.Item("ComplianceMandatory")
            Next
        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Routes from the AuthType query parameter instead of the database and forwards the full query
    ''' string. There is no type 0 and no per-session check.
    ''' </summary>
    Sub AuthenticateTab()

        Dim AuthType, redir_url, passwordSessionVariables As String
        redir_url = ""

        'These variables are passed to the password and viewpasswords.aspx page
        AuthType = Request.QueryString("AuthType").ToString
        passwordSessionVariables = Request.QueryString.ToString

        ' The string is compared with the integer cases by numeric conversion, so AuthType=2
        ' selects ad_auth.aspx.
        Select Case AuthType
            Case 1
                redir_url = "/passwords/auth/password_auth.aspx?" & passwordSessionVariables
            Case 2
                redir_url = "/passwords/auth/ad_auth.aspx?" & passwordSessionVariables
            Case 3
                redir_url = "/passwords/auth/scramble_auth.aspx?" & passwordSessionVariables
            Case 4
                redir_url = "/passwords/auth/forms_auth.aspx?" & passwordSessionVariables
        End Select

        Response.Redirect(redir_url)

    End Sub

End Class
