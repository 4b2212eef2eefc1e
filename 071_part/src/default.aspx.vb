' Lists password list templates in a Telerik RadGrid and routes users to add, edit or delete them.
' On the first load the page checks session status, restores saved settings for the
' "PasswordListTemplates" grid, and disables the add and layout controls when the session's
' PassiveNode flag is true. The grid gets its rows from QueryPasswordListTemplates_Admin whenever
' it needs data. Delete and layout changes rebind the grid, so that query runs again. Edit and add
' redirect to other pages, and edit first stores the grid's filter expression in session.
Imports System.Web
Imports System.Web.HttpContext
Imports Telerik.Web.UI
Imports cs_lib

Partial Public Class admin_templates_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Public Sub New()

    End Sub

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Settings load only on the first request, so later postbacks don't overwrite grid changes
        ' the user has made since.
        If Page.IsPostBack = False Then

            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            cs_gridsettings_lib.LoadGridSettings("PasswordListTemplates", Session("ScreenResolution"), RadGrid1)

            If Session("PassiveNode") = True Then

                AddButton.Enabled = False
                ' Returning false from the client click stops the postback even if the rendered
                ' link still responds to clicks.
                AddButton.Attributes("OnClick") = "return false;"
                AddButton.CssClass = "LinkButton_Disabled"
                GridActionsComboBox.Enabled = False

            End If

        End If

    End Sub

    Protected Sub RadMenu1_ItemClick(sender As Object, e As Telerik.Web.UI.RadMenuEventArgs)

        Dim value As String = e.Item.Value.ToString
        ' Item values hold two fields joined by "¿". Both fields go to the delete call, so a value
        ' without the separator fails at index 1.
        Dim passwordlisttemplateids() As String = value.Split("¿")
        Dim buttontext As String = e.Item.Text

        If buttontext = "Delete Template" Then

            cs_lib.DeletePasswordListTemplate(passwordlisttemplateids(0), passwordlisttemplateids(1))
            RadGrid1.Rebind()

        End If

    End Sub

    Protected Sub RadGrid1_ItemCommand(source As Object, e As Telerik.Web.UI.GridCommandEventArgs) Handles RadGrid1.ItemCommand

        If e.CommandName = "EditTemplate" Then

            Dim value As String = e.CommandArgument.ToString
            Dim passwordlisttemplateids() As String = value.Split("¿")
            ' The filter is saved before the redirect because Response.Redirect ends the current
            ' request.
            SaveGridFilterState()
            Response.Redirect("edit.aspx?passwordlisttemplateid=" & passwordlisttemplateids(0))

        End If

    End Sub

    Private Sub SaveGridFilterState()

        Session("GridFilter_Passwords") = RadGrid1.MasterTableView.FilterExpression

    End Sub

    Protected Sub RadGrid1_NeedDataSource(source As Object, e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource

        RadGrid1.DataSource = QueryPasswordListTemplates_Admin("")

    End Sub

    Private Sub RadGrid1_Init(sender As Object, e As System.EventArgs) Handles RadGrid1.Init

        Dim filtermenu As Telerik.Web.UI.GridFilterMenu = RadGrid1.FilterMenu
        Dim i As Integer = 0

        ' The index only advances when an item is kept, because RemoveAt moves the next item into
        ' slot i. For [NoFilter, Between, Contains], Between is removed at index 1, then Contains
        ' is checked at index 1 and kept.
        While i < filtermenu.Items.Count

            If filtermenu.Items(i).Text = "NoFilter" Or _
                filtermenu.Items(i).Text = "Contains" Or _
                filtermenu.Items(i).Text = "DoesNotContain" Or _
                filtermenu.Items(i).Text = "StartsWith" Or _
                filtermenu.Items(i).Text = "EndsWith" Or _
                filtermenu.Items(i).Text = "EqualTo" Or _
                filtermenu.Items(i).Text = "NotEqualTo" Or _
                filtermenu.Items(i).Text = "GreaterThan" Or _
                filtermenu.Items(i).Text = "LessThan" Or _
                filtermenu.Items(i).Text = "GreaterThanOrEqualTo" Or _
                filtermenu.Items(i).Text = "LessThanOrEqualTo" Then

                i = i + 1

            Else

                filtermenu.Items.RemoveAt(i)

            End If

        End While

    End Sub

    Protected Sub GridActionsComboBox_SelectedIndexChanged(sender As Object, e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged

        Dim gridpagesize As String = GridActionsComboBox.SelectedValue

        If gridpagesize = "0" Then

            RadGrid1.AllowPaging = False

        ElseIf gridpagesize = "Save" Then

            ' "Save" keeps the current page size and only records it.
            gridpagesize = RadGrid1.PageSize

        Else

            RadGrid1.AllowPaging = True
            RadGrid1.PageSize = gridpagesize

        End If

        cs_gridsettings_lib.SaveGridSettings("PasswordListTemplates", Session("ScreenResolution"), RadGrid1, gridpagesize)

        ' Going back to page 0 keeps the page index valid after the page size changes.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()

        ' Resetting to the prompt entry lets the same action trigger SelectedIndexChanged again
        ' next time.
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

    End Sub

    Protected Sub AddButton_Click(sender As Object, e As System.EventArgs) Handles AddButton.Click

        Response.Redirect("add.aspx")

    End Sub

End Class
