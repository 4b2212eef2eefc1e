Imports Telerik.Web.UI
Imports System.Web.UI

Partial Public Class sessionstatus
    Inherits Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            With Me
                'Note: this can be called by a lot of pages that do NOT set a "DIALOGLOGOFILENAME"
                ' If the session variable is not set, then annoying JS errors will occur!
                If Session("DialogLogoFileName") IsNot Nothing Then
                    .DialogLogoFileName.Text = Session("DialogLogoFileName").ToString
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' This tick only reads LastActiveSessionTime and never updates it, so polling does not keep
    ''' the session alive.
    ''' </summary>
    Protected Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        With Me
            Dim n As Integer
            Dim j As Integer
            If Not Session("LastActiveSessionTime") Is Nothing Then
                Dim diffTime As TimeSpan
                diffTime = DateTime.Now.Subtract(Session("LastActiveSessionTime"))
                ' Timeout is in minutes, so 20 gives 1200 seconds; CInt rounds, so 1199.6 elapsed
                ' seconds already counts as expired.
                If CInt(diffTime.TotalSeconds) >= Session.Timeout * 60 Then
                    'Session has ended
                    OpenSessionEndedWindow()
                    Exit Sub
                End If
            Else
                ' A missing timestamp is treated as an expired session.
                OpenSessionEndedWindow()
                Exit Sub
            End If

            If Session("PassiveNode") = False Then
                '
                'get email queue status
                '
                If Session("UserIsAdministrator") = True Then
                    ' This runs only on a tick that has not reported the session ended.
                    n = cs_lib.QueryQueuedEmails()
                    '
                    ' count of active sessions
                    '
                    j = .CountActiveUsers()
                    'to call the function in the parent page which would be a child of the calling page, and execute the function, call this in your page:
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "AnyTitle", "parent.updateEmailUserAccount('" & n & "', '" & j & "');", True)
                End If
            End If
        End With
    End Sub

    Public Sub OpenSessionEndedWindow()
        With Me
            'avoids page lifecyle errors
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "javascriptFunction", "SessionEnded('');", True)

            'whether or not the session has expired, disable the timer
            .Timer1.Enabled = False
        End With
    End Sub

    Public Function CountActiveUsers() As Integer

        Dim ActiveUsers As Collections.Generic.List(Of String)
        Dim uname As Object
        Dim iCount As Integer = 0

        ' get the active users list, and loop through the names to get a total count:
        ActiveUsers = Application("ActiveUsers")
        ' Application("ActiveUsers") must be set before an administrator's first tick, because a
        ' Nothing list makes this loop throw.
        For Each uname In ActiveUsers
            iCount += 1
        Next
        ' return the count:
        Return iCount
    End Function

End Class
