''' <summary>
''' Declares no members of its own, so it behaves exactly as the inherited ASP.NET Page class.
''' </summary>
Public Class error_sdebug
    Inherits System.Web.UI.Page

End Class
