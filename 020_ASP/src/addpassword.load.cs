/*
 * Sets up the add-password page on each request, reading almost every setting from Session. On the
 * first load it copies the password policy into the strength control, picks status images and
 * text-box masking, sets the date picker culture and default expiry, fills the auto-generate
 * fields and may pre-fill a generated password. On a postback it only puts the typed password back
 * into masked boxes and, unless Cancel or Save caused the post, re-runs the client compliance
 * check. QueryAccountTypes fills the account-type combo from cs_lib and records which visible
 * generic field is labelled "domain or host", redirecting to the error page on failure.
 */
using System;
using System.Data;
using System.Linq;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Globalization;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

public partial class passwords_shared_addpassword : System.Web.UI.Page
{
    /// <summary>
    /// The IsPostBack split means Session is read in full only once; later requests rely on view
    /// state plus the re-seeding in the else branch.
    /// </summary>
    protected void Page_Load(object sender, EventArgs e)
    {
        if (!Page.IsPostBack)
        {

            // Runs before any Session value is read, with the page's path as its only input.
            cs_lib.QuerySessionStatus(Page.Request.Url.AbsolutePath);

            PopulateHiddenFields();

            // VB comparison treats a missing entry as an empty string, so QueryBadPasswords runs
            // for every value except "5", including an absent one.
            if (Operators.ConditionalCompareObjectNotEqual(Session["BadPasswordStrengthIndicator"], "5", false))
            {
                // refresh the list of bad passwords
                QueryBadPasswords();
            }

            //show the password strength attributes from the session
            PasswordStrength.CalculationWeightings = Conversions.ToString(Session["CalculationWeightings"]);

            // VB conversion turns a missing entry into 0, while non-numeric text throws.
            PasswordStrength.MinimumLowerCaseCharacters = Conversions.ToInteger(Session["MinimumLowerCaseCharacters"]);

            PasswordStrength.MinimumNumericCharacters = Conversions.ToInteger(Session["MinimumNumericCharacters"]);

            PasswordStrength.MinimumSymbolCharacters = Conversions.ToInteger(Session["MinimumSymbolCharacters"]);

            PasswordStrength.MinimumUpperCaseCharacters = Conversions.ToInteger(Session["MinimumUpperCaseCharacters"]);

            PasswordStrength.PreferredPasswordLength = Conversions.ToInteger(Session["PreferredPasswordLength"]);

            // Note the session key is RequiresUpperAndLowerCase, shorter than the property name.
            PasswordStrength.RequiresUpperAndLowerCaseCharacters = Conversions.ToBoolean(Session["RequiresUpperAndLowerCase"]);

            //show the password compliance strength image
            object passwordStrengthImage = Session["PasswordStrengthCompliance"];
            // Only "0" to "4" change the image; any other value leaves whatever URL the markup
            // set.
            if (Operators.ConditionalCompareObjectEqual(passwordStrengthImage, "0", false)) //show None image
            {
                PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength0_l.png";
            }
            else if (Operators.ConditionalCompareObjectEqual(passwordStrengthImage, "1", false))
            {
                PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength1_l.png";
            }
            else if (Operators.ConditionalCompareObjectEqual(passwordStrengthImage, "2", false))
            {
                PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength2_l.png";
            }
            else if (Operators.ConditionalCompareObjectEqual(passwordStrengthImage, "3", false))
            {
                PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength3_l.png";
            }
            else if (Operators.ConditionalCompareObjectEqual(passwordStrengthImage, "4", false)) //show the Super image
            {
                PasswordComplianceStrengthImage.ImageUrl = "~/images/pstrength4_l.png";
            }

            //show the password Compliance Mandatory image
            if (Conversions.ToBoolean(Session["ComplianceMandatory"].ToString()))
            {
                // Reached when the text converts to True, such as "True" or a nonzero number;
                // ToString needs the entry to exist, and these paths are site-root paths, unlike
                // the "~" app-relative ones above.
                ComplianceMandatoryImage.ImageUrl = "/images/enabled.png";
            }
            else
            {
                ComplianceMandatoryImage.ImageUrl = "/images/disabled.png";
            }

            //Show the Prevent Bad Password Use image
            if (Conversions.ToBoolean(Session["PreventBadPasswordUse"].ToString()))
            {
                PreventBadPasswordUseImage.ImageUrl = "/images/enabled.png";
            }
            else
            {
                PreventBadPasswordUseImage.ImageUrl = "/images/disabled.png";
            }

            //set Password and ConfirmPassword text fields to be visible at start
            //if PasswordVisibility is true

            if (Operators.ConditionalCompareObjectEqual(Session["PasswordVisibility"], true, false))
            {
                // SingleLine shows the text in clear, and the zoomout icon marks the visible
                // state.
                Password.TextMode = TextBoxMode.SingleLine;
                ConfirmPassword.TextMode = TextBoxMode.SingleLine;
                VisibilityButton.ImageUrl = "~/images/zoomout.png";
            }
            else
            {
                // Password-mode text boxes do not render their Text back to the browser, which is
                // why the value attribute is used further down.
                Password.TextMode = TextBoxMode.Password;
                ConfirmPassword.TextMode = TextBoxMode.Password;
                VisibilityButton.ImageUrl = "~/images/zoomin.png";
            }

            // Runs before ApplyColumnSettings, so it reads the generic field labels and visibility
            // as they stand at this point.
            QueryAccountTypes();

            ApplyColumnSettings();

            if (Session["UserCultureInfo"].ToString() != "")
            {
                // An empty UserCultureInfo falls back to the site-wide CultureInfo; an unknown
                // name such as "xx-YY" makes the CultureInfo constructor throw.
                CultureInfo cultureInfo = new CultureInfo(Session["UserCultureInfo"].ToString());
                Raddatepicker1.Culture = cultureInfo;
            }
            else
            {
                CultureInfo cultureInfo = new CultureInfo(Session["CultureInfo"].ToString());
                Raddatepicker1.Culture = cultureInfo;
            }

            //set default expiry date if selected
            if ((ExpiryDateDiv.Visible) && Operators.ConditionalCompareObjectNotEqual(Session["SetExpiryDate"], 0, false))
            {
                // Today's date at midnight plus the session day count, so a value of 30 selects
                // the day thirty days from now; a value of 0 skips this.
                Raddatepicker1.DbSelectedDate = Microsoft.VisualBasic.DateAndTime.Now.Date.AddDays(Conversions.ToDouble(Session["SetExpiryDate"]));
            }
            // A TreePath of "Root/Servers" gives "(Tree Path = Root/Servers)".
            TreePath.Text = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject("(Tree Path = ", Session["TreePath"]), ")"));


