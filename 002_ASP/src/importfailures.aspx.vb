Partial Public Class passwords_shared_importfailures
    Inherits System.Web.UI.Page

End Class
