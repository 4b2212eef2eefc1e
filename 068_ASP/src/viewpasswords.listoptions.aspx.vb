' Loads the password list named by the PasswordListID query-string value and applies the caller's
' access level to the page. ApplyPasswordListOptions fetches the list's access rows through
' cs_lib, copying the list's settings into session state for later pages and filling in the icon
' and permission label. It then calls DisableControls with the permission letter unless the user
' arrived from administration. Finally, it runs private-list restrictions that override whatever
' DisableControls set. The two button sets and the two action combo boxes are always changed in
' step, so both copies on the page stay consistent.
Imports Microsoft.VisualBasic
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Data.SqlClient
Imports System.Web.Security
Imports System.Security.Cryptography
Imports System.Web
Imports System.Collections.Generic
Imports Telerik.Web.UI

Partial Public Class passwords_Shared_viewpasswords
    Inherits System.Web.UI.Page

    Public Sub ApplyPasswordListOptions()
        ' Permissions is declared but not read; the permission letter travels through Temp
        ' instead.
        Dim Permissions As String = ""
        ' Temp starts as "G" so that, if no row sets it, DisableControls still receives the most
        ' restrictive letter.
        Dim Temp As String = "G"
        Dim PasswordListTable As DataTable = New DataTable
        Dim PasswordListRow As DataRow

        ' Administration navigation uses a separate query, and it also skips the per-user button
        ' restrictions applied further down.
        If Session("NavigatedFromAdministration") = True Then
            ' The list ID is passed as a one-element array built straight from the query string,
            ' so a missing parameter passes Nothing.
            PasswordListTable = cs_lib.QueryPasswordListAccess_Admin({Request.QueryString("PasswordListID")})
        Else
            PasswordListTable = cs_lib.QueryPasswordListAccess({Request.QueryString("PasswordListID")})
        End If

        ' No rows means the list is absent or not visible to this user. Response.Redirect(url)
        ' ends the response by default, so nothing below runs in that case, including the Dispose
        ' call.
        If PasswordListTable.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            ' Every row overwrites the same session keys and labels, so when several rows come
            ' back the last one decides the stored settings and the letter passed to
            ' DisableControls.
            For Each PasswordListRow In PasswordListTable.Rows
                Temp = CStr(PasswordListRow("Permissions"))

                ' A blank ImageFileName, including a DBNull value turned into an empty string by
                ' ToString, falls back to the generic key icon.
                If PasswordListRow("ImageFileName").ToString <> "" Then
                    PasswordListImage.ImageUrl = ("~/images/lookupimages/" & PasswordListRow("ImageFileName").ToString)
                Else
                    PasswordListImage.ImageUrl = "~/images/bullet_key.png"
                End If

                ' Guest security-group details are kept only when the letter is "G" and guests may
                ' create passwords. In every other case they are cleared, so values left from a
                ' previously opened list cannot carry over in the user's session.
                If Temp = "G" And Session("GuestCanCreatePasswords") = True Then
                    Session("ApplyGuestPermissions") = True
                    Session("GuestPermissionsSecurityGropID") = PasswordListRow("SecurityGroupID").ToString
                    Session("ADSecurityGroup") = PasswordListRow("ADSecurityGroup").ToString
                    Session("SecurityGroupName") = PasswordListRow("SecurityGroupName").ToString
                Else
                    Session("ApplyGuestPermissions") = False
                    Session("GuestPermissionsSecurityGropID") = Nothing
                    Session("ADSecurityGroup") = Nothing
                    Session("SecurityGroupName") = Nothing
                End If

                ' The raw letter (G, V, M or A) is kept for other pages. The local copy in Temp
                ' drives this page.
                Session("PasswordListPermissions") = Temp

                ' Stored as the row value's string form; the comparisons with True further down
                ' convert it back through late binding.
                Session("PrivatePasswordList") = PasswordListRow("PrivatePasswordList").ToString

                ' From administration, both report items are turned off regardless of the list's
                ' export flag.
                If Session("NavigatedFromAdministration") = True Then
                    ListAdminActionsComboBox.FindItemByText("All Passwords Report").Enabled = False
                    ListAdminActionsComboBox.FindItemByText("All Password History Report").Enabled = False

                    ListAdminActionsComboBox2.FindItemByText("All Passwords Report").Enabled = False
                    ListAdminActionsComboBox2.FindItemByText("All Password History Report").Enabled = False

                Else
                    ' AllowExport must be a non-null value convertible to Boolean, or CType
                    ' throws. In effect it only matters for "A": DisableControls turns these items
                    ' off again for G, V and M. For example, with Temp "A" and AllowExport true,
                    ' the items stay on unless the private-list block below turns them off.
                    ListAdminActionsComboBox.FindItemByText("All Passwords Report").Enabled = CType(PasswordListRow("AllowExport"), Boolean)
                    ListAdminActionsComboBox.FindItemByText("All Password History Report").Enabled = CType(PasswordListRow("AllowExport"), Boolean)

                    ListAdminActionsComboBox2.FindItemByText("All Passwords Report").Enabled = CType(PasswordListRow("AllowExport"), Boolean)
                    ListAdminActionsComboBox2.FindItemByText("All Password History Report").Enabled = CType(PasswordListRow("AllowExport"), Boolean)
                End If

                ' populate some session variables which will be used throughout the rest of the site. 
                Session("PasswordList") = PasswordListRow("PasswordList")
                ' Some values are stored as raw column objects and others via ToString. ToString
                ' turns DBNull into an empty string, while the raw ones keep DBNull, so readers of
                ' each key must expect the matching form.
                Session("PasswordStrengthPolicyID") = PasswordListRow("PasswordStrengthPolicyID")
                Session("PasswordGeneratorID") = PasswordListRow("PasswordGeneratorID").ToString
                Session("PasswordListCodePage") = PasswordListRow("CodePage").ToString
                Session("PreventPasswordReuse") = PasswordListRow("PreventPasswordReuse").ToString
                Session("PreventExpiryDateModification") = PasswordListRow("PreventExpiryDateModification")
                Session("ResetExpiryDate") = PasswordListRow("ResetExpiryDate")
                Session("PreventBadPasswordUse") = PasswordListRow("PreventBadPasswordUse")
                Session("ProvideAccessReason") = PasswordListRow("ProvideAccessReason")
                Session("TreePath") = PasswordListRow("TreePath")
                ' addpassword.aspx (opened from here) reads the list's expiry and rotation defaults.
                Session("SetExpiryDate") = PasswordListRow("SetExpiryDate")
                ' These auto-generation settings are copied unchanged; this page does not
                ' interpret them.
                Session("AutoGenerateExpiredPassword") = PasswordListRow("AutoGenerateExpiredPassword")
                Session("AutoGenerateExpiredTime") = PasswordListRow("AutoGenerateExpiredTime")
                Session("AutoGenerateAddDays") = PasswordListRow("AutoGenerateAddDays")
                Session("AutoGenerateUnlockAD") = PasswordListRow("AutoGenerateUnlockAD")
                Session("AutoGenerateEmailAlerts") = PasswordListRow("AutoGenerateEmailAlerts")

                ' A letter other than G, V, M or A leaves the label and tooltips as they are in
                ' markup.
                Select Case Temp
                    Case "G"
                        PermissionsLabel.Text = "You have Guest Access"
                        PermissionsLabel.ToolTip = "You have Guest access to this Password List"
                        PermissionsImage.ToolTip = "You have Guest access to this Password List"
                    Case "V"
                        PermissionsLabel.Text = "You have View Access"
                        PermissionsLabel.ToolTip = "You have View access to this Password List"
                        PermissionsImage.ToolTip = "You have View access to this Password List"
                    Case "M"
                        PermissionsLabel.Text = "You have Modify Access"
                        PermissionsLabel.ToolTip = "You have Modify access to this Password List"
                        PermissionsImage.ToolTip = "You have Modify access to this Password List"
                    Case "A"
                        PermissionsLabel.Text = "You have Admin Access"
                        PermissionsLabel.ToolTip = "You have Admin access to this Password List"
                        PermissionsImage.ToolTip = "You have Admin access to this Password List"
                End Select

            Next
        End If

        ' Button restrictions are skipped for administration navigation. Temp here is the letter
        ' from the last row read.
        If Session("NavigatedFromAdministration") <> True Then
            DisableControls(Temp)
        End If

        ' This block runs after DisableControls, so for a private list it disables View Password
        ' List Permissions even when DisableControls had just enabled it for a user with that
        ' right, and for "A" users too.
        If Session("PrivatePasswordList") = True Then
            ListAdminActionsComboBox.FindItemByText("View Password List Permissions").Enabled = False
            ListAdminActionsComboBox.FindItemByText("View Password List Permissions").ToolTip = "Disabled due to this Password List being Private"

            ListAdminActionsComboBox2.FindItemByText("View Password List Permissions").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("View Password List Permissions").ToolTip = "Disabled due to this Password List being Private"
        End If

        ' Private lists lose export and bulk update unless the session's
        ' ExportPrivatePasswordLists flag allows them. Because this runs last, it overrides the
        ' AllowExport setting applied in the loop.
        If Session("PrivatePasswordList") = True AndAlso Session("ExportPrivatePasswordLists") = False Then
            ListAdminActionsComboBox.FindItemByText("All Passwords Report").Enabled = False
            ListAdminActionsComboBox.FindItemByText("All Password History Report").Enabled = False
            ListAdminActionsComboBox.FindItemByText("Bulk Update Passwords").Enabled = False

            ListAdminActionsComboBox2.FindItemByText("All Passwords Report").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("All Password History Report").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("Bulk Update Passwords").Enabled = False
        End If

        ' Reached only when at least one row was found, since the redirect above ends the request.
        PasswordListTable.Dispose()

    End Sub

    ''' <summary>
    ''' Turns permission letters into enabled or disabled page controls. The blocks run in sequence
    ''' and later ones override earlier ones, so their order is part of the rules: G and V first
    ''' lose add and import, then guests with create rights get them back.
    ''' </summary>
    Public Sub DisableControls(ByVal Permissions As String)

        ' Disabling server-side is paired with an OnClick of "return false;" so the client click
        ' is also stopped, plus a disabled CSS class and an explanatory tooltip.
        If Permissions = "G" Or Permissions = "V" Then
            AddButton.Enabled = False
            AddButton.Attributes.Item("OnClick") = "return false;"
            AddButton.CssClass = "LinkButton_Disabled"
            AddButton.ToolTip = "You do not have the required permissions to access this feature"

            ImportButton.Enabled = False
            ImportButton.Attributes.Item("OnClick") = "return false;"
            ImportButton.CssClass = "LinkButton_Disabled"
            ImportButton.ToolTip = "You do not have the required permissions to access this feature"

            AddButton2.Enabled = False
            AddButton2.Attributes.Item("OnClick") = "return false;"
            AddButton2.CssClass = "LinkButton_Disabled"
            AddButton2.ToolTip = "You do not have the required permissions to access this feature"

            ImportButton2.Enabled = False
            ImportButton2.Attributes.Item("OnClick") = "return false;"
            ImportButton2.CssClass = "LinkButton_Disabled"
            ImportButton2.ToolTip = "You do not have the required permissions to access this feature"
        End If

        ' This must come after the G/V block because it reverses it for guests with create rights.
        ' It restores Enabled, the click script and the normal CSS class, but sets no new tooltip.
        If Permissions = "G" And Session("GuestCanCreatePasswords") = True Then
            AddButton.Enabled = True
            AddButton.Attributes.Item("OnClick") = "return true;"
            AddButton.CssClass = "stLink"

            ImportButton.Enabled = True
            ImportButton.Attributes.Item("OnClick") = "return true;"
            ImportButton.CssClass = "stLink"

            AddButton2.Enabled = True
            AddButton2.Attributes.Item("OnClick") = "return true;"
            AddButton2.CssClass = "stLink"

            ImportButton2.Enabled = True
            ImportButton2.Attributes.Item("OnClick") = "return true;"
            ImportButton2.CssClass = "stLink"
        End If

        ' Modify users keep add and import unless the first field of the session's
        ' ModifyPermissions string says otherwise.
        If Permissions = "M" Then
            ' The value is split on colons. For example, "False:True" gives tempArray(0) =
            ' "False", which disables the four buttons; "True:False" leaves them as they are. The
            ' session value must be a non-empty string for Split and index 0 to work.
            Dim tempArray() As String = Session("ModifyPermissions").Split(New Char() {":"c})

            If tempArray(0) = "False" Then
                AddButton.Enabled = False
                AddButton.Attributes.Item("OnClick") = "return false;"
                AddButton.CssClass = "LinkButton_Disabled"
                AddButton.ToolTip = "You do not have the required permissions to access this feature"

                ImportButton.Enabled = False
                ImportButton.Attributes.Item("OnClick") = "return false;"
                ImportButton.CssClass = "LinkButton_Disabled"
                ImportButton.ToolTip = "You do not have the required permissions to access this feature"

                AddButton2.Enabled = False
                AddButton2.Attributes.Item("OnClick") = "return false;"
                AddButton2.CssClass = "LinkButton_Disabled"
                AddButton2.ToolTip = "You do not have the required permissions to access this feature"

                ImportButton2.Enabled = False
                ImportButton2.Attributes.Item("OnClick") = "return false;"
                ImportButton2.CssClass = "LinkButton_Disabled"
                ImportButton2.ToolTip = "You do not have the required permissions to access this feature"
            End If
        End If

        ' G, V and M all lose the administrative and report items. Only View Password List
        ' Permissions depends on a further session flag, AllowViewPasswordListPermissions.
        If Permissions = "G" Or Permissions = "V" Or Permissions = "M" Then
            If Session("AllowViewPasswordListPermissions") = True Then
                ListAdminActionsComboBox.FindItemByText("View Password List Permissions").Enabled = True
            Else
                ListAdminActionsComboBox.FindItemByText("View Password List Permissions").Enabled = False
                ListAdminActionsComboBox.FindItemByText("View Password List Permissions").ToolTip = "You do not have the required permissions to access this feature"
            End If

            ' Recycle Bin is looked up by value rather than display text, unlike the other items.
            ListAdminActionsComboBox.FindItemByValue("RecycleBin").Enabled = False
            ListAdminActionsComboBox.FindItemByValue("RecycleBin").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox.FindItemByText("Bulk Update Passwords").Enabled = False
            ListAdminActionsComboBox.FindItemByText("Bulk Update Passwords").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox.FindItemByText("Edit Password List Details").Enabled = False
            ListAdminActionsComboBox.FindItemByText("Edit Password List Details").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox.FindItemByText("Save Password List as Template").Enabled = False
            ListAdminActionsComboBox.FindItemByText("Save Password List as Template").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox.FindItemByText("Delete Password List").Enabled = False
            ListAdminActionsComboBox.FindItemByText("Delete Password List").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox.FindItemByText("Standard Permissions Report").Enabled = False
            ListAdminActionsComboBox.FindItemByText("Standard Permissions Report").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox.FindItemByText("Enumerated Permissions Report").Enabled = False
            ListAdminActionsComboBox.FindItemByText("Enumerated Permissions Report").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox.FindItemByText("Password Strength Report").Enabled = False
            ListAdminActionsComboBox.FindItemByText("Password Strength Report").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox.FindItemByText("All Passwords Report").Enabled = False
            ListAdminActionsComboBox.FindItemByText("All Passwords Report").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox.FindItemByText("All Password History Report").Enabled = False
            ListAdminActionsComboBox.FindItemByText("All Password History Report").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox.FindItemByText("AD Synchronization Report").Enabled = False
            ListAdminActionsComboBox.FindItemByText("AD Synchronization Report").ToolTip = "You do not have the required permissions to access this feature"

            '-------------------------------------------------------------------------------------------

            If Session("AllowViewPasswordListPermissions") = True Then
                ListAdminActionsComboBox2.FindItemByText("View Password List Permissions").Enabled = True
            Else
                ListAdminActionsComboBox2.FindItemByText("View Password List Permissions").Enabled = False
                ListAdminActionsComboBox2.FindItemByText("View Password List Permissions").ToolTip = "You do not have the required permissions to access this feature"
            End If

            ListAdminActionsComboBox2.FindItemByValue("RecycleBin").Enabled = False
            ListAdminActionsComboBox2.FindItemByValue("RecycleBin").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox2.FindItemByText("Bulk Update Passwords").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("Bulk Update Passwords").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox2.FindItemByText("Edit Password List Details").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("Edit Password List Details").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox2.FindItemByText("Save Password List as Template").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("Save Password List as Template").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox2.FindItemByText("Delete Password List").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("Delete Password List").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox2.FindItemByText("Standard Permissions Report").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("Standard Permissions Report").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox2.FindItemByText("Enumerated Permissions Report").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("Enumerated Permissions Report").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox2.FindItemByText("Password Strength Report").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("Password Strength Report").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox2.FindItemByText("All Passwords Report").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("All Passwords Report").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox2.FindItemByText("All Password History Report").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("All Password History Report").ToolTip = "You do not have the required permissions to access this feature"

            ListAdminActionsComboBox2.FindItemByText("AD Synchronization Report").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("AD Synchronization Report").ToolTip = "You do not have the required permissions to access this feature"
        End If

        ' Admins keep every item except Save as Template, which also needs the template feature
        ' right. QueryFeaturesAccess is consulted only when the letter is "A", because And
        ' evaluates both sides but the result only matters then.
        If Permissions = "A" And cs_lib.QueryFeaturesAccess("Administer Password List Templates") = False Then
            ListAdminActionsComboBox.FindItemByText("Save Password List as Template").Enabled = False
            ListAdminActionsComboBox.FindItemByText("Save Password List as Template").ToolTip = "This feature has been disabled by the Security Administrators of Passwordstate"

            ListAdminActionsComboBox2.FindItemByText("Save Password List as Template").Enabled = False
            ListAdminActionsComboBox2.FindItemByText("Save Password List as Template").ToolTip = "This feature has been disabled by the Security Administrators of Passwordstate"
        End If

    End Sub

End Class
