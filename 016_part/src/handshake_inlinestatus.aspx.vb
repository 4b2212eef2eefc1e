Imports System.Drawing

Partial Class passwords_handshake_inlinestatus
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs only on the first request for the page, which marks the viewer online. Later AJAX
    ''' postbacks go to Timer1_Tick, which redraws the same status from the shared Application state
    ''' but never marks anyone online.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            ' Called before Session("UserID") is read below, with the current page's path as its
            ' only argument.
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            QueryHandshakeRequest()

            ' Approver names come from Application state, which every session shares. Each key is
            ' the request ID from the query string followed by a suffix, so request ID 42 reads
            ' the key "42HR_Approver1Name".
            Approver1Name.Text = Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Name")
            Approver2Name.Text = Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Name")

            ' The stored approver user ID is matched against the request ID joined with this
            ' session's user ID, so request 42 and user 7 compare as "427". On a match, every
            ' viewer of this request sees that approver as online, and nothing on this page clears
            ' the flag.
            If (Request.QueryString.Item("HandshakeRequestID") & Session("UserID")) = Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1UserID") Then
                Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Online") = True
            End If
            If (Request.QueryString.Item("HandshakeRequestID") & Session("UserID")) = Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2UserID") Then
                Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Online") = True
            End If

            ' An approver who has never opened the page has no key yet, so the lookup yields
            ' Nothing. Nothing compares unequal to True, so that approver shows as offline.
            If Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Online") = True Then
                Approver1Status.Text = "Online, pending approval"
                Approver1Status.ForeColor = Color.Blue
            Else
                Approver1Status.Text = "Offline, pending session starting"
                Approver1Status.ForeColor = Color.Red
            End If

            If Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Online") = True Then
                Approver2Status.Text = "Online, pending approval"
                Approver2Status.ForeColor = Color.Blue
            Else
                Approver2Status.Text = "Offline, pending session starting"
                Approver2Status.ForeColor = Color.Red
            End If

            ' The start button is enabled only once both online flags are set. And evaluates both
            ' lookups, which has no side effects here.
            If (Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Online") = True) And (Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Online") = True) Then
                InstructionsLabel.Text = "Approver 1, please start the Timer"
                InstructionsLabel.ForeColor = Color.Blue
                ' The script call is queued on RadAjaxManager1 and runs in the browser when this
                ' response is processed.
                RadAjaxManager1.ResponseScripts.Add("enableStartTimerButton();")
            Else
                InstructionsLabel.Text = "Please wait for both Approvers to be online."
                InstructionsLabel.ForeColor = Color.Red
            End If

        End If
    End Sub

    ''' <summary>
    ''' Loads the handshake request by the query-string ID and copies its columns into visible
    ''' labels and hidden fields. With several rows, the last row's values remain; with no rows, the
    ''' controls keep their previous text. Timer1_Tick calls this again just before approving or
    ''' declining, so the hidden fields it passes on are freshly read.
    ''' </summary>
    Protected Sub QueryHandshakeRequest()

        Dim StartUpSQLString As String = ""
        Dim dt = New DataTable
        Dim CurrentRow As DataRow

        Dim OneTimeAccess As Boolean = False
        Dim PermissionString As String = ""

        Try
            Dim SQLParameter(0) As String
            SQLParameter(0) = Request.QueryString.Item("HandshakeRequestID")

            dt = cs_lib.QueryHandshakeRequest(SQLParameter)

            'Populate display with the information about the Password/PasswordList access requested
            For Each CurrentRow In dt.Rows
                ' DBNull and an empty value both become "" through ToString. An empty PasswordID
                ' means the request covers the whole list, so "NA" is shown in place of a title.
                If CurrentRow.Item("PasswordID").ToString <> "" Then
                    RequestingAccessTo.Text = "Individual Password"
                    Title.Text = CurrentRow.Item("Title")
                    PasswordList.Text = CurrentRow.Item("PasswordList")
                Else
                    RequestingAccessTo.Text = "Entire Password List"
                    Title.Text = "NA"
                    PasswordList.Text = CurrentRow.Item("PasswordList")
                End If

                ' A permission code other than V, M or A matches no case. PermissionString then
                ' keeps its "" default, so the label is blanked rather than showing the raw code.
                Select Case CurrentRow.Item("Permission")
                    Case "V"
                        PermissionString = "View Access"
                    Case "M"
                        PermissionString = "Modify Access"
                    Case "A"
                        PermissionString = "List Administrator Access"
                End Select
                Permission.Text = PermissionString

                ' This uses the same empty-string test as PasswordID. A non-empty SecurityGroupID
                ' shows the group name; otherwise the user is shown as "UserName (UserID)", for
                ' example "name (7)".
                If CurrentRow.Item("SecurityGroupID").ToString <> "" Then
                    UserOrSecurityGroupLabel.Text = "Security Group"
                    UserOrSecurityGroup.Text = CurrentRow.Item("SecurityGroupName")
                Else
                    UserOrSecurityGroupLabel.Text = "User"
                    UserOrSecurityGroup.Text = CurrentRow.Item("UserName") & " (" & CurrentRow.Item("UserID") & ")"
                End If


                ' There are three cases. An expiry time with the change flag set gives the time
                ' followed by " and/or On Next Password Change."; the flag alone gives "On Next
                ' Password Change."; neither gives "No Expiry Set".
                Dim ExpiriesString As String = ""
                If CurrentRow.Item("AccessExpiresAt").ToString <> "" Then
                    ExpiriesString = CurrentRow.Item("AccessExpiresAt").ToString
                    ' The flag's string form, such as "True" or "False", is converted to Boolean
                    ' implicitly by the If.
                    If CurrentRow.Item("AccessExpiresOnPasswordChange").ToString Then
                        ExpiriesString += " and/or On Next Password Change."
                    End If
                Else
                    If CurrentRow.Item("AccessExpiresOnPasswordChange").ToString Then
                        ExpiriesString = "On Next Password Change."
                    Else
                        ExpiriesString = "No Expiry Set"
                    End If
                End If
                ' The hidden fields filled below hold the raw column values, not the display text,
                ' because they are what Timer1_Tick hands to cs_lib.
                AccessExpiresAt.Text = ExpiriesString

                'Populate Hidden fields with the information about the Password/PasswordList access requested
                Hidden_PasswordListID.Text = CurrentRow.Item("PasswordListID").ToString
                Hidden_PasswordList.Text = CurrentRow.Item("PasswordList").ToString
                Hidden_PasswordID.Text = CurrentRow.Item("PasswordID").ToString
                Hidden_Title.Text = CurrentRow.Item("Title").ToString
                Hidden_UserID.Text = CurrentRow.Item("UserID").ToString
                Hidden_UserName.Text = CurrentRow.Item("UserName").ToString
                Hidden_SecurityGroupID.Text = CurrentRow.Item("SecurityGroupID").ToString
                Hidden_SecurityGroupName.Text = CurrentRow.Item("SecurityGroupName").ToString
                Hidden_Permission.Text = CurrentRow.Item("Permission").ToString
                Hidden_AccessExpiresAt.Text = CurrentRow.Item("AccessExpiresAt").ToString
                Hidden_AccessExpiresOnPasswordChange.Text = CurrentRow.Item("AccessExpiresOnPasswordChange").ToString
                Hidden_AccessNotes.Text = CurrentRow.Item("AccessNotes").ToString
                Hidden_OneTimeAccess.Text = CurrentRow.Item("OneTimeAccess").ToString
                Hidden_ResetPasswordOneTimeAccess.Text = CurrentRow.Item("ResetPasswordOneTimeAccess").ToString
            Next

        Catch ex As Exception

            ' Any failure in the query or while filling controls sends the browser to the error
            ' page, with the exception message and stack trace URL-encoded into the query string.
            ' Passing True ends the current response at this point.
            System.Web.HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & System.Web.HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & System.Web.HttpContext.Current.Server.UrlEncode(ex.StackTrace), True)

        Finally
            ' Finally runs both on success and when the redirect ends the response. dt starts as a
            ' new empty table, so it is never Nothing here.
            dt.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fires on each Timer1 tick postback. It redraws the online status, then applies the timer and
    ''' approval states in order. Later blocks overwrite the instruction text and status labels set
    ''' by earlier ones, so the last matching state is what the user sees.
    ''' </summary>
    Protected Sub Timer1_Tick(sender As Object, e As EventArgs)

        If Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Online") = True Then
            Approver1Status.Text = "Online, pending approval"
            Approver1Status.ForeColor = Color.Blue
        Else
            Approver1Status.Text = "Offline, pending session starting"
            Approver1Status.ForeColor = Color.Red
        End If

        If Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Online") = True Then
            Approver2Status.Text = "Online, pending approval"
            Approver2Status.ForeColor = Color.Blue
        Else
            Approver2Status.Text = "Offline, pending session starting"
            Approver2Status.ForeColor = Color.Red
        End If

        If (Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Online") = True) And (Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Online") = True) Then
            InstructionsLabel.Text = "Approver 1, please start the Timer"
            InstructionsLabel.ForeColor = Color.Blue
            RadAjaxManager1.ResponseScripts.Add("enableStartTimerButton();")
        Else
            InstructionsLabel.Text = "Please wait for both Approvers to be online."
            InstructionsLabel.ForeColor = Color.Red
        End If

        ' Unlike the Boolean online flags, HR_TimerStarted is compared with the string "True" and
        ' is not set anywhere on this page. Once it holds "True", the countdown message replaces
        ' the instruction set just above.
        If Application(Request.QueryString.Item("HandshakeRequestID") & "HR_TimerStarted") = "True" Then
            InstructionsLabel.Text = "Countdown started... Please approve or decline."
            InstructionsLabel.ForeColor = Color.Green
            RadAjaxManager1.ResponseScripts.Add("StartTimer();")

            ' The approve and decline buttons are enabled only for an approver whose own response
            ' is still "Pending". Once that approver answers, later ticks stop re-enabling their
            ' buttons.
            If (Request.QueryString.Item("HandshakeRequestID") & Session("UserID")) = Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1UserID") Then
                If Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Approved") = "Pending" Then
                    RadAjaxManager1.ResponseScripts.Add("enableApproveDeclineButtons();")
                End If
            End If
            If (Request.QueryString.Item("HandshakeRequestID") & Session("UserID")) = Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2UserID") Then
                If Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Approved") = "Pending" Then
                    RadAjaxManager1.ResponseScripts.Add("enableApproveDeclineButtons();")
                End If
            End If
        End If

        'Update the display based on each approver's response
        If Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Approved") = "True" Then
            ' A response of "True" or "False" overrides the online status set earlier in this
            ' tick. "Pending" or any other value leaves that status in place.
            Approver1Status.Text = "Approved"
            Approver1Status.ForeColor = Color.Green
        End If

        If Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Approved") = "False" Then
            Approver1Status.Text = "Declined"
            Approver1Status.ForeColor = Color.Red
        End If

        If Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Approved") = "True" Then
            Approver2Status.Text = "Approved"
            Approver2Status.ForeColor = Color.Green
        End If

        If Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Approved") = "False" Then
            Approver2Status.Text = "Declined"
            Approver2Status.ForeColor = Color.Red
        End If


        'If both approve
        If (Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Approved") = "True") And (Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Approved") = "True") Then
            ' Each of the three outcome blocks tests an exact pair of values, so at most one of
            ' them runs per tick. Disabling Timer1 stops further ticks on this page, so its
            ' outcome is not processed again.
            InstructionsLabel.Text = "Both Approvers have approved the request."
            InstructionsLabel.ForeColor = Color.Green
            Timer1.Enabled = False

            'Create the Password/PasswordList Access
            If (Request.QueryString.Item("HandshakeRequestID") & Session("UserID")) = Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1UserID") Then
                ' Only approver 1's page writes to the database, so the access is created once
                ' even though both approvers' pages reach this block. The hidden fields are
                ' reloaded first because ApproveHandshakeRequest takes its values from them.
                QueryHandshakeRequest()
                cs_lib.ApproveHandshakeRequest(Request.QueryString.Item("HandshakeRequestID"), Hidden_PasswordListID.Text, Hidden_PasswordID.Text, Hidden_PasswordList.Text, Hidden_Title.Text, Hidden_UserID.Text, Hidden_UserName.Text, Hidden_SecurityGroupID.Text, Hidden_SecurityGroupName.Text, Hidden_Permission.Text, Hidden_AccessExpiresAt.Text, Hidden_AccessExpiresOnPasswordChange.Text, Hidden_AccessNotes.Text, Hidden_OneTimeAccess.Text, Hidden_ResetPasswordOneTimeAccess.Text)
            End If

            'Display (on both pages) the HTML which will provide the link to the Password/PasswordList for the requester.  Also deletes the Handshake Request 
            RadAjaxManager1.ResponseScripts.Add("HandshakeApproved();")
        End If

        'If both decline
        If (Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Approved") = "False") And (Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Approved") = "False") Then
            ' Both declines end polling the same way as both approvals, by disabling Timer1.
            InstructionsLabel.Text = "Both Approvers have declined the request."
            InstructionsLabel.ForeColor = Color.Red
            Timer1.Enabled = False

            'Delete the Handshake Request
            If (Request.QueryString.Item("HandshakeRequestID") & Session("UserID")) = Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1UserID") Then
                ' As with approval, only approver 1's page calls DeclineHandshakeRequest, after
                ' refreshing the hidden fields whose values it passes.
                QueryHandshakeRequest()
                cs_lib.DeclineHandshakeRequest(Request.QueryString.Item("HandshakeRequestID"), Hidden_PasswordListID.Text, Hidden_PasswordList.Text, Hidden_Title.Text, Hidden_UserID.Text, Hidden_UserName.Text, Hidden_SecurityGroupID.Text, Hidden_SecurityGroupName.Text)
            End If

            'Display (on both pages) the result of the Decline
            RadAjaxManager1.ResponseScripts.Add("HandshakeDeclined();")
        End If

        'Deleted HandshakeRequest if one approver approves and the other declines
        If ((Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Approved") = "True") And (Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Approved") = "False")) Or ((Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1Approved") = "False") And (Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver2Approved") = "True")) Then
            ' Mixed responses, such as approver 1 "True" and approver 2 "False", count as a
            ' decline and take the same database path as two declines, with their own message.
            InstructionsLabel.Text = "Request has been declined by one Approver."
            InstructionsLabel.ForeColor = Color.Red
            Timer1.Enabled = False

            'Delete the Handshake Request
            If (Request.QueryString.Item("HandshakeRequestID") & Session("UserID")) = Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1UserID") Then
                ' Again only approver 1's page performs the decline, so it happens once per
                ' request.
                QueryHandshakeRequest()
                cs_lib.DeclineHandshakeRequest(Request.QueryString.Item("HandshakeRequestID"), Hidden_PasswordListID.Text, Hidden_PasswordList.Text, Hidden_Title.Text, Hidden_UserID.Text, Hidden_UserName.Text, Hidden_SecurityGroupID.Text, Hidden_SecurityGroupName.Text)
            End If

            'Display (on both pages) the result of the Decline
            RadAjaxManager1.ResponseScripts.Add("HandshakeDeclined();")
        End If

    End Sub

End Class
