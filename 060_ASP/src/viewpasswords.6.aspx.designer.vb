Option Strict Off
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCancelSaveOptionsButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.CancelSaveOptionsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CancelSaveOptionsButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = True
        __ctrl.OnClientClick = "showHideScreenOptions(); return true;"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control199()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58165, 179, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control200() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & vbTab & vbTab & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58344, 41, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control201() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58535, 4, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSaveOptionsButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.SaveOptionsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveOptionsButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = True
        __ctrl.OnClientClick = "showHideScreenOptions(); return true;"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control201()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58385, 171, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control202() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </div>" & vbCrLf & "                        <br />" & vbCrLf & "                        <br />" & vbCrLf & "                        " & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58556, 184, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadCodeBlock3() As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock
        __ctrl = New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock3 = __ctrl
        __ctrl.ID = "RadCodeBlock3"
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock3))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58740, 490, False})
        Return __ctrl
    End Function

    Private Sub __RenderRadCodeBlock3(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 58796, 28, True})
        __w.Write(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 58824, 61, False})
        If Session("NavigatedFromAdministration") = "True" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 58885, 282, True})
            Me.WriteUTF8ResourceString(__w, 24551, 282, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 59167, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control203() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <!-- Beginning of Passwords Grid -->" & vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59230, 92, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control204() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                         <table cellpadding=""0"" cellspacing=""0"" style=""width: 100%;"">" & vbCrLf & "                         <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59378, 186, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordListImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.PasswordListImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListImage"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59663, 73, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordListTitle() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordListTitle = __ctrl
        __ctrl.ID = "PasswordListTitle"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "title")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; padding-right: 10px;")
        Dim __ctrl1 As Global.System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControlPasswordListImage()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderPasswordListTitle))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59564, 242, False})
        Return __ctrl
    End Function

    Private Sub __RenderPasswordListTitle(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        parameterContainer.Controls(0).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 59736, 12, True})
        __w.Write("&nbsp;&nbsp;")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 59748, 52, False})
        __w.Write(Global.System.Web.HttpUtility.HtmlEncode(Session("PasswordList")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control205() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59806, 34, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control206() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59923, 38, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordListIDLabel() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.PasswordListIDLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListIDLabel"
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(255, 51, 51)
        __ctrl.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Pixel))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59961, 100, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control207() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60061, 44, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPIKey() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.APIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIKey"
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(255, 51, 51)
        __ctrl.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Pixel))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60105, 87, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control208() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60192, 34, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPIInformation() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.APIInformation = __ctrl
        __ctrl.ID = "APIInformation"
        __ctrl.Visible = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 13px;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control206()
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlPasswordListIDLabel()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control207()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlAPIKey()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control208()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59840, 392, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control209() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""padding-top: 9px; text-align: right;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60232, 148, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60442, 38, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPermissionsImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.PermissionsImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PermissionsImage"
        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px; padding-right: 1px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60480, 190, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control211() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60670, 38, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control212() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Admin Access")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60866, 12, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPermissionsLabel() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.PermissionsLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PermissionsLabel"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-right: 10px; color: #ff3333; font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control212()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60708, 182, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control213() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60890, 38, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyncReadyImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.SyncReadyImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyncReadyImage"
        __ctrl.ImageUrl = "~/images/enabled.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -4px; padding-right: 1px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60928, 174, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control214() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61102, 38, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control215() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Account Synchronization Ready")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61215, 29, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyncReadyLabel() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.SyncReadyLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyncReadyLabel"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-right: 10px;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control215()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61140, 116, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control216() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61256, 38, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlViewGuideImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.ViewGuideImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ViewGuideImage"
        __ctrl.ImageUrl = "~/images/black-guide-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "OpenGuideWindow();")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61294, 163, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control217() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61457, 38, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control218() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("View Guide")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61639, 10, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlViewGuideButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.ViewGuideButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ViewGuideButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "OpenGuideWindow(); return false;"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control218()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61495, 171, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61666, 50, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordStrengthImage() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        Me.PasswordStrengthImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordStrengthImage"
        __ctrl.ImageUrl = "~/images/black-strength-policies-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "top.openMyRadWindow('/help/passwordstrength.aspx?PasswordStrengthPolicyID=', 700, 610); return false;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61716, 277, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control220() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61993, 38, True})
        Return __ctrl
    End Function
End Class
End Namespace