            //populate the Auto Expire fields
            AutoGenerateExpiredPassword.Checked = Conversions.ToBoolean(Session["AutoGenerateExpiredPassword"]);
            // Late-bound Split on the session text expects "hour:minute", so "02:30" gives
            // ["02","30"]; text without a colon has no index 1 and throws.
            string[] autoGenerateExpiredTimeArray = ((string[])NewLateBinding.LateGet(Session["AutoGenerateExpiredTime"], null, "Split", new object[] { new char[] { ':' } }, null, null, null));
            AG_HourRadComboBox.SelectedValue = autoGenerateExpiredTimeArray[0];
            AG_MinuteRadComboBox.SelectedValue = autoGenerateExpiredTimeArray[1];
            AutoGenerateAddDays.Text = Conversions.ToString(Session["AutoGenerateAddDays"]);
            AutoGenerateUnlockAD.Checked = Conversions.ToBoolean(Session["AutoGenerateUnlockAD"]);
            // The same format holds two flags, so "True:False" selects the first alert item and
            // clears the second.
            string[] autoGenerateEmailAlertsArray = ((string[])NewLateBinding.LateGet(Session["AutoGenerateEmailAlerts"], null, "Split", new object[] { new char[] { ':' } }, null, null, null));
            AutoGenerateEmailAlerts.Items[0].Selected = Conversions.ToBoolean(autoGenerateEmailAlertsArray[0]);
            AutoGenerateEmailAlerts.Items[1].Selected = Conversions.ToBoolean(autoGenerateEmailAlertsArray[1]);


