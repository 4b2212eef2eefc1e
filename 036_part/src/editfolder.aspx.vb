Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Web.UI

Partial Class passwords_shared_editfolder
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Picks the folder query from the NavigatedFromAdministration session flag, fills the edit
    ''' controls from the result, and stores the loaded folder name in Session("PasswordList") so
    ''' that SaveButton_Click can tell whether the name was changed.
    ''' </summary>
    Public Sub PopulateFields()

        Dim l_DataRow_current As DataRow
        Dim l_string_ErrorText As String = ""

        Dim l_datatable_passwords As New DataTable
        Dim SQLValues() As String

        ' Both branches pass the same one-element array holding the query-string PasswordListID;
        ' only the query that is run differs.
        If Session("NavigatedFromAdministration") = "True" Then
            ReDim SQLValues(0)
            SQLValues(0) = Request.QueryString("PasswordListID")
            l_datatable_passwords = cs_lib.QueryPasswordFolders_Admin(SQLValues)
        Else
            ReDim SQLValues(0)
            SQLValues(0) = Request.QueryString("PasswordListID")
            l_datatable_passwords = cs_lib.QueryPasswordLists(SQLValues)
        End If

        If l_datatable_passwords.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=PopulateFields")
        Else
            ' If more than one row comes back, each row overwrites the controls, so the last row's
            ' values are the ones shown.
            For Each l_DataRow_current In l_datatable_passwords.Rows
                Session("PasswordList") = l_DataRow_current.Item("PasswordList").ToString
                Folder.Text = l_DataRow_current.Item("PasswordList").ToString
                Description.Text = l_DataRow_current.Item("Description").ToString
                PreventDragDrop.Checked = l_DataRow_current.Item("PreventDragDrop")
                ManualFolderPermissions.Checked = l_DataRow_current.Item("ManualFolderPermissions")
            Next
        End If

        l_datatable_passwords.Dispose()

    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        cs_lib.UpdateFolder(Request.QueryString("PasswordListID"), Folder.Text, Description.Text, PreventDragDrop.Checked, ManualFolderPermissions.Checked)

        ' The tree path is rebuilt only when the saved name differs from the name stored at load.
        ' For example, loading "Finance" and saving "Fin" calls UpdateTreePath, while saving
        ' "Finance" again skips it.
        If Session("PasswordList") <> Folder.Text Then
            cs_lib.UpdateTreePath(Request.QueryString("PasswordListID"))
        End If

        ' Registers a startup script so that the client-side FolderSaved function runs when the
        ' page comes back from the postback.
        Dim script As String = "FolderSaved();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", script.ToString(), True)

    End Sub

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Page_Load runs before click handlers, so loading only on the first request keeps
        ' PopulateFields from overwriting the user's edits before SaveButton_Click reads them.
        If Not Page.IsPostBack Then

            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            Call PopulateFields()

            If Session("NavigatedFromAdministration") = "True" Then
                CancelButton.Text = "Return to Password Folders"
                CloneFolderSpan.Visible = False
            Else
                CancelButton.Text = "Return to Password Folder"
            End If

            ' When the PassiveNode session flag is set, Save and Delete are disabled on the
            ' server, and "return false;" also blocks the click in the browser.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.Attributes("OnClick") = "return false;"
                SaveButton.CssClass = "LinkButton_Disabled"

                DeleteButton.Enabled = False
                DeleteButton.Attributes("OnClick") = "return false;"
                DeleteButton.CssClass = "LinkButton_Disabled"

            End If

        End If
    End Sub

    Protected Sub DeleteButton_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click

        ' Deletes the folder identified by the same query-string PasswordListID used to load the
        ' page.
        cs_lib.DeleteFolder(Request.QueryString("PasswordListID"))

    End Sub

    Protected Sub ViewPermissionsButton_Click(sender As Object, e As EventArgs) Handles ViewPermissionsButton.Click
        Response.Redirect("/passwords/shared/viewfolderpermissions.aspx?PasswordListID=" & Request.QueryString("PasswordListID"))
    End Sub

    Protected Sub CloneButton_Click(sender As Object, e As EventArgs) Handles CloneButton.Click
        Response.Redirect("clonefolder.aspx?PasswordListID=" & Request.QueryString("PasswordListID"))
    End Sub

End Class
