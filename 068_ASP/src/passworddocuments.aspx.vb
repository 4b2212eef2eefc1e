Imports System.Globalization
Imports Telerik.Web.UI

''' <summary>
''' The documents of one password, opened from the password grids' "View Documents", as
''' passwordlistdocuments.aspx shows a list's: open, delete, and add through adddocument.aspx.
''' </summary>
Partial Public Class passwords_documents_passworddocuments
    Inherits System.Web.UI.Page

    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents ReturnPasswordsButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents AddButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents hiddenDocumentProperties As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents OpenDocumentButton As Global.System.Web.UI.HtmlControls.HtmlAnchor

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' Only a password the user reaches; its title and list name are used in the audit entries.
            Dim password As DataTable = cs_lib.QueryPassword(Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
            ' Response.Redirect ends the request here, so the Rows(0) reads below are never
            ' reached for an unknown password.
            If password.Rows.Count = 0 Then
                Response.Redirect("/error/recordnotfound.aspx")
            End If
            ' Kept in session because the delete and open handlers run on later postbacks and use
            ' these values in audit text. Other pages also write Session("Title"); viewpasswords'
            ' menu handler is one.
            Session("Title") = password.Rows(0)("Title").ToString
            Session("PasswordList") = password.Rows(0)("PasswordList").ToString

            ' With view permissions to the password, or from Administration, nothing can be added.
            If Request.QueryString("Permission") = "V" Or Session("NavigatedFromAdministration") = "True" Then
                ' Add is disabled for view-only users and for Administration. ItemDataBound copies
                ' this Enabled state to each row's Delete item.
                AddButton.Enabled = False
                AddButton.CssClass = "LinkButton_Disabled"
                AddButton.ToolTip = "You do not have the required permissions to make changes to this password record."
            Else
                ' The three values are URL-encoded into a popup address for adddocument.aspx.
                ' "return false" stops the button from also posting back.
                AddButton.OnClientClick = "window.open('/passwords/documents/adddocument.aspx?PasswordListID=" & HttpUtility.UrlEncode(Request.QueryString("PasswordListID")) & "&PasswordID=" & HttpUtility.UrlEncode(Request.QueryString("PasswordID")) & "&LinkID=" & HttpUtility.UrlEncode(password.Rows(0)("LinkID").ToString) & "', '_blank', 'width=600,height=400'); return false;"
            End If
        End If
    End Sub

    ' The row menu's items carry the document as "DocumentID¿DocumentName".
    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As GridItemEventArgs) Handles RadGrid1.ItemDataBound
        If TypeOf e.Item Is GridDataItem Then
            Dim row As DataRowView = CType(e.Item.DataItem, DataRowView)
            Dim menu As RadMenu = CType(e.Item.FindControl("RadMenu1"), RadMenu)
            ' The value is packed as "DocumentID¿DocumentName". RadMenu1_ItemClick reads only
            ' parts 0 and 1, and part 1 is the name recorded in the delete audit.
            menu.FindItemByText("Delete").Value = row("DocumentID") & "¿" & row("DocumentName")
            ' Enabled is kept in view state, so on postbacks this still follows what Page_Load
            ' decided on the first request.
            menu.FindItemByText("Delete").Enabled = AddButton.Enabled
        End If
    End Sub

    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
        ' CType of the one-character string gives the "¿" Char used to split the value written in
        ' ItemDataBound.
        Dim SplitValue As String() = e.Item.Value.Split(CType("¿", Char))

        If e.Item.Text = "Delete" Then
            ' The document ID comes from the menu value, and the password and list IDs come from
            ' the query string. The title and list name come from the session values set in
            ' Page_Load.
            cs_lib.DeletePasswordDocument(CInt(SplitValue(0)), CInt(Request.QueryString("PasswordID")), CInt(Request.QueryString("PasswordListID")), CStr(Session("Title")), CStr(Session("PasswordList")), SplitValue(1))
            RadGrid1.Rebind()
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = cs_lib.QueryPasswordDocuments(Request.QueryString("PasswordID"))

        ' An empty user culture falls back to the CultureInfo session value. For example, "en-GB"
        ' gives the pattern dd/MM/yyyy for the Modified column.
        Dim culture As String = If(Session("UserCultureInfo").ToString <> "", Session("UserCultureInfo").ToString, Session("CultureInfo").ToString)
        ' Passing False ignores machine-level overrides, so the pattern is always the culture's
        ' own default.
        CType(RadGrid1.Columns.FindByUniqueName("Modified"), GridBoundColumn).DataFormatString = "{0:" & New CultureInfo(culture, False).DateTimeFormat.ShortDatePattern & "}"
    End Sub

    Protected Sub ReturnPasswordsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnPasswordsButton.Click
        Response.Redirect("/passwords/shared/viewpasswords.aspx?PasswordListID=" & Request.QueryString("PasswordListID"))
    End Sub

    Sub OpenDocument() Handles OpenDocumentButton.ServerClick
        ' The hidden field carries the chosen DocumentID. The lookup takes it together with the
        ' page's PasswordID, and CInt throws on a non-numeric value.
        Dim document As DataTable = cs_lib.QueryPasswordDocument(CInt(hiddenDocumentProperties.Value), CInt(Request.QueryString("PasswordID")))

        If document.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=OpenDocument")
        Else
            Dim currentRow As DataRow = document.Rows(0)
            ' The view is audited before any bytes are sent, so the entry is written even if the
            ' download is then cut short.
            cs_lib.AddAuditing("Document Viewed", Session("FirstName") & " " & Session("Surname") & " (" & Session("UserID") & ") viewed the document '" & currentRow("DocumentName") & "' for the password '" & Session("Title") & "' (" & Session("PasswordList") & ").", CInt(Request.QueryString("PasswordListID")), CInt(Request.QueryString("PasswordID")))

            ' Clearing the response drops any page output already buffered, so the body holds only
            ' the file.
            Response.Clear()
            ' "attachment" makes the browser download the file under its stored document name.
            Response.AddHeader("Content-Disposition", "attachment; filename=""" + currentRow("DocumentName") + """")
            Response.BinaryWrite(CType(currentRow("DocumentContent"), Byte()))
            ' Response.End stops the page lifecycle, so no HTML is appended after the file bytes.
            Response.End()
        End If
    End Sub

End Class
