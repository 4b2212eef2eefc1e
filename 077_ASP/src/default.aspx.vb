#Region "Imports statements"

Imports System
Imports System.Net.Mail
Imports System.IO
Imports System.Data
Imports System.Configuration
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI
Imports System.Web.UI.ScriptManager
Imports System.Web.UI.Page
Imports System.Text.RegularExpressions

#End Region

Partial Class preferences_default
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            ' Query the session status of the current session. This function resides in Code/cs_lib.vb 
            ' The function returns the user's profile (Session variables) 
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' Either authenticate user by Active Directory or by  Forms-based 
            If Session("FormsBasedAuthentication") = True Then
                ' Query the user's personal settings and bind it to the form.
                QueryUserSettings()
            Else
                ' Retrieve the user's details from Active Directory.
                QueryADAuthenticationDetails(Session("UserID"), False)
            End If

            ' Build and bind the tree view
            BindTreeViewToDataSet(RadTreeView1, Request.QueryString("PasswordListID"))

            ReceiveDailyAuditReport.SelectedValue = Session("ReceiveDailyAuditReport")

            If Session("NotifyExpiringPasswords") = True Then
                RadioButtonList3.Items(0).Selected = True
                ReportFrequency.Style("Display") = "block"
            Else
                RadioButtonList3.Items(1).Selected = True
                ReportFrequency.Style("Display") = "none"
            End If

            ' Add ReportFrequency items to the combobox (daily/weekly/monthly)
            RadComboBox2.Items.Add(New RadComboBoxItem("Daily", "D"))
            RadComboBox2.Items.Add(New RadComboBoxItem("Weekly", "W"))
            RadComboBox2.Items.Add(New RadComboBoxItem("Monthly", "M"))

            ' Select the existing option for the report Frequency.
            For x As Integer = 0 To RadComboBox2.Items.Count - 1
                If RadComboBox2.Items(x).Value = Session("ExpiringPasswordsFrequency") Then
                    RadComboBox2.Items(x).Selected = True
                End If
            Next


            ' If the user is allocated to user groups that are receiving notifications, then disable the
            ' notifiaction buttons (radio buttons and the Notifications button) on the preference page.
            ' The notifications should be set in the relevant user group in the site's admin section.

            If Session("UserHasNotificationGroups") = True Then
                UserHasNotificationGroups1.Visible = True
                NotificationsButton.Enabled = False
            Else
                UserHasNotificationGroups1.Visible = False
            End If

            ' Disable the fields if user is part of a user group that has notifications 
            If QueryUserHasNotificationGroups("Daily Audit Report", Session("UserID")) Then
                UserHasNotificationGroups2.Visible = True
                ReceiveDailyAuditReport.Enabled = False
            Else
                UserHasNotificationGroups2.Visible = False
            End If

            ' Disable the fields if user is part of a user group that has notifications 
            If QueryUserHasNotificationGroups("Expiring Passwords Report", Session("UserID")) Then
                UserHasNotificationGroups3.Visible = True
                RadioButtonList3.Enabled = False
            Else
                UserHasNotificationGroups3.Visible = False
            End If

            ' Add available locales to the combobox 
            PopulateLocaleCombobox()

            ' Configure password visibility options
            If Session("PasswordVisibility") = True Then
                RadioButtonList1.Items(0).Selected = True
            Else
                RadioButtonList1.Items(1).Selected = True
            End If

            ' Configure auto-generate options
            If Session("AutoGeneratePasswords") = True Then
                AutoGenerateRadio.Items(0).Selected = True
            Else
                AutoGenerateRadio.Items(1).Selected = True
            End If

            EnableSearchStickiness.SelectedValue = Session("EnableSearchStickiness")

            ' Add available Password List Templates to the combobox 
            Populate_PasswordListTemplates_Combo()

            ' Select the specified locale 
            If Not Session("UserCultureInfo").ToString = "" Then
                LocaleComboBox.SelectedValue = Session("UserCultureInfo")
            End If

            ' Select the specified action toolbar position setting, top/bottom/none
            If Not Session("ShowActionsToolbar").ToString = "" Then
                ShowActionsToolbar.SelectedValue = Session("ShowActionsToolbar")
            End If

            ' Get the secured tabs values from the session variable TabsToSecure which is a colon-delim string of actual booleans.
            ' Split the string into an array, which in turn is used to select the appropriate item in the checkboxlist using it's .selected property
            Dim TabsToSecureArray As String()
            If Not Session("TabsToSecure").ToString = "" Then
                TabsToSecureArray = Session("TabsToSecure").Split(New Char() {":"c})
                TabsToSecure.Items(0).Selected = TabsToSecureArray(0)
                TabsToSecure.Items(1).Selected = TabsToSecureArray(1)
                TabsToSecure.Items(2).Selected = TabsToSecureArray(2)
                TabsToSecure.Items(3).Selected = TabsToSecureArray(3)
                TabsToSecure.Items(4).Selected = TabsToSecureArray(4)
                TabsToSecure.Items(5).Selected = TabsToSecureArray(5)
            Else
                TabsToSecure.Items(0).Selected = False
                TabsToSecure.Items(1).Selected = False
                TabsToSecure.Items(2).Selected = False
                TabsToSecure.Items(3).Selected = False
                TabsToSecure.Items(4).Selected = False
                TabsToSecure.Items(5).Selected = False
            End If

            TabsAuthenticationType.SelectedValue = Session("TabsAuthenticationType").ToString

            If Session("TabsAuthenticationType").ToString = "1" Then
                AuthPassword1.Style("Display") = "block"
                TabsPassword.Attributes.Add("value", Session("TabsPassword").ToString)
            Else
                AuthPassword1.Style("Display") = "none"
            End If

            If Session("FormsBasedAuthentication") = True Then
                TabsAuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = True
                TabsAuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = False
                TabsAuthenticationType.Items.FindItemByText("Use ScramblePad Authentication").Visible = False
                TabsAuthenticationType.Items.FindItemByText("Use Separate Password").Visible = False
            Else
                TabsAuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = False
                TabsAuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = True
                TabsAuthenticationType.Items.FindItemByText("Use ScramblePad Authentication").Visible = True
                TabsAuthenticationType.Items.FindItemByText("Use Separate Password").Visible = True
            End If

            SecondaryAuthentication.SelectedValue = Session("SecondaryAuthentication")

            If Session("SecondaryAuthentication").ToString = "4" Then
                AuthPassword2.Style("Display") = "block"
                SeparatePassword.Attributes.Add("value", Session("SeparatePassword").ToString)
            Else
                AuthPassword2.Style("Display") = "none"
            End If

            ScramblePadMinPinLength.Text = "(Minumum length is : " & Session("ScramblePadMinPinLength") & ")"

            If Session("ScramblePadPin") <> "" Then
                ScramblePadPin.Text = Session("ScramblePadPin")
            End If

            ' Disable global settings when enabled
            If Session("AuthenticationOptionMandatory") = True Then
                AuthenticationOptionMandatoryLabel.Visible = True
                SecondaryAuthentication.Enabled = False
            End If

            'if its globally mandatory then disable the local options on the local UI
            If Session("GlobalAuthenticationMandatory") = True Then
                SecondaryAuthentication.SelectedValue = Session("GlobalSecondaryAuthentication")
                SecondaryAuthentication.Enabled = False
                AuthenticationOptionMandatoryLabel.Visible = True
                AuthPassword2.Style("Display") = "none"
            End If

            ' Hide authentication options if in forms-based authentication
            If Session("FormsBasedAuthentication") = True Then
                RadTabStrip1.FindTabByText("Authentication Options").Visible = False
            End If

            ' if link from notifications page contains 'email notifications' (extracted from querystring), select the email settings tab
            If Request.QueryString("SelectedTab") = "Email Notifications" Then
                RadTabStrip1.SelectedIndex = 2
                RadMultiPage1.SelectedIndex = 2
            End If

            ' If user is logging in via the Internet, hide the Authentication tab
            If Session("AccessViaInternet") = True Then
                RadTabStrip1.FindTabByText("Authentication Options").Visible = False
            End If

            ' Passive Node
            ' This session variable is set in the global.asax file. If the site
            ' becomes the non-active node in a redundent mirroring setup then this session 
            ' is set to True in the SessionStart event of global.asax .
            ' When in passive mode only the read queries will be executed. 

            If Session("PassiveNode") = True Then

                ' Disable the Save button 
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"

                GeneratePinButton.Visible = False

            End If


        End If
    End Sub


    Sub BindTreeViewToDataSet(ByVal treeView As RadTreeView, ByVal intPasswordListID As Integer)

        ' This procedure builds the RadTreeview control and expands all available 
        ' nodes 

        ' Dimension variables 
        Dim dataTable As New DataTable
        Dim rootNode As RadTreeNode
        Dim list As List(Of SiteDataItem)

        ' Populate the data table with all the nodes based on the current user's access rights  
        dataTable = QueryPasswordListAccess("")

        list = New List(Of SiteDataItem)
        ' Add a parent node manually 
        list.Add(New SiteDataItem(0, 0, "Passwords Home"))

        ' populate the nodes  
        If dataTable.Rows.Count = 0 Then
            ' do nothing
        Else
            For Each dr As DataRow In dataTable.Rows

                If Not dr("ParentListID").ToString = "" Then
                    If CInt(dr("ParentListID").ToString) = 0 Then
                        ' Node with no sub-lists
                        list.Add(New SiteDataItem(dr("PasswordListID"), 0, dr("PasswordList")))

                    Else

                        If ParentNodeExists(dataTable, dr("ParentListID")) Then
                            ' Node with sub-lists 
                            list.Add(New SiteDataItem(dr("PasswordListID"), dr("ParentListID"), dr("PasswordList")))
                        Else
                            ' The parent node doesn't exist. It is hidden due to folder access restrictions.
                            ' Add the node to the parent node `Password Home`
                            list.Add(New SiteDataItem(dr("PasswordListID"), 0, dr("PasswordList")))
                        End If

                    End If
                Else
                    ' Node with no sub-lists
                    list.Add(New SiteDataItem(dr("PasswordListID"), 0, dr("PasswordList")))
                End If


            Next
        End If

        ' Bind the tree view to the list 
        treeView.DataTextField = "Text"
        treeView.DataFieldID = "ID"
        treeView.DataFieldParentID = "ParentID"
        treeView.DataValueField = "ID"
        treeView.DataSource = list
        treeView.DataBind()


        ' Expand and format the nodes 
        rootNode = treeView.FindNodeByValue("0")
        rootNode.ImageUrl = "~/images/ps_logo_16x14.png"
        rootNode.Selected = True
        rootNode.Expanded = True

        For Each dr As DataRow In dataTable.Rows
            rootNode = treeView.FindNodeByValue(dr("PasswordListID"))

            If Session("HP_PasswordListID") = dr("PasswordListID") Then
                ' select the home password list that the session indicates  
                rootNode.Selected = True
            End If

            ' Hint the node's description on mouse over 
            rootNode.ToolTip = dr("Description")

            ' If indeed a folder then show a folder icon
            If dr("Folder").ToString = "True" Then
                rootNode.ImageUrl = "~/images/folder.png"
            Else
                ' Set node icon to the correct list icon 
                If Not dr("ImageFileName").ToString = "" Then
                    rootNode.ImageUrl = "~/images/LookupImages/" + dr("ImageFileName").ToString
                Else
                    rootNode.ImageUrl = "~/images/bullet_key.png"
                End If
            End If

            If dr("Expanded").ToString = "False" Then
                rootNode.Expanded = False
            Else
                rootNode.Expanded = True
            End If

        Next


        ' Release the data table 
        dataTable.Dispose()

    End Sub


    Function ParentNodeExists(ByVal dataTable As DataTable, ByVal ParentListID As String) As Boolean

        Dim exists As Boolean = False

        For Each dr As DataRow In dataTable.Rows
            If ParentListID = dr("PasswordListID").ToString Then
                exists = True
            End If
        Next

        ParentNodeExists = exists

    End Function


    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click


        ' Save the preferences and set session variables

        Dim strJavaScript, strTabsToSecure As String
        strTabsToSecure = ""

        If ValidateScrambleDetails() Then


            strTabsToSecure = String.Concat(TabsToSecure.Items(0).Selected.ToString, ":", TabsToSecure.Items(1).Selected.ToString, ":", TabsToSecure.Items(2).Selected.ToString, ":", TabsToSecure.Items(3).Selected.ToString, ":", TabsToSecure.Items(4).Selected.ToString, ":", TabsToSecure.Items(5).Selected.ToString)

            ' if separate password is selected, make sure the text box is blank
            If TabsAuthenticationType.SelectedItem.Text <> "Use Separate Password" Then TabsPassword.Text = ""

            If ScramblePadPin.Text = "" Then
                UpdateScramblePadPin("", Session("UserID"))
            Else
                UpdateScramblePadPin(ScramblePadPin.Text, Session("UserID"))
            End If

            If EnableSearchStickiness.SelectedValue = False Then Session("RadFilter_SearchTerm") = ""

            UpdateUserPreferences(RadTreeView1.SelectedValue, RadioButtonList3.SelectedItem.Value, RadComboBox2.SelectedValue, RadioButtonList1.SelectedItem.Value, AutoGenerateRadio.SelectedValue, LocaleComboBox.SelectedValue, ShowActionsToolbar.SelectedValue, ReceiveDailyAuditReport.SelectedValue, DefaultPasswordListTemplate.SelectedValue, strTabsToSecure, TabsAuthenticationType.SelectedValue, TabsPassword.Text, EnableSearchStickiness.SelectedValue, SecondaryAuthentication.SelectedValue, SeparatePassword.Text)
            strJavaScript = "PreferencesSaved();"

            ' Show the confirmation popup.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ShowPopup", strJavaScript.ToString, True)

        End If


    End Sub

    Protected Sub GeneratePinButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GeneratePinButton.Click

        Dim strGeneratedPassword As String = ""

        strGeneratedPassword = RandomPassword.Generate(True, False, Session("ScramblePadMinPinLength"), Session("ScramblePadMinPinLength"), False, False, True, False, False, False, "", False, "", 0, 0, "P", "D")

        ' Set the value of the pass word to the text field
        ScramblePadPin.Text = strGeneratedPassword

    End Sub

    Protected Sub NotificationsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotificationsButton.Click

        ' Page redirect to notifications 

        Response.Redirect("notifications.aspx")

    End Sub


    Sub PopulateLocaleCombobox()

        ' Populate the locale combobox with all cultures that are actually installed on the current server

        Dim cultureArray() As System.Globalization.CultureInfo
        Dim System_Culture_Info As System.Globalization.CultureInfo
        Dim i As Integer = 0
        Dim RadItem As RadComboBoxItem


        cultureArray = System.Globalization.CultureInfo.GetCultures(System.Globalization.CultureTypes.SpecificCultures Or System.Globalization.CultureTypes.InstalledWin32Cultures)

        For Each System_Culture_Info In cultureArray
            RadItem = New RadComboBoxItem
            RadItem.Text = System_Culture_Info.DisplayName & " - " & System_Culture_Info.DateTimeFormat.ShortDatePattern
            RadItem.Value = System_Culture_Info.Name
            LocaleComboBox.Items.Insert(i, RadItem)
            i = i + 1
        Next

        LocaleComboBox.Items.Sort()

        ' Insert the "Use System Wide Setting" item
        RadItem = New RadComboBoxItem
        RadItem.Text = "Use System Wide Locale Setting"
        RadItem.Value = ""
        LocaleComboBox.Items.Insert(0, RadItem)

        ' Insert the separator line after the above item 
        RadItem = New RadComboBoxItem
        RadItem.Text = ""
        RadItem.IsSeparator = True
        LocaleComboBox.Items.Insert(1, RadItem)


    End Sub

    Public Sub Populate_PasswordListTemplates_Combo()
        Dim intCounter As Integer
        Dim RadItem As RadComboBoxItem

        Dim dt As DataTable = QueryPasswordListTemplates("", Session("UserID"))

        intCounter = 2
        For Each DR As DataRow In dt.Rows
            RadItem = New RadComboBoxItem
            RadItem.Text = DR("PasswordList")
            RadItem.Value = DR("PasswordListTemplateID")

            RadItem.ToolTip = DR("Description")

            If DR("ImageFileName").ToString = "" Then
                RadItem.ImageUrl = "~/images/bullet_key.png"
            Else
                RadItem.ImageUrl = "/images/LookupImages/" & DR("ImageFileName").ToString
            End If

            DefaultPasswordListTemplate.Items.Insert(intCounter, RadItem)
            intCounter = intCounter + 1

            If Session("DefaultPasswordListTemplate").ToString = DR("PasswordListTemplateID") Then
                ' select the default password list template that the session indicates  
                RadItem.Selected = True
            End If

        Next

        DefaultPasswordListTemplate.DataBind()
        DefaultPasswordListTemplate.SortItems()


    End Sub


    Function ValidateScrambleDetails() As Boolean
        ' validate authentication details on the Authentication Options tab
        Dim blnIsValid As Boolean = True
        Dim strMessage As String = ""

        ' Secondary authentication selected to ScramblePad
        If SecondaryAuthentication.SelectedValue = 3 Then

            ' pin is mandatory, check that pin is numeric and greater than the min length
            If IsNumeric(ScramblePadPin.Text) = False Then
                blnIsValid = False : strMessage = "Please enter a valid number for the ScramblePad Pin Number." & "\n"
            End If
            If ScramblePadPin.Text.Length < Session("ScramblePadMinPinLength") Then
                blnIsValid = False : strMessage = strMessage & "Please ensure the ScramblePad Pin Number is of the required length." & "\n"
            End If

        Else

            If Not ScramblePadPin.Text = "" Then

                ' pin is optional here, check that pin is numeric and greater than the min length if they've typed something in.
                If IsNumeric(ScramblePadPin.Text) = False Then
                    blnIsValid = False : strMessage = "Please either clear the ScramblePad Pin Number, or enter a valid number." & "\n"
                ElseIf ScramblePadPin.Text.Length < Session("ScramblePadMinPinLength") Then
                    blnIsValid = False : strMessage = "Please ensure the ScramblePad Pin Number is of the required length." & "\n"
                End If

            End If
        End If

        ' Tabs authentication selected to ScramblePad
        If (CDbl(TabsAuthenticationType.SelectedValue) = 3) Then
            ' pin is mandatory, check that pin is numeric and greater than the min length
            If IsNumeric(ScramblePadPin.Text) = False Then
                blnIsValid = False : strMessage = strMessage & "Please enter a valid number for the ScramblePad Pin Number." & "\n"
            End If

            If ScramblePadPin.Text.Length < Session("ScramblePadMinPinLength") Then
                blnIsValid = False : strMessage = strMessage & "Please ensure the ScramblePad Pin Number is of the required length." & "\nYou can set the Pin Number on the 'Authentication Options' tab."
            End If

        End If

        If (HttpContext.Current.Session("FormsBasedAuthentication") = True) Then
            strMessage = ""
            blnIsValid = True
        End If

        If strMessage <> "" Then RadAjaxManager1.Alert(strMessage)


        Return blnIsValid

    End Function

    Public Shared Function IsNumeric(ByVal strVal As String) As Boolean
        Dim objNotWholePattern As New Regex("[^0-9-]")
        Dim objNotPositivePattern As New Regex("^-[0-9]+$|^[0-9]+$")
        Return Not objNotWholePattern.IsMatch(strVal) AndAlso objNotPositivePattern.IsMatch(strVal)
    End Function


End Class
