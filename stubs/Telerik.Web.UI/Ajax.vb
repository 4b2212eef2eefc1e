' Stand-in for the Telerik control library: AJAX manager, panels, code blocks and script manager as plain
' containers; a full postback takes the place of every AJAX request.
Imports System.Web
Imports System.Collections.ObjectModel
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Class AjaxUpdatedControl
        Public Property ControlID As String = ""
        Public Property LoadingPanelID As String = ""
        Public Property UpdatePanelHeight As Unit
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits Collection(Of AjaxUpdatedControl)
    End Class

    <ParseChildren(True)>
    Public Class AjaxSetting
        Public Property AjaxControlID As String = ""
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
    End Class

    Public Class AjaxSettingsCollection
        Inherits Collection(Of AjaxSetting)

        Public Sub AddAjaxSetting(ajaxifiedControl As Control, updatedControl As Control)
            Dim setting As New AjaxSetting With {.AjaxControlID = ajaxifiedControl.ID}
            setting.UpdatedControls.Add(New AjaxUpdatedControl With {.ControlID = updatedControl.ID})
            Add(setting)
        End Sub
    End Class

    Public Class AjaxClientEvents
        Public Property OnRequestStart As String = ""
        Public Property OnResponseEnd As String = ""
    End Class

    Public Class AjaxRequestEventArgs
        Inherits EventArgs

        Public Sub New(argument As String)
            Me.Argument = argument
        End Sub

        Public ReadOnly Property Argument As String
    End Class

    Public Delegate Sub RadAjaxControl_AjaxRequestEventHandler(sender As Object, e As AjaxRequestEventArgs)

    ''' <summary>
    ''' Renders nothing itself. A postback whose event target is the manager (by UniqueID or, as page
    ''' scripts write it, by ClientID) raises AjaxRequest with the event argument; Alert and
    ''' ResponseScripts are written as start-up scripts of the page.
    ''' </summary>
    <ParseChildren(True), PersistChildren(False)>
    Public Class RadAjaxManager
        Inherits RadWebControl
        Implements IPostBackEventHandler

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property ClientEvents As New AjaxClientEvents()
        Public ReadOnly Property ResponseScripts As New List(Of String)
        Public Property EnableHistory As Boolean
        Public Property EnableAJAX As Boolean = True

        Public Event AjaxRequest As RadAjaxControl_AjaxRequestEventHandler

        ' The pages write a line break in the message as the script escape \n.
        Public Sub Alert(message As String)
            ResponseScripts.Add("alert(" & HttpUtility.JavaScriptStringEncode(Replace(message, "\n", vbLf), True) & ");")
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Page.IsPostBack AndAlso ClientID <> UniqueID AndAlso Page.Request.Form("__EVENTTARGET") = ClientID Then
                Page.RegisterRequiresRaiseEvent(Me)
            End If
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            If eventArgument Is Nothing Then eventArgument = Page.Request.Form("__EVENTARGUMENT")
            RaiseEvent AjaxRequest(Me, New AjaxRequestEventArgs(If(eventArgument, "")))
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If ResponseScripts.Count > 0 Then
                Page.ClientScript.RegisterStartupScript(GetType(RadAjaxManager), UniqueID, String.Join(vbLf, ResponseScripts), True)
            End If
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

    ''' <summary>A div (a span when RenderMode is Inline) around its child controls.</summary>
    <ParseChildren(False), PersistChildren(True)>
    Public Class RadAjaxPanel
        Inherits RadWebControl
        Implements IPostBackEventHandler

        Public Property RenderMode As UpdatePanelRenderMode
        Public Property LoadingPanelID As String = ""

        Public Event AjaxRequest As RadAjaxControl_AjaxRequestEventHandler

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return If(RenderMode = UpdatePanelRenderMode.Inline, HtmlTextWriterTag.Span, HtmlTextWriterTag.Div)
            End Get
        End Property

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            RaiseEvent AjaxRequest(Me, New AjaxRequestEventArgs(eventArgument))
        End Sub
    End Class

    ''' <summary>Shown by the real library while an AJAX request runs; here it stays hidden.</summary>
    <ParseChildren(False), PersistChildren(True)>
    Public Class RadAjaxLoadingPanel
        Inherits RadWebControl

        Public Property IsSticky As Boolean
        Public Property Transparency As Integer

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
        End Sub
    End Class

    ''' <summary>Renders its content (markup with code blocks) as it is.</summary>
    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadScriptBlock
        Inherits Control
    End Class

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    Public Class RadStyleSheetManager
        Inherits Control

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

End Namespace
