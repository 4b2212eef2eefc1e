' Builds the fixed control tree for a page telling the user that one or more approvers declined a
' handshake access request, then lets the base page handle the request. FrameworkInitialize calls
' BuildControlTree, which adds the doctype, html, head, body and form pieces in order. Each
' BuildControl function creates one control or literal markup fragment, sets it up, stores it in
' the matching page member and nests its children through IParserAccessor. Literal fragments open
' HTML tags that later fragments close, so the order of the AddParsedSubObject calls is what makes
' the markup well formed. The only per-request data is the session's BrowserHeight, written into a
' script when the head renders.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_handshake_declined_aspx
        Inherits Global.passwords_handshake_declined

        <DebuggerNonUserCode()>
        Public Sub New()
            ' The virtual path ties this class to its page location, so that ~ URLs and relative
            ' paths resolve from the passwords/handshake folder.
            Me.AppRelativeVirtualPath = "~/passwords/handshake/declined.aspx"
            ' ScriptTimeout is measured in seconds, so this sets a very large limit on how long
            ' the request may execute.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops the page from wiring handlers such as Page_Load by name; any page
        ''' event handler must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function BuildControlDocType() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf &
                "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" &
                vbCrLf & vbCrLf)
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlHtmlOpen() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlStylesheetLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheetv6.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlScriptInclude() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/jquery-1.8.2.min.js""></script>" & vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlTitleText() As LiteralControl
            Dim literal As New LiteralControl("Passwordstate")
            Return literal
        End Function

        ''' <summary>
        ''' AddParsedSubObject makes the literal the title's only child, so the title renders as
        ''' "Passwordstate".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function BuildControlTitle() As HtmlTitle
            Dim title As New HtmlTitle()
            Dim titleText As LiteralControl = BuildControlTitleText()
            Dim parser As IParserAccessor = title
            parser.AddParsedSubObject(titleText)
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlStyle() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "<style type=""text/css"">" & vbCrLf &
                "    html,body,form " & vbCrLf &
                "    { " & vbCrLf &
                "    /* We need to change the autoflow here compare to stylesheetv6.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. " & vbCrLf &
                "        To ensure the image scrolls we need 'position: absolute' on the wrapping table */" & vbCrLf &
                "    overflow: auto; " & vbCrLf &
                "    padding: 0;" & vbCrLf &
                "    margin: 0;" & vbCrLf &
                "    height: 100%; " & vbCrLf &
                "} " & vbCrLf &
                "</style>" & vbCrLf &
                "    ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock1))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes the head script in three pieces, putting the session's BrowserHeight between them
        ''' as a JavaScript number. For example, a BrowserHeight of 800 gives selectBoxHeight 720
        ''' (90 percent) and an outerPageContainer height of 730 (800 minus 70). Close_Window is the
        ''' function that the Close button names in OnClientClicked, so renaming one requires
        ''' renaming the other.
        ''' </summary>
        Private Sub RenderRadCodeBlock1(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
            writer.Write(vbCrLf &
                "        <script type=""text/javascript"">" & vbCrLf &
                "        function Close_Window() {" & vbCrLf &
                "            window.close();" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        $(document).ready(function () {" & vbCrLf &
                "            var browserHeight = ")
            ' The session value is written as-is, with no quoting, so it must already be set and
            ' numeric before the page renders for the script to run.
            writer.Write(Session("BrowserHeight"))
            writer.Write(";" & vbCrLf &
                "            var selectBoxHeight = (browserHeight / 100 * 90);" & vbCrLf &
                "            $('#outerPageContainer').height(browserHeight - 70);" & vbCrLf &
                "            $('#ctl00_MainContent_Main_Panel').height(selectBoxHeight);" & vbCrLf &
                "        });" & vbCrLf &
                "        </script>" & vbCrLf &
                "    ")
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim stylesheetLink As HtmlLink = BuildControlStylesheetLink()
            Dim scriptInclude As LiteralControl
            Dim title As HtmlTitle
            Dim style As LiteralControl
            Dim codeBlock As RadCodeBlock
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(stylesheetLink)
            scriptInclude = BuildControlScriptInclude()
            parser.AddParsedSubObject(scriptInclude)
            title = BuildControlTitle()
            parser.AddParsedSubObject(title)
            style = BuildControlStyle()
            parser.AddParsedSubObject(style)
            codeBlock = BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlBodyOpen() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlFormIndent() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlManagerIndent() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ' Applying the stylesheet skin before any property is set lets the explicit settings
            ' below override skin values. The same order is used for each skinned control in this
            ' page.
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            Return ajaxManager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlOuterContainerOpen() As LiteralControl
            ' Opens the outerPageContainer div, whose height the head script sets.
            ' BuildControlOuterContainerClose closes it after the main panel.
            Dim literal As New LiteralControl(vbCrLf &
                "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlInnerContent() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
                "                <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
                "                <div style=""width: 100%; height: 100%; float: left;"">" & vbCrLf &
                vbCrLf &
                "                <div class=""title"" style=""padding-left: 75px; font-size: 20px; padding-bottom: 10px; padding-top: 15px;"">Handshake Request Declined</div> " & vbCrLf &
                "   " & vbCrLf &
                "                    <br />" & vbCrLf &
                "                    <br />" & vbCrLf &
                vbCrLf &
                "                    <table cellpadding=""0"" cellspacing = ""0"">" & vbCrLf &
                "                    <tr>" & vbCrLf &
                "                        <td valign=""top"">" & vbCrLf &
                "                            ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim image As New System.Web.UI.WebControls.Image()
            Image2 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image2"
            image.ImageUrl = "~/images/black-user-accounts-16.png"
            image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlMessage() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                        </td>" & vbCrLf &
                "                        <td style=""width: 10px;""></td>" & vbCrLf &
                "                        <td valign=""top"">" & vbCrLf &
                "                            Please be aware one or more Approvers have declined this Handshake Access Request, and no access has been granted." & vbCrLf &
                "                        </td>" & vbCrLf &
                "                    </tr>" & vbCrLf &
                "                    </table>" & vbCrLf &
                vbCrLf &
                "                    <br />" & vbCrLf &
                "                    <br />" & vbCrLf &
                "                    <br />" & vbCrLf &
                "                    <br />" & vbCrLf &
                vbCrLf &
                "                    ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlButtonContainerOpen() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                    <div style=""float: left; text-align: center; width: 100%;"">" & vbCrLf &
                "                        ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlCloseButton() As RadButton
            Dim button As New RadButton()
            CloseButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CloseButton"
            button.Skin = "Metro"
            button.Text = "Close"
            button.OnClientClicked = "Close_Window"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlButtonContainerClose() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                    ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlButtonPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            ButtonPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "ButtonPanel"
            Dim containerOpen As LiteralControl
            Dim button As RadButton
            Dim containerClose As LiteralControl
            Dim parser As IParserAccessor
            Dim size As New Unit(100.0R, UnitType.Percentage)
            panel.Width = size
            size = New Unit(100.0R, UnitType.Percentage)
            panel.Height = size
            containerOpen = BuildControlButtonContainerOpen()
            parser = panel
            parser.AddParsedSubObject(containerOpen)
            button = BuildControlCloseButton()
            parser.AddParsedSubObject(button)
            containerClose = BuildControlButtonContainerClose()
            parser.AddParsedSubObject(containerClose)
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlInnerContentClose() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                </div>" & vbCrLf &
                "            </div>" & vbCrLf &
                "                </div>" & vbCrLf &
                "        ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlMainPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim innerContent As LiteralControl
            Dim image As System.Web.UI.WebControls.Image
            Dim message As LiteralControl
            Dim buttons As RadAjaxPanel
            Dim innerContentClose As LiteralControl
            Dim parser As IParserAccessor
            Dim size As New Unit(100.0R, UnitType.Percentage)
            panel.Width = size
            size = New Unit(100.0R, UnitType.Percentage)
            panel.Height = size
            panel.CssClass = "mainPanel"
            CType(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            innerContent = BuildControlInnerContent()
            parser = panel
            parser.AddParsedSubObject(innerContent)
            image = BuildControlImage2()
            parser.AddParsedSubObject(image)
            message = BuildControlMessage()
            parser.AddParsedSubObject(message)
            buttons = BuildControlButtonPanel()
            parser.AddParsedSubObject(buttons)
            innerContentClose = BuildControlInnerContentClose()
            parser.AddParsedSubObject(innerContentClose)
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlOuterContainerClose() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim formIndent As LiteralControl = BuildControlFormIndent()
            Dim scriptManager As RadScriptManager
            Dim managerIndent As LiteralControl
            Dim ajaxManager As RadAjaxManager
            Dim outerContainerOpen As LiteralControl
            Dim mainContent As RadAjaxPanel
            Dim outerContainerClose As LiteralControl
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(formIndent)
            scriptManager = BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            managerIndent = BuildControlManagerIndent()
            parser.AddParsedSubObject(managerIndent)
            ajaxManager = BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            outerContainerOpen = BuildControlOuterContainerOpen()
            parser.AddParsedSubObject(outerContainerOpen)
            mainContent = BuildControlMainPanel()
            parser.AddParsedSubObject(mainContent)
            outerContainerClose = BuildControlOuterContainerClose()
            parser.AddParsedSubObject(outerContainerClose)
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildControlBodyClose() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildControlTree(ByVal page As passwords_handshake_declined_aspx)
            page.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim docType As LiteralControl = BuildControlDocType()
            Dim htmlOpen As LiteralControl
            Dim head As HtmlHead
            Dim bodyOpen As LiteralControl
            Dim form As HtmlForm
            Dim bodyClose As LiteralControl
            ' The page's children go in document order: doctype, opening html tag, head, opening
            ' body tag, form, then the closing body and html tags.
            Dim parser As IParserAccessor = page
            parser.AddParsedSubObject(docType)
            htmlOpen = BuildControlHtmlOpen()
            parser.AddParsedSubObject(htmlOpen)
            head = BuildControlHead1()
            parser.AddParsedSubObject(head)
            bodyOpen = BuildControlBodyOpen()
            parser.AddParsedSubObject(bodyOpen)
            form = BuildControlform1()
            parser.AddParsedSubObject(form)
            bodyClose = BuildControlBodyClose()
            parser.AddParsedSubObject(bodyClose)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            BuildControlTree(Me)
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -589339266
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
