Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 1348, 63, True})
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & vbCrLf & "    var PasswordListID = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 1411, 43, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 1454, 875, True})
        Me.WriteUTF8ResourceString(__w, 0, 875, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 2329, 55, False})
        If Request.QueryString("QuickNav") <> "true" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 2384, 150, True})
            __w.Write(" //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx" & vbCrLf & "                    var comboBox = $find(""")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 2534, 27, False})
            __w.Write(RadComboBox1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 2561, 126, True})
            __w.Write(""");" & vbCrLf & "                    var input = comboBox.get_inputDomElement();" & vbCrLf & "                    input.focus();" & vbCrLf & "                    ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 2687, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 2699, 61, True})
        __w.Write(vbCrLf & "                    }, 100);" & vbCrLf & "            }" & vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 2760, 57, False})
        If Request.QueryString("RefreshTree") = "True" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 2817, 171, True})
            __w.Write(vbCrLf & "                //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to /navigation/passwords.aspx" & vbCrLf & "                window.parent.RefreshPasswordsTree('")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 2988, 43, False})
            __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 3031, 17, True})
            __w.Write("');" & vbCrLf & "            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 3048, 129, False})
        End If
        If Session("PassiveNode") = False AndAlso Session("ShowTour") = True Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 3177, 133, True})
            __w.Write(vbCrLf & "            //Opening the tour popup window" & vbCrLf & "            top.openMyRadWindow('/help/tips/viewtour.aspx', 615, 390);" & vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 3310, 36, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 3346, 10119, True})
        Me.WriteUTF8ResourceString(__w, 875, 10124, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 13465, 43, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 13508, 100, True})
        __w.Write("'" & vbCrLf & "        }" & vbCrLf & vbCrLf & "       " & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function refreshPasswordsGrid(popupMessage) {" & vbCrLf & "        $find(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 13608, 31, False})
        __w.Write(RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 13639, 282, True})
        Me.WriteUTF8ResourceString(__w, 10999, 282, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 13921, 43, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 13964, 562, True})
        Me.WriteUTF8ResourceString(__w, 11281, 563, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 14526, 43, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 14569, 957, True})
        Me.WriteUTF8ResourceString(__w, 11844, 959, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 15526, 43, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 15569, 4395, True})
        Me.WriteUTF8ResourceString(__w, 12803, 4401, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 19964, 59, False})
        If Session("AutoHidePasswords").ToString() <> "" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 20023, 42, True})
            __w.Write(vbCrLf & "                timeOutValue = parseInt(")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 20065, 34, False})
            __w.Write(Session("AutoHidePasswords"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 20099, 23, True})
            __w.Write(") * 1000;" & vbCrLf & "            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 20122, 107, False})
        End If
        If Session("AutoHidePasswordsComplexity").ToString() <> "" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 20229, 343, True})
            Me.WriteUTF8ResourceString(__w, 17204, 343, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 20572, 43, False})
            __w.Write(Session("AutoHidePasswordsComplexity"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 20615, 946, True})
            Me.WriteUTF8ResourceString(__w, 17547, 946, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 21561, 101, False})
        End If
        If Session("AutoHidePasswordsLength").ToString() <> "" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 21662, 337, True})
            Me.WriteUTF8ResourceString(__w, 18493, 337, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 21999, 39, False})
            __w.Write(Session("AutoHidePasswordsLength"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 22038, 677, True})
            Me.WriteUTF8ResourceString(__w, 18830, 677, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 22715, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 22727, 1936, True})
        Me.WriteUTF8ResourceString(__w, 19507, 1936, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 24663, 35, False})
        __w.Write(PasswordListsListBox.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 24698, 1065, True})
        Me.WriteUTF8ResourceString(__w, 21443, 1065, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 25763, 43, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 25806, 1163, True})
        Me.WriteUTF8ResourceString(__w, 22508, 1163, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 26969, 43, False})
        __w.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("PasswordListID")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate6/passwords/shared/viewpasswords.aspx", 27012, 177, True})
        __w.Write("';" & vbCrLf & "         top.openMyRadWindow(strURL, 715, 500);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function returnAdminPasswordsPage() {" & vbCrLf & "        document.location.href = '/admin/passwords';" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim __ctrl As HtmlHead = New HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim __ctrl1 As HtmlLink = Me.__BuildControl__control3()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As HtmlLink = Me.__BuildControl__control4()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As HtmlLink = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As LiteralControl = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As HtmlTitle = Me.__BuildControl__control7()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As LiteralControl = Me.__BuildControl__control9()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As RadCodeBlock = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 271, 26950, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "<body id=""body"">" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27221, 24, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("    " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27290, 10, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim __ctrl As RadScriptManager = New RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27300, 91, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27391, 6, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadFilter1() As RadFilter
        Dim __ctrl As RadFilter = New RadFilter()
        Me.RadFilter1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadFilter1"
        __ctrl.FilterContainerID = "RadGrid1"
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27397, 97, False})
        Return __ctrl
    End Function

End Class
End Namespace
