' Lists audit log records flagged as tampered in a Telerik RadGrid and lets the user mark them as
' ignored, but only users who pass the security-admin check for "Auditing" or the emergency access
' account. Page_Load gates every request, and NeedDataSource loads the records from cs_lib and
' sets the date column's format from the session culture. The ignore actions update records
' through cs_lib and then call Rebind, which raises NeedDataSource again to reload the grid. The
' filter-state methods and DataBound share one session key: a saved filter expression is written
' back into the filter text boxes once, then cleared.
Imports Microsoft.VisualBasic
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Globalization
Imports System.Web.Profile

Partial Class admin_auditing_tamperdetection
    Inherits Page
    Implements System.Web.SessionState.IRequiresSessionState


    ''' <summary>
    ''' Typed view of the request's profile; CType throws if the profile is not a DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As DefaultProfile
        Get
            Return CType(Context.Profile, DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Session and permission checks run on every request, postbacks included.

        ' Do session Check first
        cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

        ' Check permissions for specific page
        If Not cs_lib.QueryIfSecurityAdmin(CStr(HttpContext.Current.Session("UserID")), "Auditing") = True And HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess" Then
            ' A one-argument Response.Redirect ends the response, so no later page events run for
            ' users who fail the check.
            Response.Redirect("/error/nonsecurityadmin.aspx")
        End If

    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Try

            Dim sqlWhere As String = ""
            Dim SearchText As String = ""
            Dim SearchTerms As String = ""
            Dim SearchField As String = ""

            ' NeedDataSource fires on first bind and after every Rebind, so the ignore actions
            ' show their effect through this fetch.
            RadGrid1.DataSource = cs_lib.QueryAuditLogTamperRecords("")


            ' Set the audit date format depending on the users language chosen
            Dim columnDate As GridBoundColumn = CType(RadGrid1.Columns.FindByUniqueName("AuditDate"), GridBoundColumn)
            Dim strDateFormat As DateTimeFormatInfo
            ' The user's own culture wins; the general session culture is used only when it is
            ' empty. A culture with short date "dd/MM/yyyy" and long time "HH:mm:ss" gives
            ' "{0:dd/MM/yyyy HH:mm:ss}".
            If Session("UserCultureInfo").ToString <> "" Then
                strDateFormat = New CultureInfo(Session("UserCultureInfo").ToString(), False).DateTimeFormat
                columnDate.DataFormatString = "{0:" + strDateFormat.ShortDatePattern + " " + strDateFormat.LongTimePattern + "}"
            Else
                strDateFormat = New CultureInfo(Session("CultureInfo").ToString(), False).DateTimeFormat
                columnDate.DataFormatString = "{0:" + strDateFormat.ShortDatePattern + " " + strDateFormat.LongTimePattern + "}"
            End If

        Catch ex As Exception
            ' Any failure while fetching or formatting, including a missing session culture, sends
            ' the user to the error page with the message and stack trace URL-encoded in the query
            ' string.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" + HttpContext.Current.Server.UrlEncode(ex.Message) + "&stacktrace=" + HttpContext.Current.Server.UrlEncode(ex.ToString))

        End Try
    End Sub

    Private Sub RadGrid1_Init(ByVal sender As Object, ByVal e As EventArgs) Handles RadGrid1.Init
        Dim filterMenu As GridFilterMenu = RadGrid1.FilterMenu
        Dim i As Integer = 0
        ' The index advances only when an item is kept, because RemoveAt shifts the next item into
        ' position i. Only the eleven named filter options survive.
        While i < filterMenu.Items.Count
            If filterMenu.Items(i).Text = "NoFilter" Or filterMenu.Items(i).Text = "Contains" Or filterMenu.Items(i).Text = "DoesNotContain" Or filterMenu.Items(i).Text = "StartsWith" Or filterMenu.Items(i).Text = "EndsWith" Or filterMenu.Items(i).Text = "EqualTo" Or filterMenu.Items(i).Text = "NotEqualTo" Or filterMenu.Items(i).Text = "GreaterThan" Or filterMenu.Items(i).Text = "LessThan" Or filterMenu.Items(i).Text = "GreaterThanOrEqualTo" Or filterMenu.Items(i).Text = "LessThanOrEqualTo" Then
                i = i + 1
            Else
                filterMenu.Items.RemoveAt(i)
            End If
        End While
    End Sub

    Protected Sub RadGrid1_DataBound(ByVal sender As Object, ByVal e As EventArgs) Handles RadGrid1.DataBound
        ' As per https://www.telerik.com/support/codelibrary/controls/repopulate-custom-filtering-box

        If Session("GridFilter_AuditLogTampering") <> "" Then
            ' Runs only while a saved filter expression is waiting in the session.
            PopulateFilterBoxes()
        End If

    End Sub

    Private Sub SaveGridFilterState()

        ' Stores the grid's whole filter expression under the key that DataBound and
        ' PopulateFilterBoxes read.
        Session("GridFilter_AuditLogTampering") = RadGrid1.MasterTableView.FilterExpression

    End Sub

    Private Sub LoadGridFilterState()

        If Session("GridFilter_AuditLogTampering") <> "" Then
            RadGrid1.MasterTableView.FilterExpression = CStr(Session("GridFilter_AuditLogTampering"))
        End If

    End Sub

    Private Sub PopulateFilterBoxes()

        Dim filterItem As GridFilteringItem
        Dim s As String()

        ' Takes the first filtering row, which assumes the grid shows a filter row.
        filterItem = TryCast(RadGrid1.MasterTableView.GetItems(GridItemType.FilteringItem)(0), GridFilteringItem)

        ' Splits a compound expression such as "([UserName] LIKE '%smith%') AND ([Type] LIKE
        ' '%x%')" into one part per column filter.
        s = CStr(Session("GridFilter_AuditLogTampering")).Split(New String() {" AND "}, StringSplitOptions.RemoveEmptyEntries)

        For Each filter As String In s

            ' For "([UserName] LIKE '%smith%')", group 1 is "UserName" and group 2 is "smith".
            Dim filterElements As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(filter, "\[(.+)\] .* \'\%(.+)\%'")

            'variable to hold the FilterExpression column name
            Dim DataField As String = filterElements.Groups(1).Value
            'variable to hold the FilterExpression value
            Dim filterText As String = filterElements.Groups(2).Value

            'we need to get the column by field (Its possible to use several columns with same DataFiled)
            Dim t As GridTemplateColumn = Nothing

            ' Get the uniquename of the column we need to set
            For Each col As GridColumn In RadGrid1.Columns

                If TypeOf col Is GridTemplateColumn Then

                    Dim tcol As GridTemplateColumn = CType(col, GridTemplateColumn)

                    If DataField.Equals(tcol.DataField) Then
                        t = tcol
                        Exit For
                    End If

                End If

            Next

            ' Filters on fields with no template column are skipped.
            If t Is Nothing Then Continue For

            ' Apply to the column value found
            Dim DataCell As TableCell = filterItem(t.UniqueName)
            ' Assumes the filter cell's first control is a TextBox; CType throws otherwise.
            Dim textBox As TextBox = CType(DataCell.Controls(0), TextBox)
            textBox.Text = filterText

        Next

        ' Clearing the key stops later DataBound events from overwriting the text boxes again.
        Session("GridFilter_AuditLogTampering") = ""

    End Sub

    Public Sub IgnoreAuditTampering()

        Dim TheArguments() As String
        Dim AuditDate As String
        Dim AuditUserName As String

        ' The hidden field holds the date and the user name separated by "¿". A value with no
        ' separator makes the second index fail.
        TheArguments = hiddenValues.Value.ToString.Split("¿"c)
        AuditDate = TheArguments(0)
        AuditUserName = TheArguments(1)

        cs_lib.IgnoreAuditTeamperRecord(AuditDate, AuditUserName)

        ' The easiest way to do this is use rebind, its AJAX and quicky this way
        RadGrid1.Rebind()

    End Sub

    Protected Sub IgnoreAllDeletesButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles IgnoreAllDeletesButton.Click

        ' Passes an empty date with "1" as the second argument.
        cs_lib.IgnoreAuditTeamperRecord("", "1")
        RadGrid1.Rebind()

    End Sub

    Protected Sub IgnoreAllModifiedButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles IgnoreAllModifiedButton.Click

        ' Passes an empty date with "0" as the second argument, then rebinds to reload the list.
        cs_lib.IgnoreAuditTeamperRecord("", "0")
        RadGrid1.Rebind()

    End Sub

End Class
