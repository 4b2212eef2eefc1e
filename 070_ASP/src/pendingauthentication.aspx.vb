Partial Class navigation_pendingauthentication
    Inherits System.Web.UI.Page

End Class
