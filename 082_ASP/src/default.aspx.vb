Partial Public Class admin_securityadmins_default
    Inherits System.Web.UI.Page

End Class
