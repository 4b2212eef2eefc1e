' Builds the password-list navigation tree for the current user and hides or disables menu actions
' according to feature access and the PassiveNode session flag. On first load it passes the
' request path to QuerySessionStatus, optionally flips the ShowAllPasswordLists flag, and calls
' BindToDataSet. BindToDataSet loads the lists, flattens them under a synthetic root with value 0,
' binds the RadTreeView and then decorates each node. The drop, expand and collapse handlers save
' the new tree state unless the node is passive, then rebind so the tree shows the stored state.
' An AJAX request carrying a list ID rebinds with that list selected.
Imports Telerik.Web.UI
Imports System.Data
Imports System.Drawing
Imports System.Web.UI

Partial Class navigation_passwords
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' The session toggle and the first bind run only on the initial request, while the feature
    ''' checks below run on every request, postbacks included, so hidden actions stay hidden.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If (Not Page.IsPostBack) Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            Session("NavigatedFromAdministration") = False

            ' Only the presence of the ToggleVisibility key matters, not its value, so each such
            ' request flips the flag; a flag that is True becomes False.
            If (Request.QueryString("ToggleVisibility") IsNot Nothing) Then
                If (Session("ShowAllPasswordLists") = True) Then
                    Session("ShowAllPasswordLists") = False
                Else
                    Session("ShowAllPasswordLists") = True
                End If
            End If
            ' The query value is converted to Int32 for the parameter, and the node whose list ID
            ' matches it is selected during binding.
            BindToDataSet(RadTreeView1, Request.QueryString("PasswordListID"))
        End If

        If QueryFeaturesAccess("Create Shared Password Lists") = False Then
            MainNavActions.FindItemByText("Add New Shared Password List").Visible = False
        End If

        If QueryFeaturesAccess("Create Private Password Lists") = False Then
            MainNavActions.FindItemByText("Add New Private Password List").Visible = False
        End If

        If QueryFeaturesAccess("Create Password Folders") = False Then
            MainNavActions.FindItemByText("Add New Folder").Visible = False
        End If

        If QueryFeaturesAccess("Administer Password List Templates") = False Then
            MainNavActions.FindItemByText("Password List Templates").Visible = False
        End If

        If QueryFeaturesAccess("Administer Bulk Permissions") = False Then
            MainNavActions.FindItemByText("Administer Bulk Permissions").Visible = False
        End If

        If QueryFeaturesAccess("Request Access to Password Lists") = False Then
            MainNavActions.FindItemByText("Request Access to Passwords").Visible = False
        End If

        ' This check must follow the one above: it re-shows the item that check may have hidden,
        ' so the item is visible when either feature is granted.
        If (QueryFeaturesAccess("Request Access to Individual Passwords")) Then
            MainNavActions.FindItemByText("Request Access to Passwords").Visible = True
        End If

        If QueryFeaturesAccess("Toggle All Password Lists Visibility") = False Then
            MainNavActions.FindItemByText("Toggle All Password Lists Visibility").Visible = False
        End If

        If QueryFeaturesAccess("Drag and Drop Password Lists in Navigation Tree") = False Then
            RadTreeView1.EnableDragAndDrop = False
            RadTreeView1.EnableDragAndDropBetweenNodes = False
        End If

        ' Items are disabled by position, so reordering the menu's items changes which actions a
        ' passive node loses.
        If (Session("PassiveNode") = True) Then
            MainNavActions.Items(2).Enabled = False
            MainNavActions.Items(3).Enabled = False
            MainNavActions.Items(4).Enabled = False
            MainNavActions.Items(6).Enabled = False
            RadTreeView1.EnableDragAndDrop = False
            RadTreeView1.EnableDragAndDropBetweenNodes = False
        End If
    End Sub

    ''' <summary>
    ''' Binding is done in two passes: first every list becomes a SiteDataItem with a resolved
    ''' parent and the whole list is bound, then each row's node is found by value and given its
    ''' tooltip, image, colour, drag and expansion settings.
    ''' </summary>
    Public Sub BindToDataSet(ByVal treeView As RadTreeView, ByVal intPasswordListID As Int32)
        Dim myDataTable As New DataTable()
        Dim tooltip As String
        Dim permissions As String

        If (Session("ShowAllPasswordLists") = True) Then
            myDataTable = QueryPasswordListAccess_All()
        Else
            myDataTable = QueryPasswordListAccess("")
        End If

        Dim oDataList As New List(Of SiteDataItem)()
        ' ID 0 is the root for every list without a usable parent and is the node the code below
        ' finds by the value "0".
        oDataList.Add(New SiteDataItem(0, 0, "Passwords Home"))
        If (myDataTable.Rows.Count = 0) Then
        Else
            For Each dr As DataRow In myDataTable.Rows
                ' Parent resolution, for example row 7 with parent 3: if list 3 is in this table,
                ' 7 goes under 3; if not, or if the parent is empty or 0, 7 goes under the root so
                ' it stays reachable.
                If (dr("ParentListID").ToString <> "") Then
                    'the list has a parent and needs a parent id value
                    If (CInt(dr("ParentListID").ToString) = 0) Then
                        oDataList.Add(New SiteDataItem(dr("PasswordListID"), 0, dr("PasswordList")))
                    Else
                        If ParentNodeExists(myDataTable, dr("ParentListID")) Then
                            'we know that the node with this parent id exists in this table.
                            oDataList.Add(New SiteDataItem(dr("PasswordListID"), dr("ParentListID"), dr("PasswordList")))
                        Else
                            'use this node as a parent
                            oDataList.Add(New SiteDataItem(dr("PasswordListID"), 0, dr("PasswordList")))
                        End If
                    End If
                Else
                    'the list has no parent, so use it as the parent
                    oDataList.Add(New SiteDataItem(dr("PasswordListID"), 0, dr("PasswordList")))
                End If
            Next
        End If

        treeView.DataTextField = "Text"
        ' Using ID as both the node ID and the node value makes each node's Value the list ID as
        ' text, which FindNodeByValue in the second pass relies on.
        treeView.DataFieldID = "ID"
        treeView.DataFieldParentID = "ParentID"
        treeView.DataValueField = "ID"
        treeView.DataSource = oDataList
        treeView.DataBind()

        'Configure the new parent node used for application administrators dragging and dropping password lists
        Dim OriginatingNode As RadTreeNode = treeView.FindNodeByValue("0")
        ' The root starts selected; a list matching intPasswordListID is also marked selected in
        ' the loop below.
        OriginatingNode.ImageUrl = "~/images/ps_logo_16x14.png"
        OriginatingNode.ToolTip = "Drag & drop Password Lists to reorganize them in this navigation tree"
        OriginatingNode.Selected = True
        OriginatingNode.Expanded = True

        For Each dr As DataRow In myDataTable.Rows
            ' Every row was added to oDataList in the first pass, so a node exists for each list
            ' ID here.
            Dim currentNode As RadTreeNode = treeView.FindNodeByValue(dr("PasswordListID"))
            tooltip = ""
            permissions = ""
            ' A code other than G, V, M or A, including empty, leaves the permissions text blank.
            Select Case (dr("Permissions"))
                Case "G"
                    permissions = "Guest Access"
                Case "V"
                    permissions = "View Access"
                Case "M"
                    permissions = "Modify Access"
                Case "A"
                    permissions = "Admin Access"
            End Select
            ' Chr(13) splits the tooltip into separate lines.
            tooltip = "Name: " & dr("PasswordList") & Chr(13) & "Description: " & dr("Description") & Chr(13) & "Permissions: " & permissions
            currentNode.Attributes.Add("Folder", dr("Folder").ToString)
            currentNode.ToolTip = tooltip
            ' Dragging is blocked only when the row sets PreventDragDrop and the user lacks Admin
            ' ("A") rights; admins can drag such lists.
            If (dr("PreventDragDrop") = "True") And (dr("Permissions") <> "A") Then
                currentNode.AllowDrag = False
                tooltip = tooltip + Chr(13) + "Drag and Drop: Disabled"
                currentNode.ToolTip = tooltip
            Else
                tooltip = tooltip + Chr(13) + "Drag and Drop: Enabled"
                currentNode.ToolTip = tooltip
            End If
            If (intPasswordListID = dr("PasswordListID")) Then
                currentNode.Selected = True
            End If
            'Configure Node Images
            If (dr("Folder").ToString = "True") Then
                currentNode.ImageUrl = "~/images/folder.png"
            Else
                If (dr("ImageFileName").ToString <> "") Then
                    currentNode.ImageUrl = "~/images/LookupImages/" + dr("ImageFileName").ToString
                Else
                    currentNode.ImageUrl = "~/images/bullet_key.png"
                End If
            End If
            ' A list with no permission code is drawn in firebrick so it stands out from the lists
            ' the user can open.
            If (dr("Permissions") = "") Then
                currentNode.ForeColor = Color.Firebrick
            End If
            ' Only the exact text "False" collapses a node, so an empty or null Expanded value
            ' leaves it expanded.
            If (dr("Expanded").ToString = "False") Then
                currentNode.Expanded = False
            Else
                currentNode.Expanded = True
            End If
            'Configure node expansion state upon page refresh
            If (currentNode.Nodes.Count > 0) Then
                ' Parents use server-side expand mode so expanding or collapsing raises NodeExpand
                ' or NodeCollapse and the state is saved.
                currentNode.ExpandMode = TreeNodeExpandMode.ServerSide
                currentNode.PostBack = False
            End If

        Next
        myDataTable.Dispose()
    End Sub

    ''' <summary>
    ''' Scans every row and returns True if any PasswordListID, compared as text, equals
    ''' ParentListID; an empty table gives False.
    ''' </summary>
    Function ParentNodeExists(ByVal dataTable As DataTable, ByVal ParentListID As String) As Boolean
        Dim tempBoolean As Boolean = False
        For Each dr As DataRow In dataTable.Rows
            If ParentListID = dr("PasswordListID").ToString Then
                tempBoolean = True
            End If
        Next
        Return tempBoolean
    End Function

    ''' <summary>
    ''' Moves the dragged node in the server tree, saves its new parent, synchronizes folder access
    ''' for the old and new parents, sends a notification, updates paths, and rebinds from stored
    ''' data.
    ''' </summary>
    Protected Sub RadTreeView1_HandleDrop(ByVal sender As Object, ByVal e As RadTreeNodeDragDropEventArgs)

        Dim sourceNode As RadTreeNode = e.SourceDragNode
        Dim destNode As RadTreeNode = e.DestDragNode
        Dim dropPosition As RadTreeViewDropPosition = e.DropPosition
        Dim sourceParentID As String = ""

        ' A drop outside any node changes nothing.
        If destNode Is Nothing Then
            Exit Sub
        End If

        'If the Parent Node is not the root site node, remember its ID before updating the relationship
        If sourceNode.Parent.ID.ToString <> "RadTreeView1" Then
            sourceParentID = sourceNode.ParentNode.Value
        End If
        ' Only a single-node drag is moved, and never onto its own descendant, which would form a
        ' cycle; when the move is skipped, the save below records the unchanged parent.
        If sourceNode.TreeView.SelectedNodes.Count <= 1 Then
            If Not sourceNode.IsAncestorOf(destNode) Then

                ' The node is detached from its owner before insertion so it ends up in only one
                ' place.
                sourceNode.Owner.Nodes.Remove(sourceNode)
                Select Case dropPosition
                    Case RadTreeViewDropPosition.Above
                        destNode.InsertBefore(sourceNode)
                    Case RadTreeViewDropPosition.Below
                        destNode.InsertAfter(sourceNode)
                    Case Else
                        ' Any position other than above or below, such as dropping onto a node,
                        ' makes the source a child of the target.
                        destNode.Nodes.Add(sourceNode)
                End Select

            End If
        End If
        sourceNode.TreeView.UnselectAllNodes()
        ' For a passive node nothing is saved, and the rebind at the end rebuilds the tree from
        ' stored data, which discards the move.
        If (Session("PassiveNode") = False) Then
            ' ParentNode now refers to the new parent (the target, or the target's parent for a
            ' drop above or below), so the new parent is saved; top level is saved as 0.
            UpdateTreeViewState(sourceNode.Value, If(sourceNode.ParentNode Is Nothing, "0", sourceNode.ParentNode.Value), sourceNode.Expanded)
            If sourceParentID <> "" Then
                'The source node is changing its parent, and we need to treat it like both a source and destination conceptually.
                SynchronizeFolderAccess(sourceParentID)
            End If
            ' The moved list itself is synchronized after its old parent.
            SynchronizeFolderAccess(sourceNode.Value)


            'Configure a notification for the affected node
            NotifyUserNavigationTreeUpdated("Password Navigation Tree Updated", sourceNode.Value, sourceNode.Text)
            'Next we need to identify the current user's tree style and see if it is Path (1) or ID (0). If it is ID, we're done here.
            'If it is Path, we need to update the paths of the source node and all its children
            UpdateTreePath(sourceNode.Value, sourceNode.Text)

        End If
        ' Rebinding makes the tree match the stored state and restores images, tooltips and drag
        ' settings on the moved nodes.
        BindToDataSet(RadTreeView1, Request.QueryString("PasswordListID"))
    End Sub

    Protected Sub RadTreeView1_NodeCollapse(ByVal sender As Object, ByVal e As RadTreeNodeEventArgs) Handles RadTreeView1.NodeCollapse
        ' Level 0 is the root, so it keeps parent 0; a top-level list's parent is the root, whose
        ' value "0" also gives 0.
        Dim intParentID As Int32 = 0
        'Update collapse state
        If e.Node.Level <> 0 Then
            intParentID = e.Node.ParentNode.Value
        End If

        ' On a passive node the collapse is neither saved nor rebound.
        If (Session("PassiveNode") = False) Then
            UpdateTreeViewState(e.Node.Value, intParentID, e.Node.Expanded)

            BindToDataSet(RadTreeView1, Request.QueryString("PasswordListID"))
        End If
    End Sub

    ''' <summary>
    ''' Mirrors NodeCollapse but records the expanded state.
    ''' </summary>
    Protected Sub RadTreeView1_NodeExpand(ByVal sender As Object, ByVal e As RadTreeNodeEventArgs) Handles RadTreeView1.NodeExpand
        Dim intParentID As Int32 = 0
        'Update expansion state
        If e.Node.Level <> 0 Then
            intParentID = e.Node.ParentNode.Value
        End If

        If (Session("PassiveNode") = False) Then
            UpdateTreeViewState(e.Node.Value, intParentID, e.Node.Expanded)
            BindToDataSet(RadTreeView1, Request.QueryString("PasswordListID"))
        End If
    End Sub

    Protected Sub RadAjaxManager1_AjaxRequest(ByVal sender As Object, ByVal e As Telerik.Web.UI.AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        ' The argument is the list ID to select; an empty argument does nothing.
        If (e.Argument <> "") Then
            BindToDataSet(RadTreeView1, e.Argument)
            ' Registering the tree as updated by the manager sends the rebound tree back in the
            ' AJAX response.
            RadAjaxManager1.AjaxSettings.AddAjaxSetting(RadAjaxManager1, RadTreeView1)
        End If
    End Sub


    ''' <summary>
    ''' Gives typed access to the current request's profile.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Gives typed access to the running application instance.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property
End Class
