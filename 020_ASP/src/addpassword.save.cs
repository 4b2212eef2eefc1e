/*
 * Builds and saves a new password record from this page's form controls, and manages the password
 * box's masking and the generator option fields. SavePasswordRecord first flattens the editor
 * notes and resolves each of ten generic fields from whichever input control its field-type code
 * selects. When the session marks strength compliance as mandatory and PasswordVisible is true, it
 * scores the password with cs_lib.getPasswordStrength; a low score or a flagged bad password stops
 * the save with an alert and a client check script. Otherwise it calls cs_lib.AddPassword, clears
 * four session keys and registers a Close_Window script. VisibilityButton_Click toggles masking,
 * and PopulateHiddenFields copies generator options for the session's PasswordGeneratorID into
 * controls.
 */
using System;
using System.Data;
using System.Text;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.UI.HtmlControls;
using System.Web.SessionState;
using Microsoft.VisualBasic;
using Telerik.Web.UI;

public partial class passwords_shared_addpassword : System.Web.UI.Page, IRequiresSessionState
{
    /// <summary>
    /// Reads every value from the page's controls, Session and the PasswordListID query string
    /// rather than from parameters, so the controls must already hold the posted form state when
    /// this is called. Exactly one of three outcomes happens: a rejection alert with a re-check
    /// script, or one of two AddPassword calls that differ only in the image argument, each
    /// followed by the same session cleanup and close script.
    /// </summary>
    public void SavePasswordRecord()
    {

        // Removing line breaks happens before the notes are cut with Strings.Left(…, 8000) further
        // down, so the 8000 limit counts only the remaining characters; for example "a\r\nb" is
        // stored as "ab".
        RadEditor1.Content = RadEditor1.Content.Replace("\n", "").Replace("\r", "");

        // Despite its name, address only ever holds the compliance label shown in the rejection
        // alert, such as "Strong".
        string address = "";
        // The ten settings are typed object because most cases store a string while case 6 stores
        // the date picker's DbSelectedDate value. A setting stays null when its field-type code is
        // anything other than "1" to "6", and that null is passed to AddPassword as is.
        object GenericField1Setting;
        object GenericField2Setting;
        object GenericField3Setting;
        object GenericField4Setting;
        object GenericField5Setting;
        object GenericField6Setting;
        object GenericField7Setting;
        object GenericField8Setting;
        object GenericField9Setting;
        object GenericField10Setting;
        string PassStrengthCSS = "";
        int PassStrengthResult = 0;
        // Required strength level read from Session; it stays 0 when the compliance check does not
        // run.
        int PasswordStrengthCompilance;
        address = "";
        PasswordStrengthCompilance = 0;
        GenericField1Setting = null;
        GenericField2Setting = null;
        GenericField3Setting = null;
        GenericField4Setting = null;
        GenericField5Setting = null;
        GenericField6Setting = null;
        GenericField7Setting = null;
        GenericField8Setting = null;
        GenericField9Setting = null;
        GenericField10Setting = null;


        // Field-type codes pick the source control: "1" GenericField1, "2" the FreeText box, "3"
        // the Password box, "4" the Select list's value, "5" the Radio list's value and "6" the
        // date picker. The match is on the exact text, so " 1" or an empty code leaves the setting
        // null.
        switch (GenericField1FieldType.Text)
        {
            case "1":
                GenericField1Setting = GenericField1.Text;
                break;

            case "2":
                GenericField1Setting = GenericField1FreeText.Text;
                break;

            case "3":
                GenericField1Setting = GenericField1Password.Text;
                break;

            case "4":
                GenericField1Setting = GenericField1Select.SelectedValue;
                break;

            case "5":
                GenericField1Setting = GenericField1Radio.SelectedValue;
                break;

            case "6":
                // DbSelectedDate is taken as an object and passed through without conversion.
                GenericField1Setting = GenericField1Date.DbSelectedDate;
                break;
        }

        // Fields 2 to 10 repeat the same code-to-control mapping as field 1, each driven by its
        // own FieldType label.
        switch (GenericField2FieldType.Text)
        {
            case "1":
                GenericField2Setting = GenericField2.Text;
                break;

            case "2":
                GenericField2Setting = GenericField2FreeText.Text;
                break;

            case "3":
                GenericField2Setting = GenericField2Password.Text;
                break;

            case "4":
                GenericField2Setting = GenericField2Select.SelectedValue;
                break;

            case "5":
                GenericField2Setting = GenericField2Radio.SelectedValue;
                break;

            case "6":
                GenericField2Setting = GenericField2Date.DbSelectedDate;
                break;
        }

        switch (GenericField3FieldType.Text)
        {
            case "1":
                GenericField3Setting = GenericField3.Text;
                break;

            case "2":
                GenericField3Setting = GenericField3FreeText.Text;
                break;

            case "3":
                GenericField3Setting = GenericField3Password.Text;
                break;

            case "4":
                GenericField3Setting = GenericField3Select.SelectedValue;
                break;

            case "5":
                GenericField3Setting = GenericField3Radio.SelectedValue;
                break;

            case "6":
                GenericField3Setting = GenericField3Date.DbSelectedDate;
                break;
        }

        switch (GenericField4FieldType.Text)
        {
            case "1":
                GenericField4Setting = GenericField4.Text;
                break;

            case "2":
                GenericField4Setting = GenericField4FreeText.Text;
                break;

            case "3":
                GenericField4Setting = GenericField4Password.Text;
                break;

            case "4":
                GenericField4Setting = GenericField4Select.SelectedValue;
                break;

            case "5":
                GenericField4Setting = GenericField4Radio.SelectedValue;
                break;

            case "6":
                GenericField4Setting = GenericField4Date.DbSelectedDate;
                break;
        }

        switch (GenericField5FieldType.Text)
        {
            case "1":
                GenericField5Setting = GenericField5.Text;
                break;

            case "2":
                GenericField5Setting = GenericField5FreeText.Text;
                break;

            case "3":
                GenericField5Setting = GenericField5Password.Text;
                break;

            case "4":
                GenericField5Setting = GenericField5Select.SelectedValue;
                break;

            case "5":
                GenericField5Setting = GenericField5Radio.SelectedValue;
                break;

            case "6":
                GenericField5Setting = GenericField5Date.DbSelectedDate;
                break;
        }

        switch (GenericField6FieldType.Text)
        {
            case "1":
                GenericField6Setting = GenericField6.Text;
                break;

            case "2":
                GenericField6Setting = GenericField6FreeText.Text;
                break;

            case "3":
                GenericField6Setting = GenericField6Password.Text;
                break;

            case "4":
                GenericField6Setting = GenericField6Select.SelectedValue;
                break;

            case "5":
                GenericField6Setting = GenericField6Radio.SelectedValue;
                break;

            case "6":
                GenericField6Setting = GenericField6Date.DbSelectedDate;
                break;
        }

        switch (GenericField7FieldType.Text)
        {
            case "1":
                GenericField7Setting = GenericField7.Text;
                break;

            case "2":
                GenericField7Setting = GenericField7FreeText.Text;
                break;

            case "3":
                GenericField7Setting = GenericField7Password.Text;
                break;

            case "4":
                GenericField7Setting = GenericField7Select.SelectedValue;
                break;

            case "5":
                GenericField7Setting = GenericField7Radio.SelectedValue;
                break;

            case "6":
                GenericField7Setting = GenericField7Date.DbSelectedDate;
                break;
        }

        switch (GenericField8FieldType.Text)
        {
            case "1":
                GenericField8Setting = GenericField8.Text;
                break;

            case "2":
                GenericField8Setting = GenericField8FreeText.Text;
                break;

            case "3":
                GenericField8Setting = GenericField8Password.Text;
                break;

            case "4":
                GenericField8Setting = GenericField8Select.SelectedValue;
                break;

            case "5":
                GenericField8Setting = GenericField8Radio.SelectedValue;
                break;

            case "6":
                GenericField8Setting = GenericField8Date.DbSelectedDate;
                break;
        }

        switch (GenericField9FieldType.Text)
        {
            case "1":
                GenericField9Setting = GenericField9.Text;
                break;

            case "2":
                GenericField9Setting = GenericField9FreeText.Text;
                break;

            case "3":
                GenericField9Setting = GenericField9Password.Text;
                break;

            case "4":
                GenericField9Setting = GenericField9Select.SelectedValue;
                break;

            case "5":
                GenericField9Setting = GenericField9Radio.SelectedValue;
                break;

            case "6":
                GenericField9Setting = GenericField9Date.DbSelectedDate;
                break;
        }

        // The tenth field is the last one resolved; all ten settings are complete before the
        // compliance decision below.
        switch (GenericField10FieldType.Text)
        {
            case "1":
                GenericField10Setting = GenericField10.Text;
                break;

            case "2":
                GenericField10Setting = GenericField10FreeText.Text;
                break;

            case "3":
                GenericField10Setting = GenericField10Password.Text;
                break;

            case "4":
                GenericField10Setting = GenericField10Select.SelectedValue;
                break;

            case "5":
                GenericField10Setting = GenericField10Radio.SelectedValue;
                break;

            case "6":
                GenericField10Setting = GenericField10Date.DbSelectedDate;
                break;
        }

        // The single & does not short-circuit, so PasswordVisible.Text is converted on every call
        // and must hold text Convert.ToBoolean accepts, such as "True" or "False", even when the
        // session flag is not "True". The flag comparison is case-sensitive, so "true" skips the
        // check and goes straight to saving.
        if (Session["ComplianceMandatory"].ToString() == "True" & Convert.ToBoolean(PasswordVisible.Text) == true)
        {
            // The score comes from cs_lib using the password text and the weighting and
            // minimum-count settings held in Session; the image switch below maps only scores 0
            // through 4.
            PassStrengthResult = cs_lib.getPasswordStrength(
            Password.Text,
           System.Convert.ToString(Session["CalculationWeightings"]),
             System.Convert.ToInt32(Session["PreferredPasswordLength"]),
            System.Convert.ToInt32(Session["MinimumLowerCaseCharacters"]),
           System.Convert.ToInt32(Session["MinimumNumericCharacters"]),
           System.Convert.ToInt32(Session["MinimumSymbolCharacters"]),
             System.Convert.ToInt32(Session["MinimumUpperCaseCharacters"]),
             System.Convert.ToBoolean(Session["RequiresUpperAndLowerCase"])
            );

            // The required level is compared numerically against the score, so both must be on the
            // same scale.
            PasswordStrengthCompilance = System.Convert.ToInt32(Session["PasswordStrengthCompliance"]);

            // Rejects when the score is below the required level or BadPasswordFound reads exactly
            // "True". For example a score of 2 against a requirement of 3 is rejected, while 3
            // against 3 is saved unless the bad-password flag is set.
            if (PassStrengthResult < PasswordStrengthCompilance | BadPasswordFound.Text == "True")
            {
                // Picks the meter image for the achieved score; a score outside 0 to 4 leaves
                // PassStrengthCSS empty, so the image URL is cleared.
                switch (PassStrengthResult)
                {
                    case 0:
                        PassStrengthCSS = "/images/pstrength0_l.png";
                        break;

                    case 1:
                        PassStrengthCSS = "/images/pstrength1_l.png";
                        break;

                    case 2:
                        PassStrengthCSS = "/images/pstrength2_l.png";
                        break;

                    case 3:
                        PassStrengthCSS = "/images/pstrength3_l.png";
                        break;

                    case 4:
                        PassStrengthCSS = "/images/pstrength4_l.png";
                        break;
                }

                // This label describes the required level, not the achieved one: a requirement of
                // 3 gives "Strong" even if the password scored 1. Values outside 0 to 4 leave the
                // label empty.
                switch (PasswordStrengthCompilance)
                {
                    case 0:
                        address = "Very Poor";
                        break;

                    case 1:
                        address = "Poor";
                        break;

                    case 2:
                        address = "Average";
                        break;

                    case 3:
                        address = "Strong";
                        break;

                    case 4:
                        address = "Excellent";
                        break;
                }

                // The meter image is updated before the alert so the page shows the achieved score
                // alongside the message.
                MainPasswordStrengthImage.ImageUrl = PassStrengthCSS;
                // The alert goes through the Telerik RadAjaxManager, so it reaches the browser in
                // the AJAX response rather than as a separate page.
                RadAjaxManager1.Alert("Mandatory Password Strength Compliance of '" + address + "' has not met. Please use a stronger Password.");
                StringBuilder AddScript = new StringBuilder();
                // BeginPasswordCheckCompliance is a client-side function that this script calls to
                // restart the compliance check after the rejection.
                AddScript.Append("BeginPasswordCheckCompliance();");

                // The key "CloseWindow" is shared with the save paths, but only one of those
                // branches runs per call, so only one script is registered here.
                System.Web.UI.ScriptManager.RegisterStartupScript(this, this.GetType(), "CloseWindow", AddScript.ToString(), true);
            }
            else
            {
                /* Alert Send Settings */
                string EmailAlert = "";
                string HourMinute = "";

                // EmailAlert packs the first two checkbox items into "first:second"; for example
                // only the second item selected gives "False:True". The list must contain at least
                // two items or the index throws.
                if (AutoGenerateEmailAlerts.Items[0].Selected == true)
                {
                    EmailAlert = "True";
                }
                else
                {
                    EmailAlert = "False";
                }
                if (AutoGenerateEmailAlerts.Items[1].Selected == true)
                {
                    EmailAlert = EmailAlert + ":True";
                }
                else
                {
                    EmailAlert = EmailAlert + ":False";
                }

                // The hour and minute selections are joined with a colon exactly as selected, so
                // "9" and "30" give "9:30" with no zero padding.
                HourMinute = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue;

                // "-" or an empty value means no image was chosen and 0 is passed; any other value
                // must parse as an integer or Convert.ToInt32 throws before AddPassword runs.
                if (!(ImageComboBox.SelectedValue == "-" | ImageComboBox.SelectedValue == ""))
                {
                    // The notes are cut to their first 8000 characters after line breaks were
                    // removed. PasswordListID comes from the query string, and a missing value
                    // converts to 0 because Convert.ToInt32 of a null string returns 0.
                    cs_lib.AddPassword(Title_Field.Text, Username.Text,
                   Description.Text, GenericField1Setting, GenericField2Setting, GenericField3Setting, GenericField4Setting, GenericField5Setting, GenericField6Setting, GenericField7Setting, GenericField8Setting, GenericField9Setting, GenericField10Setting, System.Convert.ToInt32(ImageComboBox.SelectedValue), Strings.Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, System.Convert.ToString(Session["PasswordList"]), System.Convert.ToInt32(Request.QueryString["PasswordListID"]), true, AutoGenerateExpiredPassword.Checked, HourMinute,
                   AutoGenerateAddDays.Text, AutoGenerateUnlockAD.Checked, EmailAlert
                   );
                }
                else
                {
                    // Identical to the call above except the image argument is fixed at 0.
                    cs_lib.AddPassword(Title_Field.Text, Username.Text,
                   Description.Text, GenericField1Setting, GenericField2Setting, GenericField3Setting, GenericField4Setting, GenericField5Setting, GenericField6Setting, GenericField7Setting, GenericField8Setting, GenericField9Setting, GenericField10Setting, 0, Strings.Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, System.Convert.ToString(Session["PasswordList"]), System.Convert.ToInt32(Request.QueryString["PasswordListID"]), true, AutoGenerateExpiredPassword.Checked, HourMinute,
                   AutoGenerateAddDays.Text, AutoGenerateUnlockAD.Checked, EmailAlert
                   );
                }
                // These four session entries are cleared only after AddPassword returns; if it
                // throws, they keep their values.
                Session["ApplyGuestPermissions"] = null;
                Session["GuestPermissionsSecurityGropID"] = null;
                Session["ADSecurityGroup"] = null;
                Session["SecurityGroupName"] = null;

                /* Close Window */
                StringBuilder AddScript = new StringBuilder();
                // Close_Window('True') is a client function; the script runs once the browser has
                // processed this response.
                AddScript.Append("Close_Window('True');");
                System.Web.UI.ScriptManager.RegisterStartupScript(this, this.GetType(), "CloseWindow", AddScript.ToString(), true);
            }
        }
        else
        {
            /* Alert Send Settings */
            string EmailAlert = "";
            // This branch runs when compliance is not mandatory or PasswordVisible is false; no
            // strength score is computed and the save proceeds directly with the same argument
            // building as the compliance-pass branch.
            string HourMinute = "";

            if (AutoGenerateEmailAlerts.Items[0].Selected == true)
            {
                EmailAlert = "True";
            }
            else
            {
                EmailAlert = "False";
            }
            if (AutoGenerateEmailAlerts.Items[1].Selected == true)
            {
                EmailAlert = EmailAlert + ":True";
            }
            else
            {
                EmailAlert = EmailAlert + ":False";
            }

            HourMinute = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue;
            // Same image rule as before: "-" or empty sends 0, anything else must be an integer
            // string.
            if (!(ImageComboBox.SelectedValue == "-" | ImageComboBox.SelectedValue == ""))
            {
                cs_lib.AddPassword(Title_Field.Text, Username.Text,
                 Description.Text, GenericField1Setting, GenericField2Setting, GenericField3Setting, GenericField4Setting, GenericField5Setting, GenericField6Setting, GenericField7Setting, GenericField8Setting, GenericField9Setting, GenericField10Setting, System.Convert.ToInt32(ImageComboBox.SelectedValue), Strings.Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, System.Convert.ToString(Session["PasswordList"]), System.Convert.ToInt32(Request.QueryString["PasswordListID"]), true, AutoGenerateExpiredPassword.Checked, HourMinute,
                 AutoGenerateAddDays.Text, AutoGenerateUnlockAD.Checked, EmailAlert
                 );
            }
            else
            {
                cs_lib.AddPassword(Title_Field.Text, Username.Text,
                 Description.Text, GenericField1Setting, GenericField2Setting, GenericField3Setting, GenericField4Setting, GenericField5Setting, GenericField6Setting, GenericField7Setting, GenericField8Setting, GenericField9Setting, GenericField10Setting, 0, Strings.Left(RadEditor1.Content, 8000), URL.Text, Password.Text, Raddatepicker1.DbSelectedDate, AllowExport.Checked, System.Convert.ToString(Session["PasswordList"]), System.Convert.ToInt32(Request.QueryString["PasswordListID"]), true, AutoGenerateExpiredPassword.Checked, HourMinute,
                 AutoGenerateAddDays.Text, AutoGenerateUnlockAD.Checked, EmailAlert
                 );
            }

            // The same four session keys are cleared here as on the compliance-pass path, so both
            // save outcomes leave the session in the same state.
            Session["ApplyGuestPermissions"] = null;
            Session["GuestPermissionsSecurityGropID"] = null;
            Session["ADSecurityGroup"] = null;
            Session["SecurityGroupName"] = null;


            /* Close Window */
            StringBuilder AddScript = new StringBuilder();
            // Registers the same close script as the compliance-pass path, under the same key.
            AddScript.Append("Close_Window('True');");
            System.Web.UI.ScriptManager.RegisterStartupScript(this, this.GetType(), "CloseWindow", AddScript.ToString(), true);
        }
    }