            // Only the visible case is handled here; otherwise the generic fields keep the text
            // mode set in the markup.
            if (Operators.ConditionalCompareObjectEqual(Session["PasswordVisibility"], true, false))
            {
                GenericField1Password.TextMode = TextBoxMode.SingleLine;
                GenericField1VisibilityButton.ImageUrl = "~/images/zoomout.png";

                GenericField2Password.TextMode = TextBoxMode.SingleLine;
                GenericField2VisibilityButton.ImageUrl = "~/images/zoomout.png";

                GenericField3Password.TextMode = TextBoxMode.SingleLine;
                GenericField3VisibilityButton.ImageUrl = "~/images/zoomout.png";

                GenericField4Password.TextMode = TextBoxMode.SingleLine;
                GenericField4VisibilityButton.ImageUrl = "~/images/zoomout.png";

                GenericField5Password.TextMode = TextBoxMode.SingleLine;
                GenericField5VisibilityButton.ImageUrl = "~/images/zoomout.png";

                GenericField6Password.TextMode = TextBoxMode.SingleLine;
                GenericField6VisibilityButton.ImageUrl = "~/images/zoomout.png";

                GenericField7Password.TextMode = TextBoxMode.SingleLine;
                GenericField7VisibilityButton.ImageUrl = "~/images/zoomout.png";

                GenericField8Password.TextMode = TextBoxMode.SingleLine;
                GenericField8VisibilityButton.ImageUrl = "~/images/zoomout.png";

                GenericField9Password.TextMode = TextBoxMode.SingleLine;
                GenericField9VisibilityButton.ImageUrl = "~/images/zoomout.png";

                GenericField10Password.TextMode = TextBoxMode.SingleLine;
                GenericField10VisibilityButton.ImageUrl = "~/images/zoomout.png";
            }

            // Generation runs whether or not passwords are visible; masked boxes are
            // pre-filled through the value attribute below.
            if (Operators.ConditionalCompareObjectEqual(Session["AutoGeneratePasswords"], "True", false))
            {
                string returnvalue;

                // Uses the generator settings as the page controls hold them, which are their
                // markup values on first load; the length and word-count boxes must contain
                // integer text.
                returnvalue = RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, Conversions.ToInteger(MinLength.Text), Conversions.ToInteger(MaxLength.Text), LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, IncludeSpecialChars.Checked, SpecialChars.Text, IncludeBrackets.Checked, BracketChars.Text, Conversions.ToInteger(PG_NumberOfWords.Text), Conversions.ToInteger(PG_MaximumWordLength.Text), PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text);

                // Branches on the mode chosen above, because masked boxes ignore Text when
                // rendering.
                if (Password.TextMode == TextBoxMode.SingleLine)
                {
                    Password.Text = returnvalue;
                    ConfirmPassword.Text = returnvalue;
                    //then set the hidden dom field to this value, so that copy to clipboard works
                    CopyClipboard.Attributes["PasswordValue"] = returnvalue;
                }
                else {
                    // The value attribute carries the password into the rendered masked input; the
                    // copy button gets it in both branches.
                    Password.Attributes.Add("value", returnvalue);
                    ConfirmPassword.Attributes.Add("value", returnvalue);
                    CopyClipboard.Attributes["PasswordValue"] = returnvalue;
                }

