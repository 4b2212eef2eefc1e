Partial Public Class passwords_handshake_declined
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Control references only: the class declares no methods and no Handles clauses, so none of
    ''' these controls is handled by code in this class.
    ''' </summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ButtonPanel As Global.Telerik.Web.UI.RadAjaxPanel
    ''' <summary>
    ''' Declared without a click handler in this class.
    ''' </summary>
    Protected WithEvents CloseButton As Global.Telerik.Web.UI.RadButton

End Class
