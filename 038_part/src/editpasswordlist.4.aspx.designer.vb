Partial Public Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page
    
End Class
