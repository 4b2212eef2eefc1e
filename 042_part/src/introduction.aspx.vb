Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.IO
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data.SqlClient
Imports System.DirectoryServices
Imports Telerik.Web.UI
Imports System.Web.Security

Partial Class setup_introduction
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then

            Read_SetupStage()

            If Session("SetupStage") <> "Introduction" Then
                ' The Introduction page has been submitted already, but we have upgraded an old version and our setupstage config file contains the wrong 
                ' information. Redirect to the setupstage page where we will redirect to the correct page
                Response.Redirect("/setup/setupstage.aspx")
            End If

            ' Let's check if we can write to the web.config file - we don't want to take them through the whole setup, only to discover at the end that it can't write to the key files
            TestFilePermissions()

            ' An empty LOGON_USER means the request came in without Windows authentication, so
            ' forms-based sign-in is assumed.
            If System.Web.HttpContext.Current.Request.ServerVariables("LOGON_USER") = "" Then
                Session("FormsBasedAuthentication") = True
                ADDomainLabel1.Visible = False
            Else
                Session("FormsBasedAuthentication") = False
            End If

            If Session("FormsBasedAuthentication") = False Then

                ' Test that the server is added to a domain
                TestServerAddedToDomain()

            End If

            Read_HighAvailabilityOption()

        End If

    End Sub

    Protected Sub BeginButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BeginButton1.Click
        Write_SetupStage("Database Settings")
        Response.Redirect("databasesettings.aspx")
    End Sub

    Protected Sub BeginButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BeginButton2.Click
        Write_SetupStage("Database Settings")
        ' Redirect ends the request, so the stage and option must be saved before it.
        EnableHighAvailabilityInstance()
        Response.Redirect("databasesettings.aspx")
    End Sub

    Sub TestFilePermissions()
        ' Let's check if we can write to the web.config file - we don't want to take them through the whole setup, only to discover at the end that it can't write to the key files
        Try
            Dim strNewWebConfigContents As String
            Dim strReadWebConfig As String
            Dim strWebConfigFileNameAndPath As String

            ' The root-relative path maps to the site's web.config, not one under /setup.
            strWebConfigFileNameAndPath = Server.MapPath("/web.config")

            ' Read our new web.config file from disk (this will be used to overwrite the existing web.config file)
            Dim streamReader_Web_Config As StreamReader = File.OpenText(strWebConfigFileNameAndPath)
            strReadWebConfig = streamReader_Web_Config.ReadToEnd
            ' The file is written back unchanged, so the write only tests permission and leaves
            ' the configuration as it was.
            strNewWebConfigContents = strReadWebConfig
            ' The reader must be closed before the same file is rewritten, because an open reader
            ' would make the write fail with a sharing error.
            streamReader_Web_Config.Close()
            streamReader_Web_Config.Dispose()

            ' Write our NEW web.config file to disk
            WriteTextFile("/web.config", strNewWebConfigContents)


        Catch ex As Exception

            ' A write failure inside WriteTextFile also ends on this same error page.
            Response.Redirect("/error/ntfspermissions.aspx", True)

        End Try

    End Sub

    Sub TestServerAddedToDomain()

        Try
            Dim DomainName As String
            ' The domain name is never used. The call itself is the test, because it throws when
            ' the computer is not joined to a domain.
            DomainName = System.DirectoryServices.ActiveDirectory.Domain.GetComputerDomain.ToString

        Catch ex As Exception

            Response.Redirect("/error/domainerror.aspx", True)

        End Try

    End Sub

    Sub WriteTextFile(ByVal strFileNameAndPath As String, ByVal strContents As String)

        Try
            Dim strMapPath As String = Server.MapPath(strFileNameAndPath)
            Dim strm As StreamWriter = System.IO.File.CreateText(strMapPath)
            strm.Write(strContents)
            strm.Flush()
            strm.Close()

        Catch ex As Exception

            Response.Redirect("/error/ntfspermissions.aspx")

        End Try

    End Sub

End Class
