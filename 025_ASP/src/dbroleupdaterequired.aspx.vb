' On first load, shows the configured connection string's database name and login in labels; the
' button redirects to the next upgrade step.
Imports System.Data.SqlClient
Imports System.Configuration


Partial Class error_dbroleupdaterequired
    Inherits System.Web.UI.Page


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

	If not Page.IsPostBack then

		Dim scsb As SqlConnectionStringBuilder = New SqlConnectionStringBuilder()
		scsb.ConnectionString = ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString
		' Prefixed with "USE " so a catalog named Demo displays as "USE Demo".
		InitialCatalog.Text = "USE " & scsb.InitialCatalog
		UserID1.Text = scsb.UserID
		UserID2.Text = scsb.UserID
		UserID3.Text = scsb.UserID

	End If


    End Sub


	Protected Sub BeginUpgradeButton_Click(sender As Object, e As EventArgs) Handles BeginUpgradeButton.Click
		Response.Redirect("/upgrades/step2.aspx")
	End Sub

End Class