    /// <summary>
    /// Toggles the password and confirmation boxes together between masked and plain text, swapping
    /// the button image and returning focus to the password box.
    /// </summary>
    protected void VisibilityButton_Click(object sender, ImageClickEventArgs e)
    {
        if (Password.TextMode == TextBoxMode.SingleLine)
        {
            // Switching to Password mode keeps the typed text only because of the value attribute
            // added just below.
            Password.TextMode = TextBoxMode.Password;
            ConfirmPassword.TextMode = TextBoxMode.Password;
            VisibilityButton.ImageUrl = "~/images/zoomin.png";
            // An ASP.NET TextBox in Password mode does not render its Text back to the browser, so
            // the value attribute re-seeds the box with what the user typed; it is added in both
            // directions so the value survives later toggles.
            Password.Attributes.Add("value", Password.Text);
            ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text);
            Password.Focus();
        }
        else
        {
            // Plain-text mode shows the password; the same value attributes are still written, so
            // both modes render identical values.
            Password.TextMode = TextBoxMode.SingleLine;
            ConfirmPassword.TextMode = TextBoxMode.SingleLine;
            VisibilityButton.ImageUrl = "~/images/zoomout.png";
            Password.Attributes.Add("value", Password.Text);
            ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text);
            Password.Focus();
        }


        // Each toggle re-runs the client compliance check, so the strength indicator is refreshed
        // after the postback redraws the boxes.
        StringBuilder AddScript = new StringBuilder();
        AddScript.Append("BeginPasswordCheckCompliance();");
        System.Web.UI.ScriptManager.RegisterStartupScript(this, this.GetType(), "CloseWindow", AddScript.ToString(), true);
    }

    /// <summary>
    /// Loads the generator options for Session["PasswordGeneratorID"] into checkboxes and text
    /// boxes; with no matching row it redirects to the record-not-found page instead of filling
    /// anything.
    /// </summary>
    public void PopulateHiddenFields()
    {
        DataTable dtPasswordGenerator = new DataTable();
        // The empty DataTable created above is replaced at once by the one cs_lib returns.
        dtPasswordGenerator = cs_lib.QueryPasswordGeneratorOptions(System.Convert.ToString(Session["PasswordGeneratorID"]));
        if ((dtPasswordGenerator.Rows.Count) == 0)
        {
            // Response.Redirect ends the current response, so the control assignments below are
            // never reached for a missing record.
            Response.Redirect("/error/recordnotfound.aspx?FunctionCall=PopulateHiddenFields");
        }
        else
        {
            // Every row overwrites the same controls, so when several rows match, the last row's
            // values are the ones shown.
            foreach (DataRow dtrPasswordGenerator in dtPasswordGenerator.Rows)
            {
                // These two columns are converted from their raw values, while the later flags go
                // through ToString first; in both cases a value Convert.ToBoolean cannot read
                // throws.
                PG_IncludeAlphaSpecial.Checked = Convert.ToBoolean(dtrPasswordGenerator["PG_IncludeAlphaSpecial"]);
                PG_IncludeWordPhrases.Checked = Convert.ToBoolean(dtrPasswordGenerator["PG_IncludeWordPhrases"]);
                // Lengths are copied as text with no range check, so any value the query returns
                // appears as is.
                MinLength.Text = dtrPasswordGenerator["PG_MinLength"].ToString();
                MaxLength.Text = dtrPasswordGenerator["PG_MaxLength"].ToString();
                LowerCaseChars.Checked = Convert.ToBoolean(dtrPasswordGenerator["PG_LowerCaseChars"].ToString());
                UpperCaseChars.Checked = Convert.ToBoolean(dtrPasswordGenerator["PG_UpperCaseChars"].ToString());
                NumberChars.Checked = Convert.ToBoolean(dtrPasswordGenerator["PG_NumericChars"].ToString());

                IncludeHigherAlphaRatio.Checked = Convert.ToBoolean(dtrPasswordGenerator["PG_HigherAlphaRatio"].ToString());
                IncludeAmbiguousChars.Checked = Convert.ToBoolean(dtrPasswordGenerator["PG_AmbiguousChars"].ToString());
                IncludeSpecialChars.Checked = Convert.ToBoolean(dtrPasswordGenerator["PG_SpecialChars"].ToString());
                // The special-character and bracket sets are plain text and are paired with their
                // IncludeSpecialChars and IncludeBrackets flags.
                SpecialChars.Text = dtrPasswordGenerator["PG_SpecialCharsText"].ToString();
                IncludeBrackets.Checked = Convert.ToBoolean(dtrPasswordGenerator["PG_BracketChars"].ToString());
                BracketChars.Text = dtrPasswordGenerator["PG_BracketCharsText"].ToString();
                
                // The word-phrase settings are copied as text for use together with
                // PG_IncludeWordPhrases.
                PG_NumberOfWords.Text = dtrPasswordGenerator["PG_NumberOfWords"].ToString();
                PG_MaximumWordLength.Text = dtrPasswordGenerator["PG_MaximumWordLength"].ToString();
                PG_PrefixAppendWords.Text = dtrPasswordGenerator["PG_PrefixAppendWords"].ToString();
                PG_SeparateWordsWith.Text = dtrPasswordGenerator["PG_SeparateWordsWith"].ToString();

            }
        }
        // Dispose runs only on the found-record path, because the redirect path ends before it.
        dtPasswordGenerator.Dispose();
    }
}
