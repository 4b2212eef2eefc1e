''' <summary>
''' Empty page base class that marks the page as needing session state.
''' </summary>
Public Class sessionendprep
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
