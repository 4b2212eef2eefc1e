' On the first request only, checks that the session's SetupStage is "Setup Complete", sends
' sessions flagged PassiveNode to setupcomplete_ha.aspx, then clears temporary tables, writes to
' the web config file and ends the session.
Imports cs_lib

Public Class setup_setupcomplete
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager

    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager

    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager

    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents StartButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel

    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Postbacks, such as a StartButton click, skip every check and side effect below.
        If Page.IsPostBack = False Then

            ' These reads run before the Session checks below, which test SetupStage and
            ' PassiveNode.
            Read_SetupStage()
            Read_HighAvailabilityOption()

            If Session("SetupStage") <> "Setup Complete" Then
                ' Redirect without a second argument ends the response, so an unfinished setup
                ' never reaches the cleanup below.
                Response.Redirect("/setup/setupstage.aspx")
            End If

            If Session("PassiveNode") = True Then
                Response.Redirect("setupcomplete_ha.aspx")
            End If

            Setup_CleanupTmpTables()

            WriteGUID1ToWebConfigFile()
            
            ' Abandon runs last, after every step that reads Session, so the next request starts
            ' with a fresh session.
            Session.Abandon()

        End If

    End Sub
End Class
