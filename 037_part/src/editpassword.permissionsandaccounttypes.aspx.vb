Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Class passwords_Shared_editpassword
    Inherits Page
    Implements System.Web.SessionState.IRequiresSessionState

#Region "Queries"
    ''' <summary>
    ''' Reads the ACL rows for the query string's PasswordID and stores the user's permission in
    ''' Session("Permission"), which Page_Load checks right after this call. With no rows the user
    ''' is redirected to an error page, and Redirect without a second argument ends the response.
    ''' </summary>
    Private Sub QueryIfUserHasPermissions()
        Dim dtGetPermissionForUser As New DataTable
        Dim drDataRow As DataRow
        ' The ACL query takes a string array, so the single ID is wrapped in a one-element array.
        Dim strPasswordID(0) As String
        strPasswordID(0) = Request.QueryString("PasswordID")
        dtGetPermissionForUser = cs_lib.QueryPasswordsACLForUser(strPasswordID)
        If dtGetPermissionForUser.Rows.Count = 0 Then
            If Request.QueryString("ViewPassword") IsNot Nothing Then
                ' CBool throws on text that is not a Boolean. "ViewPassword=true" goes to the
                ' permissions4 page with the full query string forwarded, while "false" or a
                ' missing key goes to the permissions2 page.
                If CBool(Request.QueryString("ViewPassword")) Then
                    Response.Redirect("/error/insufficientpermissions4.aspx?" & Request.QueryString.ToString)
                Else
                    Response.Redirect("/error/insufficientpermissions2.aspx")
                End If
            Else
                Response.Redirect("/error/insufficientpermissions2.aspx")
            End If
        Else
            ' Each row overwrites the session value, so with several rows the last row's
            ' Permissions wins.
            For Each drDataRow In dtGetPermissionForUser.Rows
                Session("Permission") = drDataRow("Permissions")
            Next
        End If
        dtGetPermissionForUser.Dispose()
    End Sub
    ''' <summary>
    ''' Fills ImageComboBox with every account type and selects the one whose ID matches
    ''' strAccountTypeID. It then finds the domain-or-host field and shows or hides the Windows sync
    ''' controls. Any exception redirects to the custom error page.
    ''' </summary>
    Private Sub QueryAccountTypes(strAccountTypeID As String)
        Dim strErrorMessage As String = ""
        Dim strAccountType As String = ""
        Dim dtGetAccountTypes As New DataTable
        Dim drDataRow As DataRow
        ' Inserting from index 1 keeps index 0 ahead of the loaded types, which follow in query
        ' order.
        Dim iteminsert As Integer = 1
        Dim blnAccountTypeSelected As Boolean = False
        Try
            Dim strSearchCriteria(0) As String
            strSearchCriteria(0) = ""
            dtGetAccountTypes = cs_lib.QueryAccountTypes(strSearchCriteria)

            For Each drDataRow In dtGetAccountTypes.Rows
                Dim rcbiAccountTypeItem As New RadComboBoxItem
                rcbiAccountTypeItem.Text = drDataRow("AccountType")
                rcbiAccountTypeItem.Value = drDataRow("AccountTypeID")
                rcbiAccountTypeItem.ImageUrl = "/images/LookupImages/" & drDataRow("ImageFileName").ToString
                ' The match is done on text, so the ID "3" selects only the row whose
                ' AccountTypeID converts to "3". That selection sets strAccountType, which the
                ' Windows check below relies on.
                If strAccountTypeID = drDataRow("AccountTypeID").ToString Then
                    rcbiAccountTypeItem.Selected = True
                    ImageComboBox.Width = "285"
                    NodeImage.ImageUrl = rcbiAccountTypeItem.ImageUrl
                    NodeImage.Visible = True
                    strAccountType = drDataRow("AccountType")
                End If
                ImageComboBox.Items.Insert(iteminsert, rcbiAccountTypeItem)
                iteminsert = iteminsert + 1
            Next

            ' The first visible field whose label, lowercased, equals "domain or host" wins. If
            ' fields 2 and 5 both match, the value is "GenericField2". If none match, the value is
            ' left unchanged.
            If LCase(GenericField1Label.Text) = "domain or host" And GenericField1Div.Visible Then
                DomainorHostField.Value = "GenericField1"
            ElseIf LCase(GenericField2Label.Text) = "domain or host" And GenericField2Div.Visible Then
                DomainorHostField.Value = "GenericField2"
            ElseIf LCase(GenericField3Label.Text) = "domain or host" And GenericField3Div.Visible Then
                DomainorHostField.Value = "GenericField3"
            ElseIf LCase(GenericField4Label.Text) = "domain or host" And GenericField4Div.Visible Then
                DomainorHostField.Value = "GenericField4"
            ElseIf LCase(GenericField5Label.Text) = "domain or host" And GenericField5Div.Visible Then
                DomainorHostField.Value = "GenericField5"
            ElseIf LCase(GenericField6Label.Text) = "domain or host" And GenericField6Div.Visible Then
                DomainorHostField.Value = "GenericField6"
            ElseIf LCase(GenericField7Label.Text) = "domain or host" And GenericField7Div.Visible Then
                DomainorHostField.Value = "GenericField7"
            ElseIf LCase(GenericField8Label.Text) = "domain or host" And GenericField8Div.Visible Then
                DomainorHostField.Value = "GenericField8"
            ElseIf LCase(GenericField9Label.Text) = "domain or host" And GenericField9Div.Visible Then
                DomainorHostField.Value = "GenericField9"
            ElseIf LCase(GenericField10Label.Text) = "domain or host" And GenericField10Div.Visible Then
                DomainorHostField.Value = "GenericField10"
            End If

            'CheckPasswordButton should only show if the selected account is a windows AD account.
            If strAccountType = "Windows" And Not strAccountTypeID = "0" And UserNameDiv.Visible And AccountTypeDiv.Visible And Not DomainorHostField.Value = "" Then
                ' All five conditions must hold: the type text is exactly "Windows", the ID is not
                ' "0", both sections are visible, and a domain-or-host field was found.
                CheckPasswordButton.Visible = True
                SaveAndSyncButton.Visible = True
                SaveAndSyncDivider.Visible = True
                RadTabStrip1.FindTabByText("Automatic Password Rotation").Visible = True
                'only show sync enabled if settings dictate that they can.
                If Session("ShowActiveDirectoryActions") = "True" Then
                    ' When ShowActiveDirectoryActions is "True" the second sync pair is shown, and
                    ' for any other value the first pair is shown, so exactly one pair appears.
                    SyncEnabledDiv2.Visible = True
                    SyncEnabledImage2.Visible = True
                    SyncEnabledDiv1.Visible = False
                    SyncEnabledImage1.Visible = False
                Else
                    SyncEnabledDiv2.Visible = False
                    SyncEnabledImage2.Visible = False
                    SyncEnabledDiv1.Visible = True
                    SyncEnabledImage1.Visible = True
                End If
            Else
                CheckPasswordButton.Visible = False
                SaveAndSyncButton.Visible = False
                SaveAndSyncDivider.Visible = False
                ' FindTabByText needs a tab with exactly this text. If it is missing, the
                ' resulting exception is caught below and leads to the error redirect.
                RadTabStrip1.FindTabByText("Automatic Password Rotation").Visible = False
                'if the account is not AD, neither sync enabled box should show.
                SyncEnabledDiv2.Visible = False
                SyncEnabledImage2.Visible = False
                SyncEnabledDiv1.Visible = False
                SyncEnabledImage1.Visible = False
            End If
        Catch ex As Exception
            ' Passing False lets the request keep running instead of ending it here. Finally still
            ' disposes the table after the redirect is set.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx", False)
        Finally
            dtGetAccountTypes.Dispose()
        End Try

    End Sub
#End Region
End Class
