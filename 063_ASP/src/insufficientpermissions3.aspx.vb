Partial Public Class error_insufficientpermissions3
    Inherits System.Web.UI.Page

End Class
