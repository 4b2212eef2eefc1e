' Code-behind of ~/error/insufficientpermissions4.aspx (missing from the part; its generated class is C#).
Partial Public Class error_insufficientpermissions4
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Declares the server controls of the insufficient-permissions page as WithEvents fields; the
    ''' class handles none of their events.
    ''' </summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents MainNavActions As Global.Telerik.Web.UI.RadComboBox
    ''' <summary>
    ''' These divs are server-side HtmlGenericControls, so page code can show or hide them through
    ''' Visible.
    ''' </summary>
    Protected WithEvents RequestListAccessDiv1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RequestListAccessDiv2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
