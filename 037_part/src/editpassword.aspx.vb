' Gives the editpassword page class one Protected WithEvents field for each server control its
' code works with, so handlers can read and set those controls by name and bind to their events
' with Handles clauses. ASP.NET assigns each field the control whose ID matches the field name
' while the control tree is built, so renaming a control ID needs the same rename here or the
' field stays Nothing. The controls fall into Telerik AJAX infrastructure, fixed entry controls, a
' repeated set of controls for each numbered generic field, hidden TextBoxes and inputs that carry
' values across postbacks, validators, and postback buttons. Implementing IRequiresSessionState
' gives requests for the page read and write access to session state.
Imports System.Web
Imports System.Web.SessionState
Imports System.Data
Imports System.Collections.SortedList
Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Web.UI.WebControls
Imports cs_lib
Imports AjaxControlToolkit

Partial Public Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' RadCodeBlock lets server code blocks sit in markup that Telerik AJAX updates, avoiding the
    ''' error raised when a Controls collection containing code blocks is modified.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    ''' <summary>
    ''' Only one script manager may exist on a page, and the Telerik controls declared below depend
    ''' on it to register their client scripts.
    ''' </summary>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    ''' <summary>
    ''' RadAjaxManager decides which controls trigger partial updates of which others; Telerik
    ''' allows one per page.
    ''' </summary>
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents TreePath As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    ''' <summary>
    ''' Setting Visible = False on an HtmlGenericControl drops it and all of its child controls from
    ''' the rendered HTML, so one call on a *Div element hides everything inside it.
    ''' </summary>
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Title_Field As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents TitleDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label9 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UserName_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Username As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' CopyClipboard2 and d_clip_container2 are server-side HtmlGenericControls, so their Visible,
    ''' Attributes and Style can be set from code before rendering.
    ''' </summary>
    Protected WithEvents CopyClipboard2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents UserNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label10 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Description_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Description As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents DescriptionDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label14 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents AccountType_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NodeImage As Global.System.Web.UI.WebControls.Image
    ''' <summary>
    ''' Read together with AccountType_RequiredFieldValidator, which is a CustomValidator and not a
    ''' RequiredFieldValidator, so this combo box gets no automatic non-empty check.
    ''' </summary>
    Protected WithEvents ImageComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents HintButton As Global.System.Web.UI.WebControls.Image
    Protected WithEvents AccountTypeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Generic field 1 offers six input forms of one value: TextBox, free-text TextBox, password
    ''' TextBox with two ImageButtons, RadComboBox, RadioButtonList and RadDatePicker, each with its
    ''' own HtmlGenericControl so code can show or hide each form on its own.
    ''' </summary>
    Protected WithEvents GenericField1Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField1_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField1 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField1TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField1FreeText As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField1FreeTextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField1Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CopyClipboard3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' ImageButton clicks post back and run page validation unless CausesValidation is False, so an
    ''' empty required field elsewhere can block the Click handler.
    ''' </summary>
    Protected WithEvents GenericField1VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField1GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField1PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField1Select As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenericField1SelectDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField1Radio As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents GenericField1RadioDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' RadDatePicker.SelectedDate is a Nullable(Of DateTime) and is Nothing when no date is picked,
    ''' so code must test HasValue before using the value.
    ''' </summary>
    Protected WithEvents GenericField1Date As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents GenericField1DateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField1Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Same control set as generic field 1; names differ only in the number, so any change to the
    ''' field 1 controls needs the matching change here and for field 3.
    ''' </summary>
    Protected WithEvents GenericField2Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField2_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2FreeText As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2FreeTextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CopyClipboard4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField2GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField2PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Select As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenericField2SelectDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Radio As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents GenericField2RadioDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Date As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents GenericField2DateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Generic field 3 declares text, free-text and password forms with a visibility ImageButton,
    ''' and no select, radio or date controls.
    ''' </summary>
    Protected WithEvents GenericField3Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField3_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3FreeText As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3FreeTextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CopyClipboard5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents d_clip_container5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    ''' <summary>
    ''' Password generator settings. CheckBox.Checked is a Boolean, but every TextBox here yields a
    ''' string, so code reading MinLength, MaxLength, PG_NumberOfWords or PG_MaximumWordLength as
    ''' numbers must parse them, and Integer.Parse throws on empty or non-numeric text.
    ''' </summary>
    Protected WithEvents PG_IncludeAlphaSpecial As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents PG_IncludeWordPhrases As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents MinLength As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents MaxLength As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents LowerCaseChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents UpperCaseChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents NumberChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents IncludeHigherAlphaRatio As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents IncludeAmbiguousChars As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents IncludeSpecialChars As Global.System.Web.UI.WebControls.CheckBox
    ''' <summary>
    ''' SpecialChars and BracketChars return exactly what was typed, including duplicates and
    ''' spaces, and nothing here removes them.
    ''' </summary>
    Protected WithEvents SpecialChars As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents IncludeBrackets As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents BracketChars As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_NumberOfWords As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_MaximumWordLength As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_PrefixAppendWords As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PG_SeparateWordsWith As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' A TextBox posts its Text back on every postback, so a value written into any Original* box
    ''' on an earlier request can still be read in a later postback handler after the user has
    ''' changed the visible inputs.
    ''' </summary>
    Protected WithEvents OriginalTitle As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalUsername As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalDescription As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalAccountTypeID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalNotes As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalURL As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalPassword As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalExpiryDate As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Ten Original GenericField boxes, numbered 1 to 10, match the numbering of the _Visible,
    ''' FieldType, PasswordGeneratorID and RequiredFieldValidator sets below.
    ''' </summary>
    Protected WithEvents OriginalGenericField1 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalGenericField2 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalGenericField3 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalGenericField4 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalGenericField5 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalGenericField6 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalGenericField7 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalGenericField8 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalGenericField9 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents OriginalGenericField10 As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' These TextBoxes hold their values only as strings, so a flag written as "True" must be
    ''' compared as that same text when read back.
    ''' </summary>
    Protected WithEvents BadPasswords As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents BadPasswordFound As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents LinkID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PasswordVisible As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents UsernameVisible As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PasswordStrengthVisible As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' One CheckBox for each generic field from 1 to 10; Checked is restored from the postback, so
    ''' its state persists between requests without code rewriting it.
    ''' </summary>
    Protected WithEvents GenericField1_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField2_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField3_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField4_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField5_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField6_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField7_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField8_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField9_Visible As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField10_Visible As Global.System.Web.UI.WebControls.CheckBox
    ''' <summary>
    ''' FieldType and PasswordGeneratorID values are strings like every TextBox value, so code that
    ''' treats one as a number must parse it first.
    ''' </summary>
    Protected WithEvents GenericField1FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField4FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField5FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField6FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField7FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField8FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField9FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField10FieldType As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField1PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField4PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField5PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField6PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField7PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField8PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField9PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField10PasswordGeneratorID As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' A RequiredFieldValidator fails when its control's trimmed value equals InitialValue, which
    ''' defaults to empty, so whitespace-only input also fails; a validator with Enabled set to
    ''' False is skipped and does not affect Page.IsValid.
    ''' </summary>
    Protected WithEvents Title_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents UserName_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents Description_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    ''' <summary>
    ''' Ten validators, one for each generic field from 1 to 10, matching the numbering of the
    ''' Original, _Visible and FieldType sets.
    ''' </summary>
    Protected WithEvents GenericField1_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents GenericField2_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents GenericField3_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents GenericField4_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents GenericField5_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents GenericField6_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents GenericField7_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents GenericField8_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents GenericField9_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents GenericField10_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    ''' <summary>
    ''' Declared as CustomValidator despite its name, so it passes or fails only by what its
    ''' ServerValidate handler or client function sets in IsValid.
    ''' </summary>
    Protected WithEvents AccountType_RequiredFieldValidator As Global.System.Web.UI.WebControls.CustomValidator
    Protected WithEvents URL_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents Password_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents ConfirmPassword_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents ExpiryDate_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents Notes_RequiredFieldValidator As Global.System.Web.UI.WebControls.RequiredFieldValidator
    ''' <summary>
    ''' CompareValidator and RegularExpressionValidator both pass when their input is empty, so a
    ''' required value also needs a RequiredFieldValidator on the same control.
    ''' </summary>
    Protected WithEvents CompareValidator1 As Global.System.Web.UI.WebControls.CompareValidator
    Protected WithEvents RegularExpressionValidator1 As Global.System.Web.UI.WebControls.RegularExpressionValidator
    ''' <summary>
    ''' ValidationSummary lists the ErrorMessage of each failing validator in its own
    ''' ValidationGroup, and validators in other groups do not appear.
    ''' </summary>
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    ''' <summary>
    ''' HtmlInputHidden values are posted as plain strings and can be changed by client script
    ''' before submit, so Value holds whatever the browser last sent.
    ''' </summary>
    Protected WithEvents hiddenPasswordField As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents hidingClass As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents DomainorHostField As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    ''' <summary>
    ''' LinkButtons post back through a JavaScript call, so they do nothing with script disabled,
    ''' and by default they run page validation before raising Click.
    ''' </summary>
    Protected WithEvents StartSaveAndSync As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents AddAuditLink As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Web Forms allows only one server form per page, and the server input controls above must
    ''' render inside it to post their values back.
    ''' </summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
