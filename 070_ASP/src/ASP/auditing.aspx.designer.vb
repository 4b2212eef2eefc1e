Imports System.Runtime.CompilerServices
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    <CompilerGlobalScope()>
    Public Class navigation_auditing_aspx
        Inherits Global.navigation_auditing

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/navigation/auditing.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/navigation/auditing.aspx"
                dependencies(1) = "~/navigation/auditing.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function BuildStylesheetLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildNavPasswordsLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/nav_passwords.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTitle() As HtmlTitle
            Dim title As New HtmlTitle()
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            Me.RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub RenderRadCodeBlock1(writer As HtmlTextWriter, parameterContainer As Control)
            writer.Write(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        function SearchAuditRecords() {" & vbCrLf & vbCrLf & "            var PasswordListComboBox = $find('")
            writer.Write(Me.PasswordListComboBox.ClientID)
            writer.Write("');" & vbCrLf & "            var PasswordListID = PasswordListComboBox.get_value();" & vbCrLf & "            " & vbCrLf & "            var ActivityTypeComboBox = $find('")
            writer.Write(Me.ActivityTypeComboBox.ClientID)
            writer.Write("');" & vbCrLf & "            var ActivityType = ActivityTypeComboBox.get_value();" & vbCrLf & "            " & vbCrLf & "            var BeginDatePicker = $find('")
            writer.Write(Me.BeginDatePicker.ClientID)
            Me.WriteUTF8ResourceString(writer, 13529, 354, True)
            writer.Write(Me.EndDatePicker.ClientID)
            Me.WriteUTF8ResourceString(writer, 13883, 592, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Me.Head1 = head
            head.ID = "Head1"
            Dim stylesheetLink As HtmlLink = BuildStylesheetLink()
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(stylesheetLink)
            Dim navPasswordsLink As HtmlLink = BuildNavPasswordsLink()
            parser.AddParsedSubObject(navPasswordsLink)
            Dim title As HtmlTitle = BuildTitle()
            parser.AddParsedSubObject(title)
            Dim codeBlock As RadCodeBlock = BuildRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            Me.RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadToolTipManager1() As RadToolTipManager
            Dim toolTipManager As New RadToolTipManager()
            Me.RadToolTipManager1 = toolTipManager
            toolTipManager.ApplyStyleSheetSkin(Me)
            toolTipManager.ID = "RadToolTipManager1"
            toolTipManager.Skin = "Windows7"
            toolTipManager.AutoTooltipify = True
            toolTipManager.OffsetY = 15
            toolTipManager.AutoCloseDelay = 20000
            toolTipManager.Position = ToolTipPosition.BottomRight
            Return toolTipManager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSearchButtonUpdatedControl() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "SearchButton"
            updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildSearchButtonUpdatedControls(updatedControls As AjaxUpdatedControlsCollection)
            Dim updatedControl As AjaxUpdatedControl = BuildSearchButtonUpdatedControl()
            updatedControls.Add(updatedControl)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildSearchButtonAjaxSetting() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "SearchButton"
            BuildSearchButtonUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildAjaxSettings(settings As AjaxSettingsCollection)
            Dim setting As AjaxSetting = BuildSearchButtonAjaxSetting()
            settings.Add(setting)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            Me.RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            BuildAjaxSettings(ajaxManager.AjaxSettings)
            Return ajaxManager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildImage1() As WebControls.Image
            Dim image As New WebControls.Image()
            Me.Image1 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image1"
            image.ImageUrl = "~/images/comment.png"
            image.ToolTip = "You can filter the auditing records by using the options below, or the column filters in the grid."
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordListSelectItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "- Select Password List -"
            item.Font.Italic = True
            item.Value = ""
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildPasswordListItems(items As RadComboBoxItemCollection)
            Dim selectItem As RadComboBoxItem = BuildPasswordListSelectItem()
            items.Add(selectItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildPasswordListComboBox() As RadComboBox
            Dim comboBox As New RadComboBox()
            Me.PasswordListComboBox = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "PasswordListComboBox"
            comboBox.Skin = "Windows7"
            Dim size As New Unit(100.0, UnitType.Percentage)
            comboBox.Width = size
            comboBox.AutoPostBack = False
            size = New Unit(220.0, UnitType.Pixel)
            comboBox.MaxHeight = size
            comboBox.CausesValidation = False
            comboBox.EmptyMessage = "- Select Password List -"
            comboBox.AllowCustomText = True
            comboBox.DataTextField = "PasswordList"
            comboBox.DataValueField = "PasswordListID"
            BuildPasswordListItems(comboBox.Items)
            Return comboBox
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildActivityTypeSelectItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "- Select Activity Type -"
            item.Font.Italic = True
            item.Value = ""
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildAccessGrantedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Access Granted"
            item.Value = "Access Granted"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildAccessRemovedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Access Removed"
            item.Value = "Access Removed"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildAccessUpdatedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Access Updated"
            item.Value = "Access Updated"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildDocumentDeletedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Document Deleted"
            item.Value = "Document Deleted"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildDocumentUpdatedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Document Updated"
            item.Value = "Document Updated"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildDocumentUploadedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Document Uploaded"
            item.Value = "Document Uploaded"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildDocumentViewedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Document Viewed"
            item.Value = "Document Viewed"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildHandshakeApprovalRequestedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Handshake Approval Requested"
            item.Value = "Handshake Approval Requested"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordAddedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Added"
            item.Value = "Password Added"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordCopiedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Copied to Clipboard"
            item.Value = "Password Copied to Clipboard"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordDeletedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Deleted"
            item.Value = "Password Deleted"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordHistoryExportedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password History Exported"
            item.Value = "Password History Exported"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordListAddedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password List Added"
            item.Value = "Password List Added"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordListAuthenticationItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password List Authentication"
            item.Value = "Password List Authentication"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordListUpdatedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password List Updated"
            item.Value = "Password List Updated"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordRestoredItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Restored"
            item.Value = "Password Restored"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordScreenOpenedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Screen Opened"
            item.Value = "Password Screen Opened"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordUpdatedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Updated"
            item.Value = "Password Updated"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordViewedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Viewed"
            item.Value = "Password Viewed"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordsExportedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Passwords Exported"
            item.Value = "Passwords Exported"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildUserNameCopiedItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "UserName Copied to Clipboard"
            item.Value = "UserName Copied to Clipboard"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildWindowsAccountSynchronizationItem() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Windows Account Synchronization"
            item.Value = "Windows Account Synchronization"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildActivityTypeItems(items As RadComboBoxItemCollection)
            Dim selectItem As RadComboBoxItem = BuildActivityTypeSelectItem()
            items.Add(selectItem)
            Dim accessGrantedItem As RadComboBoxItem = BuildAccessGrantedItem()
            items.Add(accessGrantedItem)
            Dim accessRemovedItem As RadComboBoxItem = BuildAccessRemovedItem()
            items.Add(accessRemovedItem)
            Dim accessUpdatedItem As RadComboBoxItem = BuildAccessUpdatedItem()
            items.Add(accessUpdatedItem)
            Dim documentDeletedItem As RadComboBoxItem = BuildDocumentDeletedItem()
            items.Add(documentDeletedItem)
            Dim documentUpdatedItem As RadComboBoxItem = BuildDocumentUpdatedItem()
            items.Add(documentUpdatedItem)
            Dim documentUploadedItem As RadComboBoxItem = BuildDocumentUploadedItem()
            items.Add(documentUploadedItem)
            Dim documentViewedItem As RadComboBoxItem = BuildDocumentViewedItem()
            items.Add(documentViewedItem)
            Dim handshakeItem As RadComboBoxItem = BuildHandshakeApprovalRequestedItem()
            items.Add(handshakeItem)
            Dim passwordAddedItem As RadComboBoxItem = BuildPasswordAddedItem()
            items.Add(passwordAddedItem)
            Dim passwordCopiedItem As RadComboBoxItem = BuildPasswordCopiedItem()
            items.Add(passwordCopiedItem)
            Dim passwordDeletedItem As RadComboBoxItem = BuildPasswordDeletedItem()
            items.Add(passwordDeletedItem)
            Dim passwordHistoryExportedItem As RadComboBoxItem = BuildPasswordHistoryExportedItem()
            items.Add(passwordHistoryExportedItem)
            Dim passwordListAddedItem As RadComboBoxItem = BuildPasswordListAddedItem()
            items.Add(passwordListAddedItem)
            Dim passwordListAuthenticationItem As RadComboBoxItem = BuildPasswordListAuthenticationItem()
            items.Add(passwordListAuthenticationItem)
            Dim passwordListUpdatedItem As RadComboBoxItem = BuildPasswordListUpdatedItem()
            items.Add(passwordListUpdatedItem)
            Dim passwordRestoredItem As RadComboBoxItem = BuildPasswordRestoredItem()
            items.Add(passwordRestoredItem)
            Dim passwordScreenOpenedItem As RadComboBoxItem = BuildPasswordScreenOpenedItem()
            items.Add(passwordScreenOpenedItem)
            Dim passwordUpdatedItem As RadComboBoxItem = BuildPasswordUpdatedItem()
            items.Add(passwordUpdatedItem)
            Dim passwordViewedItem As RadComboBoxItem = BuildPasswordViewedItem()
            items.Add(passwordViewedItem)
            Dim passwordsExportedItem As RadComboBoxItem = BuildPasswordsExportedItem()
            items.Add(passwordsExportedItem)
            Dim userNameCopiedItem As RadComboBoxItem = BuildUserNameCopiedItem()
            items.Add(userNameCopiedItem)
            Dim windowsAccountItem As RadComboBoxItem = BuildWindowsAccountSynchronizationItem()
            items.Add(windowsAccountItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildActivityTypeComboBox() As RadComboBox
            Dim comboBox As New RadComboBox()
            Me.ActivityTypeComboBox = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "ActivityTypeComboBox"
            comboBox.Skin = "Windows7"
            Dim size As New Unit(100.0, UnitType.Percentage)
            comboBox.Width = size
            comboBox.AutoPostBack = False
            size = New Unit(220.0, UnitType.Pixel)
            comboBox.MaxHeight = size
            comboBox.CausesValidation = False
            comboBox.EmptyMessage = "- Select Activity Type -"
            comboBox.AllowCustomText = True
            BuildActivityTypeItems(comboBox.Items)
            Return comboBox
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildBeginDateInput(dateInput As RadDateInput)
            dateInput.ID = "BeginDateInput"
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildBeginDatePicker() As RadDatePicker
            Dim datePicker As New RadDatePicker()
            Me.BeginDatePicker = datePicker
            datePicker.ApplyStyleSheetSkin(Me)
            datePicker.ID = "BeginDatePicker"
            Dim size As New Unit(195.0, UnitType.Pixel)
            datePicker.Width = size
            datePicker.Skin = "Windows7"
            BuildBeginDateInput(datePicker.DateInput)
            Return datePicker
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildEndDateInput(dateInput As RadDateInput)
            dateInput.ID = "EndDateInput"
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildEndDatePicker() As RadDatePicker
            Dim datePicker As New RadDatePicker()
            Me.EndDatePicker = datePicker
            datePicker.ApplyStyleSheetSkin(Me)
            datePicker.ID = "EndDatePicker"
            Dim size As New Unit(195.0, UnitType.Pixel)
            datePicker.Width = size
            datePicker.Skin = "Windows7"
            BuildEndDateInput(datePicker.DateInput)
            Return datePicker
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSearchButton() As RadButton
            Dim button As New RadButton()
            Me.SearchButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SearchButton"
            button.Skin = "Windows7"
            button.Text = "Search"
            button.AutoPostBack = False
            button.CausesValidation = False
            button.OnClientClicked = "SearchAuditRecords"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildMainPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            Me.MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim size As New Unit(100.0, UnitType.Percentage)
            panel.Width = size
            size = New Unit(100.0, UnitType.Percentage)
            panel.Height = size
            panel.CssClass = "mainPanel"
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""padding: 15px 20px 0px 5px;"">" & vbCrLf & "     <fieldset style=""width: 100%; height: 300px; padding-right: 2px;"">" & vbCrLf & "        <legend>Auditing Filters "))
            Dim image As WebControls.Image = BuildImage1()
            parser.AddParsedSubObject(image)
            parser.AddParsedSubObject(New LiteralControl("</legend>" & vbCrLf & "        <div style=""padding-top: 15px; padding-left: 5px;"">" & vbCrLf & "            <div style=""padding-bottom: 3px; font-weight: bold;"">Password List</div>" & vbCrLf & "            "))
            Dim passwordListBox As RadComboBox = BuildPasswordListComboBox()
            parser.AddParsedSubObject(passwordListBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            " & vbCrLf & "            <div style=""padding-bottom: 3px; padding-top: 20px; font-weight: bold;"">Activity Type</div>" & vbCrLf & "            "))
            Dim activityTypeBox As RadComboBox = BuildActivityTypeComboBox()
            parser.AddParsedSubObject(activityTypeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            " & vbCrLf & "            <div style=""padding-bottom: 3px; padding-top: 20px; font-weight: bold;"">Begin Date</div>" & vbCrLf & "            "))
            Dim beginPicker As RadDatePicker = BuildBeginDatePicker()
            parser.AddParsedSubObject(beginPicker)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            " & vbCrLf & "            <div style=""padding-bottom: 3px; padding-top: 20px; font-weight: bold;"">End Date</div>" & vbCrLf & "            "))
            Dim endPicker As RadDatePicker = BuildEndDatePicker()
            parser.AddParsedSubObject(endPicker)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                " & vbCrLf & "            <div style=""text-align: center; padding-top: 20px;"">" & vbCrLf & "                "))
            Dim button As RadButton = BuildSearchButton()
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        </div>" & vbCrLf & "    </fieldset>" & vbCrLf & "    </div>" & vbCrLf & "    "))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildForm1() As HtmlForm
            Dim form As New HtmlForm()
            Me.form1 = form
            form.ID = "form1"
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Dim scriptManager As RadScriptManager = BuildRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Dim toolTipManager As RadToolTipManager = BuildRadToolTipManager1()
            parser.AddParsedSubObject(toolTipManager)
            parser.AddParsedSubObject(New LiteralControl(" <!-- This is required so the carriage return on the RadComboBox Tooltip will work -->" & vbCrLf))
            Dim ajaxManager As RadAjaxManager = BuildRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & " <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            Dim panel As RadAjaxPanel = BuildMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildControlTree(pageControl As navigation_auditing_aspx)
            pageControl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim parser As IParserAccessor = pageControl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            Dim head As HtmlHead = BuildHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf))
            Dim form As HtmlForm = BuildForm1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -348024245
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
