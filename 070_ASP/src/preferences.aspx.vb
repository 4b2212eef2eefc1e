' Gives the page typed access to the request's profile and application object by casting the
' untyped values held in Context.
Partial Public Class navigation_preferences
    Inherits System.Web.UI.Page

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            ' CType throws InvalidCastException if the running application object is not this
            ' type.
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

End Class
