Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Net.Mail
Imports Telerik.Web.UI
Imports System.Web.UI.HtmlControls

Partial Public Class passwords_auth_scramble_auth
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs a scramble-pad pin check that guards either a password list or a navigation tab, chosen
    ''' by whether the query string carries FromTab. On first load it sets the title and image, then
    ''' fills ten letter labels with distinct random letters. The user types the letters shown
    ''' beside their pin digits, and AuthenticateScramblePadPin maps them back to digits before
    ''' validating through cs_lib. Success is recorded in session flags that LogonButton_Click reads
    ''' to redirect or to register a client script. Two timers share ViewState("Counter"), and each
    ''' click handler disables both before it starts one, so their counts never mix.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents Timer1 As Global.System.Web.UI.Timer
    Protected WithEvents Timer2 As Global.System.Web.UI.Timer
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents TitleImage As Global.System.Web.UI.WebControls.Image
    Protected WithEvents TitleLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RadCodeBlock3 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents DescriptionLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PinNo As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents LogonButton As Global.Telerik.Web.UI.RadButton
    ''' <summary>
    ''' Each LetterN label is paired with digit N: the index of the label whose text matches a typed
    ''' character becomes that digit of the pin.
    ''' </summary>
    Protected WithEvents Number0 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Letter0 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Number1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Letter1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Number2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Letter2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Number3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Letter3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Number4 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Letter4 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Number5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Letter5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Number6 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Letter6 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Number7 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Letter7 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Number8 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Letter8 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Number9 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Letter9 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GeneratePinNoButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents ScreenOptions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Typed access to the request's profile, cast to DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the running application object, cast to the site's global_asax class.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    ''' <summary>
    ''' Letters already handed out by GenerateUniqueLetter in this request. It is a plain field, not
    ''' view state, so it is only meaningful while GenerateScrambleLetters runs.
    ''' </summary>
    Private mUsedLetters As String = ""

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Setup runs only on the first request. On postbacks the letter labels keep the text
        ' assigned here, through the labels' view state, which is what lets
        ' AuthenticateScramblePadPin decode against the same pad the user saw.
        If Not Page.IsPostBack Then
            Call cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' No FromTab means password-list mode, where the title and image come from the list
            ' record. Otherwise tab mode, where they come from the tab name.
            If Request.QueryString("FromTab") Is Nothing Then
                DescriptionLabel.Text = "Please authenticate to gain access to the Password List."
                Call QueryPasswordListOptions()
            Else
                Dim mFromURL As String = Request.QueryString("FromTab").ToString()
                ' FromTab is HTML-encoded before it reaches the label because it comes straight
                ' from the query string.
                TitleLabel.Text = HttpUtility.HtmlEncode(mFromURL) & " - Authentication"
                DescriptionLabel.Text = "Please authenticate to gain access to the Navigation Tab."

                TitleImage.ImageAlign = ImageAlign.AbsMiddle
                ' A FromTab value not in this list leaves the image at its markup default while
                ' the title still shows the value.
                Select Case mFromURL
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
            ' Letters are generated only here, on first load, so a new pad appears only when the
            ' page is requested again.
            Call GenerateScrambleLetters()

            If Session.Item("ScramblePadPin") <> "" Then  'The user/s existing pin number
                GeneratePinNoButton.Visible = False
            Else
                ' Without a stored pin the generate link stays visible, and the options area is
                ' given a fixed height.
                ScreenOptions.Style("height") = "330px;"
            End If

            ' When the session is flagged PassiveNode, the generate link is disabled on both
            ' sides: server-side through Enabled, and client-side by returning false from its
            ' click.
            If Session.Item("PassiveNode") = True Then
                GeneratePinNoButton.Enabled = False
                GeneratePinNoButton.Attributes("OnClick") = "return false;"
                GeneratePinNoButton.CssClass = "LinkButton_Disabled"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Looks up the single list named by PasswordListID and uses its name and image for the title.
    ''' The query is passed a one-element array.
    ''' </summary>
    Sub QueryPasswordListOptions()
        Dim mDataTable As New DataTable
        Dim mDataRow As DataRow

        Dim mSelectedPasswordLists(0) As String
        mSelectedPasswordLists(0) = Request.QueryString("PasswordListID")
        mDataTable = cs_lib.QueryPasswordListAccess(mSelectedPasswordLists)

        ' With no rows, the title and image keep their markup defaults.
        If mDataTable.Rows.Count = 0 Then
            'No results found
        Else
            ' Each row overwrites the title and image, so with several rows the last one wins.
            For Each mDataRow In mDataTable.Rows
                TitleLabel.Text = HttpUtility.HtmlEncode(mDataRow("PasswordList").ToString()) & " - Authentication"
                ' Rows with an empty ImageFileName fall back to the generic key bullet.
                If mDataRow("ImageFileName").ToString <> "" Then
                    TitleImage.ImageUrl = "~/images/lookupimages/" & mDataRow("ImageFileName").ToString
                Else
                    TitleImage.ImageUrl = "~/images/bullet_key.png"
                End If
            Next

        End If
        mDataTable.Dispose()
    End Sub

    Sub GenerateScrambleLetters()
        ' Clearing the used set first guarantees the ten labels receive ten different letters, so
        ' every typed letter maps to exactly one digit.
        mUsedLetters = ""
        Letter0.Text = GenerateUniqueLetter()
        Letter1.Text = GenerateUniqueLetter()
        Letter2.Text = GenerateUniqueLetter()
        Letter3.Text = GenerateUniqueLetter()
        Letter4.Text = GenerateUniqueLetter()
        Letter5.Text = GenerateUniqueLetter()
        Letter6.Text = GenerateUniqueLetter()
        Letter7.Text = GenerateUniqueLetter()
        Letter8.Text = GenerateUniqueLetter()
        Letter9.Text = GenerateUniqueLetter()

    End Sub
    ''' <summary>
    ''' Draws single values from RandomPassword.Generate until one is not yet in mUsedLetters, then
    ''' records it. The loop has no exit other than finding an unused value.
    ''' </summary>
    Public Function GenerateUniqueLetter() As String
        Dim NewLetter As String = ""
        Dim UniqueFound As Boolean = False
        Dim SafetyCount As Integer = 1
        While UniqueFound = False
            NewLetter = RandomPassword.Generate(True, False, 1, 1, False, True, False, False, False, False, "", False, "", 0, 0, "P", "D")
            If mUsedLetters.Contains(NewLetter) Then
                UniqueFound = False
            Else
                UniqueFound = True
                mUsedLetters = mUsedLetters & NewLetter
            End If
        End While
        Return NewLetter
    End Function

    Protected Sub GeneratePinNoButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GeneratePinNoButton.Click

        ' Stopping both timers first keeps a running Timer2 from advancing the shared counter
        ' while Timer1 counts down.
        Timer1.Enabled = False
        Timer2.Enabled = False

        ' Builds the new pin with RandomPassword.Generate, passing the session value
        ' ScramblePadMinPinLength in two argument positions.
        Dim NewPinNo As String = RandomPassword.Generate(True, False, CInt(Session.Item("ScramblePadMinPinLength")), CInt(Session.Item("ScramblePadMinPinLength")), False, False, True, False, False, False, "", False, "", 0, 0, "P", "D")

        StatusLabel.ForeColor = Drawing.Color.ForestGreen
        StatusLabel.Text = "Your new Pin number is : " & NewPinNo & " (hiding in 30 seconds)"
        StatusLabel.Visible = True
        ViewState("Counter") = 0
        ' The new pin is stored through cs_lib and also kept in session, where Timer1_Tick reads
        ' it back for display.
        cs_lib.UpdateScramblePadPin(NewPinNo, Session.Item("UserID"))

        Session.Item("ScramblePadPin") = NewPinNo
        ViewState("Counter") = 0
        ' Starting Timer1 begins the countdown from a counter of 0.
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Each tick adds one to the counter and rewrites the countdown text. For example, the first
    ''' tick gives Counter 1 and shows "hiding in 29 seconds".
    ''' </summary>
    Protected Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Dim Counter As Integer = CInt(ViewState("Counter")) + 1
        ViewState("Counter") = Counter

        StatusLabel.ForeColor = Drawing.Color.ForestGreen
        StatusLabel.Text = "Your new Pin number is : " & CStr(Session.Item("ScramblePadPin")) & " (hiding in " & 30 - Counter & " seconds)"

        ' On the 30th tick the pin is cleared, the timer stops, the generate link is hidden and
        ' focus moves to the pin box.
        If Counter = 30 Then
            StatusLabel.Text = ""
            Timer1.Enabled = False
            GeneratePinNoButton.Visible = False
            PinNo.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Clears the failure message on the fifth tick after AuthenticateScramblePadPin resets the
    ''' counter to 0 and enables this timer.
    ''' </summary>
    Protected Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer2.Tick
        Dim Counter As Integer = CInt(ViewState("Counter")) + 1
        ViewState("Counter") = Counter
        If Counter = 5 Then
            StatusLabel.Text = ""
            Timer2.Enabled = False
        End If
    End Sub

    Protected Sub LogonButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LogonButton.Click

        Timer1.Enabled = False
        Timer2.Enabled = False

        ' The mode test matches Page_Load: with no FromTab this is password-list mode.
        If Request.QueryString("FromTab") Is Nothing Then
            Call AuthenticatePasswordList()

            ' The session key is suffixed with the list id, so a success flag for one list does
            ' not unlock another.
            If Session.Item("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = True Then

                ' The full incoming query string is forwarded. ViewPassword being present sends
                ' the user to the edit page rather than the list view.
                If Request.QueryString("ViewPassword") Is Nothing Then
                    Response.Redirect("/passwords/shared/viewpasswords.aspx?" & Request.QueryString.ToString)
                Else
                    Response.Redirect("/passwords/shared/editpassword.aspx?" & Request.QueryString.ToString)
                End If
            End If

        Else
            Call AuthenticateTab()


            If Session.Item("TabAuthenticated") = True Then

                ' The tab flag is reset immediately, so each successful logon authorises one
                ' redirect.
                Session.Item("TabAuthenticated") = False
                Dim FromTab As String = Request.QueryString("FromTab").ToString()
                Dim RedirectScript As String
                Dim RedirectURL As String = ""
                Dim RedirectQueryString As String = Request.QueryString.ToString()

                Select Case FromTab
                    ' "Passwords" leaves RedirectURL empty, so the script is given an empty second
                    ' argument.
                    Case "Passwords"
                    Case "Password Generator"
                        RedirectURL = "/passwords/generate/"
                    Case "Expiring Passwords"
                        RedirectURL = "/passwords/expiring/"
                    Case "Auditing"
                        RedirectURL = "/passwords/auditing/"
                    Case "Preferences"
                        RedirectURL = "/preferences/"
                    Case "Administration"
                        RedirectURL = "/admin/"
                End Select

                ' The tab name is JavaScript-encoded because it is placed inside a quoted script
                ' string. The URL values come only from the fixed cases above.
                RedirectScript = "updateFrameURLs('" & HttpUtility.JavaScriptStringEncode(FromTab) & "','" & RedirectURL & "');"

                ' The startup script is registered so it runs in the browser on the response to
                ' this postback.
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "AnyTitle", RedirectScript.ToString, True)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Decodes the typed letters into digits and validates the result, then sets both session flags
    ''' to the outcome.
    ''' </summary>
    Sub AuthenticateScramblePadPin()
        'Reconstruct the entered pin number
        Dim PinNoString As String = ""
        Dim UserPin As String = PinNo.Text
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim StringFragment As String = ""
        Dim ScramblePadLetters(9) As String
        ScramblePadLetters(0) = Letter0.Text
        ScramblePadLetters(1) = Letter1.Text
        ScramblePadLetters(2) = Letter2.Text
        ScramblePadLetters(3) = Letter3.Text
        ScramblePadLetters(4) = Letter4.Text
        ScramblePadLetters(5) = Letter5.Text
        ScramblePadLetters(6) = Letter6.Text
        ScramblePadLetters(7) = Letter7.Text
        ScramblePadLetters(8) = Letter8.Text
        ScramblePadLetters(9) = Letter9.Text
        ' Each character, uppercased, is compared with all ten labels, and every match appends
        ' that label's index. For example, if Letter3 shows K and Letter7 shows Q, typing "kq"
        ' yields "37". A character that matches no label adds nothing.
        For i = 0 To PinNo.Text.Length - 1

            StringFragment = Mid(UCase(UserPin), i + 1, 1)
            For j = 0 To 9
                If StringFragment = ScramblePadLetters(j) Then
                    PinNoString = PinNoString & j.ToString
                End If
            Next
        Next

        If cs_lib.ValidateScramblePadPin(PinNoString) = True Then
            ' Both flags are set whichever mode called this method, because the callers read
            ' different keys.
            Session.Item("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = True
            Session.Item("TabAuthenticated") = True
            cs_lib.AddAuditing("Login Attempt Succeeded", "Successful 'ScramblePad' login for UserID '" & Session.Item("UserID") & "' from the IP Address '" & Request.UserHostAddress.ToString & "'.", 0, 0)

        Else
            StatusLabel.Text = "The Pin number you entered was incorrect. Please try again."
            StatusLabel.ForeColor = Drawing.Color.Red
            ' Resetting the counter and enabling Timer2 makes the red message disappear after five
            ' ticks.
            ViewState("Counter") = 0
            Timer2.Enabled = True
            Session.Item("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = False
            Session.Item("TabAuthenticated") = False
            ' A failed attempt also calls cs_lib.SendFailedLoginAttemptAlert with the user id and
            ' the method name "ScramblePad".
            Call cs_lib.SendFailedLoginAttemptAlert(Session.Item("UserID"), "ScramblePad")
        End If

    End Sub

    ''' <summary>
    ''' Runs the pin check, then writes an audit entry for the list named in the query string,
    ''' worded by the list-specific session flag.
    ''' </summary>
    Sub AuthenticatePasswordList()

        AuthenticateScramblePadPin()

        If Session.Item("PasswordListAuthenticated_" & Request.QueryString("PasswordListID")) = True Then
            Call cs_lib.AddAuditing("Password List Authentication", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") successfully authenticated (ScramblePad Authentication) to the Password List called '" & Request.QueryString("PasswordList") & "'.", Request.QueryString("PasswordListID"), 0)
        Else
            Call cs_lib.AddAuditing("Password List Authentication", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") failed to authenticate (ScramblePad Authentication) to the Password List called '" & Request.QueryString("PasswordList") & "'.", Request.QueryString("PasswordListID"), 0)
        End If

    End Sub

    ''' <summary>
    ''' FromTab is read before the check so the audit text can name the tab. The entry's wording
    ''' follows TabAuthenticated, which the check has just set.
    ''' </summary>
    Sub AuthenticateTab()
        Dim mFromTab As String = Request.QueryString("FromTab").ToString()
        AuthenticateScramblePadPin()

        If Session.Item("TabAuthenticated") = True Then
            Call cs_lib.AddAuditing("Tab Authentication", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") successfully authenticated (ScramblePad Authentication) their access to the navigation Tab '" & mFromTab & "'.", 0, 0)
        Else
            Call cs_lib.AddAuditing("Tab Authentication", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") failed to authenticate (ScramblePad Authentication) their access to the navigation Tab '" & mFromTab & "'.", 0, 0)
        End If

    End Sub

End Class
