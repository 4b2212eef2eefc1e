Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class setup_buildupdate_aspx
        Inherits Global.setup_buildupdate

        Private Shared initialized As Boolean
        Private Shared stringResource As Object
        Private Shared fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/setup/buildupdate.aspx"
            If Not initialized Then
                stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/setup/buildupdate.aspx"
                dependencies(1) = "~/setup/buildupdate.aspx.vb"
                fileDependencies = GetWrappedFileDependencies(dependencies)
                initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function BuildFaviconLink() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "image/x-icon")
            link.Href = "~/images/favicon.ico"
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildStylesheetLink() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTitle() As System.Web.UI.HtmlControls.HtmlTitle
            Dim htmlTitle As New System.Web.UI.HtmlControls.HtmlTitle()
            Dim parser As System.Web.UI.IParserAccessor = htmlTitle
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Passwordstate"))
            Return htmlTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            Dim parser As System.Web.UI.IParserAccessor = codeBlock
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40940, 881, True))
            Return codeBlock
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim faviconLink As System.Web.UI.HtmlControls.HtmlLink = BuildFaviconLink()
            Dim stylesheetLink As System.Web.UI.HtmlControls.HtmlLink
            Dim pageTitle As System.Web.UI.HtmlControls.HtmlTitle
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As System.Web.UI.IParserAccessor = head
            parser.AddParsedSubObject(faviconLink)
            stylesheetLink = BuildStylesheetLink()
            parser.AddParsedSubObject(stylesheetLink)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.4.4.min.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
            pageTitle = BuildTitle()
            parser.AddParsedSubObject(pageTitle)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(41821, 1015, True))
            codeBlock = BuildRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTimer1() As System.Web.UI.Timer
            Dim updateTimer As New System.Web.UI.Timer()
            Timer1 = updateTimer
            updateTimer.ID = "Timer1"
            updateTimer.Interval = 3000
            updateTimer.Enabled = False
            Return updateTimer
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildButtonUpdatedStatusLabel() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "StatusLabel"
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildButtonUpdatedProgressImage() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "ProgressImage"
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildButtonUpdatedBeginUpgradeButton() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "BeginUpgradeButton"
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildButtonUpdatedControls(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim statusControl As Telerik.Web.UI.AjaxUpdatedControl = BuildButtonUpdatedStatusLabel()
            updatedControls.Add(statusControl)
            Dim imageControl As Telerik.Web.UI.AjaxUpdatedControl = BuildButtonUpdatedProgressImage()
            updatedControls.Add(imageControl)
            Dim buttonControl As Telerik.Web.UI.AjaxUpdatedControl = BuildButtonUpdatedBeginUpgradeButton()
            updatedControls.Add(buttonControl)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildButtonAjaxSetting() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "BeginUpgradeButton"
            BuildButtonUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTimerUpdatedStatusLabel() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "StatusLabel"
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTimerUpdatedProgressImage() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "ProgressImage"
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTimerUpdatedBeginUpgradeButton() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "BeginUpgradeButton"
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildTimerUpdatedControls(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim statusControl As Telerik.Web.UI.AjaxUpdatedControl = BuildTimerUpdatedStatusLabel()
            updatedControls.Add(statusControl)
            Dim imageControl As Telerik.Web.UI.AjaxUpdatedControl = BuildTimerUpdatedProgressImage()
            updatedControls.Add(imageControl)
            Dim buttonControl As Telerik.Web.UI.AjaxUpdatedControl = BuildTimerUpdatedBeginUpgradeButton()
            updatedControls.Add(buttonControl)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildTimerAjaxSetting() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "Timer1"
            BuildTimerUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildAjaxSettings(ByVal settings As Telerik.Web.UI.AjaxSettingsCollection)
            Dim buttonSetting As Telerik.Web.UI.AjaxSetting = BuildButtonAjaxSetting()
            settings.Add(buttonSetting)
            Dim timerSetting As Telerik.Web.UI.AjaxSetting = BuildTimerAjaxSetting()
            settings.Add(timerSetting)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            BuildAjaxSettings(ajaxManager.AjaxSettings)
            Return ajaxManager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildCurrentBuildLabel() As System.Web.UI.WebControls.Label
            Dim label As New System.Web.UI.WebControls.Label()
            CurrentBuildLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "CurrentBuildLabel"
            label.Visible = True
            label.Text = ""
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildProposedBuildLabel() As System.Web.UI.WebControls.Label
            Dim label As New System.Web.UI.WebControls.Label()
            ProposedBuildLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "ProposedBuildLabel"
            label.Visible = True
            label.Text = ""
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildStatusLabel() As System.Web.UI.WebControls.Label
            Dim label As New System.Web.UI.WebControls.Label()
            StatusLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "StatusLabel"
            label.Visible = True
            label.Text = "Status: " & ChrW(160) & "Pending Upgrade"
            DirectCast(label, System.Web.UI.IAttributeAccessor).SetAttribute("style", "font-size:12px; height: 18px; float: left;")
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildProgressImage() As System.Web.UI.WebControls.Image
            Dim image As New System.Web.UI.WebControls.Image()
            ProgressImage = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "ProgressImage"
            image.AlternateText = "Loading..."
            image.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
            image.ImageUrl = "/images/loading.gif"
            image.Visible = False
            DirectCast(image, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 290px; margin-top: -18px; height: 16px; width: 16px;")
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildBeginUpgradeButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            BeginUpgradeButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "BeginUpgradeButton"
            button.Skin = "Windows7"
            button.Text = "Begin Upgrade"
            DirectCast(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -7px;")
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock2 = codeBlock
            codeBlock.ID = "RadCodeBlock2"
            Dim currentLabel, proposedLabel, statusText As System.Web.UI.WebControls.Label
            Dim progress As System.Web.UI.WebControls.Image
            Dim upgradeButton As Telerik.Web.UI.RadButton
            Dim parser As System.Web.UI.IParserAccessor = codeBlock
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42836, 1178, True))
            currentLabel = BuildCurrentBuildLabel()
            parser.AddParsedSubObject(currentLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    <br />" & vbCrLf & "                                    <strong>New Version:</strong> "))
            proposedLabel = BuildProposedBuildLabel()
            parser.AddParsedSubObject(proposedLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44014, 283, True))
            statusText = BuildStatusLabel()
            parser.AddParsedSubObject(statusText)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
            progress = BuildProgressImage()
            parser.AddParsedSubObject(progress)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44297, 398, True))
            upgradeButton = BuildBeginUpgradeButton()
            parser.AddParsedSubObject(upgradeButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    </div>" & vbCrLf))
            Return codeBlock
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildForm1() As System.Web.UI.HtmlControls.HtmlForm
            Dim htmlForm As New System.Web.UI.HtmlControls.HtmlForm()
            form1 = htmlForm
            htmlForm.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim updateTimer As System.Web.UI.Timer
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As System.Web.UI.IParserAccessor = htmlForm
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            scriptManager = BuildRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            updateTimer = BuildTimer1()
            parser.AddParsedSubObject(updateTimer)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            ajaxManager = BuildRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            codeBlock = BuildRadCodeBlock2()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            Return htmlForm
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildControlTree(ByVal ctrl As setup_buildupdate_aspx)
            ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As System.Web.UI.HtmlControls.HtmlHead
            Dim pageForm As System.Web.UI.HtmlControls.HtmlForm
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = BuildHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body style=""background-image: url('/images/bkg_header.png'); background-repeat: repeat-x; background-color: #186792;"">" & vbCrLf))
            pageForm = BuildForm1()
            parser.AddParsedSubObject(pageForm)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("            " & vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(stringResource, 0)
            BuildControlTree(Me)
            AddWrappedFileDependencies(fileDependencies)
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1408563226
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
