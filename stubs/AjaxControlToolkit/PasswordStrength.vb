' Stand-in for AjaxControlToolkit's PasswordStrength extender (type skeleton).
Namespace AjaxControlToolkit
    Public Class PasswordStrength
        Inherits System.Web.UI.Control
    End Class
End Namespace
