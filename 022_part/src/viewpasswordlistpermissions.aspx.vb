Imports Telerik.Web.UI

''' <summary>
''' The permissions granted on a Password List (PasswordListsACL), opened from the list's "List
''' Administrator Actions" and where addpermissions.aspx returns after granting list access: more
''' are added through addpermissions.aspx with the PasswordListID, and one is removed here.
''' </summary>
Partial Public Class passwords_shared_viewpasswordlistpermissions
    Inherits System.Web.UI.Page

    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ReturnPasswordsButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents AddButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
        End If

        ' As on addpermissions.aspx, on every request: only the list's administrators see and change its permissions.
        Dim access As DataTable = cs_lib.QueryPasswordListAccess(New String() {Request.QueryString("PasswordListID")})
        If Session("NavigatedFromAdministration") <> "True" Then
            If access.Rows.Count = 0 Then
                Response.Redirect("/error/recordnotfound.aspx")
            ElseIf access.Rows(0)("Permissions") <> "A" Then
                Response.Redirect("/error/insufficientpermissions.aspx")
            End If
        End If

        If Not Page.IsPostBack Then
            Session("PasswordList") = cs_lib.ReturnPasswordListName(Request.QueryString("PasswordListID"))

            ' The message addpermissions.aspx leaves for grants that already existed.
            If Session("AccessExistsAlert") <> "" Then
                PopUpMessage.InnerHtml = Session("AccessExistsAlert")
                Session("AccessExistsAlert") = ""
            End If
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = cs_lib.QueryPasswordListsACL(Request.QueryString("PasswordListID"))
    End Sub

    Protected Sub RadGrid1_DeleteCommand(ByVal source As Object, ByVal e As GridCommandEventArgs) Handles RadGrid1.DeleteCommand
        Dim item As GridDataItem = CType(e.Item, GridDataItem)
        Dim member As String = If(item.GetDataKeyValue("MemberType") = "User Account", item.GetDataKeyValue("UserID").ToString, item.GetDataKeyValue("SecurityGroupID").ToString)
        Dim previous As New DataTable

        If Session("Delta Permissions Report") = True Then
            previous = cs_lib.QueryPasswordListsACL(Request.QueryString("PasswordListID"))
        End If

        ' As bulkpermissions.aspx does on each revoke: the access goes, and a password reset is recommended.
        cs_lib.RemoveListAccess(item.GetDataKeyValue("PasswordListACLID").ToString, item.GetDataKeyValue("MemberType"), member, Request.QueryString("PasswordListID"), Session("PasswordList"), item.GetDataKeyValue("SecurityGroupName").ToString, item.GetDataKeyValue("Permissions"))
        cs_lib.RecommendPasswordReset(Request.QueryString("PasswordListID"), "", Session("PasswordList"), "")

        If Session("Delta Permissions Report") = True Then
            cs_lib.GenerateDeltaPermissionsReport(Request.QueryString("PasswordListID"), "", Session("PasswordList"), "", previous, False)
        End If

        RadGrid1.Rebind()
    End Sub

    Protected Sub AddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Response.Redirect("addpermissions.aspx?PasswordListID=" & Request.QueryString("PasswordListID"))
    End Sub

    Protected Sub ReturnPasswordsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnPasswordsButton.Click
        Response.Redirect("viewpasswords.aspx?PasswordListID=" & Request.QueryString("PasswordListID"))
    End Sub

End Class
