''' <summary>The CSV import of forms-based user accounts: as importcsv.aspx, with a Password column.</summary>
Public Class admin_users_importcsvforms
    Inherits admin_users_importcsv

    Protected Overrides ReadOnly Property FormsAccounts As Boolean
        Get
            Return True
        End Get
    End Property

End Class
