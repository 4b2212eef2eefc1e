' Builds the control tree for the linked-passwords page and writes its fixed markup. The
' constructor loads a shared string resource and a file dependency list once. FrameworkInitialize
' points the page at that resource and then calls __BuildControlTree, which builds the head and
' the form. Each builder creates one control, stores it in the matching base-class field and
' appends literals and child controls in output order. Two code blocks write values at render
' time: the session's browser height in the head, and the HTML-encoded Title query value above the
' list box that Page_Load fills on the first request.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_shared_linkedpasswords_aspx
        Inherits Global.passwords_shared_linkedpasswords

        ''' <summary>
        ''' Shared flag that is set after the first construction, so later page instances reuse the
        ''' loaded resource and dependency list instead of reading them again.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Holds the page's string resource; FrameworkInitialize passes it to
        ''' SetStringResourcePointer so WriteUTF8ResourceString and
        ''' CreateResourceBasedLiteralControl can read slices of it by offset and length.
        ''' </summary>
        Private Shared __stringResource As Object

        ''' <summary>
        ''' Wrapped dependencies on the .aspx file and its .vb file, registered again on every
        ''' request in FrameworkInitialize so that a change to either file invalidates the page.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/linkedpasswords.aspx"
            If __initialized = False Then
                __stringResource = Me.ReadStringResource()
                ' Dim dependencies(1) sets the upper bound to 1, so the array holds exactly the
                ' two paths assigned below.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/linkedpasswords.aspx"
                dependencies(1) = "~/passwords/shared/linkedpasswords.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Runs on every construction, outside the one-time block; Server.ScriptTimeout is
            ' measured in seconds.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops handlers from being wired by method name; Page_Load still runs
        ''' because it is attached with Handles Me.Load.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            ' rel and type are set through IAttributeAccessor because HtmlLink exposes only Href
            ' as a typed property.
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim title As New HtmlTitle()
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            ' The delegate takes the place of child rendering, so this block emits only what
            ' __RenderRadCodeBlock1 writes.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            ' The resource slices follow each other: 531 bytes from offset 0, then the session
            ' value, then 1317 bytes from offset 531. The second slice ends at 1848, which is
            ' where the head's resource literal starts. The session value is written without
            ' encoding, and nothing is written if the key is absent.
            Me.WriteUTF8ResourceString(__w, 0, 531, True)
            __w.Write(Session("BrowserHeight"))
            Me.WriteUTF8ResourceString(__w, 531, 1317, True)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim title As HtmlTitle
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            ' Children render in the order they are added: stylesheet link, jQuery script tag,
            ' title, a resource literal of 405 bytes at offset 1848, then the code block.
            Dim parser As IParserAccessor = CType(head, IParserAccessor)
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1848, 405, True))
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
            Dim toolTipManager As New Telerik.Web.UI.RadToolTipManager()
            RadToolTipManager1 = toolTipManager
            ' The theme skin is applied before the explicit properties, so the values set below
            ' override any skin values; the other builders follow the same order.
            toolTipManager.ApplyStyleSheetSkin(Me)
            toolTipManager.ID = "RadToolTipManager1"
            toolTipManager.Skin = "Windows7"
            toolTipManager.AutoTooltipify = True
            toolTipManager.OffsetY = 15
            toolTipManager.Position = Telerik.Web.UI.ToolTipPosition.BottomRight
            Return toolTipManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            Return ajaxManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim image As New System.Web.UI.WebControls.Image()
            Image2 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image2"
            image.ImageUrl = "~/images/link.png"
            Return image
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock3() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock3 = codeBlock
            codeBlock.ID = "RadCodeBlock3"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock3))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock3(ByVal __w As HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write(vbCrLf & "            The password <strong>'")
            ' The Title query value is HTML-encoded before it is written, so any markup in it
            ' appears as text; a missing Title leaves empty quotes.
            __w.Write(Server.HtmlEncode(Request.QueryString("Title")))
            __w.Write("'</strong> is linked to other passwords in the following Password Lists:" & vbCrLf & "        ")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordLists() As Telerik.Web.UI.RadListBox
            Dim listBox As New Telerik.Web.UI.RadListBox()
            PasswordLists = listBox
            listBox.ApplyStyleSheetSkin(Me)
            listBox.ID = "PasswordLists"
            listBox.Skin = "Windows7"
            ' With AutoPostBack and CausesValidation both False, selecting an item stays on the
            ' client; items are added only on the first, non-postback load.
            listBox.AutoPostBack = False
            ' The list box is fixed at 400 by 200 pixels.
            Dim size As New System.Web.UI.WebControls.Unit(400.0R, System.Web.UI.WebControls.UnitType.Pixel)
            listBox.Width = size
            size = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
            listBox.Height = size
            listBox.CausesValidation = False
            Return listBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCloseButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            CloseButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CloseButton"
            button.Text = "Close"
            button.Skin = "Windows7"
            ' A click runs the client-side function Cancel_Clicked; no server click handler is
            ' attached here.
            button.OnClientClicked = "Cancel_Clicked"
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim titleImage As System.Web.UI.WebControls.Image
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim listBox As Telerik.Web.UI.RadListBox
            Dim button As Telerik.Web.UI.RadButton
            Dim parser As IParserAccessor
            ' The panel takes 100% of its container's width and height.
            Dim size As New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            panel.Width = size
            size = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            panel.Height = size
            panel.CssClass = "mainPanel"
            parser = CType(panel, IParserAccessor)
            ' The literals open and close divs across separate calls. innerPageContainer and the
            ' title div open here, the title closes in the next literal, and innerPageContainer
            ' closes in the final literal, so keep them balanced when you reorder children.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "     " & vbCrLf & "    <div class=""title"">"))
            titleImage = __BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;Linked Passwords</div> " & vbCrLf & "    <div class=""line"" style=""width: 220px; margin-top: 2px;""></div>  " & vbCrLf & "        <div style=""padding-top: 10px;"">" & vbCrLf & "        "))
            codeBlock = __BuildControlRadCodeBlock3()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""padding: 15px;"">" & vbCrLf & "            <table cellpadding=""0"" cellspacing=""0"" style=""padding-top: 5px;"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td valign=""top"" style=""vertical-align: top;"">" & vbCrLf & "                        "))
            listBox = __BuildControlPasswordLists()
            parser.AddParsedSubObject(listBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        </div>" & vbCrLf & vbTab & "</div>          " & vbCrLf & "    <div style=""text-align: center; padding-top: 5px;"">" & vbCrLf & "    "))
            button = __BuildControlCloseButton()
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "     </div>" & vbCrLf & "    "))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            ' The form is stored in the base-class field before its children are added, so
            ' code-behind can reach it through form1.
            form1 = form
            form.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim toolTipManager As Telerik.Web.UI.RadToolTipManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim parser As IParserAccessor = CType(form, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            ' The script manager is added first in the form, ahead of the tooltip, AJAX manager
            ' and AJAX panel controls that depend on it.
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolTipManager = __BuildControlRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            ' outerPageContainer opens here and closes in the literal added after the panel.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_linkedpasswords_aspx)
            ' Set before any child is built; Always encrypts view state whether or not any control
            ' asks for it.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' InitializeCulture runs before any control is created, so culture settings are
            ' already in place while the tree is built.
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must come before __BuildControlTree, because the head's resource-based literal and
            ' the code block's writes read through this pointer.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation, so later reads of QueryString, Form or Cookies, such as
            ' LinkID and Title, throw HttpRequestValidationException on values that look like
            ' markup.
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed constant that identifies this page type.
            Return 195958976
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
