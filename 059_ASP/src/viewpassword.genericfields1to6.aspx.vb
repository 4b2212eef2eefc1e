' Code-behind for a page that shows one stored password entry. It audits when the user copies a
' password or username to the clipboard, and it switches generic password fields 1 to 6 between
' masked and readable text, auditing each reveal. Each handler builds a sentence from session
' values (first name, surname, user ID, password list, access reason) and from the page's Title,
' Username and Description text. It passes that sentence to cs_lib.AddAuditing with the
' PasswordListID and PasswordID query-string values. QueryBadPasswords separately loads a
' ¿-delimited list of bad passwords into the BadPasswords control.
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI
Imports System.Security.Cryptography

Partial Class passwords_shared_viewpassword
    Inherits System.Web.UI.Page


    ''' <summary>
    ''' Handles a copy to the clipboard. It decides from hiddenPasswordField whether a password or
    ''' the username was copied, writes one audit entry, and then registers script that asks the top
    ''' window to clear the clipboard.
    ''' </summary>
    Protected Sub AddAuditLink_Click(sender As Object, e As EventArgs) Handles AddAuditLink.Click
        Dim ClipboardItemsArray() As String
        Dim WhatClicked As String = ""
        Dim MoreDetail As String = ""
        Dim TitleString = Title_Field.Text
        Dim DescriptionString = Description.Text
        Dim UsernameString = Username.Text
        Dim NonPasswordBit As String = ""
        Dim ClipboardExtractedItem As String = ""
        ' The hidden field's posted value names the copied item before the first ¿; anything after
        ' that delimiter is ignored here.
        Dim WhichPassword As String = hiddenPasswordField.Value.ToString
        ' New Char(0) declares an upper bound of 0, so this is a one-element array holding only
        ' the ¿ delimiter.
        Dim delimiters As Char() = New Char(0) {"¿"c}
        ' Split always returns at least one element, so index 0 exists even when the hidden value
        ' is empty; an empty value then falls to the username branch.
        ClipboardItemsArray = WhichPassword.Split(delimiters)
        Dim ClipboardItem As String = ClipboardItemsArray(0)
        ' Exactly eleven names count as a password copy: "Password" plus GenericField1Password to
        ' GenericField10Password. Any other value, including an empty one, is audited as a
        ' username copy.
        If ClipboardItem = "Password" Or ClipboardItem = "GenericField1Password" Or ClipboardItem = "GenericField2Password" Or ClipboardItem = "GenericField3Password" Or ClipboardItem = "GenericField4Password" Or ClipboardItem = "GenericField5Password" _
 Or ClipboardItem = "GenericField6Password" Or ClipboardItem = "GenericField7Password" Or ClipboardItem = "GenericField8Password" Or ClipboardItem = "GenericField9Password" Or ClipboardItem = "GenericField10Password" Then
            WhatClicked = "Password Copied to Clipboard"
            ' Only the generic-field names get a bracketed label. For the plain "Password" no case
            ' matches, so ClipboardExtractedItem stays empty and the message names no field.
            Select Case ClipboardItem
                Case "GenericField1Password"
                    ClipboardExtractedItem = "(" + GenericField1Label.Text + ")"
                Case "GenericField2Password"
                    ClipboardExtractedItem = "(" + GenericField2Label.Text + ")"
                Case "GenericField3Password"
                    ClipboardExtractedItem = "(" + GenericField3Label.Text + ")"
                Case "GenericField4Password"
                    ClipboardExtractedItem = "(" + GenericField4Label.Text + ")"
                Case "GenericField5Password"
                    ClipboardExtractedItem = "(" + GenericField5Label.Text + ")"
                Case "GenericField6Password"
                    ClipboardExtractedItem = "(" + GenericField6Label.Text + ")"
                Case "GenericField7Password"
                    ClipboardExtractedItem = "(" + GenericField7Label.Text + ")"
                Case "GenericField8Password"
                    ClipboardExtractedItem = "(" + GenericField8Label.Text + ")"
                Case "GenericField9Password"
                    ClipboardExtractedItem = "(" + GenericField9Label.Text + ")"
                Case "GenericField10Password"
                    ClipboardExtractedItem = "(" + GenericField10Label.Text + ")"
            End Select
            ' For example, user Ann Lee with ID 7 copying field 3 labelled PIN gives "Ann Lee (7)
            ' copied the password (PIN) for 'Mail' (Team) to the clipboard. " before the details
            ' are appended.
            MoreDetail = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") copied the password " & ClipboardExtractedItem & " for '" & Title_Field.Text & "' (" & Session("PasswordList") & ") to the clipboard. "
            ' The details always carry the title; username and description are added only when
            ' non-empty. Title "Mail", empty username and description "Work" give "(Title = Mail,
            ' Description = Work)".
            NonPasswordBit = "(Title = " + TitleString
            If Not UsernameString = "" Then
                NonPasswordBit = NonPasswordBit + ", Username = " + UsernameString
            End If
            If Not DescriptionString = "" Then
                NonPasswordBit = NonPasswordBit + ", Description = " + DescriptionString
            End If
            MoreDetail = MoreDetail + NonPasswordBit + ")."

            ' Subscribers are notified only for password copies; the username branch below writes
            ' an audit entry but sends no notification.
            cs_lib.NotifySubscribers("Password Copied To Clipboard", Request.QueryString("PasswordListID"), Session("PasswordList"), Request.QueryString("PasswordID"), Title_Field.Text, "")

        Else
            WhatClicked = "UserName Copied to Clipboard"
            ' The username message has the same shape as the password one, but it names no field
            ' and uses the fixed phrase "copied the UserName".
            MoreDetail = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") copied the UserName for '" & Title_Field.Text & "' (" & Session("PasswordList") & ") to the clipboard. "
            NonPasswordBit = "(Title = " + TitleString
            If Not UsernameString = "" Then
                NonPasswordBit = NonPasswordBit + ", Username = " + UsernameString
            End If
            If Not DescriptionString = "" Then
                NonPasswordBit = NonPasswordBit + ", Description = " + DescriptionString
            End If
            MoreDetail = MoreDetail + NonPasswordBit + ")."
        End If
        ' The access reason from the session is added to both kinds of copy message. A trailing
        ' period is added only when the reason lacks one, so "Routine check" becomes " Reason:
        ' Routine check." while "Routine check." is kept unchanged.
        If Not Session("AccessReason") = "" Then
            MoreDetail = MoreDetail + (" Reason: " & Session("AccessReason"))
            If Not Right(Session("AccessReason"), 1) = "." Then
                MoreDetail = MoreDetail + "."
            End If
        End If
        ' One audit row is written per click, whichever branch ran. WhatClicked is the event title
        ' and MoreDetail is the full sentence.
        cs_lib.AddAuditing(WhatClicked, MoreDetail, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))

        ' The startup script runs in the browser after this postback's response loads. It calls
        ' initiateClipboardClear on the top window, so the page relies on an enclosing frame that
        ' defines that function.
        Dim txtString As String = "top.initiateClipboardClear();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ClearClipboard", txtString.ToString(), True)
    End Sub

    ''' <summary>
    ''' Fills the BadPasswords control's text with every value from cs_lib.QueryBadPasswords. The
    ''' call passes a one-element array holding an empty string, and the result table is kept in
    ''' BadPasswordsDataTable.
    ''' </summary>
    Sub QueryBadPasswords()
        Dim strSelection As String
        Dim DR As DataRow

        strSelection = ""
        BadPasswordsDataTable = cs_lib.QueryBadPasswords(New String() {""})
        ' With no rows the method returns early, and BadPasswords.Text keeps whatever it already
        ' held.
        If BadPasswordsDataTable.Rows.Count = 0 Then
            Exit Sub
        End If
        For Each DR In BadPasswordsDataTable.Rows
            ' Values are appended, not assigned, and each is followed by ¿. Rows "abc" and "123"
            ' therefore add "abc¿123¿", and a second call in the same request would add them
            ' again.
            BadPasswords.Text += DR.Item("BadPassword") + "¿"
        Next
    End Sub

    ''' <summary>
    ''' Switches field 1 between masked and readable text. It compares the displayed text with the
    ''' HTML-encoded original: if they are equal the field is readable and is masked again,
    ''' otherwise it is revealed. Only a reveal is audited; hiding writes nothing.
    ''' </summary>
    Protected Sub GenericField1VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField1VisibilityButton.Click
        Dim WhatClicked As String = ""
        Dim TitleString = Title_Field.Text
        Dim DescriptionString = Description.Text
        Dim UsernameString = Username.Text
        Dim NonPasswordBit As String = ""

        ' The comparison must use the encoded form because that is what a reveal stores. Comparing
        ' against the raw original would never match for a value containing characters such as &
        ' or <, so every click would reveal and audit again.
        If GenericField1Password.Text = HttpUtility.HtmlEncode(OriginalGenericField1Password.Text) Then
            ' MaskPassword builds the hidden form from the original value, and the zoomin icon
            ' marks the field as currently hidden.
            GenericField1Password.Text = MaskPassword(OriginalGenericField1Password.Text)
            GenericField1VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Else
            ' The value is encoded before display so its characters render as text; the zoomout
            ' icon marks the field as readable.
            GenericField1Password.Text = HttpUtility.HtmlEncode(OriginalGenericField1Password.Text)
            GenericField1VisibilityButton.ImageUrl = "~/images/zoomout.png"

            ' The label text names which generic field was viewed. For example, label "PIN" gives
            ' "... viewed the password (PIN) for 'Mail' (Team). " before the title, username and
            ' description details.
            WhatClicked = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField1Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            NonPasswordBit = "(Title = " + TitleString
            If Not UsernameString = "" Then
                NonPasswordBit = NonPasswordBit + ", Username = " + UsernameString
            End If
            If Not DescriptionString = "" Then
                NonPasswordBit = NonPasswordBit + ", Description = " + DescriptionString
            End If
            WhatClicked = WhatClicked + NonPasswordBit + ")."
            ' The reason suffix follows the same rule as in the copy handler: a period is appended
            ' only when the reason does not already end with one.
            If Not Session("AccessReason") = "" Then
                WhatClicked = WhatClicked + (" Reason: " & Session("AccessReason"))
                If Not Right(Session("AccessReason"), 1) = "." Then
                    WhatClicked = WhatClicked + "."
                End If
            End If
            ' All reveals use the fixed event title "Password Viewed", so entries for different
            ' fields differ only in their detail text.
            cs_lib.AddAuditing("Password Viewed", WhatClicked, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same mask-or-reveal toggle as field 1, applied to GenericField2Password. It uses
    ''' OriginalGenericField2Password as the source value and GenericField2Label in the audit text.
    ''' </summary>
    Protected Sub GenericField2VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField2VisibilityButton.Click
        Dim WhatClicked As String = ""
        Dim TitleString = Title_Field.Text
        Dim DescriptionString = Description.Text
        Dim UsernameString = Username.Text
        Dim NonPasswordBit As String = ""

        ' Equality with the encoded original means field 2 is currently readable, so this click
        ' hides it.
        If GenericField2Password.Text = HttpUtility.HtmlEncode(OriginalGenericField2Password.Text) Then
            GenericField2Password.Text = MaskPassword(OriginalGenericField2Password.Text)
            GenericField2VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Else
            GenericField2Password.Text = HttpUtility.HtmlEncode(OriginalGenericField2Password.Text)
            GenericField2VisibilityButton.ImageUrl = "~/images/zoomout.png"

            WhatClicked = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField2Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            NonPasswordBit = "(Title = " + TitleString
            If Not UsernameString = "" Then
                NonPasswordBit = NonPasswordBit + ", Username = " + UsernameString
            End If
            If Not DescriptionString = "" Then
                NonPasswordBit = NonPasswordBit + ", Description = " + DescriptionString
            End If
            WhatClicked = WhatClicked + NonPasswordBit + ")."
            If Not Session("AccessReason") = "" Then
                WhatClicked = WhatClicked + (" Reason: " & Session("AccessReason"))
                If Not Right(Session("AccessReason"), 1) = "." Then
                    WhatClicked = WhatClicked + "."
                End If
            End If
            ' Field 2 reveals are audited against the PasswordListID and PasswordID taken from the
            ' query string, like every other event on this page.
            cs_lib.AddAuditing("Password Viewed", WhatClicked, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as field 1 for GenericField3Password. The readable form is taken from
    ''' OriginalGenericField3Password, and GenericField3Label names the field in the audit sentence.
    ''' </summary>
    Protected Sub GenericField3VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField3VisibilityButton.Click
        Dim WhatClicked As String = ""
        Dim TitleString = Title_Field.Text
        Dim DescriptionString = Description.Text
        Dim UsernameString = Username.Text
        Dim NonPasswordBit As String = ""

        ' The visibility state of field 3 is not stored anywhere; it is inferred each time by
        ' comparing the displayed text with the encoded original.
        If GenericField3Password.Text = HttpUtility.HtmlEncode(OriginalGenericField3Password.Text) Then
            GenericField3Password.Text = MaskPassword(OriginalGenericField3Password.Text)
            GenericField3VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Else
            GenericField3Password.Text = HttpUtility.HtmlEncode(OriginalGenericField3Password.Text)
            GenericField3VisibilityButton.ImageUrl = "~/images/zoomout.png"

            WhatClicked = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField3Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            NonPasswordBit = "(Title = " + TitleString
            If Not UsernameString = "" Then
                NonPasswordBit = NonPasswordBit + ", Username = " + UsernameString
            End If
            If Not DescriptionString = "" Then
                NonPasswordBit = NonPasswordBit + ", Description = " + DescriptionString
            End If
            WhatClicked = WhatClicked + NonPasswordBit + ")."
            If Not Session("AccessReason") = "" Then
                WhatClicked = WhatClicked + (" Reason: " & Session("AccessReason"))
                If Not Right(Session("AccessReason"), 1) = "." Then
                    WhatClicked = WhatClicked + "."
                End If
            End If
            cs_lib.AddAuditing("Password Viewed", WhatClicked, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as field 1 for GenericField4Password. The field is masked when the displayed
    ''' text equals the encoded OriginalGenericField4Password, and revealed and audited otherwise.
    ''' </summary>
    Protected Sub GenericField4VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField4VisibilityButton.Click
        Dim WhatClicked As String = ""
        Dim TitleString = Title_Field.Text
        Dim DescriptionString = Description.Text
        Dim UsernameString = Username.Text
        Dim NonPasswordBit As String = ""

        If GenericField4Password.Text = HttpUtility.HtmlEncode(OriginalGenericField4Password.Text) Then
            GenericField4Password.Text = MaskPassword(OriginalGenericField4Password.Text)
            GenericField4VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Else
            GenericField4Password.Text = HttpUtility.HtmlEncode(OriginalGenericField4Password.Text)
            GenericField4VisibilityButton.ImageUrl = "~/images/zoomout.png"

            ' The session name and user ID are read on every click, so the audit sentence reflects
            ' whoever is signed in when the click posts back.
            WhatClicked = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField4Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            NonPasswordBit = "(Title = " + TitleString
            If Not UsernameString = "" Then
                NonPasswordBit = NonPasswordBit + ", Username = " + UsernameString
            End If
            If Not DescriptionString = "" Then
                NonPasswordBit = NonPasswordBit + ", Description = " + DescriptionString
            End If
            WhatClicked = WhatClicked + NonPasswordBit + ")."
            If Not Session("AccessReason") = "" Then
                WhatClicked = WhatClicked + (" Reason: " & Session("AccessReason"))
                If Not Right(Session("AccessReason"), 1) = "." Then
                    WhatClicked = WhatClicked + "."
                End If
            End If
            cs_lib.AddAuditing("Password Viewed", WhatClicked, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as field 1 for GenericField5Password, with OriginalGenericField5Password as the
    ''' source and GenericField5Label in the message.
    ''' </summary>
    Protected Sub GenericField5VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField5VisibilityButton.Click
        Dim WhatClicked As String = ""
        Dim TitleString = Title_Field.Text
        Dim DescriptionString = Description.Text
        Dim UsernameString = Username.Text
        Dim NonPasswordBit As String = ""

        If GenericField5Password.Text = HttpUtility.HtmlEncode(OriginalGenericField5Password.Text) Then
            GenericField5Password.Text = MaskPassword(OriginalGenericField5Password.Text)
            GenericField5VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Else
            GenericField5Password.Text = HttpUtility.HtmlEncode(OriginalGenericField5Password.Text)
            GenericField5VisibilityButton.ImageUrl = "~/images/zoomout.png"

            WhatClicked = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField5Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            NonPasswordBit = "(Title = " + TitleString
            If Not UsernameString = "" Then
                NonPasswordBit = NonPasswordBit + ", Username = " + UsernameString
            End If
            If Not DescriptionString = "" Then
                NonPasswordBit = NonPasswordBit + ", Description = " + DescriptionString
            End If
            WhatClicked = WhatClicked + NonPasswordBit + ")."
            ' An empty AccessReason adds nothing, so the sentence ends right after the closing
            ' bracket of the title details.
            If Not Session("AccessReason") = "" Then
                WhatClicked = WhatClicked + (" Reason: " & Session("AccessReason"))
                If Not Right(Session("AccessReason"), 1) = "." Then
                    WhatClicked = WhatClicked + "."
                End If
            End If
            cs_lib.AddAuditing("Password Viewed", WhatClicked, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as field 1 for GenericField6Password, with OriginalGenericField6Password as the
    ''' source and GenericField6Label in the message.
    ''' </summary>
    Protected Sub GenericField6VisibilityButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenericField6VisibilityButton.Click
        Dim WhatClicked As String = ""
        Dim TitleString = Title_Field.Text
        Dim DescriptionString = Description.Text
        Dim UsernameString = Username.Text
        Dim NonPasswordBit As String = ""

        ' Hiding field 6 changes only its text and icon; no audit or notification is written for
        ' that direction.
        If GenericField6Password.Text = HttpUtility.HtmlEncode(OriginalGenericField6Password.Text) Then
            GenericField6Password.Text = MaskPassword(OriginalGenericField6Password.Text)
            GenericField6VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Else
            GenericField6Password.Text = HttpUtility.HtmlEncode(OriginalGenericField6Password.Text)
            GenericField6VisibilityButton.ImageUrl = "~/images/zoomout.png"

            WhatClicked = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password (" & GenericField6Label.Text & ") for '" & Title_Field.Text & "' (" & Session("PasswordList") & "). "
            NonPasswordBit = "(Title = " + TitleString
            If Not UsernameString = "" Then
                NonPasswordBit = NonPasswordBit + ", Username = " + UsernameString
            End If
            If Not DescriptionString = "" Then
                NonPasswordBit = NonPasswordBit + ", Description = " + DescriptionString
            End If
            WhatClicked = WhatClicked + NonPasswordBit + ")."
            If Not Session("AccessReason") = "" Then
                WhatClicked = WhatClicked + (" Reason: " & Session("AccessReason"))
                If Not Right(Session("AccessReason"), 1) = "." Then
                    WhatClicked = WhatClicked + "."
                End If
            End If
            ' Unlike a password copy, a reveal calls AddAuditing only and sends no subscriber
            ' notification.
            cs_lib.AddAuditing("Password Viewed", WhatClicked, Request.QueryString("PasswordListID"), Request.QueryString("PasswordID"))
        End If
    End Sub


End Class
