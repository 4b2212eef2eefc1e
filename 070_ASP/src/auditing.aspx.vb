Partial Public Class navigation_auditing
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Each Protected WithEvents field is set by ASP.NET to the markup control whose ID matches its
    ''' name, so a field with no matching control stays Nothing.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    ''' <summary>
    ''' WithEvents lets methods of this class attach to the control's events through Handles
    ''' clauses, and those handlers stop firing if it is removed.
    ''' </summary>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadToolTipManager1 As Global.Telerik.Web.UI.RadToolTipManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents PasswordListComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents ActivityTypeComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents BeginDatePicker As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents EndDatePicker As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents SearchButton As Global.Telerik.Web.UI.RadButton
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    ''' <summary>
    ''' Field order here has no effect on layout or nesting, which come from the markup.
    ''' </summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
