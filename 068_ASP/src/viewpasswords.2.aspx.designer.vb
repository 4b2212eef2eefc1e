Partial Public Class passwords_Shared_viewpasswords
    Inherits System.Web.UI.Page

End Class
