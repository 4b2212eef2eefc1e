' Stand-in for the Telerik control library: RadPanelBar as a list of links.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum PanelBarExpandMode
        MultipleExpandedItems
        SingleExpandedItem
        FullExpandedItem
    End Enum

    Public Interface IRadPanelItemContainer
        ReadOnly Property Items As RadPanelItemCollection
    End Interface

    <ParseChildren(True), PersistChildren(False)>
    Public Class RadPanelItem
        Inherits ControlItem
        Implements IRadPanelItemContainer

        Private ReadOnly _items As RadPanelItemCollection

        Public Sub New()
            _items = New RadPanelItemCollection(Me)
        End Sub

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Items As RadPanelItemCollection Implements IRadPanelItemContainer.Items
            Get
                Return _items
            End Get
        End Property

        ''' <summary>The parent item, or the panel bar for a top-level item.</summary>
        Public ReadOnly Property Owner As IRadPanelItemContainer
            Get
                Return CType(Parent, IRadPanelItemContainer)
            End Get
        End Property

        Friend Overrides Function SaveState() As Object
            Return New Object() {MyBase.SaveState(), _items.SaveState()}
        End Function

        Friend Overrides Sub LoadState(state As Object)
            Dim s As Object() = CType(state, Object())
            MyBase.LoadState(s(0))
            _items.LoadState(s(1), Function() New RadPanelItem())
        End Sub
    End Class

    Public Class RadPanelItemCollection
        Inherits ControlItemCollection(Of RadPanelItem)

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

    <ParseChildren(True), PersistChildren(False)>
    Public Class RadPanelBar
        Inherits RadWebControl
        Implements IRadPanelItemContainer

        Private ReadOnly _items As RadPanelItemCollection

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
            _items = New RadPanelItemCollection(Me)
        End Sub

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Items As RadPanelItemCollection Implements IRadPanelItemContainer.Items
            Get
                Return _items
            End Get
        End Property

        Public Property ExpandMode As PanelBarExpandMode

        Public Function FindItemByText(text As String) As RadPanelItem
            Dim pending As New Queue(Of RadPanelItem)(_items)
            While pending.Count > 0
                Dim item As RadPanelItem = pending.Dequeue()
                If item.Text = text Then Return item
                For Each child As RadPanelItem In item.Items
                    pending.Enqueue(child)
                Next
            End While
            Return Nothing
        End Function

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), _items.SaveState())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim p As Pair = CType(savedState, Pair)
            MyBase.LoadViewState(p.First)
            _items.LoadState(p.Second, Function() New RadPanelItem())
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            RenderItems(writer, _items)
        End Sub

        Private Sub RenderItems(writer As HtmlTextWriter, items As RadPanelItemCollection)
            For Each item As RadPanelItem In items
                If Not item.Visible Then Continue For
                writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "block")
                writer.AddStyleAttribute(HtmlTextWriterStyle.Padding, "4px")
                If item.Selected Then writer.AddStyleAttribute(HtmlTextWriterStyle.FontWeight, "bold")
                item.AddItemAttributes(writer)
                ' An item without NavigateUrl links to "#" and sends nothing to the server in this
                ' stub, unlike Telerik's panel bar, which can post back and raise ItemClick.
                writer.AddAttribute(HtmlTextWriterAttribute.Href, If(item.NavigateUrl = "", "#", item.Url(item.NavigateUrl)))
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                item.RenderImage(writer)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
                ' Child items are always rendered open in this stub, whatever ExpandMode says,
                ' whereas Telerik's panel bar shows a child group only while its parent item is
                ' expanded.
                If item.Items.Count > 0 Then
                    writer.AddStyleAttribute("padding-left", "12px")
                    writer.RenderBeginTag(HtmlTextWriterTag.Div)
                    RenderItems(writer, item.Items)
                    writer.RenderEndTag()
                End If
            Next
        End Sub
    End Class

End Namespace
