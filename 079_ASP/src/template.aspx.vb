Partial Class help_template
    Inherits System.Web.UI.Page

End Class
