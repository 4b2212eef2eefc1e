Partial Public Class admin_securitygroups_viewadmembers
    Inherits System.Web.UI.Page

End Class
