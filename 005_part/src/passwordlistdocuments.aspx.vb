Imports System.Globalization
Imports Telerik.Web.UI

Partial Public Class passwords_documents_passwordlistdocuments
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Server controls declared for the page markup; WithEvents lets the Handles clauses below
    ''' attach the grid, combo box, AJAX manager and button events to these fields.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadFilter1 As Global.Telerik.Web.UI.RadFilter
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents ReturnPasswordsButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents AddButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ModifyActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GridActionsComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GridActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ActionsToolbar As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents hiddenDocumentProperties As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents OpenDocumentButton As Global.System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Exposes the request's profile typed as the default profile class, so page code can read
    ''' profile values without casting each time.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Gives typed access to the running application object for this request.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    ''' <summary>
    ''' All setup runs only on the first request. Postbacks keep the disabled buttons, grid paging
    ''' and session values that this first pass set.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then
            '****************************
            'Query Session Status
            'If the session is in Read Only mode then redirect to the error page
            '****************************
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            'Set the Session for the Password List name
            'This is used in Auditing
            Session("PasswordList") = ReturnPasswordListName(Request.QueryString("PasswordListID"))

            'If the Grid has previously been expanded in this session then change the paging value on the RadGrid1 control
            LoadGridSettings("Passwords_PasswordListDocuments", CStr(Session("ScreenResolution")), RadGrid1)

            'Ensure if the user only has view permissions to this password record that the Add button is greyed-out
            If Session("PasswordListPermissions") = "V" Then
                ' Setting Enabled alone does not stop the client click, so the OnClick script
                ' returning false also blocks the postback, and the CSS class shows the link
                ' greyed out.
                AddButton.Enabled = False
                AddButton.Attributes("OnClick") = "return false;"
                AddButton.CssClass = "LinkButton_Disabled"
                AddButton.ToolTip = "You do not have the required permissions to make changes to this password record."
            End If

            'If the user has navigated here from Administration - Recycling Bin then make the action buttons greyed-out
            'The password list is therefore set to Read Only
            If Session("NavigatedFromAdministration") = "True" Then
                ' The Recycling Bin case locks both the Add button and the layout combo box. It
                ' can overlap with the other checks, and each sets the same disabled state, so
                ' running more than one is harmless.
                AddButton.Enabled = False
                AddButton.Attributes("OnClick") = "return false;"
                AddButton.CssClass = "LinkButton_Disabled"
                GridActionsComboBox.Enabled = False
            End If

            'If the user has navigated here from Administration - Inactive Records then make the action buttons greyed-out
            'The password list is therefore set to Read Only
            If Session("PassiveNode") = True Then
                ' Same lock as the Recycling Bin case, but here the session value is compared as a
                ' Boolean rather than the string "True".
                AddButton.Enabled = False
                AddButton.Attributes("OnClick") = "return false;"
                AddButton.CssClass = "LinkButton_Disabled"
                GridActionsComboBox.Enabled = False
            End If
        End If
    End Sub

    ' The row menu's items carry the document as "DocumentID¿DocumentName".
    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles RadGrid1.ItemDataBound
        ' Header, footer and pager items carry no data row and no row menu, so only data items are
        ' handled.
        If TypeOf e.Item Is GridDataItem Then
            Dim row As DataRowView = CType(e.Item.DataItem, DataRowView)
            ' Only the Delete item gets a value. For example, DocumentID 42 with name Plan.pdf
            ' becomes "42¿Plan.pdf", which RadMenu1_ItemClick splits back apart.
            CType(e.Item.FindControl("RadMenu1"), RadMenu).FindItemByText("Delete").Value = row("DocumentID") & "¿" & row("DocumentName")
        End If
    End Sub

    ''' <summary>
    ''' Reads the clicked item's value, splits it on the separator, and treats part 0 as the integer
    ''' document ID and part 1 as the name. Items other than Delete do nothing.
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)
        Dim OriginalValue As String
        Dim SplitValue As String()
        Dim ClickedItemMenu As String

        OriginalValue = e.Item.Value.ToString
        SplitValue = OriginalValue.Split(CType("¿", Char))
        ClickedItemMenu = e.Item.Text

        If ClickedItemMenu = "Delete" Then
            DeleteDocument(CInt(SplitValue(0)), SplitValue(1))
            ' Rebind raises NeedDataSource, which reloads the list so the deleted row disappears.
            RadGrid1.Rebind()
        End If
    End Sub

    Protected Sub GridActionsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged

        ' The item's value, not its displayed text, decides the action.
        Dim SelectedText As String = GridActionsComboBox.SelectedValue

        ' A value of "25" turns paging on with 25 rows and saves 25. A value of "0" turns paging
        ' off and saves 0. "Save" leaves the grid unchanged and saves its current page size, e.g.
        ' 50.
        Select Case SelectedText
            Case "0"    'No Paging
                RadGrid1.AllowPaging = False
            Case "Save" 'save the grid settings
                SelectedText = RadGrid1.PageSize
            Case Else   'Paging
                RadGrid1.AllowPaging = True
                ' Any value other than "0" or "Save" must be numeric, or CInt throws.
                RadGrid1.PageSize = CInt(SelectedText)
        End Select

        'Save the grid settings for this user for this specific grid
        SaveGridSettings("Passwords_PasswordListDocuments", CStr(Session("ScreenResolution")), RadGrid1, CInt(SelectedText))

        ' Returning to the first page keeps the page index valid after the page size changes or
        ' paging is switched off.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()

        'Ensure the 'Modify Layout' combobox remains with original text
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

    End Sub

    ''' <summary>
    ''' The grid raises this event whenever it needs rows: on first load, on Rebind, and on paging,
    ''' sorting or filtering.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Get_RadGrid1_Data()
    End Sub

    Protected Sub Get_RadGrid1_Data()

        'Declare variables
        Dim DT_Documents As New DataTable
        Dim DateColumn As Telerik.Web.UI.GridBoundColumn

        ' The PasswordListID query string value is passed as received. The whole table becomes the
        ' grid source, and the grid pages and filters it in memory.
        DT_Documents = QueryPasswordListDocuments(Request.QueryString("PasswordListID"))
        RadGrid1.DataSource = DT_Documents

        ' The "Modified" column's format is reset on every data load, so a change to the session
        ' culture takes effect on the next rebind.
        DateColumn = CType(RadGrid1.Columns.FindByUniqueName("Modified"), GridBoundColumn)

        ' The user's own culture wins, with the session CultureInfo as fallback. For example,
        ' "en-GB" gives the short date pattern dd/MM/yyyy and the format "{0:dd/MM/yyyy}". Passing
        ' False uses the culture's standard settings rather than the server machine's overrides.
        If Session("UserCultureInfo").ToString <> "" Then
            Dim dtfi As System.Globalization.DateTimeFormatInfo = New CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
            DateColumn.DataFormatString = "{0:" & dtfi.ShortDatePattern & "}"
        Else
            Dim dtfi As System.Globalization.DateTimeFormatInfo = New CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
            DateColumn.DataFormatString = "{0:" & dtfi.ShortDatePattern & "}"
        End If

    End Sub

    ''' <summary>
    ''' Trims the grid's filter menu to the listed operators before the grid is used.
    ''' </summary>
    Private Sub RadGrid1_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadGrid1.Init
        Dim menu As GridFilterMenu = RadGrid1.FilterMenu
        Dim i As Integer = 0

        ' The index advances only when an item is kept, because RemoveAt shifts later items down.
        ' For example, with [NoFilter, Between, Contains]: i=0 keeps NoFilter, i=1 removes
        ' Between, and Contains is then checked at i=1.
        While i < menu.Items.Count
            If menu.Items(i).Text = "NoFilter" Or _
                menu.Items(i).Text = "Contains" Or _
                menu.Items(i).Text = "DoesNotContain" Or _
                menu.Items(i).Text = "StartsWith" Or _
                menu.Items(i).Text = "EndsWith" Or _
                menu.Items(i).Text = "EqualTo" Or _
                menu.Items(i).Text = "NotEqualTo" Or _
                menu.Items(i).Text = "GreaterThan" Or _
                menu.Items(i).Text = "LessThan" Or _
                menu.Items(i).Text = "GreaterThanOrEqualTo" Or _
                menu.Items(i).Text = "LessThanOrEqualTo" Then

                i = i + 1
            Else
                menu.Items.RemoveAt(i)
            End If
        End While
    End Sub

    ''' <summary>
    ''' A client-side AJAX request resets the layout by clearing sorting and grouping, then reloads
    ''' the rows.
    ''' </summary>
    Protected Sub RadAjaxManager1_AjaxRequest(ByVal sender As Object, ByVal e As Telerik.Web.UI.AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        RadGrid1.MasterTableView.SortExpressions.Clear()
        RadGrid1.MasterTableView.GroupByExpressions.Clear()
        RadGrid1.Rebind()
    End Sub

    Protected Sub ReturnPasswordsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnPasswordsButton.Click
        ' Sends the user back to the list's password view with the same PasswordListID.
        Response.Redirect("/passwords/shared/viewpasswords.aspx?passwordlistid=" & Request.QueryString("PasswordListID"))
    End Sub

    ''' <summary>
    ''' The hidden field is filled client-side with an ID and a second value, separated by the same
    ''' character the row menu uses. Only the ID is used for the lookup.
    ''' </summary>
    Sub OpenDocument() Handles OpenDocumentButton.ServerClick

        Dim OriginalValue As String
        Dim SplitValue As String()
        Dim varDocumentID As String
        Dim varDocumentContent As String
        Dim DT_OpenDocument As New DataTable
        Dim currentRow As DataRow

        OriginalValue = hiddenDocumentProperties.Value.ToString
        SplitValue = OriginalValue.Split(CType("¿", Char))
        varDocumentID = SplitValue(0)
        varDocumentContent = SplitValue(1)

        DT_OpenDocument = QueryPasswordListDocument(varDocumentID)
        ' No matching row leads to the record-not-found page instead of a download.
        If DT_OpenDocument.Rows.Count = 0 Then
            'No document can be found
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=OpenDocument")
        Else
            For Each currentRow In DT_OpenDocument.Rows

                'Document(s) can be found, so therefore add the auditing entries for each of them
                AddAuditing("Document Viewed", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the document '" & currentRow("DocumentName") & "' for the Password List '" & Session("PasswordList") & "'.", CInt(Request.QueryString("PasswordListID")), 0)

                'Open the file
                Response.Clear()
                Response.Buffer = True
                ' "attachment" makes the browser download the file under its stored name rather
                ' than show it inline.
                Response.AddHeader("Content-Disposition", "attachment; filename=""" + currentRow("DocumentName") + """")
                ' The DocumentContent column must hold a byte array, or this cast throws.
                Response.BinaryWrite(CType(currentRow("DocumentContent"), Byte()))
                ' Response.End stops processing of the request here, so no later code in this
                ' method runs after the file is sent.
                Response.End()
                Response.Flush()
            Next
        End If

        DT_OpenDocument.Dispose()

    End Sub

    ''' <summary>
    ''' Takes the list ID from the query string and the list name from session, both of which the
    ''' delete routine uses for its audit entry.
    ''' </summary>
    Sub DeleteDocument(ByVal DocumentID As Integer, ByVal DocumentName As String)

        'Delete the document
        'The Sub will also add the required audit entires
        DeletePasswordListDocument(DocumentID, CInt(Request.QueryString("PasswordListID")), CStr(Session("PasswordList")), DocumentName)

    End Sub

End Class
