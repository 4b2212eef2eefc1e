#region Using Directives

using System;
using System.Data.OleDb;
using System.Web.Configuration;
using Telerik.Web.UI;
using System.Data.SqlClient;

#endregion

public partial class admin_systemsettings_default : SitePage
{
    #region Methods

    protected override void OnInit(EventArgs e)
    {
        base.OnInit(e);
    }

    /// <summary>
    /// Function to setup the Page
    /// </summary>
    public override void SetupPage()
    {
        base.SetupPage();

        Page.MaintainScrollPositionOnPostBack = true;

        this.Title = "System Options";
        
        // New system admin check
        User Me = WebSecurity.CurrentUserInformation.Me;        
        //This Checks To See If This User Is A Demo Account Or This Is A Demo Site To Test
        IfDemoPreventAction();

        #region Licensing

        #region Ticket In Folder

        // Without a valid licensing server, the license check button, row and section are hidden.
        if (this.IsLicensingServerValid())
        {
            this.LicensingServerTextBox.Text = cs_globals.ReadFile(this.XmlConfigFolder, "licensingserver.txt").Trim();
        }
        else
        {
            this.CheckLicenseAndVersionButton.Visible = false;
            this.CheckLicensingRow.Visible = false;
            this.LicenseSection.Visible = false;
        }
        #endregion
        #region Ticket In Database

        // The first load reads the stored configuration, and later postbacks pass the posted
        // controls to ProcessControls instead.
        if (Page.IsPostBack == false)
        {
            cs_globals.GetSystemConfiguration(this.SiteDatabaseConnection);
        }
        else
        {
            // Postbacks raised by the "export" target skip ProcessControls, so an export leaves
            // stored settings as they are.
            if (Request.Form["__EVENTTARGET"] != "export")
            {
                cs_global.ProcessControls(this.Controls, this.SiteDatabaseConnection);
            }
        }

        #endregion

        #endregion

        this.PasswordsFooter.NavigateUrl = this.PostBackUrl;

        cs_globals.CheckExpired(this.SiteDatabaseConnection);

        this.ErrorMessageLabel.Text = "";

        this.ClearGroupsFromPasswordPolicyButton.OnClientClick = "return confirm('Are you sure you would like to clear all the active groups applying the current password policy?  After you\\'ve cleared the groups, you should modify this policy and reapply this to the groups that you desire.')";
    }
    #endregion

    protected void GenerateNewKeyButton_Click(object sender, EventArgs e)
    {
        // Checked before the option is read or written, so demo accounts and sites cannot change
        // the key.
        IfDemoPreventAction();

        // A new key replaces the stored one, if any.
        // The key is a GUID in its 36-character hyphenated text form.
        var apiKey = Guid.NewGuid().ToString();
        cs_global.UpdateOption(SiteDatabaseConnection, "ApiKey", apiKey);

        APIKey.Text = apiKey;
        cs_global.ShowMessage(Master.MessageQueue, MessageQueuePlaceHolder, "Generated a new key.", "");
    }
}
