' Stand-in for the Telerik control library: RadTreeView as nested lists; a click (after the page's OnClientNodeClicking)
' selects its node in the browser and posts back where the node does; expand/collapse and drops post back.
Imports System.Collections.ObjectModel
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Nodes sit in collections owned by their parent control, so a node finds its tree, level and
    ''' owner by walking Parent links. View state saves the node collections recursively and
    ''' rebuilds them with new RadTreeNode objects. Postback arguments and the hidden selected-node
    ''' field name a node by its index path, which RenderNodes and PathOf build and NodeAt resolves,
    ''' giving Nothing for any bad index.
    ''' </summary>
    Public Enum TreeNodeExpandMode
        ClientSide
        ServerSide
        ServerSideCallBack
    End Enum

    Public Enum RadTreeViewDropPosition
        Over
        Above
        Below
    End Enum

    Public Interface IRadTreeNodeContainer
        ReadOnly Property Nodes As RadTreeNodeCollection
    End Interface

    <ParseChildren(True), PersistChildren(False)>
    Public Class RadTreeNode
        Inherits ControlItem
        Implements IRadTreeNodeContainer

        Private ReadOnly _nodes As RadTreeNodeCollection

        Public Sub New()
            _nodes = New RadTreeNodeCollection(Me)
        End Sub

        Public Sub New(text As String, value As String)
            Me.New()
            Me.Text = text
            Me.Value = value
        End Sub

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Nodes As RadTreeNodeCollection Implements IRadTreeNodeContainer.Nodes
            Get
                Return _nodes
            End Get
        End Property

        ''' <summary>Never Nothing: callers read Parent.ID of a node whose parent may be another node.</summary>
        Public Overrides Property ID As String
            Get
                Return If(MyBase.ID, "")
            End Get
            Set(value As String)
                MyBase.ID = value
            End Set
        End Property

        ''' <summary>A tree has one selected node: selecting a node deselects the one selected before.</summary>
        Public Overrides Property Selected As Boolean
            Get
                Return MyBase.Selected
            End Get
            Set(value As Boolean)
                If value AndAlso TreeView IsNot Nothing Then TreeView.UnselectAllNodes()
                MyBase.Selected = value
            End Set
        End Property

        Public Property Expanded As Boolean
        Public Property ExpandMode As TreeNodeExpandMode
        Public Property PostBack As Boolean = True
        Public Property AllowDrag As Boolean = True

        Public ReadOnly Property ParentNode As RadTreeNode
            Get
                Return TryCast(Parent, RadTreeNode)
            End Get
        End Property

        Public ReadOnly Property TreeView As RadTreeView
            Get
                Dim c As Control = Parent
                While c IsNot Nothing AndAlso Not TypeOf c Is RadTreeView
                    c = c.Parent
                End While
                Return CType(c, RadTreeView)
            End Get
        End Property

        ''' <summary>The parent node, or the tree view for a top-level node.</summary>
        Public ReadOnly Property Owner As IRadTreeNodeContainer
            Get
                Return CType(Parent, IRadTreeNodeContainer)
            End Get
        End Property

        Public ReadOnly Property Level As Integer
            Get
                Return If(ParentNode Is Nothing, 0, ParentNode.Level + 1)
            End Get
        End Property

        ''' <summary>Puts node into this node's parent collection, just before or after this node.</summary>
        Public Sub InsertBefore(node As RadTreeNode)
            Owner.Nodes.Insert(Owner.Nodes.IndexOf(Me), node)
        End Sub

        Public Sub InsertAfter(node As RadTreeNode)
            Owner.Nodes.Insert(Owner.Nodes.IndexOf(Me) + 1, node)
        End Sub

        Public Function IsAncestorOf(node As RadTreeNode) As Boolean
            Dim p As RadTreeNode = node.ParentNode
            While p IsNot Nothing
                If p Is Me Then Return True
                p = p.ParentNode
            End While
            Return False
        End Function

        Friend Overrides Function SaveState() As Object
            Return New Object() {MyBase.SaveState(), Expanded, ExpandMode, PostBack, AllowDrag, _nodes.SaveState()}
        End Function

        Friend Overrides Sub LoadState(state As Object)
            Dim s As Object() = CType(state, Object())
            MyBase.LoadState(s(0))
            Expanded = CBool(s(1)) : ExpandMode = CType(s(2), TreeNodeExpandMode) : PostBack = CBool(s(3)) : AllowDrag = CBool(s(4))
            _nodes.LoadState(s(5), Function() New RadTreeNode())
        End Sub
    End Class

    Public Class RadTreeNodeCollection
        Inherits ControlItemCollection(Of RadTreeNode)

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        Friend Iterator Function AllNodes() As IEnumerable(Of RadTreeNode)
            For Each node As RadTreeNode In Me
                Yield node
                For Each child As RadTreeNode In node.Nodes.AllNodes()
                    Yield child
                Next
            Next
        End Function
    End Class

    ''' <summary>
    ''' Empty in this stub, and PerformDataBinding never reads DataBindings, so bindings declared in
    ''' markup change nothing; in Telerik a RadTreeNodeBinding maps data fields to node properties.
    ''' </summary>
    Public Class RadTreeNodeBinding
    End Class

    Public Class RadTreeNodeBindingCollection
        Inherits Collection(Of RadTreeNodeBinding)
    End Class

    Public Class RadTreeNodeEventArgs
        Inherits EventArgs

        Public Sub New(node As RadTreeNode)
            Me.Node = node
        End Sub

        Public ReadOnly Property Node As RadTreeNode
    End Class

    Public Class RadTreeNodeDragDropEventArgs
        Inherits EventArgs

        Public Sub New(source As RadTreeNode, dest As RadTreeNode, position As RadTreeViewDropPosition)
            SourceDragNode = source : DestDragNode = dest : DropPosition = position
        End Sub

        Public ReadOnly Property SourceDragNode As RadTreeNode
        Public ReadOnly Property DestDragNode As RadTreeNode
        Public ReadOnly Property DropPosition As RadTreeViewDropPosition
    End Class

    Public Delegate Sub RadTreeViewEventHandler(sender As Object, e As RadTreeNodeEventArgs)
    Public Delegate Sub RadTreeViewDragDropEventHandler(sender As Object, e As RadTreeNodeDragDropEventArgs)

    ''' <summary>
    ''' Postback arguments: "c:path" click, "e:path" expand or collapse, "d:source:dest" drop, where a
    ''' path is the node's index at each level joined by "_".
    ''' </summary>
    <ParseChildren(True), PersistChildren(False)>
    Public Class RadTreeView
        Inherits RadDataBoundControl
        Implements IPostBackEventHandler, IPostBackDataHandler, IRadTreeNodeContainer

        Private ReadOnly _nodes As RadTreeNodeCollection

        Public Sub New()
            _nodes = New RadTreeNodeCollection(Me)
        End Sub

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Nodes As RadTreeNodeCollection Implements IRadTreeNodeContainer.Nodes
            Get
                Return _nodes
            End Get
        End Property

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property DataBindings As New RadTreeNodeBindingCollection()
        ''' <summary>
        ''' Stored only: nodes open and close without animation here, unlike Telerik, which animates
        ''' them by these settings.
        ''' </summary>
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property ExpandAnimation As New AnimationSettings()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property CollapseAnimation As New AnimationSettings()

        Public Property DataFieldID As String = ""
        Public Property DataFieldParentID As String = ""
        Public Property DataNavigateUrlField As String = ""
        Public Property EnableDragAndDrop As Boolean
        Public Property EnableDragAndDropBetweenNodes As Boolean
        Public Property OnClientNodeClicking As String = ""

        Public Event NodeClick As RadTreeViewEventHandler
        Public Event NodeExpand As RadTreeViewEventHandler
        Public Event NodeCollapse As RadTreeViewEventHandler
        Public Event NodeDrop As RadTreeViewDragDropEventHandler

        Public Function FindNodeByText(text As String) As RadTreeNode
            Return _nodes.AllNodes().FirstOrDefault(Function(n) n.Text = text)
        End Function

        Public Function FindNodeByValue(value As String) As RadTreeNode
            Return _nodes.AllNodes().FirstOrDefault(Function(n) n.Value = value)
        End Function

        Public ReadOnly Property SelectedNode As RadTreeNode
            Get
                Return _nodes.AllNodes().FirstOrDefault(Function(n) n.Selected)
            End Get
        End Property

        Public ReadOnly Property SelectedNodes As IList(Of RadTreeNode)
            Get
                Return _nodes.AllNodes().Where(Function(n) n.Selected).ToList()
            End Get
        End Property

        Public ReadOnly Property SelectedValue As String
            Get
                Return If(SelectedNode Is Nothing, "", SelectedNode.Value)
            End Get
        End Property

        Public Sub UnselectAllNodes()
            For Each n As RadTreeNode In _nodes.AllNodes()
                n.Selected = False
            Next
        End Sub

        ''' <summary>Builds the hierarchy from DataFieldID/DataFieldParentID; a row whose parent is
        ''' empty, itself or missing is a top-level node.</summary>
        Protected Overrides Sub PerformDataBinding(data As IEnumerable)
            If data Is Nothing Then Return
            _nodes.Clear()
            Dim byId As New Dictionary(Of String, RadTreeNode)
            Dim parents As New List(Of KeyValuePair(Of RadTreeNode, String))
            For Each row As Object In data
                Dim node As New RadTreeNode(FieldText(row, DataTextField), FieldText(row, If(DataValueField = "", DataTextField, DataValueField)))
                If DataNavigateUrlField <> "" Then node.NavigateUrl = FieldText(row, DataNavigateUrlField)
                Dim id As String = If(DataFieldID = "", Nothing, FieldText(row, DataFieldID))
                If id IsNot Nothing AndAlso Not byId.ContainsKey(id) Then byId.Add(id, node)
                parents.Add(New KeyValuePair(Of RadTreeNode, String)(node, If(DataFieldParentID = "", "", FieldText(row, DataFieldParentID))))
            Next
            For Each p As KeyValuePair(Of RadTreeNode, String) In parents
                Dim parent As RadTreeNode = Nothing
                If p.Value <> "" AndAlso byId.TryGetValue(p.Value, parent) AndAlso parent IsNot p.Key AndAlso Not p.Key.IsAncestorOf(parent) Then
                    parent.Nodes.Add(p.Key)
                Else
                    _nodes.Add(p.Key)
                End If
            Next
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), _nodes.SaveState())
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim p As Pair = CType(savedState, Pair)
            MyBase.LoadViewState(p.First)
            _nodes.LoadState(p.Second, Function() New RadTreeNode())
        End Sub

        Private Function NodeAt(path As String) As RadTreeNode
            Dim nodes As RadTreeNodeCollection = _nodes
            Dim node As RadTreeNode = Nothing
            For Each part As String In path.Split("_"c)
                Dim i As Integer
                If Not Integer.TryParse(part, i) OrElse i < 0 OrElse i >= nodes.Count Then Return Nothing
                node = nodes(i)
                nodes = node.Nodes
            Next
            Return node
        End Function

        Private Shared Function PathOf(node As RadTreeNode) As String
            Dim index As String = node.Collection.IndexOf(node).ToString()
            Return If(node.ParentNode Is Nothing, index, PathOf(node.ParentNode) & "_" & index)
        End Function

        ''' <summary>The node selected in the browser comes back by its path in a hidden field.</summary>
        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim node As RadTreeNode = NodeAt(If(postCollection(postDataKey), ""))
            If node IsNot Nothing Then node.Selected = True
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        ''' <summary>A click on a node that does not post back selects it in the browser.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadTreeView), "select",
                "function radTreeSelect(node,path,field){field=document.getElementById(field);field.value=path;" &
                "var labels=field.parentNode.querySelectorAll('a,span');for(var i=0;i<labels.length;i++)labels[i].style.fontWeight='';node.style.fontWeight='bold';}", True)
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim parts As String() = eventArgument.Split(":"c)
            Dim node As RadTreeNode = NodeAt(parts(1))
            If node Is Nothing Then Return
            Select Case parts(0)
                Case "c"
                    UnselectAllNodes()
                    node.Selected = True
                    RaiseEvent NodeClick(Me, New RadTreeNodeEventArgs(node))
                Case "e"
                    node.Expanded = Not node.Expanded
                    If node.Expanded Then
                        RaiseEvent NodeExpand(Me, New RadTreeNodeEventArgs(node))
                    Else
                        RaiseEvent NodeCollapse(Me, New RadTreeNodeEventArgs(node))
                    End If
                Case "d"
                    Dim dest As RadTreeNode = NodeAt(parts(2))
                    If dest IsNot Nothing AndAlso dest IsNot node AndAlso EnableDragAndDrop AndAlso node.AllowDrag Then
                        ' DropPosition is always Over and EnableDragAndDropBetweenNodes is never
                        ' read; Telerik reports Above or Below when a node is dropped between
                        ' nodes with that property on.
                        RaiseEvent NodeDrop(Me, New RadTreeNodeDragDropEventArgs(node, dest, RadTreeViewDropPosition.Over))
                    End If
            End Select
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            AddAttributesToRender(writer)
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            RadWebControl.RenderHiddenField(writer, UniqueID, ClientID & "_SelectedNode", If(SelectedNode Is Nothing, "", PathOf(SelectedNode)))
            RenderNodes(writer, _nodes, "")
            writer.RenderEndTag()
        End Sub

        Private Sub RenderNodes(writer As HtmlTextWriter, nodes As RadTreeNodeCollection, path As String)
            writer.AddStyleAttribute("list-style", "none")
            writer.AddStyleAttribute("padding-left", If(path = "", "0", "16px"))
            writer.AddStyleAttribute(HtmlTextWriterStyle.Margin, "0")
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For i As Integer = 0 To nodes.Count - 1
                Dim node As RadTreeNode = nodes(i)
                If Not node.Visible Then Continue For
                Dim nodePath As String = If(path = "", "", path & "_") & i
                writer.AddStyleAttribute(HtmlTextWriterStyle.WhiteSpace, "nowrap")
                If EnableDragAndDrop Then
                    writer.AddAttribute("ondragover", "event.preventDefault();")
                    writer.AddAttribute("ondrop", "event.preventDefault();event.stopPropagation();" & PostBackScript("d:").Replace("'d:'", "'d:'+event.dataTransfer.getData('text')+':" & nodePath & "'"))
                End If
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                If node.Nodes.Count > 0 Then
                    ' Every node with children gets an arrow that posts back whatever its
                    ' ExpandMode, and collapsed children are not rendered at all; Telerik expands
                    ' a ClientSide node in the browser with no postback.
                    writer.AddAttribute(HtmlTextWriterAttribute.Href, "javascript:" & PostBackScript("e:" & nodePath))
                    writer.AddStyleAttribute(HtmlTextWriterStyle.TextDecoration, "none")
                    writer.RenderBeginTag(HtmlTextWriterTag.A)
                    writer.Write(If(node.Expanded, "&#9662;", "&#9656;"))
                    writer.RenderEndTag()
                    writer.Write(" ")
                End If
                node.AddItemAttributes(writer)
                If node.Selected Then writer.AddStyleAttribute(HtmlTextWriterStyle.FontWeight, "bold")
                If EnableDragAndDrop AndAlso node.AllowDrag Then
                    writer.AddAttribute("draggable", "true")
                    writer.AddAttribute("ondragstart", "event.dataTransfer.setData('text','" & nodePath & "');")
                End If
                If node.NavigateUrl <> "" Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Href, node.Url(node.NavigateUrl))
                    writer.RenderBeginTag(HtmlTextWriterTag.A)
                ElseIf (node.PostBack OrElse OnClientNodeClicking <> "") AndAlso node.Enabled Then
                    ' The page's OnClientNodeClicking gets the node (its text, value and attributes) and may cancel the
                    ' click; otherwise the node is selected, and a node that posts back posts the click.
                    Dim item As String = RadWebControl.ClientItem(System.Web.HttpUtility.JavaScriptStringEncode(node.Text, True),
                        System.Web.HttpUtility.JavaScriptStringEncode(node.Value, True), ",get_attributes:function(){return n;}")
                    writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                    writer.AddAttribute(HtmlTextWriterAttribute.Onclick, If(OnClientNodeClicking = "", "", "var n=this;" & RadWebControl.ClientCall(OnClientNodeClicking, item, "get_node") & "if(c)return false;") &
                        "radTreeSelect(this,'" & nodePath & "','" & ClientID & "_SelectedNode');" & If(node.PostBack, PostBackScript("c:" & nodePath) & ";", "") & "return false;")
                    writer.RenderBeginTag(HtmlTextWriterTag.A)
                Else
                    writer.RenderBeginTag(HtmlTextWriterTag.Span)
                End If
                node.RenderImage(writer)
                writer.WriteEncodedText(node.Text)
                writer.RenderEndTag()
                If node.Expanded AndAlso node.Nodes.Count > 0 Then RenderNodes(writer, node.Nodes, nodePath)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub
    End Class

End Namespace
