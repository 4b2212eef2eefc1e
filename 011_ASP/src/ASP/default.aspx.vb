' Builds the complete control tree for the security groups administration page in code, assigns
' each named control to its page field, and renders the fixed XHTML shell around the head and
' form. At the centre is a paged, sortable, filterable grid of security groups. Its template
' columns bind icons, links and text from each group row. Each row also has a nested view, where a
' repeater lists the group's members through a parameterised SQL data source linked by
' SecurityGroupID. Around the grid sit a legend, action links and a layout combo box, and an AJAX
' manager refreshes the grid in place.
Imports System.Collections.Specialized
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_securitygroups_default_aspx
    Inherits Global.admin_securitygroups_default

    ''' <summary>
    ''' Sets the app-relative path that "~" URLs on this page resolve against, and raises the server
    ''' script timeout for requests handled by this page.
    ''' </summary>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/admin/securitygroups/default.aspx"
        Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False turns off automatic wiring of Page_ handlers by name. Every handler must
    ''' therefore be attached explicitly with AddHandler, as the builders below do.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' The base initialisation runs first, then the control tree is built, then request validation
    ''' is switched on. The tree exists before any later phase of the page life cycle uses it.
    ''' </summary>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        BuildControlTree(Me)
        ' This marks the form, query string and cookie collections for validation, so potentially
        ' dangerous input raises an exception when those collections are read.
        Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Order matters here. Culture is set before any child exists, and the head is added before the
    ''' form, because RenderPage renders children by index 0 and 1.
    ''' </summary>
    Private Sub BuildControlTree(ByVal container As admin_securitygroups_default_aspx)
        ' Forces view state to be encrypted on every request, not only when a control asks for it.
        container.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        ' The culture chosen here is the CurrentCulture that every Convert.ToString call in the
        ' binding handlers later formats with.
        InitializeCulture()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(BuildHead1())
        parser.AddParsedSubObject(BuildForm1())
        ' Replaces the default child rendering with RenderPage, so the doctype, html and body tags
        ' come from fixed strings rather than from controls.
        container.SetRenderMethodDelegate(AddressOf RenderPage)
    End Sub

    ''' <summary>
    ''' Writes the XHTML 1.1 doctype and html element around the two children. Controls(0) must stay
    ''' the head and Controls(1) the form; adding any control earlier in BuildControlTree would
    ''' shift these indices.
    ''' </summary>
    Private Sub RenderPage(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
        writer.Write(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        parameterContainer.Controls(0).RenderControl(writer)
        writer.Write(vbCrLf & "<body>" & vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(writer)
        writer.Write(vbCrLf & "</body>" & vbCrLf & "</html>")
    End Sub

    ''' <summary>
    ''' Creates a stylesheet link tag from an href. An app-relative "~" href is resolved to a client
    ''' URL when the link renders.
    ''' </summary>
    Private Function BuildStyleSheetLink(ByVal href As String) As HtmlLink
        Dim link As New HtmlLink()
        link.Href = href
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    ''' <summary>
    ''' The code block holds only an empty literal, so it adds no markup of its own to the head.
    ''' </summary>
    Private Function BuildRadCodeBlock1() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        Dim parser As IParserAccessor = codeBlock
        parser.AddParsedSubObject(New LiteralControl(""))
        Return codeBlock
    End Function

    ''' <summary>
    ''' The two stylesheets are added before the scripts and the empty title, so they appear first
    ''' inside the rendered head element.
    ''' </summary>
    Private Function BuildHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(BuildStyleSheetLink("~/App_Themes/stylesheet.css"))
        parser.AddParsedSubObject(BuildStyleSheetLink("~/App_Themes/Menu.Action.css"))
        ' The script paths start at the site root rather than "~", so they are emitted exactly as
        ' written and are not rebased on the application path.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf))
        parser.AddParsedSubObject(New HtmlTitle())
        parser.AddParsedSubObject(BuildRadCodeBlock1())
        Return head
    End Function

    ''' <summary>
    ''' The script manager is stored in its field and given only an ID; every other setting keeps
    ''' its default.
    ''' </summary>
    Private Function BuildRadScriptManager1() As RadScriptManager
        Dim scriptManager As New RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        Return scriptManager
    End Function

    ''' <summary>
    ''' AutoTooltipify makes the manager turn elements that carry a title, such as the ToolTip text
    ''' of the link buttons below, into skinned tooltips. Each tooltip opens 15 pixels down and to
    ''' the bottom right.
    ''' </summary>
    Private Function BuildRadToolTipManager1() As RadToolTipManager
        Dim toolTipManager As New RadToolTipManager()
        RadToolTipManager1 = toolTipManager
        ' The theme skin is applied before the explicit property assignments. Values set
        ' afterwards therefore override whatever the skin supplies, and the same order is kept in
        ' every builder here.
        toolTipManager.ApplyStyleSheetSkin(Me)
        toolTipManager.ID = "RadToolTipManager1"
        toolTipManager.Skin = "Windows7"
        toolTipManager.AutoTooltipify = True
        toolTipManager.OffsetY = 15
        toolTipManager.Position = ToolTipPosition.BottomRight
        Return toolTipManager
    End Function

    ''' <summary>
    ''' A single AJAX setting is registered in which RadGrid1 is both the initiator and the updated
    ''' control. Paging, sorting, filtering and row commands on the grid refresh only the grid
    ''' instead of the whole page.
    ''' </summary>
    Private Function BuildRadAjaxManager1() As RadAjaxManager
        Dim ajaxManager As New RadAjaxManager()
        RadAjaxManager1 = ajaxManager
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        Dim gridSetting As New AjaxSetting()
        gridSetting.AjaxControlID = "RadGrid1"
        Dim updatedGrid As New AjaxUpdatedControl()
        updatedGrid.ControlID = "RadGrid1"
        gridSetting.UpdatedControls.Add(updatedGrid)
        ajaxManager.AjaxSettings.Add(gridSetting)
        Return ajaxManager
    End Function

    ''' <summary>
    ''' The title icon is an alias for the same image that BindSecurityGroupImage shows for
    ''' directory-backed groups.
    ''' </summary>
    Private Function BuildImage2() As WebControls.Image
        Dim titleImage As New WebControls.Image()
        Image2 = titleImage
        titleImage.ApplyStyleSheetSkin(Me)
        titleImage.ID = "Image2"
        titleImage.ImageUrl = "~/images/securitygroups.png"
        titleImage.ImageAlign = ImageAlign.TextTop
        Return titleImage
    End Function

    ''' <summary>
    ''' This code block has no child controls. All of its output comes from RenderRadCodeBlock2,
    ''' which runs at render time, so the session is checked on each render.
    ''' </summary>
    Private Function BuildRadCodeBlock2() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock2 = codeBlock
        codeBlock.ID = "RadCodeBlock2"
        codeBlock.SetRenderMethodDelegate(AddressOf RenderRadCodeBlock2)
        Return codeBlock
    End Function

    ''' <summary>
    ''' Picks the introductory sentence from a session flag. Only a value equal to True gives the
    ''' local-only wording; any other stored value gives the wording that also names directory
    ''' groups.
    ''' </summary>
    Private Sub RenderRadCodeBlock2(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
        writer.Write(vbCrLf & "    ")
        If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
            writer.Write(vbCrLf & "        Listed below are all the Local Security Groups added to Passwordstate." & vbCrLf & "    ")
        Else
            writer.Write(vbCrLf & "        Listed below are all the Local and Active Directory Security Groups added to Passwordstate." & vbCrLf & "    ")
        End If
    End Sub

    ''' <summary>
    ''' This is the legend icon for local groups, at the same URL that BindSecurityGroupImage uses
    ''' when ADSecurityGroup is not "1", shrunk to 12 by 12 pixels.
    ''' </summary>
    Private Function BuildImage3() As WebControls.Image
        Dim localImage As New WebControls.Image()
        Image3 = localImage
        localImage.ApplyStyleSheetSkin(Me)
        localImage.ID = "Image3"
        localImage.ImageUrl = "~/images/securitygroupslocal.png"
        localImage.ImageAlign = ImageAlign.TextTop
        localImage.Height = New Unit(12, UnitType.Pixel)
        localImage.Width = New Unit(12, UnitType.Pixel)
        Return localImage
    End Function

    ''' <summary>
    ''' This is the legend icon for directory groups, matching the image chosen for rows whose
    ''' ADSecurityGroup is "1".
    ''' </summary>
    Private Function BuildImage4() As WebControls.Image
        Dim directoryImage As New WebControls.Image()
        Image4 = directoryImage
        directoryImage.ApplyStyleSheetSkin(Me)
        directoryImage.ID = "Image4"
        directoryImage.ImageUrl = "~/images/securitygroups.png"
        directoryImage.ImageAlign = ImageAlign.TextTop
        directoryImage.Height = New Unit(12, UnitType.Pixel)
        directoryImage.Width = New Unit(12, UnitType.Pixel)
        Return directoryImage
    End Function

    ''' <summary>
    ''' The directory legend entry is wrapped in its own span with a field, so that entry can be
    ''' hidden or shown as one unit, separately from the local legend entry.
    ''' </summary>
    Private Function BuildAD_UI1() As HtmlGenericControl
        Dim span As New HtmlGenericControl("span")
        AD_UI1 = span
        span.ID = "AD_UI1"
        Dim parser As IParserAccessor = span
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;"))
        parser.AddParsedSubObject(BuildImage4())
        parser.AddParsedSubObject(New LiteralControl(" Active Directory Security Group"))
        Return span
    End Function

    ''' <summary>
    ''' The label is never rendered because Visible is False. It only carries the row's
    ''' SecurityGroupID inside the nested view, where code can find it as "Label1".
    ''' </summary>
    Private Function BuildSecurityGroupIDLabel() As Label
        Dim idLabel As New Label()
        idLabel.TemplateControl = Me
        idLabel.ApplyStyleSheetSkin(Me)
        idLabel.ID = "Label1"
        idLabel.Visible = False
        AddHandler idLabel.DataBinding, AddressOf BindSecurityGroupIDLabel
        Return idLabel
    End Function

    ''' <summary>
    ''' Reads SecurityGroupID through the page's current data item. The text is left untouched when
    ''' no item is being bound.
    ''' </summary>
    Public Sub BindSecurityGroupIDLabel(ByVal sender As Object, ByVal e As EventArgs)
        Dim idLabel As Label = CType(sender, Label)
        If Page.GetDataItem() IsNot Nothing Then
            idLabel.Text = Convert.ToString(Eval("SecurityGroupID"), CultureInfo.CurrentCulture)
        End If
    End Sub

    ''' <summary>
    ''' The member icon is a fixed image with no binding handler. Its inline style pins it to 12 by
    ''' 12 pixels, next to the name text.
    ''' </summary>
    Private Function BuildMemberImage() As WebControls.Image
        Dim memberImage As New WebControls.Image()
        memberImage.TemplateControl = Me
        memberImage.ApplyStyleSheetSkin(Me)
        memberImage.ID = "SecurityGroupImage2"
        memberImage.BorderWidth = New Unit(0, UnitType.Pixel)
        memberImage.ImageUrl = "~/images/useraccount.png"
        DirectCast(memberImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; width: 12px; height: 12px;")
        Return memberImage
    End Function

    ''' <summary>
    ''' Four static strings interleave with three bound strings in the order static, bound and so
    ''' on. For first name F, surname S and user ID U the output is "F S (U)", followed by a line
    ''' break and the closing div opened in BuildMemberItem.
    ''' </summary>
    Private Function BuildMemberLiteral() As DataBoundLiteralControl
        Dim memberLiteral As New DataBoundLiteralControl(4, 3)
        memberLiteral.TemplateControl = Me
        memberLiteral.SetStaticString(0, vbCrLf & "                     ")
        memberLiteral.SetStaticString(1, " " & vbCrLf & "                     ")
        memberLiteral.SetStaticString(2, " " & vbCrLf & "                     (")
        memberLiteral.SetStaticString(3, ") " & vbCrLf & "                     <br />" & vbCrLf & "                </div>" & vbCrLf & vbCrLf & "          ")
        AddHandler memberLiteral.DataBinding, AddressOf BindMemberLiteral
        Return memberLiteral
    End Function

    ''' <summary>
    ''' Each of the three values is HTML-encoded before rendering, so markup characters in a user's
    ''' name or ID display as text.
    ''' </summary>
    Public Sub BindMemberLiteral(ByVal sender As Object, ByVal e As EventArgs)
        Dim memberLiteral As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' The binding container is the RepeaterItem created from BuildMemberItem, so its DataItem
        ' is one row from the member query.
        Dim item As RepeaterItem = CType(memberLiteral.BindingContainer, RepeaterItem)
        memberLiteral.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(item.DataItem, "FirstName"), CultureInfo.CurrentCulture)))
        memberLiteral.SetDataBoundString(1, HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(item.DataItem, "Surname"), CultureInfo.CurrentCulture)))
        memberLiteral.SetDataBoundString(2, HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(item.DataItem, "UserID"), CultureInfo.CurrentCulture)))
    End Sub

    ''' <summary>
    ''' The opening literal starts a padded div. Its closing tag is inside static string 3 of the
    ''' literal from BuildMemberLiteral, so both pieces have to change together.
    ''' </summary>
    Private Sub BuildMemberItem(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "             " & vbCrLf & "                 <div style=""padding-left: 83px; padding-bottom: 3px;"">" & vbCrLf & "                     "))
        parser.AddParsedSubObject(BuildMemberImage())
        parser.AddParsedSubObject(BuildMemberLiteral())
    End Sub

    ''' <summary>
    ''' One item is created per member row that SqlDataSource2 returns. When the query returns no
    ''' rows, the repeater renders nothing.
    ''' </summary>
    Private Function BuildMemberRepeater() As Repeater
        Dim memberRepeater As New Repeater()
        memberRepeater.TemplateControl = Me
        memberRepeater.ItemTemplate = New CompiledTemplateBuilder(AddressOf BuildMemberItem)
        memberRepeater.ID = "Repeater1"
        memberRepeater.DataSourceID = "SqlDataSource2"
        Return memberRepeater
    End Function

    ''' <summary>
    ''' Builds the content shown when a group row is expanded: the hidden ID label, then the member
    ''' repeater.
    ''' </summary>
    Private Sub BuildNestedView(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- Don't need to see the following label - it's just there so we can test in the RadGrid1_PreRender method if we need to hide the expansion arrow image if there are no records -->" & vbCrLf & "        "))
        parser.AddParsedSubObject(BuildSecurityGroupIDLabel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "        "))
        parser.AddParsedSubObject(BuildMemberRepeater())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
    End Sub

    ''' <summary>
    ''' Two-way extraction for the nested view. It returns SecurityGroupID from the hidden label's
    ''' text, or an empty dictionary when "Label1" is not found in the container.
    ''' </summary>
    Public Function ExtractNestedViewValues(ByVal container As Control) As IOrderedDictionary
        Dim idLabel As Label = CType(container.FindControl("Label1"), Label)
        Dim values As New OrderedDictionary()
        If idLabel IsNot Nothing Then
            values("SecurityGroupID") = idLabel.Text
        End If
        Return values
    End Function

    ''' <summary>
    ''' Sets the text, icon and pointer cursor shared by every entry of the row action menu.
    ''' </summary>
    Private Function BuildActionMenuItem(ByVal text As String, ByVal imageUrl As String) As RadMenuItem
        Dim menuItem As New RadMenuItem()
        menuItem.ApplyStyleSheetSkin(Me)
        menuItem.Text = text
        menuItem.ImageUrl = imageUrl
        DirectCast(menuItem, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return menuItem
    End Function

    ''' <summary>
    ''' The root item is only an icon that opens the four actions. It has its own hover and expanded
    ''' images, and its child group is offset slightly to line up with the icon.
    ''' </summary>
    Private Function BuildActionsRootItem() As RadMenuItem
        Dim rootItem As New RadMenuItem()
        rootItem.ApplyStyleSheetSkin(Me)
        rootItem.GroupSettings.OffsetY = 2
        rootItem.GroupSettings.OffsetX = 1
        ' With PostBack False, clicking the root only expands the menu. A postback to ItemClick
        ' comes from choosing one of the child actions.
        rootItem.PostBack = False
        DirectCast(rootItem, IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
        rootItem.ImageUrl = "~/images/action2.png"
        rootItem.HoveredImageUrl = "~/images/action2_hover.png"
        rootItem.ExpandedImageUrl = "~/images/action2_expanded.png"
        rootItem.Items.Add(BuildActionMenuItem("Manage Members", "~/images/group.png"))
        rootItem.Items.Add(BuildActionMenuItem("Reset Any Accepted UAPs For Members", "~/images/reset.png"))
        rootItem.Items.Add(BuildActionMenuItem("Manual Synchronization", "~/images/compare.gif"))
        rootItem.Items.Add(BuildActionMenuItem("Delete", "~/images/delete.gif"))
        Return rootItem
    End Function

    ''' <summary>
    ''' One menu is created in each grid row, because it lives in a column's item template. Its
    ''' default skins are turned off in favour of the "Action" skin, with transparent colours so it
    ''' blends into the row.
    ''' </summary>
    Private Function BuildActionsMenu() As RadMenu
        Dim actionsMenu As New RadMenu()
        actionsMenu.TemplateControl = Me
        actionsMenu.ApplyStyleSheetSkin(Me)
        actionsMenu.ID = "RadMenu1"
        actionsMenu.EnableEmbeddedSkins = False
        actionsMenu.Skin = "Action"
        DirectCast(actionsMenu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px;")
        ' The client function named here runs before the server ItemClick event, when a menu item
        ' is being clicked.
        actionsMenu.OnClientItemClicking = "onGridMenuClicked"
        actionsMenu.BorderColor = System.Drawing.Color.Transparent
        actionsMenu.BackColor = System.Drawing.Color.Transparent
        actionsMenu.ForeColor = System.Drawing.Color.Transparent
        actionsMenu.ClickToOpen = True
        ' Durations of 1 make the expand and collapse animations effectively instant.
        actionsMenu.ExpandAnimation.Duration = 1
        actionsMenu.CollapseAnimation.Duration = 1
        actionsMenu.Items.Add(BuildActionsRootItem())
        AddHandler actionsMenu.ItemClick, AddressOf RadMenu1_ItemClick
        Return actionsMenu
    End Function

    ''' <summary>
    ''' This is the item template body for the Actions column: a single action menu, padded by
    ''' whitespace literals.
    ''' </summary>
    Private Sub BuildActionsItem(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(BuildActionsMenu())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
    End Sub

    ''' <summary>
    ''' Filtering is turned off because the column holds only the menu and is bound to no field. Its
    ''' data cells are fixed at 60 pixels wide.
    ''' </summary>
    Private Function BuildActionsColumn() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(AddressOf BuildActionsItem, Nothing)
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        column.ItemStyle.Width = New Unit(60, UnitType.Pixel)
        Return column
    End Function

    ''' <summary>
    ''' No ImageUrl is set at build time. The URL is chosen per row in BindSecurityGroupImage.
    ''' </summary>
    Private Function BuildSecurityGroupImage() As WebControls.Image
        Dim groupImage As New WebControls.Image()
        groupImage.TemplateControl = Me
        groupImage.ApplyStyleSheetSkin(Me)
        groupImage.ID = "SecurityGroupImage"
        groupImage.BorderWidth = New Unit(0, UnitType.Pixel)
        DirectCast(groupImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; width: 12px; height: 12px;")
        AddHandler groupImage.DataBinding, AddressOf BindSecurityGroupImage
        Return groupImage
    End Function

    ''' <summary>
    ''' Uses the grid row's DataItem rather than the page's current item to read ADSecurityGroup.
    ''' </summary>
    Public Sub BindSecurityGroupImage(ByVal sender As Object, ByVal e As EventArgs)
        Dim groupImage As WebControls.Image = CType(sender, WebControls.Image)
        Dim item As GridItem = CType(groupImage.BindingContainer, GridItem)
        ' A value of "1" gives the directory-group icon, and any other value gives the local-group
        ' icon. For example, "1" selects securitygroups.png and "0" selects
        ' securitygroupslocal.png.
        groupImage.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(item.DataItem, "ADSecurityGroup") = "1", "~/images/securitygroups.png", "~/images/securitygroupslocal.png"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' This literal has one static slot and one bound slot. Only the bound slot is set, so it
    ''' renders nothing but the group name.
    ''' </summary>
    Private Function BuildSecurityGroupNameLiteral() As DataBoundLiteralControl
        Dim nameLiteral As New DataBoundLiteralControl(1, 1)
        AddHandler nameLiteral.DataBinding, AddressOf BindSecurityGroupNameLiteral
        Return nameLiteral
    End Function

    ''' <summary>
    ''' The group name is HTML-encoded, so it displays literally inside the link text.
    ''' </summary>
    Public Sub BindSecurityGroupNameLiteral(ByVal sender As Object, ByVal e As EventArgs)
        Dim nameLiteral As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        nameLiteral.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(Eval("SecurityGroupName"), CultureInfo.CurrentCulture)))
    End Sub

    ''' <summary>
    ''' The link carries the command name "EditSecurityGroup". A click bubbles up through the grid
    ''' row as a command with that name and the argument set in BindSecurityGroupLink.
    ''' </summary>
    Private Function BuildSecurityGroupLink() As LinkButton
        Dim groupLink As New LinkButton()
        groupLink.TemplateControl = Me
        groupLink.ApplyStyleSheetSkin(Me)
        groupLink.ID = "LinkButton1"
        groupLink.CommandName = "EditSecurityGroup"
        Dim parser As IParserAccessor = groupLink
        parser.AddParsedSubObject(BuildSecurityGroupNameLiteral())
        AddHandler groupLink.DataBinding, AddressOf BindSecurityGroupLink
        Return groupLink
    End Function

    ''' <summary>
    ''' Joins the two fields with an inverted question mark separator, so a handler can split the
    ''' argument back apart. For a directory group with ID 42 the argument is "1¿42".
    ''' </summary>
    Public Sub BindSecurityGroupLink(ByVal sender As Object, ByVal e As EventArgs)
        Dim groupLink As LinkButton = CType(sender, LinkButton)
        groupLink.CommandArgument = Convert.ToString(String.Format("{0}¿{1}", Eval("ADSecurityGroup"), Eval("SecurityGroupID")), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Wraps the member count in parentheses after the link. For example, Members 5 renders as
    ''' "(5)".
    ''' </summary>
    Private Function BuildMembersCountLiteral() As DataBoundLiteralControl
        Dim countLiteral As New DataBoundLiteralControl(2, 1)
        countLiteral.TemplateControl = Me
        countLiteral.SetStaticString(0, vbCrLf & "                (")
        countLiteral.SetStaticString(1, ")" & vbCrLf & "            ")
        AddHandler countLiteral.DataBinding, AddressOf BindMembersCountLiteral
        Return countLiteral
    End Function

    ''' <summary>
    ''' The count is turned into a string and HTML-encoded before it is placed between the
    ''' parentheses.
    ''' </summary>
    Public Sub BindMembersCountLiteral(ByVal sender As Object, ByVal e As EventArgs)
        Dim countLiteral As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        countLiteral.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Eval("Members").ToString()), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Row layout for the name column: the type icon, then the group link, then the member count.
    ''' </summary>
    Private Sub BuildSecurityGroupNameItem(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(BuildSecurityGroupImage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "             "))
        parser.AddParsedSubObject(BuildSecurityGroupLink())
        parser.AddParsedSubObject(BuildMembersCountLiteral())
    End Sub

    ''' <summary>
    ''' DataField and SortExpression link this template column to SecurityGroupName, so the column
    ''' can be sorted and filtered even though its cells are rendered by a template.
    ''' </summary>
    Private Function BuildSecurityGroupNameColumn() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(AddressOf BuildSecurityGroupNameItem, Nothing)
        column.UniqueName = "SecurityGroupName"
        column.DataField = "SecurityGroupName"
        column.SortExpression = "SecurityGroupName"
        column.HeaderText = "Security Group"
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        ' Typing into the filter box posts back without pressing a filter button. With the AJAX
        ' setting above, that is a partial refresh of the grid.
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    ''' <summary>
    ''' The bound description sits between two whitespace-only static strings.
    ''' </summary>
    Private Function BuildDescriptionLiteral() As DataBoundLiteralControl
        Dim descriptionLiteral As New DataBoundLiteralControl(2, 1)
        descriptionLiteral.TemplateControl = Me
        descriptionLiteral.SetStaticString(0, vbCrLf & "             ")
        descriptionLiteral.SetStaticString(1, vbCrLf & "             ")
        AddHandler descriptionLiteral.DataBinding, AddressOf BindDescriptionLiteral
        Return descriptionLiteral
    End Function

    Public Sub BindDescriptionLiteral(ByVal sender As Object, ByVal e As EventArgs)
        Dim descriptionLiteral As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' IIf evaluates both of its branches, so Eval("Description") is encoded even when the
        ' emptiness test on the row's DataItem chooses the nbsp branch.
        Dim item As GridItem = CType(descriptionLiteral.BindingContainer, GridItem)
        ' An empty description renders &nbsp; so the cell is not collapsed. Any other description
        ' is HTML-encoded.
        descriptionLiteral.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(item.DataItem, "Description").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("Description").ToString())), CultureInfo.CurrentCulture))
    End Sub

    Private Sub BuildDescriptionItem(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(BuildDescriptionLiteral())
    End Sub

    ''' <summary>
    ''' A string DataType lets the filter menu offer text comparisons on Description, and
    ''' AutoPostBackOnFilter applies a filter as soon as it is entered.
    ''' </summary>
    Private Function BuildDescriptionColumn() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(AddressOf BuildDescriptionItem, Nothing)
        column.DataField = "Description"
        column.UniqueName = "Description"
        column.SortExpression = "Description"
        column.HeaderText = "Description"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    ''' <summary>
    ''' The URL is set per row in BindSecurityGroupSecondaryAuthentication's handler,
    ''' BindSecondaryAuthenticationImage. Only vertical alignment is fixed here.
    ''' </summary>
    Private Function BuildSecondaryAuthenticationImage() As WebControls.Image
        Dim authenticationImage As New WebControls.Image()
        authenticationImage.TemplateControl = Me
        authenticationImage.ApplyStyleSheetSkin(Me)
        authenticationImage.ID = "SecondaryAuthenticationImage"
        authenticationImage.BorderWidth = New Unit(0, UnitType.Pixel)
        DirectCast(authenticationImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler authenticationImage.DataBinding, AddressOf BindSecondaryAuthenticationImage
        Return authenticationImage
    End Function

    ''' <summary>
    ''' Every value other than the string "-1" counts as enabled. For example, "3" shows
    ''' enabled.gif, and "-1" shows the blank spacer.gif so the cell stays empty.
    ''' </summary>
    Public Sub BindSecondaryAuthenticationImage(ByVal sender As Object, ByVal e As EventArgs)
        Dim authenticationImage As WebControls.Image = CType(sender, WebControls.Image)
        Dim item As GridItem = CType(authenticationImage.BindingContainer, GridItem)
        authenticationImage.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(item.DataItem, "SecondaryAuthentication").ToString() <> "-1", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
    End Sub

    Private Sub BuildSecondaryAuthenticationItem(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(BuildSecondaryAuthenticationImage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
    End Sub

    ''' <summary>
    ''' The column is fixed in place (Reorderable False), cannot be filtered, has a centred
    ''' 140-pixel header and can still be sorted on SecondaryAuthentication.
    ''' </summary>
    Private Function BuildSecondaryAuthenticationColumn() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(AddressOf BuildSecondaryAuthenticationItem, Nothing)
        column.DataField = "SecondaryAuthentication"
        column.UniqueName = "SecondaryAuthentication"
        column.SortExpression = "SecondaryAuthentication"
        column.HeaderText = "Authentication Options"
        column.DataType = GetType(String)
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
        column.HeaderStyle.Width = New Unit(140, UnitType.Pixel)
        column.Reorderable = False
        column.AllowFiltering = False
        Return column
    End Function

    ''' <summary>
    ''' Like the authentication image, this one gets its URL only while the row is being bound.
    ''' </summary>
    Private Function BuildUAPEnabledImage() As WebControls.Image
        Dim uapImage As New WebControls.Image()
        uapImage.TemplateControl = Me
        uapImage.ApplyStyleSheetSkin(Me)
        uapImage.ID = "UAPEnabledImage"
        uapImage.BorderWidth = New Unit(0, UnitType.Pixel)
        DirectCast(uapImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler uapImage.DataBinding, AddressOf BindUAPEnabledImage
        Return uapImage
    End Function

    ''' <summary>
    ''' Only the exact string "True" shows the enabled icon. "False", an empty value or "1" all show
    ''' the spacer.
    ''' </summary>
    Public Sub BindUAPEnabledImage(ByVal sender As Object, ByVal e As EventArgs)
        Dim uapImage As WebControls.Image = CType(sender, WebControls.Image)
        Dim item As GridItem = CType(uapImage.BindingContainer, GridItem)
        uapImage.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(item.DataItem, "UAPEnabled").ToString() = "True", "~/images/enabled.gif", "~/images/spacer.gif"), CultureInfo.CurrentCulture)
    End Sub

    Private Sub BuildUAPEnabledItem(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(BuildUAPEnabledImage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
    End Sub

    ''' <summary>
    ''' Sortable by UAPEnabled but neither filterable nor movable, with a centred 100-pixel header.
    ''' </summary>
    Private Function BuildUAPEnabledColumn() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(AddressOf BuildUAPEnabledItem, Nothing)
        column.DataField = "UAPEnabled"
        column.UniqueName = "UAPEnabled"
        column.SortExpression = "UAPEnabled"
        column.HeaderText = "UAP"
        column.DataType = GetType(String)
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
        column.HeaderStyle.Width = New Unit(100, UnitType.Pixel)
        column.Reorderable = False
        column.AllowFiltering = False
        Return column
    End Function

    ''' <summary>
    ''' A plain bound date column for the last directory sync time. Values are formatted by the
    ''' grid, sorting is allowed and filtering is not.
    ''' </summary>
    Private Function BuildADSyncTimeColumn() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "ADSyncTime"
        column.HeaderText = "Last AD Sync"
        column.SortExpression = "ADSyncTime"
        column.UniqueName = "ADSyncTime"
        column.DataType = GetType(DateTime)
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
        column.HeaderStyle.Width = New Unit(140, UnitType.Pixel)
        column.AllowFiltering = False
        Return column
    End Function

    ''' <summary>
    ''' Configures the grid's top-level table: the nested view template, data keys, the six columns
    ''' in display order, and how the nested view's data source relates to each row.
    ''' </summary>
    Private Sub BuildMasterTableView(ByVal tableView As GridTableView)
        ' The extract method is passed as well as the build method, so values in the nested view
        ' can be read back through ExtractNestedViewValues.
        tableView.NestedViewTemplate = New CompiledBindableTemplateBuilder(AddressOf BuildNestedView, AddressOf ExtractNestedViewValues)
        ' The same six fields are kept as data keys on the server and exposed to client script.
        ' Code on either side can read, for example, ObjectSID for a row without a hidden column.
        tableView.DataKeyNames = New String() {"SecurityGroupID", "SecurityGroupName", "ADSecurityGroup", "ADDomainNetBIOS", "ADSyncTime", "ObjectSID"}
        tableView.ClientDataKeyNames = New String() {"SecurityGroupID", "SecurityGroupName", "ADSecurityGroup", "ADDomainNetBIOS", "ADSyncTime", "ObjectSID"}
        tableView.HierarchyLoadMode = GridChildLoadMode.ServerBind
        tableView.Columns.Add(BuildActionsColumn())
        tableView.Columns.Add(BuildSecurityGroupNameColumn())
        tableView.Columns.Add(BuildDescriptionColumn())
        tableView.Columns.Add(BuildSecondaryAuthenticationColumn())
        tableView.Columns.Add(BuildUAPEnabledColumn())
        tableView.Columns.Add(BuildADSyncTimeColumn())
        ' The nested view uses the same member data source as the repeater inside it.
        tableView.NestedViewSettings.DataSourceID = "SqlDataSource2"
        ' This relation pairs the master row's SecurityGroupID with the detail field of the same
        ' name, which is the field the member query filters on through @SecurityGroupID.
        Dim relationFields As New GridRelationFields()
        relationFields.DetailKeyField = "SecurityGroupID"
        relationFields.MasterKeyField = "SecurityGroupID"
        tableView.NestedViewSettings.ParentTableRelation.Add(relationFields)
    End Sub

    ''' <summary>
    ''' Builds the main grid: skinned, paged at 10 rows with next, previous and numeric pager links,
    ''' sortable, and filterable by column. Columns come only from BuildMasterTableView, because
    ''' automatic generation is off.
    ''' </summary>
    Private Function BuildRadGrid1() As RadGrid
        Dim grid As New RadGrid()
        RadGrid1 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid1"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Windows7"
        grid.AutoGenerateColumns = False
        ' This also writes AllowColumnResize as a raw attribute on the control, in addition to the
        ' ClientSettings.Resizing flag set further down.
        DirectCast(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        grid.ShowStatusBar = True
        grid.EnableLinqExpressions = False
        ' The starting page size of 10 matches the "Reset to 10 Records" choice in the layout
        ' combo box.
        grid.PageSize = 10
        grid.PagerStyle.Mode = GridPagerMode.NextPrevAndNumeric
        grid.AllowFilteringByColumn = True
        BuildMasterTableView(grid.MasterTableView)
        ' With CaseSensitive False, column filters match text regardless of case. For example,
        ' "admin" matches a group named "Admins".
        grid.GroupingSettings.CaseSensitive = False
        grid.ClientSettings.AllowColumnsReorder = True
        ' Users can drag columns, but the new order is applied on the server through a postback
        ' rather than only in the browser.
        grid.ClientSettings.ReorderColumnsOnClient = False
        grid.ClientSettings.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
        grid.ClientSettings.EnableRowHoverStyle = True
        grid.ClientSettings.Selecting.AllowRowSelect = False
        grid.ClientSettings.Resizing.AllowResizeToFit = True
        grid.ClientSettings.Resizing.AllowColumnResize = True
        grid.ClientSettings.Resizing.AllowRowResize = False
        grid.ClientSettings.Resizing.ResizeGridOnColumnResize = False
        grid.ClientSettings.Resizing.ClipCellContentOnResize = False
        grid.ClientSettings.Resizing.EnableRealTimeResize = False
        grid.FilterMenu.Skin = "Windows7"
        grid.FilterMenu.EnableTheming = True
        grid.FilterMenu.CollapseAnimation.Type = AnimationType.OutQuint
        grid.FilterMenu.CollapseAnimation.Duration = 200
        Return grid
    End Function

    ''' <summary>
    ''' Supplies member rows for the nested view and repeater, one row per user in the given group.
    ''' </summary>
    Private Function BuildSqlDataSource2() As SqlDataSource
        Dim dataSource As New SqlDataSource()
        SqlDataSource2 = dataSource
        dataSource.ID = "SqlDataSource2"
        dataSource.ProviderName = "System.Data.SqlClient"
        ' The group ID reaches SQL only through the @SecurityGroupID parameter and is never
        ' concatenated into the text. Rows come back sorted by first name, then surname.
        dataSource.SelectCommand = "SELECT SecurityGroupsMembership.SecurityGroupID, UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname FROM [UserAccounts] INNER JOIN [SecurityGroupsMembership] on SecurityGroupsMembership.UserID = UserAccounts.UserID WHERE SecurityGroupID=@SecurityGroupID ORDER BY Firstname, Surname"
        Dim groupParameter As New WebControls.Parameter()
        groupParameter.Name = "SecurityGroupID"
        ' The parameter has no default value, so its value has to come from the grid's parent
        ' relation when the nested view binds.
        dataSource.SelectParameters.Add(groupParameter)
        ' Resolves the named connection string from configuration once, when the control is built.
        dataSource.ConnectionString = System.Web.Compilation.ConnectionStringsExpressionBuilder.GetConnectionString("PasswordstateConnectionString")
        Return dataSource
    End Function

    ''' <summary>
    ''' CausesValidation False lets this link post back even if validators elsewhere on the page
    ''' would fail.
    ''' </summary>
    Private Function BuildAddLocalSGButton() As LinkButton
        Dim button As New LinkButton()
        AddLocalSGButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AddLocalSGButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.ToolTip = "Add a Local Security Group to Passwordstate"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Add Local Security Group"))
        Return button
    End Function

    ''' <summary>
    ''' This is the directory counterpart of the local add link. It sits inside AD_UI2, so it can be
    ''' hidden together with its trailing separator.
    ''' </summary>
    Private Function BuildAddADSGButton() As LinkButton
        Dim button As New LinkButton()
        AddADSGButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AddADSGButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.ToolTip = "Add an Active Directory Security Group to Passwordstate"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Add Active Directory Security Group"))
        Return button
    End Function

    ''' <summary>
    ''' Wraps the directory add link and its "|" separator, so hiding the span removes both without
    ''' leaving a dangling separator.
    ''' </summary>
    Private Function BuildAD_UI2() As HtmlGenericControl
        Dim span As New HtmlGenericControl("span")
        AD_UI2 = span
        span.ID = "AD_UI2"
        Dim parser As IParserAccessor = span
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(BuildAddADSGButton())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
        Return span
    End Function

    ''' <summary>
    ''' The help link stays client-side only, with validation skipped as well.
    ''' </summary>
    Private Function BuildHelpButton() As LinkButton
        Dim button As New LinkButton()
        HelpButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "HelpButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.ToolTip = "Show help information"
        ' Opens the page's help in a window of the top-level frame, sized 850 by 510. Returning
        ' false cancels the link's own postback.
        button.OnClientClick = "top.openMyRadWindow('/help/admin/securitygroups/default.aspx', '850', '510'); return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Help"))
        Return button
    End Function

    ''' <summary>
    ''' Builds one combo entry. Its Value is what the server reads when the selection posts back.
    ''' </summary>
    Private Function BuildGridActionItem(ByVal text As String, ByVal value As String, ByVal imageUrl As String) As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = text
        comboItem.Value = value
        comboItem.ImageUrl = imageUrl
        Return comboItem
    End Function

    ''' <summary>
    ''' The combo box posts back on every selection change, after the named client function has run
    ''' for the change in progress.
    ''' </summary>
    Private Function BuildGridActionsComboBox() As RadComboBox
        Dim comboBox As New RadComboBox()
        GridActionsComboBox = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "GridActionsComboBox"
        comboBox.Skin = "Windows7"
        comboBox.Width = New Unit(150, UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.OnClientSelectedIndexChanging = "GridActionsIndexChanging"

        ' The first entry is an italic prompt with no value, used as a heading rather than an
        ' action.
        Dim headerItem As New RadComboBoxItem()
        headerItem.ApplyStyleSheetSkin(Me)
        headerItem.Text = "Grid Layout Actions..."
        headerItem.Font.Italic = True
        comboBox.Items.Add(headerItem)

        ' A separator entry with empty text divides the prompt from the real actions.
        Dim separatorItem As New RadComboBoxItem()
        separatorItem.ApplyStyleSheetSkin(Me)
        separatorItem.Text = ""
        separatorItem.IsSeparator = True
        comboBox.Items.Add(separatorItem)

        ' Values are "Save" for saving the layout and page sizes for the rest. "0" goes with the
        ' "Reset to All Records" text.
        comboBox.Items.Add(BuildGridActionItem("Save Grid Layout", "Save", "/images/savegridlayout.png"))
        comboBox.Items.Add(BuildGridActionItem("Reset to 10 Records", "10", "/images/records_10.png"))
        comboBox.Items.Add(BuildGridActionItem("Reset to 15 Records", "15", "/images/records_15.png"))
        comboBox.Items.Add(BuildGridActionItem("Reset to 20 Records", "20", "/images/records_20.png"))
        comboBox.Items.Add(BuildGridActionItem("Reset to All Records", "0", "/images/records_25.png"))
        Return comboBox
    End Function

    ''' <summary>
    ''' Keeps the combo box inline with the action links by wrapping it in a div styled
    ''' display:inline.
    ''' </summary>
    Private Function BuildGridActions() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        GridActions = div
        div.ID = "GridActions"
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(BuildGridActionsComboBox())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return div
    End Function

    ''' <summary>
    ''' The panel fills its container and holds all visible page content, in order: title, intro
    ''' text, legend, grid, member data source, then the action links and combo box.
    ''' </summary>
    Private Function BuildMainPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        panel.Width = New Unit(100, UnitType.Percentage)
        panel.Height = New Unit(100, UnitType.Percentage)
        panel.CssClass = "mainPanel"
        Dim parser As IParserAccessor = panel
        ' The literals in this panel open two divs. Both are closed by the final literal added to
        ' this panel, so the markup is only balanced once every part here has been added.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""title"">"))
        parser.AddParsedSubObject(BuildImage2())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Security Groups</div> " & vbCrLf & "    <div class=""line"" style=""width: 180px; margin-top: 2px;""></div> " & vbCrLf & "    "))
        parser.AddParsedSubObject(BuildRadCodeBlock2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <br /><br />" & vbCrLf & "    " & vbCrLf & "    <table cellpadding=""0"" cellspacing=""0"" width=""100%"">" & vbCrLf & "    <tr>" & vbCrLf & "    <td style=""padding-bottom: 3px; float: right;"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(BuildImage3())
        parser.AddParsedSubObject(New LiteralControl(" Local Security Group" & vbCrLf & "        "))
        parser.AddParsedSubObject(BuildAD_UI1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "      </td>" & vbCrLf & "    </tr>" & vbCrLf & "    </table>" & vbCrLf & "    " & vbCrLf & "     <!-- HierarchyLoadMode is required as part of MasterTableView so the expand/collapse images show for the Security Groups rows -->" & vbCrLf & "     "))
        ' The grid is placed after the legend table and before the data source its nested view
        ' refers to by ID.
        parser.AddParsedSubObject(BuildRadGrid1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & " "))
        ' The data source renders no markup. Only its position in the tree and its ID matter to
        ' the grid and the repeater that point to it.
        parser.AddParsedSubObject(BuildSqlDataSource2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div style=""margin-top: 8px;"">" & vbCrLf & "    "))
        parser.AddParsedSubObject(BuildAddLocalSGButton())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
        parser.AddParsedSubObject(BuildAD_UI2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(BuildHelpButton())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
        parser.AddParsedSubObject(BuildGridActions())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "</div>" & vbCrLf & "        "))
        Return panel
    End Function

    ''' <summary>
    ''' An empty div with the popupmessage class, stored in a field so its content and visibility
    ''' can be set from code.
    ''' </summary>
    Private Function BuildPopupMessage() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        popupmessage = div
        div.ID = "popupmessage"
        DirectCast(div, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return div
    End Function

    ''' <summary>
    ''' The form holds the script, tooltip and AJAX managers first, then the outer page container
    ''' with the main panel and the popup div.
    ''' </summary>
    Private Function BuildForm1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        ' The script manager is added first in the form, ahead of the Rad controls that register
        ' their scripts with it.
        parser.AddParsedSubObject(BuildRadScriptManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        parser.AddParsedSubObject(BuildRadToolTipManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(BuildRadAjaxManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(BuildMainPanel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- popupmessage is used to display a message from the bottom of the screen informing the user of certain progress to their actions -->" & vbCrLf & "        "))
        parser.AddParsedSubObject(BuildPopupMessage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        Return form
    End Function

End Class
End Namespace
