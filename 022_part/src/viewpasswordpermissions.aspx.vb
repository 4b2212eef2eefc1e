Imports Telerik.Web.UI

''' <summary>
''' The permissions granted on one password (PasswordsACL), opened from the password grids' "View
''' Individual Password Permissions" and where addpermissions.aspx returns after granting password
''' access: more are added through addpermissions.aspx with the PasswordID, and one is removed here.
''' </summary>
Partial Public Class passwords_shared_viewpasswordpermissions
    Inherits System.Web.UI.Page

    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ReturnPasswordsButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents AddButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid

    ''' <summary>
    ''' The session check runs only on the first GET. The password and permission checks below run
    ''' on every request, so a delete postback is checked again.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
        End If

        ' As on addpermissions.aspx, on every request: the password must be one the user reaches, and
        ' only the list's administrators see and change its permissions.
        Dim password As DataTable = cs_lib.QueryPassword(Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        ' Only the first access row's Permissions is tested, and only "A" passes.
        Dim access As DataTable = cs_lib.QueryPasswordListAccess(New String() {Request.QueryString("PasswordListID")})
        ' A missing password always goes to recordnotfound. The NavigatedFromAdministration flag
        ' skips only the permissions test.
        If password.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        ElseIf Session("NavigatedFromAdministration") <> "True" And (access.Rows.Count = 0 OrElse access.Rows(0)("Permissions") <> "A") Then
            Response.Redirect("/error/insufficientpermissions.aspx")
        End If

        ' Response.Redirect ends the response, so Rows(0) is reached only when a password row
        ' exists.
        If Not Page.IsPostBack Then
            ' Title and PasswordList are kept in session from the first load. The delete handler
            ' and AddButton_Click read them on later postbacks instead of querying again.
            Session("Title") = password.Rows(0)("Title").ToString
            Session("PasswordList") = password.Rows(0)("PasswordList").ToString

            ' The message addpermissions.aspx leaves for grants that already existed.
            If Session("AccessExistsAlert") <> "" Then
                PopUpMessage.InnerHtml = Session("AccessExistsAlert")
                ' Clearing the alert after copying it means the message shows only once.
                Session("AccessExistsAlert") = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' The grid raises this on its first bind and after each Rebind. It reads the PasswordsACL rows
    ''' of the query string's PasswordID.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = cs_lib.QueryPasswordsACL(New String() {Request.QueryString("PasswordID")})
    End Sub

    Protected Sub RadGrid1_DeleteCommand(ByVal source As Object, ByVal e As GridCommandEventArgs) Handles RadGrid1.DeleteCommand
        Dim item As GridDataItem = CType(e.Item, GridDataItem)
        Dim previous As New DataTable

        ' The snapshot has to be taken before RemovePasswordAccess, so the report can compare the
        ' rows from before and after the removal.
        If Session("Delta Permissions Report") = True Then
            previous = cs_lib.QueryPasswordsACL(New String() {Request.QueryString("PasswordID")})
        End If

        ' UserID and SecurityGroupID are both passed from the row's data keys, whichever
        ' MemberType the row has.
        cs_lib.RemovePasswordAccess(item.GetDataKeyValue("PasswordsACLID").ToString, Request.QueryString("PasswordID"), Session("Title"), Request.QueryString("PasswordListID"), Session("PasswordList"), item.GetDataKeyValue("UserID").ToString, item.GetDataKeyValue("SecurityGroupID").ToString)

        If Session("Delta Permissions Report") = True Then
            cs_lib.GenerateDeltaPermissionsReport(Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"), Session("PasswordList"), Session("Title"), previous, False)
        End If

        ' Rebind raises NeedDataSource again, so the removed row drops out of the grid.
        RadGrid1.Rebind()
    End Sub

    ' A row's "Time Based Access": edittbapassword.aspx with the member and access it changes.
    Protected Function TimeBasedAccessUrl(ByVal row As DataRowView) As String
        ' Text values go through UrlEncode, so a space becomes "+". PasswordsACLID,
        ' SecurityGroupID and AccessExpiresOnPasswordChange are appended as they are.
        Return "edittbapassword.aspx?PasswordACLID=" & row("PasswordsACLID") & "&MemberType=" & HttpUtility.UrlEncode(row("MemberType")) & "&UserID=" & HttpUtility.UrlEncode(row("UserID")) &
            "&SecurityGroupID=" & row("SecurityGroupID") & "&SecurityGroupName=" & HttpUtility.UrlEncode(row("SecurityGroupName").ToString) & "&PasswordListID=" & Request.QueryString("PasswordListID") &
            "&PasswordID=" & Request.QueryString("PasswordID") & "&AccessExpiresAt=" & HttpUtility.UrlEncode(row("AccessExpiresAt").ToString) & "&AccessExpiresOnPasswordChange=" & row("AccessExpiresOnPasswordChange")
    End Function

    Protected Sub AddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton.Click
        ' NavFrom and PasswordFolderID are carried over from this page's query string unchanged.
        ' Title comes from session and is encoded.
        Response.Redirect("addpermissions.aspx?PasswordListID=" & Request.QueryString("PasswordListID") & "&PasswordID=" & Request.QueryString("PasswordID") & "&Title=" & HttpUtility.UrlEncode(Session("Title")) & "&NavFrom=" & Request.QueryString("NavFrom") & "&PasswordFolderID=" & Request.QueryString("PasswordFolderID"))
    End Sub

    Protected Sub ReturnPasswordsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnPasswordsButton.Click
        ' Only a NavFrom of "PasswordsHome" goes back to default_getscreenwidth.aspx. Any other
        ' value, or none, goes to the list's viewpasswords.aspx.
        If Request.QueryString("NavFrom") = "PasswordsHome" Then
            Response.Redirect("default_getscreenwidth.aspx")
        Else
            Response.Redirect("viewpasswords.aspx?PasswordListID=" & Request.QueryString("PasswordListID"))
        End If
    End Sub

End Class
