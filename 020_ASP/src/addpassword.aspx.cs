/*
 * Code-behind for a page that saves a password record. It rates the typed password against policy
 * values held in session state and shows a matching strength image. It also adjusts the form when
 * the image combo box selection changes, and runs a bad-password check before saving when the
 * session settings require it. The methods share only session values and page controls, and saving
 * always goes through SavePasswordRecord.
 */
using Microsoft.VisualBasic;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;
using System.Web.SessionState;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;

public partial class passwords_shared_addpassword : System.Web.UI.Page, System.Web.SessionState.IRequiresSessionState
{
    public void ShowInitialPasswordStrength(string MyPassword)
    {
        int PasswordScore = 0;
        string ImageUrl = "";
        // Missing session keys still yield values: Convert gives "" for strings, 0 for ints and
        // false for booleans. So with no policy loaded, the score is computed against zeroed
        // settings rather than failing.
        PasswordScore = cs_lib.getPasswordStrength(MyPassword, System.Convert.ToString(Session["CalculationWeightings"]), System.Convert.ToInt32(Session["PreferredPasswordLength"]), System.Convert.ToInt32(Session["MinimumLowerCaseCharacters"]), System.Convert.ToInt32(Session["MinimumNumericCharacters"]), System.Convert.ToInt32(Session["MinimumSymbolCharacters"]), System.Convert.ToInt32(Session["MinimumUpperCaseCharacters"]), System.Convert.ToBoolean(Session["RequiresUpperAndLowerCase"]));

        // Only scores 0 to 4 have images. Any other score leaves ImageUrl as its initial empty
        // value, which is then assigned to the image below.
        switch (PasswordScore)
        {
            case 0:
                {
                    ImageUrl = "/images/pstrength0_l.png";
                    break;
                }

            case 1:
                {
                    ImageUrl = "/images/pstrength1_l.png";
                    break;
                }

            case 2:
                {
                    ImageUrl = "/images/pstrength2_l.png";
                    break;
                }

            case 3:
                {
                    ImageUrl = "/images/pstrength3_l.png";
                    break;
                }

            case 4:
                {
                    ImageUrl = "/images/pstrength4_l.png";
                    break;
                }
        }
        MainPasswordStrengthImage.ImageUrl = ImageUrl;

    }
    protected void ImageComboBox_SelectedIndexChanged(object o, Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs e)
    {
        // The "-" item carries no image, so NodeImage is hidden and the combo box gets the wider
        // width (307 instead of 285) to take up its space.
        if (ImageComboBox.SelectedValue == "-")
        {
            ImageComboBox.Width = System.Convert.ToInt32("307");
            NodeImage.Visible = false;
        }
        else
        {
            ImageComboBox.Width = System.Convert.ToInt32("285");
            NodeImage.ImageUrl = ImageComboBox.SelectedItem.ImageUrl;
            NodeImage.Visible = true;
        }

        //If one of the generic fields has the label domain or host then set the hidden field for javascript
        if (GenericField1Label.Text.ToLower() == "domain or host" & GenericField1Div.Visible == true)
        {
            // The fields are tested in order 1 to 10 and the first visible match wins. If none
            // match, DomainorHostField is not cleared here and keeps whatever value it already
            // had.
            DomainorHostField.Value = "GenericField1";
        }
        else if (GenericField2Label.Text.ToLower() == "domain or host" & GenericField2Div.Visible == true)
        {
            DomainorHostField.Value = "GenericField2";
        }
        else if (GenericField3Label.Text.ToLower() == "domain or host" & GenericField3Div.Visible == true)
        {
            DomainorHostField.Value = "GenericField3";
        }
        else if (GenericField4Label.Text.ToLower() == "domain or host" & GenericField4Div.Visible == true)
        {
            DomainorHostField.Value = "GenericField4";
        }
        else if (GenericField5Label.Text.ToLower() == "domain or host" & GenericField5Div.Visible == true)
        {
            DomainorHostField.Value = "GenericField5";
        }
        else if (GenericField6Label.Text.ToLower() == "domain or host" & GenericField6Div.Visible == true)
        {
            DomainorHostField.Value = "GenericField6";
        }
        else if (GenericField7Label.Text.ToLower() == "domain or host" & GenericField7Div.Visible == true)
        {
            DomainorHostField.Value = "GenericField7";
        }
        else if (GenericField8Label.Text.ToLower() == "domain or host" & GenericField8Div.Visible == true)
        {
            DomainorHostField.Value = "GenericField8";
        }
        else if (GenericField9Label.Text.ToLower() == "domain or host" & GenericField9Div.Visible == true)
        {
            DomainorHostField.Value = "GenericField9";
        }
        else if (GenericField10Label.Text.ToLower() == "domain or host" & GenericField10Div.Visible == true)
        {
            DomainorHostField.Value = "GenericField10";
        }

        // Every condition must hold: the item text must be exactly "Windows", both divs must be
        // visible and a domain or host field must be set. Because DomainorHostField is never reset
        // above, an earlier value can satisfy the last test.
        if (ImageComboBox.SelectedItem.Text == "Windows" & UserNameDiv.Visible == true & AccountTypeDiv.Visible == true & DomainorHostField.Value != "")
        {
            CheckPasswordButton.Visible = true;
            SyncEnabledDiv.Visible = true;
            SyncEnabledImage.Visible = true;
            // The rotation tab is shown or hidden together with the check button and sync
            // controls, so they always change together.
            RadTabStrip1.FindTabByText("Automatic Password Rotation").Visible = true;
        }
        else
        {
            CheckPasswordButton.Visible = false;
            SyncEnabledDiv.Visible = false;
            SyncEnabledImage.Visible = false;
            RadTabStrip1.FindTabByText("Automatic Password Rotation").Visible = false;
        }
    }

    protected void SaveButton_Click(object sender, EventArgs e)
    {
        // The session flag is compared as the string "True", and the indicator must not equal "5".
        // When either test fails, the record is saved with no bad-password check.
        if (System.Convert.ToBoolean((System.Convert.ToString(Session["PreventBadPasswordUse"]) == "True") && (System.Convert.ToString(Session["BadPasswordStrengthIndicator"]) != "5")))
        {
            string PasswordCheckResults;
            PasswordCheckResults = cs_lib.CheckForBadPasswords(Password.Text, BadPasswordsDataTable);

            // Any non-empty result from the check blocks the save. An empty string means no bad
            // password was found.
            if (PasswordCheckResults != "")
            {
                // The user only gets an alert and the record is not saved, so they must change the
                // password and click save again.
                RadAjaxManager1.Alert("A 'Bad Password' has been detected, and settings for this Password List are preventing you from saving the record. Please specify a different password.");
            }
            else
            {
                SavePasswordRecord();

            }
        }
        else
        {
            SavePasswordRecord();
        }
    }
}
