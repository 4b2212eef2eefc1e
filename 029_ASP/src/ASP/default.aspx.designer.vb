Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    '''<summary>
    '''__BuildControl__control65 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control65() As Global.System.Web.UI.WebControls.LinkButton

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "TemplatesButton"
        ctrl.CssClass = "RadMenu_Link"
        ctrl.CausesValidation = False

        ctrl.OnClientClick = "navMenuItemClicked('Password List Templates');return false;"
        Dim __parsedPartControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control66()
        Dim __ctrl As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __ctrl.AddParsedSubObject(__parsedPartControl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64424, 442, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control67() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                        </div>" & vbCrLf &
            "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf &
            "                                                            ")

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64866, 314, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control69 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control69() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                <img src=""/images/black-request-access-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Request Access to Passwords" & vbCrLf &
            "                                                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65365, 243, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control68 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control68() As Global.System.Web.UI.WebControls.LinkButton

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequestAccessButton"
        ctrl.CssClass = "RadMenu_Link"
        ctrl.CausesValidation = False

        ctrl.OnClientClick = "navMenuItemClicked('Request Access to Passwords');return false;"
        Dim __parsedPartControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control69()
        Dim __ctrl As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __ctrl.AddParsedSubObject(__parsedPartControl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65180, 445, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control70() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                        </div>" & vbCrLf &
            "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf &
            "                                                            ")

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65625, 314, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control72 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control72() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                <img src=""/images/black-toggle-visibility-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Toggle All Password List Visibility" & vbCrLf &
            "                                                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66126, 254, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control71() As Global.System.Web.UI.WebControls.LinkButton

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "ToggleButton"
        ctrl.CssClass = "RadMenu_Link"
        ctrl.CausesValidation = False

        ctrl.OnClientClick = "navMenuItemClicked('Toggle All Password Lists Visibility');return false;"
        Dim __parsedPartControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control72()
        Dim __ctrl As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __ctrl.AddParsedSubObject(__parsedPartControl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65939, 458, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control73 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control73() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                        </div>" & vbCrLf &
            "                                                        <br /><br />" & vbCrLf &
            "                                                        <img alt="""" src=""/images/knob_down.png"" class=""rmItem rmLast"" style=""margin-left: 30px; margin-bottom: -20px;"" />" & vbCrLf &
            "                                                    ")

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66397, 359, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control45 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control45(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parsedPartControl As Global.System.Web.UI.Control = Me.__BuildControl__control46()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control47()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control49()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control50()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control52()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control53()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control55()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control56()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control58()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control59()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control61()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control62()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control64()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control65()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control67()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control68()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control70()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control71()
        __parser.AddParsedSubObject(__parsedPartControl)

        __parsedPartControl = Me.__BuildControl__control73()
        __parser.AddParsedSubObject(__parsedPartControl)

    End Sub

    '''<summary>
    '''__BuildControl__control44 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control44() As Global.Telerik.Web.UI.RadMenuItem

        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)

        Dim tempTemplate As Global.System.Web.UI.ITemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control45)
        ctrl.ItemTemplate = tempTemplate

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(350.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Value = "PasswordsTemplate"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59008, 7835, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control43 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control43(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control44()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control41 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control41() As Global.Telerik.Web.UI.RadMenuItem

        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Value = "Passwords"
        ctrl.GroupSettings.OffsetY = -8
        ctrl.GroupSettings.OffsetX = 20
        ctrl.Selected = True
        ctrl.SelectedImageUrl = "/images/nav-passwords-red.png"
        ctrl.ClickedImageUrl = "/images/nav-passwords-red.png"
        ctrl.HoveredImageUrl = "/images/nav-passwords-red.png"
        ctrl.ImageUrl = "/images/nav-passwords-black.png"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuClicked('Passwords Home');")
        Me.__BuildControl__control42(ctrl.GroupSettings)

        Me.__BuildControl__control43(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58481, 8480, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control74() As Global.Telerik.Web.UI.RadMenuItem

        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Value = "Generator"
        ctrl.GroupSettings.OffsetY = -8
        ctrl.Selected = False
        ctrl.SelectedImageUrl = "/images/nav-generator-red.png"
        ctrl.ClickedImageUrl = "/images/nav-generator-red.png"
        ctrl.HoveredImageUrl = "/images/nav-generator-red.png"
        ctrl.ImageUrl = "/images/nav-generator-black.png"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuClicked('Generator');")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67003, 374, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control75 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control75() As Global.Telerik.Web.UI.RadMenuItem

        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Value = "Auditing"
        ctrl.GroupSettings.OffsetY = -8
        ctrl.SelectedImageUrl = "/images/nav-auditing-red.png"
        ctrl.ClickedImageUrl = "/images/nav-auditing-red.png"
        ctrl.HoveredImageUrl = "/images/nav-auditing-red.png"
        ctrl.ImageUrl = "/images/nav-auditing-black.png"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuClicked('Auditing');")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67419, 351, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control76 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control76() As Global.Telerik.Web.UI.RadMenuItem

        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Value = "Preferences"
        ctrl.GroupSettings.OffsetY = -8
        ctrl.SelectedImageUrl = "/images/nav-preferences-red.png"
        ctrl.ClickedImageUrl = "/images/nav-preferences-red.png"
        ctrl.HoveredImageUrl = "/images/nav-preferences-red.png"
        ctrl.ImageUrl = "/images/nav-preferences-black.png"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuClicked('Preferences');")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67812, 369, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control78(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemGroupSettings)

        __ctrl.ExpandDirection = Global.Telerik.Web.UI.ExpandDirection.Up

    End Sub

    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control82() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                        <div class=""title"" style=""font-size: 24px;"">Administration</div>" & vbCrLf &
            "                                                        <div style=""float: right; margin-top: -42px; margin-right: -45px;""><a href=""#"" onclick=""collapseMenu('Administration');"" title=""Close menu""><img src=""/images/black-close-16.png"" alt="""" class=""RadMenu_Navigation_Image"" height=""10"" width=""10"" /></a></div>" & vbCrLf &
            "                                                        <div style=""border-bottom: 1px solid #E9EAF1; margin-bottom: 10px;""></div>" & vbCrLf &
            "                                                        <table style=""width: 500px; border: none;"">" & vbCrLf &
            "                                                            <tr>" & vbCrLf &
            "                                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf &
            "                                                                        ")

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68853, 1105, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control84() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                            <img src=""/images/black-administration-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Administration Home" & vbCrLf &
            "                                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70131, 259, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control83() As Global.System.Web.UI.WebControls.LinkButton

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "AdminHomeButton"
        ctrl.CssClass = "RadMenu_Link"
        ctrl.CausesValidation = False

        ctrl.OnClientClick = "navMenuItemClicked('Administration Home');return false;"
        Dim __parsedPartControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control84()
        Dim __ctrl As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __ctrl.AddParsedSubObject(__parsedPartControl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69958, 449, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control85() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                    </div>" & vbCrLf &
            "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf &
            "                                                                        ")

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70407, 350, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control87 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control87() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                            <img src=""/images/black-active-directory-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Active Directory Domains" & vbCrLf &
            "                                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70928, 266, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control86() As Global.System.Web.UI.WebControls.LinkButton

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "ADButton"
        ctrl.CssClass = "RadMenu_Link"
        ctrl.CausesValidation = False

        ctrl.OnClientClick = "navMenuItemClicked('Active Directory Domains');return false;"
        Dim __parsedPartControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control87()
        Dim __ctrl As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __ctrl.AddParsedSubObject(__parsedPartControl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70757, 454, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control88 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control88() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                    </div>" & vbCrLf &
            "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf &
            "                                                                        ")

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71211, 350, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control90() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                            <img src=""/images/black-auditing-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Auditing" & vbCrLf &
            "                                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71722, 242, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control89() As Global.System.Web.UI.WebControls.LinkButton

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "AuditingButton"
        ctrl.CssClass = "RadMenu_Link"
        ctrl.CausesValidation = False

        ctrl.OnClientClick = "navMenuItemClicked('Auditing');return false;"
        Dim __parsedPartControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control90()
        Dim __ctrl As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __ctrl.AddParsedSubObject(__parsedPartControl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71561, 420, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control91() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                    </div>" & vbCrLf &
            "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf &
            "                                                                        ")

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71981, 350, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control93 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control93() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                            <img src=""/images/black-reporting-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Auditing Graphs" & vbCrLf &
            "                                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72505, 250, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control92() As Global.System.Web.UI.WebControls.LinkButton

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "AuditingGraphsButton"
        ctrl.CssClass = "RadMenu_Link"
        ctrl.CausesValidation = False

        ctrl.OnClientClick = "navMenuItemClicked('Auditing Graphs');return false;"
        Dim __parsedPartControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control93()
        Dim __ctrl As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __ctrl.AddParsedSubObject(__parsedPartControl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72331, 441, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control94 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control94() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                    </div>" & vbCrLf &
            "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf &
            "                                                                        ")

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72772, 350, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control96 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control96() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                            <img src=""/images/black-web-servers-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Authorized Web Servers" & vbCrLf &
            "                                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73299, 259, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control95() As Global.System.Web.UI.WebControls.LinkButton

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "WebServersButton"
        ctrl.CssClass = "RadMenu_Link"
        ctrl.CausesValidation = False

        ctrl.OnClientClick = "navMenuItemClicked('Authorized Web Servers');return false;"
        Dim __parsedPartControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control96()
        Dim __ctrl As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __ctrl.AddParsedSubObject(__parsedPartControl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73122, 453, False})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control97() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                    </div>" & vbCrLf &
            "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf &
            "                                                                        ")

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73575, 350, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control99() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                                            <img src=""/images/black-backups-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Backups and Upgrades" & vbCrLf &
            "                                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 74097, 253, True})
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control98() As Global.System.Web.UI.WebControls.LinkButton

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "BackupsButton"
        ctrl.CssClass = "RadMenu_Link"
        ctrl.CausesValidation = False

        ctrl.OnClientClick = "navMenuItemClicked('Backups and Upgrades');return false;"
        Dim __parsedPartControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control99()
        Dim __ctrl As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __ctrl.AddParsedSubObject(__parsedPartControl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73925, 442, False})
        Return ctrl

    End Function

End Class
End Namespace
