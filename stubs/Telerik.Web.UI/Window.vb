' Stand-in for the Telerik control library: RadWindowManager keeps its settings and renders nothing (pages open
' their windows with their own scripts).
Imports System.Web.UI

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Nothing in this file reads these settings; Telerik's RadWindowManager uses them for the
    ''' windows it opens.
    ''' </summary>
    <Flags>
    Public Enum WindowBehaviors
        None = 0
        Resize = 1
        Minimize = 2
        Close = 4
        Pin = 8
        Maximize = 16
        Move = 32
        Reload = 64
        [Default] = 127
    End Enum

    <Flags>
    Public Enum WindowAutoSizeBehaviors
        [Default] = 0
        Width = 1
        WidthProportional = 2
        Height = 4
        HeightProportional = 8
    End Enum

    <ParseChildren(True), PersistChildren(False)>
    Public Class RadWindowManager
        Inherits RadWebControl

        Public Property Behaviors As WindowBehaviors = WindowBehaviors.Default
        Public Property AutoSizeBehaviors As WindowAutoSizeBehaviors
        Public Property Modal As Boolean
        Public Property DestroyOnClose As Boolean
        Public Property KeepInScreenBounds As Boolean
        Public Property ReloadOnShow As Boolean
        Public Property ShowContentDuringLoad As Boolean = True
        Public Property VisibleOnPageLoad As Boolean
        Public Property VisibleStatusbar As Boolean = True
        Public Property VisibleTitlebar As Boolean = True
        Public Property OnClientClose As String = ""
        Public Property OnClientDragStart As String = ""

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

End Namespace
