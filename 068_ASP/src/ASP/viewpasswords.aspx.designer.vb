Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''Timer1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Timer1 As Global.System.Web.UI.Timer

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/viewpasswords.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/passwords/shared/viewpasswords.aspx"
            dependencies(1) = "~/passwords/shared/viewpasswords.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlMeta
        Dim __ctrl As New HtmlMeta()
        CType(__ctrl, IAttributeAccessor).SetAttribute("http-equiv", "X-UA-Compatible")
        __ctrl.Content = "IE=EmulateIE8"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim __ctrl As New HtmlLink()
        __ctrl.Href = "~/App_Themes/stylesheet.css"
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlLink
        Dim __ctrl As New HtmlLink()
        __ctrl.Href = "~/App_Themes/Menu.Action.css"
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlTitle
        Dim __ctrl As New HtmlTitle()
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim __ctrl As New RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return __ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 7773, 2083, True)
        If Request.QueryString("QuickNav") <> "true" Then
            __w.Write(" //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx" & vbCrLf & "                    var comboBox = $find(""")
            __w.Write(RadComboBox1.ClientID)
            __w.Write(""");" & vbCrLf & "                    var input = comboBox.get_inputDomElement();" & vbCrLf & "                    input.focus();" & vbCrLf & "                    ")
        End If
        __w.Write(vbCrLf & "                    }, 100);" & vbCrLf & "            }" & vbCrLf & vbCrLf & "            ")
        If Request.QueryString("RefreshTree") = "True" Then
            __w.Write(vbCrLf & "                //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to /navigation/passwords.aspx" & vbCrLf & "                window.parent.RefreshPasswordsTree('")
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
            __w.Write("');" & vbCrLf & "            ")
        End If
        Me.WriteUTF8ResourceString(__w, 9856, 10042, False)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        __w.Write("'" & vbCrLf & "        }" & vbCrLf & vbCrLf & "       " & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function refreshPasswordsGrid(popupMessage) {" & vbCrLf & "        $find(""")
        __w.Write(RadAjaxManager1.ClientID)
        Me.WriteUTF8ResourceString(__w, 19898, 282, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        Me.WriteUTF8ResourceString(__w, 20180, 563, False)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        Me.WriteUTF8ResourceString(__w, 20743, 959, False)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        Me.WriteUTF8ResourceString(__w, 21702, 4401, False)
        If Session("AutoHidePasswords").ToString() <> "" Then
            __w.Write(vbCrLf & "                timeOutValue = parseInt(")
            __w.Write(Session("AutoHidePasswords"))
            __w.Write(") * 1000;" & vbCrLf & "            ")
        End If
        If Session("AutoHidePasswordsComplexity").ToString() <> "" Then
            Me.WriteUTF8ResourceString(__w, 26103, 343, True)
            __w.Write(Session("AutoHidePasswordsComplexity"))
            Me.WriteUTF8ResourceString(__w, 26446, 946, True)
        End If
        If Session("AutoHidePasswordsLength").ToString() <> "" Then
            Me.WriteUTF8ResourceString(__w, 27392, 337, True)
            __w.Write(Session("AutoHidePasswordsLength"))
            Me.WriteUTF8ResourceString(__w, 27729, 677, True)
        End If
        Me.WriteUTF8ResourceString(__w, 28406, 1938, True)
        __w.Write(PasswordListsListBox.ClientID)
        Me.WriteUTF8ResourceString(__w, 30344, 1065, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        Me.WriteUTF8ResourceString(__w, 31409, 1163, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        __w.Write("';" & vbCrLf & "         top.openMyRadWindow(strURL, 715, 500);" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim __ctrl As New HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim metaControl As HtmlMeta
        Dim styleLink, menuLink As HtmlLink
        Dim titleControl As HtmlTitle
        Dim codeBlock As RadCodeBlock
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- Setting Compatibility Mode for IE 9 to ensure the Search Button position doesn't move if Compatibility View is selected -->" & vbCrLf & "    <!-- "))
        metaControl = Me.__BuildControl__control2()
        __parser.AddParsedSubObject(metaControl)
        __parser.AddParsedSubObject(New LiteralControl(" -->" & vbCrLf & vbCrLf & "    "))
        styleLink = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(styleLink)
        menuLink = Me.__BuildControl__control4()
        __parser.AddParsedSubObject(menuLink)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32572, 256, True))
        titleControl = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(titleControl)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<style type=""text/css"">" & vbCrLf & "    " & vbCrLf & "   #searchSubmit1{  " & vbCrLf & "       margin-top: 2px;" & vbCrLf & "       position: absolute;" & vbCrLf & vbTab & "   margin-left: -21px !important;" & vbCrLf & vbTab & "   " & vbCrLf & "   } " & vbCrLf & vbCrLf & "</style>" & vbCrLf))
        codeBlock = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(codeBlock)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTimer1() As Global.System.Web.UI.Timer
        Dim __ctrl As New Global.System.Web.UI.Timer()
        Me.Timer1 = __ctrl
        __ctrl.ID = "Timer1"
        __ctrl.Interval = 10000
        __ctrl.Enabled = False
        AddHandler __ctrl.Tick, AddressOf Me.Timer1_Tick
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim __ctrl As New RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadToolTipManager1() As RadToolTipManager
        Dim __ctrl As New RadToolTipManager()
        Me.RadToolTipManager1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadToolTipManager1"
        __ctrl.Skin = "Windows7"
        __ctrl.AutoTooltipify = True
        __ctrl.OffsetY = 15
        __ctrl.AutoCloseDelay = 20000
        __ctrl.Position = ToolTipPosition.BottomRight
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadFilter1() As RadFilter
        Dim __ctrl As New RadFilter()
        Me.RadFilter1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadFilter1"
        __ctrl.FilterContainerID = "RadGrid1"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As AjaxClientEvents)
        __ctrl.OnRequestStart = "onRequestStart"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RecentActivityPanel"
        __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control10()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control11()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "RadAjaxManager1"
        Me.__BuildControl__control9(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "ClearFilterButton"
        __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control14()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control15()
        __ctrl.Add(secondControl)
        Dim thirdControl As AjaxUpdatedControl = Me.__BuildControl__control16()
        __ctrl.Add(thirdControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "RadGrid1"
        Me.__BuildControl__control13(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "PasswordColumnsListBox"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control19()
        __ctrl.Add(firstControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "PasswordColumnsListBox"
        Me.__BuildControl__control18(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control22()
        __ctrl.Add(firstControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "RadGrid2"
        Me.__BuildControl__control21(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control25()
        __ctrl.Add(firstControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "RecentActivityPanel"
        Me.__BuildControl__control24(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "ClearFilterButton"
        __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control27(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control28()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control29()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "ClearFilterButton"
        Me.__BuildControl__control27(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control31(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control32()
        __ctrl.Add(firstControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "PasswordsPanel"
        Me.__BuildControl__control31(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadComboBox1"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "EraseButton"
        __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "GeneratePasswordButton"
        __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control34(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control35()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control36()
        __ctrl.Add(secondControl)
        Dim thirdControl As AjaxUpdatedControl = Me.__BuildControl__control37()
        __ctrl.Add(thirdControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "GeneratePasswordButton"
        Me.__BuildControl__control34(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control39(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control40()
        __ctrl.Add(firstControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "Timer1"
        Me.__BuildControl__control39(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control42(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control43()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control44()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "AddAuditLink"
        Me.__BuildControl__control42(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RecentActivityPanel"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control46(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control47()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control48()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "MaskedPasswordButton"
        Me.__BuildControl__control46(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "TheValue"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control50(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control51()
        __ctrl.Add(firstControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "GetValueButton"
        Me.__BuildControl__control50(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid2"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "PasswordViewedLink"
        Return __ctrl
    End Function
End Class
End Namespace
