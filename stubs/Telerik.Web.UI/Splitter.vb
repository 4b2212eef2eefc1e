' Stand-in for the Telerik control library: RadSplitter, RadPane and RadSplitBar as flex boxes of divs.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum SplitterResizeMode
        AdjacentPane
        Proportional
        EndPane
    End Enum

    Public Enum SplitterPaneScrolling
        Both
        X
        Y
        None
    End Enum

    Public Enum SplitBarCollapseMode
        None
        Forward
        Backward
        Both
    End Enum

    ''' <summary>Panes side by side (Vertical, the default) or stacked (Horizontal).</summary>
    <ParseChildren(False), PersistChildren(True)>
    Public Class RadSplitter
        Inherits RadWebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property Orientation As Orientation = Orientation.Vertical
        Public Property BorderSize As Integer
        Public Property PanesBorderSize As Integer
        Public Property ResizeMode As SplitterResizeMode
        Public Property VisibleDuringInit As Boolean = True

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "flex")
            writer.AddStyleAttribute("flex-direction", If(Orientation = Orientation.Horizontal, "column", "row"))
        End Sub
    End Class

    ''' <summary>A div around its controls, or around a frame showing ContentUrl.</summary>
    <ParseChildren(False), PersistChildren(True)>
    Public Class RadPane
        Inherits RadWebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property ContentUrl As String = ""
        Public Property MinWidth As Integer
        Public Property Scrolling As SplitterPaneScrolling
        Public Property OnClientCollapsed As String = ""
        Public Property OnClientExpanded As String = ""
        ''' <summary>
        ''' None of these client handlers is ever emitted in this stub, so they never run, whereas
        ''' Telerik calls them when a pane collapses, expands or is resized.
        ''' </summary>
        Public Property OnClientResized As String = ""

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            If Width.IsEmpty Then writer.AddStyleAttribute("flex", "1")
            If MinWidth > 0 Then writer.AddStyleAttribute("min-width", MinWidth & "px")
            Select Case Scrolling
                Case SplitterPaneScrolling.None : writer.AddStyleAttribute(HtmlTextWriterStyle.Overflow, "hidden")
                Case SplitterPaneScrolling.X : writer.AddStyleAttribute(HtmlTextWriterStyle.OverflowX, "auto")
                Case SplitterPaneScrolling.Y : writer.AddStyleAttribute(HtmlTextWriterStyle.OverflowY, "auto")
                Case Else : writer.AddStyleAttribute(HtmlTextWriterStyle.Overflow, "auto")
            End Select
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            If ContentUrl = "" Then
                MyBase.RenderContents(writer)
                Return
            End If
            writer.AddAttribute(HtmlTextWriterAttribute.Src, ResolveUrl(ContentUrl))
            writer.AddAttribute(HtmlTextWriterAttribute.Name, ClientID)
            writer.AddAttribute("frameborder", "0")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Height, "100%")
            writer.RenderBeginTag(HtmlTextWriterTag.Iframe)
            writer.RenderEndTag()
        End Sub
    End Class

    Public Class RadSplitBar
        Inherits RadWebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property CollapseMode As SplitBarCollapseMode
        Public Property EnableResize As Boolean = True

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            ' The bar is a fixed 4px strip with no script in this stub, so panes can never be
            ' dragged or collapsed, whatever EnableResize and CollapseMode say, unlike Telerik's
            ' split bar.
            writer.AddStyleAttribute("flex", "0 0 4px")
            writer.AddStyleAttribute(HtmlTextWriterStyle.BackgroundColor, "#DFE9F5")
        End Sub
    End Class

End Namespace
