Partial Class help_admin_default
    Inherits System.Web.UI.Page

End Class
