Imports System.Data
Imports Telerik.Web.UI
Imports Microsoft.VisualBasic
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Globalization

Partial Public Class passwords_Shared_edittbapassword
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' On the first request only, this checks the session, sets the list options, fills the expiry
    ''' pickers from the query string, applies a culture to the pickers and checks the referring
    ''' page. Postbacks from the radio list and the save button skip all of this and rely on the
    ''' controls keeping their state.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            SetPasswordListOptions()

            If Request.QueryString("AccessExpiresAt") <> "" Then
                ' The same query-string value goes into both pickers; the date picker uses its
                ' date part and the time picker its time part.
                TBA_Expires_At_Date.SelectedDate = CType(Request.QueryString("AccessExpiresAt"), Date)
                TBA_Expires_At_Time.SelectedDate = CType(Request.QueryString("AccessExpiresAt"), Date)
            End If

            Dim culture As CultureInfo
            ' The user's own culture setting wins; the session-wide CultureInfo is used only when
            ' the user setting is an empty string.
            If Not Session("UserCultureInfo").ToString() = "" Then
                culture = New CultureInfo(Session("UserCultureInfo").ToString())
                TBA_Expires_At_Date.Culture = culture
                TBA_Expires_At_Time.Culture = culture
            Else
                culture = New CultureInfo(Session("CultureInfo").ToString())
                TBA_Expires_At_Date.Culture = culture
                TBA_Expires_At_Time.Culture = culture
            End If

            Dim ReferringPages(0) As String
            ReferringPages(0) = ""
            ValidateReferringPage(ReferringPages)
        End If
    End Sub ' Page_Load

    ''' <summary>
    ''' Loads the password list named by PasswordListID and locks the first time-based option when
    ''' the list demands time-based access.
    ''' </summary>
    Public Sub SetPasswordListOptions()
        Dim PasswordListsDatatable As New DataTable
        Dim PasswordListsRow As DataRow
        Dim FunctionArguments(0) As String
        FunctionArguments(0) = Request.QueryString("PasswordListID")
        PasswordListsDatatable = QueryPasswordLists(FunctionArguments)
        ' With no matching list, Response.Redirect ends the request here, so the checkbox below is
        ' never set.
        If PasswordListsDatatable.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx")
        Else
            For Each PasswordListsRow In PasswordListsDatatable.Rows
                ' If any returned row requires time-based access, the first radio item is disabled
                ' so it cannot be chosen.
                If PasswordListsRow("TimeBasedAccessRequired") = True Then
                    TimeBasedRadioList.Items(0).Enabled = False
                End If
            Next
        End If

        TBA_AccessExpiresOnPasswordChange.Checked = Request.QueryString("AccessExpiresOnPasswordChange")

        PasswordListsDatatable.Dispose()
    End Sub ' SetPasswordListOptions

    ''' <summary>
    ''' Enables only the inputs for the chosen mode and resets the others. Relative counts are reset
    ''' to "0" and the pickers are cleared, so an abandoned mode leaves no stale values behind.
    ''' </summary>
    Protected Sub TimeBasedRadioList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeBasedRadioList.SelectedIndexChanged
        Dim Value As String = TimeBasedRadioList.SelectedValue
        Select Case Value
            Case "Expires_Never"
                TBA_Expires_In_Days.Enabled = False
                TBA_Expires_In_Hours.Enabled = False
                TBA_Expires_In_Minutes.Enabled = False
                TBA_Expires_At_Date.Enabled = False
                TBA_Expires_At_Time.Enabled = False
                TBA_Expires_In_Days.Text = 0
                TBA_Expires_In_Hours.Text = 0
                TBA_Expires_In_Minutes.Text = 0
                TBA_Expires_At_Date.Clear()
                TBA_Expires_At_Time.Clear()
            ' The day, hour and minute counts are kept as typed, so switching back to this mode
            ' restores them.
            Case "Expires_In"
                TBA_Expires_In_Days.Enabled = True
                TBA_Expires_In_Hours.Enabled = True
                TBA_Expires_In_Minutes.Enabled = True
                TBA_Expires_At_Date.Enabled = False
                TBA_Expires_At_Time.Enabled = False
                TBA_Expires_At_Date.Clear()
                TBA_Expires_At_Time.Clear()
            ' The pickers keep any value they already hold, such as one loaded from
            ' AccessExpiresAt on the first request.
            Case "Expires_At"
                TBA_Expires_In_Days.Enabled = False
                TBA_Expires_In_Hours.Enabled = False
                TBA_Expires_In_Minutes.Enabled = False
                TBA_Expires_At_Date.Enabled = True
                TBA_Expires_At_Time.Enabled = True
                TBA_Expires_In_Days.Text = 0
                TBA_Expires_In_Hours.Text = 0
                TBA_Expires_In_Minutes.Text = 0
        End Select

    End Sub ' TimeBasedRadioList_SelectedIndexChanged

    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim TimeBasedAccessRadioListValue As String = TimeBasedRadioList.SelectedValue
        Dim AccessExpiresAt As String = ""
        Dim DeltaPermissionsDatatable As New DataTable

        ' The ACL rows are read before the change is written, then passed to the report after it,
        ' so the report receives the state from before the save.
        If Session("Delta Permissions Report") = True Then
            Dim DeltaPermissionsFunctionArgs(0) As String
            DeltaPermissionsFunctionArgs(0) = Request.QueryString("PasswordID")
            DeltaPermissionsDatatable = QueryPasswordsACL(DeltaPermissionsFunctionArgs)
        End If

        ' Any other selection, such as Expires_Never, leaves AccessExpiresAt as an empty string.
        Select Case TimeBasedAccessRadioListValue
            Case "Expires_In"
                ' Days, then hours, then minutes are added to the current time. For example, 1
                ' day, 2 hours and 30 minutes entered at 10:00 give 12:30 on the next day. "n" is
                ' the DateAdd code for minutes.
                AccessExpiresAt = DateAdd("d", CInt(TBA_Expires_In_Days.Text), Now)
                AccessExpiresAt = DateAdd("h", CInt(TBA_Expires_In_Hours.Text), AccessExpiresAt)
                AccessExpiresAt = DateAdd("n", CInt(TBA_Expires_In_Minutes.Text), AccessExpiresAt)
            Case "Expires_At"
                ' Builds the text "<date> <hour>:<minute>:00" and parses it back into a Date. A
                ' time of 9:05 contributes " 9:5:00", because Hour and Minute return plain
                ' integers without zero padding.
                Dim AccessExpiresAtArray(5) As String
                AccessExpiresAtArray(0) = TBA_Expires_At_Date.SelectedDate
                AccessExpiresAtArray(1) = " "
                AccessExpiresAtArray(2) = Hour(TBA_Expires_At_Time.SelectedDate.GetValueOrDefault())
                AccessExpiresAtArray(3) = ":"
                AccessExpiresAtArray(4) = Minute(TBA_Expires_At_Time.SelectedDate.GetValueOrDefault())
                AccessExpiresAtArray(5) = ":00"

                AccessExpiresAt = CType(String.Concat(AccessExpiresAtArray), Date)
        End Select

        ' The three member types differ only in the type text passed and where the member ID comes
        ' from. User accounts use UserID, and both group kinds use SecurityGroupID. An unmatched
        ' type saves nothing, but the window still closes.
        Dim MemberType As String = Request.QueryString("MemberType")
        Select Case MemberType
            Case "User Account"
                ModifyTimeBasedAccessPassword(Request.QueryString("PasswordACLID"), "User Account", Request.QueryString("UserID"), Request.QueryString("PasswordListID"), Session("Title"), Session("PasswordList"), Request.QueryString("SecurityGroupName"), AccessExpiresAt, TBA_AccessExpiresOnPasswordChange.Checked, Request.QueryString("PasswordID"))
            Case "Active Directory Security Group"
                ModifyTimeBasedAccessPassword(Request.QueryString("PasswordACLID"), "Active Directory Security Group", Request.QueryString("SecurityGroupID"), Request.QueryString("PasswordListID"), Session("Title"), Session("PasswordList"), Request.QueryString("SecurityGroupName"), AccessExpiresAt, TBA_AccessExpiresOnPasswordChange.Checked, Request.QueryString("PasswordID"))
            Case "Local Security Group"
                ModifyTimeBasedAccessPassword(Request.QueryString("PasswordACLID"), "Local Security Group", Request.QueryString("SecurityGroupID"), Request.QueryString("PasswordListID"), Session("Title"), Session("PasswordList"), Request.QueryString("SecurityGroupName"), AccessExpiresAt, TBA_AccessExpiresOnPasswordChange.Checked, Request.QueryString("PasswordID"))
        End Select

        If Session("Delta Permissions Report") = True Then
            GenerateDeltaPermissionsReport(Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"), Session("PasswordList"), Session("Title"), DeltaPermissionsDatatable, True)
        End If

        DeltaPermissionsDatatable = Nothing

        ' The script runs when the response loads in the browser, so the client page must define
        ' CloseAndRebind.
        Dim javaScript As String = "CloseAndRebind();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", javaScript.ToString, True)
    End Sub
End Class
