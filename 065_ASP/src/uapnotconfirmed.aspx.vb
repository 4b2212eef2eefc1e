''' <summary>
''' Shows a static page with a logo, an image and a link back to the site's login. The base class
''' only exposes typed profile and application accessors, and the page class in the ASP namespace
''' builds all the markup in FrameworkInitialize. No event handlers are wired: the single link
''' navigates in the browser and cancels its own postback.
''' </summary>
Public Class uapnotconfirmed
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents PasswordstateLogo As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ContinueButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Casts the request's profile to DefaultProfile; a profile of another type makes the cast
    ''' throw.
    ''' </summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Gives typed access to the application instance, so its members can be reached without
    ''' casting.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

End Class

Namespace ASP
    ''' <summary>
    ''' This is the page type served for the URL; it adds markup construction and page settings to
    ''' the base class.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class uapnotconfirmed_aspx
        Inherits Global.uapnotconfirmed

        ''' <summary>
        ''' Shared by every instance in the AppDomain; the first constructor call fills it in once.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/uapnotconfirmed.aspx"
            ' Because the resource and file list are read only once, later requests reuse the
            ' shared values.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/uapnotconfirmed.aspx"
                dependencies(1) = "~/uapnotconfirmed.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds, so 30,000,000 gives each request a limit of about 347
            ' days.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' With automatic event wiring off and no Handles clauses in the base class, no page event
        ''' handlers run.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control2() As Global.System.Web.UI.HtmlControls.HtmlLink
            Dim link As New Global.System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            CType(link, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTitle
            Dim title As New Global.System.Web.UI.HtmlControls.HtmlTitle()
            Dim parser As Global.System.Web.UI.IParserAccessor = title
            ' Gives the browser tab a fixed title.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Passwordstate"))
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
            Dim head As New Global.System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control2()
            Dim title As Global.System.Web.UI.HtmlControls.HtmlTitle
            Dim parser As Global.System.Web.UI.IParserAccessor = head
            parser.AddParsedSubObject(link)
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            ' Full height with hidden overflow on html, body and form stops the page from
            ' scrolling, so content beyond the window is cut off.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <style type=""text/css"">" & vbCrLf & "    html, body, form " & vbCrLf & "    {" & vbCrLf & vbTab & "    height:100%;" & vbCrLf & vbTab & "    margin:0;" & vbCrLf & vbTab & "    padding:0;" & vbCrLf & vbTab & "    overflow:hidden;" & vbCrLf & "    }" & vbCrLf & "</style>" & vbCrLf))
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPasswordstateLogo() As Global.System.Web.UI.HtmlControls.HtmlImage
            Dim logo As New Global.System.Web.UI.HtmlControls.HtmlImage()
            PasswordstateLogo = logo
            logo.ID = "PasswordstateLogo"
            ' This path is absolute, unlike the "~" paths elsewhere, so it resolves from the site
            ' root rather than the application root.
            logo.Src = "/images/logos/passwordstate_logo.png"
            logo.Alt = "Passwordstate Home Page"
            CType(logo, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
            logo.Border = 0
            Return logo
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
            Dim image As New Global.System.Web.UI.WebControls.Image()
            Image2 = image
            ' Applies the stylesheet theme before the properties below, so the values set here
            ' win.
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image2"
            image.ImageUrl = "~/images/viewpasswords2.gif"
            image.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
            Return image
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlContinueButton() As Global.System.Web.UI.WebControls.LinkButton
            Dim button As New Global.System.Web.UI.WebControls.LinkButton()
            ContinueButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ContinueButton"
            button.CssClass = "stLink"
            ' With validation off, the click is not blocked by any validators on the page.
            button.CausesValidation = False
            CType(button, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-decoration: underline;")
            ' Sends the browser to the site root and returns false, which cancels the postback, so
            ' no server click event fires.
            button.OnClientClick = "document.location.href = '/';return false;"
            Dim parser As Global.System.Web.UI.IParserAccessor = button
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Passwordstate Login"))
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
            Dim form As New Global.System.Web.UI.HtmlControls.HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim logo As Global.System.Web.UI.HtmlControls.HtmlImage
            Dim image As Global.System.Web.UI.WebControls.Image
            Dim button As Global.System.Web.UI.WebControls.LinkButton
            Dim parser As Global.System.Web.UI.IParserAccessor = form
            ' Each resource literal takes the given number of characters from the given offset in
            ' the string resource, for example 350 characters from 20392. The slices follow each
            ' other without gaps: 20392+350=20742, 20742+1821=22563 and 22563+397=22960.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20392, 350, True))
            logo = Me.__BuildControlPasswordstateLogo()
            parser.AddParsedSubObject(logo)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20742, 1821, True))
            image = Me.__BuildControlImage2()
            parser.AddParsedSubObject(image)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22563, 397, True))
            button = Me.__BuildControlContinueButton()
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22960, 1339, True))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As uapnotconfirmed_aspx)
            ' View state for this page is always encrypted.
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim head As Global.System.Web.UI.HtmlControls.HtmlHead
            Dim form As Global.System.Web.UI.HtmlControls.HtmlForm
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' No doctype literal is added, so the page starts directly at the html element and
            ' browsers render it in quirks mode.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            ' The body background is set inline here rather than through the stylesheet linked in
            ' the head.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<body style=""background-image: url('/images/bkg_header.png'); background-repeat: repeat-x; background-color: #186792;"">" & vbCrLf))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                   " & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must run before the tree is built, because the resource-based literals read through
            ' it.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation for form, query-string and cookie values when they are
            ' read.
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed identifier for this page type; the value is not computed here.
            Return -1114038184
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
