Imports Telerik.Web.UI
Imports System.Web
Imports System.Web.UI
Imports System.Drawing

''' <summary>
''' Builds and maintains a tree of password lists for the current user, rooted at a "Passwords Home"
''' node whose value is 0. Page_Load binds the tree on the first request through BindToDataSet.
''' BindToDataSet turns the rows of a password-list query into flat ID/ParentID items, then
''' decorates each bound node with icons, tool tips, drag rules and its stored expanded state. The
''' expand, collapse and Ajax handlers store state and rebind. A drop rearranges nodes and records
''' the moved node and its former parent in hidden text boxes. It then registers a script that
''' follows ProcessNodeDropButton's link, so that button's click handler synchronizes folder access
''' and the tree path on a second postback. The session values "ShowAllPasswordLists",
''' "Role_PasswordLists" and "PassiveNode" decide which lists are read, whether drag and drop is
''' allowed and whether state is written.
''' </summary>
Public Class navigation_passwords
    Inherits System.Web.UI.Page

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents RadComboBox1 As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SearchButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents RadTreeView1 As Global.Telerik.Web.UI.RadTreeView
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents outerPageContainer As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Carries the dragged node's former parent value from the drop postback to the button
    ''' postback. It is not reassigned when the dragged node sat directly under the tree control.
    ''' </summary>
    Protected WithEvents ParentNodeValueBeforeDrag As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' With SourceNodeText, carries the moved node's ID and text to ProcessNodeDropButton_Click,
    ''' which runs on a later request.
    ''' </summary>
    Protected WithEvents SourceNodeValue As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents SourceNodeText As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ProcessNodeDropButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Binding and permission setup happen only on the first request. On postbacks the event
        ' handlers below rebind the tree themselves.
        If Not Page.IsPostBack = True Then


            ' Terminates the session if any role-based settings have been changed, since the last page request. 
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            Session("NavigatedFromAdministration") = False


            ' Any ToggleVisibility value, even an empty one, flips the session flag. The choice
            ' persists across requests until the page is toggled again.
            If Not Request.QueryString("ToggleVisibility") Is Nothing Then
                If Session("ShowAllPasswordLists") = True Then
                    Session("ShowAllPasswordLists") = False
                Else
                    Session("ShowAllPasswordLists") = True
                End If
            End If

            ' A missing PasswordListID gives CInt(Nothing) = 0, so no list row matches and only
            ' Home stays highlighted. A non-numeric value makes CInt throw.
            BindToDataSet(RadTreeView1, CInt(Request.QueryString("PasswordListID")))

            ' Configure drag and drop functionality of items within the navigation tree. If the user's role is not assigned drag and drop permissions, then check if the role has been assigned access to modify password lists via the associated "Modify Password Lists" feature group entry. This checks if the role has been assigned access to any "Modify Password Lists" feature group items.
            If Session("Role_PasswordLists") = True Then
                ' The role flag turns on dragging onto nodes and also between nodes.
                RadTreeView1.EnableDragAndDrop = True
                RadTreeView1.EnableDragAndDropBetweenNodes = True
            Else
                ' When neither the role flag nor the feature grant applies, dragging is switched
                ' off. With the feature grant, the tree keeps whatever drag settings it already
                ' had.
                If QueryFeaturesAccess("Drag and Drop Password Lists in Navigation Tree") = False Then
                    RadTreeView1.EnableDragAndDrop = False
                    RadTreeView1.EnableDragAndDropBetweenNodes = False
                End If
            End If


            ' Disable drag and drop if navigation tree is in "passive" mode. 
            If Session("PassiveNode") = True Then
                ' Runs after both branches above, so passive mode overrides any drag permission
                ' granted there.
                RadTreeView1.EnableDragAndDrop = False
                RadTreeView1.EnableDragAndDropBetweenNodes = False
            End If

        End If
    End Sub


    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '*********** Database Procedures *************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    Public Sub BindToDataSet(treeView As RadTreeView, ByVal intPasswordListID As Integer)


        Dim dataTable As New DataTable

        ' Get the allowed password lists
        If Session("ShowAllPasswordLists") = True Then
            ' The session flag chooses between the full set of lists and the navigation-tree
            ' query.
            dataTable = QueryPasswordListAccess_All()
        Else
            dataTable = QueryPasswordListsNavTree("")
        End If

        ' Flat item list. The tree builds the hierarchy from it at DataBind, using the field
        ' mappings set below.
        Dim dataSource = New List(Of SiteDataItem)()

        ' Add home item in navigation tree.
        dataSource.Add(New SiteDataItem(0, 0, "Passwords Home"))

        ' Get the password lists
        Dim dataRow As DataRow
        If dataTable.Rows.Count = 0 Then
        Else
            For Each dataRow In dataTable.Rows
                ' Resolves each row's parent. An empty or 0 ParentListID maps to 0. A parent ID
                ' that is absent from this result set also maps to 0, so the list is reattached
                ' rather than lost. Example: row 12 with parent 7, where 7 is not in dataTable, is
                ' added with parent 0.
                If Not dataRow("ParentListID").ToString = "" Then
                    If CInt(dataRow("ParentListID").ToString) = 0 Then
                        ' List names are HTML-encoded before they become node text.
                        dataSource.Add(New SiteDataItem(CInt(dataRow("PasswordListID")), 0, HttpUtility.HtmlEncode(dataRow("PasswordList"))))
                    Else
                        If ParentNodeExists(dataTable, CStr(dataRow("ParentListID"))) Then
                            dataSource.Add(New SiteDataItem(CInt(dataRow("PasswordListID")), CInt(dataRow("ParentListID")), HttpUtility.HtmlEncode(dataRow("PasswordList"))))
                        Else
                            dataSource.Add(New SiteDataItem(CInt(dataRow("PasswordListID")), 0, HttpUtility.HtmlEncode(dataRow("PasswordList"))))
                        End If
                    End If
                Else
                    dataSource.Add(New SiteDataItem(CInt(dataRow("PasswordListID")), 0, HttpUtility.HtmlEncode(dataRow("PasswordList"))))
                End If

            Next
        End If

        ' ID serves both as the hierarchy key and as the node Value. That is why FindNodeByValue
        ' with a PasswordListID string finds nodes below.
        treeView.DataTextField = "Text"
        treeView.DataFieldID = "ID"
        treeView.DataFieldParentID = "ParentID"
        treeView.DataValueField = "ID"
        treeView.DataSource = dataSource
        treeView.DataBind()


        Dim parentNode As RadTreeNode
        ' Value "0" is the Home item added above. It is styled, selected and expanded before the
        ' per-list pass, which may move the selection to a list node.
        parentNode = treeView.FindNodeByValue("0")
        parentNode.ImageUrl = "~/images/nav-osc.png"
        parentNode.ToolTip = "Drag & drop Password Lists to reorganize them in this navigation tree"
        parentNode.Selected = True
        parentNode.Expanded = True
        Dim oneNode As RadTreeNode
        Dim passwordViewerRole As String = ""
        Dim toolTipText As String = ""
        ' Second pass over the same rows. Each row was added to dataSource in the first loop, so
        ' each has a bound node to find.
        For Each dataRow In dataTable.Rows
            oneNode = treeView.FindNodeByValue(CStr(dataRow("PasswordListID")))
            toolTipText = ""
            passwordViewerRole = ""
            ' Only the codes G, V, M and A get a label. Any other value, including an empty one,
            ' leaves the label blank.
            Select Case dataRow("Permissions")
                Case "G"
                    passwordViewerRole = "Guest Access"
                Case "V"
                    passwordViewerRole = "View Access"
                Case "M"
                    passwordViewerRole = "Modify Access"
                Case "A"
                    passwordViewerRole = "Admin Access"
            End Select

            ' vbCr separates the tooltip lines. The drag status line is appended below.
            toolTipText = "Name: " & dataRow("PasswordList") & vbCr & "Description: " & dataRow("Description") & vbCr & "Permissions: " & passwordViewerRole
            oneNode.Attributes.Add("Folder", dataRow("Folder").ToString)
            oneNode.ToolTip = toolTipText

            ' Dragging is locked only when all three hold: PreventDragDrop is "True", the
            ' permission is not "A", and the role flag is False. Example: "True", "M", False locks
            ' the node, while the same row with "A" stays draggable.
            If dataRow("PreventDragDrop") = "True" And dataRow("Permissions") <> "A" And Session("Role_PasswordLists") = False Then
                oneNode.AllowDrag = False
                toolTipText += vbCr & "Drag and Drop: Disabled"
                oneNode.ToolTip = toolTipText
            Else
                toolTipText += vbCr & "Drag and Drop: Enabled"
                oneNode.ToolTip = toolTipText
            End If


            ' Highlight selected node.
            If intPasswordListID = dataRow("PasswordListID") Then
                oneNode.Selected = True
            End If

            ' Icon priority is folder first, then the row's lookup image file, then the default
            ' key bullet.
            If dataRow("Folder").ToString = "True" Then
                oneNode.ImageUrl = "~/images/folder.png"
            Else
                If Not dataRow("ImageFileName").ToString = "" Then
                    oneNode.ImageUrl = "~/images/LookupImages/" & dataRow("ImageFileName").ToString
                Else
                    oneNode.ImageUrl = "~/images/bullet_key.png"
                End If
            End If


            ' Highlight the node if no access is provided to the user. 
            If dataRow("Permissions") = "" Then
                oneNode.ForeColor = Color.Firebrick
            End If

            ' Expand / collapse the node based on state info stored in treeviewstate table. 
            If dataRow("Expanded").ToString = "False" Then
                oneNode.Expanded = False
            Else
                oneNode.Expanded = True
            End If

            ' Nodes with children expand server-side, which raises the NodeExpand and NodeCollapse
            ' handlers that store state. PostBack is turned off, so clicking the node itself does
            ' not post back.
            If oneNode.Nodes.Count > 0 Then
                oneNode.ExpandMode = TreeNodeExpandMode.ServerSide
                oneNode.PostBack = False
            End If

        Next


        dataTable.Dispose()

    End Sub

    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '*********** Navigation Tree Procedures  *************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    Function ParentNodeExists(dataTable As DataTable, ParentListID As String) As Boolean
        ' Linear scan comparing IDs as strings. It returns True if any row's PasswordListID equals
        ' ParentListID. Because BindToDataSet calls it once per child row, binding costs rows ×
        ' rows comparisons.
        Dim blnResult As Boolean = False
        Dim dataRow As DataRow
        For Each dataRow In dataTable.Rows
            If ParentListID = dataRow("PasswordListID").ToString Then
                blnResult = True
            End If
        Next
        Return blnResult
    End Function

    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '*********** Navigation Tree Events  *************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    Protected Sub RadTreeView1_HandleDrop(ByVal sender As Object, ByVal e As RadTreeNodeDragDropEventArgs)
        Dim sourceNode As RadTreeNode = e.SourceDragNode
        Dim destNode As RadTreeNode = e.DestDragNode
        Dim dropPosition As RadTreeViewDropPosition = e.DropPosition

        ' A drop that lands on no node changes nothing.
        If destNode Is Nothing Then
            Exit Sub
        End If

        ' The former parent is recorded only when the node's Parent is not the control named
        ' "RadTreeView1", that is, when it sits under another node.
        If Not sourceNode.Parent.ID.ToString = "RadTreeView1" Then
            ParentNodeValueBeforeDrag.Text = sourceNode.ParentNode.Value
        End If

        ' Handles prevention of moving a password list to a child position of itself,
        ' to prevent a password list from becoming "orphaned".
        If sourceNode.TreeView.SelectedNodes.Count <= 1 AndAlso Not sourceNode.IsAncestorOf(destNode) Then
            ' The node is removed first so it never belongs to two collections at once.
            sourceNode.Owner.Nodes.Remove(sourceNode)
            If dropPosition = RadTreeViewDropPosition.Above AndAlso destNode.ParentNode IsNot Nothing Then
                destNode.InsertBefore(sourceNode)
            ElseIf dropPosition = RadTreeViewDropPosition.Below AndAlso destNode.ParentNode IsNot Nothing Then
                destNode.InsertAfter(sourceNode)
            Else
                destNode.Nodes.Add(sourceNode)
            End If
        End If

        sourceNode.TreeView.UnselectAllNodes()

        ' Stored in text boxes so the values survive into the button postback triggered below.
        SourceNodeValue.Text = sourceNode.Value
        SourceNodeText.Text = sourceNode.Text

        If Session("PassiveNode") = False Then
            ' Stores the node's new parent and its expanded flag unless the tree is passive.
            UpdateTreeViewState(CInt(sourceNode.Value), CInt(sourceNode.ParentNode.Value), sourceNode.Expanded)
        End If
        ' Rebinds from the query, so the tree shows the stored layout rather than only the
        ' client-side move.
        BindToDataSet(RadTreeView1, CInt(Request.QueryString("PasswordListID")))

        ' A LinkButton's href is a postback call, so following it raises
        ' ProcessNodeDropButton_Click on a second request.
        Dim scriptText As String = "window.location.href = document.getElementById('ProcessNodeDropButton').href;"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "javascriptCall", scriptText.ToString, True)


    End Sub

    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '*********** Navigation Tree Node Events  *************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    Protected Sub RadTreeView1_NodeCollapse(ByVal sender As Object, ByVal e As RadTreeNodeEventArgs) Handles RadTreeView1.NodeCollapse
        ' Nodes at level 0 report parent 0. Deeper nodes convert the parent's string Value to an
        ' Integer.
        Dim ParentNode As Integer = 0
        If Not e.Node.Level = 0 Then
            ParentNode = e.Node.ParentNode.Value
        End If

        ' Saves the state of the collapsed folder node in the treeviewstate table. 
        If Session("PassiveNode") = False Then
            ' Stores the node's current Expanded value and rebinds so the tree reflects the stored
            ' state. In passive mode nothing is stored or rebound.
            UpdateTreeViewState(CInt(e.Node.Value), ParentNode, e.Node.Expanded)
            BindToDataSet(RadTreeView1, CInt(Request.QueryString("PasswordListID")))
        End If

    End Sub

    ''' <summary>
    ''' Same flow as NodeCollapse, triggered by expanding a node.
    ''' </summary>
    Protected Sub RadTreeView1_NodeExpand(ByVal sender As Object, ByVal e As RadTreeNodeEventArgs) Handles RadTreeView1.NodeExpand
        Dim ParentNode As Integer = 0
        If Not e.Node.Level = 0 Then
            ParentNode = e.Node.ParentNode.Value
        End If

        ' Saves the state of the expanded folder node in the treeviewstate table. 
        If Session("PassiveNode") = False Then
            UpdateTreeViewState(CInt(e.Node.Value), ParentNode, e.Node.Expanded)
            BindToDataSet(RadTreeView1, CInt(Request.QueryString("PasswordListID")))
        End If

    End Sub

    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '*********** Navigation Tree Ajax Events  *************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    Protected Sub RadAjaxManager1_AjaxRequest(ByVal sender As Object, ByVal e As AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest

        ' Handles the naviagation tree's ajax request events. 
        If Not e.Argument = "" Then
            BindToDataSet(RadTreeView1, CInt(e.Argument))
            ' Registers the tree as updated by this Ajax request so the rebound tree is sent back.
            RadAjaxManager1.AjaxSettings.AddAjaxSetting(RadAjaxManager1, RadTreeView1)
        End If
    End Sub

    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '*********** Navigation Tree Drag and Drop Button Events  *************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    '***********************************************************************************
    Protected Sub ProcessNodeDropButton_Click(sender As Object, e As EventArgs) Handles ProcessNodeDropButton.Click
        ' In passive mode the drop causes no access synchronization, notification or path update.
        If Session("PassiveNode") = False Then
            'Synchronize access to all subordinate folders in the newly added folder position, removing and assiging access as necessary.
            If Not ParentNodeValueBeforeDrag.Text = "" Then
                SynchronizeFolderAccess(CInt(ParentNodeValueBeforeDrag.Text))
            End If
            SynchronizeFolderAccess(CInt(SourceNodeValue.Text))

            ' Reports the change using the moved list's ID and text taken from the hidden boxes.
            NotifyUserNavigationTreeUpdated("Password Navigation Tree Updated", CInt(SourceNodeValue.Text), SourceNodeText.Text)

            'Retain a copy of the updated tree path.
            UpdateTreePath(CInt(SourceNodeValue.Text))
        End If
    End Sub


End Class
