Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 29551
        traceData(3) = 6
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 29663
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "            <div style=""padding-left: 3px; padding-top: 3px;"">" & vbCrLf & "                ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 29797
        traceData(3) = 241
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadComboBox1() As Telerik.Web.UI.RadComboBox
        Dim result As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        RadComboBox1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadComboBox1"
        Dim target As Telerik.Web.UI.RadComboBox = ctrl
        Dim width As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(360.0R, System.Web.UI.WebControls.UnitType.Pixel)
        target.Width = width
        ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.Skin = "Metro"
        ctrl.AutoPostBack = True
        ctrl.ShowDropDownOnTextboxClick = False
        ctrl.OpenDropDownOnLoad = False
        ctrl.ShowToggleImage = False
        ctrl.ShowWhileLoading = False
        ctrl.TabIndex = CShort(0)
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 30038
        traceData(3) = 265
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 30303
        traceData(3) = 18
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton() As System.Web.UI.WebControls.ImageButton
        Dim result As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        SearchButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchButton"
        ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Dim target As System.Web.UI.WebControls.ImageButton = ctrl
        Dim borderWidth As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        target.BorderWidth = borderWidth
        ctrl.ImageUrl = "~/images/search.gif"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; top: 23px; left: 362px;")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 30321
        traceData(3) = 171
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" " & vbCrLf & "                ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 30492
        traceData(3) = 19
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePasswordButton() As System.Web.UI.WebControls.ImageButton
        Dim result As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GeneratePasswordButton"
        ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Dim target As System.Web.UI.WebControls.ImageButton = ctrl
        Dim borderWidth As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        target.BorderWidth = borderWidth
        ctrl.ImageUrl = "~/images/generatepassword_embedded.png"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 3px; position: absolute; margin-left: -40px !important;")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 30511
        traceData(3) = 223
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" " & vbCrLf & "                ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 30734
        traceData(3) = 19
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEraseButton() As System.Web.UI.WebControls.ImageButton
        Dim result As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        EraseButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EraseButton"
        ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Dim target As System.Web.UI.WebControls.ImageButton = ctrl
        Dim borderWidth As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        target.BorderWidth = borderWidth
        ctrl.ImageUrl = "~/images/black-scissors-16.png"
        ctrl.ToolTip = "Click to clear the search textbox"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 4px; position: absolute; margin-left: -60px !important;")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 30753
        traceData(3) = 248
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" " & vbCrLf & "            </div>  " & vbCrLf & "            <div style=""position: absolute; left: 385px; padding-left: 5px; top: 20px !important;"">" & vbCrLf & "                ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 31001
        traceData(3) = 142
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlScreenOptionsButton() As System.Web.UI.WebControls.ImageButton
        Dim result As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        ScreenOptionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ScreenOptionsButton"
        ctrl.ImageUrl = "~/images/screenoptions.png"
        ctrl.OnClientClick = "showHideScreenOptions(); return false;"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onmouseover", "screenOptionsMouseOver(); return true;")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onmouseout", "screenOptionsMouseOut(); return true;")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 31143
        traceData(3) = 255
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 31398
        traceData(3) = 18
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFolderOptionsButton() As System.Web.UI.WebControls.ImageButton
        Dim result As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        FolderOptionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FolderOptionsButton"
        ctrl.ImageUrl = "~/images/folderoptions.png"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 3px;")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 31416
        traceData(3) = 123
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "            </div>" & vbCrLf & vbCrLf & "            <div id=""ScreenOptions"" style=""padding-top:8px;padding-bottom:5px;display:none;"">     " & vbCrLf & "                <span class=""corner_tr""></span>" & vbCrLf & "                <span class=""corner_tl""></span>" & vbCrLf & "                <span class=""corner_br""></span>" & vbCrLf & "                <span class=""corner_bl""></span>" & vbCrLf & "                <span class=""knob""></span>" & vbCrLf & "                    <div class=""bd"">" & vbCrLf & "                        <div class=""colmask blogstyle"" style=""padding: 5px; padding-left: 15px;"">" & vbCrLf & vbCrLf & "                        <div style=""padding-bottom: 10px;"">" & vbCrLf & "                            Please review each of the tabs below, and customize the Passwords Home Page as required." & vbCrLf & vbCrLf & "                            ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 31539
        traceData(3) = 712
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                <br />" & vbCrLf & "                                ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 32315
        traceData(3) = 74
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage11() As System.Web.UI.WebControls.Image
        Dim result As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Image11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image11"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 32389
        traceData(3) = 100
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                &nbsp;Please note your Security Administrators of Passwordstate have set various preferences for you, which cannot be changed." & vbCrLf & "                                <br />" & vbCrLf & "                            ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 32489
        traceData(3) = 230
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserAccountPolicyLabel() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim result As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        UserAccountPolicyLabel = ctrl
        ctrl.ID = "UserAccountPolicyLabel"
        ctrl.Visible = False
        Dim leadingLiteral As System.Web.UI.LiteralControl = __BuildControl__control94()
        Dim infoImage As System.Web.UI.WebControls.Image
        Dim trailingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        infoImage = __BuildControlImage11()
        parser.AddParsedSubObject(infoImage)
        trailingLiteral = __BuildControl__control95()
        parser.AddParsedSubObject(trailingLiteral)
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 32251
        traceData(3) = 474
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        </div>" & vbCrLf & vbCrLf & "                        ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 32725
        traceData(3) = 60
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Search Results"
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 33010
        traceData(3) = 55
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Favorite Passwords"
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 33099
        traceData(3) = 59
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Number Of Records"
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 33192
        traceData(3) = 58
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Grid Paging Style"
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 33284
        traceData(3) = 58
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Statistics"
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 33376
        traceData(3) = 51
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control97(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim searchResultsTab As Telerik.Web.UI.RadTab = __BuildControl__control98()
        __ctrl.Add(searchResultsTab)
        Dim favoritesTab As Telerik.Web.UI.RadTab = __BuildControl__control99()
        __ctrl.Add(favoritesTab)
        Dim recordsTab As Telerik.Web.UI.RadTab = __BuildControl__control100()
        __ctrl.Add(recordsTab)
        Dim pagingTab As Telerik.Web.UI.RadTab = __BuildControl__control101()
        __ctrl.Add(pagingTab)
        Dim statisticsTab As Telerik.Web.UI.RadTab = __BuildControl__control102()
        __ctrl.Add(statisticsTab)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim result As Telerik.Web.UI.RadTabStrip
        Dim ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        Dim target As Telerik.Web.UI.RadTabStrip = ctrl
        Dim width As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(680.0R, System.Web.UI.WebControls.UnitType.Pixel)
        target.Width = width
        __BuildControl__control97(ctrl.Tabs)
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 32785
        traceData(3) = 727
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 33512
        traceData(3) = 52
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                <!-- Beginning of Search Results Tab -->" & vbCrLf & vbCrLf & "                                    ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 33748
        traceData(3) = 116
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                        <div style=""padding: 10px;"">" & vbCrLf & "                                            Please specify which columns you would like displayed on this screen for 'Search Results'." & vbCrLf & "                                            <br /><br />" & vbCrLf & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                                    ")
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 33918
        traceData(3) = 549
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As Telerik.Web.UI.RadListBoxItem
        Dim result As Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Title"
        ctrl.Value = "Title"
        ctrl.Enabled = False
        ctrl.Checked = True
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 34750
        traceData(3) = 84
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As Telerik.Web.UI.RadListBoxItem
        Dim result As Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Tree Path"
        ctrl.Value = "TreePath"
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 34896
        traceData(3) = 60
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As Telerik.Web.UI.RadListBoxItem
        Dim result As Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "User Name"
        ctrl.Value = "UserName"
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 35018
        traceData(3) = 60
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As Telerik.Web.UI.RadListBoxItem
        Dim result As Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Description"
        ctrl.Value = "Description"
        ctrl.Checked = True
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 35140
        traceData(3) = 80
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As Telerik.Web.UI.RadListBoxItem
        Dim result As Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Account Type"
        ctrl.Value = "AccountType"
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 35282
        traceData(3) = 66
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As Telerik.Web.UI.RadListBoxItem
        Dim result As Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "URL"
        ctrl.Value = "URL"
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 35410
        traceData(3) = 49
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As Telerik.Web.UI.RadListBoxItem
        Dim result As Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password"
        ctrl.Value = "Password"
        ctrl.Checked = True
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 35521
        traceData(3) = 74
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As Telerik.Web.UI.RadListBoxItem
        Dim result As Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Strength"
        ctrl.Value = "PasswordStrength"
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 35657
        traceData(3) = 76
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Telerik.Web.UI.RadListBoxItem
        Dim result As Telerik.Web.UI.RadListBoxItem
        Dim ctrl As Telerik.Web.UI.RadListBoxItem = New Telerik.Web.UI.RadListBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Expiry Date"
        ctrl.Value = "ExpiryDate"
        Dim page As passwords_shared_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 35795
        traceData(3) = 64
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

End Class
End Namespace
