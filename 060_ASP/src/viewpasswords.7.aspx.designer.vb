Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Password Strength Policy")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62251, 24, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.PasswordStrengthButton = __ctrl
        Me.PasswordStrengthButton.ApplyStyleSheetSkin(Me.Page)

        Me.PasswordStrengthButton.ID = "PasswordStrengthButton"
        Me.PasswordStrengthButton.CssClass = "stLink"
        Me.PasswordStrengthButton.CausesValidation = False
        Me.PasswordStrengthButton.OnClientClick = "top.openMyRadWindow('/help/passwordstrength.aspx?PasswordStrengthPolicyID=', 700, " & _
            "710); return false;"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control221())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62031, 261, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62292, 34, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridHeaderInformation() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GridHeaderInformation = __ctrl

        Me.GridHeaderInformation.ID = "GridHeaderInformation"
        Me.GridHeaderInformation.Visible = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control210())
        __parser.AddParsedSubObject(Me.__BuildControlPermissionsImage())
        __parser.AddParsedSubObject(Me.__BuildControl__control211())
        __parser.AddParsedSubObject(Me.__BuildControlPermissionsLabel())
        __parser.AddParsedSubObject(Me.__BuildControl__control213())
        __parser.AddParsedSubObject(Me.__BuildControlSyncReadyImage())
        __parser.AddParsedSubObject(Me.__BuildControl__control214())
        __parser.AddParsedSubObject(Me.__BuildControlSyncReadyLabel())
        __parser.AddParsedSubObject(Me.__BuildControl__control216())
        __parser.AddParsedSubObject(Me.__BuildControlViewGuideImage())
        __parser.AddParsedSubObject(Me.__BuildControl__control217())
        __parser.AddParsedSubObject(Me.__BuildControlViewGuideButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control219())
        __parser.AddParsedSubObject(Me.__BuildControlPasswordStrengthImage())
        __parser.AddParsedSubObject(Me.__BuildControl__control220())
        __parser.AddParsedSubObject(Me.__BuildControlPasswordStrengthButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control222())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60380, 1952, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                         </tr>" & vbCrLf & "                         </table>                       " & vbCrLf & "                        " & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62332, 177, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock
        __ctrl = New Global.Telerik.Web.UI.RadCodeBlock

        Me.RadCodeBlock2 = __ctrl
        Me.RadCodeBlock2.ID = "RadCodeBlock2"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control204())
        __parser.AddParsedSubObject(Me.__BuildControlPasswordListTitle())
        __parser.AddParsedSubObject(Me.__BuildControl__control205())
        __parser.AddParsedSubObject(Me.__BuildControlAPIInformation())
        __parser.AddParsedSubObject(Me.__BuildControl__control209())
        __parser.AddParsedSubObject(Me.__BuildControlGridHeaderInformation())
        __parser.AddParsedSubObject(Me.__BuildControl__control223())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59322, 3210, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62532, 28, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62643, 26, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62738, 30, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62832, 34, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Add")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62956, 3, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddButton2() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.AddButton2 = __ctrl
        Me.AddButton2.ApplyStyleSheetSkin(Me.Page)

        Me.AddButton2.ID = "AddButton2"
        Me.AddButton2.CssClass = "stLink"
        Me.AddButton2.CausesValidation = False
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control228())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62866, 110, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62976, 47, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control230() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Import")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63116, 6, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImportButton2() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.ImportButton2 = __ctrl
        Me.ImportButton2.ApplyStyleSheetSkin(Me.Page)

        Me.ImportButton2.ID = "ImportButton2"
        Me.ImportButton2.CssClass = "stLink"
        Me.ImportButton2.CausesValidation = False
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control230())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63023, 116, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control231() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63139, 43, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlModifyActions2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.ModifyActions2 = __ctrl

        Me.ModifyActions2.ID = "ModifyActions2"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control227())
        __parser.AddParsedSubObject(Me.__BuildControlAddButton2())
        __parser.AddParsedSubObject(Me.__BuildControl__control229())
        __parser.AddParsedSubObject(Me.__BuildControlImportButton2())
        __parser.AddParsedSubObject(Me.__BuildControl__control231())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62768, 420, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63188, 30, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control233() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Documents")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63314, 9, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDocumentsButton2() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.DocumentsButton2 = __ctrl
        Me.DocumentsButton2.ApplyStyleSheetSkin(Me.Page)

        Me.DocumentsButton2.ID = "DocumentsButton2"
        Me.DocumentsButton2.CssClass = "stLink"
        Me.DocumentsButton2.CausesValidation = False
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control233())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63218, 122, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63340, 43, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control235() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Permalink")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63538, 9, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPermalinkButton2() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.PermalinkButton2 = __ctrl
        Me.PermalinkButton2.ApplyStyleSheetSkin(Me.Page)

        Me.PermalinkButton2.ID = "PermalinkButton2"
        Me.PermalinkButton2.CssClass = "stLink"
        Me.PermalinkButton2.CausesValidation = False
        Me.PermalinkButton2.OnClientClick = "openPasswordListPermalink(); return false;"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control235())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63383, 181, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63564, 43, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63669, 34, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Grid Layout Actions..."
        __ctrl.Font.Italic = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63956, 76, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Save Grid Layout"
        __ctrl.Value = "Save"
        __ctrl.ImageUrl = "/images/black-save-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64074, 101, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Reset to 10 Records"
        __ctrl.Value = "10"
        __ctrl.ImageUrl = "/images/black-1bar-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64217, 102, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Reset to 15 Records"
        __ctrl.Value = "15"
        __ctrl.ImageUrl = "/images/black-2bars-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64361, 103, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Reset to 20 Records"
        __ctrl.Value = "20"
        __ctrl.ImageUrl = "/images/black-3bars-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64506, 103, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Reset to All Records"
        __ctrl.Value = "0"
        __ctrl.ImageUrl = "/images/black-4bars-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64651, 103, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control238(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control239())
        __ctrl.Add(Me.__BuildControl__control240())
        __ctrl.Add(Me.__BuildControl__control241())
        __ctrl.Add(Me.__BuildControl__control242())
        __ctrl.Add(Me.__BuildControl__control243())
        __ctrl.Add(Me.__BuildControl__control244())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox2() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GridActionsComboBox2 = __ctrl
        Me.GridActionsComboBox2.ApplyStyleSheetSkin(Me.Page)

        Me.GridActionsComboBox2.ID = "GridActionsComboBox2"
        Me.GridActionsComboBox2.Skin = "Metro"
        Me.GridActionsComboBox2.Width = New Global.System.Web.UI.WebControls.Unit(160.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.GridActionsComboBox2.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        Me.GridActionsComboBox2.AutoPostBack = True
        __BuildControl__control238(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63703, 1153, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64856, 30, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridActions2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GridActions2 = __ctrl

        Me.GridActions2.ID = "GridActions2"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control237())
        __parser.AddParsedSubObject(Me.__BuildControlGridActionsComboBox2())
        __parser.AddParsedSubObject(Me.__BuildControl__control245())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63607, 1285, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64892, 66, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("                                " & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65025, 66, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "List Administrator Actions..."
        __ctrl.Font.Italic = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65362, 83, False})
        Return __ctrl
    End Function

End Class
End Namespace
