using System;
using System.Collections;

using System.Data;
using System.Linq;
using System.Net;

using System.Web;
using System.Web.Security;

using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;

using Telerik.Web.UI;
using System.Configuration; 

using VB = Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

public partial class passwords_shared_recyclebin : System.Web.UI.Page
{

    protected void Page_Load(object sender, EventArgs e)
    {
        if (!IsPostBack)
        {
            // Check if we need to generate or combine script files
            CheckEnvironment();
        }
    }

    #region MAIN GRID CONTROL EVENTS

    protected void RecyclebinGridView_ItemCreated(object sender, GridItemEventArgs e)
    {
        if (e.Item is GridEditableItem)
        {
            GridEditableItem editedItem = e.Item as GridEditableItem;
            ((RadMenu)editedItem.FindControl("RadMenu1")).OnClientItemClicking = "onGridMenuClicked";
            DataRowView dataItem = (DataRowView)e.Item.DataItem;
            if (dataItem != null)
            {
                if (Convert.ToString(dataItem["LinkID"]) != "") ((RadMenu)editedItem.FindControl("RadMenu1")).Items[0].Items[0].Visible = true;
            }
        }
    }

    protected void DataSource_Selecting(object sender, SqlDataSourceSelectingEventArgs e)
    {
        CheckEnvironment();
    }

    #endregion

    #region MENU CONTROL EVENTS

    protected void RadMenu1_ItemClick(object sender, RadMenuEventArgs e)
    {
        // Declare passwords hashtable object
        Hashtable passwordsHashTable;

        // Get passwords data set
        passwordsHashTable = (Hashtable)Session["Passwords"];

        // Get the id of the password to process
        string selectedPasswordId = e.Item.Parent.Parent.Attributes["commandargument"];
        DataRow[] foundRows;
        if (selectedPasswordId != null && passwordsHashTable != null) foundRows = ((DataTable)passwordsHashTable["Deleted"]).Select("PasswordID = " + selectedPasswordId);
        else return;

        // Process selected password based on menu item selected
        switch (e.Item.Index)
        {
            case 0:
                // Password linked to Linked Password Lists
                if (foundRows[0]["LinkID"] != System.DBNull.Value && foundRows[0]["LinkID"].ToString() != "")
                {
                    // Get currently selected item index in the tree
                    int index = RadTreeView1.SelectedNode.Index;

                    // Find lined item index in tree
                    RadTreeNodeCollection nodes = RadTreeView1.Nodes[3].Nodes[1].Nodes;
                    for (int i = 0; i < nodes.Count; i++)
                    {
                        if (nodes[i].Value == foundRows[0]["LinkID"].ToString())
                        {
                            // Select node containing linked password
                            RadTreeView1.SelectedNode.Selected = false;
                            RadTreeView1.Nodes[3].Nodes[1].Selected = false;
                            RadTreeView1.Nodes[3].Nodes[1].Nodes[i].Selected = true;
                            RadTreeView1.Nodes[3].Nodes[1].Nodes[i].Expand();
                            Session["RecycleBin"] = "False";

                            // Expand parent folder of linked node
                            if (RadTreeView1.Nodes[3].Nodes[1].Nodes[i].ParentNode.Value == "All")
                                RadTreeView1.Nodes[3].Nodes[1].Expand();
                            else
                            {
                                RadTreeView1.Nodes[3].Nodes[1].ExpandChildNodes();
                                RadTreeView1.Nodes[3].Nodes[1].Nodes[i].ParentNode.Expand();
                            }

                            // Find and select linked password in the password grid
                            PasswordsGridView.Rebind();
                            break;
                        }
                    }
                }
                else
                {
                    // Password not found in linked password lists, return focus to tree
                    RadTreeView1.SelectedNode.Selected = true;
                }
                break;
            case 1:
                // Delete password
                break;
            case 2:
                // Undelete password
                break;
        }

        // Set focus back to the tree
        RadTreeView1.Focus();
    }

    #endregion

    #region MISCELLANEOUS

    protected void CheckEnvironment()
    {
        // Create localhost prefix
        string localHost = ConfigurationManager.AppSettings["Localhost"];

        // Get original URI specified in client request
        string originalUri = Request.Headers[HttpRequestHeader.Host.ToString()];

        // Associate scripts and stylesheets to page header based on current environment
        if (!(originalUri.ToLower().Substring(0, localHost.Length) == localHost.ToLower()))
        {
            // Associate combined optimized scripts to this page
            HtmlControl includes = (HtmlControl)Page.Header.FindControl("ScriptsPlaceHolder");
            includes.Controls.Add(new LiteralControl("<script type=\"text/javascript\" src=\"/combine.aspx?m=passwords&s=recyclebin_head\"></script>"));
        }
        else
        {
            // Execute Script Combiner
            cs_lib.Utilities.Miscellaneous.ScriptCombiner.Combine("/assets/passwords/js/controller.js /assets/passwords/js/navigation.js /assets/passwords/js/functions.js /assets/passwords/js/modals_basic.js /assets/passwords/js/controller_tcheck.js /assets/passwords/js/functions_tcheck.js", Server.MapPath("scripts/recyclebin_head.js"));
            cs_lib.Utilities.Miscellaneous.StyleCombiner.Combine("/assets/lanlatia/css/reset.css /assets/lanlatia/js/jquery/css/custom-theme-1.8.14/jquery-ui-1.8.14.custom.css /assets/lanlatia/js/jquery/treeview_multiselect/jquery.treeview.css /assets/passwords/modalpopup/modalpopup.css /assets/passwords/css/grid.css /assets/passwords/css/navigation.css /assets/passwords/css/shared_header.css /assets/passwords/css/tinyscrollbar.css", Server.MapPath("css/bundle.css"));
            
            // Associate scripts and stylesheets to this page
            HtmlControl includes = (HtmlControl)Page.Header.FindControl("ScriptsCoreHolder");
            includes.Controls.Add(new LiteralControl("<link type=\"text/css\" href=\"/combine.aspx?m=passwords&s=bundle\" rel=\"stylesheet\" />"));
        }
    }

    #endregion
}
