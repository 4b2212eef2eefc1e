' Stand-in for the Telerik control library: shared bases, items, item collections and settings objects.
Imports System.Collections.ObjectModel
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum AnimationType
        None
        Linear
        InQuad
        OutQuad
        InOutQuad
        InQuint
        OutQuint
        InOutQuint
    End Enum

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class

    ''' <summary>A control with a skin name (kept, but no skins are drawn here).</summary>
    Public Class RadWebControl
        Inherits WebControl

        Public Sub New()
        End Sub

        Public Sub New(tag As HtmlTextWriterTag)
            MyBase.New(tag)
        End Sub

        Public Property Skin As String = ""
        Public Property EnableEmbeddedSkins As Boolean = True

        ''' <summary>Script for a postback to this control with the given argument.</summary>
        Protected Function PostBackScript(argument As String) As String
            Return Page.ClientScript.GetPostBackEventReference(Me, argument)
        End Function

        ''' <summary>Calls a page script function named in an OnClient... property, if the page has it, with
        ''' args.get_item() (or the getter given: the item script given, if any) and args.set_cancel, which leaves c
        ''' true; as such functions may expect more of the original's client objects, an error in one is ignored.</summary>
        Friend Shared Function ClientCall(functionName As String, Optional item As String = "null", Optional getter As String = "get_item") As String
            If String.IsNullOrEmpty(functionName) Then Return ""
            Return "var c=false;if(typeof " & functionName & "=='function'){try{" & functionName & "(this,{" & getter & ":function(){return " & item & ";},set_cancel:function(v){c=v;}});}catch(e){}}"
        End Function

        ''' <summary>The hidden field in which a control's value comes back with the form (under the control's UniqueID).</summary>
        Friend Shared Sub RenderHiddenField(writer As HtmlTextWriter, name As String, id As String, value As String)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, name)
            writer.AddAttribute(HtmlTextWriterAttribute.Id, id)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, value)
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub

        ''' <summary>A client item with get_text() and get_value(), from script expressions, and any further members given.</summary>
        Friend Shared Function ClientItem(text As String, value As String, Optional members As String = "") As String
            Return "{get_text:function(){return " & text & ";},get_value:function(){return " & value & ";}" & members & "}"
        End Function
    End Class

    ''' <summary>A skinned control that takes its items from a DataSource or DataSourceID.</summary>
    Public MustInherit Class RadDataBoundControl
        Inherits DataBoundControl

        Public Property Skin As String = ""
        Public Property EnableEmbeddedSkins As Boolean = True
        Public Property DataTextField As String = ""
        Public Property DataValueField As String = ""

        Protected Function PostBackScript(argument As String) As String
            Return Page.ClientScript.GetPostBackEventReference(Me, argument)
        End Function

        Friend Shared Function FieldText(dataItem As Object, field As String) As String
            If String.IsNullOrEmpty(field) Then Return Convert.ToString(dataItem)
            Return Convert.ToString(DataBinder.GetPropertyValue(dataItem, field))
        End Function
    End Class

    ''' <summary>
    ''' Base of every list item (combo, list box, menu, panel, tab, tree node). An item is a WebControl
    ''' so that markup can style it; its state travels in its owner's view state (SaveState/LoadState).
    ''' </summary>
    Public Class ControlItem
        Inherits WebControl

        Public Property Text As String = ""
        ''' <summary>The Text when no value was given, as callers reset a list by the text of its prompt item.</summary>
        Public Property Value As String
            Get
                Return If(_value, Text)
            End Get
            Set(value As String)
                _value = value
            End Set
        End Property
        Private _value As String
        Public Property ImageUrl As String = ""
        Public Property NavigateUrl As String = ""
        Public Overridable Property Selected As Boolean

        ''' <summary>The items collection holding the item: adding it to another one moves it there.</summary>
        Friend Property Collection As IList

        ''' <summary>The item's own flag: its owner decides what to render, so a hidden parent must not
        ''' hide the item for good once its state is saved.</summary>
        Public Overrides Property Visible As Boolean = True

        Friend Overridable Function SaveState() As Object
            Dim atts As New ArrayList()
            For Each k As String In Attributes.Keys
                atts.Add(k) : atts.Add(Attributes(k))
            Next
            Return New Object() {Text, _value, ImageUrl, NavigateUrl, Selected, Enabled, Visible, ToolTip, atts, CssClass}
        End Function

        Friend Overridable Sub LoadState(state As Object)
            Dim s As Object() = CType(state, Object())
            Text = CStr(s(0)) : Value = CStr(s(1)) : ImageUrl = CStr(s(2)) : NavigateUrl = CStr(s(3))
            Selected = CBool(s(4)) : Enabled = CBool(s(5)) : Visible = CBool(s(6)) : ToolTip = CStr(s(7))
            Dim atts As ArrayList = CType(s(8), ArrayList)
            For i As Integer = 0 To atts.Count - 1 Step 2
                Attributes(CStr(atts(i))) = CStr(atts(i + 1))
            Next
            CssClass = CStr(s(9))
        End Sub

        Public Sub SetAttribute(key As String, value As String)
            Attributes(key) = value
        End Sub

        ''' <summary>Writes the item's style, class and custom attributes onto the current tag.</summary>
        Friend Sub AddItemAttributes(writer As HtmlTextWriter)
            If CssClass <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Class, CssClass)
            If ToolTip <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Title, ToolTip)
            If ControlStyleCreated Then ControlStyle.AddAttributesToRender(writer)
            For Each k As String In Attributes.Keys
                writer.AddAttribute(k, Attributes(k))
            Next
        End Sub

        ''' <summary>An app-relative ("~/") url made absolute; any other url as given.</summary>
        Friend Function Url(address As String) As String
            Return If(address.StartsWith("~"), ResolveUrl(address), address)
        End Function

        Friend Sub RenderImage(writer As HtmlTextWriter)
            If ImageUrl = "" Then Return
            writer.AddAttribute(HtmlTextWriterAttribute.Src, Url(ImageUrl))
            writer.AddAttribute(HtmlTextWriterAttribute.Alt, "")
            writer.AddStyleAttribute("vertical-align", "middle")
            writer.RenderBeginTag(HtmlTextWriterTag.Img)
            writer.RenderEndTag()
            writer.Write(" ")
        End Sub
    End Class

    ''' <summary>Items of one owner; each item joins the owner's Controls so that Parent and Page work.</summary>
    Public Class ControlItemCollection(Of T As ControlItem)
        Inherits Collection(Of T)

        Private ReadOnly _owner As Control

        Public Sub New(owner As Control)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            If item.Collection IsNot Nothing AndAlso item.Collection IsNot Me Then item.Collection.Remove(item)
            MyBase.InsertItem(index, item)
            If item.Parent IsNot Nothing Then item.Parent.Controls.Remove(item)
            _owner.Controls.Add(item)
            item.Collection = Me
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            _owner.Controls.Remove(Me(index))
            Me(index).Collection = Nothing
            MyBase.RemoveItem(index)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each item As T In Me
                _owner.Controls.Remove(item)
                item.Collection = Nothing
            Next
            MyBase.ClearItems()
        End Sub

        Public Function FindItemByText(text As String) As T
            For Each item As T In Me
                If item.Text = text Then Return item
            Next
            Return Nothing
        End Function

        Public Function FindItemByValue(value As String) As T
            For Each item As T In Me
                If item.Value = value Then Return item
            Next
            Return Nothing
        End Function

        Public Sub Sort()
            Dim sorted As List(Of T) = Me.OrderBy(Function(i) i.Text, StringComparer.CurrentCultureIgnoreCase).ToList()
            Items.Clear()
            For Each item As T In sorted
                Items.Add(item)
            Next
        End Sub

        Friend Function SaveState() As Object
            Dim states As New ArrayList()
            For Each item As T In Me
                states.Add(item.SaveState())
            Next
            Return states
        End Function

        Friend Sub LoadState(state As Object, create As Func(Of T))
            Clear()
            For Each s As Object In CType(state, ArrayList)
                Dim item As T = create()
                Add(item)
                item.LoadState(s)
            Next
        End Sub
    End Class

End Namespace
