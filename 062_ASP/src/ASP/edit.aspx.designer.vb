Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/admin/users/edit.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/users/edit.aspx"
            dependencies(1) = "~/admin/users/edit.aspx.vb"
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
    Private Function __BuildControl__control2() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(writer, 6180, 1009, True)
        writer.Write(Me.TabsAuthenticationType.ClientID)
        Me.WriteUTF8ResourceString(writer, 7189, 745, True)
        writer.Write(Me.SecondaryAuthentication.ClientID)
        Me.WriteUTF8ResourceString(writer, 7934, 496, True)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        Dim link As HtmlLink = Me.__BuildControl__control2()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library.min.js""></script>" & vbCrLf & "<script src=""/App_JScript/jquery-1.4.4.min.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControl__control3())
        parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock1())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim ctrl As New Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadToolTipManager1() As Telerik.Web.UI.RadToolTipManager
        Dim ctrl As New Telerik.Web.UI.RadToolTipManager()
        Me.RadToolTipManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadToolTipManager1"
        ctrl.Skin = "Windows7"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenerateTabsPasswordButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "TabsPassword"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        updatedControls.Add(Me.__BuildControl__control7())
        updatedControls.Add(Me.__BuildControl__control8())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenerateTabsPasswordButton"
        Me.__BuildControl__control6(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "EmailTabsPasswordButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "TabsPassword"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        updatedControls.Add(Me.__BuildControl__control11())
        updatedControls.Add(Me.__BuildControl__control12())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "EmailTabsPasswordButton"
        Me.__BuildControl__control10(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenerateSeparatePasswordButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "SeparatePassword"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        updatedControls.Add(Me.__BuildControl__control15())
        updatedControls.Add(Me.__BuildControl__control16())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenerateSeparatePasswordButton"
        Me.__BuildControl__control14(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "EmailSeparatePasswordButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "SeparatePassword"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        updatedControls.Add(Me.__BuildControl__control19())
        updatedControls.Add(Me.__BuildControl__control20())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "EmailSeparatePasswordButton"
        Me.__BuildControl__control18(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GeneratePinButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "ScramblePadPin"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "SeparatePassword"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        updatedControls.Add(Me.__BuildControl__control23())
        updatedControls.Add(Me.__BuildControl__control24())
        updatedControls.Add(Me.__BuildControl__control25())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GeneratePinButton"
        Me.__BuildControl__control22(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal settings As Telerik.Web.UI.AjaxSettingsCollection)
        settings.Add(Me.__BuildControl__control5())
        settings.Add(Me.__BuildControl__control9())
        settings.Add(Me.__BuildControl__control13())
        settings.Add(Me.__BuildControl__control17())
        settings.Add(Me.__BuildControl__control21())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        ctrl.EnableHistory = True
        Me.__BuildControl__control4(ctrl.AjaxSettings)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim ctrl As New Image()
        Me.Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/group.png"
        ctrl.ImageAlign = ImageAlign.TextTop
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserLabel() As Label
        Dim ctrl As New Label()
        Me.UserLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserLabel"
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock2 = ctrl
        ctrl.ID = "RadCodeBlock2"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <h3 class=""passwordList"" style=""padding-bottom: 5px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlUserLabel())
        parser.AddParsedSubObject(New LiteralControl("</h3>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Account Details"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Miscellaneous"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Email Notifications"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Tab Security"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Authentication Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control26(ByVal tabs As Telerik.Web.UI.RadTabCollection)
        tabs.Add(Me.__BuildControl__control27())
        tabs.Add(Me.__BuildControl__control28())
        tabs.Add(Me.__BuildControl__control29())
        tabs.Add(Me.__BuildControl__control30())
        tabs.Add(Me.__BuildControl__control31())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.Width = New Unit(809, UnitType.Pixel)
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Windows7"
        ctrl.CausesValidation = False
        Me.__BuildControl__control26(ctrl.Tabs)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Label
        Dim ctrl As New Label()
        Me.Label5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label5"
        ctrl.Text = "UserID"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserID() As Label
        Dim ctrl As New Label()
        Me.UserID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserID"
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim ctrl As New Label()
        Me.Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "First Name"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFirstName() As TextBox
        Dim ctrl As New TextBox()
        Me.FirstName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FirstName"
        ctrl.Width = New Unit(283, UnitType.Pixel)
        ctrl.MaxLength = 50
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Label
        Dim ctrl As New Label()
        Me.Label3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        ctrl.Text = "Surname"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSurname() As TextBox
        Dim ctrl As New TextBox()
        Me.Surname = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Surname"
        ctrl.Width = New Unit(283, UnitType.Pixel)
        ctrl.MaxLength = 50
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel4() As Label
        Dim ctrl As New Label()
        Me.Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ctrl.Text = "Email Address"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmailAddress() As TextBox
        Dim ctrl As New TextBox()
        Me.EmailAddress = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailAddress"
        ctrl.Width = New Unit(283, UnitType.Pixel)
        ctrl.MaxLength = 100
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Label
        Dim ctrl As New Label()
        Me.Label7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label7"
        ctrl.Text = "Password"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As TextBox
        Dim ctrl As New TextBox()
        Me.Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password"
        ctrl.Width = New Unit(283, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.TextMode = TextBoxMode.Password
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAD_UI1() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("span")
        Me.AD_UI1 = ctrl
        ctrl.ID = "AD_UI1"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <table>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabel7())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                                <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlPassword())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Label
        Dim ctrl As New Label()
        Me.Label2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "Created"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCreatedLabel() As Label
        Dim ctrl As New Label()
        Me.CreatedLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CreatedLabel"
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Label
        Dim ctrl As New Label()
        Me.Label6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label6"
        ctrl.Text = "Role"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRoleImage() As Image
        Dim ctrl As New Image()
        Me.RoleImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RoleImage"
        ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
        ctrl.ImageUrl = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRoleLabel() As Label
        Dim ctrl As New Label()
        Me.RoleLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RoleLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel8() As Label
        Dim ctrl As New Label()
        Me.Label8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label8"
        ctrl.Text = "Status"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStatusImage() As Image
        Dim ctrl As New Image()
        Me.StatusImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatusImage"
        ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
        ctrl.ImageUrl = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStatusLabel() As Label
        Dim ctrl As New Label()
        Me.StatusLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatusLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAccountDetailsPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.AccountDetailsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountDetailsPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8430, 310, True))
        parser.AddParsedSubObject(Me.__BuildControlLabel5())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlUserID())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                              </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabel1())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlFirstName())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabel3())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlSurname())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabel4())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlEmailAddress())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlAD_UI1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <table>                        " & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabel2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlCreatedLabel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabel6())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlRoleImage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlRoleLabel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabel8())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlStatusImage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlStatusLabel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Visible"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "Mask"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control32(ByVal items As ListItemCollection)
        items.Add(Me.__BuildControl__control33())
        items.Add(Me.__BuildControl__control34())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordVisibilityRadio() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.PasswordVisibilityRadio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordVisibilityRadio"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control32(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel11() As Label
        Dim ctrl As New Label()
        Me.Label11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label11"
        ctrl.Text = "Auto Generate New Password When Adding a New Record:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control35(ByVal items As ListItemCollection)
        items.Add(Me.__BuildControl__control36())
        items.Add(Me.__BuildControl__control37())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoGeneratePasswordsRadio() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.AutoGeneratePasswordsRadio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoGeneratePasswordsRadio"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control35(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel14() As Label
        Dim ctrl As New Label()
        Me.Label14 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label14"
        ctrl.Text = "Enable Search Criteria Stickiness Across Password Screens:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control38(ByVal items As ListItemCollection)
        items.Add(Me.__BuildControl__control39())
        items.Add(Me.__BuildControl__control40())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlEnableSearchStickiness() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.EnableSearchStickiness = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnableSearchStickiness"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control38(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel12() As Label
        Dim ctrl As New Label()
        Me.Label12 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label12"
        ctrl.Text = "Show the 'Actions' toolbar on the Passwords pages at the:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Selected = True
        item.Text = "Bottom"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Top"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As ListItem
        Dim item As New ListItem()
        item.Value = "3"
        item.Text = "Bottom & Top"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal items As ListItemCollection)
        items.Add(Me.__BuildControl__control42())
        items.Add(Me.__BuildControl__control43())
        items.Add(Me.__BuildControl__control44())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowActionsToolbar() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.ShowActionsToolbar = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowActionsToolbar"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control41(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel10() As Label
        Dim ctrl As New Label()
        Me.Label10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label10"
        ctrl.Text = "When creating new Password Lists, base the settings and permissions on the following Template:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do not use template"
        item.Font.Italic = True
        item.Value = "0"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control45(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        items.Add(Me.__BuildControl__control46())
        items.Add(Me.__BuildControl__control47())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplate() As Telerik.Web.UI.RadComboBox
        Dim ctrl As New Telerik.Web.UI.RadComboBox()
        Me.DefaultPasswordListTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DefaultPasswordListTemplate"
        ctrl.Skin = "Windows7"
        ctrl.Width = New Unit(200, UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Unit(220, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control45(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLocaleComboBox() As Telerik.Web.UI.RadComboBox
        Dim ctrl As New Telerik.Web.UI.RadComboBox()
        Me.LocaleComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LocaleComboBox"
        ctrl.Skin = "Windows7"
        ctrl.Width = New Unit(350, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(300, UnitType.Pixel)
        ctrl.Sort = Telerik.Web.UI.RadComboBoxSort.Ascending
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMiscellaneousPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.MiscellaneousPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MiscellaneousPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8740, 332, True))
        parser.AddParsedSubObject(Me.__BuildControlPasswordVisibilityRadio())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>"))
        parser.AddParsedSubObject(Me.__BuildControlLabel11())
        parser.AddParsedSubObject(New LiteralControl("</strong>" & vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlAutoGeneratePasswordsRadio())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                     <strong>"))
        parser.AddParsedSubObject(Me.__BuildControlLabel14())
        parser.AddParsedSubObject(New LiteralControl("</strong>" & vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlEnableSearchStickiness())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>"))
        parser.AddParsedSubObject(Me.__BuildControlLabel12())
        parser.AddParsedSubObject(New LiteralControl("</strong>" & vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlShowActionsToolbar())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                " & vbCrLf & "                    <br /><br />" & vbCrLf & "                                " & vbCrLf & "                    <strong>"))
        parser.AddParsedSubObject(Me.__BuildControlLabel10())
        parser.AddParsedSubObject(New LiteralControl("</strong>" & vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlDefaultPasswordListTemplate())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                              " & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>Locale (Date Format):</strong>" & vbCrLf & "                    <br />" & vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlLocaleComboBox())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNotificationsButton() As Telerik.Web.UI.RadButton
        Dim ctrl As New Telerik.Web.UI.RadButton()
        Me.NotificationsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotificationsButton"
        ctrl.Skin = "Windows7"
        ctrl.Text = "Choose Email Notifications"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: baseline;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserHasNotificationGroups1() As Label
        Dim ctrl As New Label()
        Me.UserHasNotificationGroups1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserHasNotificationGroups1"
        ctrl.ForeColor = System.Drawing.Color.FromArgb(204, 0, 51)
        ctrl.Text = "Please Note: Notifications have been set in the section 'Email Notification Groups', resulting in this feature being disabled for the user."
        ctrl.Height = New Unit(25, UnitType.Pixel)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserHasNotificationGroups2() As Label
        Dim ctrl As New Label()
        Me.UserHasNotificationGroups2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserHasNotificationGroups2"
        ctrl.ForeColor = System.Drawing.Color.FromArgb(204, 0, 51)
        ctrl.Text = "Please Note: Notifications have been set in the section 'Email Notification Groups', resulting in this feature being disabled for the user."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control48(ByVal items As ListItemCollection)
        items.Add(Me.__BuildControl__control49())
        items.Add(Me.__BuildControl__control50())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlReceiveDailyAuditReport() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.ReceiveDailyAuditReport = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ReceiveDailyAuditReport"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control48(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserHasNotificationGroups3() As Label
        Dim ctrl As New Label()
        Me.UserHasNotificationGroups3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserHasNotificationGroups3"
        ctrl.ForeColor = System.Drawing.Color.FromArgb(204, 0, 51)
        ctrl.Text = "Please Note: Notifications have been set in the section 'Email Notification Groups', resulting in this feature being disabled for the user."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control51(ByVal items As ListItemCollection)
        items.Add(Me.__BuildControl__control52())
        items.Add(Me.__BuildControl__control53())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNotifyExpiringPasswordsRadio() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.NotifyExpiringPasswordsRadio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotifyExpiringPasswordsRadio"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "showHideReportFrequency();")
        Me.__BuildControl__control51(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExpiringPasswordsFrequencyCombo() As Telerik.Web.UI.RadComboBox
        Dim ctrl As New Telerik.Web.UI.RadComboBox()
        Me.ExpiringPasswordsFrequencyCombo = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiringPasswordsFrequencyCombo"
        ctrl.Skin = "Windows7"
        ctrl.Width = New Unit(200, UnitType.Pixel)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlReportFrequency() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.ReportFrequency = ctrl
        ctrl.ID = "ReportFrequency"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Expiring Passwords Report Frequency:</strong>" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlExpiringPasswordsFrequencyCombo())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNotificationsPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.NotificationsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotificationsPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9072, 371, True))
        parser.AddParsedSubObject(Me.__BuildControlNotificationsButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <br />" & vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlUserHasNotificationGroups1())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9443, 273, True))
        parser.AddParsedSubObject(Me.__BuildControlUserHasNotificationGroups2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlReceiveDailyAuditReport())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Email User Expiring Passwords Report:</strong><br />" & vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlUserHasNotificationGroups3())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlNotifyExpiringPasswordsRadio())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlReportFrequency())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel13() As Label
        Dim ctrl As New Label()
        Me.Label13 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label13"
        ctrl.Text = "Secure access to the following Navigation Tabs using the authentication options below:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Passwords"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Password Generator"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Expiring Passwords"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Auditing"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Preferences"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Administration"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control54(ByVal items As ListItemCollection)
        items.Add(Me.__BuildControl__control55())
        items.Add(Me.__BuildControl__control56())
        items.Add(Me.__BuildControl__control57())
        items.Add(Me.__BuildControl__control58())
        items.Add(Me.__BuildControl__control59())
        items.Add(Me.__BuildControl__control60())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabsToSecure() As CheckBoxList
        Dim ctrl As New CheckBoxList()
        Me.TabsToSecure = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TabsToSecure"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control54(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "None Required"
        item.Value = "0"
        item.Selected = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Separate Password"
        item.Value = "1"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Active Directory Authentication"
        item.Value = "2"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use ScramblePad Authentication"
        item.Value = "3"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Forms Based Authentication"
        item.Value = "4"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control61(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        items.Add(Me.__BuildControl__control62())
        items.Add(Me.__BuildControl__control63())
        items.Add(Me.__BuildControl__control64())
        items.Add(Me.__BuildControl__control65())
        items.Add(Me.__BuildControl__control66())
        items.Add(Me.__BuildControl__control67())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabsAuthenticationType() As Telerik.Web.UI.RadComboBox
        Dim ctrl As New Telerik.Web.UI.RadComboBox()
        Me.TabsAuthenticationType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TabsAuthenticationType"
        ctrl.Skin = "Windows7"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(307, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(220, UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanged = "showHideTabPassword"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control61(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabsPassword() As TextBox
        Dim ctrl As New TextBox()
        Me.TabsPassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TabsPassword"
        ctrl.Width = New Unit(300, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.TextMode = TextBoxMode.Password
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        ctrl.Enabled = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenerateTabsPasswordButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.GenerateTabsPasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateTabsPasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.OnClientClick = ""
        ctrl.ToolTip = "Click to generate a separate Password for the user to use."
        ctrl.TabIndex = 101
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmailTabsPasswordButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.EmailTabsPasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailTabsPasswordButton"
        ctrl.ImageUrl = "~/images/email.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.OnClientClick = ""
        ctrl.ToolTip = "Email the user their Tabs Password"
        ctrl.TabIndex = 101
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthPassword1() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.AuthPassword1 = ctrl
        ctrl.ID = "AuthPassword1"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlTabsPassword())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlGenerateTabsPasswordButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlEmailTabsPasswordButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        Me.RadAjaxPanel1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxPanel1"
        ctrl.Width = New Unit(100, UnitType.Percentage)
        ctrl.Height = New Unit(100, UnitType.Percentage)
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlTabsAuthenticationType())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlAuthPassword1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecureFeaturesPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.SecureFeaturesPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecureFeaturesPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9716, 352, True))
        parser.AddParsedSubObject(Me.__BuildControlLabel13())
        parser.AddParsedSubObject(New LiteralControl("</strong>" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlTabsToSecure())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <br /> <br />" & vbCrLf & "                                   " & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlRadAjaxPanel1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                              " & vbCrLf & "                            <br />" & vbCrLf & "                            </div>                               " & vbCrLf & "                                    " & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use the System Wide Authentication Settings"
        item.Value = "-1"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.IsSeparator = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use the default Passthrough AD Authentication"
        item.Value = "0"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Manual AD Authentication only after logout"
        item.Value = "1"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Manual AD Authentication always"
        item.Value = "2"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use ScramblePad Authentication"
        item.Value = "3"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Separate Password"
        item.Value = "4"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control68(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        items.Add(Me.__BuildControl__control69())
        items.Add(Me.__BuildControl__control70())
        items.Add(Me.__BuildControl__control71())
        items.Add(Me.__BuildControl__control72())
        items.Add(Me.__BuildControl__control73())
        items.Add(Me.__BuildControl__control74())
        items.Add(Me.__BuildControl__control75())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecondaryAuthentication() As Telerik.Web.UI.RadComboBox
        Dim ctrl As New Telerik.Web.UI.RadComboBox()
        Me.SecondaryAuthentication = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecondaryAuthentication"
        ctrl.Skin = "Windows7"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(300, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(300, UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanged = "showHideSeparatePassword"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control68(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSeparatePassword() As TextBox
        Dim ctrl As New TextBox()
        Me.SeparatePassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SeparatePassword"
        ctrl.Width = New Unit(300, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.TextMode = TextBoxMode.Password
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        ctrl.Enabled = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenerateSeparatePasswordButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.GenerateSeparatePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateSeparatePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.OnClientClick = ""
        ctrl.ToolTip = "Click to generate a separate Password for the user to use."
        ctrl.TabIndex = 101
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmailSeparatePasswordButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.EmailSeparatePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailSeparatePasswordButton"
        ctrl.ImageUrl = "~/images/email.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.OnClientClick = ""
        ctrl.ToolTip = "Email the user their Authentication Password"
        ctrl.TabIndex = 101
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthPassword2() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.AuthPassword2 = ctrl
        ctrl.ID = "AuthPassword2"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        parser.AddParsedSubObject(Me.__BuildControlSeparatePassword())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                        "))
        parser.AddParsedSubObject(Me.__BuildControlGenerateSeparatePasswordButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        parser.AddParsedSubObject(Me.__BuildControlEmailSeparatePasswordButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As Label
        Dim ctrl As New Label()
        Me.Label9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label9"
        ctrl.Text = "Authentication Option Mandatory:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control76(ByVal items As ListItemCollection)
        items.Add(Me.__BuildControl__control77())
        items.Add(Me.__BuildControl__control78())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOptionMandatory() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.AuthenticationOptionMandatory = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationOptionMandatory"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control76(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadPin() As TextBox
        Dim ctrl As New TextBox()
        Me.ScramblePadPin = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ScramblePadPin"
        ctrl.Visible = True
        ctrl.Width = New Unit(130, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.Password
        ctrl.Enabled = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePinButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.GeneratePinButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GeneratePinButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.OnClientClick = ""
        ctrl.ToolTip = "Click to generate a new ScramblePad Pin Number - this will be saved as soon as you generate the pin."
        ctrl.TabIndex = 101
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmailScramblePadPinButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.EmailScramblePadPinButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailScramblePadPinButton"
        ctrl.ImageUrl = "~/images/email.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.OnClientClick = ""
        ctrl.ToolTip = "Email the user their Pin Number"
        ctrl.TabIndex = 101
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadMinPinLength() As Label
        Dim ctrl As New Label()
        Me.ScramblePadMinPinLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ScramblePadMinPinLength"
        ctrl.Text = "(Minumum length is : )"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 5px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOptionsPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.AuthenticationOptionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationOptionsPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10068, 794, True))
        parser.AddParsedSubObject(Me.__BuildControlSecondaryAuthentication())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <br /><br />" & vbCrLf & "                                    "))
        parser.AddParsedSubObject(Me.__BuildControlAuthPassword2())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10862, 406, True))
        parser.AddParsedSubObject(Me.__BuildControlLabel9())
        parser.AddParsedSubObject(New LiteralControl("</strong>" & vbCrLf & StrDup(9, vbTab)))
        parser.AddParsedSubObject(Me.__BuildControlAuthenticationOptionMandatory())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11268, 642, True))
        parser.AddParsedSubObject(Me.__BuildControlScramblePadPin())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;"))
        parser.AddParsedSubObject(Me.__BuildControlGeneratePinButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlEmailScramblePadPinButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & StrDup(7, vbTab)))
        parser.AddParsedSubObject(Me.__BuildControlScramblePadMinPinLength())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11910, 946, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        ctrl.Width = New Unit(805, UnitType.Pixel)
        ctrl.CssClass = "multiPage"
        ctrl.BorderStyle = BorderStyle.Solid
        ctrl.BorderWidth = New Unit(2, UnitType.Pixel)
        ctrl.BorderColor = System.Drawing.Color.FromArgb(223, 233, 245)
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                <!-- Beginning of Account Details Tab -->" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlAccountDetailsPage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Account Details Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Miscellaneous Tab -->" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlMiscellaneousPage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Miscellaneous Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Notifications Tab -->" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlNotificationsPage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Notifications Tab -->" & vbCrLf & "                " & vbCrLf & "                <!-- Beginning of Tab Security Tab -->" & vbCrLf & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlSecureFeaturesPage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                <!-- End of Tab Security Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Authentication Options Tab -->" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlAuthenticationOptionsPage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Authentication Options Tab -->" & vbCrLf & "                " & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim ctrl As New LinkButton()
        Me.CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Cancel"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim ctrl As New LinkButton()
        Me.SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink"
        ctrl.OnClientClick = "return checkPageValid()"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Save"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        Me.RequiredFieldValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator1"
        ctrl.ControlToValidate = "FirstName"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "First Name is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        Me.RequiredFieldValidator2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator2"
        ctrl.ControlToValidate = "Surname"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Surname is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        Me.RequiredFieldValidator3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator3"
        ctrl.ControlToValidate = "TabsPassword"
        ctrl.Display = ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Password is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator4() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        Me.RequiredFieldValidator4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator4"
        ctrl.ControlToValidate = "SeparatePassword"
        ctrl.Display = ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Password is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPassword_RequiredFieldValidator() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        Me.Password_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password_RequiredFieldValidator"
        ctrl.ControlToValidate = "Password"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Password is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmailValidate() As RegularExpressionValidator
        Dim ctrl As New RegularExpressionValidator()
        Me.EmailValidate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailValidate"
        ctrl.ControlToValidate = "EmailAddress"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$"
        ctrl.ErrorMessage = "Email Address format is invalid. Please try again"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim ctrl As New ValidationSummary()
        Me.ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New Unit(67, UnitType.Pixel)
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New Unit(100, UnitType.Percentage)
        ctrl.Height = New Unit(100, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: auto;"">" & vbCrLf & "         <div class=""title"">"))
        parser.AddParsedSubObject(Me.__BuildControlImage2())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12856, 380, True))
        parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlRadTabStrip1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlRadMultiPage1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & vbCrLf & "        <div style=""width: 814px; text-align: right; padding-top: 3px;"">" & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlCancelButton())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlSaveButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator3())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator4())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlPassword_RequiredFieldValidator())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlEmailValidate())
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlValidationSummary1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.PopUpMessage = ctrl
        ctrl.ID = "PopUpMessage"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        Me.form1 = ctrl
        ctrl.ID = "form1"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlRadToolTipManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlMainPanel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlPopUpMessage())
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal ctrl As admin_users_edit_aspx)
        ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim head As HtmlHead = Me.__BuildControlHead1()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(head)
        Dim form As HtmlForm = Me.__BuildControlform1()
        parser.AddParsedSubObject(form)
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
        writer.Write(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        parameterContainer.Controls(0).RenderControl(writer)
        writer.Write(vbCrLf & "<body>" & vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(writer)
        writer.Write(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1739879751
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
