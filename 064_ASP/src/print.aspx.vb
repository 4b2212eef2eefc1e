' Shows the emergency access password after recording an audit entry that names the session user.
' Labels are filled with a login URL and the password returned by cs_lib. The print button adds a
' second audit entry. On postbacks the page neither audits the view again nor queries again.
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI.WebControls
Imports System.Web.Mail
Imports System.Configuration.ConfigurationManager
Imports System.Data

Partial Class admin_emergencyaccess_print
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The view is audited only on the first request, so the print postback is not logged as
        ' another view.
        If Page.IsPostBack = False Then

            Call cs_lib.AddAuditing("Emergency Access Event", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") viewed the Emergency Access Password.", 0, 0)

            PopulateFields()

        End If

    End Sub


    Sub PopulateFields()

        Dim dtPasswrd As Data.DataTable = New Data.DataTable
        Dim drPasswrd As Data.DataRow

        dtPasswrd = cs_lib.QueryEmergencyAccessPassword()


        If dtPasswrd.Rows.Count = 0 Then
            ' Redirect ends the response here, so the labels stay empty for a missing record.
            Response.Redirect("/error/recordnotfound.aspx")

        Else
            ' If several rows come back, the last row's password is the one shown.
            For Each drPasswrd In dtPasswrd.Rows

                URLLabel.Text = Session.Item("SiteURL") & "/logins/eaccess.aspx"
                PasswordLabel.Text = drPasswrd("EA_Password")

            Next
        End If

        dtPasswrd.Dispose()

    End Sub


    Protected Sub PrintButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        ' This handler only writes the audit entry.
        Call cs_lib.AddAuditing("Emergency Access Event", HttpContext.Current.Session.Item("FirstName") & " " & HttpContext.Current.Session.Item("Surname") & " (" & HttpContext.Current.Session.Item("UserID") & ") printed the Emergency Access Password details.", 0, 0)
    End Sub
End Class
