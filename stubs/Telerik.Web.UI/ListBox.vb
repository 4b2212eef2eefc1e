' Stand-in for the Telerik control library: RadListBox as a plain select list (or a list of check boxes).
Imports System.Collections.Specialized
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum ListBoxSelectionMode
        [Single]
        Multiple
    End Enum

    Public Enum RadListBoxSort
        None
        Ascending
        Descending
    End Enum

    Public Class RadListBoxItem
        Inherits ControlItem

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            Me.Text = text
            Me.Value = text
        End Sub

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Checked As Boolean

        ''' <summary>Takes the item out of its list box.</summary>
        Public Sub Remove()
            CType(Parent, RadListBox).Items.Remove(Me)
        End Sub

        Friend Overrides Function SaveState() As Object
            Return New Object() {MyBase.SaveState(), Checked}
        End Function

        Friend Overrides Sub LoadState(state As Object)
            Dim s As Object() = CType(state, Object())
            MyBase.LoadState(s(0))
            Checked = CBool(s(1))
        End Sub
    End Class

    Public Class RadListBoxItemCollection
        Inherits ControlItemCollection(Of RadListBoxItem)

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

    <ParseChildren(True), PersistChildren(False), ValidationProperty("SelectedValue")>
    Public Class RadListBox
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Private ReadOnly _items As RadListBoxItemCollection

        Public Sub New()
            _items = New RadListBoxItemCollection(Me)
        End Sub

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Items As RadListBoxItemCollection
            Get
                Return _items
            End Get
        End Property

        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean = True
        ''' <summary>
        ''' With CheckBoxes on, this stub renders only check boxes, so posts update Checked but
        ''' never Selected, unlike Telerik, where items can still be selected as well as checked.
        ''' </summary>
        Public Property CheckBoxes As Boolean
        Public Property SelectionMode As ListBoxSelectionMode
        Public Property Sort As RadListBoxSort
        Public Property OnClientSelectedIndexChanged As String = ""
        Public Property OnClientItemChecked As String = ""

        Public Event SelectedIndexChanged As EventHandler

        Public ReadOnly Property SelectedItems As IList(Of RadListBoxItem)
            Get
                Return _items.Where(Function(i) i.Selected).ToList()
            End Get
        End Property

        Public ReadOnly Property SelectedItem As RadListBoxItem
            Get
                Return _items.FirstOrDefault(Function(i) i.Selected)
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _items.IndexOf(SelectedItem)
            End Get
            Set(value As Integer)
                For i As Integer = 0 To _items.Count - 1
                    _items(i).Selected = (i = value)
                Next
            End Set
        End Property

        Public Property SelectedValue As String
            Get
                Dim item As RadListBoxItem = SelectedItem
                Return If(item Is Nothing, "", item.Value)
            End Get
            Set(value As String)
                SelectedIndex = _items.IndexOf(_items.FindItemByValue(value))
            End Set
        End Property

        Public Function FindItemByValue(value As String) As RadListBoxItem
            Return _items.FindItemByValue(value)
        End Function

        Public Function FindItemByText(text As String) As RadListBoxItem
            Return _items.FindItemByText(text)
        End Function

        Public Sub ClearSelection()
            For Each i As RadListBoxItem In _items
                i.Selected = False
            Next
        End Sub

        Public Sub SortItems()
            _items.Sort()
        End Sub

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Page.RegisterRequiresPostBack(Me)
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), _items.SaveState())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim p As Pair = CType(savedState, Pair)
            MyBase.LoadViewState(p.First)
            _items.LoadState(p.Second, Function() New RadListBoxItem())
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            ' The marker field shows the list was on the posted form; without it nothing changes.
            If postCollection(postDataKey & "$r") Is Nothing Then Return False
            Dim before As String = SelectedIndexes()
            Dim selected As New HashSet(Of String)(If(postCollection.GetValues(postDataKey), New String() {}))
            Dim checkedItems As New HashSet(Of String)(If(postCollection.GetValues(postDataKey & "$c"), New String() {}))
            For i As Integer = 0 To _items.Count - 1
                If Not _items(i).Enabled Then Continue For
                If CheckBoxes Then
                    _items(i).Checked = checkedItems.Contains(i.ToString())
                Else
                    _items(i).Selected = selected.Contains(i.ToString())
                End If
            Next
            Return before <> SelectedIndexes()
        End Function

        Private Function SelectedIndexes() As String
            Return String.Join(",", Enumerable.Range(0, _items.Count).Where(Function(i) _items(i).Selected OrElse _items(i).Checked))
        End Function

        ''' <summary>
        ''' Check-box changes raise SelectedIndexChanged here too, because SelectedIndexes counts
        ''' checked items; Telerik reports checking through its separate ItemCheck event.
        ''' </summary>
        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            If AutoPostBack AndAlso CausesValidation Then Page.Validate()
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Sort = RadListBoxSort.Ascending Then _items.Sort()
        End Sub

        ''' <summary>
        ''' Output is a native select or a div of check boxes plus a hidden marker field, not
        ''' Telerik's markup, so Telerik's client-side object model does not exist for this control.
        ''' </summary>
        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID & "$r")
            writer.AddAttribute(HtmlTextWriterAttribute.Value, "1")
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            AddAttributesToRender(writer)
            If CheckBoxes Then
                RenderCheckBoxes(writer)
                Return
            End If
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Size, Math.Max(2, Math.Min(_items.Count, 12)).ToString())
            If SelectionMode = ListBoxSelectionMode.Multiple Then writer.AddAttribute(HtmlTextWriterAttribute.Multiple, "multiple")
            Dim change As String = ClientCall(OnClientSelectedIndexChanged)
            If AutoPostBack Then change &= PostBackScript("")
            If change <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Onchange, change)
            writer.RenderBeginTag(HtmlTextWriterTag.Select)
            For i As Integer = 0 To _items.Count - 1
                Dim item As RadListBoxItem = _items(i)
                If Not item.Visible Then Continue For
                writer.AddAttribute(HtmlTextWriterAttribute.Value, i.ToString())
                If item.Selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                If Not item.Enabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
                item.AddItemAttributes(writer)
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub

        Private Sub RenderCheckBoxes(writer As HtmlTextWriter)
            writer.AddStyleAttribute(HtmlTextWriterStyle.OverflowY, "auto")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            For i As Integer = 0 To _items.Count - 1
                Dim item As RadListBoxItem = _items(i)
                If Not item.Visible Then Continue For
                writer.RenderBeginTag(HtmlTextWriterTag.Label)
                writer.AddAttribute(HtmlTextWriterAttribute.Type, "checkbox")
                writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID & "$c")
                writer.AddAttribute(HtmlTextWriterAttribute.Value, i.ToString())
                If item.Checked Then writer.AddAttribute(HtmlTextWriterAttribute.Checked, "checked")
                If Not item.Enabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
                If AutoPostBack Then writer.AddAttribute(HtmlTextWriterAttribute.Onclick, ClientCall(OnClientItemChecked) & PostBackScript(""))
                writer.RenderBeginTag(HtmlTextWriterTag.Input)
                writer.RenderEndTag()
                item.RenderImage(writer)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
                writer.WriteBreak()
            Next
            writer.RenderEndTag()
        End Sub
    End Class

End Namespace
