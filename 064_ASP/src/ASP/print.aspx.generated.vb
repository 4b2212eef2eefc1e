Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    ''' <summary>
    ''' Builds and renders the control tree for the page at "~/admin/emergencyaccess/print.aspx" at
    ''' run time. FrameworkInitialize points the page at a shared string resource, then
    ''' __BuildControlTree assembles the document from the top down. The head holds a stylesheet, a
    ''' script, a title and a render-time code block. The form holds script, tooltip and ajax
    ''' managers around a panel with an image, URL and password labels and Print and Close buttons.
    ''' Each builder creates one control, stores it in a base-class field and sets its properties,
    ''' and its parent adds it through IParserAccessor between literal markup, while the constructor
    ''' fills the shared resource and dependency fields once per application domain.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class admin_emergencyaccess_print_aspx
        Inherits Global.admin_emergencyaccess_print

        ''' <summary>
        ''' Set by the first instance in the application domain; later instances reuse them.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Every resource-based literal and the code block's writes read from this object by offset
        ''' and length, so it must be assigned before any page builds its tree.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped form of the two dependency paths, built once and registered on every instance in
        ''' FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            ' Set on every instance before the shared check, because the path belongs to each page
            ' while the resource and dependencies are shared.
            Me.AppRelativeVirtualPath = "~/admin/emergencyaccess/print.aspx"
            ' Only an instance that finds __initialized False reads the resource and wraps the
            ' dependencies; later instances skip the whole block.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' VB sizes by upper bound, so this holds two paths.
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/emergencyaccess/print.aspx"
                dependencies(1) = "~/admin/emergencyaccess/print.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' Set last, so the flag turns True only after both shared fields have been
                ' assigned.
                __initialized = True
            End If
            ' Sits outside the one-time block, so every instance sets this timeout, which is
            ' measured in seconds.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Page_Load is bound with Handles, so automatic wiring stays off; turning it on would run
        ''' Page_Load twice and write two audit entries per view.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' With False, the page binds no handler methods by their names; only handlers
                ' wired explicitly run.
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            ' Href keeps the app-relative ~ form; rel and type go through IAttributeAccessor
            ' because HtmlLink has no properties for them, so they render as plain attributes.
            Dim link As HtmlLink = New HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            ' Returned with no text and no children set.
            Dim title As HtmlTitle = New HtmlTitle()
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock = New Global.Telerik.Web.UI.RadCodeBlock()
            ' Each builder stores its control in the base-class field before setting the ID, so
            ' the field and the tree hold the same instance.
            Me.RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            ' Output comes from __RenderRadCodeBlock1 rather than from child controls, so the
            ' content is produced when the block renders, not when it is built.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Runs during rendering of the head, not during tree building, so the session value is
        ''' read for the current request.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            ' The two chunks are contiguous: 0 to 535, then 535 for 1171 bytes, ending at 1706,
            ' where the head literal below starts.
            Me.WriteUTF8ResourceString(__w, 0, 535, True)
            ' Session value is written as is, between the two chunks.
            __w.Write(Session("BrowserHeight"))
            Me.WriteUTF8ResourceString(__w, 535, 1171, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' Children render in the order they are added: stylesheet link, jQuery script literal,
            ' title, resource markup, then the code block.
            Dim head As HtmlHead = New HtmlHead("head")
            Me.Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = Me.__BuildControl__control2()
            Dim title As HtmlTitle
            Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            ' Reads 413 bytes from 1706, ending at 2119, where the panel literal starts.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1706, 413, True))
            ' Added last, so the code block's output follows all other head content.
            codeBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
            Dim scriptManager As Global.Telerik.Web.UI.RadScriptManager = New Global.Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = scriptManager
            ' Becomes the first control inside the form in __BuildControlform1.
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As Global.Telerik.Web.UI.RadToolTipManager
            Dim toolTipManager As Global.Telerik.Web.UI.RadToolTipManager = New Global.Telerik.Web.UI.RadToolTipManager()
            Me.RadToolTipManager1 = toolTipManager
            ' Theme skin is applied first so the explicit settings below override it.
            toolTipManager.ApplyStyleSheetSkin(Me)
            toolTipManager.ID = "RadToolTipManager1"
            toolTipManager.Skin = "Windows7"
            ' The manager turns elements with title attributes into tooltips, placed by the
            ' offset, delay and position set here.
            toolTipManager.AutoTooltipify = True
            ' Vertical offset in pixels from the target, combined with BottomRight placement
            ' below.
            toolTipManager.OffsetY = 15
            ' Milliseconds, so tooltips close after 20 seconds.
            toolTipManager.AutoCloseDelay = 20000
            toolTipManager.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomRight
            Return toolTipManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
            Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManager = New Global.Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ajaxManager
            ' Only the theme skin and the ID are set; no other properties are configured.
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            Return ajaxManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
            Dim image As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
            Me.Image1 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image1"
            ' The ~ path is resolved to the application root when the image renders.
            image.ImageUrl = "~/images/tab_accesspermissions.png"
            image.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlURLLabel() As Global.System.Web.UI.WebControls.Label
            Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
            ' No Text is set here, so the label renders empty unless the URLLabel field receives
            ' text before rendering.
            Me.URLLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "URLLabel"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordLabel() As Global.System.Web.UI.WebControls.Label
            Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
            Me.PasswordLabel = label
            label.ApplyStyleSheetSkin(Me)
            ' Like URLLabel, this label renders empty unless the PasswordLabel field gets text
            ' before rendering.
            label.ID = "PasswordLabel"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPrintButton() As Global.Telerik.Web.UI.RadButton
            Dim button As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton()
            Me.PrintButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "PrintButton"
            ' Set after ApplyStyleSheetSkin, so this explicit skin wins over the theme skin.
            button.Skin = "Windows7"
            button.Text = "Print"
            ' Names a client-side function the page script must define; the server Click handler
            ' still runs on postback.
            button.OnClientClicked = "Print_Window"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCloseButton() As Global.Telerik.Web.UI.RadButton
            Dim button As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton()
            Me.CloseButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CloseButton"
            button.Skin = "Windows7"
            button.Text = "Close"
            ' Close_Window must exist as a client-side function when the button is clicked, just
            ' as Print_Window must.
            button.OnClientClicked = "Close_Window"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
            Dim panel As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim image As Global.System.Web.UI.WebControls.Image
            Dim urlLabelControl As Global.System.Web.UI.WebControls.Label
            Dim passwordLabelControl As Global.System.Web.UI.WebControls.Label
            Dim printButtonControl As Global.Telerik.Web.UI.RadButton
            Dim closeButtonControl As Global.Telerik.Web.UI.RadButton
            Dim parser As IParserAccessor
            ' Panel fills its container in both directions.
            panel.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
            panel.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
            ' Applies to the panel's own element; the divs inside carry their own classes.
            panel.CssClass = "mainPanel"
            parser = panel
            ' Opens the inner container div; it is closed by the literal after the Close button,
            ' so edits to one literal must keep the others balanced.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & vbCrLf & "         <div class=""helpTitle"">"))
            ' The image renders inside the helpTitle div opened by the literal above.
            image = Me.__BuildControlImage1()
            parser.AddParsedSubObject(image)
            ' Reads 837 bytes from 2119, the markup up to the URL cell.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2119, 837, True))
            urlLabelControl = Me.__BuildControlURLLabel()
            parser.AddParsedSubObject(urlLabelControl)
            ' Closes the URL cell and opens the password cell around PasswordLabel.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td valign=""top"" style=""line-height: 17px;"">Password :</td>" & vbCrLf & "                <td valign=""top"" style=""line-height: 17px;"">&nbsp;</td>" & vbCrLf & "                <td valign=""top"" style=""line-height: 17px;"">"))
            passwordLabelControl = Me.__BuildControlPasswordLabel()
            parser.AddParsedSubObject(passwordLabelControl)
            ' Closes the password row and the table, then opens a full-width, centred div that
            ' holds the two buttons.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "            " & vbCrLf & "        </table>" & vbCrLf & vbCrLf & "        <!-- End of Content Area -->" & vbCrLf & "        <br /><br /><br /><br />" & vbCrLf & "        <div style=""float: left; text-align: center; width: 100%;"">" & vbCrLf & "            "))
            printButtonControl = Me.__BuildControlPrintButton()
            parser.AddParsedSubObject(printButtonControl)
            ' Whitespace only, separating the Print and Close buttons.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            closeButtonControl = Me.__BuildControlCloseButton()
            parser.AddParsedSubObject(closeButtonControl)
            ' The first </div> ends the button div and the second ends innerPageContainer.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            ' Form children render as the three managers separated by whitespace, then the
            ' outerPageContainer div around MainPanel.
            Dim form As HtmlForm = New HtmlForm()
            Me.form1 = form
            form.ID = "form1"
            Dim scriptManager As Global.Telerik.Web.UI.RadScriptManager
            Dim toolTipManager As Global.Telerik.Web.UI.RadToolTipManager
            Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManager
            Dim panel As Global.Telerik.Web.UI.RadAjaxPanel
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolTipManager = Me.__BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            ' outerPageContainer opens here and closes in the literal after the panel, so
            ' MainPanel is the only control inside it.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return form
        End Function

        ''' <summary>
        ''' __ctrl is the page itself, passed in from FrameworkInitialize; all top-level content is
        ''' added to it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_emergencyaccess_print_aspx)
            ' Label text, including the password, is kept in view state across postbacks, so view
            ' state is always encrypted here.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is set before any control is built so culture-dependent values use it.
            Me.InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            ' Order of AddParsedSubObject calls is the render order.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            ' The head is fully built, code block included, before it is added to the page.
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""helpBody"">" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            ' Closes the body and html elements opened by the earlier literals; nothing follows
            ' the form.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base initialization runs first, followed by the resource pointer, the tree, the
            ' dependencies and input validation, in that order.
            MyBase.FrameworkInitialize()
            ' Must precede the tree build, since the resource-based literals and code block read
            ' from this pointer.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Attaches the dependencies wrapped once in the constructor to this instance.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Request validation checks form, query string and cookies when they are first read.
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' This value feeds view state validation; changing it makes pages already open fail
            ' their next postback.
            Return 817248937
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Passes the request to the base page unchanged; the base page runs the life cycle,
            ' which includes FrameworkInitialize.
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
