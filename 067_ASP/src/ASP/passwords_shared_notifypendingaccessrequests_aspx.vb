' Builds the control tree for a page that shows an image, some resource text and Postpone and Yes
' Please buttons inside an AJAX panel, and registers the markup and code-behind files it depends
' on. The constructor loads the shared string resource and dependency list once for the type.
' FrameworkInitialize then points the page at that resource and calls __BuildControlTree. That
' method adds a head and a form, each assembled by its own helper, in markup order. Static text
' comes either from inline literals or from offset-and-length slices of the shared resource.
Imports System.Runtime.CompilerServices
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    ''' <summary>
    ''' Derives from the code-behind class and fills its control fields, so handlers there can reach
    ''' the controls built here.
    ''' </summary>
    <CompilerGlobalScope()>
    Public Class passwords_shared_notifypendingaccessrequests_aspx
        Inherits Global.passwords_shared_notifypendingaccessrequests

        ''' <summary>
        ''' Shared by every instance; it is set after the first constructor has loaded the resource
        ''' and dependencies, so later instances skip that work.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the string resource read once per type; FrameworkInitialize hands it to
        ''' SetStringResourcePointer so that resource-based literal offsets resolve against it.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped dependency list built once and re-applied on every FrameworkInitialize call.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/notifypendingaccessrequests.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Upper bound 1 gives two elements: the markup file and its code-behind.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/notifypendingaccessrequests.aspx"
                dependencies(1) = "~/passwords/shared/notifypendingaccessrequests.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' With False, handlers are not wired by method name, so events must bind through
                ' Handles clauses, as PostponeButton.Click does in the code-behind.
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            ' HtmlLink exposes no properties for rel and type, so they are written as raw
            ' attributes through IAttributeAccessor.
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim title As New HtmlTitle()
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            ' The field is assigned before the ID is set, so the code-behind sees the same
            ' instance that is added to the head.
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            Dim parser As IParserAccessor = codeBlock
            ' Takes a 723-character slice of the string resource starting at offset 0. The slices
            ' are contiguous: 0+723 = 723 starts the head slice, and 723+409 = 1132 starts the
            ' panel slice.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 723, True))
            Return codeBlock
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim title As HtmlTitle
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            ' Emits the jQuery script tag between the stylesheet link and the title, which keeps
            ' the original markup order.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(723, 409, True))
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
            Dim toolTipManager As New Telerik.Web.UI.RadToolTipManager()
            RadToolTipManager1 = toolTipManager
            ' The theme skin is applied before the explicit properties, so values set after it,
            ' such as Skin and Position, take precedence.
            toolTipManager.ApplyStyleSheetSkin(Me)
            toolTipManager.ID = "RadToolTipManager1"
            toolTipManager.Skin = "Windows7"
            toolTipManager.AutoTooltipify = True
            toolTipManager.OffsetY = 15
            toolTipManager.Position = Telerik.Web.UI.ToolTipPosition.BottomRight
            Return toolTipManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            Return ajaxManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim image As New WebControls.Image()
            Image2 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image2"
            image.ImageUrl = "~/images/requestaccess.png"
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPostponeButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            PostponeButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "PostponeButton"
            button.Text = "Postpone"
            button.Skin = "Windows7"
            ' The browser function runs on click. PostponeButton.Click in the code-behind also
            ' handles the server-side click for this button.
            button.OnClientClicked = "Cancel_Clicked"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlYesButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            YesButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "YesButton"
            button.Text = "Yes Please"
            button.Skin = "Windows7"
            ' Only a client-side handler is attached here. This file wires no server Click handler
            ' for this button.
            button.OnClientClicked = "ViewRequests_Clicked"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            panel.CssClass = "mainPanel"
            Dim image As WebControls.Image
            Dim postpone As Telerik.Web.UI.RadButton
            Dim yes As Telerik.Web.UI.RadButton
            Dim parser As IParserAccessor = panel
            ' Opens the two divs that the literal after the Yes button closes, so the image,
            ' resource text and both buttons render inside them.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "     " & vbCrLf & "    <div class=""title"">"))
            image = __BuildControlImage2()
            parser.AddParsedSubObject(image)
            ' Resource slice from offset 1132, length 403, placed between the image and the
            ' buttons.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1132, 403, True))
            postpone = __BuildControlPostponeButton()
            parser.AddParsedSubObject(postpone)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            yes = __BuildControlYesButton()
            parser.AddParsedSubObject(yes)
            parser.AddParsedSubObject(New LiteralControl(vbTab & vbCrLf & "    </div>" & vbCrLf & "     </div>" & vbCrLf & "    "))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim toolTipManager As Telerik.Web.UI.RadToolTipManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim parser As IParserAccessor = form
            ' The script manager is added before the tooltip manager, the AJAX manager and the
            ' panel, because those controls depend on a script manager that already exists on the
            ' page.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolTipManager = __BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            ' The outer container div wraps the panel and is closed by the literal that follows
            ' the panel.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_notifypendingaccessrequests_aspx)
            ' Set before any children are added, so all view state of this page is encrypted.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is initialized before any control is created, so controls built below see
            ' the request culture.
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            ' The doctype and opening html tag are the first child; the literal at the end of this
            ' method closes body and html.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must run before __BuildControlTree, because the resource-based literals created
            ' there read from this pointer.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Registers the markup and code-behind files as dependencies of this page.
            AddWrappedFileDependencies(__fileDependencies)
            ' Marks the request collections for validation, so potentially dangerous input raises
            ' an error when those collections are read.
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed value that identifies this page type.
            Return -535564868
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Adds nothing; it delegates to the base page pipeline.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
