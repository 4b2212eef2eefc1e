Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class upgrades_step2_aspx
        Inherits Global.upgrades_step2

        Private Shared __initialized As Boolean
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/upgrades/step2.aspx"
            If Not __initialized Then
                Dim dependencies(1) As String
                dependencies(0) = "~/upgrades/step2.aspx"
                dependencies(1) = "~/upgrades/step2.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode>
        Private Function __BuildControl__control2() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf &
                "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            CType(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            CType(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
            link.Href = "~/images/favicon.ico"
            Return link
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control4() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheetv6.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control5() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "     <script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf &
                "    <script type=""text/javascript"" src=""/App_JScript/jquery-1.8.2.min.js""></script>" & vbCrLf &
                "    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control7() As LiteralControl
            Dim literal As New LiteralControl("Passwordstate")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control6() As HtmlTitle
            Dim title As New HtmlTitle()
            Dim titleText As LiteralControl = __BuildControl__control7()
            Dim parser As IParserAccessor = title
            parser.AddParsedSubObject(titleText)
            Return title
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control8() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "<style type=""text/css"">" & vbCrLf &
                "html, body, form " & vbCrLf &
                "    {" & vbCrLf &
                "    height:100%;" & vbCrLf &
                "    margin:0;" & vbCrLf &
                "    padding:0;" & vbCrLf &
                "    overflow:hidden;" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    #wrapper {" & vbCrLf &
                "    width: 100%;" & vbCrLf &
                "    height: 100%;" & vbCrLf &
                "    margin: auto;" & vbCrLf &
                "    position: relative;" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    #header {" & vbCrLf &
                "    height: 72px;" & vbCrLf &
                "    color: #fff;" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    #content {" & vbCrLf &
                "    position:absolute;" & vbCrLf &
                "    bottom:55px;" & vbCrLf &
                "    top: 72px;" & vbCrLf &
                "    width:100%;" & vbCrLf &
                "    overflow:none;" & vbCrLf &
                "    background-color: #fff;" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    #footer {" & vbCrLf &
                "    height: 55px;" & vbCrLf &
                "    width:100%;" & vbCrLf &
                "    position:absolute;" & vbCrLf &
                "    bottom:0;" & vbCrLf &
                "    background-color: #249fd9;" & vbCrLf &
                "    color: #fff;" & vbCrLf &
                "    }        " & vbCrLf &
                "</style>" & vbCrLf &
                "     ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(__w As HtmlTextWriter, parameterContainer As Control)
            __w.Write(vbCrLf &
                "    <script type=""text/javascript"">" & vbCrLf &
                vbCrLf &
                "        function StartUpgrade() {           " & vbCrLf &
                "            var buildno = $get('")
            __w.Write(UpgradeBuildNo.ClientID)
            __w.Write("').value;" & vbCrLf &
                vbCrLf &
                "            var UpgradeProgress = """";" & vbCrLf &
                vbCrLf &
                "            UpgradeProgress = UpgradeProgress + ""Upgrading from build "" + buildno + ""..."";" & vbCrLf &
                "            UpgradeProgress = UpgradeProgress + ""\n- Setting web.config file <compilation tempDirectory=\""C:\\TEMP\"" batch=\""false\"" debug=\""false\""> entry."";" & vbCrLf &
                "            UpgradeProgress = UpgradeProgress + ""\n- Modifying Registry - Software\\QuataLor\\PasswordState - InstallPath=\""X:\\inetpub\\Passwordstate\\\""."";" & vbCrLf &
                vbCrLf &
                "            UpgradeProgress = UpgradeProgress + ""\n- Checking SQL Version."";" & vbCrLf &
                "            UpgradeProgress = UpgradeProgress + ""\n- Creating/Updating SQL Database Roles and Permissions."";" & vbCrLf &
                vbCrLf &
                "            document.getElementById('")
            __w.Write(UpgradeProgress.ClientID)
            __w.Write("').innerHTML = UpgradeProgress;" & vbCrLf &
                vbCrLf &
                "            UpgradeProgress = UpgradeProgress + ""\n- Starting upgrade process..."";" & vbCrLf &
                "            document.getElementById('")
            __w.Write(UpgradeProgress.ClientID)
            __w.Write("').innerHTML = UpgradeProgress;" & vbCrLf &
                vbCrLf &
                "            var UpgradeValid = document.getElementById('")
            __w.Write(UpgradeValid.ClientID)
            __w.Write("').value;" & vbCrLf &
                "            if (UpgradeValid == 'OK') { NextUpgradeStep(); return; }" & vbCrLf &
                "            UpgradeProgress = UpgradeProgress + '\n- Upgrade error detected - ' + UpgradeValid;" & vbCrLf &
                "            document.getElementById('UpgradeProgress').innerHTML = UpgradeProgress;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        function NextUpgradeStep() { __doPostBack('")
            __w.Write(UpgradeButton.UniqueID)
            __w.Write("', ''); }" & vbCrLf &
                "        function UpgradeComplete() { document.getElementById('")
            __w.Write(UpgradeProgress.ClientID)
            __w.Write("').value += '\n- Upgrade completed successfully.'; }" & vbCrLf &
                "    </script>" & vbCrLf &
                "    ")
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(__BuildControl__control3())
            parser.AddParsedSubObject(__BuildControl__control4())
            parser.AddParsedSubObject(__BuildControl__control5())
            parser.AddParsedSubObject(__BuildControl__control6())
            parser.AddParsedSubObject(__BuildControl__control8())
            parser.AddParsedSubObject(__BuildControlRadCodeBlock1())
            Return head
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control9() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<body style=""background-color: #249fd9;"">" & vbCrLf)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control10() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control11() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control15() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "StatusLabel"
            Return updatedControl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control16() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "UpgradeValid"
            Return updatedControl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control17() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "UpgradeBuildNo"
            Return updatedControl
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control14(__ctrl As AjaxUpdatedControlsCollection)
            __ctrl.Add(__BuildControl__control15())
            __ctrl.Add(__BuildControl__control16())
            __ctrl.Add(__BuildControl__control17())
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control13() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "BeginUpgradeButton"
            __BuildControl__control14(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control20() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "StatusLabel"
            Return updatedControl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control21() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "UpgradeValid"
            Return updatedControl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control22() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "UpgradeBuildNo"
            Return updatedControl
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control19(__ctrl As AjaxUpdatedControlsCollection)
            __ctrl.Add(__BuildControl__control20())
            __ctrl.Add(__BuildControl__control21())
            __ctrl.Add(__BuildControl__control22())
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control18() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "UpgradeButton"
            __BuildControl__control19(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control12(__ctrl As AjaxSettingsCollection)
            __ctrl.Add(__BuildControl__control13())
            __ctrl.Add(__BuildControl__control18())
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control23(__ctrl As AjaxClientEvents)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            __BuildControl__control12(ajaxManager.AjaxSettings)
            __BuildControl__control23(ajaxManager.ClientEvents)
            Return ajaxManager
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control24() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "    <div style=""padding-left: 10px; padding-right: 10px; height: 100%;"">" & vbCrLf &
                "        <div id=""wrapper"">" & vbCrLf &
                "            <!-- Header -->" & vbCrLf &
                "            <div id=""header"">" & vbCrLf &
                "                <table style=""width: 100%; border-style: none;"">" & vbCrLf &
                "                    <tr>" & vbCrLf &
                "                        <td style=""padding-top: 3px; vertical-align: top;"">" & vbCrLf &
                "                            <a href=""/"" title=""Passwordstate Home Page"">" & vbCrLf &
                "                                ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordstateLogo() As HtmlImage
            Dim logo As New HtmlImage()
            PasswordstateLogo = logo
            logo.ID = "PasswordstateLogo"
            logo.Src = "/images/logos/passwordstate_logo.png"
            logo.Alt = "Passwordstate Home Page"
            CType(logo, IAttributeAccessor).SetAttribute("style", "float: left; border-style: none; margin-left: -3px; padding-right: 10px;")
            Return logo
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control25() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                            </a>" & vbCrLf &
                "                        </td>" & vbCrLf &
                "                    </tr>" & vbCrLf &
                "                </table>" & vbCrLf &
                "                <div style=""height: 35px; background-color: #f0f1f4; padding-top: 7px;"">" & vbCrLf &
                "                    <div id=""NavTitle"" class=""panelTitle"" style=""float: left; width: 270px; margin-left: 7px;"">Passwordstate Upgrade</div>" & vbCrLf &
                "                </div>" & vbCrLf &
                "            </div>" & vbCrLf &
                vbCrLf &
                "            <!-- Content -->" & vbCrLf &
                "            <div id=""content"">" & vbCrLf &
                "                <div id=""pageContainer"" class=""pageContainer"" style=""height: 100%"">" & vbCrLf &
                "                    <div class=""title"">")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim titleImage As New WebControls.Image()
            Image2 = titleImage
            titleImage.ApplyStyleSheetSkin(Me)
            titleImage.ID = "Image2"
            titleImage.ImageUrl = "~/images/black-upgrade-16.png"
            titleImage.ImageAlign = ImageAlign.Baseline
            Return titleImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control26() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;Step 2 - Upgrade the Database</div> " & vbCrLf &
                "                    <div class=""line"" style=""width: 280px;""></div>" & vbCrLf &
                "                     To upgrade to the latest version of Passwordstate, please click on the button below." & vbCrLf &
                "                    <br /><br />" & vbCrLf &
                vbCrLf &
                "                    Current Build:&nbsp;")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlCurrentBuildLabel() As Label
            Dim buildLabel As New Label()
            CurrentBuildLabel = buildLabel
            buildLabel.ApplyStyleSheetSkin(Me)
            buildLabel.ID = "CurrentBuildLabel"
            buildLabel.Text = ""
            buildLabel.Font.Bold = True
            Return buildLabel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control27() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                        &nbsp;&nbsp;&nbsp;" & vbCrLf &
                "                        New Build:&nbsp;")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlProposedBuildLabel() As Label
            Dim buildLabel As New Label()
            ProposedBuildLabel = buildLabel
            buildLabel.ApplyStyleSheetSkin(Me)
            buildLabel.ID = "ProposedBuildLabel"
            buildLabel.Text = ""
            buildLabel.Font.Bold = True
            Return buildLabel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control28() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                    <br /><br />" & vbCrLf &
                "                    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control30() As RadTab
            Dim tab As New RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Step 2 - Upgrade the Database"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control29(__ctrl As RadTabCollection)
            __ctrl.Add(__BuildControl__control30())
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlRadTabStrip1() As RadTabStrip
            Dim tabStrip As New RadTabStrip()
            RadTabStrip1 = tabStrip
            tabStrip.ApplyStyleSheetSkin(Me)
            tabStrip.ID = "RadTabStrip1"
            tabStrip.Orientation = TabStripOrientation.HorizontalTop
            tabStrip.SelectedIndex = 1
            tabStrip.MultiPageID = "RadMultiPage1"
            tabStrip.Skin = "Metro"
            tabStrip.CausesValidation = False
            tabStrip.Width = New Unit(824.0R, UnitType.Pixel)
            __BuildControl__control29(tabStrip.Tabs)
            Return tabStrip
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control31() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                     <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf &
                "                    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control32() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "               " & vbCrLf &
                "                        <!-- Beginning of Perform Upgrade Tab -->" & vbCrLf &
                "                        ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control33() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                            <div style=""padding: 10px; padding-right: 0px;"">" & vbCrLf &
                vbCrLf &
                "                                Progress of the upgrade will be logged below, as well as in the file /upgrades/upgradelog.txt.<br /><br />" & vbCrLf &
                vbCrLf &
                "                                <strong>Upgrade Progress</strong><br />" & vbCrLf &
                "                                ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlUpgradeProgress() As TextBox
            Dim progressBox As New TextBox()
            UpgradeProgress = progressBox
            progressBox.ApplyStyleSheetSkin(Me)
            progressBox.ID = "UpgradeProgress"
            progressBox.Width = New Unit(755.0R, UnitType.Pixel)
            progressBox.Height = New Unit(290.0R, UnitType.Pixel)
            progressBox.TextMode = TextBoxMode.MultiLine
            progressBox.Rows = 14
            progressBox.ValidateRequestMode = ValidateRequestMode.Disabled
            CType(progressBox, IAttributeAccessor).SetAttribute("style", "line-height: 20px;")
            Return progressBox
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control34() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                        </div>" & vbCrLf &
                "                        ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlUpgradePage() As RadPageView
            Dim pageView As New RadPageView()
            UpgradePage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "UpgradePage"
            pageView.Selected = True
            pageView.BackColor = System.Drawing.Color.White
            CType(pageView, IAttributeAccessor).SetAttribute("style", "position: absolute; z-index: 100;")
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(__BuildControl__control33())
            parser.AddParsedSubObject(__BuildControlUpgradeProgress())
            parser.AddParsedSubObject(__BuildControl__control34())
            Return pageView
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control35() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                        <!-- End of Perform Upgrade Tab -->" & vbCrLf &
                vbCrLf &
                "                    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadMultiPage1() As RadMultiPage
            Dim multiPage As New RadMultiPage()
            RadMultiPage1 = multiPage
            multiPage.ApplyStyleSheetSkin(Me)
            multiPage.ID = "RadMultiPage1"
            multiPage.SelectedIndex = 0
            multiPage.Width = New Unit(820.0R, UnitType.Pixel)
            multiPage.Height = New Unit(380.0R, UnitType.Pixel)
            multiPage.CssClass = "multiPage"
            multiPage.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            multiPage.BorderWidth = New Unit(2.0R, UnitType.Pixel)
            multiPage.BorderColor = System.Drawing.Color.FromArgb(223, 233, 245)
            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(__BuildControl__control32())
            parser.AddParsedSubObject(__BuildControlUpgradePage())
            parser.AddParsedSubObject(__BuildControl__control35())
            Return multiPage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control36() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""width: 825px; padding-top: 5px;"">" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                             <td>" & vbCrLf &
                "                                ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlStatusLabel() As Label
            Dim status As New Label()
            StatusLabel = status
            status.ApplyStyleSheetSkin(Me)
            status.ID = "StatusLabel"
            status.Text = "Status:" & ChrW(&HA0)
            CType(status, IAttributeAccessor).SetAttribute("style", "float: left;")
            Return status
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlloadingImage1() As WebControls.Image
            Dim loadingImage As New WebControls.Image()
            loadingImage1 = loadingImage
            loadingImage.ApplyStyleSheetSkin(Me)
            loadingImage.ID = "loadingImage1"
            loadingImage.ImageUrl = "~/images/loading.gif"
            loadingImage.CssClass = ""
            CType(loadingImage, IAttributeAccessor).SetAttribute("style", "display: none; padding-left: 10px; padding-top: 4px;")
            Return loadingImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control37() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                            </td>" & vbCrLf &
                "                            <td align=""right"">" & vbCrLf &
                "                                ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control38() As LiteralControl
            Dim literal As New LiteralControl("Start Upgrade")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlBeginUpgradeButton() As LinkButton
            Dim beginButton As New LinkButton()
            BeginUpgradeButton = beginButton
            beginButton.ApplyStyleSheetSkin(Me)
            beginButton.ID = "BeginUpgradeButton"
            beginButton.CssClass = "stLink"
            beginButton.OnClientClick = "StartUpgrade(); return false;"
            Dim parser As IParserAccessor = beginButton
            parser.AddParsedSubObject(__BuildControl__control38())
            Return beginButton
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control39() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                            </td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                    </table>" & vbCrLf &
                "                </div>" & vbCrLf &
                "            </div>" & vbCrLf &
                vbCrLf &
                "            <!-- Footer -->" & vbCrLf &
                "            <div id=""footer"">" & vbCrLf &
                "                <div style=""height: 40px; background-color: #f0f1f4;""></div>" & vbCrLf &
                "            </div>" & vbCrLf &
                "        </div>" & vbCrLf &
                "    </div>" & vbCrLf &
                "    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlUpgradeButton() As LinkButton
            Dim hiddenButton As New LinkButton()
            UpgradeButton = hiddenButton
            hiddenButton.ApplyStyleSheetSkin(Me)
            hiddenButton.ID = "UpgradeButton"
            CType(hiddenButton, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return hiddenButton
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control40() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlUpgradeValid() As TextBox
            Dim validBox As New TextBox()
            UpgradeValid = validBox
            validBox.ApplyStyleSheetSkin(Me)
            validBox.ID = "UpgradeValid"
            validBox.Text = "OK"
            CType(validBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return validBox
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control41() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlUpgradeBuildNo() As TextBox
            Dim buildNoBox As New TextBox()
            UpgradeBuildNo = buildNoBox
            buildNoBox.ApplyStyleSheetSkin(Me)
            buildNoBox.ID = "UpgradeBuildNo"
            buildNoBox.Text = ""
            CType(buildNoBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return buildNoBox
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control42() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlPopUpMessage() As HtmlGenericControl
            Dim popUp As New HtmlGenericControl("div")
            PopUpMessage = popUp
            popUp.ID = "PopUpMessage"
            CType(popUp, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return popUp
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control43() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(__BuildControl__control10())
            parser.AddParsedSubObject(__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(__BuildControl__control11())
            parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(__BuildControl__control24())
            parser.AddParsedSubObject(__BuildControlPasswordstateLogo())
            parser.AddParsedSubObject(__BuildControl__control25())
            parser.AddParsedSubObject(__BuildControlImage2())
            parser.AddParsedSubObject(__BuildControl__control26())
            parser.AddParsedSubObject(__BuildControlCurrentBuildLabel())
            parser.AddParsedSubObject(__BuildControl__control27())
            parser.AddParsedSubObject(__BuildControlProposedBuildLabel())
            parser.AddParsedSubObject(__BuildControl__control28())
            parser.AddParsedSubObject(__BuildControlRadTabStrip1())
            parser.AddParsedSubObject(__BuildControl__control31())
            parser.AddParsedSubObject(__BuildControlRadMultiPage1())
            parser.AddParsedSubObject(__BuildControl__control36())
            parser.AddParsedSubObject(__BuildControlStatusLabel())
            parser.AddParsedSubObject(__BuildControlloadingImage1())
            parser.AddParsedSubObject(__BuildControl__control37())
            parser.AddParsedSubObject(__BuildControlBeginUpgradeButton())
            parser.AddParsedSubObject(__BuildControl__control39())
            parser.AddParsedSubObject(__BuildControlUpgradeButton())
            parser.AddParsedSubObject(__BuildControl__control40())
            parser.AddParsedSubObject(__BuildControlUpgradeValid())
            parser.AddParsedSubObject(__BuildControl__control41())
            parser.AddParsedSubObject(__BuildControlUpgradeBuildNo())
            parser.AddParsedSubObject(__BuildControl__control42())
            parser.AddParsedSubObject(__BuildControlPopUpMessage())
            parser.AddParsedSubObject(__BuildControl__control43())
            Return form
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control44() As LiteralControl
            Dim literal As New LiteralControl("            " & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControlTree(__ctrl As upgrades_step2_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(__BuildControl__control2())
            parser.AddParsedSubObject(__BuildControlHead1())
            parser.AddParsedSubObject(__BuildControl__control9())
            parser.AddParsedSubObject(__BuildControlform1())
            parser.AddParsedSubObject(__BuildControl__control44())
        End Sub

        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -971086021
        End Function

        <DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
