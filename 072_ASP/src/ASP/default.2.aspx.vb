' Builds the password column, strength column and expiry column of the passwords RadGrid, along
' with the grid's settings, the panel and div that hold it, a favorites heading and a set of
' context-menu items. Control flows from __BuildControlSearchResults_Div to
' __BuildControlPasswordsPanel, then to __BuildControlRadGrid1, then to the MasterTableView setup
' and finally to the column builders. The column templates are instantiated once per grid row.
' Their DataBinding handlers run later, when the grid binds, and read the row's fields through
' Me.Eval. The build methods also store the created controls in page fields such as RadGrid1,
' PasswordsPanel, SearchResults_Div, Image7 and RadCodeBlock3, so other page code can reach them.
Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Drawing
Imports System.Drawing.Color
Imports System.ComponentModel
Imports System.Web.HttpContext
Imports System.Text
Imports System.Security.Cryptography
Imports System.Collections.Generic
Imports System.Reflection
Imports System.Web
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.AttributeCollection
Imports System.Web.Mail
Imports System.Web.Configuration
Imports System.Web.Security
Imports Microsoft.VisualBasic
Imports System.Object
Imports System.Web.UI.WebControls.RadioButtonList
Imports System.Globalization

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits passwords_shared_default

    ''' <summary>
    ''' Hides its div when the row's ProvideAccessReason compares equal to "True" and shows it
    ''' otherwise. This is the exact inverse of __DataBinding__control189, so the two divs in a
    ''' password cell normally have opposite visibility.
    ''' </summary>
    Public Sub __DataBinding__control185(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target1 As System.Web.UI.HtmlControls.HtmlGenericControl
        target1 = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim BindingContainer As Telerik.Web.UI.GridItem
        ' The cast requires the control to sit inside a Telerik GridItem. If the control is placed
        ' anywhere else, CType throws InvalidCastException before Visible is set.
        BindingContainer = CType(target1.BindingContainer, Telerik.Web.UI.GridItem)
        ' IIf returns the strings "False" or "True", and VB converts them to Boolean when
        ' assigning Visible. A row flagged "True" therefore gets Visible = False here.
        target1.Visible = (IIf((Me.Eval("ProvideAccessReason") = "True"), "False", "True"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As System.Web.UI.DataBoundLiteralControl
        ' Creates a literal with one static slot and one data-bound slot. Since no static string
        ' is set, the literal renders only the bound text supplied in __DataBind__control191.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control191)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Runs per row when the grid binds. It fills the literal inside MaskedPasswordButton2 with the
    ''' MaskPassword result for the row's Password field.
    ''' </summary>
    Public Sub __DataBind__control191(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim __container As Telerik.Web.UI.GridItem
        __container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Me.Eval reads the data item currently being bound, which is the grid row. CType to
        ' String turns the field into the argument MaskPassword expects before the result is
        ' formatted with the current culture.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CType((Me.Eval("Password")), String)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control190() As System.Web.UI.WebControls.LinkButton
        ' Builds the clickable masked-password link that sits in the access-reason div. Its text
        ' is the masked literal from __BuildControl__control191, and its per-row attributes are
        ' added in __DataBinding__control190.
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        __ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        __ctrl.ID = "MaskedPasswordButton2"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        ' Calls the client-side ProvideAccessReason function with the link's id and the action
        ' 'View'. The trailing "return false" stops the LinkButton from posting back, so the click
        ' is handled in the browser.
        __ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
        __ctrl.Attributes.Add("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim __t As System.Web.UI.DataBoundLiteralControl
        __t = Me.__BuildControl__control191()
        ' The masked literal is added as the link's child content, so the link's visible text is
        ' whatever MaskPassword produced for the row.
        __parser.AddParsedSubObject(__t)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control190)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Stores the row's details on the link as a custom hiddenValues attribute that client script
    ''' can read. The eight fields are joined with "¿" in a fixed order.
    ''' </summary>
    Public Sub __DataBinding__control190(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target2 As System.Web.UI.WebControls.LinkButton
        target2 = CType(sender, System.Web.UI.WebControls.LinkButton)
        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(target2.BindingContainer, Telerik.Web.UI.GridItem)
        ' The fields are, in order: PasswordID, Title, an empty slot, the masked password,
        ' strength text, Username, Description and PasswordListID. For example, ID 42, title Mail,
        ' user bob, description Work and list 7 give "42¿Mail¿¿<masked>¿<strength>¿bob¿Work¿7".
        ' Client code that splits this value relies on the positions, so field order must not
        ' change.
        target2.Attributes.Add("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", Me.Eval("PasswordID"), Me.Eval("Title").ToString, "", MaskPassword(CType(Me.Eval("Password"), String)), GetPasswordStrengthText2(Me.Eval("Password").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Creates a literal with three static strings and two bound strings, rendered in the order
        ' static 0, bound 0, static 1, bound 1, static 2. The result is a copy-to-clipboard div
        ' whose id and hiddenValues attribute come from the row.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, "" & ChrW(13) & ChrW(10) & "                                        <div id=""d_clip_container2"">" & ChrW(13) & ChrW(10) & "                                            <div class=""multiple2"" id=""")
        __ctrl.SetStaticString(1, """ hiddenValues=""")
        ' The copy div calls ProvideAccessReason with the action 'Copy', mirroring the 'View' call
        ' on the masked link. Returning false cancels any further click handling.
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;""></div>" & ChrW(13) & ChrW(10) & "                                        </div>" & ChrW(13) & ChrW(10) & "                                    ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control192)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills both bound slots per row. Slot 0 becomes the div's id, and slot 1 becomes its
    ''' hiddenValues attribute.
    ''' </summary>
    Public Sub __DataBind__control192(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim __container As Telerik.Web.UI.GridItem
        __container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' The id is the row's PasswordID, HTML-encoded so it can sit safely inside the quoted id
        ' attribute.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(CType((Me.Eval("PasswordID")), String)), System.Globalization.CultureInfo.CurrentCulture))
        ' This hiddenValues uses a different six-field layout from the masked link: the literal
        ' "Password", Title, Description, PasswordID, Username and PasswordListID. For example,
        ' the row above yields "Password¿Mail¿Work¿42¿bob¿7". Both layouts must stay in step with
        ' the client script that reads them.
        __ctrl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", "Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Username").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds ProvideAccessReasonTrueDiv, a full-width div that holds the masked link followed
        ' by the clipboard container.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "ProvideAccessReasonTrueDiv"
        __ctrl.Attributes.Add("style", "width: 100%;")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim __button As System.Web.UI.WebControls.LinkButton
        Dim __literal As System.Web.UI.DataBoundLiteralControl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                        "))
        ' The masked link is added before the copy literal, so in the rendered markup the link
        ' precedes d_clip_container2.
        __button = Me.__BuildControl__control190()
        __parser.AddParsedSubObject(__button)
        __literal = Me.__BuildControl__control192()
        __parser.AddParsedSubObject(__literal)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control189)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Shows ProvideAccessReasonTrueDiv only when the row's ProvideAccessReason compares equal to
    ''' "True"; otherwise the div is hidden.
    ''' </summary>
    Public Sub __DataBinding__control189(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target3 As System.Web.UI.HtmlControls.HtmlGenericControl
        target3 = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(target3.BindingContainer, Telerik.Web.UI.GridItem)
        target3.Visible = (IIf((Me.Eval("ProvideAccessReason") = "True"), "True", "False"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control184(ByVal __ctrl As System.Web.UI.Control)
        Dim __falseDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __trueDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                <div style=""width: 100%;"">" & ChrW(13) & ChrW(10) & "                                    "))
        __falseDiv = Me.__BuildControl__control185()
        __parser.AddParsedSubObject(__falseDiv)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                    </div>" & ChrW(13) & ChrW(10) & "                                    "))
        __trueDiv = Me.__BuildControl__control189()
        __parser.AddParsedSubObject(__trueDiv)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                </div>" & ChrW(13) & ChrW(10) & "                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ' The password template has no extraction method (Nothing), so it only renders values and
        ' does not push edited values back to the data source.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control184), Nothing)
        __ctrl.HeaderText = "Password"
        __ctrl.UniqueName = "Password"
        __ctrl.DataField = "Password"
        ' Filtering on this column posts back as soon as the user commits the filter text, rather
        ' than waiting for a separate filter command.
        __ctrl.AutoPostBackOnFilter = True
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195() As System.Web.UI.WebControls.Image
        ' Builds the image that shows a row's password strength. Its URL and alternate text are
        ' set only when the row binds.
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        __ctrl.ID = "PasswordStrengthImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes.Add("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control195)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control195(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target4 As System.Web.UI.WebControls.Image
        target4 = CType(sender, System.Web.UI.WebControls.Image)
        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(target4.BindingContainer, Telerik.Web.UI.GridItem)
        ' Passes the password and seven per-row policy fields to GetPasswordStrengthImage. The
        ' same eight arguments go to GetPasswordStrengthText on the next line, so the image and
        ' its alt text are computed from identical inputs.
        target4.ImageUrl = System.Convert.ToString(GetPasswordStrengthImage(Me.Eval("Password").ToString, CStr(Me.Eval("MinimumLowerCaseCharacters")), CStr(Me.Eval("MinimumNumericCharacters")), CStr(Me.Eval("MinimumSymbolCharacters")), CStr(Me.Eval("MinimumUpperCaseCharacters")), CStr(Me.Eval("PreferredPasswordLength")), CStr(Me.Eval("RequiresUpperAndLowerCase")), CStr(Me.Eval("CalculationWeightings"))), System.Globalization.CultureInfo.CurrentCulture)
        target4.AlternateText = System.Convert.ToString(GetPasswordStrengthText(Me.Eval("Password").ToString, CStr(Me.Eval("MinimumLowerCaseCharacters")), CStr(Me.Eval("MinimumNumericCharacters")), CStr(Me.Eval("MinimumSymbolCharacters")), CStr(Me.Eval("MinimumUpperCaseCharacters")), CStr(Me.Eval("PreferredPasswordLength")), CStr(Me.Eval("RequiresUpperAndLowerCase")), CStr(Me.Eval("CalculationWeightings"))), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control194(ByVal __ctrl As System.Web.UI.Control)
        Dim __image As System.Web.UI.WebControls.Image
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                "))
        __image = Me.__BuildControl__control195()
        __parser.AddParsedSubObject(__image)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control194), Nothing)
        __ctrl.HeaderText = "Password Strength"
        __ctrl.UniqueName = "PasswordStrength"
        __ctrl.AllowFiltering = False
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control196() As Telerik.Web.UI.GridDateTimeColumn
        ' The expiry column binds ExpiryDate as DateTime and sorts on the same field. It has 130
        ' px cell and header widths and a 100 px filter box, and it starts hidden while still
        ' allowing filtering once shown.
        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn
        __ctrl = New Telerik.Web.UI.GridDateTimeColumn()
        __ctrl.DataField = "ExpiryDate"
        __ctrl.HeaderText = "Expiry Date"
        __ctrl.SortExpression = "ExpiryDate"
        __ctrl.UniqueName = "ExpiryDate"
        __ctrl.DataType = GetType(System.DateTime)
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(130, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(130, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AllowFiltering = True
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control123(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
        Dim column1 As Telerik.Web.UI.GridTemplateColumn
        column1 = Me.__BuildControl__control124()
        __ctrl.Add(column1)
        Dim column2 As Telerik.Web.UI.GridTemplateColumn
        column2 = Me.__BuildControl__control140()
        __ctrl.Add(column2)
        Dim column3 As Telerik.Web.UI.GridTemplateColumn
        column3 = Me.__BuildControl__control153()
        __ctrl.Add(column3)
        Dim column4 As Telerik.Web.UI.GridTemplateColumn
        column4 = Me.__BuildControl__control159()
        __ctrl.Add(column4)
        Dim column5 As Telerik.Web.UI.GridTemplateColumn
        column5 = Me.__BuildControl__control163()
        __ctrl.Add(column5)
        Dim column6 As Telerik.Web.UI.GridTemplateColumn
        column6 = Me.__BuildControl__control166()
        __ctrl.Add(column6)
        Dim column7 As Telerik.Web.UI.GridTemplateColumn
        column7 = Me.__BuildControl__control169()
        __ctrl.Add(column7)
        Dim column8 As Telerik.Web.UI.GridTemplateColumn
        column8 = Me.__BuildControl__control172()
        __ctrl.Add(column8)
        Dim column9 As Telerik.Web.UI.GridTemplateColumn
        column9 = Me.__BuildControl__control175()
        __ctrl.Add(column9)
        Dim column10 As Telerik.Web.UI.GridTemplateColumn
        column10 = Me.__BuildControl__control178()
        __ctrl.Add(column10)
        Dim column11 As Telerik.Web.UI.GridTemplateColumn
        column11 = Me.__BuildControl__control183()
        __ctrl.Add(column11)
        Dim column12 As Telerik.Web.UI.GridTemplateColumn
        column12 = Me.__BuildControl__control193()
        __ctrl.Add(column12)
        Dim column13 As Telerik.Web.UI.GridDateTimeColumn
        column13 = Me.__BuildControl__control196()
        __ctrl.Add(column13)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control121(ByVal __ctrl As Telerik.Web.UI.GridTableView)
        __ctrl.NoRecordsTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control122))
        ' The same fourteen key names are used on the server and on the client. This lets both
        ' server code and client script, such as the "init" handler, read each row's keys without
        ' extra lookups.
        __ctrl.DataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePassword", "History", "IndividualPermissions", "DocumentCount", "LinkID", "PrivatePasswordList", "Username", "ProvideAccessReason"}
        __ctrl.ClientDataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePassword", "History", "IndividualPermissions", "DocumentCount", "LinkID", "PrivatePasswordList", "Username", "ProvideAccessReason"}
        Me.__BuildControl__control123(__ctrl.Columns)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control197(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
        ' Grid text comparisons used for grouping and filtering ignore case, so a filter of "mail"
        ' matches "Mail".
        __ctrl.CaseSensitive = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control199(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
        ' Row selection is turned off on the client, so clicking a row does not select it. Actions
        ' go through the per-row links and menu instead.
        __ctrl.AllowRowSelect = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control200(ByVal __ctrl As Telerik.Web.UI.GridResizing)
        ' Users may drag column widths and auto-fit them. Row resizing, grid growth on column
        ' resize, cell clipping and live redraw during dragging are all off.
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control201(ByVal __ctrl As Telerik.Web.UI.GridClientEvents)
        ' The client function named "init" runs when the master table view is created in the
        ' browser. That function must exist on the page, or client-side grid setup fails.
        __ctrl.OnMasterTableViewCreated = "init"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control198(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = False
        __ctrl.EnableRowHoverStyle = True
        Me.__BuildControl__control199(__ctrl.Selecting)
        Me.__BuildControl__control200(__ctrl.Resizing)
        Me.__BuildControl__control201(__ctrl.ClientEvents)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control203(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        ' The filter menu closes with an OutQuint animation lasting 300 milliseconds.
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 300
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control202(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Windows7"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control203(__ctrl.CollapseAnimation)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
        ' Creates the main passwords grid and assigns it to the page field RadGrid1 before
        ' configuring it, so the field and the rendered grid are the same instance.
        Dim __ctrl As Telerik.Web.UI.RadGrid
        __ctrl = New Telerik.Web.UI.RadGrid()
        Me.RadGrid1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        __ctrl.ID = "RadGrid1"
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        __ctrl.Skin = "Windows7"
        ' Columns come only from the thirteen defined in __BuildControl__control123. Fields such
        ' as Username stay hidden unless they are listed there.
        __ctrl.AutoGenerateColumns = False
        __ctrl.Attributes.Add("AllowColumnResize", "True")
        __ctrl.EnableLinqExpressions = False
        ' Shows ten rows per page with the advanced pager. With 25 rows, for example, the pager
        ' offers three pages of 10, 10 and 5.
        __ctrl.PageSize = 10
        __ctrl.ShowStatusBar = True
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
        __ctrl.Width = New System.Web.UI.WebControls.Unit(99, System.Web.UI.WebControls.UnitType.Percentage)
        ' Sub-objects are configured in this order: table view and columns, grouping settings,
        ' client settings, then filter menu. Each step writes to a different property of the same
        ' grid.
        Me.__BuildControl__control121(__ctrl.MasterTableView)
        Me.__BuildControl__control197(__ctrl.GroupingSettings)
        Me.__BuildControl__control198(__ctrl.ClientSettings)
        Me.__BuildControl__control202(__ctrl.FilterMenu)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordsPanel() As Telerik.Web.UI.RadAjaxPanel
        ' Wraps RadGrid1 in an AJAX panel stored in PasswordsPanel, so grid paging, sorting and
        ' filtering refresh only this region.
        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Telerik.Web.UI.RadAjaxPanel()
        Me.PasswordsPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        __ctrl.ID = "PasswordsPanel"
        Dim __grid As Telerik.Web.UI.RadGrid
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                "))
        __grid = Me.__BuildControlRadGrid1()
        __parser.AddParsedSubObject(__grid)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSearchResults_Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the left half-width column of the page. It holds a title row made of an image and
        ' a code block, with the passwords panel beneath it.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SearchResults_Div = __ctrl
        __ctrl.ID = "SearchResults_Div"
        __ctrl.Attributes.Add("style", "float: left; width: 49%;")
        Dim __image As System.Web.UI.WebControls.Image
        Dim __codeBlock As Telerik.Web.UI.RadCodeBlock
        Dim __panel As Telerik.Web.UI.RadAjaxPanel
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                <div class=""homePageTitle"">"))
        __image = Me.__BuildControlImage6()
        __parser.AddParsedSubObject(__image)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                "))
        __codeBlock = Me.__BuildControlRadCodeBlock2()
        __parser.AddParsedSubObject(__codeBlock)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                 </div>" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                "))
        ' The panel is added after the title div closes, so the grid renders below the heading.
        __panel = Me.__BuildControlPasswordsPanel()
        __parser.AddParsedSubObject(__panel)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "            "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage7() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image()
        Me.Image7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        __ctrl.ID = "Image7"
        __ctrl.ImageUrl = "~/images/star.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadCodeBlock3() As Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Telerik.Web.UI.RadCodeBlock
        __ctrl = New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock3 = __ctrl
        __ctrl.ID = "RadCodeBlock3"
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock3))
        Return __ctrl
    End Function

    Private Sub __RenderRadCodeBlock3(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write("" & ChrW(13) & ChrW(10) & "                    ")
        ' Request.QueryString returns Nothing when the key is missing, and VB treats Nothing = ""
        ' as True. A request with no PasswordListID parameter or with an empty one therefore shows
        ' the "All Password Lists" heading.
        If (Request.QueryString("PasswordListID") = "") Then
            __w.Write("" & ChrW(13) & ChrW(10) & "                    &nbsp;&nbsp;Favorite Passwords - All Password Lists" & ChrW(13) & ChrW(10) & "                    ")
        Else
            __w.Write("" & ChrW(13) & ChrW(10) & "                    &nbsp;&nbsp;Favorite Passwords - ")
            ' Otherwise the heading uses the list name stored in the session, HTML-encoded before
            ' it is written. It comes from the session value, not from the query string.
            __w.Write(System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Session("PasswordList"))))
            __w.Write("" & ChrW(13) & ChrW(10) & "                    ")
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control205(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                        <div>You have no Passwords tagged as favorites.</div>" & ChrW(13) & ChrW(10) & "                    "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control213() As Telerik.Web.UI.RadMenuItem
        ' Each menu item built below has fixed text, an icon and a pointer cursor. None of them
        ' sets a click handler here.
        Dim __ctrl As Telerik.Web.UI.RadMenuItem
        __ctrl = New Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        __ctrl.Text = "View & Compare History of Changes"
        __ctrl.ImageUrl = "~/images/clock.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control214() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem
        __ctrl = New Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        __ctrl.Text = "Toggle Favorite Status"
        __ctrl.ImageUrl = "~/images/star2.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control215() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem
        __ctrl = New Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        __ctrl.Text = "View Individual Password Permissions"
        __ctrl.ImageUrl = "~/images/user.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control216() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem
        __ctrl = New Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        __ctrl.Text = "Copy or Move to Different Password List"
        __ctrl.ImageUrl = "~/images/action_copymove.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control217() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem
        __ctrl = New Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        __ctrl.Text = "View Linked Passwords"
        __ctrl.ImageUrl = "~/images/link2.png"
        ' This is the only menu item here that starts hidden. Other code must set Visible for
        ' "View Linked Passwords" to appear.
        __ctrl.Visible = False
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Return __ctrl
    End Function

End Class
End Namespace
