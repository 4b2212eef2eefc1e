/*
 * Builds a new password list from the page's web controls and saves it through
 * cs_lib.AddPasswordList. A nonzero ID from that save unlocks the follow-up steps, which run in
 * order: column settings, permission copies, security-admin access, tree updates and a client
 * PasswordListSaved call. PopulateImageComboBox fills the image picker from the LookupImages
 * folder, and ImageComboBox_SelectedIndexChanged keeps the NodeImage preview in step with it. The
 * two copy handlers keep CopyTemplate and CopyPasswordList mutually exclusive, and either prefill
 * the form from the chosen source or reset it.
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
using Telerik.Web.UI;
using System.IO;
using System.Collections.Generic;
using System.Text;

public partial class passwords_Shared_addpasswordlist : System.Web.UI.Page
{

    /// <summary>
    /// ButtonPressed only matters at the end: "SaveAddAnother" sends 'False' as the second argument
    /// of PasswordListSaved, and any other value sends 'True'.
    /// </summary>
    public void SavePasswordList(String ButtonPressed)
    {
        int NewListID;

        NewListID = 0;
        // Stays 0 unless PreventPasswordReuseCheckBox is checked; if it is, the reuse text must be
        // numeric, because Convert.ToInt32 throws a FormatException on empty or non-numeric text.
        int PasswordLifetime = 0;

        if (PreventPasswordReuseCheckBox.Checked == true)
        {
            PasswordLifetime = Convert.ToInt32(PreventPasswordReuse.Text);
        }

        // The test is on the item's display text, so only the "Use Separate Password" option
        // passes a password to the save; every other option sends an empty string.
        if (AuthenticationType.SelectedItem.Text != "Use Separate Password")
        {
            Password.Text = "";
        }
        // The two combo values are joined with a colon, so hour "09" and minute "30" give "09:30".
        String AG_Time = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue;

        // Reads items 0 and 1 by index, giving a value such as "True:False"; the list needs at
        // least two items or the indexer throws.
        String AutoGenerateEmailAlerts_Value = Convert.ToString(AutoGenerateEmailAlerts.Items[0].Selected) + ":" + Convert.ToString(AutoGenerateEmailAlerts.Items[1].Selected);

        // Six flags are joined in a fixed order, for example "True:True:False:False:False:False",
        // so a position's meaning depends on that order.
        String API_Settings = Convert.ToString(API_RetrievePasswords.Checked) + ":" + Convert.ToString(API_UpdatePasswords.Checked) + ":" + Convert.ToString(API_AddPasswords.Checked) + ":" + Convert.ToString(API_RetrieveHistory.Checked) + ":" + Convert.ToString(API_ReturnBlankPasswords.Checked) + ":" + Convert.ToString(API_ReturnBlankPasswordsGenericFields.Checked);

        // SetExpiryDate, ResetExpiryDate, AutoGenerateAddDays and the two combo values are
        // converted inline, so bad numeric input throws here before anything is saved.
        NewListID = cs_lib.AddPasswordList(PasswordList.Text, Description.Text, ImageComboBox.SelectedValue, RadEditor1.Content, AllowExport.Checked, TimeBasedAccessRequired.Checked, HandshakeApprovalRequired.Checked, PrivatePasswordList.Checked, Convert.ToInt32(PasswordStrengthComboBox.SelectedValue), PasswordGeneratorComboBox.SelectedValue, CodePage.SelectedValue, PasswordLifetime, Convert.ToInt32(AuthenticationType.SelectedValue), AuthenticationPerSession.Checked, Password.Text, PreventExpiryDateModification.Checked, Convert.ToInt32(SetExpiryDate.Text), Convert.ToInt32(ResetExpiryDate.Text), PreventDragDrop.Checked, PreventBadPasswordUse.Checked, ProvideAccessReason.Checked, ShowActiveDirectoryActions.Checked, AutoGenerateExpiredPassword.Checked, AG_Time, Convert.ToInt32(AutoGenerateAddDays.Text), AutoGenerateUnlockAD.Checked, AutoGenerateEmailAlerts_Value,APIKey.Text, API_Settings);
        // When the save returns 0 the column settings, permission copies and tree updates below
        // are all skipped.
        if (NewListID != 0)
        {
            //Save Column Settings
            UpdatePasswordListColumnSettings(Convert.ToString(NewListID));
        }
        else
        {
            return;
        }

        //copy permissions
        if (Convert.ToDouble(CopyPermissionsPasswordList.SelectedValue) != 0)
        {
            // The selected value "0" means no source; any other value copies that list's
            // permissions onto the new list.
            cs_lib.CopyPermissions(Convert.ToInt32(CopyPermissionsPasswordList.SelectedValue), NewListID ,  PasswordList.Text);
        }
        if (Convert.ToDouble(CopyPermissionsTemplate.SelectedValue) != 0)
        {
            cs_lib.CopyTemplatePermissions(Convert.ToInt32(CopyPermissionsTemplate.SelectedValue), NewListID, PasswordList.Text);
        }
        // Admin access is granted only for non-private lists, and Session["AutoListAdminAccess"]
        // must be set, because ToString is called on it directly.
        if (PrivatePasswordList.Checked == false)
        {
            if (Session["AutoListAdminAccess"].ToString() != "" && Session["AutoListAdminAccess"].ToString() != "0")
            {
                cs_lib.AddAdminAccessForSecurityAdmins(NewListID, PasswordList.Text);
            }
        }

        Session["PasswordList"] = PasswordList.Text;
        
        // only update the treeview code if the user came from the manage password list treeview.

        if (Request.QueryString["NavFrom"]!="AdminArea")
        {
            // HiddenSelectedTreeNode must hold an integer. This branch runs for any NavFrom value
            // other than "AdminArea", including a missing one.
            cs_lib.UpdateTreeViewState(NewListID, Convert.ToInt32(HiddenSelectedTreeNode.Text), true);
            cs_lib.SynchronizeFolderAccess(NewListID);
            cs_lib.UpdateTreePath(NewListID);
        
            if (ButtonPressed == "SaveAddAnother")
            {
                    StringBuilder RefreshNodeScript = new StringBuilder();
                    RefreshNodeScript.Append("PasswordListSaved(" + NewListID + ", 'False');");
                    // Both branches register under the same "CloseWindow" key and differ only in
                    // the flag passed to PasswordListSaved.
                    ScriptManager.RegisterStartupScript(this, this.GetType(), "CloseWindow", RefreshNodeScript.ToString(), true);
            }
            else
            {
                StringBuilder CloseWindowScript = new StringBuilder();
                CloseWindowScript.Append("PasswordListSaved(" + NewListID + ", 'True');");
                ScriptManager.RegisterStartupScript(this, this.GetType(), "CloseWindow", CloseWindowScript.ToString(), true);
            }
        }
        else 
        {
            // The admin-area path refreshes only the tree path and skips the tree state and folder
            // access updates.
            cs_lib.UpdateTreePath(NewListID);

            if (ButtonPressed == "SaveAddAnother")
            {
                StringBuilder RefreshNodeScript = new StringBuilder();
                RefreshNodeScript.Append("PasswordListSaved(" + NewListID + ", 'False');");
                ScriptManager.RegisterStartupScript(this, this.GetType(), "CloseWindow", RefreshNodeScript.ToString(), true);
            }
            else
            {
                StringBuilder CloseWindowScript = new StringBuilder();
                CloseWindowScript.Append("PasswordListSaved(" + NewListID + ", 'True');");
                ScriptManager.RegisterStartupScript(this, this.GetType(), "CloseWindow", CloseWindowScript.ToString(), true);
            }

        }
    }


    /// <summary>
    /// Items are inserted from index 1, so the item already at index 0 stays first. The extension
    /// check is case-sensitive, so a file such as "a.JPG" is not listed.
    /// </summary>
    protected void PopulateImageComboBox(string strImageFileName)
    {
        System.IO.FileInfo[] rgFiles;
        List<string> liFileExts = new List<string>();
        liFileExts.Add(".jpg");
        liFileExts.Add(".png");
        liFileExts.Add(".gif");
        var dir = new System.IO.DirectoryInfo(Server.MapPath("~/images/LookupImages/"));
        rgFiles = dir.GetFiles("*.*");
        int i = 1;

        bool FileFound;

        FileFound = false;

        foreach (var fi in rgFiles.Where(f => liFileExts.Contains(f.Extension)))
        {
            var item = new RadComboBoxItem();
            item.Text = fi.Name;
            item.Value = fi.Name;
            if (strImageFileName == fi.Name)
            {
                item.Selected = true;
                NodeImage.ImageUrl = "/images/LookupImages/" + fi.Name;
                FileFound = true;
            }
            else
            {
                item.Selected = false;
            }
            item.ImageUrl = "/images/LookupImages/" + fi.Name;
            ImageComboBox.Items.Insert(i, item);
            i = i + 1;
        }

        // NodeImage stays hidden when no file name matches, for example when strImageFileName is
        // empty.
        if (FileFound == false)
        {
            NodeImage.Visible = false;
        }
    }

    /// <summary>
    /// An empty value hides the preview and sets the width to 307; any chosen image sets it to 285
    /// and shows that item's image.
    /// </summary>
    protected void ImageComboBox_SelectedIndexChanged(object o, RadComboBoxSelectedIndexChangedEventArgs e)
    {
        if (ImageComboBox.SelectedValue == "")
        {
            ImageComboBox.Width = Convert.ToInt32("307");
            NodeImage.Visible = false;
        }
        else 
        {
            ImageComboBox.Width = Convert.ToInt32("285");
            NodeImage.ImageUrl = ImageComboBox.SelectedItem.ImageUrl;
            NodeImage.Visible = true;
        }
    }
    /// <summary>
    /// All three checkboxes are re-enabled first. Picking a template clears and disables
    /// CopyPasswordList, and "0" re-enables it and resets the form.
    /// </summary>
    protected void CopyTemplate_SelectedIndexChanged(object sender, RadComboBoxSelectedIndexChangedEventArgs e)
    {
        PrivatePasswordList.Enabled = true;
        TimeBasedAccessRequired.Enabled = true;
        HandshakeApprovalRequired.Enabled = true;

        CopyPasswordList.SelectedValue = Convert.ToString(0);

        if (CopyTemplate.SelectedValue.ToString() != "0")
        {
            QueryPasswordListDetails("", CopyTemplate.SelectedValue);
            ApplyPasswordListColumnSettings("", CopyTemplate.SelectedValue);
            CopyPasswordList.Enabled = false;
        }
        else
        {
            CopyPasswordList.Enabled = true;
            ResetPasswordListDetails();
            ResetColumnSettings();
        }

    }
    /// <summary>
    /// Mirrors CopyTemplate_SelectedIndexChanged, but passes the list ID as the first argument and
    /// an empty string as the second.
    /// </summary>
    protected void CopyPasswordList_SelectedIndexChanged(object sender, RadComboBoxSelectedIndexChangedEventArgs e)
    {
        PrivatePasswordList.Enabled = true;
        TimeBasedAccessRequired.Enabled = true;
        HandshakeApprovalRequired.Enabled = true;
        
        CopyTemplate.SelectedValue = Convert.ToString(0);

        if (CopyPasswordList.SelectedValue.ToString() != "0")
        {
            QueryPasswordListDetails(CopyPasswordList.SelectedValue, "");
            ApplyPasswordListColumnSettings(CopyPasswordList.SelectedValue, "");
            CopyTemplate.Enabled = false;
        }
        else
        {
            CopyTemplate.Enabled = true;
            ResetPasswordListDetails();
            ResetColumnSettings();
        }
        // PrivatePasswordList.Checked is read after the copied details are applied, so a private
        // source list blocks permission copying and resets that choice to "0".
        if (PrivatePasswordList.Checked == true)
        {
            CopyPermissionsPasswordList.Enabled = false;
            CopyPermissionsPasswordList.SelectedValue = Convert.ToString(0);
        }
        else
        {
            CopyPermissionsPasswordList.Enabled = true;
        }
    }
}
