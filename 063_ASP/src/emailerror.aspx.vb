' Declares the code-behind page for the email error view: fields for its head, script manager,
' image, code block, AJAX panel and form. It also adds typed Profile and ApplicationInstance
' accessors and requires session state.
Imports System.Web.UI
Imports Telerik.Web.UI


Public Class error_emailerror
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager

    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock

    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel

    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Shadows ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Shadows the base member with a version cast to global_asax. The cast throws if the running
    ''' application object is another type.
    ''' </summary>
    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

End Class
