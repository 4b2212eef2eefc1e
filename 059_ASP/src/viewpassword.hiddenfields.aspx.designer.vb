Option Strict On
Option Explicit On

Partial Public Class passwords_shared_viewpassword
    Inherits System.Web.UI.Page

    '''<summary>
    '''PG_IncludeWordPhrases control.
    '''</summary>
    Protected WithEvents PG_IncludeWordPhrases As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''MinLength control.
    '''</summary>
    Protected WithEvents MinLength As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''MaxLength control.
    '''</summary>
    Protected WithEvents MaxLength As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''LowerCaseChars control.
    '''</summary>
    Protected WithEvents LowerCaseChars As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''UpperCaseChars control.
    '''</summary>
    Protected WithEvents UpperCaseChars As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''NumberChars control.
    '''</summary>
    Protected WithEvents NumberChars As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''IncludeHigherAlphaRatio control.
    '''</summary>
    Protected WithEvents IncludeHigherAlphaRatio As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''IncludeAmbiguousChars control.
    '''</summary>
    Protected WithEvents IncludeAmbiguousChars As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''IncludeSpecialChars control.
    '''</summary>
    Protected WithEvents IncludeSpecialChars As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SpecialChars control.
    '''</summary>
    Protected WithEvents SpecialChars As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''IncludeBrackets control.
    '''</summary>
    Protected WithEvents IncludeBrackets As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''BracketChars control.
    '''</summary>
    Protected WithEvents BracketChars As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''PG_NumberOfWords control.
    '''</summary>
    Protected WithEvents PG_NumberOfWords As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''PG_MaximumWordLength control.
    '''</summary>
    Protected WithEvents PG_MaximumWordLength As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''PG_PrefixAppendWords control.
    '''</summary>
    Protected WithEvents PG_PrefixAppendWords As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''PG_SeparateWordsWith control.
    '''</summary>
    Protected WithEvents PG_SeparateWordsWith As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalPassword control.
    '''</summary>
    Protected WithEvents OriginalPassword As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField1Password control.
    '''</summary>
    Protected WithEvents OriginalGenericField1Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField2Password control.
    '''</summary>
    Protected WithEvents OriginalGenericField2Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField3Password control.
    '''</summary>
    Protected WithEvents OriginalGenericField3Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField4Password control.
    '''</summary>
    Protected WithEvents OriginalGenericField4Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField5Password control.
    '''</summary>
    Protected WithEvents OriginalGenericField5Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField6Password control.
    '''</summary>
    Protected WithEvents OriginalGenericField6Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField7Password control.
    '''</summary>
    Protected WithEvents OriginalGenericField7Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField8Password control.
    '''</summary>
    Protected WithEvents OriginalGenericField8Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField9Password control.
    '''</summary>
    Protected WithEvents OriginalGenericField9Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalGenericField10Password control.
    '''</summary>
    Protected WithEvents OriginalGenericField10Password As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''OriginalUsername control.
    '''</summary>
    Protected WithEvents OriginalUsername As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''BadPasswords control.
    '''</summary>
    Protected WithEvents BadPasswords As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''BadPasswordFound control.
    '''</summary>
    Protected WithEvents BadPasswordFound As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''PasswordVisible control.
    '''</summary>
    Protected WithEvents PasswordVisible As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UsernameVisible control.
    '''</summary>
    Protected WithEvents UsernameVisible As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''PasswordStrengthVisible control.
    '''</summary>
    Protected WithEvents PasswordStrengthVisible As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField1_Visible control.
    '''</summary>
    Protected WithEvents GenericField1_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField2_Visible control.
    '''</summary>
    Protected WithEvents GenericField2_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField3_Visible control.
    '''</summary>
    Protected WithEvents GenericField3_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField4_Visible control.
    '''</summary>
    Protected WithEvents GenericField4_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField5_Visible control.
    '''</summary>
    Protected WithEvents GenericField5_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField6_Visible control.
    '''</summary>
    Protected WithEvents GenericField6_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField7_Visible control.
    '''</summary>
    Protected WithEvents GenericField7_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField8_Visible control.
    '''</summary>
    Protected WithEvents GenericField8_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField9_Visible control.
    '''</summary>
    Protected WithEvents GenericField9_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField10_Visible control.
    '''</summary>
    Protected WithEvents GenericField10_Visible As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField1FieldType control.
    '''</summary>
    Protected WithEvents GenericField1FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField2FieldType control.
    '''</summary>
    Protected WithEvents GenericField2FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField3FieldType control.
    '''</summary>
    Protected WithEvents GenericField3FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField4FieldType control.
    '''</summary>
    Protected WithEvents GenericField4FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField5FieldType control.
    '''</summary>
    Protected WithEvents GenericField5FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField6FieldType control.
    '''</summary>
    Protected WithEvents GenericField6FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField7FieldType control.
    '''</summary>
    Protected WithEvents GenericField7FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField8FieldType control.
    '''</summary>
    Protected WithEvents GenericField8FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField9FieldType control.
    '''</summary>
    Protected WithEvents GenericField9FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField10FieldType control.
    '''</summary>
    Protected WithEvents GenericField10FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''hiddenPasswordField control.
    '''</summary>
    Protected WithEvents hiddenPasswordField As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidingClass control.
    '''</summary>
    Protected WithEvents hidingClass As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''DomainorHostField control.
    '''</summary>
    Protected WithEvents DomainorHostField As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''AddAuditLink control.
    '''</summary>
    Protected WithEvents AddAuditLink As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''PopUpMessage control.
    '''</summary>
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''form1 control.
    '''</summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
