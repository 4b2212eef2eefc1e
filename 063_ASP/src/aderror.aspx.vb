Partial Public Class error_aderror
    Inherits System.Web.UI.Page

End Class
