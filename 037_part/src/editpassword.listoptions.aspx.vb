' Loads a password list's access settings and a password strength policy from cs_lib queries into
' session state. Each method redirects to the record-not-found page when its query returns no
' rows. Otherwise it copies every column of each row into a session key. QueryPasswordListOptions
' stores PasswordStrengthPolicyID, which is the kind of ID that QueryPasswordStrengthPolicy takes
' as its argument.
Imports System
Imports System.Data
Imports System.Math
Imports System.DirectoryServices
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports Telerik.Web.UI
Imports cs_global
Imports cs_lib
Imports cs_security

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    Public Sub QueryPasswordListOptions()
        ' This default is never stored, because each row overwrites it and an empty result
        ' redirects first.
        Dim AccessLevel As String = "G"
        Dim dt As New DataTable
        Dim dr As DataRow

        'Query the menu options
        If Session("NavigatedFromAdministration") = "True" Then
            dt = cs_lib.QueryPasswordListAccess_Admin(New String() {Request.QueryString("PasswordListID")})
        Else
            dt = cs_lib.QueryPasswordListAccess(New String() {Request.QueryString("PasswordListID")})
        End If

        If dt.Rows.Count = 0 Then
            ' Response.Redirect with no endResponse argument ends the request, so no session keys
            ' are written for a missing list.
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=QueryPasswordListOptions")
        Else
            'Read the results to determine the level access
            For Each dr In dt.Rows
                AccessLevel = dr("Permissions")
                ' Guest keys are set only when the row grants "G" and guests may create passwords.
                ' Otherwise they are cleared so values from an earlier list don't carry over. For
                ' example, "G" with GuestCanCreatePasswords False leaves ApplyGuestPermissions
                ' False.
                If AccessLevel = "G" And Session("GuestCanCreatePasswords") = True Then
                    Session("ApplyGuestPermissions") = True
                    Session("GuestPermissionsSecurityGropID") = dr("SecurityGroupID").ToString
                    Session("ADSecurityGroup") = dr("ADSecurityGroup").ToString
                    Session("SecurityGroupName") = dr("SecurityGroupName").ToString
                Else
                    Session("ApplyGuestPermissions") = False
                    Session("GuestPermissionsSecurityGropID") = Nothing
                    Session("ADSecurityGroup") = Nothing
                    Session("SecurityGroupName") = Nothing
                End If
                Session("PasswordListPermissions") = AccessLevel
                ' Some columns are stored as strings through ToString and others as raw column
                ' values, so readers must expect different types per key.
                Session("PrivatePasswordList") = dr("PrivatePasswordList").ToString
                Session("PasswordList") = dr("PasswordList")
                Session("PasswordStrengthPolicyID") = dr("PasswordStrengthPolicyID")
                Session("PasswordGeneratorID") = dr("PasswordGeneratorID").ToString
                Session("PasswordListCodePage") = dr("CodePage").ToString
                Session("PreventPasswordReuse") = dr("PreventPasswordReuse").ToString
                Session("PreventExpiryDateModification") = dr("PreventExpiryDateModification")
                Session("ResetExpiryDate") = dr("ResetExpiryDate")
                Session("PreventBadPasswordUse") = dr("PreventBadPasswordUse")
                Session("ProvideAccessReason") = dr("ProvideAccessReason")
                Session("TreePath") = dr("TreePath").ToString
                Session("ShowActiveDirectoryActions") = dr("ShowActiveDirectoryActions")
                Session("AutoGenerateExpiredPassword") = dr("AutoGenerateExpiredPassword")
                Session("AutoGenerateExpiredTime") = dr("AutoGenerateExpiredTime")
                Session("AutoGenerateAddDays") = dr("AutoGenerateAddDays")
                Session("AutoGenerateUnlockAD") = dr("AutoGenerateUnlockAD")
                Session("AutoGenerateEmailAlerts") = dr("AutoGenerateEmailAlerts")
            Next
        End If

        dt.Dispose()
    End Sub

    Public Sub QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyID As Integer)
        Dim Result As String = ""
        Dim dt As New DataTable
        Dim dr As DataRow

        ' The integer ID is converted to a string to fit the array argument.
        dt = cs_lib.QueryPasswordStrengthPolicy(New String() {PasswordStrengthPolicyID})

        If dt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=QueryPasswordStrengthPolicy")
        Else
            ' As in QueryPasswordListOptions, the last row's policy values are the ones left in
            ' session.
            For Each dr In dt.Rows
                Session("MinimumLowerCaseCharacters") = dr("MinimumLowerCaseCharacters")
                Session("MinimumUpperCaseCharacters") = dr("MinimumUpperCaseCharacters")
                Session("MinimumNumericCharacters") = dr("MinimumNumericCharacters")
                Session("MinimumSymbolCharacters") = dr("MinimumSymbolCharacters")
                Session("PreferredPasswordLength") = dr("PreferredPasswordLength")
                Session("RequiresUpperAndLowerCase") = dr("RequiresUpperAndLowerCase")
                Session("CalculationWeightings") = dr("CalculationWeightings")
                Session("PasswordStrengthCompliance") = dr("PasswordStrengthCompliance")
                Session("ComplianceMandatory") = dr("ComplianceMandatory")
            Next
        End If

        dt.Dispose()
    End Sub

End Class
