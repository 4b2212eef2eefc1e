' Code-behind page with no logic of its own, holding only references to its markup's head, form
' and Telerik script and AJAX manager controls.
Imports System.Data.SqlClient
Imports cs_lib
Imports System.Web.Script.Serialization
Imports System.Web.UI
Imports System.Web.UI.WebControls

''' <summary>
''' Implementing IRequiresSessionState gives this page read-write access to session state.
''' </summary>
Public Class navigation_passwordgenerator
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' ASP.NET binds these fields to markup controls by matching ID, so renaming a field means
    ''' renaming its control too.
    ''' </summary>
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

End Class
