' Code-behind for a page that makes a user re-enter their credentials before reaching either a
' password list or a navigation tab. The mode depends on whether the query string carries FromTab.
' On first load it sets the title and image from the tab name or from the password list's row. On
' logon, AuthenticatePassword sets session flags, and the click handler reads them afterwards to
' redirect or to switch the frame URLs. A failed login turns the status red and starts Timer1,
' whose ticks are counted in ViewState and restore the status on the third.
Imports System.Drawing

Public Class passwords_auth_forms_auth
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Control fields bound to the page markup; WithEvents lets the Handles clauses below attach to
    ''' Timer1 and LogonButton.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents Timer1 As Global.System.Web.UI.Timer
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents TitleImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents TitleLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RadCodeBlock3 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents DescriptionLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UserID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents LogonButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ScreenOptions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Setup runs only on the first request, so postbacks from the button or timer skip it.
        If Not Page.IsPostBack Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' A missing FromTab means password list mode, where title and image come from the
            ' list's data instead of the tab name.
            If Request.QueryString("FromTab") Is Nothing Then
                DescriptionLabel.Text = "Please authenticate to gain access to the Password List."
                QueryPasswordListOptions()
            Else
                Dim MenuTitle As String = Request.QueryString("FromTab").ToString
                ' The tab name comes from the query string, so it is HTML-encoded and any markup
                ' in it shows as text.
                TitleLabel.Text = System.Web.HttpUtility.HtmlEncode(MenuTitle) & " - Authentication"
                DescriptionLabel.Text = "Please authenticate to gain access to the Navigation Tab."

                ' set main title and bullet
                TitleImage.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
                ' A tab name matching no case leaves the image URL as it was in the markup.
                Select Case MenuTitle
                    Case "Passwords"
                        TitleImage.ImageUrl = "~/images/panelbar_passwords.png"
                    Case "Password Generator"
                        TitleImage.ImageUrl = "~/images/panelbar_generatepasswords.png"
                    Case "Expiring Passwords"
                        TitleImage.ImageUrl = "~/images/panelbar_expiringpasswords.png"
                    Case "Auditing"
                        TitleImage.ImageUrl = "~/images/panelbar_auditing.png"
                    Case "Preferences"
                        TitleImage.ImageUrl = "~/images/panelbar_preferences.png"
                    Case "Administration"
                        TitleImage.ImageUrl = "~/images/PanelBar_administration.png"
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Passes the PasswordListID query value as a one-element argument array; an empty table leaves
    ''' the markup's title and image, and with several rows the last row's values stick because each
    ''' pass overwrites them.
    ''' </summary>
    Public Sub QueryPasswordListOptions()
        Dim objDT As New DataTable
        Dim objRow As DataRow
        ' argument for function call
        Dim args(0) As String
        args(0) = Request.QueryString("PasswordListID")
        objDT = QueryPasswordListAccess(args)
        If objDT.Rows.Count = 0 Then
        Else
            For Each objRow In objDT.Rows
                ' update titles
                TitleLabel.Text = System.Web.HttpUtility.HtmlEncode(objRow.Item("PasswordList").ToString) & " - Authentication"
                ' Update ImageURL with ImageFileName or default image
                If objRow.Item("ImageFileName").ToString <> "" Then
                    TitleImage.ImageUrl = "~/images/lookupimages/" & objRow.Item("ImageFileName").ToString
                Else
                    TitleImage.ImageUrl = "~/images/bullet_key.png"
                End If
            Next
        End If
        ' The table is only read here, so it is disposed once the loop ends.
        objDT.Dispose()
    End Sub
    Protected Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' check if the counter is at 3
        Dim TickCount As Integer = If(ViewState("TickCount") Is Nothing, 0, CInt(ViewState("TickCount"))) + 1
        ViewState("TickCount") = TickCount
        ' After a failed login enables the timer, ticks store 1 and 2 and change nothing; tick 3
        ' restores the grey status, stops the timer and returns focus to the password box.
        If TickCount = 3 Then
            ' disable timer and reset status label
            StatusLabel.Text = "Status: Awaiting Login"
            StatusLabel.ForeColor = Color.FromArgb(119, 119, 119)
            Timer1.Enabled = False
            ' Resetting to 0 makes the next failure's countdown start again from 1.
            ViewState("TickCount") = 0 ' reset count
            Password.Focus()
        End If
    End Sub
    Protected Sub LogonButton_Click(sender As Object, e As EventArgs) Handles LogonButton.Click
        ' define whether authentication is for a tab or not
        If Request.QueryString("FromTab") Is Nothing Then ' no tab, so use passwordlistid
            ' authenticate user
            AuthenticatePasswordList()
            ' The flag name includes the list ID, so each list keeps its own flag;
            ' AuthenticatePasswordList has just set it.
            If Session("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = True Then ' success
                ' Without ViewPassword the user goes to the list view, otherwise to the edit page;
                ' in both cases the full incoming query string is forwarded.
                If Request.QueryString("ViewPassword") Is Nothing Then
                    Response.Redirect("/passwords/shared/viewpasswords.aspx?" & Request.QueryString().ToString)
                Else
                    Response.Redirect("/passwords/shared/editpassword.aspx?" & Request.QueryString().ToString)
                End If
            End If
        Else ' tab is what we are authenticating
            ' authenticate user
            AuthenticateTab()
            If Session("TabAuthenticated") = True Then ' success
                ' Clearing the flag means a later read sees False until another successful login.
                Session("TabAuthenticated") = False 'reset
                Dim sMenuTitle As String = Request.QueryString("FromTab").ToString
                Dim sQuery, queryString As String
                Dim PageName As String = ""
                queryString = Request.QueryString.ToString
                ' update iframe url
                Select Case sMenuTitle
                    ' Passwords leaves PageName empty, which passes an empty path to the script.
                    Case "Passwords"
                        ' root folder
                    Case "Password Generator"
                        PageName = "/passwords/generate/"
                    Case "Expiring Passwords"
                        PageName = "/passwords/expiring/"
                    Case "Auditing"
                        PageName = "/passwords/auditing/"
                    Case "Preferences"
                        PageName = "/preferences/"
                    Case "Administration"
                        PageName = "/admin/"
                End Select
                ' call javascript method to change url
                sQuery = "updateFrameURLs('" & System.Web.HttpUtility.JavaScriptStringEncode(sMenuTitle) & "','" & PageName & "');"
                ' Call startup script
                System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType, "AnyTitle", sQuery.ToString, True)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Lowercases the user ID for the check, the audit entry and the alert. On success it sets both
    ''' the list flag and the tab flag whatever the mode, and each caller reads the one it needs.
    ''' </summary>
    Public Sub AuthenticatePassword()
        ' get logon name and password and verify them
        If AuthenticateUser(LCase(UserID.Text), Password.Text) = True Then
            Session("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = True
            Session("TabAuthenticated") = True
            AddAuditing("Login Attempt Succeeded", "Successful Forms Based login for UserID '" & LCase(UserID.Text) & "' from the IP Address '" & Request.UserHostAddress.ToString & "'.", 0, 0)
        Else ' didn't authenticate, use counter to reset the status message
            StatusLabel.Text = "Status: Incorrect UserID or Password"
            StatusLabel.ForeColor = Color.Red
            ' Starts the three-tick countdown that Timer1_Tick uses to clear the error message.
            Timer1.Enabled = True
            Session("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = False
            Session("TabAuthenticated") = False
            ' Send a failed alert to the end user
            SendFailedLoginAttemptAlert(LCase(UserID.Text), "Forms Based")
        End If
    End Sub
    ''' <summary>
    ''' Runs the credential check first, so the flag read below holds this attempt's result; the
    ''' audit text takes the name fields from the session and the list name from the query string.
    ''' </summary>
    Public Sub AuthenticatePasswordList()
        ' Purpose: Authenticate to the Password List and add an audit entry into database
        ' authenticate to Password List
        AuthenticatePassword()
        ' add auditing
        If Session("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = True Then
            ' The list ID goes in as the audit entry's first numeric argument, linking the entry
            ' to that list.
            AddAuditing("Password List Authentication", System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") successfully authenticated (Forms Based Authentication) to the Password List called '" & Request.QueryString("PasswordList") & "'.", Request.QueryString("PasswordListID"), 0)
        Else
            AddAuditing("Password List Authentication", System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") failed to authenticate (Forms Based Authentication) to the Password List called '" & Request.QueryString("PasswordList") & "'.", Request.QueryString("PasswordListID"), 0)
        End If
    End Sub
    ''' <summary>
    ''' Reads the tab name before checking credentials, so it is ready for either audit message.
    ''' </summary>
    Public Sub AuthenticateTab()
        ' Purpose: Authenticate to the Tab and add an audit entry into database
        Dim sMenuTitle As String = Request.QueryString("FromTab").ToString
        ' authenticate
        AuthenticatePassword()
        ' add auditing
        If Session("TabAuthenticated") = True Then
            ' Tab audits pass 0 for both numeric arguments because no password list is involved.
            AddAuditing("Tab Authentication", System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") successfully authenticated (Forms Based Authentication) their access to the navigation Tab '" & sMenuTitle & "'.", 0, 0)
        Else
            AddAuditing("Tab Authentication", System.Web.HttpContext.Current.Session("FirstName") & " " & System.Web.HttpContext.Current.Session("Surname") & " (" & System.Web.HttpContext.Current.Session("UserID") & ") failed to authenticate (Forms Based Authentication) their access to the navigation Tab '" & sMenuTitle & "'.", 0, 0)
        End If
    End Sub
End Class
