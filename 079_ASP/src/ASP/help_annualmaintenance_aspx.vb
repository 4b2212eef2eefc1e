' Builds the help page at ~/help/annualmaintenance.aspx in code and serves it through the page
' base class. The first constructor call fills three shared fields by reading the page's string
' resource and wrapping its two file dependencies, and later instances reuse them.
' FrameworkInitialize then points the page at that resource and calls __BuildControlTree, which
' assembles the head and form by calling the smaller builder functions in render order. It also
' registers the dependencies and turns on request validation. Most of the static body markup is
' not held as literals here but sliced out of the string resource by offset and length.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class help_annualmaintenance_aspx
        Inherits Global.help_annualmaintenance

        ''' <summary>
        ''' Shared by all instances of this page type: the first constructor fills these three
        ''' fields and every later instance only reads them.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Passed to SetStringResourcePointer in FrameworkInitialize so the resource-based literals
        ''' can read their markup from it.
        ''' </summary>
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/help/annualmaintenance.aspx"
            ' The block runs only while the flag is False. The flag is set last, after both shared
            ' fields are filled, so the resource read and dependency wrapping happen once per
            ' application domain.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/help/annualmaintenance.aspx"
                dependencies(1) = "~/help/annualmaintenance.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds, so 30000000 allows a request about 347 days
            ' (30000000 / 86400) before it is cut off. It is reassigned on every construction, not
            ' only the first.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' False stops handlers such as Page_Load from being bound by method name, so page events
        ''' must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' The ~ path is app-relative and is resolved against the application root when the link
        ''' renders.
        ''' </summary>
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
            Dim title As New HtmlTitle()
            Dim parser As IParserAccessor = title
            parser.AddParsedSubObject(New LiteralControl("Passwordstate"))
            Return title
        End Function

        ''' <summary>
        ''' Children are added in render order: the stylesheet link, the title, then an inline style
        ''' that gives html, body and form full height, no margin or padding, and scrollable
        ''' overflow.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            ' The control is stored in the Head1 member before its children are added, so the
            ' field and the tree refer to the same control.
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim title As HtmlTitle
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<style type=""text/css"">" & vbCrLf & "    html, body, form " & vbCrLf & "    {" & vbCrLf & vbTab & "    height:100%;" & vbCrLf & vbTab & "    margin:0;" & vbCrLf & vbTab & "    padding:0;" & vbCrLf & vbTab & "    overflow:auto;" & vbCrLf & "    }" & vbCrLf & vbCrLf & "</style>" & vbCrLf))
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordstateLogo() As HtmlImage
            Dim logo As New HtmlImage()
            PasswordstateLogo = logo
            logo.ID = "PasswordstateLogo"
            ' The src starts with / rather than ~, so it is not rebased on the application path
            ' and points at the site root.
            logo.Src = "/images/logos/passwordstate_logo.png"
            logo.Alt = "Passwordstate Home Page"
            CType(logo, IAttributeAccessor).SetAttribute("style", "float: left;")
            logo.Border = 0
            Return logo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim image As New WebControls.Image()
            Image2 = image
            ' The theme skin is applied before ID and ImageUrl are set, so these explicit values
            ' override anything the skin sets.
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image2"
            image.ImageUrl = "~/images/license.gif"
            image.ImageAlign = WebControls.ImageAlign.AbsBottom
            Return image
        End Function

        ''' <summary>
        ''' The script manager is added first because ASP.NET AJAX requires it to come before any
        ''' control that needs it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim logo As HtmlImage
            Dim image As WebControls.Image
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            ' Each resource literal copies a slice of the shared resource given by offset and
            ' length, and the slices follow on directly: 11637 + 350 = 11987, where the next one
            ' starts, and 11987 + 1821 = 13808 for the last.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11637, 350, True))
            logo = __BuildControlPasswordstateLogo()
            parser.AddParsedSubObject(logo)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11987, 1821, True))
            image = __BuildControlImage2()
            parser.AddParsedSubObject(image)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13808, 2473, True))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As help_annualmaintenance_aspx)
            ' View state encryption is forced before any child control exists, whatever the
            ' controls themselves request.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Called before any control is created, so any culture the page sets there applies to
            ' the whole tree.
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body style=""background-image: url('/images/bkg_header.png'); background-repeat: repeat-x; background-color: #186792;"">" & vbCrLf))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl("            " & vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        ''' <summary>
        ''' Order matters here. The resource pointer must be set before __BuildControlTree, because
        ''' the resource literals read from it. Request validation is switched on last, and form,
        ''' query string and cookie values are checked when they are first read.
        ''' </summary>
        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
            Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns a constant, so every instance reports the same hash for this page type.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 594827209
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
