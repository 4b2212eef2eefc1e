Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <DebuggerNonUserCode>
    Private Function __BuildControlDocumentsButton() As LinkButton
        Dim button As New LinkButton()
        DocumentsButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "DocumentsButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control485()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 120739, 121, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control486() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120860, 43, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control487() As LiteralControl
        Dim literal As New LiteralControl("Permalink")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121057, 9, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPermalinkButton() As LinkButton
        Dim button As New LinkButton()
        PermalinkButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PermalinkButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "openPasswordListPermalink(); return false;"
        Dim literal As LiteralControl = __BuildControl__control487()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 120903, 180, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control488() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121083, 43, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control489() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121187, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control491() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Grid Layout Actions..."
        item.Font.Italic = True
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 121473, 76, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control492() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Grid Layout"
        item.Value = "Save"
        item.ImageUrl = "/images/black-save-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 121591, 101, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control493() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 10 Records"
        item.Value = "10"
        item.ImageUrl = "/images/black-1bar-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 121734, 102, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control494() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 15 Records"
        item.Value = "15"
        item.ImageUrl = "/images/black-2bars-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 121878, 103, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control495() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 20 Records"
        item.Value = "20"
        item.ImageUrl = "/images/black-3bars-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 122023, 103, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control496() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to All Records"
        item.Value = "0"
        item.ImageUrl = "/images/black-4bars-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 122168, 103, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control490(items As RadComboBoxItemCollection)
        items.Add(__BuildControl__control491())
        items.Add(__BuildControl__control492())
        items.Add(__BuildControl__control493())
        items.Add(__BuildControl__control494())
        items.Add(__BuildControl__control495())
        items.Add(__BuildControl__control496())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlGridActionsComboBox() As RadComboBox
        Dim combo As New RadComboBox()
        GridActionsComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GridActionsComboBox"
        combo.Skin = "Metro"
        combo.Width = New Unit(160.0, UnitType.Pixel)
        combo.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        combo.AutoPostBack = True
        __BuildControl__control490(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 121221, 1152, False})
        Return combo
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control497() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122373, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGridActions() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        GridActions = div
        div.ID = "GridActions"
        CType(div, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control489())
        parser.AddParsedSubObject(__BuildControlGridActionsComboBox())
        parser.AddParsedSubObject(__BuildControl__control497())
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 121126, 1283, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control498() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122409, 66, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control499() As LiteralControl
        Dim literal As New LiteralControl("  " & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122542, 36, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control501() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "List Administrator Actions..."
        item.Font.Italic = True
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 122885, 83, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control502() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password List Actions"
        item.IsSeparator = True
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 123010, 75, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control503() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "View Password List Permissions"
        item.Value = "Permissions"
        item.ImageUrl = "/images/black-user-accounts-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 123127, 131, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control504() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "View Recycle Bin"
        item.Value = "RecycleBin"
        item.ImageUrl = "/images/black-recycle-bin-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 123300, 114, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control505() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bulk Update Passwords"
        item.Value = "BulkUpdate"
        item.ImageUrl = "/images/black-bulk-update-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 123456, 119, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control506() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Edit Password List Details"
        item.Value = "Edit"
        item.ImageUrl = "/images/black-password-lists-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 123617, 121, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control507() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Password List as Template"
        item.Value = "Template"
        item.ImageUrl = "/images/black-password-list-templates-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 123780, 138, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control508() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Toggle Visibility of Web API IDs"
        item.Value = "WebAPI"
        item.ImageUrl = "/images/black-web-api-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 123960, 122, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control509() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Delete Password List"
        item.Value = "Delete"
        item.ImageUrl = "/images/black-delete-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 124124, 109, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control510() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reports"
        item.IsSeparator = True
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 124275, 61, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control511() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Standard Permissions Report"
        item.Value = "ExportPermissions"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 124378, 127, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control512() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Enumerated Permissions Report"
        item.Value = "EnumeratedPermissions"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 124547, 133, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control513() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Strength Report"
        item.Value = "ExportPasswordStrength"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 124722, 129, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control514() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Passwords Report"
        item.Value = "Export"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 124893, 109, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control515() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Password History Report"
        item.Value = "ExportHistory"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 125044, 123, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control516() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD Synchronization Report"
        item.Value = "SyncReport"
        item.ImageUrl = "/images/black-report-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 125209, 118, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control500(items As RadComboBoxItemCollection)
        items.Add(__BuildControl__control501())
        items.Add(__BuildControl__control502())
        items.Add(__BuildControl__control503())
        items.Add(__BuildControl__control504())
        items.Add(__BuildControl__control505())
        items.Add(__BuildControl__control506())
        items.Add(__BuildControl__control507())
        items.Add(__BuildControl__control508())
        items.Add(__BuildControl__control509())
        items.Add(__BuildControl__control510())
        items.Add(__BuildControl__control511())
        items.Add(__BuildControl__control512())
        items.Add(__BuildControl__control513())
        items.Add(__BuildControl__control514())
        items.Add(__BuildControl__control515())
        items.Add(__BuildControl__control516())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlListAdminActionsComboBox() As RadComboBox
        Dim combo As New RadComboBox()
        ListAdminActionsComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "ListAdminActionsComboBox"
        combo.Skin = "Metro"
        combo.Width = New Unit(245.0, UnitType.Pixel)
        combo.AutoPostBack = True
        combo.EnableScreenBoundaryDetection = True
        combo.OnClientSelectedIndexChanging = "ListAdminActionsComboBoxIndexChanging"
        __BuildControl__control500(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 122578, 2851, False})
        Return combo
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control517() As LiteralControl
        Dim literal As New LiteralControl("                                " & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125429, 62, True})
        Return literal
    End Function

End Class
End Namespace