                // Called with the generated password, in both text modes.
                ShowInitialPasswordStrength(returnvalue);
            }
        }
        else // is postback. reestablish client dom
        {
            // establish post event source id
            string postEventSource = Page.Request.Params.Get("__EVENTTARGET");

            // we will need to populate the mandatory fields if post source was not cancel or save
            if (postEventSource != "CancelButton" && postEventSource != "SaveButton")
            {
                // Re-adding value keeps what the user typed in masked boxes when the page
                // re-renders after any postback other than Cancel or Save.
                Password.Attributes.Add("value", Password.Text);
                ConfirmPassword.Attributes.Add("value", ConfirmPassword.Text);

                //recalculate password strength
                if (Conversions.ToBoolean(PasswordVisible.Text))
                {
                    // PasswordVisible.Text must parse as a Boolean, or this conversion throws.
                    ShowInitialPasswordStrength(Password.Text);
                }

                // A missing flag compares unequal, so the compliance script is registered unless
                // the flag is exactly "True".
                if (Operators.ConditionalCompareObjectNotEqual(Session["NavigatedFromAdministration"], "True", false))
                {
                    string complianceScript = "BeginPasswordCheckCompliance();";
                    // The final true makes ScriptManager wrap the call in script tags, and it runs
                    // once the page loads in the browser.
                    ScriptManager.RegisterStartupScript(this, this.GetType(), "CloseWindow", complianceScript, true);
                }
            }
        }
    }


    /// <summary>
    /// Builds combo items from the account-type table, then picks the domain or host field; it runs
    /// only on the first load.
    /// </summary>
    protected void QueryAccountTypes()
    {
        DataTable accountTypeData = new DataTable();

        // Starting at 1 inserts the queried rows after the item already at index 0, keeping query
        // order.
        int itemcounter = 1;

        try
        {
            // The query receives a single empty-string parameter.
            string[] parameterValues = new[] { "" };
            accountTypeData = cs_lib.QueryAccountTypes(parameterValues);

            foreach (DataRow accountType in accountTypeData.Rows)
            {
                // generate a new combo box item
                var ListItem = new Telerik.Web.UI.RadComboBoxItem();
                // defining both display Text and backend Value
                ListItem.Text = Conversions.ToString(accountType["AccountType"]);
                ListItem.Value = Conversions.ToString(accountType["AccountTypeID"]);
                // The image file name is appended as is; a null value yields just the folder path.
                ListItem.ImageUrl = "/images/LookupImages/" + accountType["ImageFileName"];


                // insert new items to listbox drop down
                ImageComboBox.Items.Insert(itemcounter, ListItem);
                // Checked arithmetic makes an overflow throw rather than wrap.
                checked { itemcounter += 1; }
            }

            // LCase plus a binary comparison gives a case-insensitive exact match on "domain or
            // host"; the non-short-circuit & evaluates both sides, and the first visible matching
            // field in order 1 to 10 wins.
            if (Operators.CompareString(Strings.LCase(GenericField1Label.Text), "domain or host", false) == 0 & GenericField1Div.Visible)
            {
                DomainorHostField.Value = "GenericField1";
            }
            else if (Operators.CompareString(Strings.LCase(GenericField2Label.Text), "domain or host", false) == 0 & GenericField2Div.Visible)
            {
                DomainorHostField.Value = "GenericField2";
            }
            else if (Operators.CompareString(Strings.LCase(GenericField3Label.Text), "domain or host", false) == 0 & GenericField3Div.Visible)
            {
                DomainorHostField.Value = "GenericField3";
            }
            else if (Operators.CompareString(Strings.LCase(GenericField4Label.Text), "domain or host", false) == 0 & GenericField4Div.Visible)
            {
                DomainorHostField.Value = "GenericField4";
            }
            else if (Operators.CompareString(Strings.LCase(GenericField5Label.Text), "domain or host", false) == 0 & GenericField5Div.Visible)
            {
                DomainorHostField.Value = "GenericField5";
            }
            else if (Operators.CompareString(Strings.LCase(GenericField6Label.Text), "domain or host", false) == 0 & GenericField6Div.Visible)
            {
                DomainorHostField.Value = "GenericField6";
            }
            else if (Operators.CompareString(Strings.LCase(GenericField7Label.Text), "domain or host", false) == 0 & GenericField7Div.Visible)
            {
                DomainorHostField.Value = "GenericField7";
            }
            else if (Operators.CompareString(Strings.LCase(GenericField8Label.Text), "domain or host", false) == 0 & GenericField8Div.Visible)
            {
                DomainorHostField.Value = "GenericField8";
            }
            else if (Operators.CompareString(Strings.LCase(GenericField9Label.Text), "domain or host", false) == 0 & GenericField9Div.Visible)
            {
                DomainorHostField.Value = "GenericField9";
            }
            else if (Operators.CompareString(Strings.LCase(GenericField10Label.Text), "domain or host", false) == 0 & GenericField10Div.Visible)
            {
                DomainorHostField.Value = "GenericField10";
            }

            // These three controls are hidden whatever the query returns.
            CheckPasswordButton.Visible = false;
            SyncEnabledDiv.Visible = false;
            SyncEnabledImage.Visible = false;
        }
        catch (Exception ex)
        {
            ProjectData.SetProjectError(ex);
            // Passing false leaves the response running, so ClearProjectError and the finally
            // block still execute; message and stack trace are URL-encoded into the query string.
            Response.Redirect("/error/customerror.aspx?ErrorCode=" + Server.UrlEncode(ex.Message) + "&stacktrace=" + Server.UrlEncode(ex.StackTrace), false);
            ProjectData.ClearProjectError();
        }
        finally
        {
            // Runs on both paths; if the query threw, this disposes the empty table created at the
            // start.
            accountTypeData.Dispose();
        }
    }
}
