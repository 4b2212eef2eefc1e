' Server-side handler for the Postpone button. It clears a session flag and then runs a browser
' function once the response loads.
Imports System.Web.SessionState
Imports System.Web.UI
#Region "Protected Sub PostponeButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PostponeButton.Click"

Partial Class passwords_shared_notifypendingaccessrequests
    Inherits System.Web.UI.Page
    Implements IRequiresSessionState

Protected Sub PostponeButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PostponeButton.Click


        ' False records that the access requests were postponed.
        Session("ViewAccessRequests") = False
        
        Dim script As String = "Cancel_Clicked();"
        
        ' Registers the Cancel_Clicked call under the key CloseWindow; True makes the framework
        ' wrap it in script tags.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", script.ToString(), True)


    End Sub
End Class
#End Region
