Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_shared_requestaccesspopup_aspx
        Inherits Global.passwords_shared_requestaccesspopup

        ''' <summary>
        ''' Shared by every instance of this page type; the first constructor call sets it after
        ''' filling the two fields below, so later instances skip that work.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the page's string resource, read once in the constructor and handed to
        ''' SetStringResourcePointer in FrameworkInitialize so the resource-based literals and UTF-8
        ''' writes can read from it.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped list of the markup and code-behind paths, built once and registered on every
        ''' request in FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            ' Set on every instance before the one-time block, because ReadStringResource and
            ' GetWrappedFileDependencies work from this instance.
            Me.AppRelativeVirtualPath = "~/passwords/shared/requestaccesspopup.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Two slots, for the markup file and its code-behind file.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/requestaccesspopup.aspx"
                dependencies(1) = "~/passwords/shared/requestaccesspopup.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Applies to each request, outside the one-time block; ScriptTimeout is measured in
            ' seconds.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False turns off automatic wiring of Page_Load-style methods, so page event
        ''' handlers must be attached explicitly, for example with Handles.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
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
        Private Function __BuildControl__control3() As HtmlTitle
            Dim pageTitle As New HtmlTitle()
            Return pageTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            ' At render time the code block's output comes from __RenderRadCodeBlock1 instead of
            ' from child controls.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes the head script in pieces: literal text, then the rendered client id of the
        ''' Reason text box, then stored resource chunks with the session's BrowserHeight value
        ''' written as-is between them. Reason is assigned while the control tree is built, which
        ''' happens before rendering, so it is set by the time this runs.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(__w As HtmlTextWriter, parameterContainer As Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & vbCrLf & "    $(document).ready(function () {" & vbCrLf & "        ResizeWindow();" & vbCrLf & "        document.getElementById('")
            __w.Write(Reason.ClientID)
            ' The two numbers are an offset and a length into the string resource that
            ' FrameworkInitialize registered with SetStringResourcePointer.
            Me.WriteUTF8ResourceString(__w, 20992, 449, True)
            ' Session lookups return Nothing for a missing key, and Nothing is written as empty
            ' text.
            __w.Write(Session("BrowserHeight"))
            Me.WriteUTF8ResourceString(__w, 21441, 1167, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim pageTitle As HtmlTitle
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor = head
            ' Children render in the order they are added, so the stylesheet link and the jQuery
            ' script come before the title and the code block. The code block's script calls
            ' $(document).ready, so it must stay after the jQuery include.
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            pageTitle = __BuildControl__control3()
            parser.AddParsedSubObject(pageTitle)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22608, 409, True))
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
            ' The theme skin is applied before the explicit settings below, so values set here
            ' override the skin.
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
            Dim headerImage As New WebControls.Image()
            Image2 = headerImage
            headerImage.ApplyStyleSheetSkin(Me)
            headerImage.ID = "Image2"
            headerImage.ImageUrl = "~/images/requestaccess.png"
            Return headerImage
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock3() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock3 = codeBlock
            codeBlock.ID = "RadCodeBlock3"
            ' Rendering goes through __RenderRadCodeBlock3, so the introduction text is rebuilt
            ' from the query string and session on every render.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock3))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Chooses the introduction sentence. For example, PasswordID=12, Title=Mail and session
        ''' PasswordList "Ops" render "To request access to the Password 'Mail' (Ops)", while
        ''' PasswordID=0 renders "To request access to the Password List 'Ops'".
        ''' </summary>
        Private Sub __RenderRadCodeBlock3(__w As HtmlTextWriter, parameterContainer As Control)
            __w.Write(vbCrLf & "                        ")
            ' A missing PasswordID returns Nothing, which VB string comparison treats as an empty
            ' string, so it differs from "0" and takes the single-password branch.
            If Request.QueryString("PasswordID") <> "0" Then
                __w.Write(vbCrLf & "                            To request access to the Password <strong>'")
                ' Query string and session values are HTML-encoded before being written into the
                ' markup.
                __w.Write(System.Web.HttpUtility.HtmlEncode(Request.QueryString("Title")))
                __w.Write("' (")
                ' Convert.ToString turns a missing session value into an empty string, so the
                ' parentheses then come out empty.
                __w.Write(System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Session("PasswordList"))))
                __w.Write(")</strong> with the details below, please specify a reason why and click on the 'Submit' button." & vbCrLf & "                        ")
            Else
                __w.Write(vbCrLf & "                            To request access to the Password List <strong>'")
                __w.Write(System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(Session("PasswordList"))))
                __w.Write("'</strong> with the details below, please specify a reason why and click on the 'Submit' button." & vbCrLf & "                        ")
            End If
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordList() As WebControls.Label
            Dim passwordListLabel As New WebControls.Label()
            PasswordList = passwordListLabel
            passwordListLabel.ApplyStyleSheetSkin(Me)
            passwordListLabel.ID = "PasswordList"
            Return passwordListLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDescription1() As WebControls.Label
            Dim description1Label As New WebControls.Label()
            Description1 = description1Label
            description1Label.ApplyStyleSheetSkin(Me)
            description1Label.ID = "Description1"
            Return description1Label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTitle() As WebControls.Label
            Dim titleLabel As New WebControls.Label()
            Title = titleLabel
            titleLabel.ApplyStyleSheetSkin(Me)
            titleLabel.ID = "Title"
            Return titleLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDescription2() As WebControls.Label
            Dim description2Label As New WebControls.Label()
            Description2 = description2Label
            description2Label.ApplyStyleSheetSkin(Me)
            description2Label.ID = "Description2"
            Return description2Label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPermissions() As WebControls.Label
            Dim permissionsLabel As New WebControls.Label()
            Permissions = permissionsLabel
            permissionsLabel.ApplyStyleSheetSkin(Me)
            permissionsLabel.ID = "Permissions"
            Return permissionsLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUsername() As WebControls.Label
            Dim usernameLabel As New WebControls.Label()
            Username = usernameLabel
            usernameLabel.ApplyStyleSheetSkin(Me)
            usernameLabel.ID = "Username"
            Return usernameLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlReason() As WebControls.TextBox
            Dim reasonBox As New WebControls.TextBox()
            Reason = reasonBox
            reasonBox.ApplyStyleSheetSkin(Me)
            reasonBox.ID = "Reason"
            ' Together with MultiLine mode below, this gives a ten-row text area 300 pixels wide.
            reasonBox.Rows = 10
            Dim width As New WebControls.Unit(300.0R, WebControls.UnitType.Pixel)
            reasonBox.Width = width
            reasonBox.TextMode = WebControls.TextBoxMode.MultiLine
            Return reasonBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            CancelButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CancelButton"
            button.Text = "Cancel"
            button.Skin = "Windows7"
            ' Names a client-side script function that runs when the button is clicked.
            button.OnClientClicked = "Cancel_Clicked"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSubmitButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            SubmitButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SubmitButton"
            button.Text = "Submit"
            button.Skin = "Windows7"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSaveChangesButton() As WebControls.LinkButton
            Dim button As New WebControls.LinkButton()
            SaveChangesButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SaveChangesButton"
            button.Text = ""
            ' The button is rendered with no text and hidden by an inline style, so it has no
            ' visible presence on the page.
            CType(button, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            ' Postbacks from the controls inside this panel run through AJAX and refresh only the
            ' panel's content.
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            panel.CssClass = "mainPanel"
            Dim headerImage As WebControls.Image
            Dim cancel As Telerik.Web.UI.RadButton, submit As Telerik.Web.UI.RadButton
            Dim saveChanges As WebControls.LinkButton
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim passwordListLabel As WebControls.Label, description1Label As WebControls.Label, titleLabel As WebControls.Label, description2Label As WebControls.Label, permissionsLabel As WebControls.Label, usernameLabel As WebControls.Label
            Dim reasonBox As WebControls.TextBox
            Dim parser As IParserAccessor = panel
            ' The literals and controls below are added in page order, so each label, the text box
            ' and the buttons render between the matching pieces of HTML. Reordering these calls
            ' reorders the markup.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "     " & vbCrLf & "    <div class=""title"">"))
            headerImage = __BuildControlImage2()
            parser.AddParsedSubObject(headerImage)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;Request Password List Access</div> " & vbCrLf & "    <div class=""line"" style=""width: 250px; margin-top: 2px;""></div>  " & vbCrLf & "        <div style=""padding: 10px; padding-top: 20px;"">" & vbCrLf & "                        "))
            codeBlock = __BuildControlRadCodeBlock3()
            parser.AddParsedSubObject(codeBlock)
            ' Fixed page HTML is read from the string resource at the given offset and length
            ' instead of being written inline.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23017, 561, True))
            passwordListLabel = __BuildControlPasswordList()
            parser.AddParsedSubObject(passwordListLabel)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
            description1Label = __BuildControlDescription1()
            parser.AddParsedSubObject(description1Label)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23578, 306, True))
            titleLabel = __BuildControlTitle()
            parser.AddParsedSubObject(titleLabel)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
            description2Label = __BuildControlDescription2()
            parser.AddParsedSubObject(description2Label)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23884, 303, True))
            permissionsLabel = __BuildControlPermissions()
            parser.AddParsedSubObject(permissionsLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24187, 302, True))
            usernameLabel = __BuildControlUsername()
            parser.AddParsedSubObject(usernameLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24489, 298, True))
            reasonBox = __BuildControlReason()
            parser.AddParsedSubObject(reasonBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24787, 282, True))
            cancel = __BuildControlCancelButton()
            parser.AddParsedSubObject(cancel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            submit = __BuildControlSubmitButton()
            parser.AddParsedSubObject(submit)
            parser.AddParsedSubObject(New LiteralControl(vbTab & vbCrLf & "    "))
            saveChanges = __BuildControlSaveChangesButton()
            parser.AddParsedSubObject(saveChanges)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "     </div>" & vbCrLf & "    "))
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
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            ' The script manager is added to the form before the tooltip manager, the AJAX manager
            ' and the AJAX panel, because those controls rely on a script manager already being on
            ' the page.
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolTipManager = __BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf))
            Return form
        End Function

        ''' <summary>
        ''' Builds the whole page: the doctype and html opening literal, the head, the body with the
        ''' form, then the closing tags. Control creation starts only after view state encryption is
        ''' set and InitializeCulture has run.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As passwords_shared_requestaccesspopup_aspx)
            ' View state is always encrypted for this page, whether or not any control asks for
            ' it.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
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
            ' The string resource pointer must be set before the tree is built, because the
            ' resource-based literals created during the build read from it.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
            ' Marks the request's input collections so they are validated when code reads them,
            ' including the QueryString reads made while rendering.
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed constant for every instance.
            Return 1691886252
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            ' Passes straight to the base page's request processing.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
