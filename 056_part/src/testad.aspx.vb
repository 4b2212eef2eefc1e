Partial Class admin_securitygroups_testad
    Inherits System.Web.UI.Page

End Class
