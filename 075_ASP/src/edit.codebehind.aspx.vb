Partial Public Class admin_customimages_edit
    Inherits System.Web.UI.Page

End Class
