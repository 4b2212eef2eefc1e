Imports System.Collections.Generic
Imports System.Drawing
Imports System.Globalization
Imports Telerik.Web.UI
Imports System.DirectoryServices
Imports System.Security.Principal
Imports System.Data.OleDb
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Math
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.Configuration
Imports System.Web.HttpContext
Imports System.Web.HttpUtility
Imports System.Configuration
Imports System

Public Class passwords_shared_recyclebin
    Inherits System.Web.UI.Page

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadFilter1 As Global.Telerik.Web.UI.RadFilter
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents RadComboBox1 As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SearchButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents ViewGuideImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents ReturnPasswordsButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents EmptyRecycleBinButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ModifyActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GridActionsComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GridActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ActionsToolbar As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents UserName_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Description_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField1_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField2_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField3_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents AccountType_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents URL_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Password_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PasswordStrength_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents ExpiryDate_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Notes_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField1_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3_Label As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents TheValue As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ObjectID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ObjectValue As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PasswordID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_IncludeAlphaSpecial As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PG_IncludeWordPhrases As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents MinLength As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents MaxLength As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents LowerCaseChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents UpperCaseChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents NumberChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents IncludeHigherAlphaRatio As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents IncludeAmbiguousChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents IncludeSpecialChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SpecialChars As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents IncludeBrackets As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents BracketChars As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_NumberOfWords As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_MaximumWordLength As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_PrefixAppendWords As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_SeparateWordsWith As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents hiddenPasswordField As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents hiddenDocumentProperties As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents GetValueButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents PasswordViewedLink As Global.System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents AddAuditLink As Global.System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Dim BadPasswordsDataTable As New DataTable

#Region " Page and Control Load"

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then

            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ValidateReferringPage("/passwords/shared/viewpasswords.aspx")

            Session("RadFilter_SearchTerm") = ""

            ApplyPasswordListOptions()
            QueryPasswordStrengthPolicy(Session("PasswordStrengthPolicyID"))
            ApplyPasswordListCustomisations()
            ApplyScreenOptions()
            LoadPasswordColumnCustomisations()

            BadPasswordsDataTable = QueryBadPasswords("")

            If Session("PassiveNode") = True Then
                EmptyRecycleBinButton.Enabled = False
                EmptyRecycleBinButton.Attributes("OnClick") = "return false;"
                EmptyRecycleBinButton.CssClass = "LinkButton_Disabled"
                GridActionsComboBox.Enabled = False
            End If

        Else

            ' Set the CountDown clock to the current time. This is to prevent the page from timing out due to prolonged periods of page activity
            Session("LastActiveSessionTime") = DateTime.Now

            BadPasswordsDataTable = QueryBadPasswords("")

        End If

    End Sub

#End Region

