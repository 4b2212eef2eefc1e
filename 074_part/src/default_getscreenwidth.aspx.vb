Imports Telerik.Web.UI
Imports Telerik.Web.UI.GridExcelBuilder
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Net.Mail

Partial Class passwords_shared_default_getscreenwidth
    Inherits System.Web.UI.Page

End Class
