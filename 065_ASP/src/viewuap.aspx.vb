' Handles the page that shows user acceptance policies and records the user's response. On first
' load it lists the security groups' policies in a combo box and shows the first one, falls back
' to the system-wide policy when there are none, and hides the selector when there is one or none.
' The session's policy alert option decides whether Accept and Cancel or only Continue are shown.
' Changing the selection posts back and loads that group's policy text. Each button sets the
' session's PolicyReadForActiveSession flag and queues a client-side function call.
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI

Partial Class viewuap
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs only on the first request; on postbacks the combo items and button visibility come
        ' back from view state.
        If Not Page.IsPostBack Then
            PupulateMultipleUAPs()
            ' Any value other than "Mandatory", including a missing one, shows Accept and Cancel
            ' instead of Continue.
            If Session("PolicyAlertOption") = "Mandatory" Then
                AcceptButton.Visible = False
                CancelButton.Visible = False
                ContinueButton.Visible = True
            Else
                AcceptButton.Visible = True
                CancelButton.Visible = True
                ContinueButton.Visible = False
            End If
        End If

    End Sub

    Protected Sub PupulateMultipleUAPs()
        Dim NewSecurityGroupName As String = ""
        Dim UAPName As String = ""
        Dim WhereClause As String = ""
        Dim SecurityGroupUAPsResultTable As New DataTable
        Dim rowindex As Integer = 0
        Dim myComboItem As RadComboBoxItem
        Dim rowx As DataRow

        Try
            ' An empty group ID is passed here, while QueryUAP passes the selected combo value.
            SecurityGroupUAPsResultTable = cs_lib.QuerySecurityGroupUAPs("")
            For Each rowx In SecurityGroupUAPsResultTable.Rows
                myComboItem = New RadComboBoxItem
                myComboItem.Text = rowx("UAPDescription")
                myComboItem.Value = rowx("SecurityGroupID")
                MultipleUAPs.Items.Add(myComboItem)
                ' Only the first row's policy text is displayed, matching the combo's default
                ' selection of the first item.
                If rowindex = 0 Then
                    UserAcceptancePolicy.Text = rowx("UserAcceptancePolicy").ToString
                End If
                rowindex = rowindex + 1
            Next
            ' rowindex ends as the row count: with 0 rows the system-wide policy is shown, with 1
            ' the selector is hidden, and with 3 there are three items and the selector stays
            ' visible.
            If rowindex = 0 Then
                QuerySystemWideUAP()
                MultipleUAPsDIV.Visible = False
            ElseIf rowindex = 1 Then
                MultipleUAPsDIV.Visible = False
            End If
        Catch ex As Exception
            ' endResponse is False, so the redirect is queued and the rest of the page lifecycle
            ' still runs.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        Finally
            ' If the query throws, the variable still holds the empty table created at its
            ' declaration, so Dispose still has an object to work on.
            SecurityGroupUAPsResultTable.Dispose()
        End Try
    End Sub

    Protected Sub QueryUAP(ByVal SecurityGroupID As String)
        Dim NewSecurityGroupName As String = ""
        Dim UAPName As String = ""
        Dim WhereClause As String = ""
        Dim SecurityGroupUAPsResultTable As New DataTable
        Dim rowindex As Integer = 0
        Dim rowx As DataRow

        Try
            SecurityGroupUAPsResultTable = cs_lib.QuerySecurityGroupUAPs(SecurityGroupID)
            For Each rowx In SecurityGroupUAPsResultTable.Rows
                ' Each row overwrites the label, so the last row's text is kept, and no rows leave
                ' the previous text in place.
                UserAcceptancePolicy.Text = rowx("UserAcceptancePolicy").ToString
            Next
        Catch ex As Exception
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        Finally
            SecurityGroupUAPsResultTable.Dispose()
        End Try
    End Sub

#Region " Query User Acceptance Policy "
    ''' <summary>
    ''' There is no Try here; exceptions from this method are caught by the caller's Catch in
    ''' PupulateMultipleUAPs.
    ''' </summary>
    Sub QuerySystemWideUAP()
        Dim WhereClause As String = ""
        Dim SystemWideUAPResultTable As New DataTable
        SystemWideUAPResultTable = cs_lib.QueryUserAcceptancePolicy
        If SystemWideUAPResultTable.Rows.Count = 0 Then
            ' The redirect does not end the response, so the label keeps its earlier text for the
            ' rest of this request.
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each row As DataRow In SystemWideUAPResultTable.Rows
                UserAcceptancePolicy.Text = row("UserAcceptancePolicy").ToString
            Next
        End If
        SystemWideUAPResultTable.Dispose()
    End Sub
#End Region

    Protected Sub AcceptButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AcceptButton.Click
        ' The acceptance is recorded only when PassiveNode is not true, but the session flag below
        ' is set either way.
        If Session("PassiveNode") = False Then
            cs_lib.UAPAccepted()
        End If
        Session("PolicyReadForActiveSession") = "True"
        ' Registered as a startup script, so Accept_Clicked runs in the browser once this
        ' postback's response loads.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "AcceptPolicy", "Accept_Clicked();", True)
    End Sub

    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click
        ' The session flag is stored as the string "False", the same form as "True" in the other
        ' handlers.
        Session("PolicyReadForActiveSession") = "False"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "RejectPolicy", "Cancel_Clicked();", True)
    End Sub

    Protected Sub ContinueButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ContinueButton.Click
        ' Sets the same flag as Accept but calls no cs_lib method, so nothing else is recorded for
        ' a mandatory policy.
        Session("PolicyReadForActiveSession") = "True"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "AcceptPolicy", "Continue_Clicked();", True)
    End Sub

    Protected Sub MultipleUAPs_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles MultipleUAPs.SelectedIndexChanged
        ' SelectedValue is the SecurityGroupID stored in the item by PupulateMultipleUAPs.
        QueryUAP(MultipleUAPs.SelectedValue)
    End Sub
End Class
