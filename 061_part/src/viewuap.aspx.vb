' Shows the user acceptance policy text from QueryUserAcceptancePolicy and records the user's
' answer in session state. On first load it fills the policy label and picks the buttons: only
' Continue when Session("PolicyAlertOption") is "Mandatory", otherwise Accept and Cancel. Each
' button handler sets Session("PolicyReadForActiveSession") and registers a startup script that
' calls a client-side function.
Imports System
Imports System.Web.UI.Page
Imports System.Web.SessionState
Imports System.Configuration.Configuration
Imports Telerik.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web
Imports cs_lib
Imports System.IO.File
Imports System.Web.HttpServerUtility
Imports System.Net.WebRequestMethods
Imports System.Drawing.Color
Imports System.Drawing.Image
Imports System.Web.ScriptManager
Imports System.Data

Public Class viewuap
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Runs only on the first request, so button postbacks do not reload the policy or reset
        ' the button choice.
        If Not Page.IsPostBack Then
            QuerySystemWideUAP()

            If (Session("PolicyAlertOption") = "Mandatory") Then
                AcceptButton.Visible = False
                CancelButton.Visible = False
                ContinueButton.Visible = True
            Else
                AcceptButton.Visible = True
                CancelButton.Visible = True
                ContinueButton.Visible = False
            End If
        End If
    End Sub

    Public Sub QuerySystemWideUAP()
        Dim UapStr As String = ""
        Dim uapDt As New DataTable

        uapDt = QueryUserAcceptancePolicy()

        If uapDt.Rows.Count = 0 Then
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=QuerySystemWideUAP")
        Else
            ' Each row overwrites the label, so with several rows the last row's text is shown.
            For Each uapData As DataRow In uapDt.Rows
                UserAcceptancePolicy.Text = uapData.Item("UserAcceptancePolicy").ToString
            Next
        End If

        uapDt.Dispose()

    End Sub

    Protected Sub AcceptButton_Click(sender As Object, e As EventArgs) Handles AcceptButton.Click

        ' UAPAccepted runs only when the PassiveNode flag is False, but the session flag below is
        ' set either way.
        If Session("PassiveNode") = False Then
            UAPAccepted()
        End If

        Session("PolicyReadForActiveSession") = "True"
        System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType, "AcceptPolicy", "Accept_Clicked();", True)

    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click

        Session("PolicyReadForActiveSession") = "False"
        System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType, "RejectPolicy", "Cancel_Clicked();", True)

    End Sub

    Protected Sub ContinueButton_Click(sender As Object, e As EventArgs) Handles ContinueButton.Click

        ' Unlike Accept, Continue sets the session flag without calling UAPAccepted.
        Session("PolicyReadForActiveSession") = "True"
        System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType, "AcceptPolicy", "Continue_Clicked();", True)

    End Sub

End Class
