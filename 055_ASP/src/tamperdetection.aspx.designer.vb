Partial Public Class admin_auditing_tamperdetection

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents PopupWindow As Global.Telerik.Web.UI.RadWindowManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents PasswordstateLogo As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents IgnoreImageHelp As Global.System.Web.UI.WebControls.Image
    Protected WithEvents CompareImageHelp As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents IgnoreAllDeletesButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents IgnoreAllModifiedButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ReturnButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents hiddenValues As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents IgnoreAuditButton As Global.System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
