Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock4() As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock = New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock4 = __ctrl
        __ctrl.ID = "RadCodeBlock4"
        Dim __returnButton As Global.Telerik.Web.UI.RadButton = Me.__BuildControlReturnButton()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__returnButton)
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock4))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39364, 1464, False})
        Return __ctrl
    End Function

    Private Sub __RenderRadCodeBlock4(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 39420, 28, True})
        __w.Write(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 39448, 61, False})
        If Session("NavigatedFromAdministration") = "True" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 39509, 880, True})
            Me.WriteUTF8ResourceString(__w, 23671, 880, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(0).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 40619, 146, True})
            __w.Write(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 40765, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        " & vbCrLf & "                        <div id=""ScreenOptions"" style=""padding-top:8px;padding-bottom:5px;display:none;"">     " & vbCrLf & "                            <span class=""corner_tr""></span>" & vbCrLf & "                            <span class=""corner_tl""></span>" & vbCrLf & "                            <span class=""corner_br""></span>" & vbCrLf & "                            <span class=""corner_bl""></span>" & vbCrLf & "                            <span class=""knob""></span>" & vbCrLf & "                                <div class=""bd"">" & vbCrLf & "                                    <div class=""colmask blogstyle"" style=""padding: 5px; padding-left: 15px;"">" & vbCrLf & vbCrLf & "                                    <div style=""padding-bottom: 10px;"">" & vbCrLf & "                                        Please review each of the tabs below, and customize the password screen as required." & vbCrLf & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40828, 876, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            <br />" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41768, 98, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage8() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image8 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image8"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41866, 99, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            &nbsp;Please note your Security Administrators of Passwordstate have set various preferences for you, which cannot be changed." & vbCrLf & "                                            <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41965, 266, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserAccountPolicyLabel() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.UserAccountPolicyLabel = __ctrl
        __ctrl.ID = "UserAccountPolicyLabel"
        __ctrl.Visible = False
        Dim __literal1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control132()
        Dim __image As Global.System.Web.UI.WebControls.Image
        Dim __literal2 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__literal1)
        __image = Me.__BuildControlImage8()
        __parser.AddParsedSubObject(__image)
        __literal2 = Me.__BuildControl__control133()
        __parser.AddParsedSubObject(__literal2)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41704, 533, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42237, 84, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Columns"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42570, 57, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Passwords Grid"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42673, 55, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Recent Activity Grid"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42774, 61, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Grid Paging Style"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42881, 58, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Chart Settings"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42985, 55, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control135(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim __tab1 As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control136()
        __ctrl.Add(__tab1)
        Dim __tab2 As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control137()
        __ctrl.Add(__tab2)
        Dim __tab3 As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control138()
        __ctrl.Add(__tab3)
        Dim __tab4 As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control139()
        __ctrl.Add(__tab4)
        Dim __tab5 As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control140()
        __ctrl.Add(__tab5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadTabStrip1"
        __ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        __ctrl.SelectedIndex = 0
        __ctrl.MultiPageID = "RadMultiPage1"
        __ctrl.Skin = "Metro"
        Dim __width As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(690.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = __width
        Me.__BuildControl__control135(__ctrl.Tabs)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42321, 828, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43149, 64, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            <!-- Beginning of Password Columns Tab -->" & vbCrLf & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43397, 142, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    <div style=""padding: 10px;"">" & vbCrLf & vbCrLf & "                                                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                            <tr>" & vbCrLf & "                                                                <td valign=""top"" style=""height: 20px;"">Visible Columns</td>" & vbCrLf & "                                                                <td valign=""top"" style=""width: 20px;height: 20px;""></td>" & vbCrLf & "                                                                <td valign=""top"" style=""height: 20px;"">Apply to the following Password Lists (")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43600, 649, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Select All")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44388, 10, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton1() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.LinkButton1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "selectAllItems(); return false;"
        Dim __literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control144()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__literal)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44249, 166, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(")</td>" & vbCrLf & "                                                            </tr>" & vbCrLf & "                                                            <tr>" & vbCrLf & "                                                                <td valign=""top"">" & vbCrLf & "                                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44415, 292, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Title"
        __ctrl.Value = "Title"
        __ctrl.Enabled = False
        __ctrl.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45024, 84, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "User Name"
        __ctrl.Value = "UserName"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45186, 60, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Description"
        __ctrl.Value = "Description"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45324, 65, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Account Type"
        __ctrl.Value = "AccountType"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45467, 66, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "URL"
        __ctrl.Value = "URL"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45611, 49, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password"
        __ctrl.Value = "Password"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45738, 59, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Strength"
        __ctrl.Value = "PasswordStrength"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45875, 76, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Expiry Date"
        __ctrl.Value = "ExpiryDate"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46029, 64, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 1"
        __ctrl.Value = "GenericField1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46171, 71, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 2"
        __ctrl.Value = "GenericField2"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46320, 71, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 3"
        __ctrl.Value = "GenericField3"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46469, 71, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 4"
        __ctrl.Value = "GenericField4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46618, 71, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 5"
        __ctrl.Value = "GenericField5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46767, 71, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 6"
        __ctrl.Value = "GenericField6"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46916, 71, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.RadListBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadListBoxItem = New Global.Telerik.Web.UI.RadListBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Generic Field 7"
        __ctrl.Value = "GenericField7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47065, 71, False})
        Return __ctrl
    End Function
End Class
End Namespace
