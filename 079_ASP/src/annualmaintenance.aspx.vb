Partial Class help_annualmaintenance
    Inherits System.Web.UI.Page

End Class
