Partial Public Class passwords_documents_adddocument
    Inherits System.Web.UI.Page

End Class
