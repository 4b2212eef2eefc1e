Partial Public Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Empty constructor; Visual Basic implicitly calls the base Page constructor first.
    ''' </summary>
    Public Sub New()
    End Sub

End Class
