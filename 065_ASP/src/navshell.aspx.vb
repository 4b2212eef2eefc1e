' Code-behind for the navigation shell page. On first load it trims the left panel bar to the tabs
' the current user may see, copies per-tab authentication flags from the session into text
' controls, works out whether the user's home page list is a folder, and sizes the pane below the
' bar to the number of items left. Page_Load drives all of this and calls GetHomePageOptions only
' on the normal-user path. Both rely on session values set elsewhere (UserID, UserIsAdministrator,
' TabsToSecure, HP_PasswordListID) and on cs_lib.
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Public Partial Class navshell
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Everything below runs only on the first request, not on postbacks.
        If Not Page.IsPostBack Then
            ' Six is the number of bar items this method handles, and each removal below subtracts
            ' one so the pane height tracks what is left.
            Dim TotalItems As Integer = 6
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' The emergency-access account named here skips the per-user checks and takes the
            ' reduced-menu branch at the Else.
            If Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                Dim RadPanelItem As RadPanelItem

                ' Check if Password Generator Tab Feature access is required for this user
                If Not cs_lib.QueryFeaturesAccess("Password Generator Tab") Then
                    ' FindItemByText matches the item's visible text, so if an item is renamed in
                    ' the markup this returns Nothing and the following Remove call throws.
                    RadPanelItem = RadPanelBar1.FindItemByText("Password Generator")
                    RadPanelItem.Owner.Items.Remove(RadPanelItem)
                    TotalItems = TotalItems - 1
                End If

                ' Check if Expiring Passwords Tab Feature access is required for this user
                If Not cs_lib.QueryFeaturesAccess("Expiring Passwords Tab") Then
                    RadPanelItem = RadPanelBar1.FindItemByText("Expiring Passwords")
                    RadPanelItem.Owner.Items.Remove(RadPanelItem)
                    TotalItems = TotalItems - 1
                End If

                ' Check if Preferences Tab Feature access is required for this user
                If Not cs_lib.QueryFeaturesAccess("Preferences Tab") Then
                    RadPanelItem = RadPanelBar1.FindItemByText("Preferences")
                    RadPanelItem.Owner.Items.Remove(RadPanelItem)
                    TotalItems = TotalItems - 1
                End If

                ' Check if Auditing Tab Feature access is required for this user
                If Not cs_lib.QueryFeaturesAccess("Auditing Tab") Then
                    RadPanelItem = RadPanelBar1.FindItemByText("Auditing")
                    RadPanelItem.Owner.Items.Remove(RadPanelItem)
                    TotalItems = TotalItems - 1
                End If

                ' Only administrators keep the Administration item.
                If Session("UserIsAdministrator") = False Then
                    RadPanelItem = RadPanelBar1.FindItemByText("Administration")
                    RadPanelItem.Owner.Items.Remove(RadPanelItem)
                    TotalItems = TotalItems - 1
                End If

                If Session("TabsToSecure") <> "" Then
                    ' TabsToSecure must hold at least six colon-separated fields in the order
                    ' assigned below, or indexing throws IndexOutOfRangeException; for example
                    ' "True:False:False:True:False:False" sets only PasswordsAuthentication and
                    ' AuditingAuthentication to "True".
                    Dim strMax As String() = Session("TabsToSecure").Split(New Char() {":"c})
                    PasswordsAuthentication.Text = strMax(0)
                    PasswordGeneratorAuthentication.Text = strMax(1)
                    ExpiringPasswordsAuthentication.Text = strMax(2)
                    AuditingAuthentication.Text = strMax(3)
                    PreferencesAuthentication.Text = strMax(4)
                    AdministrationAuthentication.Text = strMax(5)
                Else
                    ' Assigning the Boolean False to Text stores the string "False", matching the
                    ' field format used when TabsToSecure is set.
                    PasswordsAuthentication.Text = False
                    PasswordGeneratorAuthentication.Text = False
                    ExpiringPasswordsAuthentication.Text = False
                    AuditingAuthentication.Text = False
                    PreferencesAuthentication.Text = False
                    AdministrationAuthentication.Text = False
                End If

                ' Get the homepage options set by the user
                GetHomePageOptions()
            Else
                Dim RadPanelItem As RadPanelItem

                ' For the emergency-access account, five items are removed, leaving only
                ' Administration of the six handled here.
                RadPanelItem = RadPanelBar1.FindItemByText("Passwords")
                RadPanelItem.Owner.Items.Remove(RadPanelItem)

                RadPanelItem = RadPanelBar1.FindItemByText("Password Generator")
                RadPanelItem.Owner.Items.Remove(RadPanelItem)

                RadPanelItem = RadPanelBar1.FindItemByText("Expiring Passwords")
                RadPanelItem.Owner.Items.Remove(RadPanelItem)

                RadPanelItem = RadPanelBar1.FindItemByText("Auditing")
                RadPanelItem.Owner.Items.Remove(RadPanelItem)

                RadPanelItem = RadPanelBar1.FindItemByText("Preferences")
                RadPanelItem.Owner.Items.Remove(RadPanelItem)

                TotalItems = 1
            End If

            ' There is a bug with the panel bar as when changing from one item to the next it 
            ' does not resize some items correctly, unless I change this value at run time.
            Dim BottomLeftPaneHeight As Integer = (TotalItems * 34) + 2
            ' For example, all six items give 6*34+2 = 206 pixels, a user lacking two tabs gets
            ' 4*34+2 = 138 pixels, and the emergency-access branch gets 36 pixels.
            bottomLeftPane.Height = Unit.Pixel(BottomLeftPaneHeight)
        End If
    End Sub

    Sub GetHomePageOptions()
        Dim blnIsFolder As Boolean = False

        Dim dt As New DataTable
        Dim strPasswordLists(0) As String
        ' A one-element array holding the home page list ID; ToString throws if HP_PasswordListID
        ' was never set in the session.
        strPasswordLists(0) = Session("HP_PasswordListID").ToString
        dt = cs_lib.QueryPasswordLists(strPasswordLists)
        ' When no list matches the ID, the home page is treated as a folder.
        If dt.Rows.Count = 0 Then
            blnIsFolder = True
        Else
            For Each r As DataRow In dt.Rows
                ' The Folder value's text is converted implicitly to Boolean, so it must read as
                ' "True" or "False"; if several rows come back, the last one wins.
                blnIsFolder = r("Folder").ToString
            Next
        End If
        dt.Dispose()

        ' The flag is kept in the session so other pages can read whether the home page is a
        ' folder.
        Session.Item("HomePageIsFolder") = blnIsFolder
    End Sub

End Class
