Imports System.Web.UI.WebControls

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

End Class
