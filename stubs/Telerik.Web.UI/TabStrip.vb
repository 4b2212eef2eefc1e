' Stand-in for the Telerik control library: RadTabStrip (tabs post back), RadMultiPage and RadPageView (the selected view shows).
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
        HorizontalBottom
        VerticalLeft
        VerticalRight
    End Enum

    Public Class RadTab
        Inherits ControlItem

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            Me.Text = text
        End Sub
    End Class

    Public Class RadTabCollection
        Inherits ControlItemCollection(Of RadTab)

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

    <ParseChildren(True), PersistChildren(False)>
    Public Class RadTabStrip
        Inherits RadWebControl
        Implements IPostBackEventHandler

        Private ReadOnly _tabs As RadTabCollection

        Public Sub New()
            _tabs = New RadTabCollection(Me)
        End Sub

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Tabs As RadTabCollection
            Get
                Return _tabs
            End Get
        End Property

        Public Property MultiPageID As String = ""
        Public Property CausesValidation As Boolean = True
        Public Property Orientation As TabStripOrientation

        Public Property SelectedIndex As Integer
            Get
                Return CInt(If(ViewState("SelectedIndex"), -1))
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public Function FindTabByText(text As String) As RadTab
            Return _tabs.FindItemByText(text)
        End Function

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), _tabs.SaveState())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim p As Pair = CType(savedState, Pair)
            MyBase.LoadViewState(p.First)
            _tabs.LoadState(p.Second, Function() New RadTab())
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            If CausesValidation Then
                Page.Validate()
                If Not Page.IsValid Then Return
            End If
            Dim index As Integer = CInt(eventArgument)
            SelectedIndex = index
            Dim multiPage As RadMultiPage = TryCast(NamingContainer.FindControl(MultiPageID), RadMultiPage)
            If multiPage IsNot Nothing Then multiPage.SelectedIndex = index
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadTabStrip")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            Dim vertical As Boolean = Orientation = TabStripOrientation.VerticalLeft OrElse Orientation = TabStripOrientation.VerticalRight
            For i As Integer = 0 To _tabs.Count - 1
                Dim tab As RadTab = _tabs(i)
                If Not tab.Visible Then Continue For
                tab.AddItemAttributes(writer)
                writer.AddStyleAttribute(HtmlTextWriterStyle.Display, If(vertical, "block", "inline-block"))
                writer.AddStyleAttribute(HtmlTextWriterStyle.Padding, "4px 10px")
                writer.AddStyleAttribute("border", "1px solid #DFE9F5")
                If i = SelectedIndex Then
                    writer.AddStyleAttribute(HtmlTextWriterStyle.FontWeight, "bold")
                    writer.AddStyleAttribute(HtmlTextWriterStyle.BackgroundColor, "#DFE9F5")
                    writer.RenderBeginTag(HtmlTextWriterTag.Span)
                ElseIf Not tab.Enabled Then
                    writer.AddStyleAttribute(HtmlTextWriterStyle.Color, "gray")
                    writer.RenderBeginTag(HtmlTextWriterTag.Span)
                Else
                    writer.AddAttribute(HtmlTextWriterAttribute.Href, If(tab.NavigateUrl <> "", tab.Url(tab.NavigateUrl), "javascript:" & PostBackScript(i.ToString())))
                    writer.RenderBeginTag(HtmlTextWriterTag.A)
                End If
                tab.RenderImage(writer)
                writer.WriteEncodedText(tab.Text)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub
    End Class

    <ParseChildren(False), PersistChildren(True)>
    Public Class RadPageView
        Inherits RadWebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        ''' <summary>Set in markup before the view joins its multi-page; the multi-page reads it then.</summary>
        Public Property Selected As Boolean
            Get
                Dim owner As RadMultiPage = TryCast(Parent, RadMultiPage)
                If owner IsNot Nothing Then Return owner.SelectedPageView Is Me
                Return _selected
            End Get
            Set(value As Boolean)
                _selected = value
                Dim owner As RadMultiPage = TryCast(Parent, RadMultiPage)
                If owner IsNot Nothing AndAlso value Then owner.SelectedIndex = owner.PageViews.IndexOf(Me)
            End Set
        End Property
        Private _selected As Boolean

        Friend ReadOnly Property SelectedFlag As Boolean
            Get
                Return _selected
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            If Not Selected Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
        End Sub
    End Class

    ''' <summary>Holds RadPageViews as child controls; all are rendered, the unselected ones hidden.</summary>
    <ParseChildren(False), PersistChildren(True)>
    Public Class RadMultiPage
        Inherits RadWebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public ReadOnly Property PageViews As List(Of RadPageView)
            Get
                Return Controls.OfType(Of RadPageView)().ToList()
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Dim saved As Object = ViewState("SelectedIndex")
                If saved IsNot Nothing Then Return CInt(saved)
                Return Math.Max(0, PageViews.FindIndex(Function(v) v.SelectedFlag))
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Friend ReadOnly Property SelectedPageView As RadPageView
            Get
                Dim views As List(Of RadPageView) = PageViews
                Dim i As Integer = SelectedIndex
                Return If(i >= 0 AndAlso i < views.Count, views(i), Nothing)
            End Get
        End Property
    End Class

End Namespace
