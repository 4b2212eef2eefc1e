' Ends a user's session from a popup page. On the first load it removes the session's user ID from
' two application-wide lists and clears the session's login flags. The page class in the ASP
' namespace builds the popup's markup, which has two buttons whose clicks run only client-side
' script. The logic lives in the base class's Page_Load, and the derived class builds the control
' tree in FrameworkInitialize and sets page options. Both shared lists are edited here only
' between Application.Lock and UnLock, so concurrent requests in the same application do not
' interleave those edits.
Imports System.web
Imports System.collections
Imports System.web.httpcontext
Imports System.Collections.Generic
Imports System.Web.Caching
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls

Public Class loggedoutpopup
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents LoginButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents CloseButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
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
    ''' Exposes the application instance typed as global_asax, so page code can reach its members
    ''' without casting.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    ''' <summary>
    ''' Runs only through the Handles clause, because the derived page turns off automatic event
    ''' wiring. All work happens on the initial request, and a postback does nothing.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            ' The string converts implicitly to the Integer 1440, so the session lasts 1440
            ' minutes (24 hours) after its last request, and the flags set below persist that
            ' long.
            Session.Timeout = "1440"

            ' Session values are Object, so this comparison is late-bound. A missing UserID
            ' (Nothing) compares equal to "", so the list cleanup is skipped, but the session
            ' flags below are still reset.
            If HttpContext.Current.Session("UserID") <> "" Then

                ' Reads the shared list before taking the lock. This reference is the same list
                ' object edited below, so after the Remove it no longer holds that ID's first
                ' occurrence.
                Dim Active_Users As List(Of String) = HttpContext.Current.Application("ActiveUsers")

                If Not Active_Users Is Nothing Then

                    Application.Lock()

                    ' List.Remove deletes only the first matching entry, so a UserID added twice
                    ' leaves one copy behind.
                    DirectCast(Application("ActiveUsers"), List(Of String)).Remove(Session("UserID"))

                    Application.UnLock()

                End If

                ' Entries in this list are matched by substring rather than by equality, as the
                ' filter below shows.
                Dim LastActiveSessionTime As List(Of String) = HttpContext.Current.Application("LastActiveSessionTime")

                If Not LastActiveSessionTime Is Nothing Then

                    Application.Lock()

                    ' Entries are matched by substring, so an entry whose text contains the
                    ' UserID is removed unless it also contains a longer ID of another active user.
                    Dim LoggedOutID As String = Session("UserID")
                    ' Example: when "12" logs out while "123" is still active, an entry containing
                    ' "123" also contains "12" but survives because it holds the longer active ID.
                    ' An entry containing only "12" is removed. If there is no active-user list,
                    ' every entry containing the ID is removed.
                    LastActiveSessionTime.RemoveAll(Function(x As String) x.Contains(LoggedOutID) AndAlso (Active_Users Is Nothing OrElse Not Active_Users.Exists(Function(u As String) u IsNot Nothing AndAlso u <> LoggedOutID AndAlso u.Contains(LoggedOutID) AndAlso x.Contains(u))))

                    Application.UnLock()

                End If

            End If

            ' These resets run on every first load, even when no user ID was stored. They leave
            ' the session marked as logged out, with all three authentication flags cleared.
            HttpContext.Current.Session("UserID") = ""
            HttpContext.Current.Session("ADSessionLoggedOut") = "True"
            HttpContext.Current.Session("ScramblePadAuthenticated") = False
            HttpContext.Current.Session("SeparatePasswordAuthenticated") = False
            HttpContext.Current.Session("FormsAccountAuthenticated") = ""

        End If


    End Sub

End Class

Namespace ASP
    ''' <summary>
    ''' This is the page type served for the URL; it inherits the logic above and adds markup
    ''' construction and page settings.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class loggedoutpopup_aspx
        Inherits Global.loggedoutpopup

        ''' <summary>
        ''' Shared by all instances in the AppDomain; the first constructor call fills it, and later
        ''' requests reuse it.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/loggedoutpopup.aspx"
            ' The guard means the string resource and dependency list are read once; later
            ' instances reuse the shared values.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' A bound of 1 gives two slots in VB (indexes 0 and 1), one for each file.
                Dim dependencies(1) As String
                dependencies(0) = "~/loggedoutpopup.aspx"
                dependencies(1) = "~/loggedoutpopup.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds, so this sets the request time limit to 30,000,000
            ' seconds, about 347 days.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops the framework from binding Page_ methods by name, so Page_Load
        ''' runs only through its Handles clause.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control2() As Global.System.Web.UI.HtmlControls.HtmlLink
            ' The "~" path is resolved against the application root when the link renders.
            Dim link As New Global.System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            CType(link, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTitle
            ' The title element is left empty.
            Dim title As New Global.System.Web.UI.HtmlControls.HtmlTitle()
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
            ' The script path is absolute, so it resolves from the site root rather than the
            ' application root.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.4.4.min.js""></script>" & vbCrLf & "    "))
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            ' Takes 618 characters starting at offset 54665 of the string resource read in the
            ' constructor. This only works after SetStringResourcePointer has run.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(54665, 618, True))
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
            Dim manager As New Global.Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = manager
            manager.ID = "RadScriptManager1"
            Return manager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLoginButton() As Global.Telerik.Web.UI.RadButton
            Dim button As New Global.Telerik.Web.UI.RadButton()
            LoginButton = button
            ' Applies the page's stylesheet theme before the properties below, so the skin and
            ' text set here take precedence over it.
            button.ApplyStyleSheetSkin(Me)
            button.ID = "LoginButton"
            button.Skin = "Windows7"
            button.Text = "Log Back In"
            ' A click runs the client-side function LogBackIn in the browser; no server click
            ' handler is attached in this file.
            button.OnClientClicked = "LogBackIn"
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlCloseButton() As Global.Telerik.Web.UI.RadButton
            Dim button As New Global.Telerik.Web.UI.RadButton()
            CloseButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CloseButton"
            button.Skin = "Windows7"
            button.Text = "Close Browser Tab"
            ' Follows the same pattern as the login button: a click calls the client function
            ' CloseBrowserTab.
            button.OnClientClicked = "CloseBrowserTab"
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim loginButtonControl As Global.Telerik.Web.UI.RadButton
            Dim closeButtonControl As Global.Telerik.Web.UI.RadButton
            Dim parser As Global.System.Web.UI.IParserAccessor
            ' Width and height of 100 percent make the panel fill its container.
            panel.Width = New Global.System.Web.UI.WebControls.Unit(100.0, Global.System.Web.UI.WebControls.UnitType.Percentage)
            panel.Height = New Global.System.Web.UI.WebControls.Unit(100.0, Global.System.Web.UI.WebControls.UnitType.Percentage)
            panel.CssClass = "mainPanel"
            parser = panel
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(55283, 1212, True))
            loginButtonControl = Me.__BuildControlLoginButton()
            parser.AddParsedSubObject(loginButtonControl)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <span id=""CloseButtonContainer"">" & vbCrLf & "                    "))
            closeButtonControl = Me.__BuildControlCloseButton()
            parser.AddParsedSubObject(closeButtonControl)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </span>" & vbCrLf & "                </div>" & vbCrLf & "            </div>" & vbCrLf & "        "))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
            Dim form As New Global.System.Web.UI.HtmlControls.HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim manager As Global.Telerik.Web.UI.RadScriptManager
            Dim panel As Global.Telerik.Web.UI.RadAjaxPanel
            Dim parser As Global.System.Web.UI.IParserAccessor = form
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            manager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(manager)
            ' The outerPageContainer div opened here is closed by the literal added after the
            ' panel.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As loggedoutpopup_aspx)
            ' View state for this page is always encrypted, whatever the individual controls
            ' request.
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            ' Culture is set before any controls are built.
            Me.InitializeCulture()
            Dim head As Global.System.Web.UI.HtmlControls.HtmlHead
            Dim form As Global.System.Web.UI.HtmlControls.HtmlForm
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' Literals and controls are added in document order, so the page renders the doctype,
            ' html, head, then body with the form, then the closing tags.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf))
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<body class=""helpBody"">" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must come before the tree is built, because the resource-based literals read through
            ' this pointer.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation, so form, query-string and cookie values are checked for
            ' markup when first read.
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed identifier for this page type; the value is not computed here.
            Return -106453633
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            ' Passes the request straight to the base page pipeline.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
