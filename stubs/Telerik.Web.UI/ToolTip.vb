' Stand-in for the Telerik control library: tool tips become the browser's own title tips.
Imports System.Web
Imports System.Text.RegularExpressions
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum ToolTipPosition
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        Center
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    Public Enum ToolTipRelativeDisplay
        Mouse
        Element
        BrowserWindow
    End Enum

    ''' <summary>Elements' title attributes already show as tips, so the manager renders nothing.</summary>
    Public Class RadToolTipManager
        Inherits RadWebControl

        Public Property AutoTooltipify As Boolean
        Public Property AutoCloseDelay As Integer
        Public Property OffsetY As Integer
        Public Property Position As ToolTipPosition

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

    ''' <summary>Its content, as text, becomes the title of the target control.</summary>
    <ParseChildren(False), PersistChildren(True)>
    Public Class RadToolTip
        Inherits RadWebControl

        Public Property TargetControlID As String = ""
        Public Property Text As String = ""
        Public Property AutoCloseDelay As Integer
        Public Property ManualClose As Boolean
        Public Property Sticky As Boolean
        Public Property Position As ToolTipPosition
        Public Property RelativeTo As ToolTipRelativeDisplay

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim target As IAttributeAccessor = TryCast(NamingContainer.FindControl(TargetControlID), IAttributeAccessor)
            If target Is Nothing Then Return
            Dim content As New IO.StringWriter()
            RenderChildren(New HtmlTextWriter(content))
            ' Markup is reduced to plain text for the browser's title tip, and Position, Sticky
            ' and the delays are ignored, unlike Telerik's tool tip, which shows rendered HTML
            ' content.
            Dim tip As String = HttpUtility.HtmlDecode(Regex.Replace(Text & content.ToString(), "<[^>]*>", " ")).Trim()
            If tip <> "" Then target.SetAttribute("title", tip)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

End Namespace
