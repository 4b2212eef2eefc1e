Partial Public Class upgrades_step1

    '''<summary>
    '''Head1 control.
    '''</summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''RadScriptManager1 control.
    '''</summary>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager

    '''<summary>
    '''RadCodeBlock1 control.
    '''</summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock

    '''<summary>
    '''RadAjaxManager1 control.
    '''</summary>
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager

    '''<summary>
    '''Image2 control.
    '''</summary>
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Image1 control.
    '''</summary>
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''HAInstanceDiv control.
    '''</summary>
    Protected WithEvents HAInstanceDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''Image3 control.
    '''</summary>
    Protected WithEvents Image3 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''RadTabStrip1 control.
    '''</summary>
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip

    '''<summary>
    '''UpgradeProgress control.
    '''</summary>
    Protected WithEvents UpgradeProgress As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UpgradePage control.
    '''</summary>
    Protected WithEvents UpgradePage As Global.Telerik.Web.UI.RadPageView

    '''<summary>
    '''RadMultiPage1 control.
    '''</summary>
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage

    '''<summary>
    '''StatusLabel control.
    '''</summary>
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''loadingImage1 control.
    '''</summary>
    Protected WithEvents loadingImage1 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''CancelButton control.
    '''</summary>
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''StartUpgradeButton control.
    '''</summary>
    Protected WithEvents StartUpgradeButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''MainPanel control.
    '''</summary>
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel

    '''<summary>
    '''BackupFilePath control.
    '''</summary>
    Protected WithEvents BackupFilePath As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''BackupsToKeep control.
    '''</summary>
    Protected WithEvents BackupsToKeep As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''BackupUsername control.
    '''</summary>
    Protected WithEvents BackupUsername As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''BackupPassword control.
    '''</summary>
    Protected WithEvents BackupPassword As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''BackupFileName control.
    '''</summary>
    Protected WithEvents BackupFileName As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''DownloadButton control.
    '''</summary>
    Protected WithEvents DownloadButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ExtractBuildButton control.
    '''</summary>
    Protected WithEvents ExtractBuildButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''BackupWebButton control.
    '''</summary>
    Protected WithEvents BackupWebButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''BackupDBButton control.
    '''</summary>
    Protected WithEvents BackupDBButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''RemoveOldFilesButton control.
    '''</summary>
    Protected WithEvents RemoveOldFilesButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''DeleteOldBuildButton control.
    '''</summary>
    Protected WithEvents DeleteOldBuildButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''CopyNewBuildButton control.
    '''</summary>
    Protected WithEvents CopyNewBuildButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''StopWindowsServiceButton control.
    '''</summary>
    Protected WithEvents StopWindowsServiceButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''UpgradeValid control.
    '''</summary>
    Protected WithEvents UpgradeValid As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''PopUpMessage control.
    '''</summary>
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''form1 control.
    '''</summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
