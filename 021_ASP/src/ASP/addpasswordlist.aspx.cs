/*
 * Renders the client-side script block for the add-password-list page, writing literal JavaScript
 * interleaved with the ClientIDs of server controls so the script can find those controls by id.
 * __RenderRadCodeBlock1 reads the NavFrom query value once into a flag. That flag decides whether
 * pageLoad syncs with the parent tree, and through WriteNavigationRedirect it decides where the
 * browser goes after a save or after marking a list private. Long static pieces of script are
 * copied from the page's resource block in consecutive slices, so the order of writes must match
 * the script text exactly.
 */
using System.Web;
using System.Web.UI;

namespace ASP
{
    [System.Runtime.CompilerServices.CompilerGlobalScope]
    public partial class passwords_shared_addpasswordlist_aspx : global::passwords_Shared_addpasswordlist
    {
        /// <summary>
        /// Every write continues the exact text of the one before, often mid-statement, so
        /// inserting, dropping or reordering a write breaks the emitted JavaScript.
        /// </summary>
        private void __RenderRadCodeBlock1(HtmlTextWriter writer, Control parameterContainer)
        {
            // String inequality is ordinal and case-sensitive: a missing NavFrom (null) or
            // "adminarea" both give true, and only the exact value "AdminArea" gives false.
            bool notFromAdminArea = Request.QueryString["NavFrom"] != "AdminArea";

            writer.Write("\r\n    <script type=\"text/javascript\">\r\n        function pageLoad() {\r\n            //Give the RadComboBox focus - we need a delay for IE8 - seems to be a known issue\r\n            setTimeout(function () {\r\n                document.getElementById('");
            writer.Write(PasswordList.ClientID);
            writer.Write("').focus();\r\n            }, 500);\r\n\r\n            ");

            if (notFromAdminArea)
            {
                // The emitted code calls getSelectedTreeNode on the parent window, so it is
                // written only when the page is not opened from the admin area.
                writer.Write("\r\n                document.getElementById('");
                writer.Write(HiddenSelectedTreeNode.ClientID);
                writer.Write("').value = window.parent.getSelectedTreeNode();\r\n\r\n                 ");

                // Only the exact value "True" adds the tree refresh, and because it sits inside
                // the outer branch it is never emitted from the admin area.
                if (Request.QueryString["RefreshTree"] == "True")
                {
                    writer.Write("\r\n                //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to /navigation/passwords.aspx\r\n                window.parent.RefreshPasswordsTree('");
                    // JavaScriptStringEncode escapes quotes and backslashes so the query value
                    // stays inside the single-quoted JavaScript argument; the same applies to
                    // NavFrom and private below.
                    writer.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString["PasswordListID"]));
                    writer.Write("');\r\n                ");
                }
            }

            writer.Write("\r\n          }\r\n             \r\n        function PasswordListSaved(PasswordListID, Redirect) {\r\n\r\n            var NavigatedFrom = '");
            writer.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString["NavFrom"]));
            writer.Write("';\r\n            var Private = '");
            writer.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString["private"]));
            // Resource slices chain by offset: 0+1087 gives 1087, the next start, and 1087+924
            // gives 2011, the start used further down, so changing one length shifts every later
            // offset.
            WriteUTF8ResourceString(writer, 0, 1087, true);
            writer.Write(HiddenSelectedTreeNode.ClientID);
            WriteUTF8ResourceString(writer, 1087, 924, true);
            // The save callback and MarkAsPrivateClicked end with the same redirect, chosen by the
            // same flag.
            WriteNavigationRedirect(writer, notFromAdminArea);

            writer.Write("\r\n        }\r\n\r\n        function MarkAsPrivateClicked() {\r\n            \r\n            ");
            WriteNavigationRedirect(writer, notFromAdminArea);

            WriteUTF8ResourceString(writer, 2011, 269, true);
            writer.Write(AuthenticationType.ClientID);
            WriteUTF8ResourceString(writer, 2280, 347, true);
            writer.Write(AuthenticationPerSession.ClientID);
            WriteUTF8ResourceString(writer, 2627, 472, true);
            writer.Write(AuthenticationPerSession.ClientID);
            WriteUTF8ResourceString(writer, 3099, 719, true);

            writer.Write(PreventPasswordReuseCheckBox.ClientID);
            writer.Write("').checked;\r\n\r\n        if (value == true)\r\n            document.getElementById('");
            writer.Write(PreventPasswordReuse.ClientID);
            writer.Write("').disabled = false;\r\n        else\r\n            document.getElementById('");
            writer.Write(PreventPasswordReuse.ClientID);
            writer.Write("').disabled = true;\r\n        \r\n    }\r\n\r\n    function ResetExpiryDateClicked() {\r\n        value = document.getElementById('");

            writer.Write(ExpiryDateResetOption.ClientID);
            writer.Write("').checked;\r\n\r\n        if (value == true) {\r\n            document.getElementById('");
            writer.Write(ResetExpiryDate.ClientID);
            writer.Write("').disabled = false;\r\n            document.getElementById('");
            writer.Write(ResetExpiryDate.ClientID);
            // Checking the option enables the days field with a default of '90', and unchecking
            // disables it and writes '0'; SetExpiryDateClicked below follows the same pattern.
            writer.Write("').value = '90';\r\n        }\r\n        else {\r\n            document.getElementById('");
            writer.Write(ResetExpiryDate.ClientID);
            writer.Write("').disabled = true;\r\n            document.getElementById('");
            writer.Write(ResetExpiryDate.ClientID);
            writer.Write("').value = '0';\r\n        }\r\n    }\r\n\r\n    function SetExpiryDateClicked() {\r\n        value = document.getElementById('");

            writer.Write(SetExpiryDateOption.ClientID);
            writer.Write("').checked;\r\n\r\n        if (value == true) {\r\n            document.getElementById('");
            writer.Write(SetExpiryDate.ClientID);
            writer.Write("').disabled = false;\r\n            document.getElementById('");
            writer.Write(SetExpiryDate.ClientID);
            writer.Write("').value = '90';\r\n        }\r\n        else {\r\n            document.getElementById('");
            writer.Write(SetExpiryDate.ClientID);
            writer.Write("').disabled = true;\r\n            document.getElementById('");
            writer.Write(SetExpiryDate.ClientID);
            writer.Write("').value = '0';\r\n        }\r\n    }\r\n\r\n    function PreviewPasswordStrengthPolicy() {\r\n        var combo = $find(\"");

            writer.Write(PasswordStrengthComboBox.ClientID);
            WriteUTF8ResourceString(writer, 3818, 294, true);
            writer.Write(PasswordGeneratorComboBox.ClientID);
            // The last slice runs from 4112 to 4112+24797 = 28909 and supplies the rest of the
            // script through its close.
            WriteUTF8ResourceString(writer, 4112, 24797, true);
        }

        /// <summary>
        /// Outside the admin area, top.document sends the whole top-level window to the site root;
        /// from the admin area only the current document moves, to the admin passwords page.
        /// </summary>
        private void WriteNavigationRedirect(HtmlTextWriter writer, bool notFromAdminArea)
        {
            if (notFromAdminArea)
            {
                writer.Write("\r\n                top.document.location.href='/';\r\n            ");
            }
            else
            {
                writer.Write("\r\n                document.location.href='/admin/passwords/default.aspx';\r\n            ");
            }
        }
    }
}
