/*
 * Shows one password history record: on the first request it takes the record's ID from session
 * state, queries that row together with the user, access-type, organization, department and
 * division names from the joined tables, and copies each column into the page's controls.
 * Timestamps are converted to a fixed time zone and formatted inside the query. Afterwards, a
 * midnight time is trimmed from the expiry date. The hidden history-ID boxes, which start empty,
 * decide which record is loaded. Postbacks skip all loading and are only audited.
 */
using System;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.SessionState;
using cs_lib;
using System.Data;

/// <summary>
/// This will allow users to open views of passwords 
/// </summary>
public partial class passwords_Shared_viewhistory : System.Web.UI.Page
{
    /// <summary>
    /// Only the value "Left" selects the left ID; any other session value selects the right ID.
    /// </summary>
    string PasswordHistoryIDType;
    /// <summary>
    /// Session copy of the database selector; MainDB is built from the same session key converted
    /// to Int32 rather than from this string.
    /// </summary>
    string SQLGOSEPASSWORDs;
    string SessionSecurityLevel;
    string SessionUserID;

    /// <summary>
    /// TimeZoneString names an IANA zone; TimeZoneConversion carries its own single quotes because
    /// it is pasted straight into the SQL as a literal.
    /// </summary>
    string TimeZoneString;
    string TimeZoneConversion;

    Int32 NextToLastRecord = 0;
    Int32 LastRecord = 0;
    Int32 CurrentRecordCounter = 0;

