' Controls which parts of the password detail view are shown, masks or reveals the password, and
' handles closing the view. ApplyColumnSettings reads the column settings for the list named by
' the PasswordListID query value. It writes visibility flags, labels and field types into page
' controls. VisibilityButton_Click switches the password text between MaskPassword's asterisks and
' the HTML-encoded OriginalPassword value, and only on reveal it records an audit entry and
' notifies subscribers, adding any AccessReason held in session. CloseButton_Click clears that
' session reason before leaving, and several session values supply the strength policy and the
' masking length.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI.Upload
Imports cs_lib.cs_global
Imports cs_lib
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Web
Imports System.Web.HttpServerUtility
Imports Telerik.Web.UI


Partial Class passwords_shared_viewpassword
    Inherits System.Web.UI.Page


    ''' <summary>
    ''' Sets the visibility of every field area from the list's column settings, or from fixed
    ''' defaults when the list has none. Each setting is stored as a semicolon-separated string
    ''' whose parts are read by position.
    ''' </summary>
    Sub ApplyColumnSettings()

        Dim SQL, MySettings, MyCSVList As String

        Dim CustomSettings() As String
        Dim TitleSetting() As String
        Dim UserNameSetting() As String
        Dim DescriptionSetting() As String
        Dim AccountTypeSetting() As String
        Dim URLSetting() As String
        Dim PasswordExpiryDateSetting() As String
        Dim PasswordSetting() As String
        Dim PasswordStrengthSetting() As String
        Dim NotesSetting() As String
        Dim GenericField1Setting() As String
        Dim GenericField2Setting() As String
        Dim GenericField3Setting() As String
        Dim GenericField4Setting() As String
        Dim GenericField5Setting() As String
        Dim GenericField6Setting() As String
        Dim GenericField7Setting() As String
        Dim GenericField8Setting() As String
        Dim GenericField9Setting() As String
        Dim GenericField10Setting() As String


        Dim SettingsDS As New DataTable

        MySettings = ""

        'Get the Column settings for the list
        SettingsDS = QueryPasswordListColumnSettings(Request.QueryString("PasswordListID"))

        ' With no settings rows the defaults apply: all standard fields are shown except account
        ' type, and all ten generic fields are hidden. Labels and field types for the generic
        ' fields are left untouched in this case.
        If SettingsDS.Rows.Count = 0 Then
            'we do not have custom settings so display everything
            TitleDiv.Visible = True
            UserNameDiv.Visible = True
            ' The flag is also stored as text ("True") in a control, so the username state is kept
            ' in control text as well as in the div's visibility.
            UsernameVisible.Text = True
            DescriptionDiv.Visible = True
            AccountTypeDiv.Visible = False
            URLDiv.Visible = True
            PasswordDiv.Visible = True
            PasswordVisible.Text = True
            PasswordStrengthDiv.Visible = True
            ExpiryDateDiv.Visible = True
            NotesDiv.Visible = True

            'hide the generic fields 
            GenericField1Div.Visible = False
            GenericField2Div.Visible = False
            GenericField3Div.Visible = False
            GenericField4Div.Visible = False
            GenericField5Div.Visible = False
            GenericField6Div.Visible = False
            GenericField7Div.Visible = False
            GenericField8Div.Visible = False
            GenericField9Div.Visible = False
            GenericField10Div.Visible = False


        Else  'There is custom settings assigned so apply them.

            ' Every row sets the same controls, so if the query returns several rows, the values
            ' from the last row are the ones that remain.
            For Each column As DataRow In SettingsDS.Rows
                TitleDiv.Visible = True
                ' Each settings column must hold a string. After splitting, element 0 is the
                ' visibility flag, element 2 the label and element 3 the field type. For example,
                ' "True;x;Cost Centre;1" gives a visible field labelled Cost Centre with type 1.
                UserNameSetting = column("UserName_Settings").Split(New Char() {";"c})
                DescriptionSetting = column("Description_Settings").Split(New Char() {";"c})
                AccountTypeSetting = column("AccountType_Settings").Split(New Char() {";"c})
                URLSetting = column("URL_Settings").Split(New Char() {";"c})
                PasswordSetting = column("Password_Settings").Split(New Char() {";"c})
                PasswordStrengthSetting = column("PasswordStrength_Settings").Split(New Char() {";"c})
                PasswordExpiryDateSetting = column("ExpiryDate_Settings").Split(New Char() {";"c})
                NotesSetting = column("Notes_Settings").Split(New Char() {";"c})
                GenericField1Setting = column("GenericField1_Settings").Split(New Char() {";"c})
                GenericField2Setting = column("GenericField2_Settings").Split(New Char() {";"c})
                GenericField3Setting = column("GenericField3_Settings").Split(New Char() {";"c})
                GenericField4Setting = column("GenericField4_Settings").Split(New Char() {";"c})
                GenericField5Setting = column("GenericField5_Settings").Split(New Char() {";"c})
                GenericField6Setting = column("GenericField6_Settings").Split(New Char() {";"c})
                GenericField7Setting = column("GenericField7_Settings").Split(New Char() {";"c})
                GenericField8Setting = column("GenericField8_Settings").Split(New Char() {";"c})
                GenericField9Setting = column("GenericField9_Settings").Split(New Char() {";"c})
                GenericField10Setting = column("GenericField10_Settings").Split(New Char() {";"c})

                ' Element 0 is converted implicitly to Boolean, so it must be text VB can convert,
                ' such as True or False. Otherwise the assignment throws.
                GenericField1_Visible.Checked = GenericField1Setting(0)
                GenericField2_Visible.Checked = GenericField2Setting(0)
                GenericField3_Visible.Checked = GenericField3Setting(0)
                GenericField4_Visible.Checked = GenericField4Setting(0)
                GenericField5_Visible.Checked = GenericField5Setting(0)
                GenericField6_Visible.Checked = GenericField6Setting(0)
                GenericField7_Visible.Checked = GenericField7Setting(0)
                GenericField8_Visible.Checked = GenericField8Setting(0)
                GenericField9_Visible.Checked = GenericField9Setting(0)
                GenericField10_Visible.Checked = GenericField10Setting(0)

                ' Element 3 is copied as text and later parsed as a Double, so every generic
                ' setting needs at least four parts with a numeric fourth part. Fewer parts make
                ' the index throw here.
                GenericField1FieldType.Text = GenericField1Setting(3)
                GenericField2FieldType.Text = GenericField2Setting(3)
                GenericField3FieldType.Text = GenericField3Setting(3)
                GenericField4FieldType.Text = GenericField4Setting(3)
                GenericField5FieldType.Text = GenericField5Setting(3)
                GenericField6FieldType.Text = GenericField6Setting(3)
                GenericField7FieldType.Text = GenericField7Setting(3)
                GenericField8FieldType.Text = GenericField8Setting(3)
                GenericField9FieldType.Text = GenericField9Setting(3)
                GenericField10FieldType.Text = GenericField10Setting(3)

                ' The same flag drives both the div and a text control that holds it as "True" or
                ' "False".
                UserNameDiv.Visible = UserNameSetting(0)
                UsernameVisible.Text = UserNameSetting(0)
                DescriptionDiv.Visible = DescriptionSetting(0)
                AccountTypeDiv.Visible = AccountTypeSetting(0)
                URLDiv.Visible = URLSetting(0)
                PasswordDiv.Visible = PasswordSetting(0)
                PasswordVisible.Text = PasswordSetting(0)
                ' Hiding the password also hides the strength, compliance and status areas and
                ' both separator lines. The status area and lines are not switched back on
                ' anywhere in this method.
                If PasswordSetting(0) = False Then
                    'password field is not visible
                    PasswordStrengthDiv.Visible = False
                    PasswordComplianceStrengthDiv.Visible = False
                    StrengthStatusDiv.Visible = False
                    line1.Visible = False
                    line2.Visible = False

                End If
                ' This check runs after the password check, so the strength and compliance divs
                ' stay off whenever the password field is hidden.
                If PasswordStrengthSetting(0) = False OrElse PasswordSetting(0) = False Then
                    'password strength field is not visible
                    PasswordStrengthDiv.Visible = False
                    PasswordComplianceStrengthDiv.Visible = False
                    PasswordStrengthVisible.Text = False

                Else
                    'password strength field is visible. Show the compliance status if applicable
                    PasswordStrengthDiv.Visible = True
                    PasswordComplianceStrengthDiv.Visible = True
                    PasswordStrengthVisible.Text = True

                End If

                ' Expiry date and notes use only element 0 of their settings. The other parts are
                ' not read.
                ExpiryDateDiv.Visible = PasswordExpiryDateSetting(0)
                NotesDiv.Visible = NotesSetting(0)
                ' The tab strip must contain a tab whose text is exactly "Notes". FindTabByText
                ' would otherwise return Nothing and setting Visible would throw. The tab is
                ' hidden together with the notes div.
                CType(RadTabStrip1.FindTabByText("Notes"), Telerik.Web.UI.ControlItem).Visible = NotesSetting(0)


                'Get the generic labels and make the required tabs visible
                If GenericField1_Visible.Checked = True Then
                    ' An empty label part falls back to a default name that includes the field
                    ' number.
                    If GenericField1Setting(2) = "" Then
                        GenericField1Label.Text = "Generic Field 1"
                    Else
                        GenericField1Label.Text = GenericField1Setting(2)
                    End If
                    GenericField1Div.Visible = True

                    ' Field type 3 shows the password-style input and hides the plain text input.
                    ' Any other number does the reverse, so exactly one of the two is visible. For
                    ' example, "2" shows the text div and "3" shows the password div.
                    If CType(GenericField1FieldType.Text, Double) <> 3 Then
                        GenericField1TextDiv.Visible = True
                        GenericField1PasswordDiv.Visible = False
                    Else
                        GenericField1TextDiv.Visible = False
                        GenericField1PasswordDiv.Visible = True
                    End If

                Else
                    ' Only the outer div is hidden. The inner text and password divs keep whatever
                    ' state they had, and the outer div hides them anyway.
                    GenericField1Div.Visible = False
                End If

                ' Generic fields 2 to 10 repeat field 1's logic with their own controls and
                ' default labels. A change to one block has to be copied to the others to keep the
                ' fields consistent.
                If GenericField2_Visible.Checked = True Then
                    If GenericField2Setting(2) = "" Then
                        GenericField2Label.Text = "Generic Field 2"
                    Else
                        GenericField2Label.Text = GenericField2Setting(2)
                    End If
                    GenericField2Div.Visible = True

                    If CType(GenericField2FieldType.Text, Double) <> 3 Then
                        GenericField2TextDiv.Visible = True
                        GenericField2PasswordDiv.Visible = False
                    Else
                        GenericField2TextDiv.Visible = False
                        GenericField2PasswordDiv.Visible = True
                    End If

                Else
                    GenericField2Div.Visible = False
                End If

                If GenericField3_Visible.Checked = True Then
                    If GenericField3Setting(2) = "" Then
                        GenericField3Label.Text = "Generic Field 3"
                    Else
                        GenericField3Label.Text = GenericField3Setting(2)
                    End If
                    GenericField3Div.Visible = True

                    If CType(GenericField3FieldType.Text, Double) <> 3 Then
                        GenericField3TextDiv.Visible = True
                        GenericField3PasswordDiv.Visible = False
                    Else
                        GenericField3TextDiv.Visible = False
                        GenericField3PasswordDiv.Visible = True
                    End If


                Else
                    GenericField3Div.Visible = False
                End If

                If GenericField4_Visible.Checked = True Then
                    If GenericField4Setting(2) = "" Then
                        GenericField4Label.Text = "Generic Field 4"
                    Else
                        GenericField4Label.Text = GenericField4Setting(2)
                    End If
                    GenericField4Div.Visible = True

                    If CType(GenericField4FieldType.Text, Double) <> 3 Then
                        GenericField4TextDiv.Visible = True
                        GenericField4PasswordDiv.Visible = False
                    Else
                        GenericField4TextDiv.Visible = False
                        GenericField4PasswordDiv.Visible = True
                    End If

                Else
                    GenericField4Div.Visible = False
                End If

                If GenericField5_Visible.Checked = True Then
                    If GenericField5Setting(2) = "" Then
                        GenericField5Label.Text = "Generic Field 5"
                    Else
                        GenericField5Label.Text = GenericField5Setting(2)
                    End If
                    GenericField5Div.Visible = True

                    If CType(GenericField5FieldType.Text, Double) <> 3 Then
                        GenericField5TextDiv.Visible = True
                        GenericField5PasswordDiv.Visible = False
                    Else
                        GenericField5TextDiv.Visible = False
                        GenericField5PasswordDiv.Visible = True
                    End If

                Else
                    GenericField5Div.Visible = False
                End If

                If GenericField6_Visible.Checked = True Then
                    If GenericField6Setting(2) = "" Then
                        GenericField6Label.Text = "Generic Field 6"
                    Else
                        GenericField6Label.Text = GenericField6Setting(2)
                    End If
                    GenericField6Div.Visible = True

                    If CType(GenericField6FieldType.Text, Double) <> 3 Then
                        GenericField6TextDiv.Visible = True
                        GenericField6PasswordDiv.Visible = False
                    Else
                        GenericField6TextDiv.Visible = False
                        GenericField6PasswordDiv.Visible = True
                    End If

                Else
                    GenericField6Div.Visible = False
                End If

                If GenericField7_Visible.Checked = True Then
                    If GenericField7Setting(2) = "" Then
                        GenericField7Label.Text = "Generic Field 7"
                    Else
                        GenericField7Label.Text = GenericField7Setting(2)
                    End If
                    GenericField7Div.Visible = True

                    If CType(GenericField7FieldType.Text, Double) <> 3 Then
                        GenericField7TextDiv.Visible = True
                        GenericField7PasswordDiv.Visible = False
                    Else
                        GenericField7TextDiv.Visible = False
                        GenericField7PasswordDiv.Visible = True
                    End If

                Else
                    GenericField7Div.Visible = False
                End If

                If GenericField8_Visible.Checked = True Then
                    If GenericField8Setting(2) = "" Then
                        GenericField8Label.Text = "Generic Field 8"
                    Else
                        GenericField8Label.Text = GenericField8Setting(2)
                    End If
                    GenericField8Div.Visible = True

                    If CType(GenericField8FieldType.Text, Double) <> 3 Then
                        GenericField8TextDiv.Visible = True
                        GenericField8PasswordDiv.Visible = False
                    Else
                        GenericField8TextDiv.Visible = False
                        GenericField8PasswordDiv.Visible = True
                    End If

                Else
                    GenericField8Div.Visible = False
                End If

                If GenericField9_Visible.Checked = True Then
                    If GenericField9Setting(2) = "" Then
                        GenericField9Label.Text = "Generic Field 9"
                    Else
                        GenericField9Label.Text = GenericField9Setting(2)
                    End If
                    GenericField9Div.Visible = True

                    If CType(GenericField9FieldType.Text, Double) <> 3 Then
                        GenericField9TextDiv.Visible = True
                        GenericField9PasswordDiv.Visible = False
                    Else
                        GenericField9TextDiv.Visible = False
                        GenericField9PasswordDiv.Visible = True
                    End If

                Else
                    GenericField9Div.Visible = False
                End If

                If GenericField10_Visible.Checked = True Then
                    If GenericField10Setting(2) = "" Then
                        GenericField10Label.Text = "Generic Field 10"
                    Else
                        GenericField10Label.Text = GenericField10Setting(2)
                    End If
                    GenericField10Div.Visible = True

                    If CType(GenericField10FieldType.Text, Double) <> 3 Then
                        GenericField10TextDiv.Visible = True
                        GenericField10PasswordDiv.Visible = False
                    Else
                        GenericField10TextDiv.Visible = False
                        GenericField10PasswordDiv.Visible = True
                    End If

                Else
                    GenericField10Div.Visible = False
                End If


            Next

        End If

        'mark the dataset for disposal
        SettingsDS.Dispose()

    End Sub

    ''' <summary>
    ''' Scores the password against the policy values held in session and shows the matching
    ''' strength image. The scoring itself is done by getPasswordStrength, which receives the
    ''' weightings and the minimum character counts.
    ''' </summary>
    Sub ShowInitialPasswordStrength(ByVal MyPassword As String)

        Dim strImage, ErrHandle As String
        Dim x As Integer

        ' Initialising strImage to an empty string means an unmatched score leaves the image URL
        ' empty instead of unset.
        x = 0
        strImage = ""

        'this calls the function to check the password strength
        x = getPasswordStrength(MyPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))

        ' Only scores 0 to 4 map to an image. Any other value leaves strImage empty, so the image
        ' gets an empty URL. For example, a score of 2 selects pstrength2_l.png.
        Select Case x
            Case 0
                strImage = "/images/pstrength0_l.png"
            Case 1
                strImage = "/images/pstrength1_l.png"
            Case 2
                strImage = "/images/pstrength2_l.png"
            Case 3
                strImage = "/images/pstrength3_l.png"
            Case 4
                strImage = "/images/pstrength4_l.png"

        End Select

        'display the strength in the password strength image  
        MainPasswordStrengthImage.ImageUrl = strImage

    End Sub

    ''' <summary>
    ''' Leaves the view, either by going back to the list page or by asking the browser to close the
    ''' window.
    ''' </summary>
    Protected Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        'close the access reason if it has been opened to escalate an expired authentication
        Session("AccessReason") = Nothing

        ' These two query values mark a view opened inside the page flow rather than in a separate
        ' window, so it navigates back to that list instead of closing.
        If Request.QueryString("viewpassword") = "true" Or Request.QueryString("nav") = "expcalendarview" Then

            ' Response.Redirect ends the response by default. Exit Sub makes sure the close-window
            ' script below is never registered on this path.
            Response.Redirect("viewpasswords.aspx?passwordlistid=" + Request.QueryString("PasswordListID"))
            Exit Sub
        End If

        Dim sb As String

        sb = "Close_Window();"

        ' This queues a call to the client function Close_Window, which must be defined in the
        ' page's script. The key "CloseWindow" stops the same script from being registered twice
        ' in one response.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", sb.ToString(), True)

    End Sub

    ''' <summary>
    ''' Each click flips the password between masked and plain text. Only the reveal step writes an
    ''' audit record and notifies subscribers; masking it again is not recorded.
    ''' </summary>
    Protected Sub VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles VisibilityButton.Click

        Dim MyMessage, MyDetails, title, notificationadddetails, notificationdetails, myusername, mydescription, myaudit, notificationaudit As String

        myaudit = ""
        notificationaudit = ""
        title = Title_Field.Text
        mydescription = Description.Text
        myusername = Username.Text
        notificationadddetails = ""


        'hide or show the password text field and change the visibility toggle button image
        If Password.Text = HttpUtility.HtmlEncode(OriginalPassword.Text) Then
            ' The masked text comes from MaskPassword, so its length follows the
            ' PasswordMaskingLength session setting rather than always the real length.
            Password.Text = MaskPassword(OriginalPassword.Text)
            VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Else
            ' HtmlEncode keeps characters such as < and & in the password from being read as
            ' markup when they are shown.
            Password.Text = HttpUtility.HtmlEncode(OriginalPassword.Text)
            VisibilityButton.ImageUrl = "~/images/zoomout.png"

            'Generate Audit and insert
            myaudit = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "

            'add extra audit details if they exist
            notificationadddetails = "(Title = " & title
            If myusername <> "" Then
                notificationadddetails = notificationadddetails & ", Username = " & myusername
            End If
            If mydescription <> "" Then
                notificationadddetails = notificationadddetails & ", Description = " & mydescription
            End If
            myaudit = myaudit & notificationadddetails & ")."

            'add auditing text on the access reason if it exists

            If Session("AccessReason") <> "" Then

                'add a full stop if the user did not
                myaudit += " Reason: " & Session("AccessReason")
                ' A full stop is added only when the reason does not already end with one. For
                ' example, "Reset" becomes " Reason: Reset." while "Reset." is kept as it is.
                If Right(Session("AccessReason"), 1) <> "." Then
                    myaudit = myaudit & "."
                End If
                ' The notification gets only the reason, built separately from the audit text, so
                ' subscribers do not receive the viewer details above. A missing or empty session
                ' reason leaves this text empty.
                notificationaudit = " Reason: " & Session("AccessReason")
                If Right(Session("AccessReason"), 1) <> "." Then
                    notificationaudit = notificationaudit & "."
                End If
            End If

            'Start notification process
            NotifySubscribers("Password Viewed", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), Title_Field.Text, notificationaudit)
            'Finished notification process

            AddAuditing("Password Viewed", myaudit, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))

        End If

        'Kick off the Compliance Checking process
        Dim sbcomp As String
        ' The compliance check script is registered on every click, whether the password was
        ' masked or revealed.
        sbcomp = "BeginPasswordCheckCompliance();"

        ' The registration key "ComplianceCheck" limits the script to one copy per response.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ComplianceCheck", sbcomp.ToString(), True)


    End Sub

    ''' <summary>
    ''' Builds a string of asterisks to show in place of the password. Its length is either the
    ''' password's real length or a fixed length from session.
    ''' </summary>
    Protected Function MaskPassword(ByVal strPassword As String) As String

        Dim z, x As Integer
        Dim Masking As String
        Dim ReturnString, MaskString As String

        ' strPassword must not be Nothing, because its Length is read here.
        x = strPassword.Length
        z = 0
        MaskString = "*"

        ' A masking length of 0 means the real password length is shown. Any other value gives a
        ' fixed-length mask that hides the real length.
        If Session("PasswordMaskingLength") = 0 Then
            'determine whether or not the length should be shown
            For z = 0 To x - 2
                ' The mask starts with one asterisk and the loop adds length minus one more. For
                ' "abc" the loop runs for z = 0 and 1, giving "***". An empty password still gives
                ' "*" because the loop does not run.
                MaskString = MaskString & "*"
            Next
        Else
            'just show the prescribed length
            For z = 0 To Session("PasswordMaskingLength") - 2
                ' With PasswordMaskingLength 8 the loop runs from 0 to 6 and adds seven asterisks,
                ' so the result is always eight asterisks whatever the password length.
                MaskString = MaskString & "*"
            Next
        End If

        ReturnString = MaskString

        Return ReturnString

    End Function


End Class
