Imports System.Security.Cryptography
Imports System.Drawing
Imports System.Web
Imports Telerik.Web.UI
Imports System.Web.UI

Partial Public Class passwords_Shared_viewpasswords
    Inherits System.Web.UI.Page


    ''' <summary>
    ''' Runs once per grid item. For data rows it builds one '¿'-joined record, stores it as the
    ''' Value of each action menu item, and appends counts to three item captions. It then enables
    ''' or disables items in a fixed order: row permission first, then linking, privacy, page-level
    ''' permissions, recent activity, administration and passive-node flags. A later block can
    ''' override an earlier one, so moving a block changes which rule wins.
    ''' </summary>
    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As GridItemEventArgs) Handles RadGrid1.ItemDataBound

        ' Any exception during binding, including a menu item not found by its text, ends in a
        ' redirect. A message containing "'Date' is not valid" goes to the date error page; all
        ' others go to the generic error page.
        Try
            ' Header, footer, pager and other non-data items are skipped, so only real password
            ' rows get their menus configured.
            If TypeOf e.Item Is GridDataItem Then

                ' Each row has its own RadMenu1. Every FindItemByText below needs an item with
                ' exactly that caption. A missing caption returns Nothing, and the following
                ' member access throws, which the Catch turns into a redirect.
                Dim RadMenu_Actions As RadMenu = e.Item.FindControl("RadMenu1")
                Dim strPermissions As String
                Dim intHistoryCount, intIndividualPermissionsCount, intDocumentCount As Integer

                Dim strPasswordID As String
                Dim strLinkedID As String
                Dim strUpdateHistory As String
                Dim strTitle, strPasswordListID, strPasswordList, strFavorite As String
                Dim strUsername, strDescription As String
                Dim strTempText_Update, strTempText_Permissions, strTempText_Documents As String

                strTempText_Update = ""
                strTempText_Permissions = ""
                strTempText_Documents = ""

                ' Each value comes from the owner table's DataKeyValues at this row's ItemIndex.
                ' Every field name read here must therefore be listed among the grid's data key
                ' names, or the lookup fails.
                strPasswordID = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordID").ToString
                strPasswordListID = Request.QueryString("PasswordListID")
                strPasswordList = CType(Session("PasswordList"), String)
                strTitle = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Title").ToString
                strPermissions = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Permissions").ToString
                ' The data key strings are assigned to Integer variables through implicit
                ' conversion. A blank or non-numeric History, IndividualPermissions or
                ' DocumentCount value throws here and ends in the Catch.
                intHistoryCount = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("History").ToString
                intIndividualPermissionsCount = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("IndividualPermissions").ToString
                intDocumentCount = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("DocumentCount").ToString
                strFavorite = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("FavoritePassword").ToString
                strLinkedID = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("LinkID").ToString
                strUsername = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Username").ToString
                strDescription = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Description").ToString

                ' Field order is 0 PasswordID, 1 Title, 2 PasswordList, 3 PasswordListID, 4
                ' FavoritePassword, 5 LinkID, 6 Permissions, 7 Username, 8 Description. A '¿'
                ' inside any value, for example in a title, shifts every later field for whoever
                ' splits this string.
                strUpdateHistory = strPasswordID & "¿" & strTitle & "¿" & strPasswordList & "¿" & strPasswordListID & "¿" & strFavorite & "¿" & strLinkedID & "¿" & strPermissions & "¿" & strUsername & "¿" & strDescription

                'History
                strTempText_Update = RadMenu_Actions.FindItemByText("View & Compare History of Changes").Text & " (" & intHistoryCount & ")"
                ' After this rename the original caption no longer matches. Example: with 3
                ' history entries the caption becomes "View & Compare History of Changes (3)", and
                ' later lookups must use that text.
                RadMenu_Actions.FindItemByText("View & Compare History of Changes").Text = strTempText_Update

                'Individual Permissions
                strTempText_Permissions = RadMenu_Actions.FindItemByText("View Individual Password Permissions").Text & " (" & intIndividualPermissionsCount & ")"
                RadMenu_Actions.FindItemByText("View Individual Password Permissions").Text = strTempText_Permissions

                ' Every action item gets the same full record. Whichever item is clicked, its
                ' Value therefore carries all the row's identifying fields.
                RadMenu_Actions.FindItemByText("Toggle Favorite Status").Value = strUpdateHistory
                ' This looks the item up by its new caption because the rename above replaced the
                ' text FindItemByText searches.
                RadMenu_Actions.FindItemByText(strTempText_Update).Value = strUpdateHistory
                RadMenu_Actions.FindItemByText(strTempText_Permissions).Value = strUpdateHistory
                RadMenu_Actions.FindItemByText("Copy or Move to Different Password List").Value = strUpdateHistory
                RadMenu_Actions.FindItemByText("Copy or Email Password Permalink").Value = strUpdateHistory
                RadMenu_Actions.FindItemByText("View Linked Passwords").Value = strUpdateHistory
                RadMenu_Actions.FindItemByText("Filter Recent Activity on this Record").Value = strUpdateHistory
                RadMenu_Actions.FindItemByText("Expire Password Now").Value = strUpdateHistory
                RadMenu_Actions.FindItemByText("Unlink Password").Value = strUpdateHistory

                'Documents
                strTempText_Documents = RadMenu_Actions.FindItemByText("View Documents").Text & " (" & intDocumentCount & ")"
                ' The captions for documents are renamed with the count the same way as history
                ' and permissions. The next line must use the renamed text to find the item again.
                RadMenu_Actions.FindItemByText("View Documents").Text = strTempText_Documents
                RadMenu_Actions.FindItemByText(strTempText_Documents).Value = strUpdateHistory

                ' The permission block that follows keys off the single-letter code: "V" restricts
                ' most actions, "M" defers to the session's modify flags, and "A" enables. Any
                ' other code leaves the items as declared in the menu markup.
                RadMenu_Actions.FindItemByText("Delete").Value = strUpdateHistory

                'View
                If strPermissions = "V" Then

                    'Disable individual permissions VIEW
                    RadMenu_Actions.FindItemByText(strTempText_Permissions).Enabled = False

                    'Disable Copy/Move to password list menu item
                    RadMenu_Actions.FindItemByText("Copy or Move to Different Password List").Enabled = False
                    ' Each disabled item gets the same tooltip, so the user sees why it cannot be
                    ' clicked.
                    RadMenu_Actions.FindItemByText("Copy or Move to Different Password List").ToolTip = "You do not have the required permissions to access this feature"

                    'Disable Unlink/link password
                    RadMenu_Actions.FindItemByText("Unlink Password").Enabled = False
                    RadMenu_Actions.FindItemByText("Unlink Password").ToolTip = "You do not have the required permissions to access this feature"

                    'Disable Delete
                    RadMenu_Actions.FindItemByText("Delete").Enabled = False
                    RadMenu_Actions.FindItemByText("Delete").ToolTip = "You do not have the required permissions to access this feature"

                    'Disable Force Password Change
                    RadMenu_Actions.FindItemByText("Expire Password Now").Enabled = False
                    RadMenu_Actions.FindItemByText("Expire Password Now").ToolTip = "You do not have the required permissions to access this feature"

                ElseIf strPermissions = "M" Then
                    'Modify

                    'disable individual permissions VIEW
                    RadMenu_Actions.FindItemByText(strTempText_Permissions).Enabled = False

                    'Enable Copy/Move to password list menu item
                    RadMenu_Actions.FindItemByText("Copy or Move to Different Password List").Enabled = True

                    'Enable Delete menu item
                    RadMenu_Actions.FindItemByText("Delete").Enabled = True

                    ' Session("ModifyPermissions") is split on ':' and only indices 1 and 2 are
                    ' read. At least three fields are needed; fewer throws and ends in the Catch.
                    ' Example: "x:True:False" leaves Unlink enabled but disables Copy/Move and
                    ' Delete.
                    Dim sa_one() As String = Session("ModifyPermissions").Split(New Char() {":"c})


                    ' Index 1 controls only the Unlink item.
                    If sa_one(1) = "False" Then
                        'Disable Unlink/Link password
                        RadMenu_Actions.FindItemByText("Unlink Password").Enabled = False
                        RadMenu_Actions.FindItemByText("Unlink Password").ToolTip = "You do not have the required permissions to access this feature"
                    End If

                    ' Index 2 controls both Copy/Move and Delete together, overriding the enabling
                    ' done just above in this branch.
                    If sa_one(2) = "False" Then
                        'Disable Copy/Move to password list AND delete if they are 'False'
                        RadMenu_Actions.FindItemByText("Copy or Move to Different Password List").Enabled = False
                        RadMenu_Actions.FindItemByText("Copy or Move to Different Password List").ToolTip = "You do not have the required permissions to access this feature"

                        'Disable Delete
                        RadMenu_Actions.FindItemByText("Delete").Enabled = False
                        RadMenu_Actions.FindItemByText("Delete").ToolTip = "You do not have the required permissions to access this feature"
                    End If

                    'Else permissions are set to 'All'
                ElseIf strPermissions = "A" Then

                    'Enable individual permissions VIEW
                    RadMenu_Actions.FindItemByText(strTempText_Permissions).Enabled = True

                    'Enable Copy/Move to password list menu item
                    RadMenu_Actions.FindItemByText("Copy or Move to Different Password List").Enabled = True

                    'Enable Delete menu item
                    RadMenu_Actions.FindItemByText("Delete").Enabled = True

                End If

                'Show Linked menu items if linked exists
                If strLinkedID <> "" Then
                    ' Linked-password items are made visible only when the row has a LinkID.
                    ' Otherwise their visibility stays as declared in the menu markup.
                    RadMenu_Actions.FindItemByText("View Linked Passwords").Visible = True
                    RadMenu_Actions.FindItemByText("Unlink Password").Visible = True
                End If

                'Disable menu item if password is private
                If Session("PrivatePasswordList") = "True" Then
                    ' For a private password list the permalink item is disabled whatever the row
                    ' permission is.
                    RadMenu_Actions.FindItemByText("Copy or Email Password Permalink").Enabled = False
                    RadMenu_Actions.FindItemByText("Copy or Email Password Permalink").ToolTip = "You do not have the required permissions to access this feature"
                End If

                'Expiry Dates
                'set colour
                If TypeOf e.Item Is GridDataItem Then
                    ' The cast is needed to index the row by column unique name and read or style
                    ' that cell.
                    Dim dataBoundItem As GridDataItem = e.Item

                    ' An empty grid cell renders as "&nbsp;", so that text means the row has no
                    ' expiry date and the parse below is skipped.
                    If dataBoundItem("ExpiryDate").Text <> "&nbsp;" Then
                        ' The cell text is parsed with the user's culture through
                        ' cs_lib.ConvertDate. The cell turns red when the expiry is on or before
                        ' one calendar month from now, which includes already expired dates.
                        ' Example: an expiry 25 days away is red; one 40 days away keeps its
                        ' normal colour.
                        If cs_lib.ConvertDate(dataBoundItem("ExpiryDate").Text, Session("UserCultureInfo").ToString()) <= DateAdd("m", 1, Now()) Then
                            dataBoundItem("ExpiryDate").ForeColor = Drawing.Color.Red
                        End If
                    End If
                End If

                'View Permissions
                If ListAdminActionsComboBox.FindItemByText("View Password List Permissions").Enabled = False Then
                    ' If the page-level "View Password List Permissions" action is disabled, the
                    ' row's individual permissions item is disabled too, even for an "A" row.
                    RadMenu_Actions.FindItemByText(strTempText_Permissions).Enabled = False
                    RadMenu_Actions.FindItemByText(strTempText_Permissions).ToolTip = "You do not have the required permissions to access this feature"
                End If

                ' This runs after the rule above so it can re-enable the item. It applies when the
                ' session allows viewing list permissions and the list permission is not "A", and
                ' it also clears the tooltip set earlier.
                If Session("AllowViewPasswordListPermissions") = True And Session("PasswordListPermissions") <> "A" Then
                    RadMenu_Actions.FindItemByText(strTempText_Permissions).Enabled = True
                    RadMenu_Actions.FindItemByText(strTempText_Permissions).ToolTip = ""
                End If

                'Filter on this activity
                If RecentActivityPanel.Visible = False Then
                    ' Filtering by record only makes sense while the recent activity panel is
                    ' shown, so the item is disabled when the panel is hidden.
                    RadMenu_Actions.FindItemByText("Filter Recent Activity on this Record").Enabled = False
                End If

                ' These checks come last, so coming from administration disables history,
                ' favourite, Copy/Move, Delete and Expire even when the permission block enabled
                ' them.
                If Session("NavigatedFromAdministration") = True Then
                    RadMenu_Actions.FindItemByText(strTempText_Update).Enabled = False
                    RadMenu_Actions.FindItemByText("Toggle Favorite Status").Enabled = False
                    RadMenu_Actions.FindItemByText("Copy or Move to Different Password List").Enabled = False
                    RadMenu_Actions.FindItemByText("Delete").Enabled = False
                    RadMenu_Actions.FindItemByText("Expire Password Now").Enabled = False
                End If

                'If Passive Parent Node
                If Session("PassiveNode") = True Then
                    ' A passive node disables the same modifying actions except history, again
                    ' overriding everything set above.
                    RadMenu_Actions.FindItemByText("Toggle Favorite Status").Enabled = False
                    RadMenu_Actions.FindItemByText("Copy or Move to Different Password List").Enabled = False
                    RadMenu_Actions.FindItemByText("Delete").Enabled = False
                    RadMenu_Actions.FindItemByText("Expire Password Now").Enabled = False
                End If
            End If

        Catch ex As Exception

            ' The single-argument Redirect ends the response immediately. The generic error branch
            ' passes False, so page processing continues after the redirect is issued.
            If ex.Message.Contains("'Date' is not valid") Then
                Response.Redirect("/error/dateerror.aspx")
            Else
                Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
            End If

        End Try


    End Sub


    ''' <summary>
    ''' Handles only the "EditPassword" command. CommandArgument is split on '¿'; index 0 is used as
    ''' the password ID and index 1 as the permission passed to the edit page. The current grid
    ''' filter is saved before the editor window is opened.
    ''' </summary>
    Protected Sub RadGrid1_ItemCommand(ByVal source As Object, ByVal e As GridCommandEventArgs) Handles RadGrid1.ItemCommand

        If e.CommandName = "EditPassword" Then

            Dim str As String = e.CommandArgument.ToString
            Dim strSplit() As String
            Dim strURI, strScript As String

            strSplit = str.Split("¿")
            SaveGridFilterState()

            strURI = "/passwords/shared/editpassword.aspx?passwordid=" & strSplit(0) & "&passwordlistid=" & Request.QueryString("PasswordListID") & "&permission=" & strSplit(1)
            ' JavaScriptStringEncode escapes quotes and backslashes, so the URI cannot break out
            ' of the single-quoted script literal.
            strScript = "OpenAddEditPasswordWindow('" & HttpUtility.JavaScriptStringEncode(strURI) & "');"
            ' Registered as a startup script, it runs when the response loads in the browser. A
            ' second registration with the same type and key "OpenWindow" in one request would be
            ' ignored.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", strScript.ToString, True)
        End If

    End Sub


    ''' <summary>
    ''' Records a clipboard copy. The hidden field is split on '¿': 0 is the event kind, 1 the
    ''' password title, 2 text written as the description, 3 the password ID and 4 the username.
    ''' Fewer than five fields throws before the Try and is not caught here.
    ''' </summary>
    Protected Sub AddAuditEvent(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim strHiddenField As String = hiddenPasswordField.Value.ToString
        Dim strSplit() As String
        Dim strPasswordID, strPasswordTitle, strPasswordListName, strEventName, strAuditText, strTempStorage, strTitle, strUsername, strDescription As String
        strSplit = strHiddenField.Split("¿")

        strEventName = strSplit(0)
        strPasswordTitle = strSplit(1)
        strTitle = strSplit(2)
        strPasswordID = strSplit(3)
        strUsername = strSplit(4)


        strPasswordListName = ""
        strAuditText = ""
        strTempStorage = ""
        strDescription = ""

        Try

            ' Only the exact value "Password" is treated as a password copy; any other event kind
            ' is audited as a username copy.
            If strEventName = "Password" Then
                strEventName = "Password Copied to Clipboard"
                ' The user is identified from session first name, surname and UserID. Example:
                ' title "Mail", empty username and description "Work" give a detail suffix of
                ' "(Title = Mail, Description = Work)."
                strAuditText = Context.Current.Session("FirstName") & " " & Context.Current.Session("Surname") & " (" & Context.Current.Session("UserID") & ") copied the password for '" & strPasswordTitle & "' (" & Session("PasswordList") & ") to the clipboard. "
                strTempStorage = "(Title = " & strPasswordTitle
                If strUsername <> "" Then
                    strTempStorage = strTempStorage & ", Username = " & strUsername
                End If
                If strTitle <> "" Then
                    strTempStorage = strTempStorage & ", Description = " & strTitle
                End If
                strAuditText = strAuditText & strTempStorage & ")."

                ' Only password copies notify subscribers and run the one-time access check. The
                ' grid is then rebound so the row reflects any change that check made.
                cs_lib.NotifySubscribers("Password Copied To Clipboard", Request.QueryString("PasswordListID"), Session("PasswordList"), strPasswordID, strPasswordTitle)
                cs_lib.CheckIfOneTimeAccess(strPasswordID, strPasswordTitle, Request.QueryString("PasswordListID"), Session("PasswordList"))

                RadGrid1.Rebind()
            Else
                strEventName = "UserName Copied to Clipboard"
                strAuditText = Context.Current.Session("FirstName") & " " & Context.Current.Session("Surname") & " (" & Context.Current.Session("UserID") & ") copied the UserName for '" & strPasswordTitle & "' (" & Session("PasswordList") & ") to the clipboard"
                strTempStorage = "(Title = " & strPasswordTitle
                If strUsername <> "" Then
                    strTempStorage = strTempStorage & ", Username = " & strUsername
                End If
                If strTitle <> "" Then
                    strTempStorage = strTempStorage & ", Description = " & strTitle
                End If
                strAuditText = strAuditText & strTempStorage & ")."
            End If

            ' Both branches write exactly one audit entry with the event name chosen above.
            cs_lib.AddAuditing(strEventName, strAuditText, Request.QueryString("PasswordListID"), strPasswordID)

            ' The clipboard-clear function is called on the top window, so it must be defined in
            ' the outermost frame.
            Dim strScript As String = "top.initiateClipboardClear();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ClearClipboard", strScript.ToString, True)

            ' The recent activity grid is reloaded and rebound only while it is visible. The
            ' postback event is raised with the current time as its argument.
            If Session.Item("RecentActivity_Visible") = True Then
                Get_RadGrid2_Data()
                RadGrid2.Rebind()
                RecentActivityPanel.RaisePostBackEvent(DateTime.Now.ToString())
            End If

        Catch ex As Exception
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        End Try


    End Sub


    ''' <summary>
    ''' Records that a password was viewed. Here the hidden field layout is 0 password ID, 1 title,
    ''' 5 username and 6 description, so it needs at least seven fields. Fewer throws before the
    ''' Try.
    ''' </summary>
    Protected Sub AddPasswordViewedEvent(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim strHiddenField As String = hiddenPasswordField.Value.ToString
        Dim strSplit() As String
        Dim strPasswordID, strPasswordTitle, strDescription, strUsername As String
        strSplit = strHiddenField.Split("¿")

        strPasswordID = strSplit(0)
        strPasswordTitle = strSplit(1)
        strDescription = strSplit(6)
        strUsername = strSplit(5)

        Dim strAuditText, strTempStorage As String

        strAuditText = ""
        strTempStorage = ""

        Try

            ' Subscribers are notified before the audit entry is written. If notification throws,
            ' no audit entry is added and the user is redirected to the error page.
            cs_lib.NotifySubscribers("Password Viewed", Request.QueryString("PasswordListID"), Session("PasswordList"), strPasswordID, strPasswordTitle)

            strAuditText = Context.Current.Session("FirstName") & " " & Context.Current.Session("Surname") & " (" & Context.Current.Session("UserID") & ") viewed the password for '" & strPasswordTitle & "' (" & Session("PasswordList") & "). "
            strTempStorage = "(Title = " & strPasswordTitle
            If strUsername <> "" Then
                strTempStorage = strTempStorage & ", Username = " & strUsername
            End If
            If strDescription <> "" Then
                strTempStorage = strTempStorage & ", Description = " & strDescription
            End If
            strAuditText = strAuditText & strTempStorage & ")."

            cs_lib.AddAuditing("Password Viewed", strAuditText, Request.QueryString("PasswordListID"), strPasswordID)

            If Session("RecentActivity_Visible") = True Then
                Get_RadGrid2_Data()
                RadGrid2.Rebind()
                RecentActivityPanel.RaisePostBackEvent(DateTime.Now.ToString())
            End If

        Catch ex As Exception
            ' The stacktrace parameter carries the password ID, title and list identifiers rather
            ' than the exception's stack trace.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=PasswordID=" & strPasswordID & ", Title=" & strPasswordTitle & ", PasswordListID=" & Request.QueryString("PasswordListID") & ", PasswordList=" & Session("PasswordList"), False)
        End Try


    End Sub

    ''' <summary>
    ''' Reads the password ID and title from fields 0 and 1 of the hidden field. It skips the
    ''' one-time access check when field 0 is the literal "Password", the event kind AddAuditEvent
    ''' reads at the same position.
    ''' </summary>
    Protected Sub OneTimeAccessButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OneTimeAccessButton.Click

        Dim strHiddenField As String = hiddenPasswordField.Value.ToString
        Dim strSplit() As String
        Dim strPasswordID, strPasswordTitle As String
        strSplit = strHiddenField.Split("¿")

        strPasswordID = strSplit(0)
        strPasswordTitle = strSplit(1)

        Try

            If strPasswordID <> "Password" Then
                cs_lib.CheckIfOneTimeAccess(strPasswordID, strPasswordTitle, Request.QueryString("PasswordListID"), Session("PasswordList"))
                ' The grid is rebound after the check so row data reflects any change it made.
                RadGrid1.Rebind()

            End If

        Catch ex As Exception
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=PasswordID=" & strPasswordID & ", Title=" & strPasswordTitle & ", PasswordListID=" & Request.QueryString("PasswordListID") & ", PasswordList=" & Session("PasswordList"), False)
        End Try


    End Sub

    ''' <summary>
    ''' Scores the password with cs_lib.getPasswordStrength using the session's policy values and
    ''' maps scores 0 to 4 to an image path; any other score returns an empty string. When
    ''' BadPasswordStrengthIndicator is not 5 and the password matches a bad password, the score is
    ''' replaced by that indicator level. Example: score 4 with a match and indicator 1 returns
    ''' pstrength1_l.png.
    ''' </summary>
    Protected Function GetPasswordStrengthImage(ByVal strPassword As String) As String

        Dim intStrengthResult As Integer = 0
        Dim strImageURL, CheckBadPasswordResult As String

        strImageURL = ""
        CheckBadPasswordResult = ""

        ' CInt and CBool on the session values throw if a setting is missing or not convertible,
        ' and this function has no Try.
        intStrengthResult = cs_lib.getPasswordStrength(strPassword, Session("CalculationWeightings"), CInt(Session("PreferredPasswordLength")), CInt(Session("MinimumLowerCaseCharacters")), CInt(Session("MinimumNumericCharacters")), CInt(Session("MinimumSymbolCharacters")), CInt(Session("MinimumUpperCaseCharacters")), CBool(Session("RequiresUpperAndLowerCase")))

        Select Case intStrengthResult
            Case 0
                strImageURL = "/images/pstrength0_l.png"
            Case 1
                strImageURL = "/images/pstrength1_l.png"
            Case 2
                strImageURL = "/images/pstrength2_l.png"
            Case 3
                strImageURL = "/images/pstrength3_l.png"
            Case 4
                strImageURL = "/images/pstrength4_l.png"
        End Select

        'Bad Passwords Test & Override
        If Session("BadPasswordStrengthIndicator") <> 5 Then
            CheckBadPasswordResult = CheckForBadPasswords(strPassword)
            If CheckBadPasswordResult <> "" Then
                intStrengthResult = CInt(Session("BadPasswordStrengthIndicator"))
                Select Case intStrengthResult
                    Case 0
                        strImageURL = "/images/pstrength0_l.png"
                    Case 1
                        strImageURL = "/images/pstrength1_l.png"
                    Case 2
                        strImageURL = "/images/pstrength2_l.png"
                    Case 3
                        strImageURL = "/images/pstrength3_l.png"
                    Case 4
                        strImageURL = "/images/pstrength4_l.png"
                End Select
            End If

        End If

        Return strImageURL

    End Function
    ''' <summary>
    ''' Uses the same scoring and 0 to 4 mapping as GetPasswordStrengthImage but returns a label. On
    ''' a bad-password match the label is replaced by a message naming the matched entry, whatever
    ''' the indicator level is. That message contains b tags, so it reads as intended only where
    ''' rendered as HTML.
    ''' </summary>
    Protected Function GetPasswordStrengthText(ByVal strPassword As String) As String

        Dim intStrengthResult As Integer = 0
        Dim strMessage, CheckBadPasswordResult As String

        strMessage = ""
        CheckBadPasswordResult = ""

        intStrengthResult = cs_lib.getPasswordStrength(strPassword, Session("CalculationWeightings"), CInt(Session("PreferredPasswordLength")), CInt(Session("MinimumLowerCaseCharacters")), CInt(Session("MinimumNumericCharacters")), CInt(Session("MinimumSymbolCharacters")), CInt(Session("MinimumUpperCaseCharacters")), CBool(Session("RequiresUpperAndLowerCase")))

        Select Case intStrengthResult
            Case 0
                strMessage = "Very Poor"
            Case 1
                strMessage = "Weak"
            Case 2
                strMessage = "Average"
            Case 3
                strMessage = "Strong"
            Case 4
                strMessage = "Excellent"
        End Select

        'Bad Passwords Test & Override
        If Session("BadPasswordStrengthIndicator") <> 5 Then
            CheckBadPasswordResult = CheckForBadPasswords(strPassword)
            If CheckBadPasswordResult <> "" Then
                ' The matched entry returned by CheckForBadPasswords is inserted into the message
                ' as is.
                strMessage = "<b>Bad Password</b> match against <b>'" & CheckBadPasswordResult & "'</b> as set by your Security Administrators"
            End If

        End If

        Return strMessage

    End Function

End Class
