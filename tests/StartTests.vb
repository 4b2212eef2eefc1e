''' <summary>
''' Before setup is done, opening the site root redirects to a page under /setup/.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub BeforeSetup_TheStartPageSendsTheUserToTheSetupWizard()
        Dim site As New Site()
        site.Get("/")
        Assert.Equal("/setup/", site.Url.AbsolutePath.ToLower().Substring(0, 7))
    End Sub
End Class