#Region " General Code "

    Sub ApplyPasswordListOptions()

        ' Query the database to find out if the Password List is a private list or not
        Dim strPrivatePasswordList As String = ""
        Dim PrivatePasswordList As Boolean = False
        Dim strPermissions As String = "G"
        Dim dt As New DataTable

        If Session("NavigatedFromAdministration") = True Then
            dt = QueryPasswordListAccess_Admin(New String() {Request.QueryString("PasswordListID")})
        Else
            dt = QueryPasswordListAccess(New String() {Request.QueryString("PasswordListID")})
        End If

        If dt.Rows.Count = 0 Then
            ' No rows found, this indicates the user doesn't have access to the passwords list
            Response.Redirect("/error/recordnotfound.aspx")

        Else

            ' Need to apply guest permissions if the user is only a guest on the page
            For Each dRow As DataRow In dt.Rows

                strPermissions = dRow("Permissions")

                ' This is a very twisted line of logic, and you'd have to be game to try and follow it. It just applies the Guest permissions if the permissions are Guest, and if the ApplyGuestPermissions global setting is turned on
                If strPermissions = "G" And Session("GuestCanCreatePasswords") = True Then

                    Session("ApplyGuestPermissions") = True
                    Session("GuestPermissionsSecurityGropID") = dRow("SecurityGroupID").ToString
                    Session("ADSecurityGroup") = dRow("ADSecurityGroup").ToString
                    Session("SecurityGroupName") = dRow("SecurityGroupName").ToString

                Else
                    Session("ApplyGuestPermissions") = False
                    Session("GuestPermissionsSecurityGropID") = Nothing
                    Session("ADSecurityGroup") = Nothing
                    Session("SecurityGroupName") = Nothing
                End If

                PrivatePasswordList = dRow("PrivatePasswordList")

                ' Add the user permissions level to a Session variable
                Session("PasswordListPermissions") = strPermissions

                ' Add the Private Password List value also to a Session Variable
                Session("PrivatePasswordList") = PrivatePasswordList

                ' Apply the View the Password List Guide icon if a guide exists
                If Not dRow("Guide").ToString = "" Then
                    ViewGuideImage.Visible = True
                Else
                    ViewGuideImage.Visible = False
                End If

                ' We can add the Password List & Passwords Strength Policy here also to Session variables, saves multiple database calls for the same information
                Session("PasswordList") = dRow("PasswordList")
                Session("PasswordStrengthPolicyID") = dRow("PasswordStrengthPolicyID")

            Next

        End If

        dt.Dispose()

    End Sub

    Sub ApplyPasswordListCustomisations()

        ' Query the List Customisations for the Password List
        Dim strSQL As String = ""
        Dim dt As New DataTable

        LoadGridSettings("Passwords_" & Request.QueryString("PasswordListID"), Session("ScreenResolution"), RadGrid1)

        Select Case Session("PagerStyle")
            Case 0
                RadGrid1.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
            Case 1
                RadGrid1.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
        End Select

        dt = QueryPasswordListCustomisations(Request.QueryString("PasswordListID"))

        If dt.Rows.Count = 0 Then
            ' No results found, so therefore we can just default the column visibility
            RadGrid1.MasterTableView.GetColumn("Title").Visible = True
            RadGrid1.MasterTableView.GetColumn("UserName").Visible = True
            RadGrid1.MasterTableView.GetColumn("Description").Visible = True
            RadGrid1.MasterTableView.GetColumn("GenericField1").Visible = False
            RadGrid1.MasterTableView.GetColumn("GenericField2").Visible = False
            RadGrid1.MasterTableView.GetColumn("GenericField3").Visible = False
            RadGrid1.MasterTableView.GetColumn("AccountType").Visible = False
            RadGrid1.MasterTableView.GetColumn("URLColumn").Visible = False
            RadGrid1.MasterTableView.GetColumn("Password").Visible = True
            RadGrid1.MasterTableView.GetColumn("PasswordStrength").Visible = True
            RadGrid1.MasterTableView.GetColumn("ExpiryDate").Visible = True

            ' There won't be any Visibl setting for the Notes column, as it's not a field in a grid. So we'll just always set it to Visible
            Session("Notes_Visible") = True

            ' Set the visibility status of each column
            UserName_Visible.Checked = True
            Description_Visible.Checked = True
            GenericField1_Visible.Checked = False
            GenericField2_Visible.Checked = False
            GenericField3_Visible.Checked = False
            AccountType_Visible.Checked = False
            URL_Visible.Checked = False
            Password_Visible.Checked = True
            PasswordStrength_Visible.Checked = True
            ExpiryDate_Visible.Checked = True
            Notes_Visible.Checked = True
        Else

            For Each dRow As DataRow In dt.Rows

                UserName_Visible.Checked = dRow("UserName_Visible")
                Description_Visible.Checked = dRow("Description_Visible")
                GenericField1_Visible.Checked = dRow("GenericField1_Visible")
                GenericField2_Visible.Checked = dRow("GenericField2_Visible")
                GenericField3_Visible.Checked = dRow("GenericField3_Visible")
                AccountType_Visible.Checked = dRow("AccountType_Visible")
                URL_Visible.Checked = dRow("URL_Visible")
                Password_Visible.Checked = dRow("Password_Visible")
                PasswordStrength_Visible.Checked = dRow("PasswordStrength_Visible")
                ExpiryDate_Visible.Checked = dRow("ExpiryDate_Visible")
                Notes_Visible.Checked = dRow("Notes_Visible")

                RadGrid1.MasterTableView.GetColumn("Title").Visible = True
                RadGrid1.MasterTableView.GetColumn("UserName").Visible = dRow("UserName_Visible")
                RadGrid1.MasterTableView.GetColumn("Description").Visible = dRow("Description_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField1").Visible = dRow("GenericField1_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField2").Visible = dRow("GenericField2_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField3").Visible = dRow("GenericField3_Visible")
                RadGrid1.MasterTableView.GetColumn("AccountType").Visible = dRow("AccountType_Visible")
                RadGrid1.MasterTableView.GetColumn("URLColumn").Visible = dRow("URL_Visible")
                RadGrid1.MasterTableView.GetColumn("Password").Visible = dRow("Password_Visible")
                RadGrid1.MasterTableView.GetColumn("PasswordStrength").Visible = dRow("PasswordStrength_Visible")
                RadGrid1.MasterTableView.GetColumn("ExpiryDate").Visible = dRow("ExpiryDate_Visible")

                Session("Notes_Visible") = dRow("Notes_Visible")

                ' Set the column headings for the Generic Fields
                If dRow("GenericField1_Label").ToString = "" Then
                    RadGrid1.MasterTableView.GetColumn("GenericField1").HeaderText = "Generic Field 1"
                Else
                    RadGrid1.MasterTableView.GetColumn("GenericField1").HeaderText = dRow("GenericField1_Label")
                    GenericField1_Label.Text = dRow("GenericField1_Label")
                End If

                If dRow("GenericField2_Label").ToString = "" Then
                    RadGrid1.MasterTableView.GetColumn("GenericField2").HeaderText = "Generic Field 2"
                Else
                    RadGrid1.MasterTableView.GetColumn("GenericField2").HeaderText = dRow("GenericField2_Label")
                    GenericField2_Label.Text = dRow("GenericField2_Label")
                End If

                If dRow("GenericField3_Label").ToString = "" Then
                    RadGrid1.MasterTableView.GetColumn("GenericField3").HeaderText = "Generic Field 3"
                Else
                    RadGrid1.MasterTableView.GetColumn("GenericField3").HeaderText = dRow("GenericField3_Label")
                    GenericField3_Label.Text = dRow("GenericField3_Label")
                End If

            Next

        End If

        dt.Dispose()

    End Sub

    Sub LoadPasswordColumnCustomisations()

        ' Query the List Customisations for the Password List
        Dim strSQL As String = ""
        Dim dt As New DataTable
        dt = QueryPasswordListColumns(Request.QueryString("PasswordListID"))

        If dt.Rows.Count = 0 Then
            ' No results found, so the column visibility stays as it is
        Else

            For Each dRow As DataRow In dt.Rows

                RadGrid1.MasterTableView.GetColumn("Title").Visible = True
                RadGrid1.MasterTableView.GetColumn("UserName").Visible = dRow("UserName_Visible")
                RadGrid1.MasterTableView.GetColumn("Description").Visible = dRow("Description_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField1").Visible = dRow("GenericField1_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField2").Visible = dRow("GenericField2_Visible")
                RadGrid1.MasterTableView.GetColumn("GenericField3").Visible = dRow("GenericField3_Visible")
                RadGrid1.MasterTableView.GetColumn("AccountType").Visible = dRow("AccountType_Visible")
                RadGrid1.MasterTableView.GetColumn("URLColumn").Visible = dRow("URL_Visible")
                RadGrid1.MasterTableView.GetColumn("Password").Visible = dRow("Password_Visible")
                RadGrid1.MasterTableView.GetColumn("PasswordStrength").Visible = dRow("PasswordStrength_Visible")
                RadGrid1.MasterTableView.GetColumn("ExpiryDate").Visible = dRow("ExpiryDate_Visible")

            Next

        End If

        dt.Dispose()

    End Sub

    Sub ApplyScreenOptions()

        ' Apply the screen options to the grid
        RadGrid1.PageSize = Session("Passwords_Records")
        RadGrid1.ShowHeader = Session("Passwords_ShowHeader")
        RadGrid1.MasterTableView.PagerStyle.Visible = Session("Passwords_ShowFooter")
        RadGrid1.AllowFilteringByColumn = Session("Passwords_ShowFilters")

    End Sub

    Sub ApplySearchFilter()

        ' This Sub routine is invoked from either a search filter being typed , or as results are drilled down
        ' This Sub will take in a list of words typed into the Search combo box. It will spilt them so we can use a multiple LIKE SQL statement to filter the data
        ' This Sub should be able to be called from both the SearchButton_Click, and the RadGrid1_NeedDataSource event
        ' The Search Filter serves two purposes; the first is to allow a way for a search to be performed before the grid is presented.
        ' However, the NeedDataSource will already be actively capturing the values in the search combo boxes for each column, so we need
        ' to then we keep BOTH these sets of data in sync, and show the same record set with EITHER filter method being used. So when a search
        ' is executed, and data is bound to the grid, it will also PopulateFilterBoxes in the column textboxes drilled down & populate the Search Box.

        Dim strSearchParam As String = RadComboBox1.Text.ToString            'Grab the SearchBox value
        Dim facets() As String = strSearchParam.Split(" ")
        Dim intFacetCount As Integer
        Dim strExpressionName As String

        Dim titleExpression As RadFilterContainsFilterExpression
        Dim username As RadFilterContainsFilterExpression
        Dim description As RadFilterContainsFilterExpression
        Dim genericfield1 As RadFilterContainsFilterExpression
        Dim genericfield2 As RadFilterContainsFilterExpression
        Dim genericfield3 As RadFilterContainsFilterExpression
        Dim notes As RadFilterContainsFilterExpression

        RadFilter1.RootGroup.GroupOperation = RadFilterGroupOperation.Or

        ' Search Word cannot be found only in the grid columns that the end-user is allowed access to, if the search box is populated using the auto-complete dropdown.
        ' So therefore we always need to search in _ALL_ the fields in the grid, regardless of user has drilled down and searched in those particular columns.

        For intFacetCount = 1 To facets.Length

            strExpressionName = "expression" & intFacetCount.ToString

            titleExpression = New RadFilterContainsFilterExpression("Title")
            RadFilter1.RootGroup.AddExpression(titleExpression)
            titleExpression.Value = facets(intFacetCount - 1).ToString

        Next

        For intFacetCount = 1 To facets.Length

            strExpressionName = "expression" & intFacetCount.ToString

            username = New RadFilterContainsFilterExpression("UserName")
            RadFilter1.RootGroup.AddExpression(username)
            username.Value = facets(intFacetCount - 1).ToString

        Next

        For intFacetCount = 1 To facets.Length

            strExpressionName = "expression" & intFacetCount.ToString

            description = New RadFilterContainsFilterExpression("Description")
            RadFilter1.RootGroup.AddExpression(description)
            description.Value = facets(intFacetCount - 1).ToString

        Next

        For intFacetCount = 1 To facets.Length

            strExpressionName = "expression" & intFacetCount.ToString

            genericfield1 = New RadFilterContainsFilterExpression("GenericField1")
            RadFilter1.RootGroup.AddExpression(genericfield1)
            genericfield1.Value = facets(intFacetCount - 1).ToString

        Next

        For intFacetCount = 1 To facets.Length

            strExpressionName = "expression" & intFacetCount.ToString

            genericfield2 = New RadFilterContainsFilterExpression("GenericField2")
            RadFilter1.RootGroup.AddExpression(genericfield2)
            genericfield2.Value = facets(intFacetCount - 1).ToString

        Next

        For intFacetCount = 1 To facets.Length

            strExpressionName = "expression" & intFacetCount.ToString

            genericfield3 = New RadFilterContainsFilterExpression("GenericField3")
            RadFilter1.RootGroup.AddExpression(genericfield3)
            genericfield3.Value = facets(intFacetCount - 1).ToString

        Next

        For intFacetCount = 1 To facets.Length

            strExpressionName = "expression" & intFacetCount.ToString

            notes = New RadFilterContainsFilterExpression("Notes")
            RadFilter1.RootGroup.AddExpression(notes)
            notes.Value = facets(intFacetCount - 1).ToString

        Next

        Dim filterProvider As New RadFilterSqlQueryProvider()
        filterProvider.ProcessGroup(RadFilter1.RootGroup)
        RadGrid1.MasterTableView.FilterExpression = filterProvider.Result
        RadFilter1.RootGroup.Expressions.Clear()

    End Sub

    Sub QueryPasswordStrengthPolicy(PasswordStrengthPolicyID As Integer)

        ' Query the password strength policy and add its settings into Session variables
        Dim strSQL As String = ""
        Dim dt As New DataTable
        dt = cs_lib.QueryPasswordStrengthPolicy(New String() {CStr(PasswordStrengthPolicyID)})

        If dt.Rows.Count = 0 Then
            ' No rows found, this indicates the user doesn't have access to the Password List, or possibly that the record has been deleted from the database
            Response.Redirect("/error/recordnotfound.aspx")
        Else

            For Each dRow As DataRow In dt.Rows

                ' Querying the database again for every page load just doesn't seem to be working correctly. So we'll capture those settings into Session Variables
                Session("MinimumLowerCaseCharacters") = dRow("MinimumLowerCaseCharacters")
                Session("MinimumUpperCaseCharacters") = dRow("MinimumUpperCaseCharacters")
                Session("MinimumNumericCharacters") = dRow("MinimumNumericCharacters")
                Session("MinimumSymbolCharacters") = dRow("MinimumSymbolCharacters")
                Session("PreferredPasswordLength") = dRow("PreferredPasswordLength")
                Session("RequiresUpperAndLowerCase") = dRow("RequiresUpperAndLowerCase")
                Session("CalculationWeightings") = dRow("CalculationWeightings")

            Next

        End If

        dt.Dispose()

    End Sub