    protected void Page_Load(object sender, EventArgs e)
    {
        // this is where the tz is injected
        TimeZoneString = "America/Denver";
        TimeZoneConversion = "'US/Mountain'";
        // Both values are written to session under the same names on every request, before the
        // postback check, so they are present on postbacks too.
        Session["TimeZoneString"] = TimeZoneString;
        Session["TimeZoneConversion"] = TimeZoneConversion;

        SiteHeader.Text = SiteHeaderText.theText;

        // The session indexer returns null for a missing key, so ToString here throws
        // NullReferenceException when the key is absent; the same holds for SecurityLevel and the
        // ID keys read below.
        SQLGOSEPASSWORDs = Session["SQLGOSEPASSWORDs"].ToString();

        SessionSecurityLevel = Session["SecurityLevel"].ToString();

        SessionUserID = MySession.UserID;

        // Only the first request loads the record; on postback the controls are not refilled here.
        if (!IsPostBack)
        {
            cs_lib.CurrentPage.LoadErrors(this, PageMessages.theText);

            PasswordHistoryIDType = Session["PasswordHistoryIDType"].ToString();

            // Example: with "Left" and a LeftPasswordHistoryID of "42" in session,
            // LeftPasswordHistoryID.Text and PasswordHistoryID.Text both become "42" and
            // RightPasswordHistoryID stays empty.
            if (PasswordHistoryIDType == "Left")
            {
                // this is the view passwords version
                LeftPasswordHistoryID.Text = Session["LeftPasswordHistoryID"].ToString();
                PasswordHistoryID.Text = LeftPasswordHistoryID.Text;
            }
            else
            {
                // this is the compare passwords version
                RightPasswordHistoryID.Text = Session["RightPasswordHistoryID"].ToString();
                PasswordHistoryID.Text = RightPasswordHistoryID.Text;
            }

            // All ten generic-field controls are hidden up front; the checks after the query only
            // switch on the GenericFieldNDiv containers.
            GenericField1.Visible = false;
            GenericField2.Visible = false;
            GenericField3.Visible = false;
            GenericField4.Visible = false;
            GenericField5.Visible = false;
            GenericField6.Visible = false;
            GenericField7.Visible = false;
            GenericField8.Visible = false;
            GenericField9.Visible = false;
            GenericField10.Visible = false;

            // Neither ID filled means there is nothing to load, and both filled means the target
            // is ambiguous; each case adds a page error and skips the query.
            if (LeftPasswordHistoryID.Text == "" && RightPasswordHistoryID.Text == "")
            {
                cs_lib.CurrentPage.AddError(this, "The system could not determine what PasswordHistoryID record to link to. You should <a href=\"passwords.aspx\">go back</a> and try again.");
            }
            else
            {
                if (LeftPasswordHistoryID.Text != "" && RightPasswordHistoryID.Text != "")
                {
                    cs_lib.CurrentPage.AddError(this, "Two PasswordHistoryID records were injected by the system. You should report this.");
                }
                else
                {
                    DataSet ds = new DataSet();
                    // The using block disposes MainDB after the query, and the DataSet returned by
                    // Query is read after the block has closed.
                    using (cs_lib.MainDB Main = new cs_lib.MainDB(Convert.ToInt32(Session["SQLGOSEPASSWORDs"])))
                    {
                        String SQLString;

                        // Builds one SELECT: every history column, three timestamps shifted from
                        // UTC into TimeZoneConversion and formatted as 'DD Month YYYY HH12:MI AM',
                        // and display names from left joins, so a history row with no matching
                        // joined rows still comes back, with nulls in those columns.
                        SQLString = @"SELECT *,";
                        SQLString = SQLString + @" TO_CHAR(ph.created AT TIME ZONE 'UTC' AT TIME ZONE " + TimeZoneConversion + @", 'DD Month YYYY HH12:MI AM') AS createddate,";
                        SQLString = SQLString + @" TO_CHAR(ph.modified AT TIME ZONE 'UTC' AT TIME ZONE " + TimeZoneConversion + @", 'DD Month YYYY HH12:MI AM') AS modifieddate,";
                        SQLString = SQLString + @" TO_CHAR(ph.expirydate AT TIME ZONE 'UTC' AT TIME ZONE " + TimeZoneConversion + @", 'DD Month YYYY HH12:MI AM') AS expirydatev2,";
                        SQLString = SQLString + @" us.firstname,";
                        SQLString = SQLString + @" us.lastname,";
                        SQLString = SQLString + @" ua.accesstypename,";
                        SQLString = SQLString + @" ot.orgname,";
                        SQLString = SQLString + @" d.departmentname,";
                        SQLString = SQLString + @" dv.divisionname";
                        SQLString = SQLString + @" FROM passwordhistory ph";
                        SQLString = SQLString + @" LEFT JOIN passwords pasd on ph.passwordid = pasd.passwordid";
                        SQLString = SQLString + @" LEFT JOIN accesstypes ua on ph.accesstypeid = ua.accesstypeid";
                        SQLString = SQLString + @" LEFT JOIN users us on ph.userid = us.userid";
                        SQLString = SQLString + @" LEFT JOIN orgs ot on ph.orgid = ot.orgid";
                        SQLString = SQLString + @" LEFT JOIN departments d on ph.departmentid = d.departmentid";
                        SQLString = SQLString + @" LEFT JOIN divisions dv on ph.divisionid = dv.divisionid";

                        // Convert.ToInt64 turns the ID text into a number before it enters the
                        // SQL; non-numeric text throws FormatException and values outside the
                        // Int64 range throw OverflowException, in both cases before the query
                        // runs.
                        if (LeftPasswordHistoryID.Text != "")
                        {
                            SQLString = SQLString + @" WHERE ph.passwordhistoryid=" + Convert.ToInt64(LeftPasswordHistoryID.Text);
                        }
                        else
                        {
                            SQLString = SQLString + @" WHERE ph.passwordhistoryid=" + Convert.ToInt64(RightPasswordHistoryID.Text);
                        }
                        // The audit call receives the full SQL text before the query is sent.
                        cs_lib.CurrentPage.AuditPageLoad(this, SqlString: SQLString);
                        ds = Main.Query(SQLString);
                    }

                    // Exactly one row is required; zero rows or several rows both fall through to
                    // the error below.
                    if (ds.Tables[0].Rows.Count == 1)
                    {
                        UserName.Text = ds.Tables[0].Rows[0]["firstname"].ToString() + " " + ds.Tables[0].Rows[0]["lastname"].ToString();
                        Title.Text = ds.Tables[0].Rows[0]["title"].ToString();
                        PasswordID.Text = ds.Tables[0].Rows[0]["passwordid"].ToString();
                        URL.Text = ds.Tables[0].Rows[0]["url"].ToString();
                        Description.Text = ds.Tables[0].Rows[0]["description"].ToString();
                        GenericField1Text.Text = ds.Tables[0].Rows[0]["genericfield1"].ToString();
                        GenericField2Text.Text = ds.Tables[0].Rows[0]["genericfield2"].ToString();
                        GenericField3Text.Text = ds.Tables[0].Rows[0]["genericfield3"].ToString();
                        GenericField4Text.Text = ds.Tables[0].Rows[0]["genericfield4"].ToString();
                        GenericField5Text.Text = ds.Tables[0].Rows[0]["genericfield5"].ToString();
                        GenericField6Text.Text = ds.Tables[0].Rows[0]["genericfield6"].ToString();
                        GenericField7Text.Text = ds.Tables[0].Rows[0]["genericfield7"].ToString();
                        GenericField8Text.Text = ds.Tables[0].Rows[0]["genericfield8"].ToString();
                        GenericField9Text.Text = ds.Tables[0].Rows[0]["genericfield9"].ToString();
                        GenericField10Text.Text = ds.Tables[0].Rows[0]["genericfield10"].ToString();
                        GenericField1FieldType.Text = ds.Tables[0].Rows[0]["genericfield1fieldtype"].ToString();
                        GenericField2FieldType.Text = ds.Tables[0].Rows[0]["genericfield2fieldtype"].ToString();
                        GenericField3FieldType.Text = ds.Tables[0].Rows[0]["genericfield3fieldtype"].ToString();
                        GenericField4FieldType.Text = ds.Tables[0].Rows[0]["genericfield4fieldtype"].ToString();
                        GenericField5FieldType.Text = ds.Tables[0].Rows[0]["genericfield5fieldtype"].ToString();
                        GenericField6FieldType.Text = ds.Tables[0].Rows[0]["genericfield6fieldtype"].ToString();
                        GenericField7FieldType.Text = ds.Tables[0].Rows[0]["genericfield7fieldtype"].ToString();
                        GenericField8FieldType.Text = ds.Tables[0].Rows[0]["genericfield8fieldtype"].ToString();
                        GenericField9FieldType.Text = ds.Tables[0].Rows[0]["genericfield9fieldtype"].ToString();
                        GenericField10FieldType.Text = ds.Tables[0].Rows[0]["genericfield10fieldtype"].ToString();
                        UserName.Text = ds.Tables[0].Rows[0]["username"].ToString();
                        AccessTypeName.Text = ds.Tables[0].Rows[0]["accesstypename"].ToString();
                        PasswordText.Text = ds.Tables[0].Rows[0]["password"].ToString();
                        // Only a non-empty formatted expiry date is copied; a null expirydate
                        // gives "" and leaves ExpiryDate with the text it already had.
                        if (ds.Tables[0].Rows[0]["expirydatev2"].ToString() != "")
                        {
                            string expdate = ds.Tables[0].Rows[0]["expirydatev2"].ToString();

                            // An expiry stored at midnight formats as "DD Month YYYY 12:00 AM";
                            // removing "12:00 AM" and the trim below leave "DD Month YYYY", while
                            // any other time of day is kept.
                            expdate = expdate.Replace("12:00 AM", "");
                            expdate = expdate.Replace("00:00", "");

                            ExpiryDate.Text = expdate;
                        }
                        // Trim removes the space left in front of the removed time, along with any
                        // padding at either end.
                        ExpiryDate.Text = ExpiryDate.Text.Trim();
                        Notes.Text = ds.Tables[0].Rows[0]["notes"].ToString();
                        OrgName.Text = ds.Tables[0].Rows[0]["orgname"].ToString();
                        DivisionName.Text = ds.Tables[0].Rows[0]["divisionname"].ToString();
                        DepartmentName.Text = ds.Tables[0].Rows[0]["departmentname"].ToString();
                        Created.Text = ds.Tables[0].Rows[0]["createddate"].ToString();
                        Modified.Text = ds.Tables[0].Rows[0]["modifieddate"].ToString();
                        UserHistoryAction.Text = ds.Tables[0].Rows[0]["userhistoryaction"].ToString();

                        // Each GenericFieldNDiv is switched on only when GenericFieldN has text;
                        // otherwise this code does not change the div's visibility.
                        if (GenericField1.Text.ToString() != "")
                        {
                            GenericField1Div.Visible = true;
                        }

                        if (GenericField2.Text.ToString() != "")
                        {
                            GenericField2Div.Visible = true;
                        }

                        if (GenericField3.Text.ToString() != "")
                        {
                            GenericField3Div.Visible = true;
                        }

                        if (GenericField4.Text.ToString() != "")
                        {
                            GenericField4Div.Visible = true;
                        }

                        if (GenericField5.Text.ToString() != "")
                        {
                            GenericField5Div.Visible = true;
                        }

                        if (GenericField6.Text.ToString() != "")
                        {
                            GenericField6Div.Visible = true;
                        }

                        if (GenericField7.Text.ToString() != "")
                        {
                            GenericField7Div.Visible = true;
                        }

                        if (GenericField8.Text.ToString() != "")
                        {
                            GenericField8Div.Visible = true;
                        }

                        if (GenericField9.Text.ToString() != "")
                        {
                            GenericField9Div.Visible = true;
                        }

                        if (GenericField10.Text.ToString() != "")
                        {
                            GenericField10Div.Visible = true;
                        }
                    }
                    else
                    {
                        cs_lib.CurrentPage.AddError(this, "Could not find a single PasswordHistoryID record that matches PasswordID of " + PasswordID.Text + ".");
                    }
                }
            }
        }
        else
        {
            // On postback the page only records an audit entry.
            cs_lib.CurrentPage.AuditPostBack(this);
        }
    }
}
