/*
 * Fills the page's column-configuration controls from stored settings. If the template ID is empty
 * it loads the password list's own settings, and otherwise it loads the template's settings. Each
 * settings cell is a semicolon-separated string read by position: 0 sets a column's checkbox and 1
 * sets its Required checkbox. For the ten generic fields, 2 is a caption, 3 a type code, 4–5
 * password options and 6 select or radio values. The type code decides which of three option
 * panels gets CSS display "block". After all fields are written, the sync dropdown may be switched
 * to "AD" from the values just set, so that check must come after every field assignment.
 */
using System;

public partial class passwords_Shared_addpasswordlist : System.Web.UI.Page, System.Web.SessionState.IRequiresSessionState
{
    /// <summary>
    /// Only a template ID of exactly "" loads the list's own settings. A null template ID also
    /// takes the template path, because null == "" is false, and Convert.ToInt32 turns a null
    /// string into 0. A non-numeric ID, or one made only of spaces, makes Convert.ToInt32 throw
    /// FormatException before any query runs.
    /// </summary>
    public void ApplyPasswordListColumnSettings(string PasswordListID, string PasswordListTemplateID)
    {
        System.Data.DataTable PasswordListColumnSettingsDataTable = new System.Data.DataTable();

        // This is an ordinal comparison with the empty string, so a template ID of " " is not
        // treated as empty. It goes to the template query and fails to parse there.
        if (PasswordListTemplateID == "")
        {
            // The list ID is used only on this branch. When a template ID is present,
            // PasswordListID is ignored and may hold any value.
            PasswordListColumnSettingsDataTable = cs_lib.QueryPasswordListColumnSettings(Convert.ToInt32(PasswordListID));
        }
        else
        {
            PasswordListColumnSettingsDataTable = cs_lib.QueryPasswordListTemplateColumnSettings(Convert.ToInt32(PasswordListTemplateID));
        }

        // With no rows, the table is released and the method returns before touching any control.
        // Every checkbox, label and panel keeps whatever state it already had.
        if (PasswordListColumnSettingsDataTable.Rows.Count == 0)
        {
            PasswordListColumnSettingsDataTable.Dispose();
            return;
        }

        // Each row rewrites the same controls, so with several rows only the last row's values
        // remain. The AD check at the end of the loop body can set SyncPasswordsWith from an
        // earlier row, and a later row never resets it.
        foreach (System.Data.DataRow PasswordListColumnSettingsDataRow in PasswordListColumnSettingsDataTable.Rows)
        {

            // ToString on a DBNull cell yields "", which splits into the single-element array
            // [""]. Split keeps empty entries, so "True;;x" produces three elements with an empty
            // middle one.
            string[] UsernameSettings = PasswordListColumnSettingsDataRow["UserName_Settings"].ToString().Split(';');
            string[] DescriptionSettings = PasswordListColumnSettingsDataRow["Description_Settings"].ToString().Split(';');
            string[] AccountTypeSettings = PasswordListColumnSettingsDataRow["AccountType_Settings"].ToString().Split(';');
            string[] URLSettings = PasswordListColumnSettingsDataRow["URL_Settings"].ToString().Split(';');
            // Password_Settings feeds only the Password column's checkbox and Required checkbox.
            // The per-field strength and generator choices come from positions 4 and 5 of the
            // generic-field strings instead.
            string[] PasswordSettings = PasswordListColumnSettingsDataRow["Password_Settings"].ToString().Split(';');
            string[] PasswordStrengthSettings = PasswordListColumnSettingsDataRow["PasswordStrength_Settings"].ToString().Split(';');
            string[] ExpiryDateSettings = PasswordListColumnSettingsDataRow["ExpiryDate_Settings"].ToString().Split(';');
            string[] NotesSettings = PasswordListColumnSettingsDataRow["Notes_Settings"].ToString().Split(';');
            // Generic-field strings use up to seven positions. "True;False;Domain or Host;1" gives
            // four elements, which is enough for any type other than "3", "4" or "5".
            string[] GenericField1Settings = PasswordListColumnSettingsDataRow["GenericField1_Settings"].ToString().Split(';');
            string[] GenericField2Settings = PasswordListColumnSettingsDataRow["GenericField2_Settings"].ToString().Split(';');
            string[] GenericField3Settings = PasswordListColumnSettingsDataRow["GenericField3_Settings"].ToString().Split(';');
            string[] GenericField4Settings = PasswordListColumnSettingsDataRow["GenericField4_Settings"].ToString().Split(';');
            string[] GenericField5Settings = PasswordListColumnSettingsDataRow["GenericField5_Settings"].ToString().Split(';');
            string[] GenericField6Settings = PasswordListColumnSettingsDataRow["GenericField6_Settings"].ToString().Split(';');
            string[] GenericField7Settings = PasswordListColumnSettingsDataRow["GenericField7_Settings"].ToString().Split(';');
            string[] GenericField8Settings = PasswordListColumnSettingsDataRow["GenericField8_Settings"].ToString().Split(';');
            string[] GenericField9Settings = PasswordListColumnSettingsDataRow["GenericField9_Settings"].ToString().Split(';');
            // All eighteen columns are read by name. A row missing any of these columns makes the
            // DataRow indexer throw before a single control is set.
            string[] GenericField10Settings = PasswordListColumnSettingsDataRow["GenericField10_Settings"].ToString().Split(';');

            // Convert.ToBoolean accepts "True" or "False" in any letter case, with surrounding
            // whitespace allowed. Anything else, such as "1" or "", throws FormatException.
            // Position 1 must exist or the index throws, so "True;False" is the shortest valid
            // value: column shown, not required.
            UsernameCheckBox.Checked = Convert.ToBoolean(UsernameSettings[0]);
            UsernameRequiredCheckBox.Checked = Convert.ToBoolean(UsernameSettings[1]);

            // Description uses the same two-position layout as Username. The Required checkbox is
            // set independently, so a hidden but required combination such as "False;True" is
            // applied as given.
            DescriptionCheckBox.Checked = Convert.ToBoolean(DescriptionSettings[0]);
            DescriptionRequiredCheckBox.Checked = Convert.ToBoolean(DescriptionSettings[1]);

            // Account Type's first checkbox is read again by the AD check at the end of this row,
            // so its value here affects SyncPasswordsWith.
            AccountTypeCheckBox.Checked = Convert.ToBoolean(AccountTypeSettings[0]);
            AccountTypeRequiredCheckBox.Checked = Convert.ToBoolean(AccountTypeSettings[1]);

            // URL follows the two-position layout. Any third position in the string is ignored.
            URLCheckBox.Checked = Convert.ToBoolean(URLSettings[0]);
            URLRequiredCheckBox.Checked = Convert.ToBoolean(URLSettings[1]);

            // Password column visibility and required state use positions 0 and 1. Nothing else in
            // this method depends on them.
            PasswordCheckBox.Checked = Convert.ToBoolean(PasswordSettings[0]);
            PasswordRequiredCheckBox.Checked = Convert.ToBoolean(PasswordSettings[1]);

            // Password Strength uses the two-position layout. It has no link to the
            // strength-policy dropdowns of the generic fields.
            PasswordStrengthCheckBox.Checked = Convert.ToBoolean(PasswordStrengthSettings[0]);
            PasswordStrengthRequiredCheckBox.Checked = Convert.ToBoolean(PasswordStrengthSettings[1]);

            // Expiry Date uses the two-position layout. A stored value such as "yes;no" throws
            // FormatException here and stops processing of the remaining fields.
            ExpiryDateCheckBox.Checked = Convert.ToBoolean(ExpiryDateSettings[0]);
            ExpiryDateRequiredCheckBox.Checked = Convert.ToBoolean(ExpiryDateSettings[1]);

            // Notes is the last fixed column. The generic fields that follow add caption, type and
            // option positions to the same first two.
            NotesCheckBox.Checked = Convert.ToBoolean(NotesSettings[0]);
            NotesRequiredCheckBox.Checked = Convert.ToBoolean(NotesSettings[1]);

            GenericField1CheckBox.Checked = Convert.ToBoolean(GenericField1Settings[0]);
            GenericField1RequiredCheckBox.Checked = Convert.ToBoolean(GenericField1Settings[1]);
            // An empty caption falls back to the numbered default, but only for the label. The
            // textbox below still gets the empty string, so the label and textbox can show
            // different text.
            if (GenericField1Settings[2] != "")
	        {
		        GenericField1Label.Text = GenericField1Settings[2];
            }
            else
            {
                GenericField1Label.Text = "Generic Field 1";
            }

            // The textbox receives the raw caption. This value, not the label, is what the AD
            // check compares with "Domain or Host".
            GenericField1Textbox.Text = GenericField1Settings[2];
            // Position 3 is the type code. For a list that already has items,
            // ListControl.SelectedValue throws ArgumentOutOfRangeException when no item has this
            // value.
            GenField1FieldType.SelectedValue = GenericField1Settings[3];
            // All three option panels are hidden first. Any type other than "3", "4" or "5" then
            // ends with none displayed, whatever display value the panels had before this call.
            PasswordField1Settings.Style["display"] = "none";
            SelectField1Settings.Style["display"] = "none";
            RadioField1Settings.Style["display"] = "none"; 
            // Type "3" needs at least six positions. For example, "True;True;PIN;3;2;1" selects
            // "2" in the strength-policy list and "1" in the generator list, and shows only the
            // password panel.
            if (GenericField1Settings[3] == "3")
            {
                PasswordField1Settings.Style["display"] = "block";
                SelectField1Settings.Style["display"] = "none";
                RadioField1Settings.Style["display"] = "none"; 
                GenField1PasswordStrengthPolicy.SelectedValue = GenericField1Settings[4];
                GenField1PasswordGenerator.SelectedValue = GenericField1Settings[5];
            }
            // Type "4" shows only the select panel and copies position 6 verbatim into
            // SelectField1Values. The string needs seven positions even when 4 and 5 are empty, as
            // in "True;False;Colour;4;;;Red".
            if (GenericField1Settings[3] == "4")
            {
                PasswordField1Settings.Style["display"] = "none";
                SelectField1Settings.Style["display"] = "block";
                RadioField1Settings.Style["display"] = "none"; 
                SelectField1Values.Text = GenericField1Settings[6];
            }
            // Type "5" mirrors type "4" but shows the radio panel and fills RadioField1Values from
            // position 6. The three checks compare one string with distinct literals, so at most
            // one branch runs.
            if (GenericField1Settings[3] == "5")
            {
                PasswordField1Settings.Style["display"] = "none";
                SelectField1Settings.Style["display"] = "none";
                RadioField1Settings.Style["display"] = "block"; 
                RadioField1Values.Text = GenericField1Settings[6];
            }

            // Generic field 2 repeats field 1's seven-position layout against its own controls.
            // Only the default caption text differs.
            GenericField2CheckBox.Checked = Convert.ToBoolean(GenericField2Settings[0]);
            GenericField2RequiredCheckBox.Checked = Convert.ToBoolean(GenericField2Settings[1]);
            // An empty caption shows "Generic Field 2" on the label, while the textbox keeps ""
            // and so can never satisfy the AD check.
            if (GenericField2Settings[2] != "")
	        {
		        GenericField2Label.Text = GenericField2Settings[2];
            }
            else
            {
                GenericField2Label.Text = "Generic Field 2";
            }

            GenericField2Textbox.Text = GenericField2Settings[2];
            GenField2FieldType.SelectedValue = GenericField2Settings[3];
            // Resetting the panels keeps field 2's display tied only to its own type code, never
            // to field 1's.
            PasswordField2Settings.Style["display"] = "none";
            SelectField2Settings.Style["display"] = "none";
            RadioField2Settings.Style["display"] = "none";
            // Type "3" for field 2 reads positions 4 and 5, so a four-element string with this
            // type throws IndexOutOfRangeException.
            if (GenericField2Settings[3] == "3")
            {
                PasswordField2Settings.Style["display"] = "block";
                SelectField2Settings.Style["display"] = "none";
                RadioField2Settings.Style["display"] = "none"; 
                GenField2PasswordStrengthPolicy.SelectedValue = GenericField2Settings[4];
                GenField2PasswordGenerator.SelectedValue = GenericField2Settings[5];
            }
            if (GenericField2Settings[3] == "4")
            {
                PasswordField2Settings.Style["display"] = "none";
                SelectField2Settings.Style["display"] = "block";
                RadioField2Settings.Style["display"] = "none"; 
                SelectField2Values.Text = GenericField2Settings[6];
            }
            // Types "4" and "5" for field 2 share position 6 but write it to separate textboxes,
            // so only the box matching the type is updated.
            if (GenericField2Settings[3] == "5")
            {
                PasswordField2Settings.Style["display"] = "none";
                SelectField2Settings.Style["display"] = "none";
                RadioField2Settings.Style["display"] = "block"; 
                RadioField2Values.Text = GenericField2Settings[6];
            }

            // Field 3 uses the same layout. Both of its checkboxes must parse as booleans before
            // its caption is even looked at.
            GenericField3CheckBox.Checked = Convert.ToBoolean(GenericField3Settings[0]);
            GenericField3RequiredCheckBox.Checked = Convert.ToBoolean(GenericField3Settings[1]);
            // An empty caption labels the field "Generic Field 3". Any non-empty caption, even one
            // made of spaces, replaces the label.
            if (GenericField3Settings[2] != "")
	        {
		        GenericField3Label.Text = GenericField3Settings[2];
            }
            else
            {
                GenericField3Label.Text = "Generic Field 3";
            }

            GenericField3Textbox.Text = GenericField3Settings[2];
            GenField3FieldType.SelectedValue = GenericField3Settings[3];
            PasswordField3Settings.Style["display"] = "none";
            SelectField3Settings.Style["display"] = "none";
            RadioField3Settings.Style["display"] = "none";
            // For type "3", field 3 selects values from its own policy and generator lists, so
            // each list needs an item matching positions 4 and 5.
            if (GenericField3Settings[3] == "3")
            {
                PasswordField3Settings.Style["display"] = "block";
                SelectField3Settings.Style["display"] = "none";
                RadioField3Settings.Style["display"] = "none"; 
                GenField3PasswordStrengthPolicy.SelectedValue = GenericField3Settings[4];
                GenField3PasswordGenerator.SelectedValue = GenericField3Settings[5];
            }
            if (GenericField3Settings[3] == "4")
            {
                PasswordField3Settings.Style["display"] = "none";
                SelectField3Settings.Style["display"] = "block";
                RadioField3Settings.Style["display"] = "none"; 
                SelectField3Values.Text = GenericField3Settings[6];
            }
            if (GenericField3Settings[3] == "5")
            {
                PasswordField3Settings.Style["display"] = "none";
                SelectField3Settings.Style["display"] = "none";
                RadioField3Settings.Style["display"] = "block"; 
                RadioField3Values.Text = GenericField3Settings[6];
            }

            // Field 4 follows field 3's pattern, with the default label "Generic Field 4".
            GenericField4CheckBox.Checked = Convert.ToBoolean(GenericField4Settings[0]);
            GenericField4RequiredCheckBox.Checked = Convert.ToBoolean(GenericField4Settings[1]);
            if (GenericField4Settings[2] != "")
	        {
		        GenericField4Label.Text = GenericField4Settings[2];
            }
            else
            {
                GenericField4Label.Text = "Generic Field 4";
            }

            GenericField4Textbox.Text = GenericField4Settings[2];
            // Field 4's type code must exist as an item in GenField4FieldType, or the assignment
            // throws before any panel is reset.
            GenField4FieldType.SelectedValue = GenericField4Settings[3];
            PasswordField4Settings.Style["display"] = "none";
            SelectField4Settings.Style["display"] = "none";
            RadioField4Settings.Style["display"] = "none";
            if (GenericField4Settings[3] == "3")
            {
                PasswordField4Settings.Style["display"] = "block";
                SelectField4Settings.Style["display"] = "none";
                RadioField4Settings.Style["display"] = "none"; 
                GenField4PasswordStrengthPolicy.SelectedValue = GenericField4Settings[4];
                GenField4PasswordGenerator.SelectedValue = GenericField4Settings[5];
            }
            // For a type "4" value such as "True;False;Region;4;;;North", field 4 shows its select
            // panel and gets "North" as its values text.
            if (GenericField4Settings[3] == "4")
            {
                PasswordField4Settings.Style["display"] = "none";
                SelectField4Settings.Style["display"] = "block";
                RadioField4Settings.Style["display"] = "none"; 
                SelectField4Values.Text = GenericField4Settings[6];
            }
            if (GenericField4Settings[3] == "5")
            {
                PasswordField4Settings.Style["display"] = "none";
                SelectField4Settings.Style["display"] = "none";
                RadioField4Settings.Style["display"] = "block"; 
                RadioField4Values.Text = GenericField4Settings[6];
            }

            // Field 5's booleans come from positions 0 and 1. Values like "true" or " False "
            // parse, because matching ignores case and trims.
            GenericField5CheckBox.Checked = Convert.ToBoolean(GenericField5Settings[0]);
            GenericField5RequiredCheckBox.Checked = Convert.ToBoolean(GenericField5Settings[1]);
            if (GenericField5Settings[2] != "")
	        {
		        GenericField5Label.Text = GenericField5Settings[2];
            }
            else
            {
                GenericField5Label.Text = "Generic Field 5";
            }

            GenericField5Textbox.Text = GenericField5Settings[2];
            GenField5FieldType.SelectedValue = GenericField5Settings[3];
            PasswordField5Settings.Style["display"] = "none";
            SelectField5Settings.Style["display"] = "none";
            RadioField5Settings.Style["display"] = "none";
            // For field 5, a type such as "1" or "2" matches no branch, so all three option panels
            // stay hidden from the reset above.
            if (GenericField5Settings[3] == "3")
            {
                PasswordField5Settings.Style["display"] = "block";
                SelectField5Settings.Style["display"] = "none";
                RadioField5Settings.Style["display"] = "none"; 
                GenField5PasswordStrengthPolicy.SelectedValue = GenericField5Settings[4];
                GenField5PasswordGenerator.SelectedValue = GenericField5Settings[5];
            }
            if (GenericField5Settings[3] == "4")
            {
                PasswordField5Settings.Style["display"] = "none";
                SelectField5Settings.Style["display"] = "block";
                RadioField5Settings.Style["display"] = "none"; 
                SelectField5Values.Text = GenericField5Settings[6];
            }
            if (GenericField5Settings[3] == "5")
            {
                PasswordField5Settings.Style["display"] = "none";
                SelectField5Settings.Style["display"] = "none";
                RadioField5Settings.Style["display"] = "block"; 
                RadioField5Values.Text = GenericField5Settings[6];
            }

            // Field 6 repeats the layout. When its caption is present, it is written to both the
            // label and the textbox.
            GenericField6CheckBox.Checked = Convert.ToBoolean(GenericField6Settings[0]);
            GenericField6RequiredCheckBox.Checked = Convert.ToBoolean(GenericField6Settings[1]);
            if (GenericField6Settings[2] != "")
	        {
		        GenericField6Label.Text = GenericField6Settings[2];
            }
            else
            {
                GenericField6Label.Text = "Generic Field 6";
            }

            GenericField6Textbox.Text = GenericField6Settings[2];
            GenField6FieldType.SelectedValue = GenericField6Settings[3];
            PasswordField6Settings.Style["display"] = "none";
            SelectField6Settings.Style["display"] = "none";
            RadioField6Settings.Style["display"] = "none";
            // The field 6 type branches each set all three display styles, so the panel shown
            // depends only on which literal matched.
            if (GenericField6Settings[3] == "3")
            {
                PasswordField6Settings.Style["display"] = "block";
                SelectField6Settings.Style["display"] = "none";
                RadioField6Settings.Style["display"] = "none"; 
                GenField6PasswordStrengthPolicy.SelectedValue = GenericField6Settings[4];
                GenField6PasswordGenerator.SelectedValue = GenericField6Settings[5];
            }
            if (GenericField6Settings[3] == "4")
            {
                PasswordField6Settings.Style["display"] = "none";
                SelectField6Settings.Style["display"] = "block";
                RadioField6Settings.Style["display"] = "none"; 
                SelectField6Values.Text = GenericField6Settings[6];
            }
            if (GenericField6Settings[3] == "5")
            {
                PasswordField6Settings.Style["display"] = "none";
                SelectField6Settings.Style["display"] = "none";
                RadioField6Settings.Style["display"] = "block"; 
                RadioField6Values.Text = GenericField6Settings[6];
            }

            // Field 7 uses the same positions. Its default label is "Generic Field 7".
            GenericField7CheckBox.Checked = Convert.ToBoolean(GenericField7Settings[0]);
            GenericField7RequiredCheckBox.Checked = Convert.ToBoolean(GenericField7Settings[1]);
            if (GenericField7Settings[2] != "")
	        {
		        GenericField7Label.Text = GenericField7Settings[2];
            }
            else
            {
                GenericField7Label.Text = "Generic Field 7";
            }

            GenericField7Textbox.Text = GenericField7Settings[2];
            GenField7FieldType.SelectedValue = GenericField7Settings[3];
            PasswordField7Settings.Style["display"] = "none";
            SelectField7Settings.Style["display"] = "none";
            RadioField7Settings.Style["display"] = "none"; 
            // For field 7, a type "3" string like "True;False;Key;3;1;2" selects "1" in the
            // strength-policy list and "2" in the generator list.
            if (GenericField7Settings[3] == "3")
            {
                PasswordField7Settings.Style["display"] = "block";
                SelectField7Settings.Style["display"] = "none";
                RadioField7Settings.Style["display"] = "none"; 
                GenField7PasswordStrengthPolicy.SelectedValue = GenericField7Settings[4];
                GenField7PasswordGenerator.SelectedValue = GenericField7Settings[5];
            }
            if (GenericField7Settings[3] == "4")
            {
                PasswordField7Settings.Style["display"] = "none";
                SelectField7Settings.Style["display"] = "block";
                RadioField7Settings.Style["display"] = "none"; 
                SelectField7Values.Text = GenericField7Settings[6];
            }
            if (GenericField7Settings[3] == "5")
            {
                PasswordField7Settings.Style["display"] = "none";
                SelectField7Settings.Style["display"] = "none";
                RadioField7Settings.Style["display"] = "block"; 
                RadioField7Values.Text = GenericField7Settings[6];
            }

            // Field 8 parses its shown and required flags first. A malformed value here leaves
            // fields 9 and 10 untouched for this row.
            GenericField8CheckBox.Checked = Convert.ToBoolean(GenericField8Settings[0]);
            GenericField8RequiredCheckBox.Checked = Convert.ToBoolean(GenericField8Settings[1]);
            if (GenericField8Settings[2] != "")
	        {
		        GenericField8Label.Text = GenericField8Settings[2];
            }
            else
            {
                GenericField8Label.Text = "Generic Field 8";
            }

            GenericField8Textbox.Text = GenericField8Settings[2];
            GenField8FieldType.SelectedValue = GenericField8Settings[3];
            PasswordField8Settings.Style["display"] = "none";
            // Field 8's panels are hidden before the type checks, so a type code outside "3" to
            // "5" clears any panel left visible from earlier state.
            SelectField8Settings.Style["display"] = "none";
            RadioField8Settings.Style["display"] = "none";
            if (GenericField8Settings[3] == "3")
            {
                PasswordField8Settings.Style["display"] = "block";
                SelectField8Settings.Style["display"] = "none";
                RadioField8Settings.Style["display"] = "none"; 
                GenField8PasswordStrengthPolicy.SelectedValue = GenericField8Settings[4];
                GenField8PasswordGenerator.SelectedValue = GenericField8Settings[5];
            }
            if (GenericField8Settings[3] == "4")
            {
                PasswordField8Settings.Style["display"] = "none";
                SelectField8Settings.Style["display"] = "block";
                RadioField8Settings.Style["display"] = "none"; 
                SelectField8Values.Text = GenericField8Settings[6];
            }
            if (GenericField8Settings[3] == "5")
            {
                PasswordField8Settings.Style["display"] = "none";
                SelectField8Settings.Style["display"] = "none";
                RadioField8Settings.Style["display"] = "block"; 
                RadioField8Values.Text = GenericField8Settings[6];
            }

            // Field 9 follows the same pattern, with the default label "Generic Field 9".
            GenericField9CheckBox.Checked = Convert.ToBoolean(GenericField9Settings[0]);
            GenericField9RequiredCheckBox.Checked = Convert.ToBoolean(GenericField9Settings[1]);
            if (GenericField9Settings[2] != "")
	        {
		        GenericField9Label.Text = GenericField9Settings[2];
            }
            else
            {
                GenericField9Label.Text = "Generic Field 9";
            }

            GenericField9Textbox.Text = GenericField9Settings[2];
            GenField9FieldType.SelectedValue = GenericField9Settings[3];
            PasswordField9Settings.Style["display"] = "none";
            SelectField9Settings.Style["display"] = "none";
            RadioField9Settings.Style["display"] = "none";
            if (GenericField9Settings[3] == "3")
            {
                PasswordField9Settings.Style["display"] = "block";
                SelectField9Settings.Style["display"] = "none";
                RadioField9Settings.Style["display"] = "none"; 
                GenField9PasswordStrengthPolicy.SelectedValue = GenericField9Settings[4];
                GenField9PasswordGenerator.SelectedValue = GenericField9Settings[5];
            }
            // For field 9, types "4" and "5" read position 6 while skipping 4 and 5. Those middle
            // positions may be empty, but the separators must still be there.
            if (GenericField9Settings[3] == "4")
            {
                PasswordField9Settings.Style["display"] = "none";
                SelectField9Settings.Style["display"] = "block";
                RadioField9Settings.Style["display"] = "none"; 
                SelectField9Values.Text = GenericField9Settings[6];
            }
            if (GenericField9Settings[3] == "5")
            {
                PasswordField9Settings.Style["display"] = "none";
                SelectField9Settings.Style["display"] = "none";
                RadioField9Settings.Style["display"] = "block"; 
                RadioField9Values.Text = GenericField9Settings[6];
            }

            // Field 10 is the last generic field. Its controls are set before the AD check, which
            // reads them back.
            GenericField10CheckBox.Checked = Convert.ToBoolean(GenericField10Settings[0]);
            GenericField10RequiredCheckBox.Checked = Convert.ToBoolean(GenericField10Settings[1]);
            if (GenericField10Settings[2] != "")
	        {
		        GenericField10Label.Text = GenericField10Settings[2];
            }
            else
            {
                GenericField10Label.Text = "Generic Field 10";
            }

            GenericField10Textbox.Text = GenericField10Settings[2];
            GenField10FieldType.SelectedValue = GenericField10Settings[3];
            PasswordField10Settings.Style["display"] = "none";
            SelectField10Settings.Style["display"] = "none";
            RadioField10Settings.Style["display"] = "none";
            // For field 10, type "3" reads positions 4 and 5, so its string needs at least six
            // elements.
            if (GenericField10Settings[3] == "3")
            {
                PasswordField10Settings.Style["display"] = "block";
                SelectField10Settings.Style["display"] = "none";
                RadioField10Settings.Style["display"] = "none"; 
                GenField10PasswordStrengthPolicy.SelectedValue = GenericField10Settings[4];
                GenField10PasswordGenerator.SelectedValue = GenericField10Settings[5];
            }
            if (GenericField10Settings[3] == "4")
            {
                PasswordField10Settings.Style["display"] = "none";
                SelectField10Settings.Style["display"] = "block";
                RadioField10Settings.Style["display"] = "none"; 
                SelectField10Values.Text = GenericField10Settings[6];
            }
            // Field 10's radio branch takes its values text from position 6, the same position the
            // select branch uses.
            if (GenericField10Settings[3] == "5")
            {
                PasswordField10Settings.Style["display"] = "none";
                SelectField10Settings.Style["display"] = "none";
                RadioField10Settings.Style["display"] = "block"; 
                RadioField10Values.Text = GenericField10Settings[6];
            }

            // This check reads back the controls just written. It needs the Account Type column
            // checked and at least one checked generic field whose raw caption is exactly "Domain
            // or Host" (ordinal and case-sensitive); the Required checkboxes play no part.
            // Example: Account Type "True;False" with field 3 "True;False;Domain or Host;1"
            // selects "AD", but the caption "domain or host" does not.
            if (AccountTypeCheckBox.Checked == true && ((GenericField1Textbox.Text == "Domain or Host" && GenericField1CheckBox.Checked == true) ||
                                                       (GenericField2Textbox.Text == "Domain or Host" && GenericField2CheckBox.Checked == true) ||
                                                       (GenericField3Textbox.Text == "Domain or Host" && GenericField3CheckBox.Checked == true) ||
                                                       (GenericField4Textbox.Text == "Domain or Host" && GenericField4CheckBox.Checked == true) ||
                                                       (GenericField5Textbox.Text == "Domain or Host" && GenericField5CheckBox.Checked == true) ||
                                                       (GenericField6Textbox.Text == "Domain or Host" && GenericField6CheckBox.Checked == true) ||
                                                       (GenericField7Textbox.Text == "Domain or Host" && GenericField7CheckBox.Checked == true) ||
                                                       (GenericField8Textbox.Text == "Domain or Host" && GenericField8CheckBox.Checked == true) ||
                                                       (GenericField9Textbox.Text == "Domain or Host" && GenericField9CheckBox.Checked == true) ||
                                                       (GenericField10Textbox.Text == "Domain or Host" && GenericField10CheckBox.Checked == true)))
            {
                // There is no else branch, so when the condition fails SyncPasswordsWith keeps its
                // current selection. The dropdown must already contain an "AD" item for this
                // assignment.
                SyncPasswordsWith.SelectedValue = "AD";
            }
        }
        // The table is disposed after the loop, as on the early return. If a conversion or index
        // above throws, the method exits before reaching this call.
        PasswordListColumnSettingsDataTable.Dispose();
    }
}