#End Region

#Region " Grid Events and Code "

    Protected Sub RadMenu1_ItemClick(sender As Object, e As Telerik.Web.UI.RadMenuEventArgs)

        Dim Div As String = e.Item.Value.ToString
        Dim facets() As String = Div.Split("¿")
        Dim strSQL As String = ""

        Session("Description") = facets(1)

        Select Case e.Item.Text

            Case "Delete"

                If Session("SyncLinkedPasswordDeleteStatus") = True And Not facets(4).ToString = "" Then

                    ' We need to first check if we need to delete all linked copies of the password. If yes, we need to get the Password lists of all linked passwords, and call the DeletePassword sub
                    Dim username As String = ""
                    Dim description As String = ""
                    Dim passwordlistid As Integer = 0

                    Dim objConn As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim objCmd As New OleDbCommand(strSQL, objConn)

                    objConn.Open()

                    strSQL = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID, Passwords.Username, Passwords.Description "
                    strSQL = strSQL & "FROM [Passwords] "
                    strSQL = strSQL & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    strSQL = strSQL & "WHERE (Passwords.LinkID = ?)"
                    objCmd = New OleDbCommand(strSQL, objConn)

                    objCmd.Parameters.AddWithValue("LinkID", facets(4))
                    Dim objRS As OleDbDataReader = objCmd.ExecuteReader

                    If objRS.HasRows Then

                        Do While objRS.Read()

                            DeletePassword(objRS("PasswordID"), objRS("Title"), objRS("PasswordList"), objRS("PasswordListID"), facets(4).ToString, objRS("Username").ToString, objRS("Description").ToString)

                            ' Delete any password audit records associated with the password
                            DeleteAuditRecordsForPassword(objRS("PasswordID"))

                        Loop

                    End If

                    objRS.Dispose()
                    objCmd.Dispose()
                    objConn.Dispose()

                Else

                    DeletePassword(facets(0), facets(1), Session("PasswordList"), Request.QueryString("PasswordListID"), facets(4), facets(5).ToString, facets(6).ToString)

                    ' Delete any password audit records associated with the password
                    DeleteAuditRecordsForPassword(facets(0))

                End If

                RadGrid1.Rebind()

            Case "Restore"

                If Session("SyncLinkedPasswordDeleteStatus") = True And Not facets(4).ToString = "" Then

                    ' We need to first check if we need to restore all linked copies of the password. If yes, we need to get the Password lists of all linked passwords, and call the RestorePassword sub
                    Dim username As String = ""
                    Dim description As String = ""
                    Dim passwordlistid As Integer = 0

                    Dim objConn As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim objCmd As New OleDbCommand(strSQL, objConn)

                    objConn.Open()

                    strSQL = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID, Passwords.Username, Passwords.Description "
                    strSQL = strSQL & "FROM [Passwords] "
                    strSQL = strSQL & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    strSQL = strSQL & "WHERE (Passwords.LinkID = ?)"
                    objCmd = New OleDbCommand(strSQL, objConn)
                    objCmd.Parameters.AddWithValue("LinkID", facets(4).ToString)
                    Dim objRS As OleDbDataReader = objCmd.ExecuteReader

                    If objRS.HasRows Then

                        Do While objRS.Read()

                            RestorePassword(objRS("PasswordID"), objRS("Title"), objRS("PasswordList"), objRS("PasswordListID"), objRS("Username").ToString, objRS("Description").ToString)

                        Loop

                    End If

                    objRS.Dispose()
                    objCmd.Dispose()
                    objConn.Dispose()

                Else

                    RestorePassword(facets(0), facets(1), Session("PasswordList"), Request.QueryString("PasswordListID"), facets(5).ToString, facets(6).ToString)

                End If

                RadGrid1.Rebind()

            Case "Unlink Password"

                UnlinkPassword(facets(0), facets(4))
                RadGrid1.Rebind()

        End Select

    End Sub

    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles RadGrid1.ItemDataBound

        Try

            ' This code dynamically reorders the menu list so that Icons show correctly against the menu
            If TypeOf e.Item Is GridDataItem Then

                ' This is the RadMenu control inside the Grid
                Dim RadMenu1 As RadMenu = DirectCast(e.Item.FindControl("RadMenu1"), RadMenu)
                Dim HoverHistoryCountText As String = ""
                Dim Div As String = ""
                Dim PasswordID As String = DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordID").ToString
                Dim PasswordListID As String = Request.QueryString("PasswordListID")
                Dim PasswordList As String = Session("PasswordList")
                Dim PasswordTitle As String = DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Title").ToString
                Dim PasswordHistoryCount As Integer = DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("History").ToString
                Dim LinkID As String = DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("LinkID").ToString
                Dim Username As String = DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Username").ToString
                Dim Description As String = DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Description").ToString

                Div = PasswordID & "¿" & PasswordTitle & "¿" & PasswordList & "¿" & PasswordListID & "¿" & LinkID & "¿" & Username & "¿" & Description
                HoverHistoryCountText = RadMenu1.FindItemByText("View & Compare History of Changes").Text & " (" & PasswordHistoryCount & ")"
                RadMenu1.FindItemByText("View & Compare History of Changes").Text = HoverHistoryCountText
                RadMenu1.FindItemByText(HoverHistoryCountText).Value = Div
                RadMenu1.FindItemByText("View Linked Passwords").Value = Div
                RadMenu1.FindItemByText("Delete").Value = Div
                RadMenu1.FindItemByText("Restore").Value = Div

                If TypeOf e.Item Is Telerik.Web.UI.GridDataItem Then

                    ' Show expiration dates as Red if within a month of expiry date or expired.
                    Dim DataItem As Telerik.Web.UI.GridDataItem = DirectCast(e.Item, Telerik.Web.UI.GridDataItem)

                    If Not DataItem("ExpiryDate").Text = "&nbsp;" Then

                        If ConvertDate(DataItem("ExpiryDate").Text, Convert.ToString(Session("UserCultureInfo"))) <= DateAdd("m", 1, Now()) Then
                            DataItem("ExpiryDate").ForeColor = Color.Red
                        End If

                    End If

                End If

                If Not LinkID = "" Then
                    DirectCast(RadMenu1.FindItemByText("View Linked Passwords"), ControlItem).Visible = True
                End If

                ' If the password list is being viewed in a passive node, disable certain menu actions
                If Session("PassiveNode") = True Then

                    DirectCast(RadMenu1.FindItemByText("Delete"), ControlItem).Enabled = False
                    DirectCast(RadMenu1.FindItemByText("Restore"), ControlItem).Enabled = False

                End If

            End If

        Catch ex As Exception

            If ex.Message.Contains("'Date' is not valid") Then

                Response.Redirect("/error/dateerror.aspx")

            Else

                Response.Redirect("/error/customerror.aspx?ErrorCode=" & System.Web.HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & System.Web.HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)

            End If

        End Try

    End Sub

    Protected Sub GridActionsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged

        ' This code is executed every time the selected value is changed
        Dim strSelectedItem As String = GridActionsComboBox.SelectedValue

        Select Case strSelectedItem

            Case "0"
                ' Show ALL rows
                RadGrid1.AllowPaging = False

            Case "Save"
                ' Save the current page size
                strSelectedItem = RadGrid1.PageSize
            Case Else       ' Show X number of rows
                RadGrid1.AllowPaging = True
                RadGrid1.PageSize = strSelectedItem

        End Select

        SaveGridSettings("Passwords_" & Request.QueryString("PasswordListID"), Session("ScreenResolution"), RadGrid1, strSelectedItem)

        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()

        ' Reset the GridActions combo box
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

    End Sub

    Protected Sub RadGrid1_ItemCommand(source As Object, e As Telerik.Web.UI.GridCommandEventArgs) Handles RadGrid1.ItemCommand

        ' When viewing the password itself from the grid, we now open a password window
        If e.CommandName = "ViewPassword" Then

            Dim strHash As String = e.CommandArgument.ToString
            Dim facets() As String = strHash.Split("¿")
            Dim strJavaScript As String

            SaveGridFilterState()
            Dim Url As String = "/passwords/shared/editpassword.aspx?passwordid=" & facets(0) & "&passwordlistid=" & Request.QueryString("PasswordListID") & "&Permission=Recycle"
            strJavaScript = "OpenAddEditPasswordWindow('" & HttpUtility.JavaScriptStringEncode(Url) & "');"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", strJavaScript.ToString, True)

        End If

    End Sub

    Protected Sub AddAuditEvent(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Div As String = hiddenPasswordField.Value.ToString
        Dim facets() As String = Div.Split("¿")
        Dim PasswordTitle As String = facets(0)
        Dim PasswordDescription As String = facets(1)
        Dim PasswordID As String = facets(2)
        Dim Username As String = facets(3)
        Dim db_description As String = ""
        Dim db_notes As String = ""
        Dim strJavaScript As String

        db_description = Web.HttpContext.Current.Session("FirstName") & " " & Web.HttpContext.Current.Session("Surname") & " (" & Web.HttpContext.Current.Session("UserID") & ") copied the password for '" & PasswordTitle & "' (" & Session("PasswordList") & ") to the clipboard. "
        db_notes = "(Title = " & PasswordTitle

        If Not Username = "" Then
            db_notes = db_notes & ", Username = " & Username
        End If

        If Not PasswordDescription = "" Then
            db_notes = db_notes & ", Description = " & PasswordDescription
        End If

        db_description = db_description & db_notes & ")."

        AddAuditing("Password Copied to Clipboard", db_description, Request.QueryString("PasswordListID"), PasswordID)

        ' Add the Javascript methods that will wipe the clipboard clean
        strJavaScript = "top.initiateClipboardClear();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ClearClipboard", strJavaScript.ToString, True)

    End Sub

    Protected Sub AddPasswordViewedEvent(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Div As String = hiddenPasswordField.Value.ToString
        Dim facets() As String = Div.Split("¿")
        Dim PasswordID As String = facets(0)
        Dim PasswordTitle As String = facets(1)
        Dim Description As String = facets(6)
        Dim Username As String = facets(5)
        Dim db_description As String = ""
        Dim db_notes As String = ""

        db_description = Web.HttpContext.Current.Session("FirstName") & " " & Web.HttpContext.Current.Session("Surname") & " (" & Web.HttpContext.Current.Session("UserID") & ") viewed the password for '" & PasswordTitle & "' (" & Session("PasswordList") & "). "
        db_notes = "(Title = " & PasswordTitle

        If Not Username = "" Then
            db_notes = db_notes & ", Username = " & Username
        End If

        If Not Description = "" Then
            db_notes = db_notes & ", Description = " & Description
        End If

        db_description = db_description & db_notes & ")."

        AddAuditing("Password Viewed", db_description, Request.QueryString("PasswordListID"), PasswordID)

    End Sub

    Protected Function GetPasswordStrengthImage(ByVal strPassword As String) As String

        Dim PasswordStrengthRating As Integer = 0
        Dim PasswordStrengthImage As String = ""
        Dim BadPasswordMatchFound As String = ""

        PasswordStrengthRating = getPasswordStrength(strPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))

        Select Case PasswordStrengthRating
            Case 0
                PasswordStrengthImage = "/images/pstrength0_l.png"
            Case 1
                PasswordStrengthImage = "/images/pstrength1_l.png"
            Case 2
                PasswordStrengthImage = "/images/pstrength2_l.png"
            Case 3
                PasswordStrengthImage = "/images/pstrength3_l.png"
            Case 4
                PasswordStrengthImage = "/images/pstrength4_l.png"
        End Select

        If Not Session("BadPasswordStrengthIndicator") = 5 Then

            BadPasswordMatchFound = CheckForBadPasswords(strPassword)

            If Not BadPasswordMatchFound = "" Then

                PasswordStrengthRating = Session("BadPasswordStrengthIndicator")

                Select Case PasswordStrengthRating
                    Case 0
                        PasswordStrengthImage = "/images/pstrength0_l.png"
                    Case 1
                        PasswordStrengthImage = "/images/pstrength1_l.png"
                    Case 2
                        PasswordStrengthImage = "/images/pstrength2_l.png"
                    Case 3
                        PasswordStrengthImage = "/images/pstrength3_l.png"
                    Case 4
                        PasswordStrengthImage = "/images/pstrength4_l.png"
                End Select

            End If

        End If

        Return PasswordStrengthImage

    End Function

    Protected Function GetPasswordStrengthText(ByVal strPassword As String) As String

        Dim PasswordStrengthRating As Integer = 0
        Dim PasswordStrengthText = ""
        Dim BadPasswordMatchFound As String = ""

        PasswordStrengthRating = getPasswordStrength(strPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))

        Select Case PasswordStrengthRating
            Case 0
                PasswordStrengthText = "Very Poor"
            Case 1
                PasswordStrengthText = "Weak"
            Case 2
                PasswordStrengthText = "Average"
            Case 3
                PasswordStrengthText = "Strong"
            Case 4
                PasswordStrengthText = "Excellent"
        End Select

        If Not Session("BadPasswordStrengthIndicator") = 5 Then

            BadPasswordMatchFound = CheckForBadPasswords(strPassword)

            If Not BadPasswordMatchFound = "" Then

                PasswordStrengthText = "<b>Bad Password</b> match against <b>'" & BadPasswordMatchFound & "'</b> as set by your Security Administrators"

            End If

        End If

        Return PasswordStrengthText

    End Function

    Protected Function GetPasswordStrengthText2(ByVal strPassword As String) As String

        Dim PasswordStrengthRating As Integer = 0
        Dim PasswordStrengthText As String = ""
        Dim BadPasswordMatchFound As String = ""

        PasswordStrengthRating = getPasswordStrength(strPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))

        Select Case PasswordStrengthRating
            Case 0
                PasswordStrengthText = "Very Poor"
            Case 1
                PasswordStrengthText = "Weak"
            Case 2
                PasswordStrengthText = "Average"
            Case 3
                PasswordStrengthText = "Strong"
            Case 4
                PasswordStrengthText = "Excellent"
        End Select

        If Not Session("BadPasswordStrengthIndicator") = 5 Then

            BadPasswordMatchFound = CheckForBadPasswords(strPassword)

            If Not BadPasswordMatchFound = "" Then

                Select Case Session("BadPasswordStrengthIndicator")
                    Case 0
                        PasswordStrengthText = "Very Poor"
                    Case 1
                        PasswordStrengthText = "Weak"
                    Case 2
                        PasswordStrengthText = "Average"
                    Case 3
                        PasswordStrengthText = "Strong"
                    Case 4
                        PasswordStrengthText = "Excellent"
                End Select

            End If

        End If

        Return PasswordStrengthText

    End Function

    Protected Function CheckForBadPasswords(ByVal strPassword As String) As String

        Dim BadPasswordMatchFound As String = "False"
        Dim strRedirectURL As String = ""
        Dim BadPasswordMatchFound2 As String = ""

        strPassword = LCase(strPassword)

        Try

            ' Check the password against all BadPasswords loaded from the database.
            For Each dRow2 As DataRow In BadPasswordsDataTable.Rows

                ' Check for equality of the BadPassword
                If strPassword = LCase(dRow2("BadPassword")) Then
                    BadPasswordMatchFound2 = strPassword
                    BadPasswordMatchFound = "True"
                    Exit For
                End If

            Next

            ' Are we using RegEx pattern matching for Bad Passwords - fix for issue 5014
            If Session("UseRegExMatchingBadPasswords") = True AndAlso BadPasswordMatchFound = "False" Then

                For Each dRow2 As DataRow In BadPasswordsDataTable.Rows

                    If strPassword.Contains(LCase(dRow2("BadPassword"))) Then
                        BadPasswordMatchFound2 = LCase(dRow2("BadPassword"))
                        Exit For
                    End If

                Next

            End If

        Catch ex As Exception

            ' Need to throw the redirect link as an exception. Throwing it here stops dozens of responses also being thrown for each record checked against the regular expression in the database
            If ex.Message = "RedirectException" Then
                HttpContext.Current.Response.Redirect(strRedirectURL, True)
            Else
                HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & System.Web.HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & System.Web.HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
            End If

        Finally

            CheckForBadPasswords = BadPasswordMatchFound2

        End Try

    End Function

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Get_RadGrid1_Data()
    End Sub

    Protected Sub Get_RadGrid1_Data()

        ' This Sub bypasses the use of datasources, and databases the databind
        Dim dt As New DataTable
        dt = QueryPasswordsInRecycleBin(New String() {Request.QueryString("PasswordListID"), ""})
        RadGrid1.DataSource = dt

        ' Apply filters if necessary
        Dim col As GridBoundColumn
        col = CType(RadGrid1.Columns.FindByUniqueName("ExpiryDate"), GridBoundColumn)

        ' Next line checks if the UserCultureInfo Session variable has been set, and if so, we'll use the UserCultureInfo for the date format. If though the UserCultureInfo Session variable hasn't been set, ie; it's null,
        ' then we'll just use the CultureInfo that is set for the organisation, or has been defaulted to.
        If Not Convert.ToString(Session("UserCultureInfo")) = "" Then

            Dim us As DateTimeFormatInfo = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
            col.DataFormatString = "{0:" & us.ShortDatePattern & "}"

        Else

            Dim us As DateTimeFormatInfo = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
            col.DataFormatString = "{0:" & us.ShortDatePattern & "}"

        End If

        ' Check if we need to show the filters immediately. Presenting the filters is done in the RadGrid1_DataBound() sub routine
        If Session("Passwords_ShowFilters") = "True" Then

            LoadGridFilterState()

        Else

            If Not Session("RadFilter_SearchTerm") = "" Then

                ' If we need to keep the Title display consistent with the Browser Title and Browser History, then we wouldn't do this
                ' However, by keeping this in, it allows us to carry forwards an active search, which I think is a good thing. 
                RadComboBox1.Text = Session("RadFilter_SearchTerm")
                ApplySearchFilter()

            End If

        End If

    End Sub

    Protected Function MaskPassword(ByVal strPassword As String) As String

        Dim intCount As Integer
        Dim intPassLength As Integer = strPassword.Length
        Dim strResult As String
        intCount = 0
        strResult = "*"

        If (Session("PasswordMaskingLength") = 0) Then

            For intCount = 0 To intPassLength - 2
                strResult = strResult & "*"
            Next

        Else

            For intCount = 0 To Session("PasswordMaskingLength") - 2
                strResult = strResult & "*"
            Next

        End If

        MaskPassword = strResult

    End Function

    ' This code disables some filters in the filter menu.
    Private Sub RadGrid1_Init(sender As Object, e As System.EventArgs) Handles RadGrid1.Init

        Dim ctxMenu As GridFilterMenu
        ctxMenu = RadGrid1.FilterMenu

        Dim i As Integer = 0

        While i < ctxMenu.Items.Count

            If _
                ctxMenu.Items(i).Text = "NoFilter" Or
                ctxMenu.Items(i).Text = "Contains" Or
                ctxMenu.Items(i).Text = "DoesNotContain" Or
                ctxMenu.Items(i).Text = "StartsWith" Or
                ctxMenu.Items(i).Text = "EndsWith" Or
                ctxMenu.Items(i).Text = "EqualTo" Or
                ctxMenu.Items(i).Text = "NotEqualTo" Or
                ctxMenu.Items(i).Text = "GreaterThan" Or
                ctxMenu.Items(i).Text = "LessThan" Or
                ctxMenu.Items(i).Text = "GreaterThanOrEqualTo" Or
                ctxMenu.Items(i).Text = "LessThanOrEqualTo" Then

                i += 1

            Else

                ctxMenu.Items.RemoveAt(i)

            End If

        End While

    End Sub

    Protected Sub RadGrid1_DataBound(sender As Object, e As EventArgs) Handles RadGrid1.DataBound

        If Session("GridFilter_Passwords") <> "" And Session("Passwords_ShowFilters") = "True" Then
            PopulateFilterBoxes()
        End If

    End Sub

    Private Sub SaveGridFilterState()
        Session("GridFilter_Passwords") = RadGrid1.MasterTableView.FilterExpression
        Session("RadFilter_SearchTerm") = RadComboBox1.Text
    End Sub

    Private Sub LoadGridFilterState()
        If Session("GridFilter_Passwords") <> "" And Session("Passwords_ShowFilters") = "True" Then
            RadGrid1.MasterTableView.FilterExpression = Session("GridFilter_Passwords") '<-this is where grid filtering is saved if the Save Grid Layout is selected
            RadComboBox1.Text = Session("RadFilter_SearchTerm")
        End If
    End Sub

    Private Sub PopulateFilterBoxes()

        With RadGrid1.MasterTableView
            Dim dataItem As GridFilteringItem = TryCast((.GetItems(GridItemType.FilteringItem)(0)), GridFilteringItem)
            Dim filter As String = Session("GridFilter_Passwords")
            Dim filterExpressions As String() = filter.Split(New String() {" AND "}, StringSplitOptions.RemoveEmptyEntries)

            For Each filterExpression As String In filterExpressions

                Dim actualExpression As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(filterExpression, "\[(.+)\] .* \'\%(.+)\%'")
                Dim key As String = actualExpression.Groups(1).Value
                Dim value As String = actualExpression.Groups(2).Value
                Dim column As GridTemplateColumn = Nothing

                For Each col As GridColumn In RadGrid1.Columns
                    If TypeOf col Is GridTemplateColumn Then
                        Dim boundCol As GridTemplateColumn = CType(col, GridTemplateColumn)
                        If key.Equals(boundCol.DataField) Then
                            column = boundCol
                            Exit For
                        End If
                    End If
                Next

                If column Is Nothing Then Continue For

                Dim cell As TableCell = dataItem(column.UniqueName)
                Dim control As TextBox = CType(cell.Controls(0), TextBox)
                control.Text = value
            Next

        End With

        Session("GridFilter_Passwords") = ""

    End Sub

    Protected Sub RadComboBox1_TextChanged(sender As Object, e As System.EventArgs) Handles RadComboBox1.TextChanged

        ApplySearchFilter()
        Session("RadFilter_SearchTerm") = RadComboBox1.Text
        RadGrid1.Rebind()

    End Sub

    Protected Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles SearchButton.Click

        ApplySearchFilter()
        Session("RadFilter_SearchTerm") = RadComboBox1.Text
        RadGrid1.Rebind()

    End Sub

    Protected Sub RadAjaxManager1_AjaxRequest(ByVal sender As Object, ByVal e As Telerik.Web.UI.AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest

        ' Fix for Issue 4716, Clear out the OrderBy criteria on the grid 
        RadGrid1.MasterTableView.SortExpressions.Clear()
        RadGrid1.MasterTableView.GroupByExpressions.Clear()

        RadGrid1.Rebind()

    End Sub

    Protected Sub ReturnPasswordsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnPasswordsButton.Click
        Response.Redirect("viewpasswords.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
    End Sub

    Protected Sub EmptyRecycleBinButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmptyRecycleBinButton.Click

        Dim dt As New DataTable

        dt = QueryPasswordsInRecycleBin(New String() {Request.QueryString("PasswordListID"), ""})

        For Each dRow As DataRow In dt.Rows

            If Session("SyncLinkedPasswordDeleteStatus") = True And Not dRow("LinkID").ToString = "" Then

                ' We need to first check if we need to delete all linked copies of the password. If yes, we need to get the Password lists of all linked passwords, and call the DeletePassword sub
                Dim _Username As String = ""
                Dim _Description As String = ""
                Dim _PasswordListId As Integer = 0
                Dim strSQL As String = ""

                Dim objConn2 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                Dim objCmd2 As New OleDbCommand(strSQL, objConn2)

                objConn2.Open()

                strSQL = "SELECT Passwords.PasswordID, Passwords.Title, Passwords.Username, Passwords.Description, PasswordLists.PasswordList, Passwords.PasswordListID "
                strSQL = strSQL & "FROM [Passwords] "
                strSQL = strSQL & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                strSQL = strSQL & "WHERE (Passwords.LinkID = ?)"
                objCmd2 = New OleDbCommand(strSQL, objConn2)

                objCmd2.Parameters.AddWithValue("LinkID", dRow("LinkID"))
                Dim objRS2 As OleDbDataReader = objCmd2.ExecuteReader

                If objRS2.HasRows Then

                    Do While objRS2.Read()

                        DeletePassword(objRS2("PasswordID"), objRS2("Title"), objRS2("PasswordList"), objRS2("PasswordListID"), dRow("LinkID").ToString, objRS2("Username").ToString, objRS2("Description").ToString)

                        ' Delete any password audit records associated with the password
                        DeleteAuditRecordsForPassword(objRS2("PasswordID"))

                    Loop

                End If

                objRS2.Dispose()
                objCmd2.Dispose()
                objConn2.Dispose()

            Else

                DeletePassword(dRow("PasswordID"), dRow("Title"), Session("PasswordList"), Request.QueryString("PasswordListID"), dRow("LinkID").ToString, dRow("Username").ToString, dRow("Description").ToString)

                ' Delete any password audit records associated with the password
                DeleteAuditRecordsForPassword(dRow("PasswordID"))

            End If

        Next

        dt = Nothing

        RadGrid1.Rebind()

    End Sub

    Protected Sub GetValueButton_Click(sender As Object, e As System.EventArgs) Handles GetValueButton.Click

        ' Query the database to get the password based on the ID passed in the querystring of the page.
        Dim strSQL As String = ""
        Dim strReturnValue As String = ""
        Dim dt As New DataTable
        dt = QueryPassword(New String() {Request.QueryString("PasswordListID"), PasswordID.Text})

        If dt.Rows.Count = 0 Then
            ' No rows found, this indicates the user doesn't have access to the Password List, or possibly that the record has been deleted from the database
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each dRow As DataRow In dt.Rows
                strReturnValue = dRow("Password").ToString
            Next
        End If

        TheValue.Text = strReturnValue
        dt = Nothing

        strSQL = "showHidePassword();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "showHidePassword", strSQL.ToString, True)

    End Sub

#End Region

End Class
