Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Configuration
Imports System.Web

Partial Class passwords_shared_accessrequestprep
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Only on the first load, it looks up the access request named by the AccessRequestID query
    ''' value, copies its fields into session and sends the user to addpermissions.aspx with them;
    ''' with no matching row it goes to accessrequestcompleted.aspx.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            Dim sql As String
            Dim redirectString As String = ""
            Dim ex As Exception
            Dim objConnection As OleDbConnection = Nothing
            Dim objCommand As OleDbCommand = Nothing
            Dim objDataReader As OleDbDataReader = Nothing

            Try

                ' The SQLOLEDB provider is put in front of the configured connection string
                ' because an OleDb connection needs a Provider entry.
                objConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                objConnection.Open()

                sql = "SELECT * FROM [AccessRequests] WHERE AccessRequestID = ?"
                objCommand = New OleDbCommand(sql, objConnection)
                ' OleDb binds parameters by position, so this value fills the single ? placeholder
                ' and the name given here is not matched.
                objCommand.Parameters.AddWithValue("@AccessRequestID", Request.QueryString("AccessRequestID"))
                objDataReader = objCommand.ExecuteReader()

                If objDataReader.HasRows Then

                    While objDataReader.Read()
                        Session("PasswordList") = objDataReader("PasswordList")
                        Session("Title") = objDataReader("Title")
                        Session("Permissions") = objDataReader("Permissions")
                        Session("Requesting_UserID") = objDataReader("UserID")
                        Session("Requesting_Username") = objDataReader("Username")
                        ' Each value is URL-encoded so characters such as & or spaces keep the
                        ' query string intact, for example a title "A & B" becomes "A+%26+B";
                        ' passing False does not end the request, so the Finally block still runs.
                        Response.Redirect("addpermissions.aspx?AccessRequestID=" & Server.UrlEncode(Request.QueryString("AccessRequestID")) & "&NavFromEmail=" & Server.UrlEncode(Request.QueryString("NavFromEmail")) & "&PasswordListID=" & Server.UrlEncode(objDataReader("PasswordListID").ToString()) & "&PasswordList=" & Server.UrlEncode(objDataReader("PasswordList").ToString()) & "&PasswordID=" & Server.UrlEncode(objDataReader("PasswordID").ToString()) & "&Title=" & Server.UrlEncode(objDataReader("Title").ToString()), False)

                    End While

                Else

                    ' Permission has already been actioned
                    Response.Redirect("accessrequestcompleted.aspx", False)

                End If

            Catch ex

                If ex.Message = "RedirectException" Then
                    HttpContext.Current.Response.Redirect(redirectString, True)
                Else
                    ' Any other failure, such as the connection not opening or a column missing,
                    ' sends the user to the custom error page.
                    HttpContext.Current.Response.Redirect("/error/customerror.aspx", False)
                End If

            Finally

                ' Each object is checked for Nothing because the failure may come before it is
                ' created, and they are disposed in reverse order of creation.
                If objDataReader IsNot Nothing Then objDataReader.Dispose()
                If objCommand IsNot Nothing Then objCommand.Dispose()
                If objConnection IsNot Nothing Then objConnection.Dispose()

            End Try

        End If

    End Sub

End Class
