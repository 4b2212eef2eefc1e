' Stand-in for the Telerik control library: RadMenu as nested lists; a clicked item posts back and raises ItemClick.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Class RadMenuItemGroupSettings
        Public Property OffsetX As Integer
        Public Property OffsetY As Integer
    End Class

    <ParseChildren(True), PersistChildren(False)>
    Public Class RadMenuItem
        Inherits ControlItem

        Private ReadOnly _items As RadMenuItemCollection

        Public Sub New()
            _items = New RadMenuItemCollection(Me)
        End Sub

        Public Sub New(text As String)
            Me.New()
            Me.Text = text
        End Sub

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Items As RadMenuItemCollection
            Get
                Return _items
            End Get
        End Property

        Public Property PostBack As Boolean = True
        Public Property IsSeparator As Boolean
        Public Property HoveredImageUrl As String = ""
        Public Property ExpandedImageUrl As String = ""
        ''' <summary>
        ''' OffsetX and OffsetY are stored but never read, so a child group here always opens at its
        ''' default place below its parent, whereas Telerik shifts the group by these offsets.
        ''' </summary>
        Public ReadOnly Property GroupSettings As New RadMenuItemGroupSettings()

        Friend Overrides Function SaveState() As Object
            Return New Object() {MyBase.SaveState(), PostBack, IsSeparator, _items.SaveState()}
        End Function

        Friend Overrides Sub LoadState(state As Object)
            Dim s As Object() = CType(state, Object())
            MyBase.LoadState(s(0))
            PostBack = CBool(s(1)) : IsSeparator = CBool(s(2))
            _items.LoadState(s(3), Function() New RadMenuItem())
        End Sub
    End Class

    Public Class RadMenuItemCollection
        Inherits ControlItemCollection(Of RadMenuItem)

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        ''' <summary>Depth-first search over every level.</summary>
        Friend Function FindDeep(match As Func(Of RadMenuItem, Boolean)) As RadMenuItem
            For Each item As RadMenuItem In Me
                If match(item) Then Return item
                Dim found As RadMenuItem = item.Items.FindDeep(match)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function
    End Class

    Public Class RadMenuEventArgs
        Inherits EventArgs

        Public Sub New(item As RadMenuItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As RadMenuItem
    End Class

    Public Delegate Sub RadMenuEventHandler(sender As Object, e As RadMenuEventArgs)

    <ParseChildren(True), PersistChildren(False)>
    Public Class RadMenu
        Inherits RadDataBoundControl
        Implements IPostBackEventHandler

        Private ReadOnly _items As RadMenuItemCollection

        Public Sub New()
            _items = New RadMenuItemCollection(Me)
        End Sub

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Items As RadMenuItemCollection
            Get
                Return _items
            End Get
        End Property

        ''' <summary>
        ''' ClickToOpen is never read in this stub: every group opens on a click of its summary
        ''' element, whereas Telerik's RadMenu opens groups on hover unless ClickToOpen is set.
        ''' </summary>
        Public Property ClickToOpen As Boolean
        Public Property OnClientItemClicking As String = ""
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property ExpandAnimation As New AnimationSettings()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property CollapseAnimation As New AnimationSettings()

        Public Event ItemClick As RadMenuEventHandler

        Public Function FindItemByText(text As String) As RadMenuItem
            Return _items.FindDeep(Function(i) i.Text = text)
        End Function

        Public Function FindItemByValue(value As String) As RadMenuItem
            Return _items.FindDeep(Function(i) i.Value = value)
        End Function

        Public Sub SetAttribute(key As String, value As String)
            Attributes(key) = value
        End Sub

        ''' <summary>
        ''' Data binding creates no items here, since this body is empty, unlike Telerik's RadMenu,
        ''' which builds its items from the bound data source.
        ''' </summary>
        Protected Overrides Sub PerformDataBinding(data As IEnumerable)
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), _items.SaveState())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim p As Pair = CType(savedState, Pair)
            MyBase.LoadViewState(p.First)
            _items.LoadState(p.Second, Function() New RadMenuItem())
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim items As RadMenuItemCollection = _items
            Dim item As RadMenuItem = Nothing
            For Each part As String In eventArgument.Split(":"c)
                Dim i As Integer
                If Not Integer.TryParse(part, i) OrElse items Is Nothing OrElse i < 0 OrElse i >= items.Count Then Return
                item = items(i)
                items = item.Items
            Next
            If item IsNot Nothing AndAlso item.Enabled Then RaiseEvent ItemClick(Me, New RadMenuEventArgs(item))
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, Trim("RadMenu " & CssClass))
            For Each k As String In Attributes.Keys
                writer.AddAttribute(k, Attributes(k))
            Next
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            RenderItems(writer, _items, "")
            writer.RenderEndTag()
        End Sub

        Private Sub RenderItems(writer As HtmlTextWriter, items As RadMenuItemCollection, path As String)
            writer.AddStyleAttribute("list-style", "none")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Margin, "0")
            writer.AddStyleAttribute("padding-left", If(path = "", "0", "1em"))
            ' An opened group lies over what follows it, as a drop-down menu does.
            If path <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Style, "position:absolute;z-index:100;background:#fff;border:1px solid #999;padding-right:1em;white-space:nowrap")
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For i As Integer = 0 To items.Count - 1
                Dim item As RadMenuItem = items(i)
                If Not item.Visible Then Continue For
                Dim itemPath As String = If(path = "", "", path & ":") & i
                item.AddItemAttributes(writer)
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                If item.IsSeparator Then
                    writer.Write("<hr />")
                ElseIf item.Items.Any(Function(c) c.Visible) Then
                    ' A parent item opens its group with a plain disclosure element.
                    writer.RenderBeginTag("details")
                    writer.AddStyleAttribute(HtmlTextWriterStyle.Cursor, "pointer")
                    writer.RenderBeginTag("summary")
                    item.RenderImage(writer)
                    writer.WriteEncodedText(item.Text)
                    writer.RenderEndTag()
                    RenderItems(writer, item.Items, itemPath)
                    writer.RenderEndTag()
                ElseIf Not item.Enabled OrElse (item.NavigateUrl = "" AndAlso Not item.PostBack) Then
                    writer.AddStyleAttribute(HtmlTextWriterStyle.Color, If(item.Enabled, "inherit", "gray"))
                    writer.RenderBeginTag(HtmlTextWriterTag.Span)
                    item.RenderImage(writer)
                    writer.WriteEncodedText(item.Text)
                    writer.RenderEndTag()
                Else
                    ' The page's OnClientItemClicking may cancel the click (the item's postback or link).
                    If OnClientItemClicking <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Onclick, RadWebControl.ClientCall(OnClientItemClicking, RadWebControl.ClientItem(System.Web.HttpUtility.JavaScriptStringEncode(item.Text, True), System.Web.HttpUtility.JavaScriptStringEncode(item.Value, True))) & "return !c;")
                    writer.AddAttribute(HtmlTextWriterAttribute.Href, If(item.NavigateUrl <> "", item.Url(item.NavigateUrl), "javascript:" & PostBackScript(itemPath)))
                    writer.RenderBeginTag(HtmlTextWriterTag.A)
                    item.RenderImage(writer)
                    writer.WriteEncodedText(item.Text)
                    writer.RenderEndTag()
                End If
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub
    End Class

End Namespace
