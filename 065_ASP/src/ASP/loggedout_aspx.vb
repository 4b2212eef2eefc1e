' Builds the control tree of the logged-out page at run time and serves it through the base page
' class. The constructor reads the shared string resource and the file dependency list once per
' type, guarded by the shared __initialized flag. FrameworkInitialize later hands those shared
' values to the page before and after building the tree. __BuildControlTree appends the doctype
' and html literals, then the head and the form, each assembled by its own builder, which in turn
' calls smaller builders for the title, stylesheet link, script manager and window manager. Each
' builder also stores its control in the matching member so the base class code can reach it.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class loggedout_aspx
        Inherits Global.loggedout

        ''' <summary>
        ''' Set once the first instance has filled the two shared values below, so later instances
        ''' reuse them instead of reading them again.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' The framework resolves "~" URLs from this app-relative path, such as the stylesheet
            ' href set in __BuildControl__control3.
            Me.AppRelativeVirtualPath = "~/loggedout.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' In VB, dependencies(1) declares two elements: one slot for the markup file and
                ' one for its code file.
                Dim dependencies(1) As String
                dependencies(0) = "~/loggedout.aspx"
                dependencies(1) = "~/loggedout.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds, and it is set on every construction, not only
            ' the first.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False means handlers are not wired to methods by name, so events must be
        ''' attached with Handles or explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlTitle
            Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
            Dim parser As System.Web.UI.IParserAccessor = title
            ' The title's only child is this fixed literal text.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Passwordstate"))
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            ' Through IAttributeAccessor these attributes are written as raw attributes on the
            ' rendered link tag.
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim title As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control2()
            Dim link As System.Web.UI.HtmlControls.HtmlLink
            Dim parser As System.Web.UI.IParserAccessor = head
            parser.AddParsedSubObject(title)
            link = Me.__BuildControl__control3()
            parser.AddParsedSubObject(link)
            ' Appends the rest of the head markup as a literal taken from the shared string
            ' resource, so FrameworkInitialize must set the resource pointer before the tree is
            ' built.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34763, 1139, True))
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
        Private Function __BuildControlPopupWindow() As Telerik.Web.UI.RadWindowManager
            Dim windowManager As New Telerik.Web.UI.RadWindowManager()
            PopupWindow = windowManager
            ' The skin is applied before the explicit settings below, so those settings win over
            ' any skin values for the same properties.
            windowManager.ApplyStyleSheetSkin(Me)
            windowManager.ID = "PopupWindow"
            windowManager.Skin = "Windows7"
            windowManager.VisibleStatusbar = False
            windowManager.Modal = False
            ' Combining the two flags with Or gives windows only resize and move behaviors out of
            ' the flags this enum offers.
            windowManager.Behaviors = Telerik.Web.UI.WindowBehaviors.Resize Or Telerik.Web.UI.WindowBehaviors.Move
            windowManager.VisibleTitlebar = True
            windowManager.ReloadOnShow = False
            windowManager.DestroyOnClose = True
            windowManager.ShowContentDuringLoad = False
            windowManager.KeepInScreenBounds = True
            Return windowManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim form As New System.Web.UI.HtmlControls.HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim windowManager As Telerik.Web.UI.RadWindowManager
            Dim parser As System.Web.UI.IParserAccessor = form
            ' Literal whitespace and markup between controls are added as LiteralControls so the
            ' rendered HTML keeps the layout of the page source.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <!-- Animation Effects on the RadWindowManager caused fonts in IE to be a bit blurry, so I've had to remove - don't add back -->" & vbCrLf & "    "))
            windowManager = Me.__BuildControlPopupWindow()
            parser.AddParsedSubObject(windowManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "    " & vbCrLf & "    </div>" & vbCrLf & "    "))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As loggedout_aspx)
            ' View state is encrypted on every request whether or not a control asks for it, and
            ' this is set before any child control is added.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Culture is initialized before the controls are created, so anything formatted during
            ' construction uses it.
            Me.InitializeCulture()
            Dim head As System.Web.UI.HtmlControls.HtmlHead
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf))
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body style=""background-image: url('/images/bkg_header.png'); background-repeat: repeat-x; background-color: #186792;"">" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' This must run before __BuildControlTree, because the head builder reads its literal
            ' from this resource.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registers the markup and code files read once in the constructor as dependencies of
            ' this page.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Marks the request collections for validation when they are next read, rather than
            ' validating them at this point.
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a constant, so every instance reports the same type hash.
            Return -1441738476
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
