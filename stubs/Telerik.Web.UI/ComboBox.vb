' Stand-in for the Telerik control library: RadComboBox as a plain select (or a text box with a suggestion list).
Imports System.Collections.Specialized
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum RadComboBoxFilter
        None
        Contains
        StartsWith
    End Enum

    Public Enum RadComboBoxSort
        None
        Ascending
        Descending
    End Enum

    Public Class RadComboBoxItem
        Inherits ControlItem

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            Me.Text = text
        End Sub

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property IsSeparator As Boolean

        Friend Overrides Function SaveState() As Object
            Return New Object() {MyBase.SaveState(), IsSeparator}
        End Function

        Friend Overrides Sub LoadState(state As Object)
            Dim s As Object() = CType(state, Object())
            MyBase.LoadState(s(0))
            IsSeparator = CBool(s(1))
        End Sub
    End Class

    Public Class RadComboBoxItemCollection
        Inherits ControlItemCollection(Of RadComboBoxItem)

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs

        Public Sub New(text As String, oldText As String, value As String, oldValue As String)
            Me.Text = text : Me.OldText = oldText : Me.Value = value : Me.OldValue = oldValue
        End Sub

        Public ReadOnly Property Text As String
        Public ReadOnly Property OldText As String
        Public ReadOnly Property Value As String
        Public ReadOnly Property OldValue As String
    End Class

    Public Delegate Sub RadComboBoxSelectedIndexChangedEventHandler(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

    ''' <summary>
    ''' A select list posting its value back; with AllowCustomText or a Filter it is a text box whose
    ''' typed text is kept in Text and matched against the items (a datalist offers them).
    ''' </summary>
    <ParseChildren(True), PersistChildren(False), ValidationProperty("Text")>
    Public Class RadComboBox
        Inherits RadDataBoundControl
        Implements IPostBackDataHandler

        Private ReadOnly _items As RadComboBoxItemCollection
        Private _text As String
        Private _changed As Boolean
        Private _oldText As String
        Private _oldValue As String

        Public Sub New()
            _items = New RadComboBoxItemCollection(Me)
        End Sub

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Items As RadComboBoxItemCollection
            Get
                Return _items
            End Get
        End Property

        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean = True
        Public Property ValidationGroup As String = ""
        Public Property AllowCustomText As Boolean
        Public Property Filter As RadComboBoxFilter
        Public Property Sort As RadComboBoxSort
        Public Property EmptyMessage As String = ""
        ''' <summary>
        ''' MaxHeight and the drop-down and loading settings that follow it, through
        ''' OpenDropDownOnLoad, are stored but never read in this stub, which draws a plain select
        ''' or a text box with a datalist. In Telerik's RadComboBox these settings shape the
        ''' control's own drop-down.
        ''' </summary>
        Public Property MaxHeight As Unit
        Public Property EnableScreenBoundaryDetection As Boolean
        Public Property ShowDropDownOnTextboxClick As Boolean = True
        Public Property ShowToggleImage As Boolean = True
        Public Property ShowWhileLoading As Boolean = True
        Public Property OpenDropDownOnLoad As Boolean
        Public Property AppendDataBoundItems As Boolean
        Public Property OnClientLoad As String = ""
        Public Property OnClientSelectedIndexChanged As String = ""
        Public Property OnClientSelectedIndexChanging As String = ""

        Public Event SelectedIndexChanged As RadComboBoxSelectedIndexChangedEventHandler
        Public Event TextChanged As EventHandler

        Private ReadOnly Property IsTextBox As Boolean
            Get
                Return AllowCustomText OrElse Filter <> RadComboBoxFilter.None
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                For i As Integer = 0 To _items.Count - 1
                    If _items(i).Selected Then Return i
                Next
                Return If(IsTextBox OrElse _items.Count = 0 OrElse EmptyMessage <> "", -1, 0)
            End Get
            Set(value As Integer)
                For i As Integer = 0 To _items.Count - 1
                    _items(i).Selected = (i = value)
                Next
                _text = Nothing
            End Set
        End Property

        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Dim i As Integer = SelectedIndex
                Return If(i >= 0, _items(i), Nothing)
            End Get
        End Property

        Public Property SelectedValue As String
            Get
                Dim item As RadComboBoxItem = SelectedItem
                Return If(item Is Nothing, "", item.Value)
            End Get
            Set(value As String)
                ' A value no item has leaves the selection as it is.
                Dim item As RadComboBoxItem = _items.FindItemByValue(value)
                If item IsNot Nothing Then SelectedIndex = _items.IndexOf(item)
            End Set
        End Property

        Public Property Text As String
            Get
                If _text IsNot Nothing Then Return _text
                Dim item As RadComboBoxItem = SelectedItem
                Return If(item Is Nothing, "", item.Text)
            End Get
            Set(value As String)
                _text = value
                Dim item As RadComboBoxItem = _items.FindItemByText(value)
                For Each i As RadComboBoxItem In _items
                    i.Selected = (i Is item)
                Next
            End Set
        End Property

        Public Function FindItemByText(text As String) As RadComboBoxItem
            Return _items.FindItemByText(text)
        End Function

        Public Function FindItemByValue(value As String) As RadComboBoxItem
            Return _items.FindItemByValue(value)
        End Function

        Public Sub ClearSelection()
            For Each i As RadComboBoxItem In _items
                i.Selected = False
            Next
            _text = Nothing
        End Sub

        ' The item selected for want of another (the first) stays selected once sorted.
        Public Sub SortItems()
            Dim selected As RadComboBoxItem = SelectedItem
            _items.Sort()
            If selected IsNot Nothing Then selected.Selected = True
        End Sub

        Protected Overrides Sub PerformDataBinding(data As IEnumerable)
            If data Is Nothing Then Return
            If Not AppendDataBoundItems Then _items.Clear()
            For Each row As Object In data
                _items.Add(New RadComboBoxItem(FieldText(row, DataTextField), FieldText(row, If(DataValueField = "", DataTextField, DataValueField))))
            Next
        End Sub

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Page.RegisterRequiresPostBack(Me)
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Return New Object() {MyBase.SaveViewState(), _items.SaveState(), _text}
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim s As Object() = CType(savedState, Object())
            MyBase.LoadViewState(s(0))
            _items.LoadState(s(1), Function() New RadComboBoxItem())
            _text = CStr(s(2))
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            If posted Is Nothing Then Return False
            _oldText = Text : _oldValue = SelectedValue
            If IsTextBox Then
                Text = posted
            Else
                Dim index As Integer
                If Integer.TryParse(posted, index) AndAlso index >= 0 AndAlso index < _items.Count Then SelectedIndex = index
            End If
            _changed = (Text <> _oldText OrElse SelectedValue <> _oldValue)
            Return _changed
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            If AutoPostBack AndAlso CausesValidation Then Page.Validate(ValidationGroup)
            If IsTextBox Then RaiseEvent TextChanged(Me, EventArgs.Empty)
            If SelectedValue <> _oldValue OrElse Not IsTextBox Then
                RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs(Text, _oldText, SelectedValue, _oldValue))
            End If
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ' Only Ascending sorts the items here. Descending leaves them in their current order,
            ' although the enum offers it and Telerik's control can sort in either direction.
            If Sort = RadComboBoxSort.Ascending Then SortItems()
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, Trim("RadComboBox " & CssClass))
            If Not IsEnabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
            If ToolTip <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Title, ToolTip)
            If ControlStyleCreated Then ControlStyle.AddAttributesToRender(writer)
            For Each k As String In Attributes.Keys
                writer.AddAttribute(k, Attributes(k))
            Next
            ' Both client handlers get the chosen item (s: the list); OnClientSelectedIndexChanging may cancel the
            ' choice: the selection goes back and nothing posts.
            Dim chosen As String = If(IsTextBox, "null", RadWebControl.ClientItem("s.options[s.selectedIndex].text",
                "[" & String.Join(",", _items.Select(Function(i) System.Web.HttpUtility.JavaScriptStringEncode(i.Value, True))) & "][s.value]"))
            Dim change As String = RadWebControl.ClientCall(OnClientSelectedIndexChanged, chosen)
            ' In text-box mode, this stub never calls OnClientSelectedIndexChanging, and
            ' OnClientSelectedIndexChanged receives a null item. Telerik's control raises both
            ' events with the item picked from its list.
            If Not IsTextBox AndAlso OnClientSelectedIndexChanging <> "" Then change = RadWebControl.ClientCall(OnClientSelectedIndexChanging, chosen) & "if(c){s.value='" & SelectedIndex & "';return;}" & change
            If change <> "" AndAlso Not IsTextBox Then change = "var s=this;" & change
            ' A client handler that sends the page elsewhere (window.location) keeps that navigation: the original posts
            ' back by AJAX, which leaves it be; a full postback would cancel it.
            If AutoPostBack Then change = If(change = "", "", "var n=false,u=function(){n=true;};window.addEventListener('beforeunload',u);" & change & "window.removeEventListener('beforeunload',u);if(!n)") & PostBackScript("")
            If change <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Onchange, change)
            If IsTextBox Then
                writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
                writer.AddAttribute(HtmlTextWriterAttribute.Value, Text)
                writer.AddAttribute("list", ClientID & "_list")
                If EmptyMessage <> "" Then writer.AddAttribute("placeholder", EmptyMessage)
                writer.RenderBeginTag(HtmlTextWriterTag.Input)
                writer.RenderEndTag()
                writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_list")
                writer.RenderBeginTag("datalist")
                For Each item As RadComboBoxItem In _items
                    If item.IsSeparator OrElse Not item.Visible Then Continue For
                    writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Text)
                    writer.RenderBeginTag(HtmlTextWriterTag.Option)
                    writer.RenderEndTag()
                Next
                writer.RenderEndTag()
                Return
            End If
            writer.RenderBeginTag(HtmlTextWriterTag.Select)
            Dim selected As Integer = SelectedIndex
            If selected < 0 AndAlso EmptyMessage <> "" Then
                writer.AddAttribute(HtmlTextWriterAttribute.Value, "")
                writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(EmptyMessage)
                writer.RenderEndTag()
            End If
            For i As Integer = 0 To _items.Count - 1
                Dim item As RadComboBoxItem = _items(i)
                If Not item.Visible Then Continue For
                writer.AddAttribute(HtmlTextWriterAttribute.Value, i.ToString())
                If i = selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                If item.IsSeparator OrElse Not item.Enabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
                item.AddItemAttributes(writer)
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(If(item.IsSeparator AndAlso item.Text <> "", "-- " & item.Text & " --", item.Text))
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
            ' OnClientLoad gets the list, whose clearSelection() shows its first item again.
            If OnClientLoad <> "" Then
                writer.Write("<script type=""text/javascript"">(function(){" & RadWebControl.ClientCall(OnClientLoad) & "}).call(function(s){s.clearSelection=function(){s.selectedIndex=0;};return s;}(document.getElementById('" & ClientID & "')));</script>")
            End If
        End Sub
    End Class

End Namespace
