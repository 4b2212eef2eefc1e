' Logs a user out on the first, non-postback load of this popup. It removes the session's user ID
' from the application-wide active user list and drops that user's entries from the last-activity
' list. It can also swap the logo, then blanks the session's login keys and marks every password
' list as unauthenticated. Both application lists are shared by all requests, so they are changed
' only between Application.Lock and UnLock.
Imports System.Web.UI

Imports Telerik.Web.UI
Imports System.Web.UI.WebControls

Imports Telerik.Web.UI.GridExcelBuilder
Imports Telerik.Web.UI.PivotGridExcelBuilder
Imports Telerik.Web.UI.ExportInfrastructure
Imports Telerik.Web.UI.HtmlChart
Imports Telerik.Charting

Imports Infragistics.Documents.Report

Imports InstaSightBase.Common

Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.Configuration
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Web.UI.WebControls.WebControl

Imports System.Security.Cryptography

Imports System.Drawing.Image
Imports System.Drawing.Imaging
Imports System.Drawing.ColorTranslator
Imports System.DirectoryServices

Imports MailKit.Net.Smtp
Imports MailKit.Security
Imports MailKit.Search

Imports MimeKit
Imports MimeKit.Text

Imports QRCoder

Imports Infragistics.WebUI
Imports Infragistics.WebUI.UltraWebChart
Imports Infragistics.WebUI.Shared
Imports Infragistics.WebUI.Misc
Imports Infragistics.WebUI.UltraWebGrid
Imports Infragistics.WebUI.UltraWebNavigator
Imports Infragistics.Excel
Imports Infragistics.WebUI.UltraWebGauge
Imports Newtonsoft
Imports System.Net.Mail
Imports System.Web.Profile
Imports System.Web.SessionState


Partial Public Class loggedoutpopup
    Inherits System.Web.UI.Page
    Implements IRequiresSessionState


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'clear all custom session variables

        If Not Me.Page.IsPostBack Then

            Dim TimeOutValue As String

            TimeOutValue = "1440"
            ' Session.Timeout is in minutes, so 1440 keeps this session alive for 24 hours.
            Session.Timeout = CInt(TimeOutValue)


            'remove user id from active users
            If System.Web.HttpContext.Current.Session("UserID") <> "" Then
                If Not CType(System.Web.HttpContext.Current.Application("ActiveUsers"), List(Of String)) Is Nothing Then
                    ' The lock serializes this removal with any other writer that also locks
                    ' Application before touching the shared list.
                    Application.Lock()
                    DirectCast(Application("ActiveUsers"), List(Of String)).Remove(CStr(Session("UserID")))
                    Application.UnLock()
                End If

                Dim LastActiveSessionTimeRemoveAll As List(Of String) = HttpContext.Current.Application("LastActiveSessionTime")
                If Not LastActiveSessionTimeRemoveAll Is Nothing Then
                    Application.Lock()

                    ' Removes every entry whose text contains the user ID anywhere, unless it also
                    ' contains a longer ID of another active user.
                    Dim LoggedOutID As String = Session("UserID")
                    Dim Active_Users As List(Of String) = Application("ActiveUsers")
                    ' Example: if ID 12 logs out while 123 is active, an entry containing 123 is
                    ' kept because it holds another active ID that itself contains 12, but an
                    ' entry holding only 12 is removed.
                    LastActiveSessionTimeRemoveAll.RemoveAll(Function(x As String) x.Contains(LoggedOutID) AndAlso (Active_Users Is Nothing OrElse Not Active_Users.Exists(Function(u As String) u IsNot Nothing AndAlso u <> LoggedOutID AndAlso u.Contains(LoggedOutID) AndAlso x.Contains(u))))

                    Application.UnLock()
                End If
            End If

            'use logo corresponding to the name of the company database
            If Request.QueryString("DialogLogoFileName") <> "" Then
                ' The query value is appended unchanged to the logos folder path, and when it is
                ' empty the logo keeps the src from its markup.
                Logo.Attributes("src") = "/images/logos/" & Request.QueryString("DialogLogoFileName").ToString
            End If

            ' These resets must come after the cleanup above, because that cleanup still reads
            ' Session("UserID").
            Session("UserID") = ""
            Session("Authenticated") = ""
            Session("HomePage_Records") = Nothing
            Session("GoogleTFSecretKey") = Nothing
            Session("GoogleADAuthenticated") = ""
            Session.Item("RadFilter_SearchTerm") = ""

            'reset authentication for password lists
            For i = 0 To Session.Count - 1
                ' The text may appear anywhere in the key, not just at its start. Assigning to an
                ' existing key leaves Session.Count unchanged, so the index loop stays in range.
                If Session.Keys(i).ToString.IndexOf("PasswordListAuthenticated_") <> -1 Then
                    Session(Session.Keys(i).ToString) = False
                End If
            Next

        End If

    End Sub


End Class
