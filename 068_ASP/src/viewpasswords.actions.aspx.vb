Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Data.OleDb
Imports System.Configuration

Partial Class passwords_Shared_viewpasswords
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Loads one strength policy into nine session keys that other code reads later. With several
    ''' rows the last row wins, and with none the request ends on record-not-found.
    ''' </summary>
    Public Sub QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyID As Integer)

        Dim PasswordStrengthPolicy As String = ""
        Dim dtPasswordStrengthPolicy As New DataTable
        Dim drPasswordStrengthPolicy As DataRow
        ' A one-element array is used as the query argument. Assigning the Integer ID to it
        ' converts the ID to its string form.
        Dim sfields(0) As String

        'Grab the data table to work with 
        sfields(0) = PasswordStrengthPolicyID

        dtPasswordStrengthPolicy = cs_lib.QueryPasswordStrengthPolicy(sfields)

        If dtPasswordStrengthPolicy.Rows.Count = 0 Then

            Response.Redirect("/error/recordnotfound.aspx")

        Else

            ' Each row overwrites the same session keys, so only the last row's values remain.
            For Each drPasswordStrengthPolicy In dtPasswordStrengthPolicy.Rows

                Session("MinimumLowerCaseCharacters") = drPasswordStrengthPolicy("MinimumLowerCaseCharacters")
                Session("MinimumUpperCaseCharacters") = drPasswordStrengthPolicy("MinimumUpperCaseCharacters")
                Session("MinimumNumericCharacters") = drPasswordStrengthPolicy("MinimumNumericCharacters")
                Session("MinimumSymbolCharacters") = drPasswordStrengthPolicy("MinimumSymbolCharacters")
                Session("PreferredPasswordLength") = drPasswordStrengthPolicy("PreferredPasswordLength")
                Session("RequiresUpperAndLowerCase") = drPasswordStrengthPolicy("RequiresUpperAndLowerCase")
                Session("CalculationWeightings") = drPasswordStrengthPolicy("CalculationWeightings")
                Session("PasswordStrengthCompliance") = drPasswordStrengthPolicy("PasswordStrengthCompliance")
                Session("ComplianceMandatory") = drPasswordStrengthPolicy("ComplianceMandatory")

            Next

        End If

        ' Disposes the table returned by the query, whether or not rows were found.
        dtPasswordStrengthPolicy.Dispose()

    End Sub

    Protected Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click

        ' The export right is inferred from whether the Export item of the list-admin combo is
        ' visible. It is concatenated into the URL as "True" or "False".
        Dim AllowExport As Boolean = CType(ListAdminActionsComboBox.FindItemByValue("Export"), RadComboBoxItem).Visible

        ' Saves the grid filter first, so returning from the add window does not lose the current
        ' search.
        SaveGridFilterState()

        Dim jsCode As String
        Dim url As String = "/passwords/shared/addpassword.aspx?passwordlistid=" & Request.QueryString("PasswordListID") & "&AllowExport=" & AllowExport

        ' JavaScriptStringEncode escapes quotes and backslashes, so the URL fits inside the
        ' single-quoted script literal.
        jsCode = "OpenAddEditPasswordWindow('" & HttpUtility.JavaScriptStringEncode(url) & "');"

        ' RegisterStartupScript through ScriptManager runs the script after full and partial
        ' postbacks alike. The key "OpenWindow" keeps it to one registration per response.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", jsCode.ToString(), True)

    End Sub

    ''' <summary>
    ''' Same steps as AddButton_Click, but for the second toolbar, whose list-admin combo supplies
    ''' the export flag.
    ''' </summary>
    Protected Sub AddButton2_Click(sender As Object, e As EventArgs) Handles AddButton2.Click

        Dim AllowExport As Boolean = CType(ListAdminActionsComboBox2.FindItemByValue("Export"), RadComboBoxItem).Visible

        SaveGridFilterState()

        Dim jsCode As String
        Dim url As String = "/passwords/shared/addpassword.aspx?passwordlistid=" & Request.QueryString("PasswordListID") & "&AllowExport=" & AllowExport

        jsCode = "OpenAddEditPasswordWindow('" & HttpUtility.JavaScriptStringEncode(url) & "');"

        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", jsCode.ToString(), True)

    End Sub

    ''' <summary>
    ''' The selected value picks the action. "0" turns paging off so all rows show. "Save" keeps the
    ''' current size and only stores the layout. Any number becomes the page size; for example, "50"
    ''' turns paging on with 50 rows.
    ''' </summary>
    Protected Sub GridActionsComboBox_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged

        Dim PageSize As String = GridActionsComboBox.SelectedValue

        If PageSize = "0" Then

            RadGrid1.AllowPaging = False

        Else

            If PageSize <> "Save" Then
                RadGrid1.AllowPaging = True
                ' The string is converted implicitly to the Integer PageSize, so a non-numeric
                ' value other than "Save" would throw here.
                RadGrid1.PageSize = PageSize
            Else
                ' For "Save", PageSize is filled with the grid's current size, so SaveGridSettings
                ' stores a real number rather than "Save".
                PageSize = RadGrid1.PageSize
            End If

        End If

        ' Settings are stored per list and per screen resolution under the key "Passwords_" plus
        ' the list ID; for example, list 12 uses "Passwords_12".
        cs_gridsettings_lib.SaveGridSettings("Passwords_" & Request.QueryString("PasswordListID"), Session("ScreenResolution"), RadGrid1, PageSize)

        ' Goes back to page 0, because the old page index may lie beyond the page count under the
        ' new size.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()

        ' Resetting the combo to its prompt lets the same action be picked again, since
        ' SelectedIndexChanged fires only when the selection changes.
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

        ' Only an actual size choice, "0" included, updates the record count. "Save" leaves the
        ' user's screen options as they were.
        If Not PageSize = "Save" Then

            PasswordsRecords.Text = PageSize
            Session("Passwords_Records") = PasswordsRecords.Text

            ' UpdateScreenOptions takes every option, so the other values are passed back
            ' unchanged from the session.
            cs_lib.UpdateScreenOptions(CType(Session("Passwords_Records"), Integer), CType(Session("Passwords_ShowHeader"), Boolean), CType(Session("Passwords_ShowFooter"), Boolean), CType(Session("Passwords_ShowFilters"), Boolean), CType(Session("RecentActivity_Records"), Integer), CType(Session("RecentActivity_ShowHeader"), Boolean), CType(Session("RecentActivity_ShowFooter"), Boolean), CType(Session("RecentActivity_Visible"), Boolean), CType(Session("Charts_Visible"), Boolean), CType(Session("Charts_Width"), Integer), CType(Session("Charts_Height"), Integer), CType(Session("PagerStyle"), Integer))

        End If

    End Sub

    ''' <summary>
    ''' Same as GridActionsComboBox_SelectedIndexChanged, for the second toolbar's combo. Both
    ''' change RadGrid1 and the Passwords_Records option.
    ''' </summary>
    Protected Sub GridActionsComboBox2_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox2.SelectedIndexChanged

        Dim PageSize As String = GridActionsComboBox2.SelectedValue

        If PageSize = "0" Then

            RadGrid1.AllowPaging = False

        Else

            If PageSize <> "Save" Then
                RadGrid1.AllowPaging = True
                RadGrid1.PageSize = PageSize
            Else
                PageSize = RadGrid1.PageSize
            End If

        End If

        cs_gridsettings_lib.SaveGridSettings("Passwords_" & Request.QueryString("PasswordListID"), Session("ScreenResolution"), RadGrid1, PageSize)

        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()

        GridActionsComboBox2.SelectedValue = "Grid Layout Actions..."

        If Not PageSize = "Save" Then

            PasswordsRecords.Text = PageSize
            Session("Passwords_Records") = PasswordsRecords.Text

            cs_lib.UpdateScreenOptions(CType(Session("Passwords_Records"), Integer), CType(Session("Passwords_ShowHeader"), Boolean), CType(Session("Passwords_ShowFooter"), Boolean), CType(Session("Passwords_ShowFilters"), Boolean), CType(Session("RecentActivity_Records"), Integer), CType(Session("RecentActivity_ShowHeader"), Boolean), CType(Session("RecentActivity_ShowFooter"), Boolean), CType(Session("RecentActivity_Visible"), Boolean), CType(Session("Charts_Visible"), Boolean), CType(Session("Charts_Width"), Integer), CType(Session("Charts_Height"), Integer), CType(Session("PagerStyle"), Integer))

        End If

    End Sub

    ''' <summary>
    ''' Same steps for the Recent Activity grid (RadGrid2). Its settings key is "RecentActivity" for
    ''' every list, and the record count goes to RecentActivity_Records.
    ''' </summary>
    Protected Sub GridActionsComboBox3_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox3.SelectedIndexChanged

        Dim PageSize As String = GridActionsComboBox3.SelectedValue

        If PageSize = "0" Then

            RadGrid2.AllowPaging = False

        Else

            If PageSize <> "Save" Then
                RadGrid2.AllowPaging = True
                RadGrid2.PageSize = PageSize
            Else
                PageSize = RadGrid2.PageSize
            End If

        End If

        ' Passes the grid's PageSize property rather than the selected string. For "0" that is the
        ' size left from before paging was turned off.
        cs_gridsettings_lib.SaveGridSettings("RecentActivity", Session("ScreenResolution"), RadGrid2, RadGrid2.PageSize)

        RadGrid2.CurrentPageIndex = 0
        RadGrid2.Rebind()

        GridActionsComboBox3.SelectedValue = "Grid Layout Actions..."

        If Not PageSize = "Save" Then

            RecentActivityRecords.Text = PageSize
            Session("RecentActivity_Records") = RecentActivityRecords.Text

            cs_lib.UpdateScreenOptions(CType(Session("Passwords_Records"), Integer), CType(Session("Passwords_ShowHeader"), Boolean), CType(Session("Passwords_ShowFooter"), Boolean), CType(Session("Passwords_ShowFilters"), Boolean), CType(Session("RecentActivity_Records"), Integer), CType(Session("RecentActivity_ShowHeader"), Boolean), CType(Session("RecentActivity_ShowFooter"), Boolean), CType(Session("RecentActivity_Visible"), Boolean), CType(Session("Charts_Visible"), Boolean), CType(Session("Charts_Width"), Integer), CType(Session("Charts_Height"), Integer), CType(Session("PagerStyle"), Integer))

        End If

    End Sub

    ''' <summary>
    ''' The menu value is "¿"-separated. Index 0 is the PasswordID, 1 the title, 2 the list name, 3
    ''' the list ID, 5 the LinkID and 6 the permission. Index 4 goes to ToggleFavoriteStatus, and 7
    ''' and 8 go to the unlinked delete.
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(sender As Object, e As RadMenuEventArgs)

        Dim idelimiter() As Char = {"¿"c}
        Dim values As String() = e.Item.Value.ToString().Split(idelimiter)

        ' Set from index 1 for every menu item, before any branch runs.
        Session("Description") = values(1)

        ' Contains is used, so any item whose text includes the phrase matches. The redirect ends
        ' the request, so the later checks are not reached.
        If e.Item.Text.Contains("View Individual Password Permissions") Then

            Session("Title") = values(1)
            Response.Redirect("viewpasswordpermissions.aspx?passwordlistid=" & values(3) & "&passwordid=" & values(0))

        End If

        ' The Permission value travels to passworddocuments.aspx, where "V" disables adding and
        ' deleting documents.
        If e.Item.Text.Contains("View Documents") Then

            Response.Redirect("/passwords/documents/passworddocuments.aspx?passwordlistid=" & values(3) & "&passwordid=" & values(0) & "&title=" & HttpUtility.UrlEncode(values(1)) & "&PasswordList=" & HttpUtility.UrlEncode(values(2)) & "&LinkID=" & HttpUtility.UrlEncode(values(5)) & "&Permission=" & values(6))

        End If

        ' Unlike the two checks above, these cases need the item text to match exactly.
        Select Case e.Item.Text

            Case "Delete"

                'This will allow you to either delete just the selected record, or if your using the Synchronize Linked Passwords feature, delete all the linked records under one action
                If Session("SyncLinkedPasswordDeleteStatus") = True And Not values(5).ToString = "" Then

                    Dim sl_DeletedTitle As String = ""
                    Dim sl_PasswordListName As String = ""

                    Dim currentCounter As Integer = 0

                    ' The OleDb SQL Server provider name is prefixed to the configured connection
                    ' string.
                    Dim connection As New System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    ' Creates a command before the Try block, so Finally always has one to
                    ' dispose. It is replaced once the SQL text is built.
                    Dim sl_command As New System.Data.OleDb.OleDbCommand(sl_PasswordListName, connection)

                    Dim sl_reader As System.Data.OleDb.OleDbDataReader = Nothing

                    Try
                        connection.Open()

                        'next the passwordlist of which password belongs 
                        sl_PasswordListName = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID, Passwords.Username, Passwords.Description "
                        sl_PasswordListName = sl_PasswordListName & "FROM [Passwords] "
                        sl_PasswordListName = sl_PasswordListName & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                        ' OleDb binds "?" placeholders by position, so the name "LinkID" given
                        ' below is not used for matching.
                        sl_PasswordListName = sl_PasswordListName & "WHERE (Passwords.LinkID = ?)"

                        sl_command = New System.Data.OleDb.OleDbCommand(sl_PasswordListName, connection)

                        sl_command.Parameters.AddWithValue("LinkID", values(5).ToString)

                        ' Every password sharing the LinkID, in any list, is returned. Each one
                        ' goes to the recycle bin in the loop below, the clicked record included.
                        sl_reader = sl_command.ExecuteReader()

                        If sl_reader.HasRows Then

                            While sl_reader.Read

                                cs_lib.MovePasswordRecycleBin(CType(sl_reader("PasswordID"), Integer), CType(sl_reader("Title"), String), CType(sl_reader("PasswordList"), String), CType(sl_reader("PasswordListID"), Integer), CType(sl_reader("Username"), String), CType(sl_reader("Description"), String))

                            End While

                        End If

                    Finally
                        ' Reader, command and connection are released in Finally, so they are also
                        ' released when a recycle-bin call throws.
                        If sl_reader IsNot Nothing Then sl_reader.Dispose()
                        sl_command.Dispose()
                        connection.Dispose()
                    End Try

                    'If linked passwords are not supported, just delete the individual password
                Else
                    ' Without linking only the clicked record moves. The list name comes from the
                    ' session and the list ID from the query string.
                    cs_lib.MovePasswordRecycleBin(values(0), values(1), Session("PasswordList"), Request.QueryString("PasswordListID"), values(7), values(8))

                End If

                'remove or reduce record from the deleted tab
                QueryDeletedPasswordsCount()

                ' Rebinds after QueryDeletedPasswordsCount, so the grid no longer lists the moved
                ' record.
                RadGrid1.Rebind()

                ' Raises a postback on both toolbar panels with the argument "ForcedPostBack", so
                ' their handlers can refresh after the delete.
                ActionsToolbarPanel.RaisePostBackEvent("ForcedPostBack")
                ActionsToolbarPanel2.RaisePostBackEvent("ForcedPostBack")

                ' Recent activity is only reloaded when it is visible. The current time is passed
                ' as the postback argument.
                If Session("RecentActivity_Visible") = True Then
                    RadGrid2.Rebind()
                    RecentActivityPanel.RaisePostBackEvent(DateTime.Now.ToString())
                End If

            Case "Toggle Favorite Status"

                ' Index 4 is passed as the second argument to the toggle.
                cs_lib.ToggleFavoriteStatus(values(0), values(4))
                RadGrid1.Rebind()

            Case "Unlink Password"

                ' The LinkID at index 5 names the link that this password leaves.
                cs_lib.UnlinkPassword(values(0), values(5))
                RadGrid1.Rebind()

            Case "Filter Recent Activity on this Record"

                ClearFilterButton.Visible = True

                ' The filter text is the PasswordID, so Get_RadGrid2_Data reloads recent activity
                ' for this record only.
                PasswordAuditingFilter.Text = values(0)

                Get_RadGrid2_Data()
                RadGrid2.Rebind()

            Case "Expire Password Now"

                ' A non-empty LinkID expires every linked password, each within its own list.
                ' Otherwise only the clicked record is expired.
                If values(5).ToString <> "" Then

                    Dim sl_DeletedTitle As String = ""

                    Dim sl_PasswordListName As String = ""

                    Dim connection As New System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim sl_command As New System.Data.OleDb.OleDbCommand(sl_PasswordListName, connection)

                    Dim sl_reader As System.Data.OleDb.OleDbDataReader

                    connection.Open()

                    'next the passwordlist of which password belongs 
                    sl_PasswordListName = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID, Passwords.Username, Passwords.Description "
                    sl_PasswordListName = sl_PasswordListName & "FROM [Passwords] "
                    sl_PasswordListName = sl_PasswordListName & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    sl_PasswordListName = sl_PasswordListName & "WHERE (Passwords.LinkID = ?)"

                    sl_command = New System.Data.OleDb.OleDbCommand(sl_PasswordListName, connection)

                    sl_command.Parameters.AddWithValue("LinkID", values(5).ToString)

                    sl_reader = sl_command.ExecuteReader()

                    If sl_reader.HasRows Then

                        While sl_reader.Read

                            ' Each linked row supplies its own PasswordID and PasswordListID, so
                            ' passwords linked into other lists expire too.
                            cs_lib.ExpirePasswordNow(CType(sl_reader("PasswordID"), Integer), CType(sl_reader("PasswordListID"), Integer))

                        End While

                    End If

                    sl_reader.Dispose()
                    sl_command.Dispose()
                    connection.Dispose()

                    ' Reloading recent activity lets the expiry events appear in it.
                    Get_RadGrid2_Data()
                    RadGrid2.Rebind()

                Else
                    cs_lib.ExpirePasswordNow(values(0), Request.QueryString("PasswordListID"))

                    Get_RadGrid2_Data()
                    RadGrid2.Rebind()

                End If

                ' The password grid is rebound in both branches, so the new expiry state shows.
                RadGrid1.Rebind()

        End Select

    End Sub

End Class
