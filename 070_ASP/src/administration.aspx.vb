' Builds the administration navigation tree, hiding each entry the session's role flags don't
' allow. On the first request, Page_Load calls ShowHideTreeNotes and then hides the Active
' Directory Domains node when forms-based authentication is on. A client Ajax request can later
' select the root node and have the tree re-rendered. The code only ever hides nodes, so the order
' of these checks does not change which nodes end up visible.
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI

Partial Class navigation_administration
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Visibility is set only on the first load, not on postbacks.
        If Not Page.IsPostBack Then
            'Hide Tree Nodes Based on Permissions
            ShowHideTreeNotes()
            ' Hide Domains if using Forms AccountsNode
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                ' This runs after the role checks, so the domains node stays hidden under forms
                ' authentication even when Role_ADDomains allows it.
                RadTreeView1.FindNodeByText("Active Directory Domains").Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the argument "RefreshAdminTree" is handled; any other argument leaves the tree
    ''' unchanged.
    ''' </summary>
    Protected Sub RadAjaxManager1_AjaxRequest(ByVal sender As Object, ByVal e As Telerik.Web.UI.AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        'First Run... Select First Tree View Node
        If e.Argument = "RefreshAdminTree" Then
            RadTreeView1.FindNodeByText("Administration").Selected = True
            ' Registers the tree as a control updated by the manager's own request, so the new
            ' selection reaches the browser in the partial response.
            RadAjaxManager1.AjaxSettings.AddAjaxSetting(RadAjaxManager1, RadTreeView1)
        End If
    End Sub


    '***********************************************************
    'Name: ShowHideTreeNotes
    'Create Date: July 20, 2009
    'Purpose: Hide Tree Options Based on User Permissions. 
    'Inputs:
    'Outputs:
    '***********************************************************
    Public Sub ShowHideTreeNotes()
        ' Each node is found by its exact display text, so these strings must match the node texts
        ' defined for RadTreeView1.
        If Session("Role_UserAccounts") = False Then
            RadTreeView1.FindNodeByText("User Accounts").Visible = False
        End If
        If Session("Role_SecurityAdministrators") = False Then
            RadTreeView1.FindNodeByText("Security Administrators").Visible = False
        End If
        If Session("Role_SecurityGroups") = False Then
            RadTreeView1.FindNodeByText("Security Groups").Visible = False
        End If
        ' One permission covers four related nodes; hiding only some of them would leave partly
        ' reachable password-list administration.
        If Session("Role_PasswordLists") = False Then
            RadTreeView1.FindNodeByText("Password Lists").Visible = False
            RadTreeView1.FindNodeByText("Custom Images").Visible = False
            RadTreeView1.FindNodeByText("Password Folders").Visible = False
            RadTreeView1.FindNodeByText("Password List Templates").Visible = False
        End If
        If Session("Role_Reporting") = False Then
            RadTreeView1.FindNodeByText("Reporting").Visible = False
        End If
        If Session("Role_ExportPasswords") = False Then
            RadTreeView1.FindNodeByText("Export All Passwords").Visible = False
        End If
        If Session("Role_Auditing") = False Then
            RadTreeView1.FindNodeByText("Auditing").Visible = False
        End If
        If Session("Role_EmailTemplates") = False Then
            RadTreeView1.FindNodeByText("Email Templates").Visible = False
            RadTreeView1.FindNodeByText("Email Notification Groups").Visible = False
        End If
        If Session("Role_PasswordStrengthPolicy") = False Then
            RadTreeView1.FindNodeByText("Password Strength Policies").Visible = False
        End If
        If Session("Role_BadPasswords") = False Then
            RadTreeView1.FindNodeByText("Bad Passwords").Visible = False
        End If
        If Session("Role_PasswordGenerator") = False Then
            RadTreeView1.FindNodeByText("Password Generators").Visible = False
        End If
        If Session("Role_ADDomains") = False Then
            RadTreeView1.FindNodeByText("Active Directory Domains").Visible = False
        End If
        ' The web server list and the system settings share one permission.
        If Session("Role_SystemSettings") = False Then
            RadTreeView1.FindNodeByText("Authorized Web Servers").Visible = False
            RadTreeView1.FindNodeByText("System Settings").Visible = False
        End If
        If Session("Role_EmergencyAccess") = False Then
            RadTreeView1.FindNodeByText("Emergency Access").Visible = False
        End If
        If Session("Role_Licensing") = False Then
            RadTreeView1.FindNodeByText("License Information").Visible = False
        End If
    End Sub


End Class
