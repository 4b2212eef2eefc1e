Partial Class admin_auditing_comparetamper
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Labels and highlight styles are set only on the first load and kept across postbacks by
        ' view state.
        If Not Page.IsPostBack Then

            'Check to see that the LoggedInUser session variable is not empty
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            PopulateFields("")

        End If

    End Sub

    '****************************************************************************************************************
    'SUB:		PopulateFields
    'Purpose:	Gather "Before" and "After" data from the events that are linked to each other for easy comparison
    '			Study the data fields and if there is differences in the Before and After data then
    '			Highlight those fields so you can see what changed
    '****************************************************************************************************************
    Sub PopulateFields(ByVal strNavigation As String)
        Dim strSQL As String = ""

        Dim dtMyDataTable As New DataTable
        Dim drMyDataRow As DataRow
        Dim strDataSource As String = ""

        'Populate the tables
        dtMyDataTable = QueryAuditLogTamperRecords(Request.QueryString.Item("AuditID"))

        'Check to see if the audit data exists
        If dtMyDataTable.Rows.Count = 0 Then

            'Redirect to the record not found page due to incorrect or tampered with Audit ID
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=PopulateFields")

        Else

            'Loop through each row in the table and show the relevant info in the fields
            For Each drMyDataRow In dtMyDataTable.Rows

                'Some older audit events do not have the GUID field populated
                Dim strGUID() As String = drMyDataRow.Item("GUID").ToString.Split("¿"c)

                'Check to if GUID field empty
                If drMyDataRow.Item("GUID").ToString() = "" Then
                    ' In this branch every non-empty value in the right column differs from the
                    ' blank or fixed text here, so that field gets highlighted.
                    AuditID1.Text = HttpUtility.HtmlEncode(Request.QueryString.Item("AuditID"))
                    AuditDate1.Text = ""
                    UserID1.Text = ""
                    FirstName1.Text = ""
                    Surname1.Text = ""
                    Activity1.Text = ""
                    Description1.Text = "GUID Tracking field in table has been deleted by someone"
                    IPAddress1.Text = ""
                    PasswordListID1.Text = ""
                    PasswordID1.Text = ""
                Else
                    'everything ok as standard
                    AuditID1.Text = HttpUtility.HtmlEncode(Request.QueryString.Item("AuditID"))
                    ' The stored tracking string must split on "¿" into at least nine parts in
                    ' this fixed order. Fewer parts raise IndexOutOfRangeException here, and
                    ' reordering the fields would pair the wrong labels for comparison.
                    AuditDate1.Text = HttpUtility.HtmlEncode(strGUID(0).ToString())
                    UserID1.Text = HttpUtility.HtmlEncode(strGUID(1).ToString())
                    FirstName1.Text = HttpUtility.HtmlEncode(strGUID(2).ToString())
                    Surname1.Text = HttpUtility.HtmlEncode(strGUID(3).ToString())
                    Activity1.Text = HttpUtility.HtmlEncode(strGUID(4).ToString())
                    Description1.Text = HttpUtility.HtmlEncode(strGUID(5).ToString())
                    IPAddress1.Text = HttpUtility.HtmlEncode(strGUID(6).ToString())
                    PasswordListID1.Text = HttpUtility.HtmlEncode(strGUID(7).ToString())
                    PasswordID1.Text = HttpUtility.HtmlEncode(strGUID(8).ToString())
                End If

                AuditID2.Text = HttpUtility.HtmlEncode(Request.QueryString.Item("AuditID"))
                AuditDate2.Text = HttpUtility.HtmlEncode(drMyDataRow.Item("AuditDate").ToString())
                UserID2.Text = HttpUtility.HtmlEncode(drMyDataRow.Item("UserID").ToString())
                FirstName2.Text = HttpUtility.HtmlEncode(drMyDataRow.Item("FirstName").ToString())
                Surname2.Text = HttpUtility.HtmlEncode(drMyDataRow.Item("Surname").ToString())
                Activity2.Text = HttpUtility.HtmlEncode(drMyDataRow.Item("Activity").ToString())
                Description2.Text = HttpUtility.HtmlEncode(drMyDataRow.Item("Description").ToString())
                IPAddress2.Text = HttpUtility.HtmlEncode(drMyDataRow.Item("IPAddress").ToString())
                PasswordListID2.Text = HttpUtility.HtmlEncode(drMyDataRow.Item("PasswordListID").ToString())
                PasswordID2.Text = HttpUtility.HtmlEncode(drMyDataRow.Item("PasswordID").ToString())

                'Highlight any HTML data fields where the before and after Audit Data has changed
                If Not IsDate(AuditDate1.Text) OrElse CDate(AuditDate1.Text) <> CDate(drMyDataRow.Item("AuditDate")) Then
                    HighlightField(AuditDate1)
                    HighlightField(AuditDate2)
                    ShowDifferenceImage(AuditDateImage)
                End If
                If UserID1.Text <> UserID2.Text Then
                    HighlightField(UserID1)
                    HighlightField(UserID2)
                    ShowDifferenceImage(UserIDImage)
                End If
                If FirstName1.Text <> FirstName2.Text Then
                    HighlightField(FirstName1)
                    HighlightField(FirstName2)
                    ShowDifferenceImage(FirstNameImage)
                End If
                If Surname1.Text <> Surname2.Text Then
                    HighlightField(Surname1)
                    HighlightField(Surname2)
                    ShowDifferenceImage(SurnameImage)
                End If
                If Activity1.Text <> Activity2.Text Then
                    HighlightField(Activity1)
                    HighlightField(Activity2)
                    ShowDifferenceImage(ActivityImage)
                End If
                If Description1.Text <> Description2.Text Then
                    HighlightField(Description1)
                    HighlightField(Description2)
                    ShowDifferenceImage(DescriptionImage)
                End If
                If IPAddress1.Text <> IPAddress2.Text Then
                    HighlightField(IPAddress1)
                    HighlightField(IPAddress2)
                    ShowDifferenceImage(IPAddressImage)
                End If
                If PasswordListID1.Text <> PasswordListID2.Text Then
                    HighlightField(PasswordListID1)
                    HighlightField(PasswordListID2)
                    ShowDifferenceImage(PasswordListIDImage)
                End If
                If PasswordID1.Text <> PasswordID2.Text Then
                    HighlightField(PasswordID1)
                    HighlightField(PasswordID2)
                    ShowDifferenceImage(PasswordIDImage)
                End If

            Next

        End If

        'Dispose of the datatable as we are finished with it
        dtMyDataTable.Dispose()

    End Sub

    '****************************************************************************************************************
    'SUB:		HighlightField
    'PURPOSE:	This routine is triggered any time 2 fields are being compared and one is different from the another
    '			and it accepts the calling field or LABEL field object which it then sets the appropriate properties
    '			to highlight the field and visually represents through the UI that a difference has been found
    '****************************************************************************************************************
    Sub HighlightField(ByVal objMyField As Object)
        ' These calls are late-bound on Object, so the argument must expose ForeColor, BackColor
        ' and Font or a runtime error follows.
        objMyField.ForeColor = System.Drawing.Color.White
        ' RGB 79,129,189 is hex 4f81bd, the same colour HighlightField2 uses.
        objMyField.BackColor = System.Drawing.Color.FromArgb(79, 129, 189)
        objMyField.Font.Bold = True
    End Sub

    Sub HighlightField2(ByVal objMyField As Object)
        ' This sets the same look through inline CSS, for controls that have a Style collection
        ' rather than WebControl colour properties.
        objMyField.Style("color") = "White"
        objMyField.Style("background-color") = "#4f81bd"
        objMyField.Style("font-weight") = "Bold"
    End Sub

    '****************************************************************************************************************
    'SUB:		ShowDifferenceImage
    'PURPOSE:	This sub shows a differency image to highlight where there is differences in fields
    '****************************************************************************************************************
    Sub ShowDifferenceImage(ByVal objMyField As Object)
        ' The Image control resolves "~" against the application root.
        objMyField.ImageURL = "~/images/compare_different.png"
    End Sub

End Class
