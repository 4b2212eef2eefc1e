Partial Public Class setup_createadminaccountforms
    Inherits System.Web.UI.Page

End Class
