Option Explicit On

Imports System.Collections.Specialized
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class admin_securityadmins_default_aspx
        Inherits Global.admin_securityadmins_default

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/admin/securityadmins/default.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/securityadmins/default.aspx"
                dependencies(1) = "~/admin/securityadmins/default.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/Menu.Action.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTitle
            Dim pageTitle As New HtmlTitle()
            Return pageTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & vbCrLf & "    function pageLoad() {" & vbCrLf & "        var strNav = '")
            __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("Nav")))
            Me.WriteUTF8ResourceString(__w, 864, 685, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(__BuildControl__control2())
            parser.AddParsedSubObject(__BuildControl__control3())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf))
            parser.AddParsedSubObject(__BuildControl__control4())
            parser.AddParsedSubObject(__BuildControlRadCodeBlock1())
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As RadToolTipManager
            Dim toolTipManager As New RadToolTipManager()
            RadToolTipManager1 = toolTipManager
            toolTipManager.ApplyStyleSheetSkin(Me)
            toolTipManager.ID = "RadToolTipManager1"
            toolTipManager.Skin = "Windows7"
            toolTipManager.AutoTooltipify = True
            toolTipManager.OffsetY = 15
            toolTipManager.Position = ToolTipPosition.BottomRight
            Return toolTipManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "RadGrid1"
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As AjaxUpdatedControlsCollection)
            __ctrl.Add(__BuildControl__control8())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "RadGrid1"
            __BuildControl__control7(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As AjaxSettingsCollection)
            __ctrl.Add(__BuildControl__control6())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            __BuildControl__control5(ajaxManager.AjaxSettings)
            Return ajaxManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            Image2 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image2"
            img.ImageUrl = "~/images/securityadministrators.png"
            img.ImageAlign = ImageAlign.TextTop
            Return img
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Label
            Dim lbl As New Label()
            lbl.TemplateControl = Me
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "Label1"
            lbl.Visible = False
            AddHandler lbl.DataBinding, AddressOf __DataBinding__control11
            Return lbl
        End Function

        Public Sub __DataBinding__control11(ByVal sender As Object, ByVal e As EventArgs)
            Dim lbl As Label = CType(sender, Label)
            Dim container As GridItem = CType(lbl.BindingContainer, GridItem)
            If Me.Page.GetDataItem() IsNot Nothing Then
                lbl.Text = Convert.ToString(Me.Eval("SecurityGroupID"), CultureInfo.CurrentCulture)
            End If
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "SecurityGroupImage2"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            img.ImageUrl = "~/images/useraccount.png"
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; width: 12px; height: 12px;")
            Return img
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(4, 3)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                     ")
            literal.SetStaticString(1, " " & vbCrLf & "                     ")
            literal.SetStaticString(2, " " & vbCrLf & "                     (")
            literal.SetStaticString(3, ") " & vbCrLf & "                     <br />" & vbCrLf & "                </div>" & vbCrLf & vbCrLf & "          ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control15
            Return literal
        End Function

        Public Sub __DataBind__control15(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As RepeaterItem = CType(literal.BindingContainer, RepeaterItem)
            literal.SetDataBoundString(0, System.Web.HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(container.DataItem, "FirstName"), CultureInfo.CurrentCulture)))
            literal.SetDataBoundString(1, System.Web.HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(container.DataItem, "Surname"), CultureInfo.CurrentCulture)))
            literal.SetDataBoundString(2, System.Web.HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(container.DataItem, "UserID"), CultureInfo.CurrentCulture)))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "             " & vbCrLf & "                 <div style=""padding-left: 83px; padding-bottom: 3px;"">" & vbCrLf & "                     "))
            parser.AddParsedSubObject(__BuildControl__control14())
            parser.AddParsedSubObject(__BuildControl__control15())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Repeater
            Dim rpt As New Repeater()
            rpt.TemplateControl = Me
            rpt.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control13))
            rpt.ID = "Repeater1"
            rpt.DataSourceID = "SqlDataSource2"
            Return rpt
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- Don't need to see the following label - it's just there so we can test in the RadGrid1_PreRender method if we need to hide the expansion arrow image if there are no records -->" & vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControl__control11())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControl__control12())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        End Sub

        <DebuggerNonUserCode()>
        Public Function __ExtractValues__control10(ByVal __container As Control) As IOrderedDictionary
            Dim lbl As Label = CType(__container.FindControl("Label1"), Label)
            Dim values As New OrderedDictionary()
            If lbl IsNot Nothing Then
                values("SecurityGroupID") = lbl.Text
            End If
            Return values
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Delete"
            item.ImageUrl = "~/images/delete.gif"
            CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control22(ByVal __ctrl As RadMenuItemCollection)
            __ctrl.Add(__BuildControl__control23())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.GroupSettings.OffsetY = 2
            item.GroupSettings.OffsetX = 1
            item.PostBack = False
            CType(item, IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
            item.ImageUrl = "~/images/action2.png"
            item.HoveredImageUrl = "~/images/action2_hover.png"
            item.ExpandedImageUrl = "~/images/action2_expanded.png"
            __BuildControl__control22(item.Items)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As RadMenuItemCollection)
            __ctrl.Add(__BuildControl__control21())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As RadMenu
            Dim menu As New RadMenu()
            menu.TemplateControl = Me
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "RadMenu1"
            menu.EnableEmbeddedSkins = False
            menu.Skin = "Action"
            CType(menu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px;")
            menu.OnClientItemClicking = "onGridMenuClicked"
            menu.BorderColor = System.Drawing.Color.Transparent
            menu.BackColor = System.Drawing.Color.Transparent
            menu.ForeColor = System.Drawing.Color.Transparent
            menu.ClickToOpen = True
            menu.ExpandAnimation.Duration = 1
            menu.CollapseAnimation.Duration = 1
            __BuildControl__control20(menu.Items)
            AddHandler menu.ItemClick, AddressOf RadMenu1_ItemClick
            Return menu
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControl__control19())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control18), Nothing)
            column.UniqueName = "ActionsColumn"
            column.HeaderText = "Actions"
            column.AllowFiltering = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.Width = New Unit(60.0, UnitType.Pixel)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "SecurityGroupImage"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; width: 12px; height: 12px;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control26
            Return img
        End Function

        Public Sub __DataBinding__control26(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "SecurityGroupID").ToString() <> "", IIf(DataBinder.Eval(container.DataItem, "ADSecurityGroup") = "1", "~/images/securitygroups.png", "~/images/securitygroupslocal.png"), "~/images/useraccount.png"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control28
            Return literal
        End Function

        Public Sub __DataBind__control28(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, System.Web.HttpUtility.HtmlEncode(Convert.ToString(Me.Eval("UserSecurityGroup"), CultureInfo.CurrentCulture)))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As LinkButton
            Dim linkBtn As New LinkButton()
            linkBtn.TemplateControl = Me
            linkBtn.ApplyStyleSheetSkin(Me)
            linkBtn.ID = "LinkButton1"
            linkBtn.CommandName = "EditRecord"
            Dim literal As DataBoundLiteralControl = __BuildControl__control28()
            Dim parser As IParserAccessor = linkBtn
            parser.AddParsedSubObject(literal)
            AddHandler linkBtn.DataBinding, AddressOf __DataBinding__control27
            Return linkBtn
        End Function

        Public Sub __DataBinding__control27(ByVal sender As Object, ByVal e As EventArgs)
            Dim linkBtn As LinkButton = CType(sender, LinkButton)
            Dim container As GridItem = CType(linkBtn.BindingContainer, GridItem)
            Dim format As String = "{0}¿{1}¿{2}¿{3}¿{4}"
            Dim values(4) As Object
            values(0) = Me.Eval("SecurityAdminID")
            values(1) = Me.Eval("SecurityGroupID")
            values(2) = Me.Eval("ADSecurityGroup")
            values(3) = Me.Eval("UserID")
            values(4) = Me.Eval("UserSecurityGroup")
            linkBtn.CommandArgument = Convert.ToString(String.Format(format, values), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control26())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            parser.AddParsedSubObject(__BuildControl__control27())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control25), Nothing)
            column.UniqueName = "UserSecurityGroup"
            column.DataField = "UserSecurityGroup"
            column.SortExpression = "UserSecurityGroup"
            column.HeaderText = "User or Security Group"
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_UserAccounts"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control31
            Return img
        End Function

        Public Sub __DataBinding__control31(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_UserAccounts") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_UserAccounts") = "1", "User Accounts", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control30(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control31())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control30), Nothing)
            column.UniqueName = "Role_UserAccounts"
            column.DataField = "Role_UserAccounts"
            column.SortExpression = "Role_UserAccounts"
            column.HeaderImageUrl = "~/images/group.png"
            column.HeaderTooltip = "User Accounts"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_SecurityAdministrators"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control34
            Return img
        End Function

        Public Sub __DataBinding__control34(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_SecurityAdministrators") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_SecurityAdministrators") = "1", "Security Administrators", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control33(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control34())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control33), Nothing)
            column.UniqueName = "Role_SecurityAdministrators"
            column.DataField = "Role_SecurityAdministrators"
            column.SortExpression = "Role_SecurityAdministrators"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/securityadministrators.png"
            column.HeaderTooltip = "Security Administrators"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_SecurityGroups"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control37
            Return img
        End Function

        Public Sub __DataBinding__control37(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_SecurityGroups") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_SecurityGroups") = "1", "Security Groups", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control36(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control37())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control36), Nothing)
            column.UniqueName = "Role_SecurityGroups"
            column.DataField = "Role_SecurityGroups"
            column.SortExpression = "Role_SecurityGroups"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/securitygroups.png"
            column.HeaderTooltip = "Security Groups"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_PasswordLists"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control40
            Return img
        End Function

        Public Sub __DataBinding__control40(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_PasswordLists") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_PasswordLists") = "1", "Password Lists & Account Type Images", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control40())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control39), Nothing)
            column.UniqueName = "Role_PasswordLists"
            column.DataField = "Role_PasswordLists"
            column.SortExpression = "Role_PasswordLists"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/sharedlistreporting.gif"
            column.HeaderTooltip = "Password Lists & Account Type Images"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_Reporting"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control43
            Return img
        End Function

        Public Sub __DataBinding__control43(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_Reporting") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_Reporting") = "1", "Reporting", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control42(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control43())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control42), Nothing)
            column.UniqueName = "Role_Reporting"
            column.DataField = "Role_Reporting"
            column.SortExpression = "Role_Reporting"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/report.png"
            column.HeaderTooltip = "Reporting"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_ExportPasswords"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control46
            Return img
        End Function

        Public Sub __DataBinding__control46(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_ExportPasswords") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_ExportPasswords") = "1", "Export All Passwords", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control45(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control46())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control45), Nothing)
            column.UniqueName = "Role_ExportPasswords"
            column.DataField = "Role_ExportPasswords"
            column.SortExpression = "Role_ExportPasswords"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/export.png"
            column.HeaderTooltip = "Export All Passwords"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_Auditing"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control49
            Return img
        End Function

        Public Sub __DataBinding__control49(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_Auditing") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_Auditing") = "1", "Auditing", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control48(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control49())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control48), Nothing)
            column.UniqueName = "Role_Auditing"
            column.DataField = "Role_Auditing"
            column.SortExpression = "Role_Auditing"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/tree_auditing.png"
            column.HeaderTooltip = "Auditing"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_EmailTemplates"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control52
            Return img
        End Function

        Public Sub __DataBinding__control52(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_EmailTemplates") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_EmailTemplates") = "1", "Email Templates", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control51(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control52())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control51), Nothing)
            column.UniqueName = "Role_EmailTemplates"
            column.DataField = "Role_EmailTemplates"
            column.SortExpression = "Role_EmailTemplates"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/email.png"
            column.HeaderTooltip = "Email Templates"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_PasswordStrengthPolicy"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control55
            Return img
        End Function

        Public Sub __DataBinding__control55(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_PasswordStrengthPolicy") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_PasswordStrengthPolicy") = "1", "Password Strength Policy", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control54(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control55())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control54), Nothing)
            column.UniqueName = "Role_PasswordStrengthPolicy"
            column.DataField = "Role_PasswordStrengthPolicy"
            column.SortExpression = "Role_PasswordStrengthPolicy"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/passwordstrength.png"
            column.HeaderTooltip = "Password Strength Policy"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_BadPasswords"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control58
            Return img
        End Function

        Public Sub __DataBinding__control58(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_BadPasswords") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_BadPasswords") = "1", "Bad Passwords", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control57(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control58())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control57), Nothing)
            column.UniqueName = "Role_BadPasswords"
            column.DataField = "Role_BadPasswords"
            column.SortExpression = "Role_BadPasswords"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/badpasswords.png"
            column.HeaderTooltip = "Bad Passwords"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_PasswordGenerator"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control61
            Return img
        End Function

        Public Sub __DataBinding__control61(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_PasswordGenerator") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_PasswordGenerator") = "1", "Password Generator", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control60(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control61())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control60), Nothing)
            column.UniqueName = "Role_PasswordGenerator"
            column.DataField = "Role_PasswordGenerator"
            column.SortExpression = "Role_PasswordGenerator"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/generatepassword.png"
            column.HeaderTooltip = "Password Generator"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control64() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_ADDomains"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control64
            Return img
        End Function

        Public Sub __DataBinding__control64(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_ADDomains") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_ADDomains") = "1", "Active Directory Domains", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control63(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control64())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control63), Nothing)
            column.UniqueName = "Role_ADDomains"
            column.DataField = "Role_ADDomains"
            column.SortExpression = "Role_ADDomains"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/activedirectory.png"
            column.HeaderTooltip = "Active Directory Domains"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control67() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_SystemSettings"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control67
            Return img
        End Function

        Public Sub __DataBinding__control67(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_SystemSettings") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_SystemSettings") = "1", "System Settings", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control66(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control67())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control65() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control66), Nothing)
            column.UniqueName = "Role_SystemSettings"
            column.DataField = "Role_SystemSettings"
            column.SortExpression = "Role_SystemSettings"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/systemsettings.png"
            column.HeaderTooltip = "System Settings"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control70() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_EmergencyAccess"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control70
            Return img
        End Function

        Public Sub __DataBinding__control70(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_EmergencyAccess") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_EmergencyAccess") = "1", "Emergency Access", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control69(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control70())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control68() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control69), Nothing)
            column.UniqueName = "Role_EmergencyAccess"
            column.DataField = "Role_EmergencyAccess"
            column.SortExpression = "Role_EmergencyAccess"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/tab_accesspermissions.png"
            column.HeaderTooltip = "Emergency Access"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control73() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image_Role_Licensing"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control73
            Return img
        End Function

        Public Sub __DataBinding__control73(ByVal sender As Object, ByVal e As EventArgs)
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim container As GridItem = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_Licensing") = "1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Role_Licensing") = "1", "Licensing", ""), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control72(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControl__control73())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control71() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control72), Nothing)
            column.UniqueName = "Role_Licensing"
            column.DataField = "Role_Licensing"
            column.SortExpression = "Role_Licensing"
            column.HeaderText = ""
            column.HeaderImageUrl = "~/images/license.gif"
            column.HeaderTooltip = "Licensing"
            column.DataType = GetType(String)
            column.Reorderable = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As GridColumnCollection)
            __ctrl.Add(__BuildControl__control17())
            __ctrl.Add(__BuildControl__control24())
            __ctrl.Add(__BuildControl__control29())
            __ctrl.Add(__BuildControl__control32())
            __ctrl.Add(__BuildControl__control35())
            __ctrl.Add(__BuildControl__control38())
            __ctrl.Add(__BuildControl__control41())
            __ctrl.Add(__BuildControl__control44())
            __ctrl.Add(__BuildControl__control47())
            __ctrl.Add(__BuildControl__control50())
            __ctrl.Add(__BuildControl__control53())
            __ctrl.Add(__BuildControl__control56())
            __ctrl.Add(__BuildControl__control59())
            __ctrl.Add(__BuildControl__control62())
            __ctrl.Add(__BuildControl__control65())
            __ctrl.Add(__BuildControl__control68())
            __ctrl.Add(__BuildControl__control71())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control76() As GridRelationFields
            Dim relation As New GridRelationFields()
            relation.DetailKeyField = "SecurityGroupID"
            relation.MasterKeyField = "SecurityGroupID"
            Return relation
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control75(ByVal __ctrl As GridTableViewRelation)
            __ctrl.Add(__BuildControl__control76())
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control74(ByVal __ctrl As GridNestedViewSettings)
            __ctrl.DataSourceID = "SqlDataSource2"
            __BuildControl__control75(__ctrl.ParentTableRelation)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As GridTableView)
            __ctrl.NestedViewTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control10), New ExtractTemplateValuesMethod(AddressOf __ExtractValues__control10))
            Dim keyNames(4) As String
            keyNames(0) = "SecurityAdminID"
            keyNames(1) = "SecurityGroupID"
            keyNames(2) = "ADSecurityGroup"
            keyNames(3) = "UserID"
            keyNames(4) = "UserSecurityGroup"
            __ctrl.DataKeyNames = keyNames
            keyNames = New String(4) {}
            keyNames(0) = "SecurityAdminID"
            keyNames(1) = "SecurityGroupID"
            keyNames(2) = "ADSecurityGroup"
            keyNames(3) = "UserID"
            keyNames(4) = "UserSecurityGroup"
            __ctrl.ClientDataKeyNames = keyNames
            __ctrl.HierarchyLoadMode = GridChildLoadMode.ServerBind
            __BuildControl__control16(__ctrl.Columns)
            __BuildControl__control74(__ctrl.NestedViewSettings)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control77(ByVal __ctrl As GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control79(ByVal __ctrl As GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control80(ByVal __ctrl As GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control78(ByVal __ctrl As GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            __BuildControl__control79(__ctrl.Selecting)
            __BuildControl__control80(__ctrl.Resizing)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control82(ByVal __ctrl As AnimationSettings)
            __ctrl.Type = AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control81(ByVal __ctrl As GridFilterMenu)
            __ctrl.Skin = "Windows7"
            __ctrl.EnableTheming = True
            __BuildControl__control82(__ctrl.CollapseAnimation)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As RadGrid
            Dim grid As New RadGrid()
            RadGrid1 = grid
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "RadGrid1"
            grid.AllowPaging = True
            grid.AllowSorting = True
            grid.Skin = "Windows7"
            grid.AutoGenerateColumns = False
            CType(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            grid.ShowStatusBar = True
            grid.EnableLinqExpressions = False
            grid.PageSize = 10
            grid.PagerStyle.Mode = GridPagerMode.Advanced
            __BuildControl__control9(grid.MasterTableView)
            __BuildControl__control77(grid.GroupingSettings)
            __BuildControl__control78(grid.ClientSettings)
            __BuildControl__control81(grid.FilterMenu)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As System.Web.UI.WebControls.Parameter
            Dim param As New System.Web.UI.WebControls.Parameter()
            param.Name = "SecurityGroupID"
            Return param
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control83(ByVal __ctrl As System.Web.UI.WebControls.ParameterCollection)
            __ctrl.Add(__BuildControl__control84())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlSqlDataSource2() As SqlDataSource
            Dim dataSource As New SqlDataSource()
            SqlDataSource2 = dataSource
            dataSource.ID = "SqlDataSource2"
            dataSource.ProviderName = "System.Data.SqlClient"
            dataSource.SelectCommand = "SELECT SecurityGroupsMembership.SecurityGroupID, UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname FROM [UserAccounts] INNER JOIN [SecurityGroupsMembership] on SecurityGroupsMembership.UserID = UserAccounts.UserID WHERE SecurityGroupID=@SecurityGroupID ORDER BY Firstname, Surname"
            __BuildControl__control83(dataSource.SelectParameters)
            dataSource.ConnectionString = Convert.ToString(System.Web.Compilation.ConnectionStringsExpressionBuilder.GetConnectionString("PasswordstateConnectionString"), CultureInfo.CurrentCulture)
            Return dataSource
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAddButton() As LinkButton
            Dim linkBtn As New LinkButton()
            AddButton = linkBtn
            linkBtn.ApplyStyleSheetSkin(Me)
            linkBtn.ID = "AddButton"
            linkBtn.CssClass = "stLink"
            linkBtn.CausesValidation = False
            linkBtn.ToolTip = "Add a user, specifying all details manually"
            Dim parser As IParserAccessor = linkBtn
            parser.AddParsedSubObject(New LiteralControl("Add"))
            Return linkBtn
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHelpButton() As LinkButton
            Dim linkBtn As New LinkButton()
            HelpButton = linkBtn
            linkBtn.ApplyStyleSheetSkin(Me)
            linkBtn.ID = "HelpButton"
            linkBtn.CssClass = "stLink"
            linkBtn.CausesValidation = False
            linkBtn.ToolTip = "Show help information"
            linkBtn.OnClientClick = "top.openMyRadWindow('/help/admin/securityadmins/default.aspx', '850', '590'); return false;"
            Dim parser As IParserAccessor = linkBtn
            parser.AddParsedSubObject(New LiteralControl("Help"))
            Return linkBtn
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Grid Layout Actions..."
            item.Font.Italic = True
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = ""
            item.IsSeparator = True
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control88() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Save Grid Layout"
            item.Value = "Save"
            item.ImageUrl = "/images/savegridlayout.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 10 Records"
            item.Value = "10"
            item.ImageUrl = "/images/records_10.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control90() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 15 Records"
            item.Value = "15"
            item.ImageUrl = "/images/records_15.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control91() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 20 Records"
            item.Value = "20"
            item.ImageUrl = "/images/records_20.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control92() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to All Records"
            item.Value = "0"
            item.ImageUrl = "/images/records_25.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control85(ByVal __ctrl As RadComboBoxItemCollection)
            __ctrl.Add(__BuildControl__control86())
            __ctrl.Add(__BuildControl__control87())
            __ctrl.Add(__BuildControl__control88())
            __ctrl.Add(__BuildControl__control89())
            __ctrl.Add(__BuildControl__control90())
            __ctrl.Add(__BuildControl__control91())
            __ctrl.Add(__BuildControl__control92())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridActionsComboBox() As RadComboBox
            Dim combo As New RadComboBox()
            GridActionsComboBox = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "GridActionsComboBox"
            combo.Skin = "Windows7"
            combo.Width = New Unit(150.0, UnitType.Pixel)
            combo.AutoPostBack = True
            combo.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
            __BuildControl__control85(combo.Items)
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridActions() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            GridActions = div
            div.ID = "GridActions"
            CType(div, IAttributeAccessor).SetAttribute("style", "display:inline;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlGridActionsComboBox())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim ajaxPanel As New RadAjaxPanel()
            MainPanel = ajaxPanel
            ajaxPanel.ApplyStyleSheetSkin(Me)
            ajaxPanel.ID = "MainPanel"
            ajaxPanel.Width = New Unit(100.0, UnitType.Percentage)
            ajaxPanel.Height = New Unit(100.0, UnitType.Percentage)
            ajaxPanel.CssClass = "mainPanel"
            Dim parser As IParserAccessor = ajaxPanel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""title"">"))
            parser.AddParsedSubObject(__BuildControlImage2())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1549, 368, True))
            parser.AddParsedSubObject(__BuildControlRadGrid1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & " "))
            parser.AddParsedSubObject(__BuildControlSqlDataSource2())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div style=""margin-top: 8px;"">" & vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlAddButton())
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlHelpButton())
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlGridActions())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "</div>" & vbCrLf & "        "))
            Return ajaxPanel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlpopupmessage() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            popupmessage = div
            div.ID = "popupmessage"
            CType(div, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            parser.AddParsedSubObject(__BuildControlRadToolTipManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlMainPanel())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- popupmessage is used to display a message from the bottom of the screen informing the user of certain progress to their actions -->" & vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlpopupmessage())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_securityadmins_default_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            parser.AddParsedSubObject(__BuildControlHead1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlform1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1965031793
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
