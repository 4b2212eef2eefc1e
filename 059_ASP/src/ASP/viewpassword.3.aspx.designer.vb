Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword

    '''<summary>
    '''TreePath control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TreePath As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''TitleDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TitleDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''Label7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Title_Field control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Title_Field As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''UserNameDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UserNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''Label9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label9 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Username control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Username As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''d_clip_container2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents d_clip_container2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''CopyClipboard2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CopyClipboard2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''DescriptionDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DescriptionDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''Label10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label10 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Description control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Description As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Label14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label14 As Global.System.Web.UI.WebControls.Label

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTreePath() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        TreePath = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TreePath"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31980, 60, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Global.Telerik.Web.UI.RadCodeBlock = New Global.Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock2 = ctrl
        ctrl.ID = "RadCodeBlock2"
        Dim treePathLabel As Global.System.Web.UI.WebControls.Label = __BuildControlTreePath()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(treePathLabel)
        ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock2))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31783, 309, False})
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock2(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 31839, 59, True})
        __w.Write(vbCrLf & "            This password record belongs to the <strong>'")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 31898, 52, False})
        __w.Write(Global.System.Web.HttpUtility.HtmlEncode(Session("PasswordList")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 31950, 30, True})
        __w.Write("'</strong> Password List&nbsp;")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(0).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpassword.aspx", 32040, 29, True})
        __w.Write(".<br /><br /><br />" & vbCrLf & "        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32092, 12, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div id=""wrapper"" style=""width: 100%; text-align: left;"">" & vbCrLf & vbCrLf & "           ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32160, 82, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Details"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32472, 57, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Notes"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32547, 46, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control72(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim detailsTab As Global.Telerik.Web.UI.RadTab = __BuildControl__control73()
        __ctrl.Add(detailsTab)
        Dim notesTab As Global.Telerik.Web.UI.RadTab = __BuildControl__control74()
        __ctrl.Add(notesTab)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(575.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        __BuildControl__control72(ctrl.Tabs)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32242, 404, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32646, 116, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Password Details Tab -->" & vbCrLf & "        " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32929, 74, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div style=""padding-left: 15px; padding-right: 15px; padding-top: 15px; padding-bottom: 0px;"">" & vbCrLf & "                " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33064, 140, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33260, 58, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Label7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label7"
        ctrl.Text = "Title:" & ChrW(160)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33318, 70, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33388, 50, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitle_Field() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Title_Field = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Title_Field"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33438, 63, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33501, 20, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitleDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        TitleDiv = ctrl
        ctrl.ID = "TitleDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim openingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control78()
        Dim captionLabel As Global.System.Web.UI.WebControls.Label
        Dim middleLiteral As Global.System.Web.UI.LiteralControl
        Dim valueLabel As Global.System.Web.UI.WebControls.Label
        Dim closingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        captionLabel = __BuildControlLabel7()
        parser.AddParsedSubObject(captionLabel)
        middleLiteral = __BuildControl__control79()
        parser.AddParsedSubObject(middleLiteral)
        valueLabel = __BuildControlTitle_Field()
        parser.AddParsedSubObject(valueLabel)
        closingLiteral = __BuildControl__control80()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33204, 323, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33527, 14, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td>" & vbCrLf & "                        <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33600, 186, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Label9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label9"
        ctrl.Text = "Username:" & ChrW(160)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33786, 73, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "                        <div style=""float: left; margin-right: 20px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33859, 131, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUsername() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Username = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Username"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33990, 60, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34050, 32, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34125, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        CopyClipboard2 = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard2"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy UserName to clipboard")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "Username¿Filler_So_Split_Works_In_ZeroClipboard.js")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34135, 167, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34302, 8, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControld_clip_container2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        d_clip_container2 = ctrl
        ctrl.ID = "d_clip_container2"
        Dim openingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control85()
        Dim copyButton As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim closingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        copyButton = __BuildControlCopyClipboard2()
        parser.AddParsedSubObject(copyButton)
        closingLiteral = __BuildControl__control86()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34082, 234, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34316, 94, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserNameDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        UserNameDiv = ctrl
        ctrl.ID = "UserNameDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim openingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control82()
        Dim captionLabel As Global.System.Web.UI.WebControls.Label
        Dim middleLiteral As Global.System.Web.UI.LiteralControl
        Dim valueLabel As Global.System.Web.UI.WebControls.Label
        Dim afterValueLiteral As Global.System.Web.UI.LiteralControl
        Dim clipContainer As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim closingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        captionLabel = __BuildControlLabel9()
        parser.AddParsedSubObject(captionLabel)
        middleLiteral = __BuildControl__control83()
        parser.AddParsedSubObject(middleLiteral)
        valueLabel = __BuildControlUsername()
        parser.AddParsedSubObject(valueLabel)
        afterValueLiteral = __BuildControl__control84()
        parser.AddParsedSubObject(afterValueLiteral)
        clipContainer = __BuildControld_clip_container2()
        parser.AddParsedSubObject(clipContainer)
        closingLiteral = __BuildControl__control87()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33541, 875, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34416, 14, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34492, 58, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel10() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Label10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label10"
        ctrl.Text = "Description:" & ChrW(160)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34550, 77, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34627, 50, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Description = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Description"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34677, 63, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34740, 20, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescriptionDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        DescriptionDiv = ctrl
        ctrl.ID = "DescriptionDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim openingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control89()
        Dim captionLabel As Global.System.Web.UI.WebControls.Label
        Dim middleLiteral As Global.System.Web.UI.LiteralControl
        Dim valueLabel As Global.System.Web.UI.WebControls.Label
        Dim closingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        captionLabel = __BuildControlLabel10()
        parser.AddParsedSubObject(captionLabel)
        middleLiteral = __BuildControl__control90()
        parser.AddParsedSubObject(middleLiteral)
        valueLabel = __BuildControlDescription()
        parser.AddParsedSubObject(valueLabel)
        closingLiteral = __BuildControl__control91()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34430, 336, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34766, 14, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34842, 58, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel14() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Label14 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label14"
        ctrl.Text = "Account Type:" & ChrW(160)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 34900, 78, False})
        Return ctrl
    End Function

End Class
End Namespace
