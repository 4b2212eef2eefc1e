' The status page's buttons, which set the shared state its timer reads: Approver 1 starts the
' count-down, then each approver approves or declines.
Partial Class passwords_handshake_inlinestatus

    Protected Sub StartTimerButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only a session whose UserID, prefixed with the request ID, equals the stored Approver 1
        ' entry can start the count-down; any other click does nothing.
        If (Request.QueryString.Item("HandshakeRequestID") & Session("UserID")) = Application(Request.QueryString.Item("HandshakeRequestID") & "HR_Approver1UserID") Then
            Application(Request.QueryString.Item("HandshakeRequestID") & "HR_TimerStarted") = "True"
        End If
    End Sub

    Protected Sub ApproveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetApproval("True")
    End Sub

    Protected Sub DeclineButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetApproval("False")
    End Sub

    Private Sub SetApproval(ByVal Approved As String)
        Dim ID As String = Request.QueryString.Item("HandshakeRequestID")
        ' Approvals and declines are ignored until Approver 1 has started the timer.
        If Application(ID & "HR_TimerStarted") <> "True" Then Exit Sub
        For Each Approver As String In {"HR_Approver1", "HR_Approver2"}
            ' A user matching either slot sets that slot's flag; Application state is shared by
            ' all sessions, so every key carries the request ID.
            If (ID & Session("UserID")) = Application(ID & Approver & "UserID") Then Application(ID & Approver & "Approved") = Approved
        Next
    End Sub

End Class
