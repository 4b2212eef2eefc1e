Partial Public Class setup_registrationdetails
    Inherits System.Web.UI.Page

End Class
