Partial Public Class error_aderror
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Server-side references to the controls declared in the page markup; WithEvents lets this
    ''' class attach handlers to them with Handles clauses.
    ''' </summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    ''' <summary>
    ''' The Telerik script manager supplies the client scripts that the Telerik controls on this
    ''' page, such as MainPanel, rely on.
    ''' </summary>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Image3 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Image4 As Global.System.Web.UI.WebControls.Image
    ''' <summary>
    ''' Controls placed inside this Telerik AJAX panel can refresh by partial postback rather than a
    ''' full page reload.
    ''' </summary>
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
