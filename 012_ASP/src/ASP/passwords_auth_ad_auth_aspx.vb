' Builds the control tree of a logon page: an XHTML shell whose head holds a stylesheet link, a
' jQuery script, a title and a script block, and whose form holds a script manager, a disabled
' timer and a div with a user ID box, a password box, a logon button and a status label.
' FrameworkInitialize drives the build. It points the page at a shared string resource, then
' BuildControlTree calls each Build method. Each Build method creates one control, stores it in an
' inherited field and adds its children in render order. The first instance constructed loads the
' string resource and file dependencies into shared fields, and later instances reuse them.
' Literal markup between controls is either an inline string or a consecutive slice of that
' resource.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_auth_ad_auth_aspx
        Inherits Global.passwords_auth_ad_auth

        ''' <summary>
        ''' Shared by every instance. It becomes True once the first constructor has filled the two
        ''' fields below, so later instances skip reading the resource and building the dependency
        ''' list.
        ''' </summary>
        Private Shared pageInitialized As Boolean
        ''' <summary>
        ''' FrameworkInitialize hands this handle to SetStringResourcePointer, so the resource-based
        ''' literals and WriteUTF8ResourceString can read from it.
        ''' </summary>
        Private Shared pageStringResource As Object
        ''' <summary>
        ''' Wrapped list of the markup file and its code file, built once and then registered on
        ''' each instance in FrameworkInitialize.
        ''' </summary>
        Private Shared pageFileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/passwords/auth/ad_auth.aspx"
            If Not pageInitialized Then
                pageStringResource = Me.ReadStringResource()
                ' Dim dependencies(1) gives two elements, indexes 0 and 1: one for the markup file
                ' and one for its code file.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/auth/ad_auth.aspx"
                dependencies(1) = "~/passwords/auth/ad_auth.aspx.vb"
                pageFileDependencies = Me.GetWrappedFileDependencies(dependencies)
                pageInitialized = True
            End If
            ' Sits outside the once-only block, so it runs on every construction and sets this
            ' request's script timeout in seconds.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False turns off binding of Page_Load-style methods by name, so any handler for
        ''' this page must be attached explicitly, for example with Handles.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function BuildStyleSheetLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            ' rel and type are set through IAttributeAccessor, so they are written into the link
            ' tag as given.
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPageTitle() As HtmlTitle
            ' The title starts empty. It only reserves the title element in the head, so that
            ' Page.Title can be set at run time.
            Dim pageTitle As New HtmlTitle()
            Return pageTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            ' Like every Build method here, this assigns the inherited field first, so page code
            ' can reach the control by name.
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            ' The block has no child controls. Its whole output comes from RenderRadCodeBlock1 at
            ' render time, which is how the button's client ID can be spliced into the script.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock1))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes the head script. pageLoad, which the ASP.NET AJAX client calls after each load,
        ''' hides a loading panel in the parent window. clickLogonButton looks up the logon button's
        ''' client component with $find.
        ''' </summary>
        Private Sub RenderRadCodeBlock1(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
            writer.Write(vbCrLf & "<script type=""text/javascript"" language=""javascript"">" & vbCrLf & vbCrLf & "    function pageLoad() {" & vbCrLf & "        //Hide the loading panel" & vbCrLf & "        window.parent.HideLoadingPanel();" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function clickLogonButton() {" & vbCrLf & "        var button = $find(""")
            ' ClientID is read at render time because it can differ from the ID LogonButton when
            ' naming containers wrap the control, and the script needs the rendered one.
            writer.Write(LogonButton.ClientID)
            ' The rest of the script comes from the resource slice that starts at 0 with length
            ' 1165. The head's resource literal starts right after it, at 1165.
            Me.WriteUTF8ResourceString(writer, 0, 1165, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildHead1() As HtmlHead
            Dim headControl As New HtmlHead("head")
            Head1 = headControl
            headControl.ID = "Head1"
            Dim link As HtmlLink = BuildStyleSheetLink()
            Dim pageTitle As HtmlTitle
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            ' Children are added in the order they must render: stylesheet, jQuery script tag,
            ' title, a resource literal, then the script block.
            Dim parser As IParserAccessor = headControl
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            pageTitle = BuildPageTitle()
            parser.AddParsedSubObject(pageTitle)
            ' This slice runs from offset 1165 with length 1173, ending at 2338, where the first
            ' slice in BuildScreenOptions begins. The resource is thus read as one contiguous run
            ' across the page.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1165, 1173, True))
            codeBlock = BuildRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return headControl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            ' The timer and the $find call in the head script rely on the AJAX client library that
            ' a script manager provides, so this control is placed first in the form.
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTimer1() As System.Web.UI.Timer
            Dim pageTimer As New System.Web.UI.Timer()
            Timer1 = pageTimer
            pageTimer.ID = "Timer1"
            ' The interval is in milliseconds, so 1000 means one tick per second. The timer starts
            ' disabled, however, and posts nothing back until Enabled is set True.
            pageTimer.Interval = 1000
            pageTimer.Enabled = False
            Return pageTimer
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTitleImage() As System.Web.UI.WebControls.Image
            Dim titleImg As New System.Web.UI.WebControls.Image()
            TitleImage = titleImg
            ' The skin is applied before the ID and the explicit properties, so values set
            ' afterwards, such as ImageAlign, override any skin value. The other Build methods
            ' that call ApplyStyleSheetSkin follow the same order.
            titleImg.ApplyStyleSheetSkin(Me)
            titleImg.ID = "TitleImage"
            titleImg.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
            Return titleImg
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTitleLabel() As Label
            Dim titleLbl As New Label()
            TitleLabel = titleLbl
            titleLbl.ApplyStyleSheetSkin(Me)
            titleLbl.ID = "TitleLabel"
            Return titleLbl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadCodeBlock3() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock3 = codeBlock
            codeBlock.ID = "RadCodeBlock3"
            Dim titleImg As System.Web.UI.WebControls.Image
            Dim titleLbl As Label
            Dim parser As IParserAccessor = codeBlock
            ' The code block wraps the title div, so the image and the label render inside it,
            ' between literal markup.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                <div class=""title"">" & vbCrLf & "                                                    "))
            titleImg = BuildTitleImage()
            parser.AddParsedSubObject(titleImg)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;"))
            titleLbl = BuildTitleLabel()
            parser.AddParsedSubObject(titleLbl)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                                            "))
            Return codeBlock
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildDescriptionLabel() As Label
            Dim descriptionLbl As New Label()
            DescriptionLabel = descriptionLbl
            descriptionLbl.ApplyStyleSheetSkin(Me)
            descriptionLbl.ID = "DescriptionLabel"
            Return descriptionLbl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildUserID() As TextBox
            Dim userIdBox As New TextBox()
            UserID = userIdBox
            userIdBox.ApplyStyleSheetSkin(Me)
            userIdBox.ID = "UserID"
            ' Both text boxes use the same 260-pixel width so that they line up.
            userIdBox.Width = New Unit(260.0R, UnitType.Pixel)
            userIdBox.TextMode = TextBoxMode.SingleLine
            Return userIdBox
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPassword() As TextBox
            Dim passwordBox As New TextBox()
            Password = passwordBox
            passwordBox.ApplyStyleSheetSkin(Me)
            passwordBox.ID = "Password"
            passwordBox.Width = New Unit(260.0R, UnitType.Pixel)
            ' In password mode the typed value is not rendered back into the box. With
            ' autocomplete disabled, the browser is also asked not to store it.
            passwordBox.TextMode = TextBoxMode.Password
            passwordBox.AutoCompleteType = AutoCompleteType.Disabled
            ' Enter (key code 13) in the password box calls clickLogonButton from the head script
            ' and returns false, so the browser does not run its default submit.
            DirectCast(passwordBox, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { clickLogonButton(); return false; }")
            Return passwordBox
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildLogonButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            LogonButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "LogonButton"
            button.Skin = "Windows7"
            button.Text = "Logon"
            ' Style is set as a raw attribute, so the line break and indentation inside the string
            ' go into the attribute unchanged.
            DirectCast(button, IAttributeAccessor).SetAttribute("Style", "margin-top: -7px;" & vbCrLf & "                                                                margin-right: 8px;")
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildStatusLabel() As Label
            Dim statusLbl As New Label()
            StatusLabel = statusLbl
            statusLbl.ApplyStyleSheetSkin(Me)
            statusLbl.ID = "StatusLabel"
            statusLbl.Visible = True
            ' Text is set empty here, but the lone literal child added below becomes the label's
            ' text, so the label first shows Status: Awaiting Login.
            statusLbl.Text = ""
            Dim parser As IParserAccessor
            statusLbl.Height = New Unit(15.0R, UnitType.Pixel)
            parser = statusLbl
            parser.AddParsedSubObject(New LiteralControl("Status: Awaiting Login"))
            Return statusLbl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildScreenOptions() As HtmlGenericControl
            Dim optionsDiv As New HtmlGenericControl("div")
            ScreenOptions = optionsDiv
            optionsDiv.ID = "ScreenOptions"
            ' Fixes the panel's size and indent with an inline style, so the layout of its
            ' children sits inside a 500 by 310 pixel block.
            DirectCast(optionsDiv, IAttributeAccessor).SetAttribute("style", "margin-left: 20px; display: block; width: 500px; height: 310px;")
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim descriptionLbl As Label
            Dim userIdBox, passwordBox As TextBox
            Dim button As Telerik.Web.UI.RadButton
            Dim statusLbl As Label
            Dim parser As IParserAccessor = optionsDiv
            ' The literals between controls are consecutive resource slices, each starting where
            ' the previous one ends: 2338+1079=3417, 3417+274=3691, 3691+695=4386 and so on, up to
            ' 5958+294=6252. A control is inserted at each boundary.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2338, 1079, True))
            codeBlock = BuildRadCodeBlock3()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3417, 274, True))
            descriptionLbl = BuildDescriptionLabel()
            parser.AddParsedSubObject(descriptionLbl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3691, 695, True))
            userIdBox = BuildUserID()
            parser.AddParsedSubObject(userIdBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4386, 552, True))
            passwordBox = BuildPassword()
            parser.AddParsedSubObject(passwordBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4938, 504, True))
            button = BuildLogonButton()
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5442, 516, True))
            statusLbl = BuildStatusLabel()
            parser.AddParsedSubObject(statusLbl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5958, 294, True))
            Return optionsDiv
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildForm1() As HtmlForm
            Dim pageForm As New HtmlForm()
            form1 = pageForm
            pageForm.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim pageTimer As System.Web.UI.Timer
            Dim optionsDiv As HtmlGenericControl
            Dim parser As IParserAccessor = pageForm
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ' The script manager is added ahead of the timer and the options div, so it exists
            ' before the AJAX controls that depend on it.
            scriptManager = BuildRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            pageTimer = BuildTimer1()
            parser.AddParsedSubObject(pageTimer)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <br />" & vbCrLf & "    <br />" & vbCrLf & "        "))
            optionsDiv = BuildScreenOptions()
            parser.AddParsedSubObject(optionsDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return pageForm
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildControlTree(ByVal ctrl As passwords_auth_ad_auth_aspx)
            ' View state is encrypted on every response, not only when a control requests it.
            ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Runs before any control is created, so the request's culture is in place for
            ' everything built below.
            InitializeCulture()
            Dim headControl As HtmlHead
            Dim pageForm As HtmlForm
            Dim parser As IParserAccessor = ctrl
            ' The doctype and the opening html tag are plain literals, added before the head so
            ' the document renders in order.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            headControl = BuildHead1()
            parser.AddParsedSubObject(headControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body style=""background-color: #ffffff;"">" & vbCrLf & "    "))
            pageForm = BuildForm1()
            parser.AddParsedSubObject(pageForm)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base setup runs first. The resource pointer must be set before BuildControlTree,
            ' because the resource-based literals and RenderRadCodeBlock1 read through it.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(pageStringResource, 0)
            BuildControlTree(Me)
            ' Registers the two files from the constructor's shared list as dependencies of this
            ' instance.
            AddWrappedFileDependencies(pageFileDependencies)
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' The hash is a constant, identical for every instance of this page type.
            Return 1354520706
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Only forwards to the base Page, which runs the full page life cycle, including
            ' FrameworkInitialize.
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
