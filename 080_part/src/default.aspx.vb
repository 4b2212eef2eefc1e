' An admin reporting page checks access on every request and checks the referrer on first load. It
' then turns the report picked in a radio list into a CSV written straight to the response. The
' click handler sets a session flag, writes an audit entry that names the user from session
' values, and passes a query result to CreateCSVfile with Response.Output as the writer. The
' report cases differ only in the audit text, the data source, a one-letter code and the array of
' column names passed last.
Imports System.Web

Public Class admin_reporting_default
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadioButtonList1 As Global.System.Web.UI.WebControls.RadioButtonList
    ''' <summary>
    ''' The button is declared WithEvents so that the Handles clause on RunReportButton_Click can
    ''' bind the click handler to it.
    ''' </summary>
    Protected WithEvents RunReportButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            ' CType throws an InvalidCastException if the context profile is not a DefaultProfile.
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The access check runs on every request, the report button's postback included. The
        ' referrer check runs only on the first: a postback comes from this page.
        'can the user access this resource?
        QuerySessionStatus(Page.Request.Url.AbsolutePath)
        If Not Page.IsPostBack Then
            ' The allowed referrer is passed as an array, so more paths could be added here
            ' without changing the call.
            ValidateReferringPage(New String() {"/defaultshell.aspx"})

        End If
    End Sub

    Protected Sub RunReportButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunReportButton.Click
        ' SelectedValue is an empty string when no item is selected, so no case matches and the
        ' handler writes neither an audit entry nor a CSV.
        Dim strReport As String = RadioButtonList1.SelectedValue

        ' The flag is set before the Select, so it is set even when no report matches.
        Session("ReportRunning") = True

        ' Each case string must exactly match the value of a RadioButtonList1 item, including
        ' case, because Select Case compares strings with the default binary comparison.
        Select Case strReport
            ' The audit entry is added before the export, so it is recorded even if the CSV step
            ' fails afterwards. The message is built as first name, space, surname, then the user
            ' ID in brackets, giving for example "First Last (7) exported General Audit Report to
            ' a csv file."
            Case "Audit Records - General"
                'audit this event
                AddAuditing("Reporting", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") exported General Audit Report to a csv file.", 0, 0)

                'call the create CSV subroutine
                CreateCSVfile(False, QueryAuditing_Admin_Reporting("General"), "G", "", "", "", Response.Output, True, New String() {""})

            ' This case calls the same auditing query as the General report but passes the
            ' "Passwords" key.
            Case "Audit Records - Passwords"
                'audit this event
                AddAuditing("Reporting", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") exported Password & Password List Audit Report to a csv file.", 0, 0)

                'call the create CSV subroutine
                CreateCSVfile(False, QueryAuditing_Admin_Reporting("Passwords"), "G", "", "", "", Response.Output, True, New String() {""})

            Case "Password List Permissions"
                'audit this event
                AddAuditing("Reporting", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") exported Password List Permissions Report to a csv file.", 0, 0)

                'call the create CSV subroutine
                CreateCSVfile(False, ExportPermissionsReport("", False), "g", "", "", "", Response.Output, True, New String() {""})

            ' This is the only case that passes one column name, PasswordID, in the last array;
            ' the others pass an array holding one empty string.
            Case "Enumerated Password Permissions"
                'audit this event
                AddAuditing("Reporting", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") exported Enumerated Password Permissions Report to a csv file.", 0, 0)

                'call the create CSV subroutine
                CreateCSVfile(False, ExportEnumeratedPasswordsPermissionsReport("0"), "g", "", "", "", Response.Output, True, New String() {"PasswordID"})

            ' The last array here lists two column names, PasswordID and PasswordListID.
            Case "Password Strength Compliance Report"
                'audit this event
                AddAuditing("Reporting", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") exported Password Strength Compliance Report to a csv file.", 0, 0)

                'call the create CSV subroutine
                CreateCSVfile(False, PasswordStrengthReport_Admin(New String() {""}), "d", "", "", "", Response.Output, True, New String() {"PasswordID", "PasswordListID"})

            Case "Security Group Membership"
                'audit this event
                AddAuditing("Reporting", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") exported Security Group Membership Report to a csv file.", 0, 0)

                'call the create CSV subroutine
                CreateCSVfile(False, ExportSecurityGroupsMemberships_Admin(), "d", "", "", "", Response.Output, True, New String() {""})

            ' QueryUsersForExporting gets an array holding one empty string, the same form used
            ' for PasswordStrengthReport_Admin.
            Case "User Accounts"
                'audit this event
                AddAuditing("Reporting", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") exported all User Accounts Report to a csv file.", 0, 0)

                'call the create CSV subroutine
                CreateCSVfile(False, QueryUsersForExporting(New String() {""}), "g", "", "", "", Response.Output, True, New String() {""})

        End Select


    End Sub
End Class
