Partial Public Class _default

    '''<summary>
    '''RadCodeBlock1 control.
    '''</summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock

    '''<summary>
    '''Head1 control.
    '''</summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''RadScriptManager1 control.
    '''</summary>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager

    '''<summary>
    '''PopupWindow control.
    '''</summary>
    Protected WithEvents PopupWindow As Global.Telerik.Web.UI.RadWindowManager

    '''<summary>
    '''RadAjaxManager1 control.
    '''</summary>
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager

    '''<summary>
    '''PasswordstateLogo control.
    '''</summary>
    Protected WithEvents PasswordstateLogo As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''PassiveNodeMessage control.
    '''</summary>
    Protected WithEvents PassiveNodeMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''BuildLabel control.
    '''</summary>
    Protected WithEvents BuildLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''BuildDiv control.
    '''</summary>
    Protected WithEvents BuildDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''NewBuildLabel control.
    '''</summary>
    Protected WithEvents NewBuildLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''NewBuildDiv control.
    '''</summary>
    Protected WithEvents NewBuildDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''NoEmails control.
    '''</summary>
    Protected WithEvents NoEmails As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''QueuedEmailsDiv control.
    '''</summary>
    Protected WithEvents QueuedEmailsDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''AnnualMaintenanceLabel control.
    '''</summary>
    Protected WithEvents AnnualMaintenanceLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''AnnualMaintenanceDiv control.
    '''</summary>
    Protected WithEvents AnnualMaintenanceDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''PendingAccessRequestsLabel control.
    '''</summary>
    Protected WithEvents PendingAccessRequestsLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''A1 control.
    '''</summary>
    Protected WithEvents A1 As Global.System.Web.UI.HtmlControls.HtmlAnchor

    '''<summary>
    '''PendingAccessRequestsDiv control.
    '''</summary>
    Protected WithEvents PendingAccessRequestsDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''TrialDaysLeft control.
    '''</summary>
    Protected WithEvents TrialDaysLeft As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''A3 control.
    '''</summary>
    Protected WithEvents A3 As Global.System.Web.UI.HtmlControls.HtmlAnchor

    '''<summary>
    '''TrialDaysLeftDiv control.
    '''</summary>
    Protected WithEvents TrialDaysLeftDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ClearClipboardButton control.
    '''</summary>
    Protected WithEvents ClearClipboardButton As Global.Telerik.Web.UI.RadButton

    '''<summary>
    '''ActiveUsersLabel control.
    '''</summary>
    Protected WithEvents ActiveUsersLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''A2 control.
    '''</summary>
    Protected WithEvents A2 As Global.System.Web.UI.HtmlControls.HtmlAnchor

    '''<summary>
    '''ActiveUsersDiv control.
    '''</summary>
    Protected WithEvents ActiveUsersDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ResetPasswordButton control.
    '''</summary>
    Protected WithEvents ResetPasswordButton As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''AD_UI1 control.
    '''</summary>
    Protected WithEvents AD_UI1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''LogoutButton control.
    '''</summary>
    Protected WithEvents LogoutButton As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''RadMenu1 control.
    '''</summary>
    Protected WithEvents RadMenu1 As Global.Telerik.Web.UI.RadMenu

    '''<summary>
    '''RadCodeBlock2 control.
    '''</summary>
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock

    '''<summary>
    '''PopUpMessage control.
    '''</summary>
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''form1 control.
    '''</summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
End Class
