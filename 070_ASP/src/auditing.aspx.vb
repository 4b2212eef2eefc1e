Partial Public Class navigation_auditing
    Inherits System.Web.UI.Page

End Class
