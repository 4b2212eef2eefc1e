Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class admin_securitygroups_viewadmembers_aspx
        Inherits Global.admin_securitygroups_viewadmembers

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/admin/securitygroups/viewadmembers.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/securitygroups/viewadmembers.aspx"
                dependencies(1) = "~/admin/securitygroups/viewadmembers.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlControls.HtmlLink
            Dim link As New HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlControls.HtmlLink
            Dim link As New HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/Menu.Action.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlControls.HtmlTitle
            Dim title As New HtmlControls.HtmlTitle()
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            Dim parser As IParserAccessor = codeBlock
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17593, 498, True))
            Return codeBlock
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlControls.HtmlHead
            Dim head As New HtmlControls.HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim styleLink As HtmlControls.HtmlLink = __BuildControl__control2()
            Dim menuLink As HtmlControls.HtmlLink
            Dim title As HtmlControls.HtmlTitle
            Dim codeBlock As RadCodeBlock
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(styleLink)
            menuLink = __BuildControl__control3()
            parser.AddParsedSubObject(menuLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf))
            title = __BuildControl__control4()
            parser.AddParsedSubObject(title)
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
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
            Dim updatedControl As AjaxUpdatedControl = __BuildControl__control8()
            __ctrl.Add(updatedControl)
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
            Dim setting As AjaxSetting = __BuildControl__control6()
            __ctrl.Add(setting)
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
        Private Function __BuildControlImage2() As WebControls.Image
            Dim image As New WebControls.Image()
            Image2 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image2"
            image.ImageUrl = "~/images/group.png"
            image.ImageAlign = WebControls.ImageAlign.TextTop
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock2 = codeBlock
            codeBlock.ID = "RadCodeBlock2"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock2))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "    Listed below are all the users who have been assigned to the Active Directory Security Group <strong>'")
            __w.Write(System.Web.HttpUtility.HtmlEncode(Request.QueryString("SecurityGroupName")))
            __w.Write("'</strong>." & vbCrLf & "    <br /><br />" & vbCrLf & "    As this is an Active Directory Security Group, all changes to its membership are managed from within Active Directory." & vbCrLf & "    " & vbCrLf & "    ")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlSecurityGroupLabel() As WebControls.Label
            Dim label As New WebControls.Label()
            SecurityGroupLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "SecurityGroupLabel"
            label.Text = ""
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As WebControls.Image
            Dim image As New WebControls.Image()
            Image1 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image1"
            image.ImageUrl = "~/images/useraccount.png"
            image.ImageAlign = WebControls.ImageAlign.TextTop
            Dim size As New WebControls.Unit(12.0R, WebControls.UnitType.Pixel)
            image.Height = size
            size = New WebControls.Unit(12.0R, WebControls.UnitType.Pixel)
            image.Width = size
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As WebControls.Image
            Dim image As New WebControls.Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "SecurityGroupImage"
            Dim size As New WebControls.Unit(0.0R, WebControls.UnitType.Pixel)
            image.BorderWidth = size
            image.ImageUrl = "~/images/useraccount.png"
            DirectCast(image, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; width: 12px; height: 12px;")
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "            ")
            literal.SetStaticString(1, vbCrLf & "            ")
            literal.SetStaticString(2, vbCrLf & "            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control14
            Return literal
        End Function

        Public Sub __DataBind__control14(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "FirstName").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("FirstName").ToString())), Globalization.CultureInfo.CurrentCulture))
            literal.SetDataBoundString(1, Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Surname").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("Surname").ToString())), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Control)
            Dim image As WebControls.Image
            Dim literal As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            image = __BuildControl__control13()
            parser.AddParsedSubObject(image)
            literal = __BuildControl__control14()
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control12), Nothing)
            column.UniqueName = "UsersName"
            column.DataField = "UserID"
            column.SortExpression = "UsersName"
            column.HeaderText = "User's Name"
            column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "             ")
            literal.SetStaticString(1, vbCrLf & "             ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control17
            Return literal
        End Function

        Public Sub __DataBind__control17(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "UserID").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("UserID").ToString())), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control17()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As WebControls.TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control16), Nothing)
            column.DataField = "UserID"
            column.UniqueName = "UserID"
            column.SortExpression = "UserID"
            column.HeaderText = "UserID"
            column.DataType = GetType(String)
            __BuildControl__control18(column.ItemStyle)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "             ")
            literal.SetStaticString(1, vbCrLf & "             ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control21
            Return literal
        End Function

        Public Sub __DataBind__control21(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "EmailAddress").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("EmailAddress").ToString())), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control21()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control22(ByVal __ctrl As WebControls.TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control20), Nothing)
            column.DataField = "EmailAddress"
            column.UniqueName = "EmailAddress"
            column.SortExpression = "EmailAddress"
            column.HeaderText = "Email Address"
            column.DataType = GetType(String)
            __BuildControl__control22(column.ItemStyle)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As GridColumnCollection)
            Dim nameColumn As GridTemplateColumn = __BuildControl__control11()
            __ctrl.Add(nameColumn)
            Dim userIdColumn As GridTemplateColumn = __BuildControl__control15()
            __ctrl.Add(userIdColumn)
            Dim emailColumn As GridTemplateColumn = __BuildControl__control19()
            __ctrl.Add(emailColumn)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As GridTableView)
            Dim keyNames(2) As String
            keyNames(0) = "UserID"
            keyNames(1) = "FirstName"
            keyNames(2) = "Surname"
            __ctrl.DataKeyNames = keyNames
            keyNames = New String(2) {}
            keyNames(0) = "UserID"
            keyNames(1) = "FirstName"
            keyNames(2) = "Surname"
            __ctrl.ClientDataKeyNames = keyNames
            __BuildControl__control10(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            __BuildControl__control25(__ctrl.Selecting)
            __BuildControl__control26(__ctrl.Resizing)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As AnimationSettings)
            __ctrl.Type = AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control27(ByVal __ctrl As GridFilterMenu)
            __ctrl.Skin = "Windows7"
            __ctrl.EnableTheming = True
            __BuildControl__control28(__ctrl.CollapseAnimation)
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
            DirectCast(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            grid.ShowStatusBar = True
            grid.EnableLinqExpressions = False
            grid.PageSize = 10
            grid.PagerStyle.Mode = GridPagerMode.Advanced
            Dim size As New WebControls.Unit(900.0R, WebControls.UnitType.Pixel)
            grid.Width = size
            __BuildControl__control9(grid.MasterTableView)
            __BuildControl__control23(grid.GroupingSettings)
            __BuildControl__control24(grid.ClientSettings)
            __BuildControl__control27(grid.FilterMenu)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlReturnButton() As WebControls.LinkButton
            Dim button As New WebControls.LinkButton()
            ReturnButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ReturnButton"
            button.CssClass = "stLink"
            button.CausesValidation = False
            button.ToolTip = "Return to the list of Security Groups"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl("Return to Security Groups"))
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Grid Layout Actions..."
            item.Font.Italic = True
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = ""
            item.IsSeparator = True
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Save Grid Layout"
            item.Value = "Save"
            item.ImageUrl = "/images/savegridlayout.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 10 Records"
            item.Value = "10"
            item.ImageUrl = "/images/records_10.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 15 Records"
            item.Value = "15"
            item.ImageUrl = "/images/records_15.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to 20 Records"
            item.Value = "20"
            item.ImageUrl = "/images/records_20.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reset to All Records"
            item.Value = "0"
            item.ImageUrl = "/images/records_25.png"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As RadComboBoxItemCollection)
            Dim headerItem As RadComboBoxItem = __BuildControl__control30()
            __ctrl.Add(headerItem)
            Dim separatorItem As RadComboBoxItem = __BuildControl__control31()
            __ctrl.Add(separatorItem)
            Dim saveItem As RadComboBoxItem = __BuildControl__control32()
            __ctrl.Add(saveItem)
            Dim tenItem As RadComboBoxItem = __BuildControl__control33()
            __ctrl.Add(tenItem)
            Dim fifteenItem As RadComboBoxItem = __BuildControl__control34()
            __ctrl.Add(fifteenItem)
            Dim twentyItem As RadComboBoxItem = __BuildControl__control35()
            __ctrl.Add(twentyItem)
            Dim allItem As RadComboBoxItem = __BuildControl__control36()
            __ctrl.Add(allItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridActionsComboBox() As RadComboBox
            Dim comboBox As New RadComboBox()
            GridActionsComboBox = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "GridActionsComboBox"
            comboBox.Skin = "Windows7"
            Dim size As New WebControls.Unit(150.0R, WebControls.UnitType.Pixel)
            comboBox.Width = size
            comboBox.AutoPostBack = True
            comboBox.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
            __BuildControl__control29(comboBox.Items)
            Return comboBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridActions() As HtmlControls.HtmlGenericControl
            Dim container As New HtmlControls.HtmlGenericControl("div")
            GridActions = container
            container.ID = "GridActions"
            DirectCast(container, IAttributeAccessor).SetAttribute("style", "display:inline;")
            Dim comboBox As RadComboBox
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            comboBox = __BuildControlGridActionsComboBox()
            parser.AddParsedSubObject(comboBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return container
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim groupImage As WebControls.Image
            Dim codeBlock As RadCodeBlock
            Dim groupLabel As WebControls.Label
            Dim userImage As WebControls.Image
            Dim grid As RadGrid
            Dim returnLink As WebControls.LinkButton
            Dim actions As HtmlControls.HtmlGenericControl
            Dim parser As IParserAccessor
            Dim size As New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
            panel.Width = size
            size = New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
            panel.Height = size
            panel.CssClass = "mainPanel"
            parser = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""title"">"))
            groupImage = __BuildControlImage2()
            parser.AddParsedSubObject(groupImage)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;View Active Directory Security Group Members</div> " & vbCrLf & "    <div class=""line"" style=""width: 350px; margin-top: 2px;""></div> " & vbCrLf & "    "))
            codeBlock = __BuildControlRadCodeBlock2()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    " & vbCrLf & "    <br /><br /><br />" & vbCrLf & "    " & vbCrLf & "    <table cellpadding=""0"" cellspacing=""0"" width=""900px;"">" & vbCrLf & "    <tr>" & vbCrLf & "    <td><h3 class=""passwordList"" style=""padding-bottom: 2px;"">"))
            groupLabel = __BuildControlSecurityGroupLabel()
            parser.AddParsedSubObject(groupLabel)
            parser.AddParsedSubObject(New LiteralControl("</h3></td>" & vbCrLf & "    <td style=""text-align:right; padding-top: 9px;"">" & vbCrLf & "        "))
            userImage = __BuildControlImage1()
            parser.AddParsedSubObject(userImage)
            parser.AddParsedSubObject(New LiteralControl(" User Account" & vbCrLf & "    </td>" & vbCrLf & "    </tr>" & vbCrLf & "    </table>" & vbCrLf & "    " & vbCrLf & "     "))
            grid = __BuildControlRadGrid1()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div style=""margin-top: 8px;"">" & vbCrLf & "    "))
            returnLink = __BuildControlReturnButton()
            parser.AddParsedSubObject(returnLink)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
            actions = __BuildControlGridActions()
            parser.AddParsedSubObject(actions)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "</div>" & vbCrLf & "        "))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlpopupmessage() As HtmlControls.HtmlGenericControl
            Dim message As New HtmlControls.HtmlGenericControl("div")
            popupmessage = message
            message.ID = "popupmessage"
            DirectCast(message, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return message
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlControls.HtmlForm
            Dim form As New HtmlControls.HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim toolTipManager As RadToolTipManager
            Dim ajaxManager As RadAjaxManager
            Dim panel As RadAjaxPanel
            Dim message As HtmlControls.HtmlGenericControl
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            toolTipManager = __BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- popupmessage is used to display a message from the bottom of the screen informing the user of certain progress to their actions -->" & vbCrLf & "        "))
            message = __BuildControlpopupmessage()
            parser.AddParsedSubObject(message)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_securitygroups_viewadmembers_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As HtmlControls.HtmlHead
            Dim form As HtmlControls.HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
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
            Return -407580306
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
