/*
 * Adds a password record from a form page, with an optional generated password, and then resets
 * the form so another record can be entered right away. GeneratePasswordButton_Click builds a
 * password from the generator option controls and puts it into the password, confirmation and
 * copy-to-clipboard controls. SaveAddButton_Click can screen the password against a bad-password
 * table, depending on two session flags, before it hands off to SavePasswordAddAnother.
 * SavePasswordAddAnother reads the ten generic field values by their type codes and, when
 * compliance is mandatory and the password is visible, enforces the minimum strength stored in
 * session. It then saves through cs_lib.AddPassword, clears the form, refreshes the grid in the
 * top frame and updates the strength image. Policy values come from session state, and the list id
 * comes from the query string.
 */
using System;
using System.Collections.Generic;
using System.Web.UI;
using System.Web.UI.WebControls;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Telerik.Web.UI;

public partial class passwords_shared_addpassword : System.Web.UI.Page, System.Web.SessionState.IRequiresSessionState
{
    /// <summary>
    /// Passes every generator option straight to RandomPassword.Generate. The four numeric text
    /// boxes (minimum length, maximum length, number of words, maximum word length) go through
    /// Conversions.ToInteger, so text that is not a number makes the conversion throw before any
    /// password is generated.
    /// </summary>
    protected void GeneratePasswordButton_Click(object sender, ImageClickEventArgs e)
    {
        string Generated_Password;
        string script;
        Generated_Password = RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, Conversions.ToInteger(MinLength.Text), Conversions.ToInteger(MaxLength.Text), LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked, SpecialChars.Text, IncludeBrackets.Checked, BracketChars.Text, Conversions.ToInteger(PG_NumberOfWords.Text), Conversions.ToInteger(PG_MaximumWordLength.Text), PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text);
        // ASP.NET does not write the Text of a TextBox in Password mode back to the browser. The
        // else branch therefore puts the generated value into the rendered "value" attribute so
        // the masked boxes still arrive filled in.
        if (Password.TextMode == TextBoxMode.SingleLine)
        {
            Password.Text = Generated_Password;
            ConfirmPassword.Text = Generated_Password;
            // The generated value is kept in a custom "PasswordValue" attribute on the copy
            // control, so the copy control carries the same password as the visible boxes in both
            // modes.
            CopyClipboard.Attributes["PasswordValue"] = Generated_Password;
            Password.Focus();
        }
        else
        {
            // Both the password box and the confirmation box get the same value, so the pair
            // matches when the form is submitted.
            Password.Attributes.Add("value", Generated_Password);
            ConfirmPassword.Attributes.Add("value", Generated_Password);
            CopyClipboard.Attributes["PasswordValue"] = Generated_Password;
            Password.Focus();
        }
        // Registers a client call to BeginPasswordCheckCompliance that runs once the response
        // renders, so the browser checks the new value against the compliance rules. The key
        // "CloseWindow" is the same one the rejection path in SavePasswordAddAnother uses.
        script = "BeginPasswordCheckCompliance();";
        ScriptManager.RegisterStartupScript(this, this.GetType(), "CloseWindow", script, true);
    }
    
    
    /// <summary>
    /// The bad-password screen runs only when Session["PreventBadPasswordUse"] equals "True" and
    /// Session["BadPasswordStrengthIndicator"] is not "5". Both comparisons are late-bound and
    /// case-sensitive, so a value such as "true" skips the check and the record is saved without
    /// screening.
    /// </summary>
    protected void SaveAddButton_Click(object sender, EventArgs e)
    {
        if ((Conversions.ToBoolean(Operators.AndObject(Operators.CompareObjectEqual(Session["PreventBadPasswordUse"], "True", false), Operators.CompareObjectNotEqual(Session["BadPasswordStrengthIndicator"], "5", false)))))
        {
            string PasswordPhrase;
            // CheckForBadPasswords returns an empty string when nothing matched. Any other result
            // blocks the save.
            PasswordPhrase = cs_lib.CheckForBadPasswords(Password.Text, BadPasswordsDataTable);
            if ((Operators.CompareString(PasswordPhrase, "", false) != 0))
            {
                // The alert is the only response here. SavePasswordAddAnother is not called, so
                // nothing is stored and the form keeps what the user typed.
                RadAjaxManager1.Alert("A \'Bad Password\' has been detected, and settings for this Password List are preventing you from saving the record. Please specify a different password.");
            }
            else
            {
                SavePasswordAddAnother();
            }
        }
        else
        {
            SavePasswordAddAnother();
        }
    }
    
    /// <summary>
    /// Runs for both the screened and the unscreened save. Its strength check is separate from the
    /// bad-password screen in SaveAddButton_Click: it reads the BadPasswordFound control rather
    /// than the bad-password table.
    /// </summary>
    public void SavePasswordAddAnother()
    {
        // Line breaks are stripped from the editor content before it is cut to 8000 characters for
        // saving, so the limit is counted without them. For example, "a\r\nb" is stored as "ab".
        RadEditor1.Content = RadEditor1.Content.Replace("\n", "").Replace("\r", "");
        string strength_ImageURL;
        int strength;
        int mandatory;
        string strength_MandatoryImageURL;
        string strengthRequired;
        // strength starts at 0 and is only recalculated inside the mandatory-compliance branch. On
        // the other path it stays 0, and the final switch then shows the level-0 image.
        strength = 0;
        strength_ImageURL = "";
        strengthRequired = "";
        mandatory = 0;
        // Each generic value stays null unless its type code matches one of the six codes, so an
        // empty or unknown code sends null to AddPassword for that field.
        object GenericField1Value = null;
        object GenericField2Value = null;
        object GenericField3Value = null;
        object GenericField4Value = null;
        object GenericField5Value = null;
        object GenericField6Value = null;
        object GenericField7Value = null;
        object GenericField8Value = null;
        object GenericField9Value = null;
        object GenericField10Value = null;
        string GenericField1FieldTypeValue;
        // The type code chooses which of six input controls holds the field's value: 1 the plain
        // text box, 2 free text, 3 password, 4 the select list, 5 the radio list and 6 the date
        // picker.
        GenericField1FieldTypeValue = GenericField1FieldType.Text;
        // Conversions.ToString(1) gives "1", and the comparison is ordinal, so codes such as " 1"
        // or "01" match nothing and leave the value null.
        if ((Operators.CompareString(GenericField1FieldTypeValue, Conversions.ToString(1), false) == 0))
        {
            GenericField1Value = GenericField1.Text;
        }
        else if ((Operators.CompareString(GenericField1FieldTypeValue, Conversions.ToString(2), false) == 0))
        {
            GenericField1Value = GenericField1FreeText.Text;
        }
        else if ((Operators.CompareString(GenericField1FieldTypeValue, Conversions.ToString(3), false) == 0))
        {
            GenericField1Value = GenericField1Password.Text;
        }
        else if ((Operators.CompareString(GenericField1FieldTypeValue, Conversions.ToString(4), false) == 0))
        {
            GenericField1Value = GenericField1Select.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField1FieldTypeValue, Conversions.ToString(5), false) == 0))
        {
            GenericField1Value = GenericField1Radio.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField1FieldTypeValue, Conversions.ToString(6), false) == 0))
        {
            // The date picker's DbSelectedDate is stored as an object, unlike the string values
            // from the other five controls.
            GenericField1Value = GenericField1Date.DbSelectedDate;
        }
        // Field 2 uses the same code-to-control mapping as field 1, with its own set of controls.
        string GenericField2FieldTypeValue;
        GenericField2FieldTypeValue = GenericField2FieldType.Text;
        if ((Operators.CompareString(GenericField2FieldTypeValue, Conversions.ToString(1), false) == 0))
        {
            GenericField2Value = GenericField2.Text;
        }
        else if ((Operators.CompareString(GenericField2FieldTypeValue, Conversions.ToString(2), false) == 0))
        {
            GenericField2Value = GenericField2FreeText.Text;
        }
        else if ((Operators.CompareString(GenericField2FieldTypeValue, Conversions.ToString(3), false) == 0))
        {
            GenericField2Value = GenericField2Password.Text;
        }
        else if ((Operators.CompareString(GenericField2FieldTypeValue, Conversions.ToString(4), false) == 0))
        {
            GenericField2Value = GenericField2Select.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField2FieldTypeValue, Conversions.ToString(5), false) == 0))
        {
            GenericField2Value = GenericField2Radio.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField2FieldTypeValue, Conversions.ToString(6), false) == 0))
        {
            GenericField2Value = GenericField2Date.DbSelectedDate;
        }
        // Field 3 follows the same mapping. Each field is handled on its own, so different fields
        // can have different type codes.
        string GenericField3FieldTypeValue;
        GenericField3FieldTypeValue = GenericField3FieldType.Text;
        if ((Operators.CompareString(GenericField3FieldTypeValue, Conversions.ToString(1), false) == 0))
        {
            GenericField3Value = GenericField3.Text;
        }
        else if ((Operators.CompareString(GenericField3FieldTypeValue, Conversions.ToString(2), false) == 0))
        {
            GenericField3Value = GenericField3FreeText.Text;
        }
        else if ((Operators.CompareString(GenericField3FieldTypeValue, Conversions.ToString(3), false) == 0))
        {
            GenericField3Value = GenericField3Password.Text;
        }
        else if ((Operators.CompareString(GenericField3FieldTypeValue, Conversions.ToString(4), false) == 0))
        {
            GenericField3Value = GenericField3Select.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField3FieldTypeValue, Conversions.ToString(5), false) == 0))
        {
            GenericField3Value = GenericField3Radio.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField3FieldTypeValue, Conversions.ToString(6), false) == 0))
        {
            GenericField3Value = GenericField3Date.DbSelectedDate;
        }
        string GenericField4FieldTypeValue;
        GenericField4FieldTypeValue = GenericField4FieldType.Text;
        if ((Operators.CompareString(GenericField4FieldTypeValue, Conversions.ToString(1), false) == 0))
        {
            GenericField4Value = GenericField4.Text;
        }
        else if ((Operators.CompareString(GenericField4FieldTypeValue, Conversions.ToString(2), false) == 0))
        {
            GenericField4Value = GenericField4FreeText.Text;
        }
        else if ((Operators.CompareString(GenericField4FieldTypeValue, Conversions.ToString(3), false) == 0))
        {
            GenericField4Value = GenericField4Password.Text;
        }
        else if ((Operators.CompareString(GenericField4FieldTypeValue, Conversions.ToString(4), false) == 0))
        {
            GenericField4Value = GenericField4Select.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField4FieldTypeValue, Conversions.ToString(5), false) == 0))
        {
            GenericField4Value = GenericField4Radio.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField4FieldTypeValue, Conversions.ToString(6), false) == 0))
        {
            GenericField4Value = GenericField4Date.DbSelectedDate;
        }
        string GenericField5FieldTypeValue;
        GenericField5FieldTypeValue = GenericField5FieldType.Text;
        if ((Operators.CompareString(GenericField5FieldTypeValue, Conversions.ToString(1), false) == 0))
        {
            GenericField5Value = GenericField5.Text;
        }
        else if ((Operators.CompareString(GenericField5FieldTypeValue, Conversions.ToString(2), false) == 0))
        {
            GenericField5Value = GenericField5FreeText.Text;
        }
        else if ((Operators.CompareString(GenericField5FieldTypeValue, Conversions.ToString(3), false) == 0))
        {
            GenericField5Value = GenericField5Password.Text;
        }
        else if ((Operators.CompareString(GenericField5FieldTypeValue, Conversions.ToString(4), false) == 0))
        {
            GenericField5Value = GenericField5Select.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField5FieldTypeValue, Conversions.ToString(5), false) == 0))
        {
            GenericField5Value = GenericField5Radio.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField5FieldTypeValue, Conversions.ToString(6), false) == 0))
        {
            GenericField5Value = GenericField5Date.DbSelectedDate;
        }
        // Field 6 follows the same mapping as field 1.
        string GenericField6FieldTypeValue;
        GenericField6FieldTypeValue = GenericField6FieldType.Text;
        if ((Operators.CompareString(GenericField6FieldTypeValue, Conversions.ToString(1), false) == 0))
        {
            GenericField6Value = GenericField6.Text;
        }
        else if ((Operators.CompareString(GenericField6FieldTypeValue, Conversions.ToString(2), false) == 0))
        {
            GenericField6Value = GenericField6FreeText.Text;
        }
        else if ((Operators.CompareString(GenericField6FieldTypeValue, Conversions.ToString(3), false) == 0))
        {
            GenericField6Value = GenericField6Password.Text;
        }
        else if ((Operators.CompareString(GenericField6FieldTypeValue, Conversions.ToString(4), false) == 0))
        {
            GenericField6Value = GenericField6Select.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField6FieldTypeValue, Conversions.ToString(5), false) == 0))
        {
            GenericField6Value = GenericField6Radio.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField6FieldTypeValue, Conversions.ToString(6), false) == 0))
        {
            GenericField6Value = GenericField6Date.DbSelectedDate;
        }
        string GenericField7FieldTypeValue;
        GenericField7FieldTypeValue = GenericField7FieldType.Text;
        if ((Operators.CompareString(GenericField7FieldTypeValue, Conversions.ToString(1), false) == 0))
        {
            GenericField7Value = GenericField7.Text;
        }
        else if ((Operators.CompareString(GenericField7FieldTypeValue, Conversions.ToString(2), false) == 0))
        {
            GenericField7Value = GenericField7FreeText.Text;
        }
        else if ((Operators.CompareString(GenericField7FieldTypeValue, Conversions.ToString(3), false) == 0))
        {
            GenericField7Value = GenericField7Password.Text;
        }
        else if ((Operators.CompareString(GenericField7FieldTypeValue, Conversions.ToString(4), false) == 0))
        {
            GenericField7Value = GenericField7Select.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField7FieldTypeValue, Conversions.ToString(5), false) == 0))
        {
            GenericField7Value = GenericField7Radio.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField7FieldTypeValue, Conversions.ToString(6), false) == 0))
        {
            GenericField7Value = GenericField7Date.DbSelectedDate;
        }
        string GenericField8FieldTypeValue;
        GenericField8FieldTypeValue = GenericField8FieldType.Text;
        if ((Operators.CompareString(GenericField8FieldTypeValue, Conversions.ToString(1), false) == 0))
        {
            GenericField8Value = GenericField8.Text;
        }
        else if ((Operators.CompareString(GenericField8FieldTypeValue, Conversions.ToString(2), false) == 0))
        {
            GenericField8Value = GenericField8FreeText.Text;
        }
        else if ((Operators.CompareString(GenericField8FieldTypeValue, Conversions.ToString(3), false) == 0))
        {
            GenericField8Value = GenericField8Password.Text;
        }
        else if ((Operators.CompareString(GenericField8FieldTypeValue, Conversions.ToString(4), false) == 0))
        {
            GenericField8Value = GenericField8Select.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField8FieldTypeValue, Conversions.ToString(5), false) == 0))
        {
            GenericField8Value = GenericField8Radio.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField8FieldTypeValue, Conversions.ToString(6), false) == 0))
        {
            GenericField8Value = GenericField8Date.DbSelectedDate;
        }
        string GenericField9FieldTypeValue;
        GenericField9FieldTypeValue = GenericField9FieldType.Text;
        if ((Operators.CompareString(GenericField9FieldTypeValue, Conversions.ToString(1), false) == 0))
        {
            GenericField9Value = GenericField9.Text;
        }
        else if ((Operators.CompareString(GenericField9FieldTypeValue, Conversions.ToString(2), false) == 0))
        {
            GenericField9Value = GenericField9FreeText.Text;
        }
        else if ((Operators.CompareString(GenericField9FieldTypeValue, Conversions.ToString(3), false) == 0))
        {
            GenericField9Value = GenericField9Password.Text;
        }
        else if ((Operators.CompareString(GenericField9FieldTypeValue, Conversions.ToString(4), false) == 0))
        {
            GenericField9Value = GenericField9Select.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField9FieldTypeValue, Conversions.ToString(5), false) == 0))
        {
            GenericField9Value = GenericField9Radio.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField9FieldTypeValue, Conversions.ToString(6), false) == 0))
        {
            GenericField9Value = GenericField9Date.DbSelectedDate;
        }
        // Field 10 is the last one. All ten values are read before the strength check, even when
        // that check later rejects the save.
        string GenericField10FieldTypeValue;
        GenericField10FieldTypeValue = GenericField10FieldType.Text;
        if ((Operators.CompareString(GenericField10FieldTypeValue, Conversions.ToString(1), false) == 0))
        {
            GenericField10Value = GenericField10.Text;
        }
        else if ((Operators.CompareString(GenericField10FieldTypeValue, Conversions.ToString(2), false) == 0))
        {
            GenericField10Value = GenericField10FreeText.Text;
        }
        else if ((Operators.CompareString(GenericField10FieldTypeValue, Conversions.ToString(3), false) == 0))
        {
            GenericField10Value = GenericField10Password.Text;
        }
        else if ((Operators.CompareString(GenericField10FieldTypeValue, Conversions.ToString(4), false) == 0))
        {
            GenericField10Value = GenericField10Select.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField10FieldTypeValue, Conversions.ToString(5), false) == 0))
        {
            GenericField10Value = GenericField10Radio.SelectedValue;
        }
        else if ((Operators.CompareString(GenericField10FieldTypeValue, Conversions.ToString(6), false) == 0))
        {
            GenericField10Value = GenericField10Date.DbSelectedDate;
        }
        // The strength check runs only when both Session["ComplianceMandatory"] and the hidden
        // PasswordVisible text convert to true. The single & evaluates both conversions, so
        // PasswordVisible.Text must hold boolean text even when the session flag is false.
        if ((Conversions.ToBoolean(Session["ComplianceMandatory"].ToString()) & Conversions.ToBoolean(PasswordVisible.Text)))
        {
            {
                // Scores the password with the policy values held in session: weightings,
                // preferred length, per-class minimums and the upper-and-lower-case requirement.
                // The image and label switches below cover scores 0 to 4.
                strength = cs_lib.getPasswordStrength(Password.Text, Conversions.ToString(Session["CalculationWeightings"]), Conversions.ToInteger(Session["PreferredPasswordLength"]), Conversions.ToInteger(Session["MinimumLowerCaseCharacters"]), Conversions.ToInteger(Session["MinimumNumericCharacters"]), Conversions.ToInteger(Session["MinimumSymbolCharacters"]), Conversions.ToInteger(Session["MinimumUpperCaseCharacters"]), Conversions.ToBoolean(Session["RequiresUpperAndLowerCase"]));
                mandatory = Conversions.ToInteger(Session["PasswordStrengthCompliance"]);
                // The save is rejected when the score is below the mandatory level or when
                // BadPasswordFound holds exactly "True". For example, a score of 2 against a
                // mandatory level of 3 is rejected, and the message names "Strong".
                if (((strength < mandatory) | (Operators.CompareString(BadPasswordFound.Text, "True", false) == 0)))
                {
                    // Chooses the image for the score the password actually reached. A score
                    // outside 0 to 4 leaves the URL as an empty string.
                    switch (strength)
                    {
                        case 0:
                            {
                                strength_ImageURL = "/images/pstrength0_l.png";
                                break;
                            }

                        case 1:
                            {
                                strength_ImageURL = "/images/pstrength1_l.png";
                                break;
                            }

                        case 2:
                            {
                                strength_ImageURL = "/images/pstrength2_l.png";
                                break;
                            }

                        case 3:
                            {
                                strength_ImageURL = "/images/pstrength3_l.png";
                                break;
                            }

                        case 4:
                            {
                                strength_ImageURL = "/images/pstrength4_l.png";
                                break;
                            }
                    }
                    
                    // Turns the required level into the word shown in the alert. A level outside 0
                    // to 4 leaves the word empty.
                    switch (mandatory)
                    {
                        case 0:
                            {
                                strengthRequired = "Very Poor";
                                break;
                            }

                        case 1:
                            {
                                strengthRequired = "Poor";
                                break;
                            }

                        case 2:
                            {
                                strengthRequired = "Average";
                                break;
                            }

                        case 3:
                            {
                                strengthRequired = "Strong";
                                break;
                            }

                        case 4:
                            {
                                strengthRequired = "Excellent";
                                break;
                            }
                    }
                    
                    MainPasswordStrengthImage.ImageUrl = strength_ImageURL;
                    // On rejection nothing is saved and the fields are not cleared. The client
                    // compliance check is registered again so the browser shows the shortfall.
                    RadAjaxManager1.Alert("Mandatory Password Strength Compliance of \'" + strengthRequired + "\' has not met. Please use a stronger Password.");
                    string script;
                    script = "BeginPasswordCheckCompliance();";
                    ScriptManager.RegisterStartupScript(this, this.GetType(), "CloseWindow", script, true);
                }
                else
                {
                    // This is the compliant path. It builds the same values and makes the same
                    // save as the else branch of the outer if; only the strength score differs
                    // afterwards.
                    string AutoGenerateEmailAlertsValue;
                    string AutoGenerateExpiredTime;
                    AutoGenerateEmailAlertsValue = "";
                    AutoGenerateExpiredTime = "";
                    // The alert setting is stored as two flags joined by a colon, taken from the
                    // first two list items; for example, only the first item selected gives
                    // "True:False". The list needs at least two items for these indexes to exist.
                    if ((Operators.CompareString(AutoGenerateEmailAlerts.Items[0].Selected.ToString(), "True", false) == 0))
                    {
                        AutoGenerateEmailAlertsValue = "True";
                    }
                    else
                    {
                        AutoGenerateEmailAlertsValue = "False";
                    }
                    
                    
                    if ((Operators.CompareString(AutoGenerateEmailAlerts.Items[1].Selected.ToString(), "True", false) == 0))
                    {
                        AutoGenerateEmailAlertsValue += ":True";
                    }
                    else
                    {
                        AutoGenerateEmailAlertsValue += ":False";
                    }
                    
                    // The expiry time is the two combo values joined by a colon. For example, hour
                    // "9" and minute "30" give "9:30", with no padding added here.
                    AutoGenerateExpiredTime = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue;
                    // An image id is passed only when the selection is neither "-" nor empty;
                    // otherwise 0 is sent. A selection that is not numeric would make
                    // Conversions.ToInteger throw.
                    if ((!(Operators.CompareString(ImageComboBox.SelectedValue, "-", false) == 0) & !(Operators.CompareString(ImageComboBox.SelectedValue, "", false) == 0)))
                    {
                        // Strings.Left returns the whole content when it is shorter than 8000
                        // characters. The list id is read from the PasswordListID query string and
                        // must be an integer, and the list name comes from
                        // Session["PasswordList"].
                        cs_lib.AddPassword(Title_Field.Text, Username.Text, Description.Text, GenericField1Value, GenericField2Value, GenericField3Value, GenericField4Value, GenericField5Value, GenericField6Value, GenericField7Value, GenericField8Value, GenericField9Value, GenericField10Value, Conversions.ToInteger(ImageComboBox.SelectedValue), Strings.Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, Conversions.ToString(Session["PasswordList"]), Conversions.ToInteger(Request.QueryString["PasswordListID"]), true, AutoGenerateExpiredPassword.Checked, AutoGenerateExpiredTime, AutoGenerateAddDays.Text, AutoGenerateUnlockAD.Checked, AutoGenerateEmailAlertsValue);
                    }
                    else
                    {
                        cs_lib.AddPassword(Title_Field.Text, Username.Text, Description.Text, GenericField1Value, GenericField2Value, GenericField3Value, GenericField4Value, GenericField5Value, GenericField6Value, GenericField7Value, GenericField8Value, GenericField9Value, GenericField10Value, 0, Strings.Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, Conversions.ToString(Session["PasswordList"]), Conversions.ToInteger(Request.QueryString["PasswordListID"]), true, AutoGenerateExpiredPassword.Checked, AutoGenerateExpiredTime, AutoGenerateAddDays.Text, AutoGenerateUnlockAD.Checked, AutoGenerateEmailAlertsValue);
                    }
                    
                    // These steps follow AddPassword, so they run only if the save returns
                    // normally. ClearFields empties the form for the next entry, and the script
                    // refreshes the passwords grid in the frame named shell_frame with a success
                    // message.
                    ClearFields();
                    Title_Field.Focus();
                    string Javascript_Text;
                    Javascript_Text = "top.frames[\'shell_frame\'].refreshPasswordsGrid(\'Password successfully added.\');";
                    ScriptManager.RegisterStartupScript(this, this.GetType(), "Javascript", Javascript_Text, true);
                }
            }
        }
        else
        {
            // No compliance check on this path, so weak passwords are saved as entered and
            // strength stays 0. The save steps repeat those of the compliant branch.
            string AutoGenerateEmailAlertsValue;
            string AutoGenerateExpiredTime;
            AutoGenerateEmailAlertsValue = "";
            AutoGenerateExpiredTime = "";
            if ((Operators.CompareString(AutoGenerateEmailAlerts.Items[0].Selected.ToString(), "True", false) == 0))
            {
                AutoGenerateEmailAlertsValue = "True";
            }
            else
            {
                AutoGenerateEmailAlertsValue = "False";
            }
            
            
            if ((Operators.CompareString(AutoGenerateEmailAlerts.Items[1].Selected.ToString(), "True", false) == 0))
            {
                AutoGenerateEmailAlertsValue += ":True";
            }
            else
            {
                AutoGenerateEmailAlertsValue += ":False";
            }
            
            // Builds the expiry time the same way as the compliant branch, from the hour and
            // minute combo values.
            AutoGenerateExpiredTime = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue;
            // Applies the same image-id rule as the compliant branch: a selection of "-" or empty
            // sends 0.
            if ((!(Operators.CompareString(ImageComboBox.SelectedValue, "-", false) == 0) & !(Operators.CompareString(ImageComboBox.SelectedValue, "", false) == 0)))
            {
                cs_lib.AddPassword(Title_Field.Text, Username.Text, Description.Text, GenericField1Value, GenericField2Value, GenericField3Value, GenericField4Value, GenericField5Value, GenericField6Value, GenericField7Value, GenericField8Value, GenericField9Value, GenericField10Value, Conversions.ToInteger(ImageComboBox.SelectedValue), Strings.Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, Conversions.ToString(Session["PasswordList"]), Conversions.ToInteger(Request.QueryString["PasswordListID"]), true, AutoGenerateExpiredPassword.Checked, AutoGenerateExpiredTime, AutoGenerateAddDays.Text, AutoGenerateUnlockAD.Checked, AutoGenerateEmailAlertsValue);
            }
            else
            {
                cs_lib.AddPassword(Title_Field.Text, Username.Text, Description.Text, GenericField1Value, GenericField2Value, GenericField3Value, GenericField4Value, GenericField5Value, GenericField6Value, GenericField7Value, GenericField8Value, GenericField9Value, GenericField10Value, 0, Strings.Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, Conversions.ToString(Session["PasswordList"]), Conversions.ToInteger(Request.QueryString["PasswordListID"]), true, AutoGenerateExpiredPassword.Checked, AutoGenerateExpiredTime, AutoGenerateAddDays.Text, AutoGenerateUnlockAD.Checked, AutoGenerateEmailAlertsValue);
            }
            
            // Clears the form, focuses the title and refreshes the grid, as after the compliant
            // save.
            ClearFields();
            Title_Field.Focus();
            string Javascript_Text;
            Javascript_Text = "top.frames[\'shell_frame\'].refreshPasswordsGrid(\'Password successfully added.\');";
            ScriptManager.RegisterStartupScript(this, this.GetType(), "Javascript", Javascript_Text, true);
        }
        
        // This switch runs on every path. After a rejection it repeats the mapping already chosen.
        // After a compliant save it shows the level reached, for example 4 gives pstrength4_l.png.
        // On the unchecked path it always shows pstrength0_l.png, because strength is still 0.
        switch (strength)
        {
            case 0:
                {
                    strength_ImageURL = "/images/pstrength0_l.png";
                    break;
                }

            case 1:
                {
                    strength_ImageURL = "/images/pstrength1_l.png";
                    break;
                }

            case 2:
                {
                    strength_ImageURL = "/images/pstrength2_l.png";
                    break;
                }

            case 3:
                {
                    strength_ImageURL = "/images/pstrength3_l.png";
                    break;
                }

            case 4:
                {
                    strength_ImageURL = "/images/pstrength4_l.png";
                    break;
                }
        }
        
        // An out-of-range score leaves the URL as whatever was set before, which is the empty
        // string unless the rejection branch set it.
        MainPasswordStrengthImage.ImageUrl = strength_ImageURL;
    }
}
