Imports System.Web.HttpContext
Imports System.Web.HttpApplication

''' <summary>
''' Page for viewing and editing one access note, stored either on a password-list ACL entry or on a
''' password ACL entry, chosen by the query string.
''' </summary>
Public Class passwords_shared_updateaccessnotes
  Inherits System.Web.UI.Page
  Implements System.Web.SessionState.IRequiresSessionState

  Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
  Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
  Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
  Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
  Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
  Protected WithEvents AccessNotes As Global.System.Web.UI.WebControls.TextBox
  Protected WithEvents CancelButton As Global.Telerik.Web.UI.RadButton
  Protected WithEvents SaveButton As Global.Telerik.Web.UI.RadButton
  Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
  Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

  Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
    Get
      Profile = Context.Profile
    End Get
  End Property

  Protected ReadOnly Property ApplicationInstance As ASP.global_asax
    Get
      ApplicationInstance = Context.ApplicationInstance
    End Get
  End Property

  Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    ' Loading only on the first request keeps a postback from overwriting the text the user typed
    ' before SaveButton_Click reads it.
    If Not Page.IsPostBack Then
      cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath)
      QueryAccessNote()

    End If

  End Sub

  Protected Sub QueryAccessNote()

    Dim myTable As New DataTable
    Dim datarow As DataRow

    Try

      ' An absent key returns Nothing, which VB treats as equal to "", so PasswordsACLID is used
      ' whenever PasswordListACLID is missing or empty.
      If Request.QueryString("PasswordListACLID") <> "" Then
        myTable = (cs_lib.QueryPasswordListsACL_AccessNote(Request.QueryString("PasswordListACLID")))
      Else
        myTable = (cs_lib.QueryPasswordsACL_AccessNote(Request.QueryString("PasswordsACLID")))
      End If

      ' With several rows the last one's note wins; with none, the text box keeps its markup
      ' value.
      For Each datarow In myTable.Rows
        AccessNotes.Text = datarow("AccessNotes").ToString()
      Next

    Catch ex As Exception
      ' Passing False does not end the response, so the Finally block still disposes the table.
      Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & Current.Server.UrlEncode(ex.StackTrace), False)
    Finally
      myTable.Dispose()
    End Try

  End Sub

  Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click

    ' Uses the same key choice as QueryAccessNote, so the save writes back to the record that was
    ' loaded.
    If Request.QueryString("PasswordListACLID") <> "" Then
      cs_lib.UpdatePasswordListsACL_AccessNote(Request.QueryString("PasswordListACLID"), AccessNotes.Text)
    Else
      cs_lib.UpdatePasswordsACL_AccessNote(Request.QueryString("PasswordsACLID"), AccessNotes.Text)
    End If

    Dim sb As String = "Close_Window();"
    ' The key "CloseWindow" stops the script being registered twice, and True wraps it in script
    ' tags.
    System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", sb.ToString(), True)

  End Sub

End Class
