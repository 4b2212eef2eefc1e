Option Strict On
Option Explicit On

Partial Public Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState
    
End Class
