Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_viewpassword_aspx
    Inherits Global.passwords_shared_viewpassword

    '''<summary>
    '''NotesDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NotesDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''CloseButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CloseButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ButtonsDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ButtonsDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''PG_IncludeAlphaSpecial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PG_IncludeAlphaSpecial As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''PG_IncludeWordPhrases control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PG_IncludeWordPhrases As Global.System.Web.UI.WebControls.CheckBox

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordDetailsPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.PasswordDetailsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordDetailsPage"
        Dim literal1 As LiteralControl = Me.__BuildControl__control77()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        Dim divTitle As HtmlGenericControl = Me.__BuildControlTitleDiv()
        parser.AddParsedSubObject(divTitle)
        Dim literal2 As LiteralControl = Me.__BuildControl__control81()
        parser.AddParsedSubObject(literal2)
        Dim divUserName As HtmlGenericControl = Me.__BuildControlUserNameDiv()
        parser.AddParsedSubObject(divUserName)
        Dim literal3 As LiteralControl = Me.__BuildControl__control88()
        parser.AddParsedSubObject(literal3)
        Dim divDescription As HtmlGenericControl = Me.__BuildControlDescriptionDiv()
        parser.AddParsedSubObject(divDescription)
        Dim literal4 As LiteralControl = Me.__BuildControl__control92()
        parser.AddParsedSubObject(literal4)
        Dim divAccountType As HtmlGenericControl = Me.__BuildControlAccountTypeDiv()
        parser.AddParsedSubObject(divAccountType)
        Dim literal5 As LiteralControl = Me.__BuildControl__control97()
        parser.AddParsedSubObject(literal5)
        Dim divGenericField1 As HtmlGenericControl = Me.__BuildControlGenericField1Div()
        parser.AddParsedSubObject(divGenericField1)
        Dim literal6 As LiteralControl = Me.__BuildControl__control110()
        parser.AddParsedSubObject(literal6)
        Dim divGenericField2 As HtmlGenericControl = Me.__BuildControlGenericField2Div()
        parser.AddParsedSubObject(divGenericField2)
        Dim literal7 As LiteralControl = Me.__BuildControl__control123()
        parser.AddParsedSubObject(literal7)
        Dim divGenericField3 As HtmlGenericControl = Me.__BuildControlGenericField3Div()
        parser.AddParsedSubObject(divGenericField3)
        Dim literal8 As LiteralControl = Me.__BuildControl__control136()
        parser.AddParsedSubObject(literal8)
        Dim divGenericField4 As HtmlGenericControl = Me.__BuildControlGenericField4Div()
        parser.AddParsedSubObject(divGenericField4)
        Dim literal9 As LiteralControl = Me.__BuildControl__control149()
        parser.AddParsedSubObject(literal9)
        Dim divGenericField5 As HtmlGenericControl = Me.__BuildControlGenericField5Div()
        parser.AddParsedSubObject(divGenericField5)
        Dim literal10 As LiteralControl = Me.__BuildControl__control162()
        parser.AddParsedSubObject(literal10)
        Dim divGenericField6 As HtmlGenericControl = Me.__BuildControlGenericField6Div()
        parser.AddParsedSubObject(divGenericField6)
        Dim literal11 As LiteralControl = Me.__BuildControl__control175()
        parser.AddParsedSubObject(literal11)
        Dim divGenericField7 As HtmlGenericControl = Me.__BuildControlGenericField7Div()
        parser.AddParsedSubObject(divGenericField7)
        Dim literal12 As LiteralControl = Me.__BuildControl__control188()
        parser.AddParsedSubObject(literal12)
        Dim divGenericField8 As HtmlGenericControl = Me.__BuildControlGenericField8Div()
        parser.AddParsedSubObject(divGenericField8)
        Dim literal13 As LiteralControl = Me.__BuildControl__control201()
        parser.AddParsedSubObject(literal13)
        Dim divGenericField9 As HtmlGenericControl = Me.__BuildControlGenericField9Div()
        parser.AddParsedSubObject(divGenericField9)
        Dim literal14 As LiteralControl = Me.__BuildControl__control214()
        parser.AddParsedSubObject(literal14)
        Dim divGenericField10 As HtmlGenericControl = Me.__BuildControlGenericField10Div()
        parser.AddParsedSubObject(divGenericField10)
        Dim literal15 As LiteralControl = Me.__BuildControl__control227()
        parser.AddParsedSubObject(literal15)
        Dim divUrl As HtmlGenericControl = Me.__BuildControlURLDiv()
        parser.AddParsedSubObject(divUrl)
        Dim literal16 As LiteralControl = Me.__BuildControl__control231()
        parser.AddParsedSubObject(literal16)
        Dim divExpiryDate As HtmlGenericControl = Me.__BuildControlExpiryDateDiv()
        parser.AddParsedSubObject(divExpiryDate)
        Dim literal17 As LiteralControl = Me.__BuildControl__control235()
        parser.AddParsedSubObject(literal17)
        Dim divLineOne As HtmlGenericControl = Me.__BuildControlline1()
        parser.AddParsedSubObject(divLineOne)
        Dim literal18 As LiteralControl = Me.__BuildControl__control236()
        parser.AddParsedSubObject(literal18)
        Dim divPassword As HtmlGenericControl = Me.__BuildControlPasswordDiv()
        parser.AddParsedSubObject(divPassword)
        Dim literal19 As LiteralControl = Me.__BuildControl__control244()
        parser.AddParsedSubObject(literal19)
        Dim divBadPassword As HtmlGenericControl = Me.__BuildControlBadPasswordDiv()
        parser.AddParsedSubObject(divBadPassword)
        Dim literal20 As LiteralControl = Me.__BuildControl__control248()
        parser.AddParsedSubObject(literal20)
        Dim divPasswordStrength As HtmlGenericControl = Me.__BuildControlPasswordStrengthDiv()
        parser.AddParsedSubObject(divPasswordStrength)
        Dim literal21 As LiteralControl = Me.__BuildControl__control252()
        parser.AddParsedSubObject(literal21)
        Dim divComplianceStrength As HtmlGenericControl = Me.__BuildControlPasswordComplianceStrengthDiv()
        parser.AddParsedSubObject(divComplianceStrength)
        Dim literal22 As LiteralControl = Me.__BuildControl__control256()
        parser.AddParsedSubObject(literal22)
        Dim divStrengthStatus As HtmlGenericControl = Me.__BuildControlStrengthStatusDiv()
        parser.AddParsedSubObject(divStrengthStatus)
        Dim literal23 As LiteralControl = Me.__BuildControl__control259()
        parser.AddParsedSubObject(literal23)
        Dim divLineTwo As HtmlGenericControl = Me.__BuildControlline2()
        parser.AddParsedSubObject(divLineTwo)
        Dim literal24 As LiteralControl = Me.__BuildControl__control260()
        parser.AddParsedSubObject(literal24)
        Dim divAllowExport As HtmlGenericControl = Me.__BuildControlAllowExportDiv()
        parser.AddParsedSubObject(divAllowExport)
        Dim literal25 As LiteralControl = Me.__BuildControl__control263()
        parser.AddParsedSubObject(literal25)
        Dim complianceMandatoryImg As Image = Me.__BuildControlComplianceMandatoryImage()
        parser.AddParsedSubObject(complianceMandatoryImg)
        Dim literal26 As LiteralControl = Me.__BuildControl__control264()
        parser.AddParsedSubObject(literal26)
        Dim complianceLabel As Label = Me.__BuildControlLabel13()
        parser.AddParsedSubObject(complianceLabel)
        Dim literal27 As LiteralControl = Me.__BuildControl__control265()
        parser.AddParsedSubObject(literal27)
        Dim preventBadPasswordImg As Image = Me.__BuildControlPreventBadPasswordUseImage()
        parser.AddParsedSubObject(preventBadPasswordImg)
        Dim literal28 As LiteralControl = Me.__BuildControl__control266()
        parser.AddParsedSubObject(literal28)
        Dim preventBadPasswordLabel As Label = Me.__BuildControlLabel3()
        parser.AddParsedSubObject(preventBadPasswordLabel)
        Dim literal29 As LiteralControl = Me.__BuildControl__control267()
        parser.AddParsedSubObject(literal29)
        Dim divBottomPosition As HtmlGenericControl = Me.__BuildControlbottomPositionDiv()
        parser.AddParsedSubObject(divBottomPosition)
        Dim literal30 As LiteralControl = Me.__BuildControl__control268()
        parser.AddParsedSubObject(literal30)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33003, 29063, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Password Details Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Notes Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab. Also have code behind for height setting as well)-->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62066, 248, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "            <div style=""padding-left: 12px; padding-right: 7px;"">" & vbCrLf & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62432, 87, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62579, 18, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadEditor1() As Global.Telerik.Web.UI.RadEditor
        Dim ctrl As Global.Telerik.Web.UI.RadEditor = New Global.Telerik.Web.UI.RadEditor()
        Me.RadEditor1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadEditor1"
        ctrl.Skin = "Metro"
        ctrl.ToolsFile = "~/App_Data/RadEditorToolbarSmall.xml"
        ctrl.ToolbarMode = CType(1, Global.Telerik.Web.UI.EditorToolbarMode)
        ctrl.MaxTextLength = 8000
        ctrl.NewLineMode = CType(4, Global.Telerik.Web.UI.EditorNewLineModes)
        ctrl.StripFormattingOnPaste = CType(8, Global.Telerik.Web.UI.EditorStripFormattingOptions)
        ctrl.OnClientLoad = "OnClientLoad"
        ctrl.EditModes = Global.Telerik.Web.UI.EditModes.Preview
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62597, 365, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62962, 18, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNotesDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.NotesDiv = ctrl
        ctrl.ID = "NotesDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 7px;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control271()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        Dim editor As Global.Telerik.Web.UI.RadEditor = Me.__BuildControlRadEditor1()
        parser.AddParsedSubObject(editor)
        Dim literal2 As LiteralControl = Me.__BuildControl__control272()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62519, 467, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    " & vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62986, 68, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNotesPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.NotesPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotesPage"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control270()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        Dim notesContainer As HtmlGenericControl = Me.__BuildControlNotesDiv()
        parser.AddParsedSubObject(notesContainer)
        Dim literal2 As LiteralControl = Me.__BuildControl__control273()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 62314, 762, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Notes Tab -->  " & vbCrLf & "                 " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63076, 68, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim ctrl As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        ctrl.Width = New Unit(570.0R, UnitType.Pixel)
        ctrl.CssClass = "multiPage"
        ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.Solid
        ctrl.BorderWidth = New Unit(2.0R, UnitType.Pixel)
        ctrl.BorderColor = Global.System.Drawing.Color.FromArgb(223, 233, 245)
        Dim literal1 As LiteralControl = Me.__BuildControl__control76()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        Dim detailsPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordDetailsPage()
        parser.AddParsedSubObject(detailsPage)
        Dim literal2 As LiteralControl = Me.__BuildControl__control269()
        parser.AddParsedSubObject(literal2)
        Dim notesView As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlNotesPage()
        parser.AddParsedSubObject(notesView)
        Dim literal3 As LiteralControl = Me.__BuildControl__control274()
        parser.AddParsedSubObject(literal3)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32762, 30405, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & vbCrLf & "             <br />" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63167, 38, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control276() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(" <!-- Height needed here otherwise the click surface area of Copy to Clipboard was significantly smaller without it -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63277, 137, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("Close")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63505, 5, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCloseButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        Me.CloseButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CloseButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim literal1 As LiteralControl = Me.__BuildControl__control277()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63414, 113, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63527, 14, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonsDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.ButtonsDiv = ctrl
        ctrl.ID = "ButtonsDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 555px; height: 35px;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control276()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        Dim closeLink As LinkButton = Me.__BuildControlCloseButton()
        parser.AddParsedSubObject(closeLink)
        Dim literal2 As LiteralControl = Me.__BuildControl__control278()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63205, 342, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control279() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63547, 25, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel1() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.RadAjaxPanel1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxPanel1"
        Dim literal1 As LiteralControl = Me.__BuildControl__control71()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        Dim literal2 As LiteralControl = Me.__BuildControl__control75()
        parser.AddParsedSubObject(literal2)
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        Dim literal3 As LiteralControl = Me.__BuildControl__control275()
        parser.AddParsedSubObject(literal3)
        Dim buttonsContainer As HtmlGenericControl = Me.__BuildControlButtonsDiv()
        parser.AddParsedSubObject(buttonsContainer)
        Dim literal4 As LiteralControl = Me.__BuildControl__control279()
        parser.AddParsedSubObject(literal4)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32104, 31491, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "     </div>" & vbCrLf & "            </div>" & vbCrLf & "     ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63595, 40, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: hidden;")
        Dim literal1 As LiteralControl = Me.__BuildControl__control68()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        Dim headerImage As Image = Me.__BuildControlImage2()
        parser.AddParsedSubObject(headerImage)
        Dim literal2 As LiteralControl = Me.__BuildControl__control69()
        parser.AddParsedSubObject(literal2)
        Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock)
        Dim literal3 As LiteralControl = Me.__BuildControl__control70()
        parser.AddParsedSubObject(literal3)
        Dim ajaxPanel As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRadAjaxPanel1()
        parser.AddParsedSubObject(ajaxPanel)
        Dim literal4 As LiteralControl = Me.__BuildControl__control280()
        parser.AddParsedSubObject(literal4)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31287, 32371, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    </td>" & vbCrLf & "    </tr>" & vbCrLf & "    </table>" & vbCrLf & vbCrLf & "    <!-- Beginning Hidden Fields -->" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63658, 94, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_IncludeAlphaSpecial() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        Me.PG_IncludeAlphaSpecial = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeAlphaSpecial"
        ctrl.Text = ""
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63752, 83, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control282() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63835, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_IncludeWordPhrases() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        Me.PG_IncludeWordPhrases = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeWordPhrases"
        ctrl.Text = ""
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63841, 82, False})
        Return ctrl
    End Function
End Class
End Namespace
