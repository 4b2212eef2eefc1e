''' <summary>
''' Edits a Password List template: the add page's code with a PasswordListTemplateID.
''' </summary>
Partial Public Class passwords_templates_edit
    Inherits passwords_templates_add

End Class
