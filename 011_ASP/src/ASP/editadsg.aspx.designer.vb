Option Strict On
Option Explicit On

Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class admin_securitygroups_editadsg_aspx
    Inherits Global.admin_securitygroups_editadsg

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label

    Protected WithEvents SecurityGroupName As Global.System.Web.UI.WebControls.Label

    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label

    Protected WithEvents ADDomain As Global.System.Web.UI.WebControls.Label

    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label

    Protected WithEvents Description As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents UAPEnabled As Global.System.Web.UI.WebControls.RadioButtonList

    Protected WithEvents UAPDescription As Global.System.Web.UI.WebControls.TextBox

    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton

    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary

    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/admin/securitygroups/editadsg.aspx"
        If Not admin_securitygroups_editadsg_aspx.__initialized Then
            admin_securitygroups_editadsg_aspx.__stringResource = Me.ReadStringResource()
            Dim dependencies() As String = New String(1) {}
            dependencies(0) = "~/admin/securitygroups/editadsg.aspx"
            dependencies(1) = "~/admin/securitygroups/editadsg.aspx.vb"
            admin_securitygroups_editadsg_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            admin_securitygroups_editadsg_aspx.__initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As Global.System.Web.UI.HtmlControls.HtmlLink
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlLink = New Global.System.Web.UI.HtmlControls.HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTitle = New Global.System.Web.UI.HtmlControls.HtmlTitle()
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlHead = New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        Dim link As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control2()
        Dim title As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(link)
        title = Me.__BuildControl__control3()
        parser.AddParsedSubObject(title)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim ctrl As RadScriptManager = New RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadToolTipManager1() As RadToolTipManager
        Dim ctrl As RadToolTipManager = New RadToolTipManager()
        Me.RadToolTipManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadToolTipManager1"
        ctrl.Skin = "Windows7"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/securitygroupslocal.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.TextTop
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As RadTab
        Dim ctrl As RadTab = New RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Security Group Details"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As RadTab
        Dim ctrl As RadTab = New RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Authentication Options"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As RadTab
        Dim ctrl As RadTab = New RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "User Acceptance Policy"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As RadTabCollection)
        Dim detailsTab As RadTab = Me.__BuildControl__control5()
        __ctrl.Add(detailsTab)
        Dim authenticationTab As RadTab = Me.__BuildControl__control6()
        __ctrl.Add(authenticationTab)
        Dim policyTab As RadTab = Me.__BuildControl__control7()
        __ctrl.Add(policyTab)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As RadTabStrip
        Dim ctrl As RadTabStrip = New RadTabStrip()
        Me.RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = TabStripOrientation.HorizontalTop
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(809.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Windows7"
        ctrl.CausesValidation = False
        Me.__BuildControl__control4(ctrl.Tabs)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label5"
        ctrl.Text = "Security Group Name"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecurityGroupName() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.SecurityGroupName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecurityGroupName"
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "Security Group Domain"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlADDomain() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.ADDomain = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ADDomain"
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "Description"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDescription() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.Description = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Description"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 255
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecurityGroupDetailsPage() As RadPageView
        Dim ctrl As RadPageView = New RadPageView()
        Me.SecurityGroupDetailsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecurityGroupDetailsPage"
        Dim nameLabel, groupName, domainLabel, domain, descriptionLabel As Global.System.Web.UI.WebControls.Label
        Dim descriptionBox As Global.System.Web.UI.WebControls.TextBox
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18091, 274, True))
        nameLabel = Me.__BuildControlLabel5()
        parser.AddParsedSubObject(nameLabel)
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 25px;"">"))
        groupName = Me.__BuildControlSecurityGroupName()
        parser.AddParsedSubObject(groupName)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""height: 25px; width: 150px;"">"))
        domainLabel = Me.__BuildControlLabel2()
        parser.AddParsedSubObject(domainLabel)
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 25px;"">"))
        domain = Me.__BuildControlADDomain()
        parser.AddParsedSubObject(domain)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""height: 25px; width: 150px;"">"))
        descriptionLabel = Me.__BuildControlLabel1()
        parser.AddParsedSubObject(descriptionLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 25px;"">"))
        descriptionBox = Me.__BuildControlDescription()
        parser.AddParsedSubObject(descriptionBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>           " & vbCrLf & "        </div>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As RadComboBoxItem
        Dim ctrl As RadComboBoxItem = New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Use the System Wide Authentication Settings"
        ctrl.Value = "-1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As RadComboBoxItem
        Dim ctrl As RadComboBoxItem = New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.IsSeparator = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As RadComboBoxItem
        Dim ctrl As RadComboBoxItem = New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Only Use the default Passthrough AD Authentication"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As RadComboBoxItem
        Dim ctrl As RadComboBoxItem = New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Use Manual AD Authentication only after logout"
        ctrl.Value = "1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As RadComboBoxItem
        Dim ctrl As RadComboBoxItem = New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Use Manual AD Authentication always"
        ctrl.Value = "2"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As RadComboBoxItem
        Dim ctrl As RadComboBoxItem = New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Use ScramblePad Authentication"
        ctrl.Value = "3"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As RadComboBoxItemCollection)
        Dim systemWideItem As RadComboBoxItem = Me.__BuildControl__control9()
        __ctrl.Add(systemWideItem)
        Dim separatorItem As RadComboBoxItem = Me.__BuildControl__control10()
        __ctrl.Add(separatorItem)
        Dim passthroughItem As RadComboBoxItem = Me.__BuildControl__control11()
        __ctrl.Add(passthroughItem)
        Dim afterLogoutItem As RadComboBoxItem = Me.__BuildControl__control12()
        __ctrl.Add(afterLogoutItem)
        Dim alwaysItem As RadComboBoxItem = Me.__BuildControl__control13()
        __ctrl.Add(alwaysItem)
        Dim scramblePadItem As RadComboBoxItem = Me.__BuildControl__control14()
        __ctrl.Add(scramblePadItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecondaryAuthentication() As RadComboBox
        Dim ctrl As RadComboBox = New RadComboBox()
        Me.SecondaryAuthentication = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecondaryAuthentication"
        ctrl.Skin = "Windows7"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control8(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationPage() As RadPageView
        Dim ctrl As RadPageView = New RadPageView()
        Me.AuthenticationPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationPage"
        Dim authentication As RadComboBox
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18365, 1004, True))
        authentication = Me.__BuildControlSecondaryAuthentication()
        parser.AddParsedSubObject(authentication)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19369, 875, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control16()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control17()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlUAPEnabled() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.UAPEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UAPEnabled"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control15(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUAPDescription() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.UAPDescription = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UAPDescription"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 100
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadEditor1() As RadEditor
        Dim ctrl As RadEditor = New RadEditor()
        Me.RadEditor1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadEditor1"
        ctrl.Skin = "Windows7"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        ctrl.ToolbarMode = EditorToolbarMode.Floating
        ctrl.StripFormattingOptions = EditorStripFormattingOptions.MSWordRemoveAll
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUAPPage() As RadPageView
        Dim ctrl As RadPageView = New RadPageView()
        Me.UAPPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UAPPage"
        Dim enabledList As Global.System.Web.UI.WebControls.RadioButtonList
        Dim descriptionBox As Global.System.Web.UI.WebControls.TextBox
        Dim editor As RadEditor
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20244, 319, True))
        enabledList = Me.__BuildControlUAPEnabled()
        parser.AddParsedSubObject(enabledList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20563, 265, True))
        descriptionBox = Me.__BuildControlUAPDescription()
        parser.AddParsedSubObject(descriptionBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & vbCrLf & "            <br />" & vbCrLf & vbCrLf & "            "))
        editor = Me.__BuildControlRadEditor1()
        parser.AddParsedSubObject(editor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            <br />" & vbCrLf & "            <div style=""float: left; width: 225px; "">(Maximum length of 5000 characters)</div>" & vbCrLf & "            <br />" & vbCrLf & "        </div>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As RadMultiPage
        Dim ctrl As RadMultiPage = New RadMultiPage()
        Me.RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        Dim detailsPage, authenticationPageView, policyPage As RadPageView
        Dim parser As IParserAccessor
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(805.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CssClass = "multiPage"
        ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.Solid
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(2.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.BorderColor = Global.System.Drawing.Color.FromArgb(223, 233, 245)
        parser = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Security Group Tab -->" & vbCrLf & "        "))
        detailsPage = Me.__BuildControlSecurityGroupDetailsPage()
        parser.AddParsedSubObject(detailsPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of Security Group Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Authentication Options Tab -->" & vbCrLf & "        "))
        authenticationPageView = Me.__BuildControlAuthenticationPage()
        parser.AddParsedSubObject(authenticationPageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of User Acceptance Policy Tab -->" & vbCrLf & "        "))
        policyPage = Me.__BuildControlUAPPage()
        parser.AddParsedSubObject(policyPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of User Acceptance Policy Tab -->" & vbCrLf & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl("Cancel"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink"
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl("Save"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator1"
        ctrl.ControlToValidate = "UAPDescription"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Policy Description is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary
        Dim ctrl As Global.System.Web.UI.WebControls.ValidationSummary = New Global.System.Web.UI.WebControls.ValidationSummary()
        Me.ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(67.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As RadAjaxPanel
        Dim ctrl As RadAjaxPanel = New RadAjaxPanel()
        Me.MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        Dim titleImage As Global.System.Web.UI.WebControls.Image
        Dim tabStrip As RadTabStrip
        Dim multiPage As RadMultiPage
        Dim cancelLink, saveLink As Global.System.Web.UI.WebControls.LinkButton
        Dim validator As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim summary As Global.System.Web.UI.WebControls.ValidationSummary
        Dim parser As IParserAccessor
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        parser = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: hidden;"">" & vbCrLf & vbCrLf & "    <div class=""title"">"))
        titleImage = Me.__BuildControlImage2()
        parser.AddParsedSubObject(titleImage)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Edit Active Directory Security Group</div> " & vbCrLf & "    <div class=""line"" style=""width: 250px; margin-top: 2px;""></div>  " & vbCrLf & vbCrLf & "    Please update details below in each of the relevant tabs." & vbCrLf & "    <br /><br />" & vbCrLf & vbCrLf & "    "))
        tabStrip = Me.__BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "    "))
        multiPage = Me.__BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div style=""width: 809px; text-align: right; padding-top: 5px;"">" & vbCrLf & "        "))
        cancelLink = Me.__BuildControlCancelButton()
        parser.AddParsedSubObject(cancelLink)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "        "))
        saveLink = Me.__BuildControlSaveButton()
        parser.AddParsedSubObject(saveLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "        "))
        validator = Me.__BuildControlRequiredFieldValidator1()
        parser.AddParsedSubObject(validator)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        summary = Me.__BuildControlValidationSummary1()
        parser.AddParsedSubObject(summary)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlForm = New Global.System.Web.UI.HtmlControls.HtmlForm()
        Me.form1 = ctrl
        ctrl.ID = "form1"
        Dim scriptManager As RadScriptManager
        Dim toolTipManager As RadToolTipManager
        Dim panel As RadAjaxPanel
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "   "))
        scriptManager = Me.__BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        toolTipManager = Me.__BuildControlRadToolTipManager1()
        parser.AddParsedSubObject(toolTipManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    " & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "    "))
        panel = Me.__BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_securitygroups_editadsg_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim head As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim form As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = Me.__BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        form = Me.__BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(admin_securitygroups_editadsg_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(admin_securitygroups_editadsg_aspx.__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1878812598
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
