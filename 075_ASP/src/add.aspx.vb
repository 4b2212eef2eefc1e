Partial Public Class admin_customimages_add
    Inherits System.Web.UI.Page

End Class
