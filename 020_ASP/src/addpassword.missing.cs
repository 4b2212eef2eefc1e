/*
 * Supports a password entry form with three jobs: loading a table of bad passwords, emptying the
 * form's inputs, and showing, hiding or requiring fields based on the chosen list's column
 * settings. Controls are found by name through reflection in C, so the ten generic fields can be
 * handled in loops instead of by hand. Each column's settings arrive as one semicolon-separated
 * string. A default string is used when the list has no settings row.
 */
using System;
using System.Data;
using System.Reflection;
using System.Web.UI;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

// Members of passwords_shared_addpassword that its decompiled code calls and no file holds.
public partial class passwords_shared_addpassword
{
    // Read with every request, as the save handlers check against it on postback.
    DataTable BadPasswordsDataTable = cs_lib.QueryBadPasswords("");

    public void QueryBadPasswords()
    {
        // Replaces the table loaded by the field initializer by running the same query with the
        // same empty argument.
        BadPasswordsDataTable = cs_lib.QueryBadPasswords("");
    }

    // The control field of that name.
    Control C(string name) => (Control)typeof(passwords_shared_addpassword).GetField(name, BindingFlags.NonPublic | BindingFlags.Instance).GetValue(this);

    // Empties the form for "Save & Add Another".
    public void ClearFields()
    {
        foreach (TextBox box in new[] { Title_Field, Username, Description, URL, Password, ConfirmPassword })
        {
            box.Text = "";
            // Clears the value attribute as well as Text, so a value set through the attribute is
            // not rendered again.
            box.Attributes.Remove("value");
        }
        // Each generic field's inputs are found by composed names, so i = 3 reaches
        // GenericField3FreeText, GenericField3Password and GenericField3Date.
        for (int i = 1; i <= 10; i++)
        {
            ((TextBox)C("GenericField" + i)).Text = "";
            ((TextBox)C("GenericField" + i + "FreeText")).Text = "";
            ((TextBox)C("GenericField" + i + "Password")).Text = "";
            ((TextBox)C("GenericField" + i + "Password")).Attributes.Remove("value");
            ((RadDatePicker)C("GenericField" + i + "Date")).DbSelectedDate = null;
        }
        RadEditor1.Content = "";
        ImageComboBox.SelectedValue = "-";
        NodeImage.Visible = false;
    }

    // Shows the list's fields as its column settings say ("visible;required;label;type;policy;generator;values").
    public void ApplyColumnSettings()
    {
        // The list id comes from the PasswordListID query value. Convert.ToInt32 gives 0 when the
        // key is absent and throws on non-numeric text.
        DataTable dt = cs_lib.QueryPasswordListColumnSettings(Convert.ToInt32(Request.QueryString["PasswordListID"]));
        // Reads column + "_Settings" from the first row only. With no row it splits the given
        // default, so "True;False" means shown but not required.
        string[] Setting(string column, string empty) => (dt.Rows.Count == 0 ? empty : dt.Rows[0][column + "_Settings"].ToString()).Split(';');
        void Show(string column, Control div, Control required, BaseValidator validator, string empty)
        {
            string[] s = Setting(column, empty);
            div.Visible = Convert.ToBoolean(s[0]);
            required.Visible = Convert.ToBoolean(s[1]);
            // A validator is enabled only when its field is both shown and required, so a hidden
            // required field cannot block a postback.
            validator.Enabled = div.Visible && Convert.ToBoolean(s[1]);
        }
        Show("UserName", UserNameDiv, UserName_Required, UserName_RequiredFieldValidator, "True;False");
        Show("Description", DescriptionDiv, Description_Required, Description_RequiredFieldValidator, "True;False");
        Show("AccountType", AccountTypeDiv, AccountType_Required, AccountType_RequiredFieldValidator, "False;False");
        Show("URL", URLDiv, URL_Required, URL_RequiredFieldValidator, "True;False");
        Show("Password", PasswordDiv, Password_Required, Password_RequiredFieldValidator, "True;False");
        // Confirm password uses the Password settings, so the two boxes are always shown and
        // required together.
        Show("Password", ConfirmPasswordDiv, ConfirmPassword_Required, ConfirmPassword_RequiredFieldValidator, "True;False");
        Show("ExpiryDate", ExpiryDateDiv, ExpiryDate_Required, ExpiryDate_RequiredFieldValidator, "True;False");
        Show("Notes", NotesDiv, Notes_Required, Notes_RequiredFieldValidator, "True;False");
        PasswordVisible.Text = PasswordDiv.Visible.ToString();
        CompareValidator1.Enabled = PasswordDiv.Visible;
        // The strength panels need the password shown and the first PasswordStrength flag, which
        // is True when no settings row exists.
        PasswordStrengthDiv.Visible = PasswordComplianceStrengthDiv.Visible = PasswordDiv.Visible && Convert.ToBoolean(Setting("PasswordStrength", "True")[0]);
        RadTabStrip1.FindTabByText("Notes").Visible = NotesDiv.Visible;
        for (int i = 1; i <= 10; i++)
        {
            string g = "GenericField" + i;
            // The default hides the field, leaves it optional with an empty label and type 1, and
            // has seven parts so that s[6] exists.
            string[] s = Setting(g, "False;False;;1;;;");
            bool visible = Convert.ToBoolean(s[0]);
            ((TextBox)C(g + "FieldType")).Text = s[3];
            ((Label)C(g + "Label")).Text = s[2] == "" ? "Generic Field " + i : s[2];
            C(g + "Div").Visible = visible;
            C(g + "_Required").Visible = visible && Convert.ToBoolean(s[1]);
            var validator = (BaseValidator)C(g + "_RequiredFieldValidator");
            validator.Enabled = visible && Convert.ToBoolean(s[1]);
            // Both arrays are indexed by the type number 1 to 6. For example, type 4 shows
            // GenericField2SelectDiv and validates GenericField2Select, while type 1 validates the
            // plain GenericField2 box.
            string[] types = { "", "TextDiv", "FreeTextDiv", "PasswordDiv", "SelectDiv", "RadioDiv", "DateDiv" };
            string[] inputs = { "", "", "FreeText", "Password", "Select", "Radio", "Date" };
            // Exactly one type div is shown when s[3] is 1 to 6, and none for any other text.
            for (int t = 1; t <= 6; t++)
                C(g + types[t]).Visible = s[3] == t.ToString();
            int type = Convert.ToInt32(s[3]);
            validator.ControlToValidate = g + inputs[type];
            // The options are the comma-separated list in s[6], so "Yes,No" gives two items.
            string[] values = s.Length > 6 ? s[6].Split(',') : new string[0];
            if (type == 4)
                foreach (string v in values) ((RadComboBox)C(g + "Select")).Items.Add(new RadComboBoxItem(v, v));
            // Radio options are added with the first value preselected.
            if (type == 5)
                foreach (string v in values) ((RadioButtonList)C(g + "Radio")).Items.Add(new ListItem(v, v) { Selected = v == values[0] });
        }
    }
}
