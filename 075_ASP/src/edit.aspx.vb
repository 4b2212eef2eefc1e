' Builds the page that collects an image name and one uploaded image file, and wires up its
' validation and result lists. The constructor prepares shared resources when the shared flag is
' not yet set. FrameworkInitialize then builds the whole control tree, starting from
' __BuildControlTree and passing through the head and form builders. Each builder creates one
' control, stores it in the matching field inherited from the base class, sets its properties and
' returns it for the parent to add. The two repeaters stay hidden until other code shows them, and
' their row text is filled in by the __DataBind handlers when each row binds.
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
''' <summary>
''' Page type served for ~/admin/customimages/edit.aspx. Each builder assigns one of the inherited
''' control fields (AccountType, RadUpload1, the repeaters and others), so base-class code can use
''' those fields only after FrameworkInitialize has run.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class admin_customimages_edit_aspx
    Inherits admin_customimages_edit

    ''' <summary>
    ''' Shared across every instance of the page, so the string resource and dependency list are
    ''' normally read by the first instance and reused afterwards.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the page's string resource; FrameworkInitialize points each instance at it, and
    ''' CreateResourceBasedLiteralControl reads its literal text from it.
    ''' </summary>
    Private Shared __stringResource As Object
    ''' <summary>
    ''' Wrapped list of the two source paths; each instance registers it with
    ''' AddWrappedFileDependencies in FrameworkInitialize.
    ''' </summary>
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        ' Set before the shared setup below, so that relative paths used while reading resources
        ' resolve against this page's location.
        Me.AppRelativeVirtualPath = "~/admin/customimages/edit.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' In VB the bound is the upper index, so (1) gives two slots, 0 and 1, one for each
            ' path.
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/customimages/edit.aspx"
            dependencies(1) = "~/admin/customimages/edit.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' Runs on every construction, not just inside the shared setup, so each request gets this
        ' ScriptTimeout value in seconds.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False stops the framework from binding methods such as Page_Load by name, so page
    ''' events fire only for handlers attached in some other way.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlMeta
        Dim meta As New HtmlMeta()
        ' http-equiv is written through IAttributeAccessor because HtmlMeta has no typed property
        ' for it; the literal comment placed before this tag in the head ties it to the image
        ' Select button showing.
        CType(meta, IAttributeAccessor).SetAttribute("http-equiv", "X-UA-Compatible")
        meta.Content = "IE=EmulateIE8"
        Return meta
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim link As New HtmlLink()
        ' The "~/" prefix is resolved against the application root when the HtmlLink renders,
        ' unlike the script tags added in the head, which use root-absolute paths.
        link.Href = "~/App_Themes/stylesheet.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/Menu.Action.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlTitle
        ' The title is empty, so the browser title stays blank unless code sets Page.Title or
        ' Head1's title later.
        Dim title As New HtmlTitle()
        Return title
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        ' Rendering goes through the delegate instead of child controls, so the script text is
        ' produced at render time rather than at build time.
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return codeBlock
    End Function

    ''' <summary>
    ''' Writes a pageLoad function that focuses the AccountType box after a 500 ms delay. It needs
    ''' AccountType.ClientID, which is only valid because rendering happens after
    ''' __BuildControlform1 has created AccountType, even though this head block is built first.
    ''' </summary>
    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function pageLoad() {" & vbCrLf & "        //Give the RadComboBox focus - we need a delay for IE8 - seems to be a known issue" & vbCrLf & "        setTimeout(function () {" & vbCrLf & "            document.getElementById('")
        __w.Write(AccountType.ClientID)
        __w.Write("').focus();" & vbCrLf & "        }, 500);" & vbCrLf & vbCrLf & "    }" & vbCrLf & vbCrLf & "   " & vbCrLf & "</script>" & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        ' Children are added through IParserAccessor in markup order: a comment literal, the meta
        ' tag, two stylesheets, two script tags, the title and the code block.
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<!-- Select button for image doesn't show without the following command -->" & vbCrLf))
        Dim meta As HtmlMeta = __BuildControl__control2()
        parser.AddParsedSubObject(meta)
        Dim styleLink As HtmlLink = __BuildControl__control3()
        parser.AddParsedSubObject(styleLink)
        Dim menuLink As HtmlLink = __BuildControl__control4()
        parser.AddParsedSubObject(menuLink)
        ' These script paths start with "/" and are not resolved by the framework, so they point
        ' at the site root even if the application runs in a virtual directory.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf))
        Dim title As HtmlTitle = __BuildControl__control5()
        parser.AddParsedSubObject(title)
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        Return head
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
        ' Placed first inside the form by __BuildControlform1, ahead of the tooltip manager and
        ' the upload control that depend on a script manager being present.
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        Return scriptManager
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
        Dim toolTipManager As New Telerik.Web.UI.RadToolTipManager()
        RadToolTipManager1 = toolTipManager
        ' Skin properties from the page's stylesheet theme are applied first, so the values set
        ' right after it, here and in every later builder that does the same, take precedence over
        ' the skin.
        toolTipManager.ApplyStyleSheetSkin(Me)
        toolTipManager.ID = "RadToolTipManager1"
        toolTipManager.Skin = "Windows7"
        ' With AutoTooltipify on, elements that carry a title attribute, such as SaveButton's
        ' ToolTip, get tooltips drawn by this manager, opened 15 pixels below and to the bottom
        ' right.
        toolTipManager.AutoTooltipify = True
        toolTipManager.OffsetY = 15
        toolTipManager.Position = Telerik.Web.UI.ToolTipPosition.BottomRight
        Return toolTipManager
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim img As New Image()
        Image2 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image2"
        img.ImageUrl = "~/images/picture.png"
        img.ImageAlign = ImageAlign.TextTop
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Label
        Dim lbl As New Label()
        Label2 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label2"
        lbl.Text = "Custom Image Name"
        Return lbl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountType() As TextBox
        Dim txt As New TextBox()
        AccountType = txt
        txt.ApplyStyleSheetSkin(Me)
        txt.ID = "AccountType"
        txt.Width = New Unit(220.0R, UnitType.Pixel)
        ' At most 50 characters can be typed into the box in the browser; the required-field check
        ' below rejects an empty value.
        txt.MaxLength = 50
        Return txt
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim lbl As New Label()
        Label1 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label1"
        lbl.Text = "Upload Image"
        Return lbl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadUpload1() As Telerik.Web.UI.RadUpload
        Dim upload As New Telerik.Web.UI.RadUpload()
        RadUpload1 = upload
        upload.ApplyStyleSheetSkin(Me)
        upload.ID = "RadUpload1"
        upload.ControlObjectsVisibility = Telerik.Web.UI.ControlObjectsVisibility.None
        ' An upload whose file name already exists in the target folder replaces that file instead
        ' of failing.
        upload.OverwriteExistingFiles = True
        upload.Skin = "Windows7"
        upload.TargetFolder = "~/images/lookupimages/"
        ' The bound 2 gives three slots, so exactly .png, .gif and .jpg are allowed; a file with
        ' any other extension is not saved to the target folder.
        Dim extensions(2) As String
        extensions(0) = ".png"
        extensions(1) = ".gif"
        extensions(2) = ".jpg"
        upload.AllowedFileExtensions = extensions
        ' With one file input and ControlObjectsVisibility set to None, the user sees a single
        ' file box without add or remove buttons.
        upload.MaxFileInputsCount = 1
        upload.Width = New Unit(150.0R, UnitType.Pixel)
        Return upload
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim button As New LinkButton()
        CancelButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CancelButton"
        button.CssClass = "stLink"
        ' Cancel skips validation so the user can leave while the name box is empty; Save below
        ' does validate and is blocked by AccountTypeFieldValidator when the box is blank.
        button.CausesValidation = False
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Cancel"))
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim button As New LinkButton()
        SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink"
        button.CausesValidation = True
        button.ToolTip = "Save the new Account Type Image"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Save"))
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        ' Header template for repeaterResults; it is instantiated once per bind, before the item
        ' rows.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div class=""title"">" & vbCrLf & "                Uploaded files in the target folder:</div>" & vbCrLf & "        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As DataBoundLiteralControl
        ' Three static strings and two data-bound strings, written interleaved as static0, bound0,
        ' static1, bound1, static2.
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "            ")
        literal.SetStaticString(1, vbCrLf & "            ")
        literal.SetStaticString(2, vbCrLf & "            <br />" & vbCrLf & "        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control8
        Return literal
    End Function

    ''' <summary>
    ''' Fills both bound slots of one uploaded-file row. For a data item with FileName "a.png" and
    ''' ContentLength 1024, the row renders "a.png" and "1024 bytes" followed by a line break. The
    ''' cast assumes the literal sits inside a RepeaterItem, and ContentLength must not evaluate to
    ''' Nothing, because ToString is called on the Eval result directly.
    ''' </summary>
    Public Sub __DataBind__control8(ByVal sender As Object, ByVal e As EventArgs)
        Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
        Dim item As RepeaterItem = DirectCast(literal.BindingContainer, RepeaterItem)
        literal.SetDataBoundString(0, Convert.ToString(DataBinder.Eval(item.DataItem, "FileName"), CultureInfo.CurrentCulture))
        literal.SetDataBoundString(1, Convert.ToString(DataBinder.Eval(item.DataItem, "ContentLength").ToString() & " bytes", CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As Control)
        ' Called once per data item, so every row gets its own literal with its own DataBinding
        ' handler.
        Dim literal As DataBoundLiteralControl = __BuildControl__control8()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrepeaterResults() As Repeater
        Dim rpt As New Repeater()
        repeaterResults = rpt
        rpt.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control6))
        rpt.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control7))
        rpt.ID = "repeaterResults"
        ' Both result repeaters and the "No invalid files" label start hidden, and they render
        ' only after code sets Visible to True.
        rpt.Visible = False
        Return rpt
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllabelNoInvalidResults1() As Label
        Dim lbl As New Label()
        labelNoInvalidResults1 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "labelNoInvalidResults1"
        lbl.Visible = False
        ' The style is written as a raw attribute, so it bypasses the Label's typed ForeColor and
        ' any skin value for it.
        CType(lbl, IAttributeAccessor).SetAttribute("Style", "color: green;")
        Dim parser As IParserAccessor = lbl
        parser.AddParsedSubObject(New LiteralControl("No invalid files"))
        Return lbl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            Invalid files:<br>" & vbCrLf & "        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As DataBoundLiteralControl
        ' Four static parts around three bound values: the file name, the size in bytes and the
        ' MIME type.
        Dim literal As New DataBoundLiteralControl(4, 3)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "            File:" & vbCrLf & "            ")
        literal.SetStaticString(1, vbCrLf & "            <br />" & vbCrLf & "            File Size:" & vbCrLf & "            ")
        literal.SetStaticString(2, vbCrLf & "            <br />" & vbCrLf & "            Mime-type:" & vbCrLf & "            ")
        literal.SetStaticString(3, vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control11
        Return literal
    End Function

    ''' <summary>
    ''' Same binding pattern as __DataBind__control8 with a third slot added. An item with FileName
    ''' "x.exe", ContentLength 2048 and ContentType "application/octet-stream" renders those three
    ''' values after the File, File Size and Mime-type labels. ContentType is also converted with
    ''' ToString, so it must not be Nothing.
    ''' </summary>
    Public Sub __DataBind__control11(ByVal sender As Object, ByVal e As EventArgs)
        Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
        Dim item As RepeaterItem = DirectCast(literal.BindingContainer, RepeaterItem)
        literal.SetDataBoundString(0, Convert.ToString(DataBinder.Eval(item.DataItem, "FileName"), CultureInfo.CurrentCulture))
        literal.SetDataBoundString(1, Convert.ToString(DataBinder.Eval(item.DataItem, "ContentLength").ToString() & " bytes", CultureInfo.CurrentCulture))
        literal.SetDataBoundString(2, Convert.ToString(DataBinder.Eval(item.DataItem, "ContentType").ToString(), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control11()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrepeaterInvalidResults1() As Repeater
        Dim rpt As New Repeater()
        repeaterInvalidResults1 = rpt
        rpt.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control9))
        rpt.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control10))
        rpt.ID = "repeaterInvalidResults1"
        rpt.Visible = False
        Return rpt
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeFieldValidator() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        AccountTypeFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "AccountTypeFieldValidator"
        ' Refers to the box by its ID string, so renaming the AccountType control's ID without
        ' changing this value breaks the validator.
        validator.ControlToValidate = "AccountType"
        ' With Display None the validator shows nothing inline, so its ErrorMessage reaches the
        ' user only through ValidationSummary1.
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Account Type is a required field"
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim summary As New ValidationSummary()
        ValidationSummary1 = summary
        summary.ApplyStyleSheetSkin(Me)
        summary.ID = "ValidationSummary1"
        ' Errors are shown in a browser alert box instead of in the page, because ShowSummary is
        ' off.
        summary.ShowMessageBox = True
        summary.ShowSummary = False
        Return summary
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOriginalImageFileName() As TextBox
        Dim txt As New TextBox()
        OriginalImageFileName = txt
        txt.ApplyStyleSheetSkin(Me)
        txt.ID = "OriginalImageFileName"
        ' An invisible TextBox is not rendered or posted back, so its Text survives round trips
        ' only through view state.
        txt.Visible = False
        Return txt
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlpopupmessage() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        popupmessage = div
        div.ID = "popupmessage"
        ' The class is set as a raw attribute; whatever code fills or shows this div works through
        ' the popupmessage field.
        CType(div, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim scriptManager As Telerik.Web.UI.RadScriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        Dim toolTipManager As Telerik.Web.UI.RadToolTipManager = __BuildControlRadToolTipManager1()
        parser.AddParsedSubObject(toolTipManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""title"">"))
        Dim titleImage As Image = __BuildControlImage2()
        parser.AddParsedSubObject(titleImage)
        ' Adds a block of markup taken from the shared string resource by start position and
        ' length; it only works after SetStringResourcePointer in FrameworkInitialize.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1923, 732, True))
        Dim nameLabel As Label = __BuildControlLabel2()
        parser.AddParsedSubObject(nameLabel)
        ' The cell and table closing tags in this and the following literals pair with the markup
        ' emitted by the resource-based literal above.
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span> " & vbCrLf & "        </td>" & vbCrLf & "        <td valign=""top"">" & vbCrLf & "        "))
        Dim accountTypeBox As TextBox = __BuildControlAccountType()
        parser.AddParsedSubObject(accountTypeBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td valign=""top"">" & vbCrLf & "        "))
        Dim uploadLabel As Label = __BuildControlLabel1()
        parser.AddParsedSubObject(uploadLabel)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        </td>" & vbCrLf & "        <td valign=""top"" width=""220px"">" & vbCrLf & "            "))
        Dim upload As Telerik.Web.UI.RadUpload = __BuildControlRadUpload1()
        parser.AddParsedSubObject(upload)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    </table>" & vbCrLf & "     <br />" & vbCrLf & "    <div class=""line"" style=""width: 375px;""></div>" & vbCrLf & "    <div style=""margin-top: 8px; width: 375px; text-align: right;"">" & vbCrLf & "    "))
        Dim cancel As LinkButton = __BuildControlCancelButton()
        parser.AddParsedSubObject(cancel)
        parser.AddParsedSubObject(New LiteralControl(" | " & vbCrLf & "    "))
        Dim save As LinkButton = __BuildControlSaveButton()
        parser.AddParsedSubObject(save)
        ' The result repeaters, validators and hidden fields are added after the buttons, so the
        ' uploaded-file lists appear below the form's button row.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "</div>" & vbCrLf & vbCrLf & "        "))
        Dim results As Repeater = __BuildControlrepeaterResults()
        parser.AddParsedSubObject(results)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim noInvalidLabel As Label = __BuildControllabelNoInvalidResults1()
        parser.AddParsedSubObject(noInvalidLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim invalidResults As Repeater = __BuildControlrepeaterInvalidResults1()
        parser.AddParsedSubObject(invalidResults)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    "))
        Dim validator As RequiredFieldValidator = __BuildControlAccountTypeFieldValidator()
        parser.AddParsedSubObject(validator)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim summary As ValidationSummary = __BuildControlValidationSummary1()
        parser.AddParsedSubObject(summary)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- popupmessage is used to display a message from the bottom of the screen informing the user of certain progress to their actions -->" & vbCrLf & "        "))
        Dim originalFileName As TextBox = __BuildControlOriginalImageFileName()
        parser.AddParsedSubObject(originalFileName)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim popup As HtmlGenericControl = __BuildControlpopupmessage()
        parser.AddParsedSubObject(popup)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        Return form
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_customimages_edit_aspx)
        ' Forces encryption of view state for this page regardless of whether any control requests
        ' it.
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        ' Called before any control is built, so a culture chosen in InitializeCulture is already
        ' in effect when controls are created.
        InitializeCulture()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        Dim head As HtmlHead = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        Dim form As HtmlForm = __BuildControlform1()
        parser.AddParsedSubObject(form)
        ' Closes the document; together with the opening literal this gives the page a fixed XHTML
        ' 1.1 shell around the head and form.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Must come before __BuildControlTree, because the resource-based literal inside the form
        ' reads from this pointer.
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        ' Turns on request validation, so potentially dangerous form, query string or cookie
        ' values raise an error when they are first read.
        Me.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Fixed value that the page framework uses to identify this page type, including in view
        ' state checks; changing it makes view state from pages rendered earlier fail those
        ' checks.
        Return 2011317494
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' Adds nothing of its own and passes the request to the base page's processing.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
