Partial Public Class passwords_handshake_declined
    Inherits System.Web.UI.Page

End Class
