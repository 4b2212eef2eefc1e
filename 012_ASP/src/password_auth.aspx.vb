Imports System.Data
Imports system.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Class passwords_auth_password_auth
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then

            '=== Make sure the session is logged in. ===
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            '=== If the FromTab has not been set, then it is being used to authenticate access to a Password List. ===
            If Request.QueryString("FromTab") Is Nothing = True Then

                '=== It is being used to authenticate access to a Password List. ===
                DescriptionLabel.Text = "Please authenticate to gain access to the Password List."
                QueryPasswordListOptions()

            Else

                '=== It is being used to authenticate access to a navigation Tab. ===
                Dim TabTitle As String = Request.QueryString("FromTab").ToString()
                ' The tab title comes from the query string, so it is HTML-encoded before it is
                ' shown.
                TitleLabel.Text = HttpUtility.HtmlEncode(TabTitle) & " - Authentication"
                DescriptionLabel.Text = "Please authenticate to gain access to the Navigation Tab."

                '=== Now change the image. ===
                TitleImage.ImageAlign = ImageAlign.AbsMiddle
                ' A title that is not listed leaves TitleImage.ImageUrl unchanged.
                Select Case TabTitle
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
    Public Sub QueryPasswordListOptions()

        '=== Get the password list details. ===
        Dim PasswordListTable As New DataTable
        Dim PasswordLists(0) As String
        ' A single-element array, because QueryPasswordListAccess takes a list of IDs.
        PasswordLists(0) = Request.QueryString("PasswordListID")

        Dim dr As DataRow

        '=== Get the information about the rows from the database. ===
        PasswordListTable = cs_lib.QueryPasswordListAccess(PasswordLists)
        ' An empty result leaves the title and image as they were.
        If PasswordListTable.Rows.Count = 0 Then
            '=== There are no rows, then there must be an error. ===
        Else
            '=== There are rows, so populate the labels with the relevant information. ===
            For Each dr In PasswordListTable.Rows
                ' If more than one row comes back, the last row's values are the ones that remain.
                TitleLabel.Text = HttpUtility.HtmlEncode(dr("PasswordList").ToString()) & " - Authentication"

                '=== Get the users preference for the Password List icons. ===
                If dr("ImageFileName").ToString() <> "" Then
                    TitleImage.ImageUrl = "~/images/lookupimages/" & dr("ImageFileName").ToString()
                Else
                    TitleImage.ImageUrl = "~/images/bullet_key.png"
                End If
            Next
        End If
        PasswordListTable.Dispose()
    End Sub

    Protected Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim TickCount As Integer = 0
        If ViewState("TickCount") IsNot Nothing Then TickCount = CInt(ViewState("TickCount"))
        TickCount = TickCount + 1
        ViewState("TickCount") = TickCount
        ' On the third tick the red error status is replaced with the neutral prompt and the timer
        ' stops, so each error stays visible for three timer intervals.
        If TickCount = 3 Then
            StatusLabel.Text = "Status: Awaiting Login"
            StatusLabel.ForeColor = Drawing.Color.FromArgb(&H77, &H77, &H77)
            Timer1.Enabled = False
            ViewState("TickCount") = 0
            ' Puts the cursor back in the password box once the prompt is restored.
            Password.Focus()
        End If
    End Sub

    Protected Sub LogonButton_Click(sender As Object, e As EventArgs) Handles LogonButton.Click


        ' A missing FromTab means Password List mode; Page_Load uses the same test, so the first
        ' load and the postback pick the same mode.
        If Request.QueryString("FromTab") Is Nothing = True Then


            '=== Determine if the password is correct. ===
            AuthenticatePasswordList()

            '=== Redirect them to what they wanted to see. ===
            If Session("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = True Then


                ' The presence of ViewPassword sends the user to the edit page; the whole query
                ' string is passed on so the target page gets PasswordListID and the other values.
                If Request.QueryString("ViewPassword") Is Nothing = True Then
                    Response.Redirect("/passwords/shared/viewpasswords.aspx?" & Request.QueryString.ToString)
                Else
                    Response.Redirect("/passwords/shared/editpassword.aspx?" & Request.QueryString.ToString)
                End If


            End If

        Else

            '=== Determine if the password is correct. ===
            AuthenticateTab()

            '=== Redirect them to what they wanted to see. ===
            If Session("TabAuthenticated") = True Then


                '=== Make sure the tab's authenticated session variable is reset. ===
                Session("TabAuthenticated") = false


                '==========================================
                '=== Refresh the contents of the AllTabs.
                Dim VBstringToEvaluate As String
                Dim FromTab As String
                Dim RedirectToURL As String
                FromTab = Request.QueryString("FromTab").ToString
                RedirectToURL = ""
                Dim querystring As String = Request.QueryString.ToString
                ' "Passwords", and any title not listed, leave RedirectToURL as an empty string.
                Select Case FromTab
                    Case "Passwords"
                    Case "Password Generator"
                        RedirectToURL = "/passwords/generate/"
                    Case "Expiring Passwords"
                        RedirectToURL = "/passwords/expiring/"
                    Case "Auditing"
                        RedirectToURL = "/passwords/auditing/"
                    Case "Preferences"
                        RedirectToURL = "/preferences/"
                    Case "Administration"
                        RedirectToURL = "/admin/"
                End Select
                ' FromTab comes from the query string, so it is JavaScript-encoded before going
                ' into the script; RedirectToURL can only be one of the fixed paths above.
                VBstringToEvaluate = "updateFrameURLs('" & HttpUtility.JavaScriptStringEncode(FromTab) & "','" & RedirectToURL & "');"

                ' A second registration with the same type and key in one request is ignored, so
                ' only one refresh script is sent.
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), _
                     "AnyTitle", VBstringToEvaluate.ToString(), True)


            End If
        End If
    End Sub
    Public Sub AuthenticatePasswordList()

        '=== Correct if the password was correct or not. ===
        If Password.Text = "" Then
            '=== If the password is blank, if a while, make in awaiting password. ===
            StatusLabel.Text = "Status: Password cannot be blank."
            StatusLabel.ForeColor = Drawing.Color.Red
            ' Enabling Timer1 starts the tick count that later restores the "Awaiting Login"
            ' status.
            Timer1.Enabled = True

        Else

            '=== Correct if the password was correct or not. ===
            If cs_lib.AuthenticatePasswordListPassword(Request.QueryString("PasswordListID"), Password.Text) = True Then


                ' The session key includes the list ID so that each Password List is authenticated
                ' separately; LogonButton_Click reads this same key to decide on the redirect.
                Session("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = True

                '=== Add auditing. ===
                cs_lib.AddAuditing("Password List Authentication", Session("FirstName") & " " & Session("Surname") & " (" & Session("UserID") & ") successfully authenticated (Separate Password Authentication) to the Password List called '" & Request.QueryString("PasswordList") & "'.", Request.QueryString("PasswordListID"), 0)
                ' A second, general audit entry records the user ID and client IP alongside the
                ' list-specific entry.
                cs_lib.AddAuditing("Login Attempt Succeeded", "Successful 'Separate Password' login for UserID '" & Session("UserID") & "' from the IP Address '" & Request.UserHostAddress.ToString() & "'.", 0, 0)

            Else
                '=== If the password is incorrect, if a while, make in awaiting password. ===
                StatusLabel.Text = "Status: Incorrect Password"
                StatusLabel.ForeColor = Drawing.Color.Red
                Timer1.Enabled = True

                ' Set to False on failure so that an earlier success for this list no longer lets
                ' the redirect happen.
                Session("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = False

                '=== Add auditing. ===
                cs_lib.AddAuditing("Password List Authentication", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to authenticate (Separate Password Authentication) to the Password List called '" & Request.QueryString("PasswordList") & "'.", Request.QueryString("PasswordListID"), 0)
                cs_lib.AddAuditing("Login Attempt Failed", "Failed 'Separate Password' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & Request.UserHostAddress.ToString() & "'.", 0, 0)
            End If
        End If
    End Sub
    Public Sub AuthenticateTab()

        Dim FromTab As String
        ' LogonButton_Click only calls this when FromTab is present. It is read before the
        ' password check so that both audit messages can name the tab.
        FromTab = Request.QueryString("FromTab").ToString


        '=== Correct if the password was correct or not. ===
        If Password.Text = "" Then
            '=== If the password is blank, if a while, make in awaiting password. ===
            StatusLabel.Text = "Status: Password cannot be blank."
            StatusLabel.ForeColor = Drawing.Color.Red
            Timer1.Enabled = True

        Else

            '=== Correct if the password was correct or not. ===
            If Password.Text = Session("TabsPassword") Then

                ' One flag covers every tab; LogonButton_Click sets it back to False straight
                ' after using it, so a success only carries one refresh.
                Session("TabAuthenticated") = True

                '=== Add auditing. ===
                cs_lib.AddAuditing("Tab Authentication", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") successfully authenticated (Separate Password Authentication) their access to the navigation Tab '" & FromTab & "'.", 0, 0)
                cs_lib.AddAuditing("Login Attempt Succeeded", "Successful 'Separate Password' login for UserID '" & Session("UserID") & "' from the IP Address '" & Request.UserHostAddress.ToString() & "'.", 0, 0)


            Else
                '=== If the password is incorrect, if a while, make in awaiting password. ===
                StatusLabel.Text = "Status: Incorrect Password"
                StatusLabel.ForeColor = Drawing.Color.Red
                Timer1.Enabled = True

                Session("TabAuthenticated") = False

                '=== Add auditing. ===
                cs_lib.AddAuditing("Tab Authentication", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") failed to authenticate (Separate Password Authentication) their access to the navigation Tab '" & FromTab & "'.", 0, 0)
                cs_lib.AddAuditing("Login Attempt Failed", "Failed 'Separate Password' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & Request.UserHostAddress.ToString() & "'.", 0, 0)
            End If
        End If
    End Sub
End Class
