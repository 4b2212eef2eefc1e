' Stand-in for the Telerik control library: RadTabStrip (a click on a tab shows its view in the browser; the
' selected tab is posted with the form), RadMultiPage and RadPageView (the selected view shows).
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
        Implements IPostBackDataHandler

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
        ''' <summary>
        ''' CausesValidation is never read in this stub because no tab click posts back, whereas
        ''' Telerik validates the page on a tab's postback when it is set.
        ''' </summary>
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

        ''' <summary>The tab selected in the browser comes back in a hidden field; its view is selected too (an index that names
        ''' no tab or view leaves the multi-page's own selection).</summary>
        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim index As Integer
            If Not Integer.TryParse(postCollection(postDataKey), index) Then Return False
            SelectedIndex = index
            Dim multiPage As RadMultiPage = TryCast(NamingContainer.FindControl(MultiPageID), RadMultiPage)
            If multiPage IsNot Nothing AndAlso index >= 0 AndAlso index < _tabs.Count AndAlso index < multiPage.PageViews.Count Then multiPage.SelectedIndex = index
            ' LoadPostData always returns False, so RaisePostDataChangedEvent, which is empty
            ' anyway, is never called: this strip has no TabClick server event and a tab click
            ' never posts back, unlike Telerik's RadTabStrip, which can post back and raise
            ' TabClick.
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        ''' <summary>A click on a tab shows its view and marks it, in the browser, without a postback.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadTabStrip), "select",
                "function radTabSelect(tab,index,field,pages){document.getElementById(field).value=index;" &
                "for(var t=tab.parentNode.firstChild;t;t=t.nextSibling)if(t.tagName=='A'){t.style.fontWeight='';t.style.backgroundColor='';}" &
                "tab.style.fontWeight='bold';tab.style.backgroundColor='#DFE9F5';var views=document.getElementById(pages);" &
                "if(views)for(var i=0;i<views.children.length;i++)views.children[i].style.display=i==index?'':'none';return false;}", True)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadTabStrip")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            Dim field As String = ClientID & "_SelectedIndex"
            RenderHiddenField(writer, UniqueID, field, SelectedIndex.ToString())
            Dim multiPage As Control = NamingContainer.FindControl(MultiPageID)
            Dim pages As String = If(multiPage Is Nothing, "", multiPage.ClientID)
            ' Only vertical against horizontal changes the layout in this stub; HorizontalBottom
            ' and VerticalRight render the same as HorizontalTop and VerticalLeft, unlike Telerik,
            ' which places the tabs on the named side.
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
                End If
                If Not tab.Enabled Then
                    writer.AddStyleAttribute(HtmlTextWriterStyle.Color, "gray")
                    writer.RenderBeginTag(HtmlTextWriterTag.Span)
                Else
                    writer.AddAttribute(HtmlTextWriterAttribute.Href, If(tab.NavigateUrl <> "", tab.Url(tab.NavigateUrl), "#"))
                    If tab.NavigateUrl = "" Then writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "return radTabSelect(this," & i & ",'" & field & "','" & pages & "');")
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
