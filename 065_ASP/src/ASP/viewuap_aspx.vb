' Builds the control tree for the user acceptance policy page and renders it around the viewuap
' code-behind. FrameworkInitialize attaches the shared string resource, then BuildControlTree
' builds the head and the form. The head holds a stylesheet link, a title and a code block that
' writes the session's browser height into resource text. The form holds script and tooltip
' managers and an AJAX panel containing the policy selector, the policy label and three buttons.
' Each builder stores its control in the page member of the same name, so the code-behind's load
' and click handlers can reach it.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class viewuap_aspx
        Inherits Global.viewuap

        ''' <summary>
        ''' Shared by every instance of the page: the first constructor call fills these fields and
        ''' later instances reuse them instead of reading the resource again.
        ''' </summary>
        Private Shared pageInitialized As Boolean
        Private Shared pageStringResource As Object
        Private Shared pageFileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/viewuap.aspx"
            ' Runs only until one instance has set the flag, so the string resource and dependency
            ' list are built once per application domain.
            If Not pageInitialized Then
                pageStringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/viewuap.aspx"
                dependencies(1) = "~/viewuap.aspx.vb"
                pageFileDependencies = Me.GetWrappedFileDependencies(dependencies)
                pageInitialized = True
            End If
            ' ScriptTimeout is in seconds and is assigned again on every instance, not only inside
            ' the one-time block above.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' False stops handlers from being bound by method name, so the code-behind attaches
        ''' Page_Load and the click handlers with Handles clauses instead.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function BuildStylesheetLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTitle() As HtmlTitle
            Dim pageTitle As New HtmlTitle()
            Return pageTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub RenderRadCodeBlock1(ByVal writer As HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            ' Writes a slice of the page's string resource, then the session value, then a second
            ' slice; the session value goes in as-is, and a missing entry adds no text between the
            ' two slices.
            Me.WriteUTF8ResourceString(writer, 52300, 557, True)
            writer.Write(Session("BrowserHeight"))
            Me.WriteUTF8ResourceString(writer, 52857, 1318, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildHead1() As HtmlHead
            ' Children are added in the order they render: link, resource literal, title, then the
            ' code block.
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = BuildStylesheetLink()
            Dim headTitle As HtmlTitle
            Dim codeBlock As RadCodeBlock
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(54175, 490, True))
            headTitle = BuildTitle()
            parser.AddParsedSubObject(headTitle)
            codeBlock = BuildRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadScriptManager1() As RadScriptManager
            ' Added to the form ahead of the other Telerik controls, so it is already in the tree
            ' when those controls register their scripts.
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadToolTipManager1() As RadToolTipManager
            Dim toolTipManager As New RadToolTipManager()
            RadToolTipManager1 = toolTipManager
            ' The skin is applied before the ID and Skin are set; the Skin set below then replaces
            ' any skin value it supplied.
            toolTipManager.ApplyStyleSheetSkin(Me)
            toolTipManager.ID = "RadToolTipManager1"
            toolTipManager.Skin = "Windows7"
            Return toolTipManager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildMultipleUAPs() As RadComboBox
            Dim combo As New RadComboBox()
            ' ApplyStyleSheetSkin comes first here as well, so the explicit Skin, Width and style
            ' set below replace any themed values.
            MultipleUAPs = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "MultipleUAPs"
            combo.Skin = "Windows7"
            combo.Width = New System.Web.UI.WebControls.Unit(310.0, System.Web.UI.WebControls.UnitType.Pixel)
            ' Each change of selection posts back and raises SelectedIndexChanged, which the
            ' code-behind uses to load the selected group's policy.
            combo.AutoPostBack = True
            CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildMultipleUAPsDIV() As HtmlGenericControl
            ' The code-behind hides this div when there are fewer than two policies, which hides
            ' the heading and the combo box together.
            Dim div As New HtmlGenericControl("div")
            MultipleUAPsDIV = div
            div.ID = "MultipleUAPsDIV"
            Dim combo As RadComboBox
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div class=""helpHeader"">Please view and accept the following User Acceptance Policies:</div>    " & vbCrLf & "        "))
            combo = BuildMultipleUAPs()
            parser.AddParsedSubObject(combo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <br />" & vbCrLf & "    "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildUserAcceptancePolicy() As System.Web.UI.WebControls.Label
            ' Starts empty; the code-behind fills it with the policy text on first load and again
            ' on each change of selection.
            Dim policyLabel As New System.Web.UI.WebControls.Label()
            UserAcceptancePolicy = policyLabel
            policyLabel.ApplyStyleSheetSkin(Me)
            policyLabel.ID = "UserAcceptancePolicy"
            policyLabel.Text = ""
            Return policyLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildAcceptButton() As RadButton
            ' Page_Load makes either Accept and Cancel visible or Continue alone, depending on the
            ' session's policy alert option.
            Dim button As New RadButton()
            AcceptButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "AcceptButton"
            button.Skin = "Windows7"
            button.Text = "Accept"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildCancelButton() As RadButton
            ' Shown together with Accept whenever the policy alert option is not "Mandatory".
            Dim button As New RadButton()
            CancelButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CancelButton"
            button.Skin = "Windows7"
            button.Text = "Cancel"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildContinueButton() As RadButton
            ' Shown alone when the policy alert option is "Mandatory", so the user can continue
            ' but cannot decline.
            Dim button As New RadButton()
            ContinueButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ContinueButton"
            button.Skin = "Windows7"
            button.Text = "Continue"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildMainPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim div As HtmlGenericControl
            Dim policyLabel As System.Web.UI.WebControls.Label
            Dim acceptBtn As RadButton
            Dim cancelBtn As RadButton
            Dim continueBtn As RadButton
            Dim parser As IParserAccessor
            ' Both dimensions are 100 percent, so the panel fills the outer container around it.
            panel.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
            panel.Height = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
            panel.CssClass = "mainPanel"
            parser = panel
            ' This literal opens the scrolling inner container; the literal added last closes it,
            ' so any control inserted between them stays inside.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "         <div class=""title"">User Acceptance Policy</div> " & vbCrLf & "    <div class=""line"" style=""width: 225px""></div>  " & vbCrLf & vbCrLf & "    "))
            div = BuildMultipleUAPsDIV()
            parser.AddParsedSubObject(div)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    " & vbCrLf & "        "))
            policyLabel = BuildUserAcceptancePolicy()
            parser.AddParsedSubObject(policyLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <br /><br />" & vbCrLf & "        <div style=""text-align: center;"">" & vbCrLf & "    "))
            acceptBtn = BuildAcceptButton()
            parser.AddParsedSubObject(acceptBtn)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            cancelBtn = BuildCancelButton()
            parser.AddParsedSubObject(cancelBtn)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            continueBtn = BuildContinueButton()
            parser.AddParsedSubObject(continueBtn)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "        </div>    " & vbCrLf & "        "))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildForm1() As HtmlForm
            ' The script manager is added before the tooltip manager and the AJAX panel.
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim toolTipManager As RadToolTipManager
            Dim panel As RadAjaxPanel
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            scriptManager = BuildRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolTipManager = BuildRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = BuildMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildControlTree(ByVal pageControl As viewuap_aspx)
            ' View state is always encrypted, whatever the individual controls ask for.
            pageControl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Called before any child control is created, so culture settings apply to everything
            ' built below.
            InitializeCulture()
            Dim head As HtmlHead = BuildHead1()
            Dim form As HtmlForm
            Dim parser As IParserAccessor = pageControl
            parser.AddParsedSubObject(head)
            form = BuildForm1()
            parser.AddParsedSubObject(form)
            ' From here on, the page's own output comes from RenderPage instead of the default
            ' child rendering.
            pageControl.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderPage))
        End Sub

        Private Sub RenderPage(ByVal writer As HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            writer.Write(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' Index 0 is the head added first in BuildControlTree; changing that order would
            ' render the form in the head's place.
            parameterContainer.Controls(0).RenderControl(writer)
            writer.Write(vbCrLf & "<body>" & vbCrLf & "    ")
            ' Index 1 is the form; it is wrapped in the body markup written by the calls around
            ' it.
            parameterContainer.Controls(1).RenderControl(writer)
            writer.Write(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The string resource pointer must be set before BuildControlTree, because the
            ' resource literals and RenderRadCodeBlock1 read from it.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(pageStringResource, 0)
            BuildControlTree(Me)
            Me.AddWrappedFileDependencies(pageFileDependencies)
            ' Turns on request validation, so the form, query string and cookie values are checked
            ' when they are first read.
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -831124565
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
