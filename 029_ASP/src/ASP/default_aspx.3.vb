' Builds the Administration drop-down of a Telerik RadMenu on the default page, and the opening
' entries of a Help drop-down. Most pieces come from private builders that each return one newly
' configured control. Static HTML is emitted as LiteralControl chunks, and each menu entry is a
' LinkButton whose label literal, built by a companion function, becomes the anchor's content.
' __BuildControl__control77 creates the top-level Administration item, passes its group settings
' to __BuildControl__control78 and passes its Items to __BuildControl__control79, which adds a
' child whose ItemTemplate defers to __BuildControl__control81. That template method runs only
' when the template is instantiated, and it appends separators and buttons to the container in the
' order they must render. Every Function builder reports its control to
' __PageInspector_SetTraceData in a five-slot array just before returning it.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' DebuggerNonUserCode lets a debugger that skips non-user code step over the builder. This one
    ''' returns the Reporting label: an inline img with the RadMenu_Navigation_Image class followed
    ''' by the word, padded with CR-LF and spaces that HTML rendering collapses.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-reporting-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Reporting" & vbCrLf & "                                                                        ")
        ' The array holds the new control, Nothing, two integers fixed per builder and a flag.
        ' Across these builders the flag is True for every literal and False for every LinkButton
        ' and RadMenuItem.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 84746
        traceData(3) = 244
        traceData(4) = True
        ' The report is made after every property is set, so the recorded control is the finished
        ' one.
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the Reporting link by configuring a fresh LinkButton, then attaching the label from
    ''' __BuildControl__control138 as its content, so the icon and text render inside the clickable
    ''' anchor.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As LinkButton
        Dim button As LinkButton = New LinkButton()
        ' Records this page as the template that contains the button, even though the button is
        ' later added to a menu-item template container rather than directly to the page.
        button.TemplateControl = Me
        ' Skin values from the page's StyleSheetTheme are applied before the assignments below, so
        ' the explicit CssClass, CausesValidation and OnClientClick override anything a skin sets.
        button.ApplyStyleSheetSkin(Me)
        ' The ID is separate from the key given to navMenuItemClicked; the client call receives
        ' only the quoted key on the OnClientClick line.
        button.ID = "ReportingButton"
        button.CssClass = "RadMenu_Link"
        ' No validators are triggered by this link, and an ordinary click does not reach a
        ' postback anyway because of the client script below.
        button.CausesValidation = False
        ' The OnClientClick script runs before the link's own postback script. Ending it with
        ' return false stops the browser there, so a plain click only calls
        ' navMenuItemClicked('Reporting') and the server-side Click event is not raised.
        button.OnClientClick = "navMenuItemClicked('Reporting');return false;"
        Dim literal As LiteralControl = __BuildControl__control138()
        ' Adding through IParserAccessor nests the label the way parsed markup would, so it ends
        ' up as the anchor's inner content rather than as a sibling of the link.
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 84583
        traceData(3) = 424
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Separator between the Reporting and Security Administrators links. It closes the div around
    ''' the previous link and opens the next one, whose inline handlers paint #e8e8e8 on mouseover
    ''' and restore #ffffff on mouseout, with a 5-pixel bottom margin between rows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        ' The separator literals set TemplateControl to this page; the label literals attached to
        ' links do not.
        literal.TemplateControl = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 85007
        traceData(3) = 350
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Label for the Security Administrators link. The string is consumed as anchor content by
    ''' __BuildControl__control140, so changes to the icon path or wording show up inside the
    ''' clickable area.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-security-admins-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Security Administrators" & vbCrLf & "                                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 85539
        traceData(3) = 264
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Security Administrators link, configured like the Reporting link except for its ID and the
    ''' client key 'Security Administrators', which is passed with its space intact as a JavaScript
    ''' string literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As LinkButton
        Dim button As LinkButton = New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SecurityAdminsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        ' The key sits in single quotes inside a double-quoted VB string, so a key containing an
        ' apostrophe would end the JavaScript literal early.
        button.OnClientClick = "navMenuItemClicked('Security Administrators');return false;"
        Dim literal As LiteralControl = __BuildControl__control141()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 85357
        traceData(3) = 463
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Same separator markup as the one after Reporting, here placed between the Security
    ''' Administrators and Security Groups links. Each separator is a distinct LiteralControl
    ''' instance because a control can have only one parent.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 85820
        traceData(3) = 350
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Label for the Security Groups link, consumed by __BuildControl__control143.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-security-groups-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Security Groups" & vbCrLf & "                                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 86344
        traceData(3) = 256
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Security Groups link, with ID SecurityGroupsButton, client key 'Security Groups' and its
    ''' label from __BuildControl__control144.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As LinkButton
        Dim button As LinkButton = New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SecurityGroupsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Security Groups');return false;"
        Dim literal As LiteralControl = __BuildControl__control144()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 86170
        traceData(3) = 447
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Separator closing the Security Groups row and opening the System Settings row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 86617
        traceData(3) = 350
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Label for System Settings, used by __BuildControl__control146.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-system-settings-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>System Settings" & vbCrLf & "                                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 87141
        traceData(3) = 256
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' System Settings link, built the same way; return false in its client script suppresses the
    ''' postback just as for the other links.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As LinkButton
        Dim button As LinkButton = New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SystemSettingsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('System Settings');return false;"
        Dim literal As LiteralControl = __BuildControl__control147()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 86967
        traceData(3) = 447
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Separator closing the System Settings row and opening the User Accounts row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 87414
        traceData(3) = 350
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Label for User Accounts; the same icon file is reused by the User Manual label in the Help
    ''' panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-user-accounts-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>User Accounts" & vbCrLf & "                                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 87934
        traceData(3) = 252
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' User Accounts link with client key 'User Accounts' and its label from
    ''' __BuildControl__control150.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As LinkButton
        Dim button As LinkButton = New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "UserAccountsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('User Accounts');return false;"
        Dim literal As LiteralControl = __BuildControl__control150()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 87764
        traceData(3) = 439
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Separator between User Accounts and User Account Policies, the last separator here that
    ''' opens a new row div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 88203
        traceData(3) = 350
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Label for User Account Policies, consumed by __BuildControl__control152.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                            <img src=""/images/black-user-account-policies-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>User Account Policies" & vbCrLf & "                                                                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 88737
        traceData(3) = 268
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' User Account Policies link. The ID reads UserAccountsPolicyButton while the client key is
    ''' 'User Account Policies', so a text search for one will not find the other.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As LinkButton
        Dim button As LinkButton = New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "UserAccountsPolicyButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('User Account Policies');return false;"
        Dim literal As LiteralControl = __BuildControl__control153()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 88553
        traceData(3) = 469
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Final literal of the Administration template. It closes the div of the last link, then the
    ''' enclosing table cell, row and table, adds two line breaks, and adds a knob_down.png image
    ''' classed rmItem rmLast, indented 30px and pulled up by a -20px bottom margin.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                </td>" & vbCrLf & "                                                            </tr>" & vbCrLf & "                                                        </table>" & vbCrLf & "                                                        <br /><br />" & vbCrLf & "                                                        <img alt="""" src=""/images/knob_down.png"" class=""rmItem rmLast"" style=""margin-left: 30px; margin-bottom: -20px;"" />" & vbCrLf & "                                                    ")
        literal.TemplateControl = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 89022
        traceData(3) = 575
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Template build method for the Administration panel, called with the container each time the
    ''' RadMenu instantiates the item's template. It appends 49 children: literals 1 to 25
    ''' alternating with buttons 1 to 24, starting and ending with a literal. Builder numbers rise
    ''' by three per pair, matching the shown button builders that each call their label builder,
    ''' the next number up (control137 calls control138).
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control81(ByVal container As Control)
        Dim literal1 As LiteralControl = __BuildControl__control82()
        ' Children are appended in call order, and that order is the render order, so a link and
        ' the separator before it must move together or the row divs will wrap the wrong link.
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal1)
        Dim button1 As LinkButton = __BuildControl__control83()
        parser.AddParsedSubObject(button1)
        Dim literal2 As LiteralControl = __BuildControl__control85()
        parser.AddParsedSubObject(literal2)
        Dim button2 As LinkButton = __BuildControl__control86()
        parser.AddParsedSubObject(button2)
        Dim literal3 As LiteralControl = __BuildControl__control88()
        parser.AddParsedSubObject(literal3)
        Dim button3 As LinkButton = __BuildControl__control89()
        parser.AddParsedSubObject(button3)
        Dim literal4 As LiteralControl = __BuildControl__control91()
        parser.AddParsedSubObject(literal4)
        Dim button4 As LinkButton = __BuildControl__control92()
        parser.AddParsedSubObject(button4)
        Dim literal5 As LiteralControl = __BuildControl__control94()
        parser.AddParsedSubObject(literal5)
        Dim button5 As LinkButton = __BuildControl__control95()
        parser.AddParsedSubObject(button5)
        Dim literal6 As LiteralControl = __BuildControl__control97()
        parser.AddParsedSubObject(literal6)
        Dim button6 As LinkButton = __BuildControl__control98()
        parser.AddParsedSubObject(button6)
        Dim literal7 As LiteralControl = __BuildControl__control100()
        parser.AddParsedSubObject(literal7)
        Dim button7 As LinkButton = __BuildControl__control101()
        parser.AddParsedSubObject(button7)
        Dim literal8 As LiteralControl = __BuildControl__control103()
        parser.AddParsedSubObject(literal8)
        Dim button8 As LinkButton = __BuildControl__control104()
        parser.AddParsedSubObject(button8)
        Dim literal9 As LiteralControl = __BuildControl__control106()
        parser.AddParsedSubObject(literal9)
        Dim button9 As LinkButton = __BuildControl__control107()
        parser.AddParsedSubObject(button9)
        Dim literal10 As LiteralControl = __BuildControl__control109()
        parser.AddParsedSubObject(literal10)
        Dim button10 As LinkButton = __BuildControl__control110()
        parser.AddParsedSubObject(button10)
        Dim literal11 As LiteralControl = __BuildControl__control112()
        parser.AddParsedSubObject(literal11)
        Dim button11 As LinkButton = __BuildControl__control113()
        parser.AddParsedSubObject(button11)
        Dim literal12 As LiteralControl = __BuildControl__control115()
        parser.AddParsedSubObject(literal12)
        Dim button12 As LinkButton = __BuildControl__control116()
        parser.AddParsedSubObject(button12)
        Dim literal13 As LiteralControl = __BuildControl__control118()
        parser.AddParsedSubObject(literal13)
        Dim button13 As LinkButton = __BuildControl__control119()
        parser.AddParsedSubObject(button13)
        Dim literal14 As LiteralControl = __BuildControl__control121()
        parser.AddParsedSubObject(literal14)
        Dim button14 As LinkButton = __BuildControl__control122()
        parser.AddParsedSubObject(button14)
        Dim literal15 As LiteralControl = __BuildControl__control124()
        parser.AddParsedSubObject(literal15)
        Dim button15 As LinkButton = __BuildControl__control125()
        parser.AddParsedSubObject(button15)
        Dim literal16 As LiteralControl = __BuildControl__control127()
        parser.AddParsedSubObject(literal16)
        Dim button16 As LinkButton = __BuildControl__control128()
        parser.AddParsedSubObject(button16)
        Dim literal17 As LiteralControl = __BuildControl__control130()
        parser.AddParsedSubObject(literal17)
        Dim button17 As LinkButton = __BuildControl__control131()
        parser.AddParsedSubObject(button17)
        Dim literal18 As LiteralControl = __BuildControl__control133()
        parser.AddParsedSubObject(literal18)
        Dim button18 As LinkButton = __BuildControl__control134()
        parser.AddParsedSubObject(button18)
        Dim literal19 As LiteralControl = __BuildControl__control136()
        parser.AddParsedSubObject(literal19)
        ' From button19 on, the links are the Reporting, Security Administrators, Security Groups,
        ' System Settings, User Accounts and User Account Policies buttons built above, each
        ' preceded by its separator literal.
        Dim button19 As LinkButton = __BuildControl__control137()
        parser.AddParsedSubObject(button19)
        Dim literal20 As LiteralControl = __BuildControl__control139()
        parser.AddParsedSubObject(literal20)
        Dim button20 As LinkButton = __BuildControl__control140()
        parser.AddParsedSubObject(button20)
        Dim literal21 As LiteralControl = __BuildControl__control142()
        parser.AddParsedSubObject(literal21)
        Dim button21 As LinkButton = __BuildControl__control143()
        parser.AddParsedSubObject(button21)
        Dim literal22 As LiteralControl = __BuildControl__control145()
        parser.AddParsedSubObject(literal22)
        Dim button22 As LinkButton = __BuildControl__control146()
        parser.AddParsedSubObject(button22)
        Dim literal23 As LiteralControl = __BuildControl__control148()
        parser.AddParsedSubObject(literal23)
        Dim button23 As LinkButton = __BuildControl__control149()
        parser.AddParsedSubObject(button23)
        Dim literal24 As LiteralControl = __BuildControl__control151()
        parser.AddParsedSubObject(literal24)
        Dim button24 As LinkButton = __BuildControl__control152()
        parser.AddParsedSubObject(button24)
        ' literal25 is the closing chunk from __BuildControl__control154 and has to stay last;
        ' otherwise the table would close before the remaining links render.
        Dim literal25 As LiteralControl = __BuildControl__control154()
        parser.AddParsedSubObject(literal25)
    End Sub

    ''' <summary>
    ''' Creates the child item that carries the Administration panel. Its content comes from
    ''' ItemTemplate, and its Value "AdministrationTemplate" distinguishes it from the parent item's
    ''' Value "Administration".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        ' The skin is applied before ItemTemplate and Value are assigned, so those explicit
        ' settings take precedence over it.
        item.ApplyStyleSheetSkin(Me)
        ' CompiledTemplateBuilder wraps __BuildControl__control81 in a BuildTemplateMethod
        ' delegate, so none of the links exist yet here; they are created fresh in each container
        ' the template is instantiated into.
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control81))
        item.Value = "AdministrationTemplate"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 68733
        traceData(3) = 20951
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Adds the one templated child from __BuildControl__control80 to the given collection.
    ''' __BuildControl__control77 passes its own Items, making that child the Administration item's
    ''' sub-item.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control79(ByVal items As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control80()
        items.Add(item)
    End Sub

    ''' <summary>
    ''' Builds the top-level Administration item in this order: images and client onclick first,
    ''' then group settings via __BuildControl__control78, then the templated child via
    ''' __BuildControl__control79, and finally the trace report.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Administration"
        ' The negative OffsetY moves the drop-down group 8 pixels up from its default position.
        item.GroupSettings.OffsetY = -8
        ' Selected, clicked and hovered states all use the red icon, while ImageUrl supplies the
        ' black one for the resting state.
        item.SelectedImageUrl = "/images/nav-administration-red.png"
        item.ClickedImageUrl = "/images/nav-administration-red.png"
        item.HoveredImageUrl = "/images/nav-administration-red.png"
        item.ImageUrl = "/images/nav-administration-black.png"
        ' RadMenuItem takes custom attributes through IAttributeAccessor. This onclick calls
        ' navMenuClicked, not the navMenuItemClicked used by the links inside the panel.
        CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuClicked('Administration');")
        ' OffsetY is already set when GroupSettings is passed to __BuildControl__control78.
        __BuildControl__control78(item.GroupSettings)
        __BuildControl__control79(item.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 68223
        traceData(3) = 21579
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Sets the group settings passed in to expand upward, so the group they configure opens above
    ''' its parent item; nothing else on the object is touched.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control156(ByVal groupSettings As RadMenuItemGroupSettings)
        groupSettings.ExpandDirection = ExpandDirection.Up
    End Sub

    ''' <summary>
    ''' Heading for the Help panel: a 24px title, a close link floated right and pulled up 42px, a
    ''' divider with a 1px bottom border, and the opening div of the first row. The close link uses
    ''' href="#" and ends its onclick with return false, so the browser calls collapseMenu('Help')
    ''' without following the anchor.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                            <div class=""title"" style=""font-size: 24px;"">Help</div>" & vbCrLf & "                                                            <div style=""float: right; margin-top: -42px; margin-right: -45px;""><a href=""#"" onclick=""collapseMenu('Help'); return false;"" title=""Close menu""><img src=""/images/black-close-16.png"" alt="""" class=""RadMenu_Navigation_Image"" height=""10"" width=""10"" /></a></div>" & vbCrLf & "                                                            <div style=""border-bottom: 1px solid #E9EAF1; margin-bottom: 10px;""></div>" & vbCrLf & "                                                            <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 90417
        traceData(3) = 829
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Label for the User Manual link; it reuses the user-accounts icon from the Administration
    ''' panel and has a shallower indent than those labels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-user-accounts-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />User Manual" & vbCrLf & "                                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 91412
        traceData(3) = 235
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' User Manual link, configured like the Administration links, with key 'User Manual' and its
    ''' label from __BuildControl__control162.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As LinkButton
        Dim button As LinkButton = New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "UserManualButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('User Manual');return false;"
        Dim literal As LiteralControl = __BuildControl__control162()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 91246
        traceData(3) = 418
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Help panel separator, the same hover div as in the Administration panel apart from a
    ''' trailing space after the closing div and a smaller indent.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                            </div> " & vbCrLf & "                                                            <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 91664
        traceData(3) = 327
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Label for the Guided Tour link; the visible text is longer than the key the button sends.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-guided-tour-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Guided Tour of Passwordstate" & vbCrLf & "                                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 92157
        traceData(3) = 250
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Guided Tour link. The client receives 'Guided Tour', not the full label text, so changing
    ''' the label leaves the client call unchanged.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As LinkButton
        Dim button As LinkButton = New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GuidedTourButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Guided Tour');return false;"
        Dim literal As LiteralControl = __BuildControl__control165()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 91991
        traceData(3) = 433
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    ''' <summary>
    ''' Second Help separator, closing the Guided Tour row and opening the next.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                            </div> " & vbCrLf & "                                                            <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 92424
        traceData(3) = 327
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Label reading Security Administrators Manual, which reuses the security-admins icon from the
    ''' Administration panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-security-admins-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Security Administrators Manual" & vbCrLf & "                                                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 92945
        traceData(3) = 256
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

End Class
End Namespace
