' Base page class that preferences/resetpassword.aspx inherits; no part holds it.
Public Class MyBasePage
    Inherits System.Web.UI.Page

End Class
