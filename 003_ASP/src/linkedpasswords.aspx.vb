Imports System.Web

Partial Class passwords_shared_linkedpasswords
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Items added here are kept across postbacks, so filling the list again on a postback would
    ''' show each password list twice.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            QueryLinkedPasswords()
        End If
    End Sub

    Protected Sub QueryLinkedPasswords()

        Dim cs As String = ""
        Dim linkedPasswordList As New DataTable
        Dim listBoxCount As Integer = 0
        Dim alreadyAddedPassword As Boolean = False

        Try
            ' The LinkID query value goes straight to the lookup; the rows that come back drive
            ' everything below.
            linkedPasswordList = cs_lib.QueryLinkedPasswords(Request.QueryString("LinkID")) ' Grab all lists linked to the other passwords
            For Each linkedPasswordListRow As DataRow In linkedPasswordList.Rows
                ' The column is compared as text, so only a value that prints as "False" passes; a
                ' null prints as empty and is skipped.
                If linkedPasswordListRow("Folder").ToString() = "False" Then ' Don't show a link that came through on a folder, as this is not supported yet.
                    If linkedPasswordListRow("Permissions") = "M" Or linkedPasswordListRow("Permissions") = "A" Then ' Only add to list if the user has access.
                        Dim listItem As New Telerik.Web.UI.RadListBoxItem
                        listItem.Text = linkedPasswordListRow("PasswordList")
                        listItem.Value = linkedPasswordListRow("PasswordListID")

                        ' A null or empty file name falls back to the default key icon.
                        If linkedPasswordListRow("ImageFileName") Is DBNull.Value Or linkedPasswordListRow("ImageFileName").ToString = "" Then
                            listItem.ImageUrl = "/images/bullet_key.png"
                        Else
                            listItem.ImageUrl = "/images/LookupImages/" & linkedPasswordListRow("ImageFileName").ToString ' Point to the custom graphic stored on the Web
                        End If
                        ' listBoxCount always equals the item count, so each insert appends and
                        ' the query's row order is kept.
                        PasswordLists.Items.Insert(listBoxCount, listItem)
                        listBoxCount += 1
                    End If
                End If
            Next
        Catch ex As Exception
            ' Passing False does not end the response, so the Finally block still runs and the
            ' page lifecycle carries on.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), False)
        Finally
            ' If the query throws, this is still the empty table made at declaration, so there is
            ' always something to dispose.
            linkedPasswordList.Dispose()
        End Try


    End Sub

End Class
